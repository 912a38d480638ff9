Imports System.IO
Imports System.Reflection
Imports LorbeVia.DictationComparison

Public Class DictationTests
    Inherits ProgramTest


    <Fact>
    Public Sub DictationPracticeIsTypedSubmittedAndEvaluated()
        Dim matter As String = File.ReadLines("Dictation/40 wpm/matter/Sample Dictation.txt").First()
        ' The hub's message dialog is left out here.
        Settings.showUserMessageDialog = False
        Dim hub As New examSelection()
        hub.Show()
        hub.otherExamDictationBtn.PerformClick()
        ' 40 wpm and its first dictation are chosen on opening; a fixed duration loads it too.
        Dim options As dictationOption = Application.OpenForms.OfType(Of dictationOption)().Single()
        options.username.Text = "Ravi"
        options.durationCB.SelectedItem = "8 Minute"
        Using boxes As New MessageBoxes()
            options.startTest.PerformClick()
        End Using
        Dim typing As dictationForm = Application.OpenForms.OfType(Of dictationForm)().Single()
        Assert.Equal({Application.StartupPath & "/Dictation/40 wpm/", "Sample Dictation.mp3", "8 Minute", "07 : 59"}, {Settings.dictationPath, Settings.dictationFileName, Settings.duration, typing.timerText.Text})
        ' The program reads the matter from its own folder, which under the test host is the host's
        ' folder, without dictations; the matter is given here as it is read there.
        Settings.dictationGivenContent = matter
        ' "staff" typed wrong, "both" omitted, "many" added; the rest of the matter not typed.
        typing.dictationContent.Text = "The staf selection examinations test the number of many words typed and the care taken over them."
        ' As if 1 hour 1 minute 30 seconds had passed.
        GetType(dictationForm).GetField("totalSecond", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(typing, 3690)
        typing.submitDictation.PerformClick()

        Dim sheet As dictaionEvaluationForm = Application.OpenForms.OfType(Of dictaionEvaluationForm)().Single()
        Assert.True(typing.IsDisposed)
        Dim notTyped As Integer = matter.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Length - 17
        Assert.Equal({"15", "2", "1", CStr(notTyped)}, {sheet.correctWord.Text, sheet.incorrectWord.Text, sheet.ommitedWordOfTable.Text, sheet.notTypedWordOfTable.Text})
        Assert.Equal(Math.Round(17 / 61.5, 2) & " wpm.", sheet.grossSpeed.Text)
        Assert.Equal(Math.Round(15 / 61.5, 2) & " wpm.", sheet.netSpeed.Text)
        Assert.Equal("70", sheet.dictationMaxMarks.Text)
        Assert.Equal(CStr(70 - (2 + 1 + notTyped) * 0.5), sheet.dictationTotalMarks.Text)
        CloseAllForms()

        ' Submitted at once with nothing typed: every word is not typed, and there are no speeds to show.
        typing = New dictationForm()
        typing.Show()
        typing.submitDictation.PerformClick()
        sheet = Application.OpenForms.OfType(Of dictaionEvaluationForm)().Single()
        Assert.Equal({"0", "0", "0", CStr(notTyped + 17)}, {sheet.correctWord.Text, sheet.incorrectWord.Text, sheet.ommitedWordOfTable.Text, sheet.notTypedWordOfTable.Text})
        Assert.Equal("N/A - No attempt", sheet.accuracy.Text)

        ' Repeated at a speed with no dictations: the test opens without matter and all that is
        ' typed is extra.
        sheet.repeatTestBtn.PerformClick()
        Using boxes As New MessageBoxes()
            options = Application.OpenForms.OfType(Of dictationOption)().Single()
            options.dictationSpeedCB.SelectedItem = "35 wpm"
            options.startTest.PerformClick()
        End Using
        typing = Application.OpenForms.OfType(Of dictationForm)().Single()
        typing.dictationContent.Text = "two words"
        typing.submitDictation.PerformClick()
        sheet = Application.OpenForms.OfType(Of dictaionEvaluationForm)().Single()
        Assert.Equal({"", "0", "2"}, {sheet.givenContent.Text, sheet.correctWord.Text, sheet.incorrectWord.Text})
    End Sub

    <Fact>
    Public Sub ComparisonFindsOmittedExtraWrongAndSpaceErrors()
        Dim count = Function(given As String, typed As String) As ErrorCountResult
                        Return Text_Checker_DictationChecker.CheckErrors(New RichTextBox With {.Text = given}, New RichTextBox With {.Text = typed}, New ErrorTypeBean())
                    End Function

        Dim r = count("I live in India", "I live India")
        Assert.Equal({1, 0, 0, 0, 3}, {r.OmittedCount, r.ExtraCount, r.WrongCount, r.SpaceCount, r.CheckCorrect})
        Assert.Equal(3, r.Details.Single().ReferencePosition)

        r = count("He is boy", "He is a boy")
        Assert.Equal({0, 1, 0, 0, 3}, {r.OmittedCount, r.ExtraCount, r.WrongCount, r.SpaceCount, r.CheckCorrect})

        ' Matching ignores case; a word that differs otherwise is wrong, on both sides.
        r = count("he writes a letter", "He wrote a letter")
        Assert.Equal({0, 0, 1, 0, 3}, {r.OmittedCount, r.ExtraCount, r.WrongCount, r.SpaceCount, r.CheckCorrect})

        ' Two words typed as one, one word typed as two, and a double space between matched words.
        r = count("see you any way and tonight now", "see  you anyway and to night now")
        Assert.Equal({0, 0, 0, 3, 7}, {r.OmittedCount, r.ExtraCount, r.WrongCount, r.SpaceCount, r.CheckCorrect})
    End Sub

    <Fact>
    Public Sub LiveDictationDownloadsIsTypedAndItsResultIsUploaded()
        StartFirebaseStandIn()
        Dim firebase As New FirebaseHelper()
        Dim results As String = Nothing
        Dim key As String = Nothing
        Try
            Settings.userIdFromDateTime = "18122699000001"
            Settings.fullName = "Test Candidate"
            Settings.fullAddress = "Indore"
            Using boxes As New MessageBoxes()
                Dim list As New liveTestAvailable()
                list.Show()
                Dim row As DataGridViewRow = list.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(3).Value) = "Dictation")
                key = CStr(row.Cells(1).Value)
                results = firebase.GetDataSync("liveTestResult/" & key)
                For Each cached In {"Live_Test_Dictation/Audio/" & key & ".mp3", "Live_Test_Attempt/" & key & ".txt"}
                    File.Delete(cached)
                Next

                ClickCell(list.DataGridView1, "startTest", row.Index)
                Assert.True(PumpUntil(Function() Application.OpenForms.OfType(Of dictationForm)().Any(), 10000))
                Assert.True(New FileInfo("Live_Test_Dictation/Audio/" & key & ".mp3").Length > 0)
                Dim paragraph As String = JsonHelper.FromJson(Of LiveTestDateBean)(firebase.GetDataSync("liveTestParagraphs/" & key)).paraContent
                Assert.Equal(paragraph, Settings.dictationGivenContent)
                Assert.Empty(boxes.Texts)

                Dim typing As dictationForm = Application.OpenForms.OfType(Of dictationForm)().Single()
                Dim words As String() = paragraph.Split(" "c)
                ' The first word left out, the rest typed.
                typing.dictationContent.Text = String.Join(" ", words.Skip(1))
                typing.submitDictation.PerformClick()
                Assert.Contains(boxes.Texts, Function(t) t.StartsWith("Thankyou"))
            End Using
            Dim stored = JsonHelper.FromJson(Of LiveDictationResultBean)(firebase.GetDataSync("liveTestResult/" & key & "/18122699000001"))
            Assert.Equal({"Test Candidate, Indore", "0", "1", "0"}, {stored.fullName, CStr(stored.incorrectWords), CStr(stored.ommitedWords), CStr(stored.remainingWords)})
            Assert.True(File.Exists("Live_Test_Attempt/" & key & ".txt"))
        Finally
            If results IsNot Nothing Then firebase.PutDataSync("liveTestResult/" & key, results)
        End Try
    End Sub

    <Fact>
    Public Sub LiveDictationResultsStayBehindActivationAndListTheStoredResults()
        StartFirebaseStandIn()
        ' The program makes its result folder on start.
        Directory.CreateDirectory("Live_Test_Result")
        Try
            Using boxes As New MessageBoxes()
                Dim list As New liveTestAvailable()
                list.Show()
                Dim row As DataGridViewRow = list.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(3).Value) = "Dictation")
                ClickCell(list.DataGridView1, "showResult", row.Index)
                Assert.Contains(boxes.Texts, Function(t) t.StartsWith("Not Activated!!"))
                Assert.Empty(Application.OpenForms.OfType(Of LiveDictationResult)())
            End Using

            ' Opened directly for the key the list stored, it lists the results kept in the database.
            File.Delete("Live_Test_Result/" & Settings.attemptedLiveTestName & ".txt")
            Dim stored = JsonHelper.FromJson(Of Dictionary(Of String, LiveDictationResultBean))(New FirebaseHelper().GetDataSync("liveTestResult/" & Settings.attemptedLiveTestName))
            Dim results As New LiveDictationResult()
            results.Show()
            Dim best = stored.OrderByDescending(Function(s) s.Value.correctWords).First()
            Assert.Equal(stored.Count, results.DataGridView1.Rows.Count)
            Assert.Equal({"1", best.Key, best.Value.fullName}, {CStr(results.DataGridView1.Rows(0).Cells(0).Value), CStr(results.DataGridView1.Rows(0).Cells(1).Value), CStr(results.DataGridView1.Rows(0).Cells(2).Value)})
        Finally
            File.Delete("Live_Test_Result/" & Settings.attemptedLiveTestName & ".txt")
        End Try
    End Sub
End Class
