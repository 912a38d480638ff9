''' <summary>
''' Runs a timed dictation typing exam. On load it fills the text box with saved content, starts an
''' mm:ss countdown from the `time` field, applies fixed exam colours and turns on keyboard
''' conversion. Each timer tick counts down by one second. When the count reaches zero, or the user
''' submits, the typed text is stored in settings and the form opens either the result form or the
''' exam selection form, depending on activation, then closes. When the checkbox is checked, key
''' presses go through a keyboard object chosen by OS name, and pause stops the timer and typing.
''' </summary>
Public Class dictationRecheck
    Private appName As String = My.Resources.application_name
    Private time As Object = 2
    Private mm As Object = 0
    Private ss As Object = 0
    Private machineId As String
    Private remingtonKeyboard As Object
    Private Sub dictationRecheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.typingtutor.example"
        ' Only the exact value "Windows 7" picks the first keyboard class; any other value,
        ' including an empty one, gets the Windows 10 class.
        If My.Settings.osName = "Windows 7" Then
            'setting remington gail keyboard
            remingtonKeyboard = New RemingtonKeyboard
        Else
            remingtonKeyboard = New RemingtonKeyboardWindows10
        End If

        dictationContent.Text = My.Settings.userDictationContent
        ' With time = 2, the countdown starts at 01 : 59 and reaches 00 : 00 after 119 ticks.
        mm = time - 1
        ss = 59
        Timer1.Enabled = True
        machineId = My.Settings.systemId
        timerText.Text = formatTime(mm) & " : " & formatTime(ss)

        userNameText.Text = My.Settings.userName
        rollNoText.Text = My.Settings.rollNo

        'exam elements design 
        BackColor = Color.WhiteSmoke
        ForeColor = Color.Black
        APlus.ForeColor = Color.Black
        AMinus.ForeColor = Color.Black
        submitDictation.ForeColor = Color.Black
        dictationContent.BackColor = Color.WhiteSmoke
        dictationContent.ForeColor = Color.Black
        dictationContent.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)

        remingtonCheckbox.Checked = True

    End Sub

    Private Sub Timer1_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The zero check runs before any decrement, so 00 : 00 stays on screen for one full tick
        ' before the exam ends.
        If mm = 0 And ss = 0 Then
            Timer1.Enabled = False
            MessageBox.Show("!! Time Over !!")
            My.Settings.userDictationContent = dictationContent.Text
            If (My.Settings.isSoftwareActivated = False) Then
                MessageBox.Show("Software not activated. you can't see result of your dictation.")
                openForm(My.Forms.examSelection)
            Else
                openForm(My.Forms.dictationResult)
            End If
            Me.Close()
            Exit Sub
        End If
        ' Setting ss to 60 and then decrementing below rolls 01 : 00 over to 00 : 59.
        If ss = 0 Then
            mm -= 1
            ss = 60
        End If
        ss -= 1
        timerText.Text = formatTime(mm) & " : " & formatTime(ss)
    End Sub

    Private Sub submitDictation_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles submitDictation.Click
        My.Settings.userDictationContent = dictationContent.Text
        If (My.Settings.isSoftwareActivated = False) Then
            MessageBox.Show("Software not activated. you can't see result of your dictation.")
            openForm(My.Forms.examSelection)
        Else
            openForm(My.Forms.dictationResult)
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' The comparison converts n to a number, so 5 becomes "05" while 12 stays "12".
    ''' </summary>
    Private Function formatTime(ByVal n As String) As String
        If n < 10 Then
            Return "0" & n
        End If
        Return n
    End Function

    Private Sub APlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles APlus.Click
        dictationContent.Font = New Font(dictationContent.Font.FontFamily, dictationContent.Font.Size + 1, dictationContent.Font.Style)
    End Sub

    Private Sub AMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AMinus.Click
        dictationContent.Font = New Font(dictationContent.Font.FontFamily, dictationContent.Font.Size - 1, dictationContent.Font.Style)
    End Sub

    Private Sub dictationContent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dictationContent.TextChanged
        ' Counts non-empty pieces between spaces, so empty text shows 0 and extra spaces add
        ' nothing.
        totalWord.Text = "Total word : " & dictationContent.Text.Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Length
    End Sub

    Private Sub dictationContent_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dictationContent.KeyPress
        If (remingtonCheckbox.Checked) Then
            'setting remingtonKeyboard
            remingtonKeyboard.convertIntoRemingtonKeyboard(e, dictationContent)
            ' Every converted key except space is marked handled, which stops the text box from
            ' also inserting the raw character; a space is left for the text box to insert itself.
            If e.KeyChar <> " " Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub remingtonCheckbox_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles remingtonCheckbox.CheckedChanged
        ' The keyboard object gets the checkbox on each change; the load handler's Checked = True
        ' raises this only if the box started unchecked.
        remingtonKeyboard.setRemingtonGailKeyboardValue(remingtonCheckbox)
    End Sub

    Private Sub pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pause.Click
        ' The button caption holds the pause state. Disabling the text box blocks typing while the
        ' clock is stopped, and Focus on resume puts the caret back.
        If pause.Text = "Pause" Then
            Timer1.Enabled = False
            pause.Text = "Resume"
            dictationContent.Enabled = False
        ElseIf pause.Text = "Resume" Then
            Timer1.Enabled = True
            pause.Text = "Pause"
            dictationContent.Enabled = True
            dictationContent.Focus()
        End If
    End Sub
End Class
