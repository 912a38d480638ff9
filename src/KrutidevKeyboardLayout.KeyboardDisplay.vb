' Lights up the on-screen key button that matches a key name, resizes the layout rows to show or
' collapse the keyboard according to the showKeyboard check box, and stores the typed text and
' chosen lesson in application settings when the form closes.
Partial Public Class KrutidevKeyboardLayout
    Inherits System.Windows.Forms.Form

    Private Sub highlightKeyboardButton(ByVal str As String)
        Dim keyButtonname As String = str
        ' GetNextControl walks the panel's controls in tab order, and the loop ends when it
        ' returns Nothing. A key named "a" matches a button named "aBtn". Earlier highlights are
        ' not cleared here.
        Dim child As Control = TableLayoutPanel4.GetNextControl(TableLayoutPanel4, True)
        While child IsNot Nothing
            If TypeOf (child) Is Button And child.Name = keyButtonname + "Btn" Then
                child.BackColor = Color.Green
            End If
            child = TableLayoutPanel4.GetNextControl(child, True)
        End While
    End Sub
    Private Sub showHideKeyboard()
        Dim style As TableLayoutRowStyleCollection = Me.TableLayoutPanel2.RowStyles
        Dim index As Integer = 0
        ' Rows 1 to 3 share percentages: shown gives 30+15+55=100, and hidden gives 50+50+0, which
        ' collapses the keyboard row. Row 4 is a fixed 27 pixels or zero.
        For Each t As RowStyle In style
            If index = 0 Then
                t.SizeType = SizeType.Absolute
                t.Height = 30.0F
            ElseIf index = 1 Then
                t.SizeType = SizeType.Percent
                If showKeyboard.Checked = True Then
                    t.Height = 30.0F
                Else
                    t.Height = 50.0F
                End If
            ElseIf index = 2 Then
                t.SizeType = SizeType.Percent
                If showKeyboard.Checked = True Then
                    t.Height = 15.0F
                Else
                    t.Height = 50.0F
                End If
            ElseIf index = 3 Then
                t.SizeType = SizeType.Percent
                If showKeyboard.Checked = True Then
                    t.Height = 55.0F
                Else
                    t.Height = 0.0F
                End If
            ElseIf index = 4 Then
                t.SizeType = SizeType.Absolute
                If showKeyboard.Checked = True Then
                    t.Height = 27.0F
                Else
                    t.Height = 0.0F
                End If
            End If
            index = index + 1
        Next
    End Sub
    Private Sub KrutidevKeyboardLayout_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.saveKrutidevLearningUserContent = userContent.Text
        ' SelectedIndex is -1 when no lesson is selected, and that value is stored as is.
        My.Settings.saveKrutidevLearningParagraphIndex = Me.lessonCB.SelectedIndex
    End Sub
End Class
