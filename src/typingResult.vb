''' <summary>
''' Shows the results of a finished typing session, reading the user name, counts and elapsed hour,
''' minute and second from typingForm when the form loads. Speeds and accuracy are computed from
''' those values, then the saved time settings are zeroed. Buttons lead to typingOption for another
''' test or to typingResponse.
''' </summary>
Public Class typingResult

    Private appName As String = My.Resources.application_name
    Private Sub typingResult_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.keyboardpractice.example"
        username.Text = typingForm.user_name
        duration.Text = typingForm.duration
        totalKeystroke.Text = typingForm.totalKeystrokeCount
        totalBackspace.Text = typingForm.backspaceCount
        correctWords.Text = typingForm.correctWordCount
        incorrectWords.Text = typingForm.errorWordCount
        timeTaken.Text = typingForm.min & " minute " & typingForm.sec & " second."
        ' Accuracy is rounded net speed times 100 over rounded gross speed, or 0 when no words
        ' were typed; for example, 45 correct and 5 wrong in 1 minute gives 4500/50 = 90 %.
        accuracy.Text = If(typingForm.correctWordCount + typingForm.errorWordCount = 0, 0, Math.Round(((Math.Round((typingForm.correctWordCount / ((typingForm.hour * 60) + typingForm.min + (typingForm.sec / 60))), 2) * 100) / Math.Round(((typingForm.correctWordCount + typingForm.errorWordCount) / ((typingForm.hour * 60) + typingForm.min + (typingForm.sec / 60))), 2)), 2)) & " %"
        ' Gross speed counts every word, right or wrong, per elapsed minute, which is hour*60 +
        ' min + sec/60.
        grossSpeed.Text = Math.Round((typingForm.correctWordCount + typingForm.errorWordCount) / ((typingForm.hour * 60) + typingForm.min + (typingForm.sec / 60)), 2) & " wpm."
        netSpeed.Text = Math.Round(typingForm.correctWordCount / ((typingForm.hour * 60) + typingForm.min + (typingForm.sec / 60)), 2) & " wpm."
        ' Cleared only after all figures above have been filled in.
        My.Settings.min = 0
        My.Settings.sec = 0
        My.Settings.hour = 0
    End Sub

    Private Sub testAgain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testAgain.Click
        openForm(typingOption)
        Me.Close()
    End Sub

    Private Sub checkResponse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkResponse.Click
        openForm(typingResponse)
    End Sub
End Class
