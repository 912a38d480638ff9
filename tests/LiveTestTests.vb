Imports System.IO
Imports System.Reflection

Public Class LiveTestTests
    Inherits ProgramTest

    Private Shared Function keyRow(list As liveTestAvailable, key As String) As Integer
        Return list.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = key).Index
    End Function

    <Fact>
    Public Sub LiveTypingTestIsListedTakenAndItsResultStored()
        StartFirebaseStandIn()
        Settings.userIdFromDateTime = "18122611111111"
        File.Delete("Live_Test_Attempt/18-12-2026.txt")
        Try
            Dim list As New liveTestAvailable()
            list.Show()
            Dim keys As String() = list.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
            Assert.Contains("18-12-2026", keys)
            Assert.Contains("17-12-2026", keys)

            Using boxes As New MessageBoxes() With {.Answer = DialogResult.No}
                ClickCell(list.DataGridView1, "startTest", keyRow(list, "18-12-2026")) ' No to installing the missing font
            End Using
            Dim typing As typingForm = LorbeVia.My.MyProject.Forms.typingForm
            Assert.True(typing.Visible)
            typing.whereToType.Text = "Regular practise is the  surest way" ' a double space shifts no word
            Using boxes As New MessageBoxes() With {.Answer = DialogResult.Yes}
                typing.submit.PerformClick()
                Assert.Contains(boxes.Texts, Function(t) t.StartsWith("Thankyou for your participation"))
            End Using
            Dim stored As LiveTestResultUserIdBean = JsonHelper.FromJson(Of LiveTestResultUserIdBean)(New FirebaseHelper().GetDataSync("liveTestResult/18-12-2026/18122611111111"))
            Assert.Equal(5, stored.correctWord)
            Assert.Equal(1, stored.incorrectWord)

            Using boxes As New MessageBoxes()
                ClickCell(list.DataGridView1, "startTest", keyRow(list, "18-12-2026"))
                Assert.Equal({"You have already attempted this test."}, boxes.Texts)
            End Using
        Finally
            File.Delete("Live_Test_Attempt/18-12-2026.txt")
        End Try
    End Sub

    <Fact>
    Public Sub LiveTypingTestOfAnotherExamEndsWhenItsTimeIsOver()
        Settings.chooseYourExam = "Live Test"
        Settings.liveTestExamName = "SSC"
        Settings.liveTestLanguage = "English"
        Settings.duration = "10"
        Settings.paragraphContent = "Regular practice is the surest way"
        Using boxes As New MessageBoxes() With {.Answer = DialogResult.No}
            Dim typing As typingForm = LorbeVia.My.MyProject.Forms.typingForm
            typing.Show()
            Dim onTick As MethodInfo = GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance)
            For second As Integer = 1 To 600
                onTick.Invoke(typing.Timer1, New Object() {EventArgs.Empty})
            Next
            Assert.Contains("!! Time Over !!", boxes.Texts)
            Assert.True(PumpUntil(Function() Application.OpenForms("typingResponse") IsNot Nothing))
        End Using
    End Sub

    <Fact>
    Public Sub EveryListedTestGetsItsRowAndAHindiParagraphIsKeptAsHindi()
        StartFirebaseStandIn()
        Dim helper As New FirebaseHelper()
        Dim tests As String = helper.GetDataSync("liveTestsAvailable")
        Dim paragraphs As String = helper.GetDataSync("liveTestParagraphs")
        Dim keys As String() = Enumerable.Range(1, 102).Select(Function(i) "over-" & i.ToString("000")).ToArray()
        helper.PutDataSync("liveTestsAvailable", "{" & String.Join(",", keys.Select(Function(k) """" & k & """:{""isLive"":false,""examName"":""SSC"",""examType"":""1"",""language"":""Hindi""}")) & "}")
        ' The paragraph ends in a digit.
        helper.PutDataSync("liveTestParagraphs", "{" & String.Join(",", keys.Select(Function(k) """" & k & """:{""paraContent"":""कप लाया 12""}")) & "}")
        Using boxes As New MessageBoxes()
            Try
                Dim list As New liveTestAvailable()
                list.Show()
                Assert.Empty(boxes.Texts)
                Assert.Equal(102, list.DataGridView1.Rows.Count)
                Assert.True(File.Exists("Live_Test_Paragraphs/Hindi/over-001.txt"))
                ClickCell(list.DataGridView1, "startTest", keyRow(list, "over-102"))
                Assert.Equal({"Test completed :( try other live test. You can see the result of this test."}, boxes.Texts)
            Finally
                CloseAllForms()
                helper.PutDataSync("liveTestsAvailable", tests)
                helper.PutDataSync("liveTestParagraphs", paragraphs)
                For Each key As String In keys
                    File.Delete("Live_Test_Paragraphs/Hindi/" & key & ".txt")
                    File.Delete("Live_Test_Paragraphs/English/" & key & ".txt")
                Next
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ShowResultStaysBehindTheActivationCheck()
        StartFirebaseStandIn()
        Using boxes As New MessageBoxes()
            Dim list As New liveTestAvailable()
            list.Show()
            ClickCell(list.DataGridView1, "showResult", keyRow(list, "18-12-2026"))
            Assert.Equal("Not Activated!! You can see the result only after the activation of application.", boxes.Texts.Last())
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(liveTestResultByDate))>
    <InlineData(GetType(liveTestResultOfCPCT))>
    Public Sub ResultTablesListTheStoredResultsRanked(table As Type)
        StartFirebaseStandIn()
        Dim helper As New FirebaseHelper()
        helper.PutDataSync("liveTestResult/16-12-2026", "{""u1"":{""fullName"":""Slow, Agra"",""correctWord"":18,""incorrectWord"":2,""totalTimeTaken"":""2 min 0 sec.""}," &
                           """u2"":{""fullName"":""Fast, Pune"",""correctWord"":90,""incorrectWord"":2,""totalTimeTaken"":""2 min 0 sec.""}}")
        Directory.CreateDirectory("Live_Test_Result") ' as the program's start does
        File.Delete("Live_Test_Result/16-12-2026.txt")
        Settings.attemptedLiveTestName = "16-12-2026"
        Settings.paragraphContent = String.Join(" ", Enumerable.Repeat("word", 100))
        Try
            Dim form As Form = CType(Activator.CreateInstance(table), Form)
            Using boxes As New MessageBoxes()
                form.Show()
                Assert.Empty(boxes.Texts)
            End Using
            Dim grid As DataGridView = CType(table.GetProperty("DataGridView1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), DataGridView)
            Assert.Equal({"u2", "u1"}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray())
            Assert.Equal({1, 2}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells(0).Value)).ToArray())
        Finally
            File.Delete("Live_Test_Result/16-12-2026.txt")
        End Try
    End Sub

    <Theory>
    <InlineData(GetType(liveTestResultByDate))>
    <InlineData(GetType(liveTestResultOfCPCT))>
    Public Sub SearchingATableWithAnUnreadableTimeShowsTheError(table As Type)
        StartFirebaseStandIn()
        Call New FirebaseHelper().PutDataSync("liveTestResult/14-12-2026", "{""u1"":{""fullName"":""Late, Agra"",""correctWord"":18,""incorrectWord"":2,""totalTimeTaken"":""2 min""}}")
        Directory.CreateDirectory("Live_Test_Result")
        Settings.attemptedLiveTestName = "14-12-2026"
        Settings.paragraphContent = "word word"
        Try
            Dim form As Form = CType(Activator.CreateInstance(table), Form)
            Using boxes As New MessageBoxes()
                form.Show()
                boxes.Texts.Clear()
                CType(table.GetProperty("TextBox1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), TextBox).Text = "agra"
                Assert.Single(boxes.Texts)
            End Using
        Finally
            File.Delete("Live_Test_Result/14-12-2026.txt")
        End Try
    End Sub

    <Fact>
    Public Sub ScreensSayWhenTheServerCannotBeReached()
        StopFirebaseStandIn()
        Dim port As Integer = New Uri(LorbeVia.My.Resources.firebaseBasePath).Port
        Try
            Using probe As New Net.Sockets.TcpClient("127.0.0.1", port)
                Return ' another stand-in answers here: nothing to check
            End Using
        Catch ex As Net.Sockets.SocketException
        End Try
        Settings.attemptedLiveTestName = "15-12-2026"
        Using boxes As New MessageBoxes()
            Dim list As New liveTestAvailable()
            list.Show()
            Dim table As New liveTestResultByDate()
            table.Show()
            Dim feedback As New allFeedback()
            feedback.Show()
            Assert.Equal({"Not connected with internet", "Not connected with internet", "No internet connection."}, boxes.Texts)
        End Using
    End Sub
End Class
