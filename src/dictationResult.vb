''' <summary>
''' Shows the saved dictation text, the user's name, roll number and word count, with the configured
''' font and fixed light colours; on submit it hands control to the exam selection form and closes
''' itself.
''' </summary>
Public Class dictationResult

    Dim appName As String = My.Resources.application_name

    Private Sub dictationResult_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = appName
        applicationName.Text = appName

        websiteLinkLabel.Text = "www.examsite.example"
        ' This must be set before the word count below, because the count is taken from this
        ' control's text, not read again from settings.
        dictationContent.Text = My.Settings.userDictationContent
        userName.Text = "Name : " + My.Settings.userName
        rollNo.Text = "Roll No : " + My.Settings.rollNo
        ' Counts pieces separated by spaces, tabs or line breaks, ignoring empty pieces.
        totalWord.Text = "Total Word : " & dictationContent.Text.Split(New Char() {" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Length

        Me.BackColor = Color.WhiteSmoke
        Me.ForeColor = Color.Black
        dictationContent.BackColor = Color.WhiteSmoke
        dictationContent.ForeColor = Color.Black
        submitDictation.ForeColor = Color.Black
        dictationContent.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)

    End Sub

    Private Sub submitDictation_Click(sender As Object, e As EventArgs) Handles submitDictation.Click
        ' The next form opens before this one closes.
        UtilityMethods.openForm(examSelection)
        Close()
    End Sub
End Class
