Imports System.Text.RegularExpressions

Public Class rrbNtpcTypingResponse
    'type 1 ag -> given ,u -> entered
    Dim appName As String = My.Resources.application_name
    Dim paraContent As String = My.Settings.paragraphContent
    Dim crtWord As Integer = 0
    Dim incrtWord As Integer = 0
    Dim halfMistake As Integer = 0
    Dim firstSpaceIndex As Integer = 0
    Dim secondSpaceIndex As Integer = 0
    Dim firstSpaceIndexOfUserResponse As Object = 0
    Dim secondSpaceIndexOfUserResponse As Object = 0
    Dim spacingMistake As Integer = 0
    Dim capitalizationMistake As Integer = 0
    Dim punctuationMistake As Integer = 0
    Dim transpositionMistake As Integer = 0
    Dim extraTypedWordMistake As Integer = 0
    Dim ommitedWordMistake As Integer = 0
    Dim validKeystrokeCount As Integer = 0
    Dim remingtonKeyboard

    Public Sub New()
        InitializeComponent()
        ' The Load handler is attached here instead of with Handles, so removing this line stops
        ' it from running.
        AddHandler Me.Load, AddressOf rrbNtpcTypingResponse_Load
    End Sub

    Private Sub rrbNtpcTypingResponse_Load(sender As Object, e As EventArgs)
        Me.Text = appName
        applicationName.Text = appName

        ag3UserResponse.Text = My.Settings.userResponse

        ' Line breaks become single spaces and space runs are collapsed longest first, so the
        ' paragraph compares word for word with the typed text.
        Dim content As String = Regex.Replace(paraContent, "[\r\n]+", " ")
        content = Replace(content, Space(10), Space(1))
        content = Replace(content, Space(9), Space(1))
        content = Replace(content, Space(8), Space(1))
        content = Replace(content, Space(7), Space(1))
        content = Replace(content, Space(6), Space(1))
        content = Replace(content, Space(5), Space(1))
        content = Replace(content, Space(4), Space(1))
        content = Replace(content, Space(3), Space(1))
        content = Replace(content, Space(2), Space(1))
        paraContent = content.Trim()
        ag3GivenContent.Text = paraContent

        ' The fonts are set before the comparison, because the engine repaints both boxes in their
        ' current font.
        ag3GivenContent.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)
        ag3UserResponse.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)

        ' Every RRB check stays on. This sheet has no Hindi spelling row, so that check is off and
        ' the engine reports such words as wrongly typed.
        Dim comparisonEngine As New TypingComparisonEngine()
        Dim result As TypingComparisonResult = comparisonEngine.CompareSelectedErrors(ag3GivenContent, ag3UserResponse, My.Settings.ParaType, 35,
                                                      New TypingComparisonOptions() With {.CheckHindiSpellingError = False})

        ' An extra space group is counted with the spacing mistakes, as the other result forms do.
        For Each detail As MistakeDetail In result.Mistakes
            Select Case detail.EffectiveType
                Case MistakeType.SpacingType1, MistakeType.SpacingType2, MistakeType.ExtraSpace
                    spacingMistake += 1
                Case MistakeType.Punctuation
                    punctuationMistake += 1
                Case MistakeType.Capitalization
                    capitalizationMistake += 1
                Case MistakeType.Transposition
                    transpositionMistake += 1
                Case MistakeType.WronglyTyped
                    incrtWord += 1
                Case MistakeType.OmittedWord
                    ommitedWordMistake += 1
                Case MistakeType.ExtraWord
                    extraTypedWordMistake += 1
            End Select
        Next

        Dim totalKeystrokes As Integer = My.Settings.userResponse.Length
        ' Five keystrokes count as one typed word.
        Dim typedWords As Double = totalKeystrokes / 5
        halfMistake = spacingMistake + capitalizationMistake + punctuationMistake + transpositionMistake
        Dim fullMistake As Integer = incrtWord + ommitedWordMistake + extraTypedWordMistake
        ' Half mistakes weigh 0.5: 3 full and 5 half give 5.5.
        Dim totalMistake As Double = fullMistake + halfMistake / 2
        ' Five percent of the typed words are forgiven: 400 words allow 20 mistakes.
        Dim allowedMistake As Double = typedWords * 5 / 100
        ' Mistakes within the allowance never go negative, so they can't raise the net speed.
        Dim mistakeConsidered As Double = Math.Round(totalMistake - allowedMistake, 2)
        If mistakeConsidered < 0 Then mistakeConsidered = 0
        Dim minutes As Double = My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60

        timeTaken.Text = My.Settings.min & " min " & My.Settings.sec & " sec"
        keystrokeCount.Text = totalKeystrokes
        keyStrokePerHour.Text = Math.Ceiling(totalKeystrokes / (My.Settings.hour + My.Settings.min / 60 + My.Settings.sec / 3600))
        totalTypedWord.Text = Math.Round(typedWords, 2)

        spacingMistakes.Text = spacingMistake
        capitalizationMistakes.Text = capitalizationMistake
        punctuationMistakes.Text = punctuationMistake
        transpositionMistakes.Text = transpositionMistake
        halfMistakes.Text = halfMistake

        wrongTypedMistakes.Text = incrtWord
        ommitedWordMistakes.Text = ommitedWordMistake
        extraWordMistakes.Text = extraTypedWordMistake
        fullMistakes.Text = fullMistake

        totalMistakes.Text = totalMistake
        allowedMistakes.Text = Math.Round(allowedMistake, 2)
        mistakesConsiderForEvaluation.Text = mistakeConsidered

        grossSpeed.Text = Math.Round(typedWords / minutes, 2) & " wpm."
        ' Each mistake beyond the allowance removes 10 words: 400 words with 3.5 such mistakes in
        ' 10 min give (400 - 35) / 10 = 36.5 wpm.
        Dim netWpm As Double = Math.Round((typedWords - mistakeConsidered * 10) / minutes, 2)
        netSpeed.Text = netWpm & " wpm."

        ' The sheet's rule: English needs 30 wpm net, every other paragraph type 25.
        Dim requiredSpeed As Integer = If(My.Settings.ParaType = ParagraphType.English, 30, 25)
        qualified.Text = If(netWpm >= requiredSpeed, "Qualified", "Not Qualified")
        qualified.ForeColor = If(netWpm >= requiredSpeed, Color.Green, Color.Red)

        'Set min , sec and hour properties to zero to avoid continous calling of values
        My.Settings.min = 0
        My.Settings.sec = 0
        My.Settings.hour = 0
    End Sub

    ''' <summary>
    ''' Returns the smaller of the two lengths. For example, 120 and 95 give 95; equal lengths
    ''' return that shared value.
    ''' </summary>
    Private Function whichIsLess(ByVal paraContentArrayLength As Integer, ByVal userContentArrayLength As Integer) As Integer
        If paraContentArrayLength < userContentArrayLength Then
            Return paraContentArrayLength
        Else
            Return userContentArrayLength
        End If
    End Function

    Private Sub testAgainButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testAgainButton.Click
        ' Both buttons open the typingOption form first and then close this one.
        openForm(typingOption)
        Me.Close()
    End Sub

    Private Sub nextParagraph_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextParagraph.Click
        openForm(typingOption)
        Me.Close()
    End Sub
End Class
