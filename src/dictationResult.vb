Public Class dictationResult

    Dim appName As String = My.Resources.application_name

    Private Sub dictationResult_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = appName
        applicationName.Text = appName

        websiteLinkLabel.Text = "www.examsite.example"
        dictationContent.Text = My.Settings.userDictationContent
        userName.Text = "Name : " + My.Settings.userName
        rollNo.Text = "Roll No : " + My.Settings.rollNo
        ' Counts space-separated pieces, so empty text shows 1, "a  b" with two spaces shows 3,
        ' and line breaks do not separate words.
        totalWord.Text = "Total Word : " & dictationContent.Text.Split(" ").Length

        Me.BackColor = Color.WhiteSmoke
        Me.ForeColor = Color.Black
        dictationContent.BackColor = Color.WhiteSmoke
        dictationContent.ForeColor = Color.Black
        submitDictation.ForeColor = Color.Black
        ' Replaces the designer font with the font name and size saved in settings.
        dictationContent.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)

    End Sub

    Private Sub submitDictation_Click(sender As Object, e As EventArgs) Handles submitDictation.Click
        UtilityMethods.openForm(examSelection)
        Close()
    End Sub
End Class
