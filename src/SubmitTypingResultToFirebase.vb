''' <summary>
''' Uploads one live-test result and then records on disk that the test was attempted. The counts
''' arrive as strings and are converted, and the result is serialized to JSON. It is put
''' synchronously at a key built from saved settings, and only after that call returns are the
''' marker file and thank-you message produced. Any exception jumps to a single failure message.
''' </summary>
Public Class SubmitTypingResultToFirebase

    Private Shared data As Dictionary(Of String, LiveTestDateBean)

    Private Shared firebaseHelper As New FirebaseHelper()

    Public Shared Sub submitDataToServer(cw As String, iw As String, tt As String)
        Try
            Cursor.Current = Cursors.WaitCursor
            ' CInt throws on non-numeric or overflowing text such as "12a", so the Catch is
            ' reached before anything is uploaded.
            Dim LiveTestResult As New LiveTestResultUserIdBean() With {
                .fullName = My.Settings.fullName + ", " + My.Settings.fullAddress,
                .correctWord = CInt(cw),
                .incorrectWord = CInt(iw),
                .totalTimeTaken = tt
        }
            Dim jsonTxt = JsonHelper.ToJson(LiveTestResult, False)
            firebaseHelper.PutDataSync("liveTestResult/" + My.Settings.attemptedLiveTestName + "/" + My.Settings.userIdFromDateTime, jsonTxt)
            Cursor.Current = Cursors.Default
            If (Not System.IO.Directory.Exists("Live_Test_Attempt")) Then
                System.IO.Directory.CreateDirectory("Live_Test_Attempt")
            End If
            System.IO.File.WriteAllText(System.IO.Path.Combine("Live_Test_Attempt", My.Settings.attemptedLiveTestName + ".txt"), "ATTEMPTED", System.Text.Encoding.ASCII)
            MessageBox.Show("Thankyou for your participation in Live Test !! See your ranking when the test is completed and ready to show result (next day).")
        Catch ex As Exception
            MessageBox.Show("Failed to submit live test result: " + ex.Message)
        End Try
    End Sub

End Class
