''' <summary>
''' The start form: shows the application name and version while the application's start-up
''' tasks run on their background thread, then opens the user-details form on the first run (no
''' user id yet) or else the hub, and closes itself.
''' </summary>
Public Class splashScreen

    Private Sub splashScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = My.Resources.application_name
        applicationName.Text = My.Resources.application_name
        versionLbl.Text = "Version : " & My.Application.Info.Version.ToString(3)
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' A modal dialog (the update form's message) disables the splash, and a disabled form
        ' ignores Close under Mono, so the splash waits until it is enabled again.
        If Not My.Application.StartupTasksCompleted OrElse Not Enabled Then Return
        Timer1.Enabled = False
        If StringHelper.IsNullOrWhiteSpace(My.Settings.userIdFromDateTime) Then
            UtilityMethods.openForm(My.Forms.userDetailsForm)
        Else
            UtilityMethods.openForm(My.Forms.examSelection)
        End If
        Me.Close()
    End Sub
End Class
