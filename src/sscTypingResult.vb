' Shows the result sheet of an SSC-style typing test when the form loads. It normalises the stored
' paragraph and has TypingComparisonEngine classify each difference between it and the stored user
' response. It then tallies each mistake category as a count and a keystroke cost, and fills the
' labels with keystrokes, error and accuracy percentages, gross and net speed and a qualified
' verdict. Spacing, capitalisation, punctuation and transposition mistakes weigh half and wrong,
' omitted and extra words weigh fully. The hour, min and sec settings must hold the test time
' before the form loads, and they are set to zero at the end of loading.
Imports System.Text.RegularExpressions

Public Class sscTypingResult
    '------------------Application Level Variables ------------------'
    Private appName As String = My.Resources.application_name
    ''' <summary>
    ''' Read from settings when the form is built, then replaced in the Load handler by its
    ''' normalised form, which is what the comparison and the given-content box use.
    ''' </summary>
    Private paraContent As String = My.Settings.paragraphContent


    '------------------------------------Private variables to calculate the data---------------------------------'
    Private crtWord As Integer = 0
    Private incrtWord As Integer = 0
    Private halfMistake As Integer = 0
    Private firstSpaceIndex As Integer = 0
    Private secondSpaceIndex As Integer = 0
    Private firstSpaceIndexOfUserResponse = 0
    Private secondSpaceIndexOfUserResponse = 0

    ''' <summary>
    ''' Each pair holds a category's mistake count and the keystrokes those mistakes cost; both
    ''' start at zero for each form instance and only the Load handler adds to them.
    ''' </summary>
    Private spacingMistake As Integer = 0
    Private spacingMistakeKeystrokeCount As Integer = 0

    Private capitalizationMistake As Integer = 0
    Private capitalizationMistakeKeystrokeCount As Integer = 0

    Private punctuationMistake As Integer = 0
    Private punctuationMistakeKeystrokeCount As Integer = 0

    Private transpositionMistake As Integer = 0
    Private transpositionMistakeKeystrokeCount As Integer = 0

    Private extraTypedWordMistake As Integer = 0
    Private extraTypedWordMistakeKeystrokeCount As Integer = 0

    Private ommitedWordMistake As Integer = 0
    Private ommitedWordMistakeKeystrokeCount As Integer = 0

    ''' <summary>
    ''' Wrongly typed words are counted in incrtWord; this field holds only their keystroke cost.
    ''' </summary>
    Private wrongTypedMistakeKeystrokeCount As Integer = 0

    Private validKeystrokeCount As Integer = 0

    Private remingtonKeyboard

    Public Sub New()
        InitializeComponent()
        ' The handler is attached here rather than with Handles, so all the result work runs once,
        ' when the form first loads.
        AddHandler Me.Load, AddressOf sscTypingResult_Load
    End Sub

    Private Sub sscTypingResult_Load(sender As Object, e As EventArgs)
        Me.Text = appName
        applicationName.Text = appName

        ' The response box is filled before the comparison because the engine reads both boxes.
        ag3UserResponse.Text = My.Settings.userResponse

        ' Line breaks become single spaces and space runs are collapsed longest first, so the
        ' paragraph compares word for word with the typed text.
        Dim content As String = Regex.Replace(paraContent, "[\r\n]+", " ")
        ' Each pass replaces non-overlapping runs, so a run of 12 spaces becomes 3 after this line
        ' and 1 after the Space(3) pass.
        content = Replace(content, Space(10), Space(1))
        content = Replace(content, Space(9), Space(1))
        content = Replace(content, Space(8), Space(1))
        content = Replace(content, Space(7), Space(1))
        content = Replace(content, Space(6), Space(1))
        content = Replace(content, Space(5), Space(1))
        content = Replace(content, Space(4), Space(1))
        content = Replace(content, Space(3), Space(1))
        content = Replace(content, Space(2), Space(1))
        ' Trim drops the single spaces left where the paragraph began or ended with a line break.
        paraContent = content.Trim()
        ag3GivenContent.Text = paraContent

        ' The fonts are set before the comparison, because the engine repaints both boxes in their
        ' current font.
        ag3GivenContent.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)
        ag3UserResponse.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)

        ' Every SSC check stays on. This sheet has no Hindi spelling row, so that check is off and
        ' the engine reports such words as wrongly typed.
        Dim comparisonEngine As New TypingComparisonEngine()
        Dim result As TypingComparisonResult = comparisonEngine.CompareSelectedErrors(ag3GivenContent, ag3UserResponse, My.Settings.ParaType, 35,
                                                      New TypingComparisonOptions() With {.CheckHindiSpellingError = False})

        ' A mistake costs the keystrokes of the given word; extra words cost what was typed, and an
        ' extra space group costs its spaces beyond the first.
        For Each detail As MistakeDetail In result.Mistakes
            ' Both spacing types and extra spaces feed the same spacing counters, so the sheet
            ' reports one spacing row.
            Select Case detail.EffectiveType
                Case MistakeType.SpacingType1, MistakeType.SpacingType2
                    spacingMistake += 1
                    spacingMistakeKeystrokeCount += detail.GivenText.Length
                Case MistakeType.Punctuation
                    punctuationMistake += 1
                    punctuationMistakeKeystrokeCount += detail.GivenText.Length
                Case MistakeType.Capitalization
                    capitalizationMistake += 1
                    capitalizationMistakeKeystrokeCount += detail.GivenText.Length
                Case MistakeType.Transposition
                    transpositionMistake += 1
                    transpositionMistakeKeystrokeCount += detail.GivenText.Length
                Case MistakeType.WronglyTyped
                    incrtWord += 1
                    wrongTypedMistakeKeystrokeCount += detail.GivenText.Length
                Case MistakeType.OmittedWord
                    ommitedWordMistake += 1
                    ommitedWordMistakeKeystrokeCount += detail.GivenText.Length
                Case MistakeType.ExtraSpace
                    spacingMistake += 1
                    ' An extra space group typed as three spaces adds 2 here.
                    spacingMistakeKeystrokeCount += detail.TypedText.Length - 1
                Case MistakeType.ExtraWord
                    extraTypedWordMistake += 1
                    extraTypedWordMistakeKeystrokeCount += detail.TypedText.Length
            End Select
        Next

        ' Every character of the stored response counts as a keystroke, including spaces.
        Dim totalKeystrokes As Integer = My.Settings.userResponse.Length
        Dim halfMistakeKeystrokes As Integer = spacingMistakeKeystrokeCount + capitalizationMistakeKeystrokeCount + punctuationMistakeKeystrokeCount + transpositionMistakeKeystrokeCount
        Dim fullMistakeKeystrokes As Integer = wrongTypedMistakeKeystrokeCount + ommitedWordMistakeKeystrokeCount + extraTypedWordMistakeKeystrokeCount
        ' Half mistakes weigh half: 12 full and 7 half keystrokes give 15.5.
        Dim mistakeKeystrokes As Double = fullMistakeKeystrokes + halfMistakeKeystrokes / 2
        ' Omitted words cost keystrokes that were never typed, so this can fall below zero when
        ' mistakes outweigh the response.
        Dim effectiveKeystrokes As Double = totalKeystrokes - mistakeKeystrokes
        ' Elapsed time in minutes: 0 h 10 min 30 s gives 10.5.
        Dim minutes As Double = My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60

        timeTaken.Text = My.Settings.min & " min " & My.Settings.sec & " sec"
        keystrokeCount.Text = totalKeystrokes
        ' The divisor is the elapsed time in hours: 2100 keystrokes in 10 min 30 s is 2100 / 0.175
        ' = 12000 per hour, rounded up by Ceiling.
        keyStrokePerHour.Text = Math.Ceiling(totalKeystrokes / (My.Settings.hour + My.Settings.min / 60 + My.Settings.sec / 3600))
        ' Five keystrokes count as one typed word.
        totalTypedWord.Text = Math.Round(totalKeystrokes / 5, 2)

        spacingMistakes.Text = spacingMistake
        spacingMistakeKeystroke.Text = "(ks = " & spacingMistakeKeystrokeCount & ")"
        capitalizationMistakes.Text = capitalizationMistake
        capitalizationMistakeKeystroke.Text = "(ks = " & capitalizationMistakeKeystrokeCount & ")"
        punctuationMistakes.Text = punctuationMistake
        punctuationMistakeKeystroke.Text = "(ks = " & punctuationMistakeKeystrokeCount & ")"
        transpositionMistakes.Text = transpositionMistake
        transpositionMistakeKeystroke.Text = "(ks = " & transpositionMistakeKeystrokeCount & ")"
        halfMistakeTotalKeystroke.Text = "(" & spacingMistakeKeystrokeCount & " + " & capitalizationMistakeKeystrokeCount & " + " & punctuationMistakeKeystrokeCount & " + " & transpositionMistakeKeystrokeCount & " = " & halfMistakeKeystrokes & ")"
        totalHalfMistakeCount_KS.Text = halfMistakeKeystrokes

        wrongTypedMistakes.Text = incrtWord
        wrongTypedMistakeKeystroke.Text = "(ks = " & wrongTypedMistakeKeystrokeCount & ")"
        ommitedWordMistakes.Text = ommitedWordMistake
        ommitedWordMistakeKeystroke.Text = "(ks = " & ommitedWordMistakeKeystrokeCount & ")"
        extraWordMistakes.Text = extraTypedWordMistake
        extraWordMistakeKeystroke.Text = "(ks = " & extraTypedWordMistakeKeystrokeCount & ")"
        fullMistakeTotalKeystroke.Text = "(" & wrongTypedMistakeKeystrokeCount & " + " & ommitedWordMistakeKeystrokeCount & " + " & extraTypedWordMistakeKeystrokeCount & " = " & fullMistakeKeystrokes & ")"
        totalFullMistakeCount_KS.Text = fullMistakeKeystrokes

        ' The middle term shows the halved half-mistake keystrokes, so the sum matches
        ' mistakeKeystrokes.
        totalMistakeKeystrokeCount.Text = "(" & fullMistakeKeystrokes & " + " & halfMistakeKeystrokes / 2 & " = " & mistakeKeystrokes & ")"
        totalMistakeCount_KS.Text = mistakeKeystrokes
        effectiveKSCount.Text = "(" & totalKeystrokes & " - " & mistakeKeystrokes & " = " & effectiveKeystrokes & ")"
        totalEffectiveKeystrokeCount.Text = effectiveKeystrokes

        ' Error % = mistake keystrokes * 100 / typed keystrokes; accuracy is what is left of 100.
        Dim errorPercentage As Double = Math.Round(mistakeKeystrokes * 100 / totalKeystrokes, 2)
        mistakePercentage.Text = errorPercentage & " %"
        accuracyPercentage.Text = Math.Round(100 - errorPercentage, 2) & " %"

        ' Gross speed uses all keystrokes: 2100 keystrokes over 10.5 minutes is 2100 / 5 / 10.5 =
        ' 40 wpm.
        grossSpeed.Text = Math.Round(totalKeystrokes / 5 / minutes, 2) & " wpm."
        ' Net speed uses effective keystrokes: 1900 over 10.5 minutes gives 36.19 wpm.
        Dim netWpm As Double = Math.Round(effectiveKeystrokes / 5 / minutes, 2)
        netSpeed.Text = netWpm & " wpm."

        ' The sheet's rule: English needs 30 wpm net, every other paragraph type 25.
        Dim requiredSpeed As Integer = If(My.Settings.ParaType = ParagraphType.English, 30, 25)
        ' The verdict compares the rounded net speed, so 29.996 rounds to 30 and qualifies for
        ' English.
        qualified.Text = If(netWpm >= requiredSpeed, "Qualified", "Not Qualified")
        qualified.ForeColor = If(netWpm >= requiredSpeed, Color.Green, Color.Red)

        'Set min , sec and hour properties to zero to avoid continous calling of values
        My.Settings.min = 0
        My.Settings.sec = 0
        My.Settings.hour = 0
    End Sub

    ''' <summary>
    ''' Returns the smaller of the two lengths; when they are equal the second is returned, which
    ''' has the same value.
    ''' </summary>
    Private Function whichIsLess(ByVal paraContentArrayLength As Integer, ByVal userContentArrayLength As Integer) As Integer
        If (paraContentArrayLength < userContentArrayLength) Then
            Return paraContentArrayLength
        Else
            Return userContentArrayLength
        End If
    End Function

    ' ========================================================================================
    '   Components Event Handling
    ' ========================================================================================
    Private Sub testAgainButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testAgainButton.Click
        ' Both buttons do the same thing: open typingOption through UtilityMethods, then close
        ' this result form.
        UtilityMethods.openForm(typingOption)
        Me.Close()
    End Sub

    Private Sub nextParagraph_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextParagraph.Click
        UtilityMethods.openForm(typingOption)
        Me.Close()
    End Sub
End Class
