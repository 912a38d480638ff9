' Scores a typed dictation against its given passage when the form loads. The passage and typed
' text come from saved settings, are put in two boxes, and are handed to the dictation checker,
' which colours both boxes and returns error counts and per-word details. From these the form
' derives correct, incorrect, skipped and not-typed words, speeds from the saved time, and marks
' deducted from 70. A live test result is also sent through FirebaseHelper and recorded in a
' marker file. The saved time is zeroed last, so every figure that uses it must be computed before
' that.
Imports System.Text.RegularExpressions

Public Class dictaionEvaluationForm
    Dim appName As String = My.Resources.application_name
    Dim remingtonKeyboard
    ''' <summary>
    ''' Filled by splitting the two boxes after the checker has rebuilt them; their lengths give the
    ''' word totals.
    ''' </summary>
    Dim userResponseArray() As String = {}
    Dim paraContentArray() As String = {}
    Dim firstSpaceIndex = 0
    Dim secondSpaceIndex = 0
    Dim firstSpaceIndexOfUserResponse = 0
    Dim secondSpaceIndexOfUserResponse = 0
    Dim crtWord As Integer = 0
    Dim incrtWord As Integer = 0
    Dim skippedWord As Integer = 0
    Dim givenContentTotalWords As Integer = 0
    Dim userResponseTotalWords As Integer = 0
    Dim firebaseHelper As New FirebaseHelper()
    Dim data As Dictionary(Of String, LiveTestDateBean)

    Public Sub New()
        InitializeComponent()
        ' The load handler is attached here rather than through a Handles clause, so it runs once
        ' for each new instance of the form.
        AddHandler Me.Load, AddressOf dictaionEvaluationForm_Load
    End Sub

    Private Sub dictaionEvaluationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Text = appName
        applicationName.Text = appName

        'Set Score Board
        userName.Text = My.Settings.userName
        examType.Text = My.Settings.chooseYourExam
        timeTaken.Text = My.Settings.min & " min " & My.Settings.sec & " sec."

        'Default Font Style
        givenContent.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)
        userResponse.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)

        'Set given content and user response in form
        givenContent.Text = Trim(removeSpacesAndLineBreaks(My.Settings.dictationGivenContent))
        userResponse.Text = My.Settings.userDictationContent

        ' Both boxes are rebuilt and coloured by the checker: wrong words red, omitted words on red,
        ' extra typed words on red.
        Dim result As DictationComparison.ErrorCountResult = DictationComparison.Text_Checker_DictationChecker.CheckErrors(givenContent, userResponse, New DictationComparison.ErrorTypeBean())

        ' Splitting on space, CR, LF and tab with empty entries removed means runs of whitespace
        ' never count as words, so "a  b" gives two words, not three.
        paraContentArray = givenContent.Text.Split(New Char() {" "c, ControlChars.Cr, ControlChars.Lf, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
        userResponseArray = userResponse.Text.Split(New Char() {" "c, ControlChars.Cr, ControlChars.Lf, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
        givenContentTotalWords = paraContentArray.Length
        userResponseTotalWords = userResponseArray.Length

        crtWord = result.CheckCorrect
        ' An extra typed word is a mistake as a wrong word is, so both count as incorrect words.
        incrtWord = result.WrongCount + result.ExtraCount

        ' Omitted words at the end of the given matter were never reached, so they are not typed
        ' words; the other omitted words were skipped. With nothing typed every word is not typed.
        Dim notTypedWord As Integer = 0
        Dim omittedPositions As New List(Of Integer)
        ' Only the reference positions of omitted words are collected; the other detail types are
        ' not used here.
        For Each d In result.Details
            If d.Type = DictationComparison.DifferenceType.Omitted Then
                omittedPositions.Add(d.ReferencePosition)
            End If
        Next
        ' Counts down from the last word position, which equals the word count, while each
        ' position is omitted. Example: 10 given words with 9 and 10 omitted but 8 present gives
        ' notTypedWord = 2.
        Do While omittedPositions.Contains(givenContentTotalWords - notTypedWord)
            notTypedWord += 1
        Loop
        ' Omitted words inside the passage are whatever remains after the trailing run is removed,
        ' so the two counts never overlap.
        skippedWord = result.OmittedCount - notTypedWord

        correctWord.Text = crtWord
        incorrectWord.Text = incrtWord
        ommitedWordOfTable.Text = skippedWord
        notTypedWordOfTable.Text = notTypedWord

        ' Gross speed counts every typed word, net speed only the correct ones.
        Dim minutes As Double = My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60
        grossSpeed.Text = Math.Round(userResponseTotalWords / minutes, 2) & " wpm."
        netSpeed.Text = Math.Round(crtWord / minutes, 2) & " wpm."
        ' Accuracy is the rounded net speed over the rounded gross speed. For 40 correct of 50
        ' typed in 2.5 min this is 16 / 20 * 100 = 80 %. The guard keeps an empty attempt from
        ' dividing by zero.
        accuracy.Text = If(userResponseTotalWords > 0, Math.Round(Math.Round(crtWord / minutes, 2) * 100 / Math.Round(userResponseTotalWords / minutes, 2), 2) & " %", "N/A - No attempt")

        'Set marks table (-0.5 for each incorrect, ommited and not typed word)
        Dim maxMarks As Integer = 70
        dictationMaxMarks.Text = maxMarks
        totalIncorrectWords.Text = incrtWord
        totalOmmitedWords.Text = skippedWord
        totalNotTypedWords.Text = notTypedWord
        dictationIncorrectWords.Text = "- " & (incrtWord * 0.5)
        dictationOmmitedWords.Text = "- " & (skippedWord * 0.5)
        dictationNotTypedWords.Text = "- " & (notTypedWord * 0.5)
        ' Each mistake of any kind costs half a mark, so 6 incorrect, 2 skipped and 4 not typed
        ' give 70 - 12 * 0.5 = 64. The next line keeps the total from going below zero.
        Dim marks As Double = maxMarks - (incrtWord + skippedWord + notTypedWord) * 0.5
        dictationTotalMarks.Text = If(marks < 0, 0, marks)

        If My.Settings.chooseYourExam = "Live Test" Then
            Try
                ' The result is stored under the test name and this user's id, and the full name
                ' field carries the address too.
                firebaseHelper.PutDataSync("liveTestResult/" & My.Settings.attemptedLiveTestName & "/" & My.Settings.userIdFromDateTime, JsonHelper.ToJson(New LiveDictationResultBean With {.fullName = My.Settings.fullName & ", " & My.Settings.fullAddress, .correctWords = crtWord, .incorrectWords = incrtWord, .ommitedWords = skippedWord, .remainingWords = notTypedWord}, False))
                ' The marker file is written in a folder relative to the working directory and
                ' only after the upload returns. A failure in the upload or in either file step
                ' goes to the catch, which reports it and writes no marker.
                System.IO.Directory.CreateDirectory("Live_Test_Attempt")
                System.IO.File.WriteAllText("Live_Test_Attempt/" & My.Settings.attemptedLiveTestName & ".txt", "ATTEMPTED", System.Text.Encoding.ASCII)
                MessageBox.Show("Thankyou for your participation in Live Test !! See your ranking when the test is completed and ready to show result (next day).")
            Catch ex As Exception
                MessageBox.Show("Failed to submit live test result: " + ex.Message)
            End Try
        End If

        'Set min , sec and hour properties to zero to avoid continous calling of values
        My.Settings.min = 0
        My.Settings.sec = 0
        My.Settings.hour = 0

    End Sub

    ''' <summary>
    ''' Runs of CR or LF become one space, then runs of 10 down to 2 spaces are each replaced with
    ''' one. Going from long to short collapses long runs: 12 spaces become 3 after the first pass
    ''' and 1 at the Space(3) pass. Tabs are left as they are.
    ''' </summary>
    Public Function removeSpacesAndLineBreaks(ByVal paragraphContent As String) As String
        removeSpacesAndLineBreaks = paragraphContent
        removeSpacesAndLineBreaks = Regex.Replace(removeSpacesAndLineBreaks, "[\r\n]+", " ")
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(10), Space(1))
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(9), Space(1))
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(8), Space(1))
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(7), Space(1))
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(6), Space(1))
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(5), Space(1))
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(4), Space(1))
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(3), Space(1))
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(2), Space(1))
    End Function

    ''' <summary>
    ''' Returns the smaller length; when the two are equal, the user length is returned.
    ''' </summary>
    Private Function whichIsLess(ByVal givenContentArrayLength As Int32, ByVal userContentArrayLength As Int32) As Integer
        If (givenContentArrayLength < userContentArrayLength) Then
            whichIsLess = givenContentArrayLength
        Else
            whichIsLess = userContentArrayLength
        End If
    End Function

    ''' <summary>
    ''' Colours the current selection in the given box red when the highlighter setting is on and
    ''' dark gray otherwise, adds one to the incorrect count, and returns an empty string.
    ''' </summary>
    Private Function currentWordIsWrong() As String
        If (My.Settings.highlighter = True) Then
            givenContent.SelectionColor = Color.Red
        Else
            givenContent.SelectionColor = Color.DarkGray
        End If
        incrtWord = incrtWord + 1

        currentWordIsWrong = ""
    End Function

    Private Function someWordsAreMissing() As String
        someWordsAreMissing = ""
    End Function

    ''' <summary>
    ''' Both buttons do the same thing: they open the dictation option form through the shared
    ''' helper and then close this form.
    ''' </summary>
    Private Sub repeatTestBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles repeatTestBtn.Click
        UtilityMethods.openForm(dictationOption)
        Me.Close()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        UtilityMethods.openForm(dictationOption)
        Me.Close()
    End Sub
End Class
