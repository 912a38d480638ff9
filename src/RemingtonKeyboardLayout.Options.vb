' Keeps the mistakes and backspace options consistent, flattens pasted paragraph text to
' single-spaced lines, and saves the user's place when the form closes. Picking index 1 in
' mistakesCB forces backspaceCB to index 1, and backspaceCB then refuses index 0 with a warning.
' On closing, the typed text and the chosen lesson index are written into application settings.
Partial Public Class RemingtonKeyboardLayout
    Inherits System.Windows.Forms.Form

    Private Sub backspaceCB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backspaceCB.SelectedIndexChanged
        If (mistakesCB.SelectedIndex = 1) Then
            If (backspaceCB.SelectedIndex = 0) Then
                ' Setting the index re-raises this handler, which stops at once because the new
                ' index is 1.
                backspaceCB.SelectedIndex = 1
                System.Windows.Forms.MessageBox.Show("Backspace will not be allowed If mistakes also not allowed.")

            End If
        End If
    End Sub

    Private Sub mistakesCB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mistakesCB.SelectedIndexChanged
        If (mistakesCB.SelectedIndex = 1) Then
            backspaceCB.SelectedIndex = 1
        End If
    End Sub

    Private Function removeJunkCharactersFromParagraph(ByVal paragraphContent As String) As String

        Dim temp As String = paragraphContent

        temp = System.Text.RegularExpressions.Regex.Replace(temp, "[\r\n]+", " ")

        ' Longest runs go first: twelve spaces become three after the ten pass, then one after the
        ' three pass.
        temp = Replace(temp, Space(10), Space(1))
        temp = Replace(temp, Space(9), Space(1))
        temp = Replace(temp, Space(8), Space(1))
        temp = Replace(temp, Space(7), Space(1))
        temp = Replace(temp, Space(6), Space(1))
        temp = Replace(temp, Space(5), Space(1))
        temp = Replace(temp, Space(4), Space(1))
        temp = Replace(temp, Space(3), Space(1))
        temp = Replace(temp, Space(2), Space(1))

        Return temp

    End Function

    Private Sub RemingtonKeyboardLayout_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.saveHindiLearningUserContent = userContent.Text()
        My.Settings.saveHindiLearningParagraphIndex = lessonCB.SelectedIndex()

    End Sub
End Class
