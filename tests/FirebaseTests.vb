Public Class FirebaseTests
    Inherits ProgramTest

    <Fact>
    Public Sub HelperReadsWhatItStoredAndEmptyForMissingNodes()
        StartFirebaseStandIn()
        Dim helper As New FirebaseHelper()
        helper.PutDataSync("probe/a", "{""x"":1}")
        Assert.Equal("{""x"":1}", helper.GetDataSync("probe/a"))
        Assert.Equal("", helper.GetDataSync("probe/none"))
    End Sub
End Class
