Public Class MessageToUserForm
    Dim appName As String = My.Resources.application_name

    Private Sub MessageToUserForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appName
        applicationName.Text = appName
        messageLabel.Text = My.Settings.messageToUser
    End Sub

    Private Sub okButton_Click(sender As Object, e As EventArgs) Handles okButton.Click
        Me.Close()
    End Sub
End Class
