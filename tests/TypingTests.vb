Imports System.IO
Imports System.Reflection
Imports System.Text

''' <summary>
''' Typing tests as the hub starts them: an exam button opens mainTypingForm on the (unactivated)
''' default paragraph, the test types by setting the text, the timer ticks are raised, Submit opens
''' the exam's result form, whose labels are read.
''' </summary>
Public Class TypingTests
    Inherits ProgramTest

    Private Const Given As String = "An allegedly tidal wave hit Japan rendering large tracts of coastline uninhabitable"
    ' A wrong word (tidel), an omitted word (hit) and an extra word (very): 84 characters, 12 words.
    Private Const Typed As String = "An allegedly tidel wave Japan rendering very large tracts of coastline uninhabitable"

    Private Shared Sub Tick(form As mainTypingForm, seconds As Integer)
        Dim onTick As MethodInfo = GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance)
        For i As Integer = 1 To seconds
            onTick.Invoke(form.Timer1, New Object() {EventArgs.Empty})
        Next
    End Sub

    Private Shared Sub PressBackspace(form As mainTypingForm)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.whereToType, New Object() {New KeyEventArgs(Keys.Back)})
    End Sub

    Private Shared Function OpenForm(Of T As Form)(name As String) As T
        Dim found As T = Nothing
        Assert.True(PumpUntil(Function()
                                  found = TryCast(Application.OpenForms(name), T)
                                  Return found IsNot Nothing AndAlso (TypeOf found IsNot allInOneResult OrElse CType(CObj(found), allInOneResult).tableLayout.Visible)
                              End Function, 20000))
        Return found
    End Function

    ''' <summary>
    ''' Clicks a hub button and returns the typing form it opens, with its paragraph loaded.
    ''' </summary>
    Private Shared Function StartFromHub(click As Action(Of examSelection)) As mainTypingForm
        Dim hub As New examSelection()
        hub.Show()
        click(hub)
        Dim form As mainTypingForm = OpenForm(Of mainTypingForm)("mainTypingForm")
        Assert.True(PumpUntil(Function() form.whatToType.Text <> ""))
        Return form
    End Function

    ''' <summary>
    ''' Types the text, lets the given seconds run and submits (answering Yes).
    ''' </summary>
    Private Shared Sub TypeAndSubmit(form As mainTypingForm, text As String, seconds As Integer, boxes As MessageBoxes)
        form.whereToType.Text = text
        Tick(form, seconds)
        boxes.Answer = DialogResult.Yes
        form.submit.PerformClick()
    End Sub

    <Fact>
    Public Sub SscTestShowsItsFiguresOnTheSscTabAndTheRrbFormulaOnItsTab()
        Using boxes As New MessageBoxes()
            Dim form As mainTypingForm = StartFromHub(Sub(hub) hub.sscButton.PerformClick())
            Assert.Equal(Given, form.whatToType.Text)
            Assert.Contains("Software not activated. only one paragraph will open.", boxes.Texts)
            PressBackspace(form)
            TypeAndSubmit(form, Typed, 120, boxes)

            Dim result As allInOneResult = OpenForm(Of allInOneResult)("allInOneResult")
            Assert.Equal(1, result.TabControl1.SelectedIndex)
            Assert.Equal("0 hr 2 min 0 sec", result.ssc_timeTaken.Text)
            Assert.Equal({"1", "1", "1", "3", "0"}, {result.ssc_wrongTypedMistake.Text, result.ssc_ommitedWordMistake.Text, result.ssc_extraWordAdditionMistake.Text, result.ssc_totalFullMistakeCount.Text, result.ssc_totalHalfMistakeCount.Text})
            Assert.Equal("3.00", result.ssc_totalMistakeKSCount.Text)
            Assert.Equal("13.80", result.ssc_effectiveKSCount.Text)
            Assert.Equal("75.00%", result.ssc_accuracy.Text)
            Assert.Equal("8.40 WPM", result.ssc_grossSpeed.Text)
            Assert.Equal("6.90 WPM", result.ssc_netSpeed.Text)
            Assert.Equal("10", result.TableLayoutPanel4.Controls("sscCorrect").Text)
            ' RRB: 5 % of 12 words allowed, (12 - 2.4 x 10) / 2 minutes.
            Assert.Equal({"3", "0.6", "2.4", "6", "-6", "Fail"}, {result.rrb_TotalMistake.Text, result.rrb_allowedMistake.Text, result.rrb_mistakeConsiderForEvaluation.Text, result.rrb_grossSpeed.Text, result.rrb_netSpeed.Text, result.rrbFinalResult.Text})
            Assert.Equal("1", result.backspaceCount.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BackspacesOfAnEarlierParagraphAreNotCountedInTheNextOne()
        Using boxes As New MessageBoxes()
            Dim form As mainTypingForm = StartFromHub(Sub(hub) hub.englishTestPracticeBtn.PerformClick())
            For Each ch As Char In "An allegedly "
                form.whereToType.AppendText(ch)
            Next
            PressBackspace(form)
            PressBackspace(form)
            form.nextButton.PerformClick()
            Assert.Equal("", form.whereToType.Text)
            Assert.Equal("Backspace Count : 0", form.bc.Text)
            PressBackspace(form)
            TypeAndSubmit(form, Typed, 120, boxes)

            Dim result As allInOneResult = OpenForm(Of allInOneResult)("allInOneResult")
            Assert.Equal(0, result.TabControl1.SelectedIndex)
            Assert.Equal("1", result.backspaceCount.Text)
            Assert.Equal({"10", "3", "6.5 wpm.", "5 wpm.", "76.92 %"}, {result.correctWord.Text, result.incorrectWord.Text, result.grossSpeed.Text, result.netSpeed.Text, result.accuracy.Text})
        End Using
    End Sub

    <Fact>
    Public Sub TimeFiguresOfA65MinuteTestCountItsMinutesOnce()
        Using boxes As New MessageBoxes()
            Dim language As New ComboBox()
            language.Items.Add(ParagraphType.English)
            language.SelectedIndex = 0
            Dim time As New ComboBox()
            time.Items.Add("65 Minute")
            time.SelectedIndex = 0
            UtilityMethods.setSelectedExamSettings(language, time, ExamName.SSC, ExamGroupName.AllIndia)
            Dim form As mainTypingForm = OpenForm(Of mainTypingForm)("mainTypingForm")
            form.whereToType.Text = Given
            ' 65 minutes run down; the next tick finds 00 : 00 and submits.
            Tick(form, 65 * 60 + 1)
            Assert.Contains("!! Time Over !!", boxes.Texts)

            ' 12 words, 83 characters (16.6 standard words) in 65 minutes.
            Dim result As allInOneResult = OpenForm(Of allInOneResult)("allInOneResult")
            Assert.Equal({"65 min 0 sec", "0 hr 65 min 0 sec"}, {result.timeTaken.Text, result.ssc_timeTaken.Text})
            Assert.Equal({"0.18 wpm.", "2 keystroke per min.", "77 keystroke per hour."}, {result.grossSpeed.Text, result.grossKsPerMin.Text, result.grossKsPerHour.Text})
            Assert.Equal({"0.26 WPM", "(77 per hour.)", "(77 per hour.)"}, {result.ssc_grossSpeed.Text, result.rrb_keystrokeCountPerHour.Text, result.mpPoliceTotalKeystrokePerHour.Text})
        End Using
    End Sub

    <Fact>
    Public Sub HighcourtTestShowsTheAg3AndJjaSheets()
        Using boxes As New MessageBoxes()
            Dim form As mainTypingForm = StartFromHub(Sub(hub) hub.mpHighcourtButton.PerformClick())
            Dim court As String = form.whatToType.Text.Trim()
            Assert.StartsWith("It is a long established fact", court)
            PressBackspace(form)
            PressBackspace(form)
            TypeAndSubmit(form, court.Replace("long established fact", "long establised fact").Replace(" that a reader ", " that reader ").Replace(" distracted by", " very distracted by"), 120, boxes)

            Dim result As mpHighcourtResult = OpenForm(Of mpHighcourtResult)("mpHighcourtResult")
            Assert.Equal(0, result.tabControl.SelectedIndex)
            Assert.Equal({"96", "94", "1", "1", "1"}, {result.totalWords.Text, result.correctWord.Text, result.incorrectWord.Text, result.ommitedWords.Text, result.extraTypedWords.Text})
            Assert.Equal({"47.5 wpm.", "47 wpm.", "98.95 %", "2 min 0 sec."}, {result.grossSpeed.Text, result.netSpeed.Text, result.accuracy.Text, result.timeTaken.Text})
            ' 3 mistakes at 0.5 and 2 backspaces at 0.1: 50 - 1.5 - 0.2 and 40 - 1.5 - 0.2.
            Assert.Equal({"3", "- 1.5", "- 0.2", "48.3"}, {result.ag3TotalMistakes.Text, result.ag3NegativeForIncorrect.Text, result.ag3NegativeForBackspace.Text, result.ag3TotalMarks.Text})
            Assert.Equal({"3", "- 1.5", "- 0.2", "38.3"}, {result.jjaTotalMistakes.Text, result.jjaNegativeForIncorrect.Text, result.jjaNegativeForBackspace.Text, result.jjaTotalMarks.Text})
            Assert.Contains("Software not activated.", boxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub UpPoliceTestShowsWordAndKeystrokeSpeeds()
        Using boxes As New MessageBoxes()
            Dim form As mainTypingForm = StartFromHub(Sub(hub) hub.upPoliceBtn.PerformClick())
            TypeAndSubmit(form, Typed, 120, boxes)

            Dim result As upResults = OpenForm(Of upResults)("upResults")
            Assert.Equal({"10", "3", "12", "84", "2 min 0 sec"}, {result.correctWord.Text, result.incorrectWord.Text, result.totalTypedWords.Text, result.keystrokeCount.Text, result.timeTaken.Text})
            Assert.Equal({"6.5 wpm.", "5 wpm.", "76.92 %", "8.4 wpm.", "6.9 wpm."}, {result.grossSpeed.Text, result.netSpeed.Text, result.accuracy.Text, result.grossSpeedFiveChar.Text, result.netSpeedFiveChar.Text})
            Assert.Equal({"42 keystroke per min.", "2520 keystroke per hour.", "35 keystroke per min.", "2070 keystroke per hour."}, {result.grossKsPerMin.Text, result.grossKsPerHour.Text, result.netKsPerMin.Text, result.netKsPerHour.Text})
        End Using
    End Sub

    <Fact>
    Public Sub CpctTestComparesWordByWordAndCountsThePendingWords()
        Dim hub As examSelection = Nothing
        Using boxes As New MessageBoxes()
            Try
                Dim form As mainTypingForm = StartFromHub(Sub(h)
                                                              hub = h
                                                              h.languageCB_MP.SelectedIndex = 1
                                                              h.cpctButton.PerformClick()
                                                          End Sub)
                ' The Hindi default paragraph has 14 words and ends in a space.
                Assert.EndsWith("लाया … ", form.whatToType.Text)
                TypeAndSubmit(form, "Krati Devu 010 Unicode Kruti Dev 240", 120, boxes)

                Dim result As typingResponse = OpenForm(Of typingResponse)("typingResponse")
                Assert.Equal({"6", "1", "14", "7"}, {result.correctWord.Text, result.incorrectWord.Text, result.totalWords.Text, result.pendingWords.Text})
                Assert.Equal({"3.5 wpm.", "3 wpm.", "85.71 %", "2 min 0 sec."}, {result.grossSpeed.Text, result.netSpeed.Text, result.accuracy.Text, result.timeTaken.Text})
            Finally
                If hub IsNot Nothing Then hub.languageCB_MP.SelectedIndex = 0
                CloseAllForms()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Stores a finished test as mainTypingForm does (2 minutes, 84 characters, three full
    ''' mistakes); nothing in the program opens these two sheets, so the test opens them.
    ''' </summary>
    Private Shared Sub StoreFinishedTest()
        Settings.ParaType = ParagraphType.English
        Settings.paragraphContent = Given
        Settings.userResponse = Typed
        Settings.min = 2
        Settings.sec = 0
        Settings.hour = 0
    End Sub

    <Fact>
    Public Sub SscSheetCountsMistakesInKeystrokes()
        StoreFinishedTest()
        Dim result As New sscTypingResult()
        result.Show()
        ' Full mistake keystrokes: tidal 5 + hit 3 + very 4 = 12; 84 - 12 = 72 effective.
        Assert.Equal({"12", "12", "72", "14.29 %", "85.71 %"}, {result.totalFullMistakeCount_KS.Text, result.totalMistakeCount_KS.Text, result.totalEffectiveKeystrokeCount.Text, result.mistakePercentage.Text, result.accuracyPercentage.Text})
        Assert.Equal({"8.4 wpm.", "7.2 wpm.", "2520", "16.8", "Not Qualified"}, {result.grossSpeed.Text, result.netSpeed.Text, result.keyStrokePerHour.Text, result.totalTypedWord.Text, result.qualified.Text})
    End Sub

    <Fact>
    Public Sub RrbNtpcSheetAllowsFivePercentOfTheTypedWords()
        StoreFinishedTest()
        Dim result As New rrbNtpcTypingResponse()
        result.Show()
        ' 84 / 5 = 16.8 words, 0.84 allowed, 3 - 0.84 = 2.16 counted at 10 words each.
        Assert.Equal({"16.8", "3", "0.84", "2.16", "8.4 wpm.", "-2.4 wpm.", "Not Qualified"}, {result.totalTypedWord.Text, result.totalMistakes.Text, result.allowedMistakes.Text, result.mistakesConsiderForEvaluation.Text, result.grossSpeed.Text, result.netSpeed.Text, result.qualified.Text})
    End Sub

    <Fact>
    Public Sub EngineSortsEachMistakeIntoItsClass()
        Dim cases As New List(Of Tuple(Of String, String, String, MistakeType)) From {
            Tuple.Create("one two three", "one too three", "English", MistakeType.WronglyTyped),
            Tuple.Create("hit Japan now", "hit Japn now", "English", MistakeType.WronglyTyped),
            Tuple.Create("one two three", "one three", "English", MistakeType.OmittedWord),
            Tuple.Create("one two three", "one two four three", "English", MistakeType.ExtraWord),
            Tuple.Create("one in to three", "one into three", "English", MistakeType.SpacingType1),
            Tuple.Create("one into three", "one in to three", "English", MistakeType.SpacingType2),
            Tuple.Create("one Two three", "one two three", "English", MistakeType.Capitalization),
            Tuple.Create("one two, three", "one two three", "English", MistakeType.Punctuation),
            Tuple.Create("one form three", "one from three", "English", MistakeType.Transposition),
            Tuple.Create("one two three four", "one three two four", "English", MistakeType.Transposition),
            Tuple.Create("one two three", "one two  three", "English", MistakeType.ExtraSpace),
            Tuple.Create("कप लाया", "कप लया", "Hindi", MistakeType.HindiSpellingError)}
        Dim engine As New TypingComparisonEngine()
        For Each c In cases
            Dim result As TypingComparisonResult = engine.CompareText(c.Item1, c.Item2, c.Item3)
            Assert.Equal(c.Item4, result.Mistakes.Single().DetectedType)
            Assert.Equal(1, result.TotalMistakes)
        Next
        ' A class that is not checked counts as a wrongly typed word.
        Dim general As TypingComparisonResult = engine.SelectErrors(engine.CompareText("one Two three", "one two three", "English"), 35, New TypingComparisonOptions() With {.CheckCapitalization = False})
        Assert.Equal({0, 1}, {general.CapitalizationMistakes, general.WronglyTypedWords})
    End Sub

    <Fact>
    Public Sub RemingtonHalfMistakeOfALongerTypedWordCountsTheExtraLetter()
        For Each keyboard As Object In {New RemingtonKeyboard(), New RemingtonKeyboardWindows10()}
            Assert.Equal(1, keyboard.halfMistakeSpellingErrorUnequalCharacter("ab", "abc"))
        Next
    End Sub

    <Fact>
    Public Sub SscPracticeScoreWeighsHalfMistakesAndLeavesTheUntypedEndOut()
        Dim givenText As String = "One two three, four five six seven"
        Dim typedText As String = "one too three four"
        Dim score As SscPracticeScore = SscPracticeScore.Calculate(givenText, typedText, New TypingComparisonEngine().CompareText(givenText, typedText, "English"), 0.5)
        ' Capital and comma are half, too is full; five six seven are not attempted, not omitted.
        Assert.Equal({1, 2, 0, 3, 1}, {score.Full, score.Half, score.Omitted, score.NotAttempted, score.CorrectWords})
        Assert.Equal({2.0, 3.6, 1.6, 7.2, 3.2, 50.0}, {score.Weighted, score.StandardWords, score.NetWords, score.GrossWpm, score.NetWpm, score.Accuracy}.Select(Function(v) Math.Round(v, 2)).ToArray())
    End Sub

    <Fact>
    Public Sub ParagraphListsOfFoldersWithNoTextFileOpenEmpty()
        ' The shipped Krutidev paragraphs are put aside; their folders hold a note only.
        Directory.Move("Hindi Krutidev", "Hindi Krutidev.kept")
        Try
            Directory.CreateDirectory("Hindi Krutidev/Medium Paragraph")
            File.WriteAllText("Hindi Krutidev/notes.doc", "")
            File.WriteAllText("Hindi Krutidev/Medium Paragraph/notes.doc", "")
            Using boxes As New MessageBoxes()
                Settings.chooseYourExam = "Krutidev Test Practice"
                Dim options As New typingOptionNormal()
                options.Show()
                Assert.Equal(0, options.selectParagraphCB.Items.Count)
                Dim hub As New examSelection()
                hub.Show()
                hub.hindiKrutidevTestPracticeBtn.PerformClick()
                Assert.Equal(0, OpenForm(Of mainTypingForm)("mainTypingForm").selectedParagraphCB.Items.Count)
            End Using
        Finally
            CloseAllForms()
            Directory.Delete("Hindi Krutidev", True)
            Directory.Move("Hindi Krutidev.kept", "Hindi Krutidev")
        End Try
    End Sub

    <Fact>
    Public Sub AddedParagraphIsSavedAndOneThatCannotBeSavedIsNotReportedAsInserted()
        Dim words As String = "One two three four five six seven eight nine ten eleven"
        Try
            Using boxes As New MessageBoxes()
                Dim form As New inputParagraph()
                form.Show()
                For Each name As String In {"My paragraph", "missing/name"}
                    form.paraName.Text = name
                    form.content.Text = words
                    form.input.PerformClick()
                Next
                Assert.Equal({"Data Successfully Inserted.", "File name not valid."}, boxes.Texts)
            End Using
            Assert.Equal(words, File.ReadAllText("User Input Paragraph/Hindi/My paragraph.txt"))
        Finally
            File.Delete("User Input Paragraph/Hindi/My paragraph.txt")
        End Try
    End Sub

    <Fact>
    Public Sub PdfCrossReferenceEntriesAreTwentyBytesAndPointAtTheirObjects()
        Dim pdfPath As String = Path.Combine(RunFolder, "typing-test.pdf")
        Dim writer As SimplePdfWriter = mainTypingForm.newParagraphPdfWriter()
        writer.AddParagraph("English_Para-01", Given)
        writer.Save(pdfPath)
        Dim pdf As String = Encoding.ASCII.GetString(File.ReadAllBytes(pdfPath))
        Dim startxref As Integer = pdf.LastIndexOf("startxref" & vbCrLf)
        Dim xref As Integer = CInt(pdf.Substring(startxref + 11).Split(ControlChars.Cr)(0))
        Dim head As String() = pdf.Substring(xref).Split(New String() {vbCrLf}, 3, StringSplitOptions.None)
        Assert.Equal("xref", head(0))
        Dim count As Integer = CInt(head(1).Split(" "c)(1))
        Dim first As Integer = xref + head(0).Length + head(1).Length + 4
        Assert.Equal("0000000000 65535 f" & vbCrLf, pdf.Substring(first, 20))
        For i As Integer = 1 To count - 1
            Dim offset As Integer = CInt(pdf.Substring(first + i * 20, 10))
            Assert.StartsWith(i & " 0 obj", pdf.Substring(offset))
        Next
        Assert.StartsWith("trailer", pdf.Substring(first + count * 20))
    End Sub

    <Fact>
    Public Sub LiveTestRowActsOnItsOwnTestWhenAnEarlierTestGotNoRow()
        StartFirebaseStandIn()
        Dim helper As New FirebaseHelper()
        Dim tests As String = helper.GetDataSync("liveTestsAvailable")
        Dim paragraphs As String = helper.GetDataSync("liveTestParagraphs")
        ' The first added test has no paragraph and gets no row; the second is over (not live).
        helper.PutDataSync("liveTestsAvailable", tests.Substring(0, tests.LastIndexOf("}"c)) & ",""typing-a"":{""isLive"":true,""examName"":""SSC"",""examType"":""1"",""language"":""English""}" &
                           ",""typing-b"":{""isLive"":false,""examName"":""SSC"",""examType"":""1"",""language"":""English""}}")
        helper.PutDataSync("liveTestParagraphs/typing-b", "{""paraContent"":""One two three.""}")
        Using boxes As New MessageBoxes()
            Try
                Dim list As New liveTestAvailable()
                list.Show()
                Assert.Contains("Paragraph is not added of live test dated : typing-a", boxes.Texts)
                Dim row As DataGridViewRow = list.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(1).Value) = "typing-b")
                boxes.Texts.Clear()
                ClickCell(list.DataGridView1, "startTest", row.Index)
                Assert.Equal({"Test completed :( try other live test. You can see the result of this test."}, boxes.Texts)
            Finally
                CloseAllForms()
                helper.PutDataSync("liveTestsAvailable", tests)
                helper.PutDataSync("liveTestParagraphs", paragraphs)
                File.Delete("Live_Test_Paragraphs/English/typing-b.txt")
            End Try
        End Using
    End Sub
End Class
