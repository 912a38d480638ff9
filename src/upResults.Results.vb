' Builds the results screen shown after a typing test. On load it normalizes the stored paragraph
' text, shows it beside the user's saved response and runs TypingComparisonEngine over the two
' text boxes. It then combines the comparison result with the elapsed hour, minute and second
' settings to get word, keystroke, speed and accuracy figures, which it writes to four parallel
' sets of labels. The shared paraContent field is overwritten with the normalized text,
' correctKeystrokeCount is built up from the alignment, and the timer settings are zeroed only
' after every figure has been computed. The two next-paragraph buttons advance the paragraph,
' reopen the typing form and close this one.
Imports System.Text.RegularExpressions

Partial Public Class upResults
    Inherits System.Windows.Forms.Form

    Private Sub upResults_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.keystrokepro.example"
        ' The keyboard object is picked from the saved OS name: only the exact value "Windows 7"
        ' gives RemingtonKeyboard, and any other value, empty included, gives
        ' RemingtonKeyboardWindows10.
        If (My.Settings.osName = "Windows 7") Then
            remingtonKeyboard = New RemingtonKeyboard()
        Else
            remingtonKeyboard = New RemingtonKeyboardWindows10()
        End If
        whereToType.Text = My.Settings.userResponse
        Dim paraContent1 As String
        paraContent1 = paraContent
        ' Line breaks are turned into spaces before the space passes run, so spaces left by a line
        ' break merge with spaces around it.
        paraContent1 = Regex.Replace(paraContent1, "[\r\n]+", " ")
        ' The passes go from ten spaces down to two, each replacing non-overlapping runs with one
        ' space. For example, 12 spaces become 3 after the ten-space pass and 1 after the
        ' three-space pass, and 25 spaces become 7 after the first pass and then 1.
        paraContent1 = Replace(paraContent1, Space(10), Space(1))
        paraContent1 = Replace(paraContent1, Space(9), Space(1))
        paraContent1 = Replace(paraContent1, Space(8), Space(1))
        paraContent1 = Replace(paraContent1, Space(7), Space(1))
        paraContent1 = Replace(paraContent1, Space(6), Space(1))
        paraContent1 = Replace(paraContent1, Space(5), Space(1))
        paraContent1 = Replace(paraContent1, Space(4), Space(1))
        paraContent1 = Replace(paraContent1, Space(3), Space(1))
        paraContent1 = Replace(paraContent1, Space(2), Space(1))
        paraContent1 = paraContent1.Trim()
        ' The normalized text is written back to the shared paraContent field, so the comparison
        ' below and any later reader of that field see the collapsed spacing.
        paraContent = paraContent1
        whatToType.Text = paraContent
        ' by default...
        whatToType.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)
        whereToType.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)

        Dim comparisonEngine = New TypingComparisonEngine()
        ' The comparison reads both text boxes, so whatToType and whereToType must be filled
        ' before this call. Its result supplies the alignment and the word and mistake counts used
        ' for every figure below.
        Dim result As TypingComparisonResult = comparisonEngine.CompareSelectedErrors(whatToType, whereToType, My.Settings.ParaType, 35,
                                                      True, True, False, False,
                                                      True, False, False, False, True)

        ' Correct keystrokes are the sum of TypedLength over the alignment items marked Match. The
        ' += adds to whatever correctKeystrokeCount already holds, because this method never sets
        ' it to zero.
        For Each item In result.Alignment
            If item.Operation = AlignmentOperation.Match Then
                correctKeystrokeCount += item.TypedLength
            End If
        Next

        Dim omittedWords As Integer = result.OmittedWords
        Dim addedWords As Integer = result.ExtraAddedWords
        Dim spaces As Integer = result.ExtraSpaceRanges.Count
        Dim mistakes As Integer = result.TotalMistakes
        ' Incorrect words add wrongly typed, omitted and extra words to the number of extra-space
        ' ranges, so each range of surplus spaces counts as one incorrect word.
        Dim incorrectWords As Integer = result.WronglyTypedWords + omittedWords + addedWords + spaces

        duration.Text = My.Settings.duration
        timeTaken.Text = My.Settings.min & " min " & My.Settings.sec & " sec"
        ' Words are counted by splitting on spaces and dropping empty entries, so an empty response
        ' counts as 0 words and runs of spaces add no words.
        totalTypedWords.Text = whereToType.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Length
        keystrokeCount.Text = whereToType.Text.Length
        correctWord.Text = result.CorrectWords
        incorrectWord.Text = incorrectWords
        backspaceCount.Text = My.Settings.backspaceCount
        ' Accuracy divides the correct-words-per-minute rate by the all-words-per-minute rate, and
        ' each rate is rounded to two places first. For 45 correct and 5 incorrect words in 1 min
        ' 30 sec (1.5 minutes), that gives 30.00 × 100 / 33.33 = 90.01 %, not exactly 90. When
        ' there are no words at all, it shows 0 %.
        accuracy.Text = If(result.CorrectWords + incorrectWords = 0, 0, Math.Round(((Math.Round((result.CorrectWords / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))), 2) * 100) / (Math.Round(((result.CorrectWords + incorrectWords) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))), 2))), 2)) & " %"
        ' Elapsed minutes are hour × 60 + min + sec / 60, so 1 min 30 sec is 1.5. Gross
        ' five-character speed counts every five characters of the response as one word: 450
        ' characters give 90 / 1.5 = 60 wpm.
        grossSpeedFiveChar.Text = Math.Round((My.Settings.userResponse.Length / 5) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."
        ' Net five-character speed uses only the matched keystrokes from the alignment, not the
        ' whole response length.
        netSpeedFiveChar.Text = Math.Round((correctKeystrokeCount / 5) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."
        ' Gross speed counts correct and incorrect words together per minute. Net speed below
        ' counts only correct words.
        grossSpeed.Text = Math.Round((result.CorrectWords + incorrectWords) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."

        ' Math.Ceiling rounds the keystroke rates up to whole numbers. For example, 451 keystrokes
        ' in 1.5 minutes is 300.67, which shows as 301.
        grossKsPerMin.Text = Math.Ceiling(My.Settings.userResponse.Length / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))) & " keystroke per min."
        ' Elapsed hours are hour + min / 60 + sec / 3600, so 1 min 30 sec is 0.025 hours, and 450
        ' keystrokes give 18000 per hour.
        grossKsPerHour.Text = Math.Ceiling(My.Settings.userResponse.Length / (My.Settings.hour + (My.Settings.min / 60) + (My.Settings.sec / 3600))) & " keystroke per hour."
        netSpeed.Text = Math.Round(result.CorrectWords / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."
        netKsPerMin.Text = Math.Ceiling(correctKeystrokeCount / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))) & " keystroke per min."
        netKsPerHour.Text = Math.Ceiling(correctKeystrokeCount / (My.Settings.hour + (My.Settings.min / 60) + (My.Settings.sec / 3600))) & " keystroke per hour."
        ' The main labels are assigned again here with the same formulas. These later values are
        ' the ones the labels keep.
        timeTaken.Text = My.Settings.min & " min " & My.Settings.sec & " sec"
        correctWord.Text = result.CorrectWords
        incorrectWord.Text = incorrectWords
        totalTypedWords.Text = whereToType.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Length
        accuracy.Text = If(result.CorrectWords + incorrectWords = 0, 0, Math.Round(((Math.Round((result.CorrectWords / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))), 2) * 100) / (Math.Round(((result.CorrectWords + incorrectWords) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))), 2))), 2)) & " %"
        grossSpeed.Text = Math.Round((result.CorrectWords + incorrectWords) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."
        netSpeed.Text = Math.Round(result.CorrectWords / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."
        duration.Text = My.Settings.duration
        backspaceCount.Text = My.Settings.backspaceCount
        ' In this second pass, keystrokeCount reads the length of the saved response setting
        ' instead of the text box. Both were set from the same value on load.
        keystrokeCount.Text = My.Settings.userResponse.Length
        grossSpeedFiveChar.Text = Math.Round((My.Settings.userResponse.Length / 5) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."
        netSpeedFiveChar.Text = Math.Round((correctKeystrokeCount / 5) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."

        grossKsPerMin.Text = Math.Ceiling(My.Settings.userResponse.Length / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))) & " keystroke per min."
        grossKsPerHour.Text = Math.Ceiling(My.Settings.userResponse.Length / (My.Settings.hour + (My.Settings.min / 60) + (My.Settings.sec / 3600))) & " keystroke per hour."

        netKsPerMin.Text = Math.Ceiling(correctKeystrokeCount / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))) & " keystroke per min."
        netKsPerHour.Text = Math.Ceiling(correctKeystrokeCount / (My.Settings.hour + (My.Settings.min / 60) + (My.Settings.sec / 3600))) & " keystroke per hour."

        ' The label set suffixed 1 gets the same figures as the main set. Its accuracy formula has
        ' no zero-word branch.
        duration1.Text = My.Settings.duration
        timeTaken1.Text = My.Settings.min & " min " & My.Settings.sec & " sec"
        totalTypedWords1.Text = whereToType.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Length
        accuracy1.Text = Math.Round(((Math.Round((result.CorrectWords / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))), 2) * 100) / (Math.Round(((result.CorrectWords + incorrectWords) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))), 2))), 2) & " %"
        correctWord1.Text = result.CorrectWords
        incorrectWord1.Text = incorrectWords
        backspaceCount1.Text = My.Settings.backspaceCount
        keystrokeCount1.Text = My.Settings.userResponse.Length
        grossSpeed1.Text = Math.Round((result.CorrectWords + incorrectWords) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."
        netSpeed1.Text = Math.Round(result.CorrectWords / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."
        grossSpeedFiveChar1.Text = Math.Round((My.Settings.userResponse.Length / 5) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."
        netSpeedFiveChar1.Text = Math.Round((correctKeystrokeCount / 5) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."

        grossKsPerMin1.Text = Math.Ceiling(My.Settings.userResponse.Length / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))) & " keystroke per min."
        grossKsPerHour1.Text = Math.Ceiling(My.Settings.userResponse.Length / (My.Settings.hour + (My.Settings.min / 60) + (My.Settings.sec / 3600))) & " keystroke per hour."

        netKsPerMin1.Text = Math.Ceiling(correctKeystrokeCount / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))) & " keystroke per min."
        netKsPerHour1.Text = Math.Ceiling(correctKeystrokeCount / (My.Settings.hour + (My.Settings.min / 60) + (My.Settings.sec / 3600))) & " keystroke per hour."

        ' The label set suffixed 2 repeats the same figures and formulas.
        duration2.Text = My.Settings.duration
        timeTaken2.Text = My.Settings.min & " min " & My.Settings.sec & " sec"
        totalTypedWords2.Text = whereToType.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Length
        accuracy2.Text = Math.Round(((Math.Round((result.CorrectWords / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))), 2) * 100) / (Math.Round(((result.CorrectWords + incorrectWords) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))), 2))), 2) & " %"
        correctWord2.Text = result.CorrectWords
        incorrectWord2.Text = incorrectWords
        backspaceCount2.Text = My.Settings.backspaceCount
        keystrokeCount2.Text = My.Settings.userResponse.Length
        grossSpeed2.Text = Math.Round((result.CorrectWords + incorrectWords) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."
        netSpeed2.Text = Math.Round(result.CorrectWords / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."
        grossSpeedFiveChar2.Text = Math.Round((My.Settings.userResponse.Length / 5) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."
        netSpeedFiveChar2.Text = Math.Round((correctKeystrokeCount / 5) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."

        grossKsPerMin2.Text = Math.Ceiling(My.Settings.userResponse.Length / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))) & " keystroke per min."
        grossKsPerHour2.Text = Math.Ceiling(My.Settings.userResponse.Length / (My.Settings.hour + (My.Settings.min / 60) + (My.Settings.sec / 3600))) & " keystroke per hour."
        netKsPerMin2.Text = Math.Ceiling(correctKeystrokeCount / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))) & " keystroke per min."
        netKsPerHour2.Text = Math.Ceiling(correctKeystrokeCount / (My.Settings.hour + (My.Settings.min / 60) + (My.Settings.sec / 3600))) & " keystroke per hour."

        ' The label set suffixed 3 repeats the same figures and formulas.
        duration3.Text = My.Settings.duration
        timeTaken3.Text = My.Settings.min & " min " & My.Settings.sec & " sec"
        totalTypedWords3.Text = whereToType.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Length
        accuracy3.Text = Math.Round(((Math.Round((result.CorrectWords / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))), 2) * 100) / (Math.Round(((result.CorrectWords + incorrectWords) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))), 2))), 2) & " %"
        correctWord3.Text = result.CorrectWords
        incorrectWord3.Text = incorrectWords
        backspaceCount3.Text = My.Settings.backspaceCount
        keystrokeCount3.Text = My.Settings.userResponse.Length
        grossSpeed3.Text = Math.Round((result.CorrectWords + incorrectWords) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."
        netSpeed3.Text = Math.Round(result.CorrectWords / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."
        grossSpeedFiveChar3.Text = Math.Round((My.Settings.userResponse.Length / 5) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."
        netSpeedFiveChar3.Text = Math.Round((correctKeystrokeCount / 5) / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60)), 2) & " wpm."

        grossKsPerMin3.Text = Math.Ceiling(My.Settings.userResponse.Length / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))) & " keystroke per min."
        grossKsPerHour3.Text = Math.Ceiling(My.Settings.userResponse.Length / (My.Settings.hour + (My.Settings.min / 60) + (My.Settings.sec / 3600))) & " keystroke per hour."

        netKsPerMin3.Text = Math.Ceiling(correctKeystrokeCount / ((My.Settings.hour * 60) + My.Settings.min + (My.Settings.sec / 60))) & " keystroke per min."
        netKsPerHour3.Text = Math.Ceiling(correctKeystrokeCount / (My.Settings.hour + (My.Settings.min / 60) + (My.Settings.sec / 3600))) & " keystroke per hour."
        ' MessageBox.Show is modal, so the timer reset below waits until the user closes this
        ' message.
        If Not My.Settings.isSoftwareActivated Then
            MessageBox.Show("Software not activated.")
        End If
        ' The elapsed-time settings are cleared only after every rate above has used them. Moving
        ' this earlier would turn all the per-minute and per-hour divisors into zero.
        My.Settings.min = 0
        My.Settings.sec = 0
        My.Settings.hour = 0
    End Sub

    ''' <summary>
    ''' Returns the smaller of the two lengths. When they are equal it returns the second argument,
    ''' which is the same number.
    ''' </summary>
    Private Function whichIsLess(ByVal paraContentArrayLength As Integer, ByVal userContentArrayLength As Integer) As Integer
        If paraContentArrayLength < userContentArrayLength Then
            Return paraContentArrayLength
        Else
            Return userContentArrayLength
        End If
    End Function

    ''' <summary>
    ''' Advances the paragraph, opens the typing form, then closes this results form. nextParagraph2
    ''' does exactly the same.
    ''' </summary>
    Private Sub nextParagraph1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextParagraph1.Click
        UtilityMethods.setNextParagraph()
        UtilityMethods.openForm(My.Forms.mainTypingForm)
        Me.Close()
    End Sub

    Private Sub nextParagraph2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextParagraph2.Click
        UtilityMethods.setNextParagraph()
        UtilityMethods.openForm(My.Forms.mainTypingForm)
        Me.Close()
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams
            cp = MyBase.CreateParams
            ' Turn on WS_EX_COMPOSITED style bit
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property
End Class
