Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub SplashOpensUserDetailsOnFirstRunAndTheHubOnceTheUserIdIsSet()
        LorbeVia.My.MyProject.Application.StartupTasksCompleted = True
        Settings.userIdFromDateTime = ""
        Dim splash As New splashScreen()
        splash.Show()
        Assert.True(PumpUntil(Function() Application.OpenForms("userDetailsForm") IsNot Nothing))
        Assert.True(splash.IsDisposed)
        CloseAllForms()

        Settings.userIdFromDateTime = "181226101010"
        splash = New splashScreen()
        splash.Show()
        Assert.True(PumpUntil(Function() Application.OpenForms("examSelection") IsNot Nothing))
        Assert.Null(Application.OpenForms("userDetailsForm"))
    End Sub
End Class
