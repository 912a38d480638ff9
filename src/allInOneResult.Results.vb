' Fills a multi-tab typing-test result form from two comparison results: `result` supplies the
' alignment and word totals for the detailed tab, and `result1` supplies the classified mistakes,
' which are tallied into class-level counters. Those counters then feed the RRB, Allahabad High
' Court, MP Police and BSF tabs, each with its own scoring formula, and every rate uses the
' elapsed time in My.Settings hour, min and sec. Many figures are written into a label's Text and
' parsed back with CInt or CDbl for the next step, so the order of assignments inside each block
' matters. Last, Hindi spelling rows are added, the SSC practice tab is filled and the tab for the
' chosen exam is selected.
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class allInOneResult
    Inherits Form

    ''' <summary>
    ''' The two results play different roles: `result` gives matched keystrokes, correct words and
    ''' the incorrect-word total for the detailed tab, while `result1` alone decides every
    ''' per-category mistake count. The counters are fields rather than locals, so they carry over
    ''' between calls unless reset as below.
    ''' </summary>
    Private Sub PopulateResults(ByVal result As TypingComparisonResult, ByVal result1 As TypingComparisonResult)
        ' Reset all counters so each run starts from a clean state
        correctKeystrokeCount1 = 0
        incrtWord = 0
        spacingMistake = 0
        spacingMistakeKeystrokeCount = 0
        capitalizationMistake = 0
        capitalizationMistakeKeystrokeCount = 0
        punctuationMistake = 0
        punctuationMistakeKeystrokeCount = 0
        transpositionMistake = 0
        transpositionMistakeKeystrokeCount = 0
        hindiSpellingError = 0
        hindiSpellingErrorKeystrokeCount = 0
        extraTypedWordMistake = 0
        extraTypedWordMistakeKeystrokeCount = 0
        ommitedWordMistake = 0
        ommitedWordMistakeKeystrokeCount = 0
        wrongTypedMistakeKeystrokeCount = 0

        Dim ommittedCount As Integer = result.OmittedWords
        Dim extraAddedCount As Integer = result.ExtraAddedWords
        Dim extraSpacesCount As Integer = result.ExtraSpaceRanges.Count
        Dim totalMistakes As Integer = result.TotalMistakes
        ' Incorrect words are wrong words plus omitted, extra and extra-space ranges, with each
        ' space range counted once; 3 wrong, 1 omitted, 2 extra and 1 range gives 7.
        Dim totalMistakes1 As Integer = result.WronglyTypedWords + ommittedCount + extraAddedCount + extraSpacesCount

        ' Net keystrokes come only from Match alignment items, summing their typed length, so
        ' characters in any other operation never count toward net speed.
        For Each item In result.Alignment
            If item.Operation = LorbeVia.AlignmentOperation.Match Then
                correctKeystrokeCount1 += item.TypedLength
            End If
        Next

        ' Each mistake bumps one count and one keystroke total chosen by its DetectedType, and a
        ' type not listed changes nothing. Keystrokes use the given text length, except ExtraSpace
        ' and ExtraWord, which use the typed text because nothing was expected there.
        For Each detail In result1.Mistakes
            Dim mt = detail.DetectedType
            Dim typedLen = detail.TypedText.Length
            Dim givenLen = detail.GivenText.Length

            ' Both spacing types share the spacing counters with ExtraSpace below, so the exam
            ' tabs see one combined spacing figure.
            If mt = MistakeType.SpacingType1 Or mt = MistakeType.SpacingType2 Then
                spacingMistake += 1
                spacingMistakeKeystrokeCount += givenLen
            ElseIf mt = MistakeType.Punctuation Then
                punctuationMistake += 1
                punctuationMistakeKeystrokeCount += givenLen
            ElseIf mt = MistakeType.Capitalization Then
                capitalizationMistake += 1
                capitalizationMistakeKeystrokeCount += givenLen
            ElseIf mt = MistakeType.Transposition Then
                transpositionMistake += 1
                transpositionMistakeKeystrokeCount += givenLen
            ElseIf mt = MistakeType.HindiSpellingError Then
                hindiSpellingError += 1
                hindiSpellingErrorKeystrokeCount += givenLen
            ElseIf mt = MistakeType.WronglyTyped Then
                incrtWord += 1
                wrongTypedMistakeKeystrokeCount += givenLen
            ElseIf mt = MistakeType.OmittedWord Then
                ommitedWordMistake += 1
                ommitedWordMistakeKeystrokeCount += givenLen
            ElseIf mt = MistakeType.ExtraSpace Then
                spacingMistake += 1
                ' One character of the typed run is not charged, so an extra-space mistake with
                ' typed text of length 3 adds 2 keystrokes.
                spacingMistakeKeystrokeCount += typedLen - 1
            ElseIf mt = MistakeType.ExtraWord Then
                extraTypedWordMistake += 1
                extraTypedWordMistakeKeystrokeCount += typedLen
            End If
        Next

        ' Detailed test
        duration.Text = My.Settings.duration
        timeTaken.Text = My.Settings.min & " min " & My.Settings.sec & " sec"
        ' Empty entries are dropped, so an empty response counts as 0 words and runs of spaces
        ' add no words.
        totalTypedWords.Text = whereToType.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Length
        ' Keystrokes are the raw character count of the response box, spaces and line breaks
        ' included.
        keystrokeCount.Text = whereToType.Text.Length
        correctWord.Text = result.CorrectWords
        incorrectWord.Text = totalMistakes1
        backspaceCount.Text = My.Settings.backspaceCount
        ' Accuracy is net wpm over gross wpm, each rounded to two places first; 90 correct and 10
        ' wrong in 10 min gives 9.00 * 100 / 10.00 = 90 %. With no words it shows 0 %; with zero
        ' elapsed time, / divides as Double and shows Infinity or NaN instead of throwing.
        accuracy.Text = If(result.CorrectWords + totalMistakes1 = 0, 0, Math.Round((Math.Round((result.CorrectWords / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60.0)), 2) * 100) / Math.Round(((result.CorrectWords + totalMistakes1) / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60.0)), 2), 2)) & " %"
        ' Five-character speeds count every 5 characters as a word: 500 characters in 10 min gives
        ' 10.00 wpm. The gross figure reads My.Settings.userResponse, not the response box.
        grossSpeedFiveChar.Text = Math.Round(My.Settings.userResponse.Length / 5.0 / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60.0), 2) & " wpm."
        netSpeedFiveChar.Text = Math.Round(correctKeystrokeCount1 / 5.0 / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60.0), 2) & " wpm."
        grossSpeed.Text = Math.Round((result.CorrectWords + totalMistakes1) / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60.0), 2) & " wpm."
        ' Ceiling rounds rates up. The per-hour lines divide by hours instead, so 1 h 30 min is
        ' 1.5 h.
        grossKsPerMin.Text = Math.Ceiling(My.Settings.userResponse.Length / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60.0)) & " keystroke per min."
        grossKsPerHour.Text = Math.Ceiling(My.Settings.userResponse.Length / (My.Settings.hour + My.Settings.min / 60.0 + My.Settings.sec / 3600.0)) & " keystroke per hour."
        netSpeed.Text = Math.Round(result.CorrectWords / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60.0), 2) & " wpm."
        netKsPerMin.Text = Math.Ceiling(correctKeystrokeCount1 / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60.0)) & " keystroke per min."
        netKsPerHour.Text = Math.Ceiling(correctKeystrokeCount1 / (My.Settings.hour + My.Settings.min / 60.0 + My.Settings.sec / 3600.0)) & " keystroke per hour."

        '  RRB EXAM 
        rrb_duration.Text = My.Settings.duration
        rrb_timeTaken.Text = My.Settings.min & " min " & My.Settings.sec & " sec"
        ' The exam tabs count words and keystrokes from whereToType1, not the whereToType box used
        ' by the detailed tab.
        rrb_totalTypedWords.Text = whereToType1.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Length
        rrb_keystrokeCount.Text = whereToType1.Text.Length
        rrb_keystrokeCountPerHour.Text = "(" & Math.Ceiling(whereToType1.Text.Length / (My.Settings.hour + My.Settings.min / 60.0 + My.Settings.sec / 3600.0)) & " per hour.)"
        rrb_spacingMistakes.Text = spacingMistake
        rrb_punctuationMistakes.Text = punctuationMistake
        rrb_capitalizationMistakes.Text = capitalizationMistake
        rrb_transpositionMistakes.Text = transpositionMistake
        ' Hindi spelling errors count as half mistakes in every exam total, although they get no
        ' label of their own here.
        rrb_totalHalfMistakes.Text = spacingMistake + punctuationMistake + capitalizationMistake + transpositionMistake + hindiSpellingError
        rrb_wrongTypedMistakes.Text = incrtWord
        rrb_ommitedWordMistakes.Text = ommitedWordMistake
        rrb_extraWordMistakes.Text = extraTypedWordMistake
        rrb_totalFullMistakes.Text = incrtWord + ommitedWordMistake + extraTypedWordMistake
        ' Half mistakes weigh 0.5, so 4 full and 3 half give 5.5. The total is stored as text and
        ' read back in the next steps.
        rrb_TotalMistake.Text = CInt(rrb_totalFullMistakes.Text) + (CInt(rrb_totalHalfMistakes.Text) / 2)
        ' The allowance is 5% of typed words, kept fractional: 210 words allow 10.5 mistakes.
        rrb_allowedMistake.Text = (CInt(rrb_totalTypedWords.Text) * 5) / 100
        Dim temp As Double = Math.Round((CDbl(rrb_TotalMistake.Text) - CDbl(rrb_allowedMistake.Text)), 2)
        ' Only mistakes above the allowance are evaluated, and a surplus allowance is clamped to
        ' 0, not carried as credit.
        rrb_mistakeConsiderForEvaluation.Text = If(temp < 0, 0, temp)
        rrb_grossSpeed.Text = Math.Round(CInt(rrb_totalTypedWords.Text) / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60.0), 2)
        ' Each evaluated mistake costs 10 words: 300 words with 2.5 evaluated mistakes in 10 min
        ' gives (300 - 25) / 10 = 27.5 wpm.
        rrb_netSpeed.Text = Math.Round(((CInt(rrb_totalTypedWords.Text)) - (CDbl(rrb_mistakeConsiderForEvaluation.Text) * 10)) / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60.0), 2)
        Dim reqNetSpeeed As Integer
        ' The pass threshold is 30 wpm for English and 25 for every other paragraph type.
        reqNetSpeeed = If(My.Settings.ParaType = ParagraphType.English, 30, 25)
        Dim netSpeed1 As Integer = 0
        Try
            ' CInt rounds half to even, so 29.5 becomes 30 and passes while 24.5 becomes 24. Text
            ' that cannot become an Integer falls back to 0, which is a Fail.
            netSpeed1 = CInt(rrb_netSpeed.Text)
        Catch ex As Exception
            netSpeed1 = 0
        End Try
        rrbFinalResult.Text = If(netSpeed1 >= reqNetSpeeed, "Pass", "Fail")
        rrbFinalResult.ForeColor = If(netSpeed1 >= reqNetSpeeed, Color.Green, Color.Red)

        '   ALLAHABAD HIGH COURT

        allahabadHC_duration.Text = My.Settings.duration
        allahabadHC_timeTaken.Text = My.Settings.min & " min " & My.Settings.sec & " sec"
        allahabadHC_totalTypedWords.Text = whereToType1.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Length
        allahabadHC_keystrokeCount.Text = whereToType1.Text.Length
        allahabadHC_spacingMistakes.Text = spacingMistake
        allahabadHC_punctuationMistakes.Text = punctuationMistake
        allahabadHC_capitalizationMistake.Text = capitalizationMistake
        allahabadHC_transpositionMistakes.Text = transpositionMistake
        allahabadHC_totalHalfMistakes.Text = spacingMistake + punctuationMistake + capitalizationMistake + transpositionMistake + hindiSpellingError
        allahabadHC_wrongTypedMistakes.Text = incrtWord
        allahabadHC_ommitedMistakes.Text = ommitedWordMistake
        allahabadHC_extraWordAdditionMistakes.Text = extraTypedWordMistake
        allahabadHC_totalFullMistakes.Text = incrtWord + ommitedWordMistake + extraTypedWordMistake
        ' CInt rounds the fractional totals half to even, so 5.5 half and full mistakes count as 6
        ' and 4.5 count as 4 in the marks below.
        allahabadHC_totalMistakes.Text = CInt(allahabadHC_totalFullMistakes.Text) + (CInt(allahabadHC_totalHalfMistakes.Text) / 2)
        ' Marks start at 25 and lose a fixed amount per rounded mistake: 6 mistakes give 24.94 for
        ' Hindi and about 24.5002 for English.
        allahabadHC_hindiMarks.Text = 25 - (CInt(allahabadHC_totalMistakes.Text) * 0.01)
        allahabadHC_englishMarks.Text = 25 - (CInt(allahabadHC_totalMistakes.Text) * 0.0833)

        '    MP POLICE GD EXAM 

        mpPoliceTestDuration.Text = My.Settings.duration
        mpPoliceTimeTaken.Text = My.Settings.min & " min " & My.Settings.sec & " sec"
        mpPoliceTotalTypedWord.Text = whereToType1.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Length
        mpPoliceTotalKeystrokeCount.Text = whereToType1.Text.Length
        mpPoliceTotalKeystrokePerHour.Text = "(" & Math.Ceiling(whereToType1.Text.Length / (My.Settings.hour + My.Settings.min / 60.0 + My.Settings.sec / 3600.0)) & " per hour.)"
        mpPoliceSpacingMistake.Text = spacingMistake
        mpPolicePunctuationMistake.Text = punctuationMistake
        mpPoliceCapitalizationMistake.Text = capitalizationMistake
        mpPoliceTranspositionMistake.Text = transpositionMistake
        mpPoliceTotalHalfMistake.Text = spacingMistake + punctuationMistake + capitalizationMistake + transpositionMistake + hindiSpellingError
        mpPoliceWronglyTyped.Text = incrtWord
        mpPoliceOmmitedWords.Text = ommitedWordMistake
        mpPoliceExtraAddedWords.Text = extraTypedWordMistake
        mpPoliceTotalFullMistakes.Text = incrtWord + ommitedWordMistake + extraTypedWordMistake
        mpPoliceTotalMistakes.Text = CInt(mpPoliceTotalFullMistakes.Text) + (CInt(mpPoliceTotalHalfMistake.Text) / 2)
        mpPoliceGrossSpeed.Text = Math.Round(CInt(mpPoliceTotalTypedWord.Text) / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60.0), 2)
        ' MP Police subtracts whole mistakes from typed words with no allowance: 190 words, 10
        ' mistakes, 10 min gives 18 wpm.
        mpPoliceNetSpeed.Text = Math.Round((CInt(mpPoliceTotalTypedWord.Text) - CInt(mpPoliceTotalMistakes.Text)) / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60.0), 2)
        ' Marks scale (typed words minus mistakes) by the source paragraph's word count to a
        ' maximum of 50: 190 typed, 10 mistakes and 200 source words give 45. This split keeps
        ' empty entries, so double spaces in the source add words.
        mpPoliceTotalMarks.Text = Math.Round(((CInt(mpPoliceTotalTypedWord.Text) - CInt(mpPoliceTotalMistakes.Text)) / whatToType1.Text.Split(" ").Length) * 50, 2)

        ' BSF EXAM

        bsfTestDuration.Text = My.Settings.duration
        bsfTimeTaken.Text = My.Settings.min & " min " & My.Settings.sec & " sec"
        bsfTotalTypedWords.Text = whereToType1.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Length
        bsfTotalKeystrokeCount.Text = whereToType1.Text.Length
        bsfKeystrokeCountPerHour.Text = "(" & Math.Ceiling(whereToType1.Text.Length / (My.Settings.hour + My.Settings.min / 60.0 + My.Settings.sec / 3600.0)) & " per hour.)"
        bsfSpacingMistakes.Text = spacingMistake
        bsfPunctuationMistakes.Text = punctuationMistake
        bsfCapitalizationMistakes.Text = capitalizationMistake
        bsfTranspositionMistakes.Text = transpositionMistake
        bsfTotalHalfMistakes.Text = spacingMistake + punctuationMistake + capitalizationMistake + transpositionMistake + hindiSpellingError
        bsfWronglyTypedWords.Text = incrtWord
        bsfOmmitedWords.Text = ommitedWordMistake
        bsfExtraAddedWords.Text = extraTypedWordMistake

        bsfTotalFullMistakes.Text = incrtWord + ommitedWordMistake + extraTypedWordMistake
        bsfTotalMistakes.Text = CInt(bsfTotalFullMistakes.Text) + (CInt(bsfTotalHalfMistakes.Text) / 2)
        ' BSF repeats the RRB rule: a 5% allowance, clamping at zero and 10 words per evaluated
        ' mistake.
        bsfAllowedMistakes.Text = (CInt(bsfTotalTypedWords.Text) * 5) / 100
        Dim temp1 As Double = Math.Round((CDbl(bsfTotalMistakes.Text) - CDbl(bsfAllowedMistakes.Text)), 2)
        bsfMistakesConsiderForEvaluation.Text = If(temp1 < 0, 0, temp1)
        bsfGrossSpeed.Text = Math.Round(CInt(bsfTotalTypedWords.Text) / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60.0), 2)
        bsfNetSpeed.Text = Math.Round(((CInt(bsfTotalTypedWords.Text) - (CDbl(bsfMistakesConsiderForEvaluation.Text) * 10))) / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60.0), 2)

        Dim reqNetSpeed As Integer
        ' BSF needs 35 wpm for English and 30 otherwise, each 5 above the RRB thresholds.
        reqNetSpeed = If(My.Settings.ParaType = ParagraphType.English, 35, 30)
        Dim netSpeed2 As Integer = 0
        Try
            ' The same CInt rounding and fallback to 0 as the RRB check decides Pass or Fail here.
            netSpeed2 = CInt(bsfNetSpeed.Text)
        Catch ex As Exception
            netSpeed2 = 0
        End Try
        bsfFinalResult.Text = If(netSpeed2 >= reqNetSpeed, "Pass", "Fail")
        bsfFinalResult.ForeColor = If(netSpeed2 >= reqNetSpeed, Color.Green, Color.Red)

        ' For Hindi paragraph types, each tab gets a spelling row placed by its transposition
        ' label. Only the SSC tab also passes a keystroke label; the other tabs pass Nothing.
        If WordClassifier.IsHindiLanguage(My.Settings.ParaType) Then
            AddHindiSpellingRow(ssc_tranpositionMistake, ssc_transpositionMistakeKeystroke)

            AddHindiSpellingRow(rrb_transpositionMistakes, Nothing)

            AddHindiSpellingRow(allahabadHC_transpositionMistakes, Nothing)

            AddHindiSpellingRow(mpPoliceTranspositionMistake, Nothing)

            AddHindiSpellingRow(bsfTranspositionMistakes, Nothing)
        End If

        ' The SSC practice tab is filled from `result1` by its own method, not from the counters
        ' computed above.
        PopulateSscPractice(result1)

        ' Tab indexes 1 to 5 follow the exam order. Any other exam value leaves the current tab
        ' selected.
        If My.Settings.chooseYourExam = ExamName.SSC Then
            TabControl1.SelectedIndex = 1
        ElseIf My.Settings.chooseYourExam = ExamName.RRB Then
            TabControl1.SelectedIndex = 2
        ElseIf My.Settings.chooseYourExam = ExamName.Allahabad_Highcourt Then
            TabControl1.SelectedIndex = 3
        ElseIf My.Settings.chooseYourExam = ExamName.MP_Police Then
            TabControl1.SelectedIndex = 4
        ElseIf My.Settings.chooseYourExam = ExamName.BSF Then
            TabControl1.SelectedIndex = 5
        End If
    End Sub

End Class
