''' <summary>
''' On load, puts the resource application name in the title bar and label, and sets the link text.
''' </summary>
Public Class DisclaimerForm
    Dim appName As String = My.Resources.application_name

    Private Sub DisclaimerForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.vendor-site.example"
    End Sub
End Class
