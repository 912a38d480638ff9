' Compares a reference text with a typed attempt word by word, counts mistakes by category,
' computes accuracy and qualification, and repaints two RichTextBox controls to show the mistakes.
' CompareText tokenizes both texts and aligns the tokens with a banded dynamic program in
' BuildAlignment. ProcessAlignmentItem then turns each alignment item into MistakeDetail records
' and counters, and extra-space groups and accuracy are added last. SelectErrors re-sorts an
' existing result under another set of selected categories, and FormatSelectedResult paints it.
' Painting records per-character colours and styles in a FormattingPlan per control, then writes
' each plan as one RTF document while SetRedraw is off.
Option Strict On
Option Explicit On

Imports System.Runtime.InteropServices
Imports System.Text

''' <summary>
''' Public entry point for comparing a given text with a user typed text and
''' showing inline mistakes in RichTextBox controls.
''' </summary>
Public Class TypingComparisonEngine

    ''' <summary>
    ''' Decides which categories count in their own bucket; the constructor replaces a null options
    ''' argument with a default TypingComparisonOptions, so this is never Nothing.
    ''' </summary>
    Private ReadOnly _options As TypingComparisonOptions
    Private ReadOnly _tokenizer As TextTokenizer
    Private ReadOnly _classifier As WordClassifier
    ''' <summary>
    ''' When True, GetEffectiveType maps a category whose check is off to Ignored instead of
    ''' WronglyTyped. Only the private constructor sets it: SelectErrors and FormatSelectedResult
    ''' build such engines, and the public constructors always pass False.
    ''' </summary>
    Private ReadOnly _ignoreDisabledCategories As Boolean


    ''' <summary>
    ''' Cost of a DP cell that no step has reached yet; the main loop skips any cell whose cost is
    ''' still INF.
    ''' </summary>
    Private Const INF As Integer = 100000000
    ''' <summary>
    ''' Band half-width for the alignment: row i only opens columns i-30 through i+30 plus the last
    ''' column, so the work grows with about 61 cells per row rather than n*m. It is also the step
    ''' priority for word substitutions and for spacing steps whose category is off.
    ''' </summary>
    Private Const AlignmentWindow As Integer = 30

    ''' <summary>
    ''' Per-control plans filled by StyleRange during one ApplyFormatting call and set back to
    ''' Nothing at its end, so ResetRichTextBox and StyleRange only work while ApplyFormatting is
    ''' running.
    ''' </summary>
    Private _formatPlans As Dictionary(Of RichTextBox, FormattingPlan)

    ''' <summary>
    ''' Raw SendMessage import used by SetRedraw and RenderFormattingPlan to send window messages to
    ''' the RichTextBox handles.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto)>
    Private Shared Function SendMessage(handle As IntPtr, message As Integer, wParam As IntPtr, lParam As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' Last step taken into a DP cell, with the given and typed words it consumes: ExactOrWord 1
    ''' and 1, Spacing1 2 and 1, Spacing2 1 and 2, Omitted 1 and 0, Extra 0 and 1,
    ''' MovedAroundSpacing1 3 and 2, WordTransposition 2 and 2. None marks a cell never relaxed, and
    ''' backtracking into one throws.
    ''' </summary>
    Private Enum StepKind
        None
        ExactOrWord
        Spacing1
        Spacing2
        Omitted
        Extra
        MovedAroundSpacing1
        WordTransposition
    End Enum

    ''' <summary>
    ''' Sequential layout with Unicode strings, so Marshal.StructureToPtr produces the fixed-size
    ''' block that RenderFormattingPlan sends to the control; only Size, Mask, Height and FaceName
    ''' are set there.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Unicode)>
    Private Structure NativeCharFormat
        Public Size As Integer
        Public Mask As UInteger
        Public Effects As UInteger
        Public Height As Integer
        Public Offset As Integer
        Public TextColor As Integer
        Public CharSet As Byte
        Public PitchAndFamily As Byte
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=32)>
        Public FaceName As String
    End Structure

    ''' <summary>
    ''' One DP table entry holding the best path found so far after i given and j typed words. Cost
    ''' is compared first and the other counters are tie-breakers in the order TryRelax checks them.
    ''' Kind records the last step so backtracking knows how far to step back. CostScale is 2 for
    ''' Hindi, so a one-sign spelling step can subtract 1 and still cost more than an exact match.
    ''' </summary>
    Private Class Cell
        Public Cost As Integer
        ''' <summary>
        ''' Sum of step priorities along the path; the lower sum wins once every counter before it
        ''' is equal.
        ''' </summary>
        Public PriorityScore As Integer
        Public WronglyTypedCount As Integer
        Public CorrectMatches As Integer
        Public NearDuplicateMatchCount As Integer
        Public HindiSpellingMatches As Integer
        Public CostScale As Integer
        ''' <summary>
        ''' Sum of given-word indexes at word steps when the position tie-break is on; the lower sum
        ''' wins ties, which favours paths that pair earlier given words.
        ''' </summary>
        Public MatchedPositionSum As Integer
        ''' <summary>
        ''' Priority of the final step alone; it is the last tie-breaker.
        ''' </summary>
        Public Priority As Integer
        Public Kind As StepKind

        ''' <summary>
        ''' Starts unreachable, with Cost and Priority at INF and Kind None; MatchedPositionSum and
        ''' HindiSpellingMatches keep the Integer default of 0.
        ''' </summary>
        Public Sub New(Optional scale As Integer = 1)
            CostScale = scale
            Cost = INF
            PriorityScore = 0
            WronglyTypedCount = 0
            CorrectMatches = 0
            NearDuplicateMatchCount = 0
            Priority = INF
            Kind = StepKind.None
        End Sub

    End Class

    ''' <summary>
    ''' Desired look of every character of one control, kept in parallel arrays indexed by character
    ''' position. Overlapping styles simply overwrite each other, and the control is rewritten only
    ''' once. Every character starts with the control's own ForeColor, BackColor and font style; an
    ''' empty text gives empty arrays because the upper bound is -1.
    ''' </summary>
    Private Class FormattingPlan
        Public Text As String
        Public Foreground As Color()
        Public Background As Color()
        Public Styles As FontStyle()
        ''' <summary>
        ''' Start of the most recently styled range; RenderFormattingPlan puts the caret there
        ''' afterwards.
        ''' </summary>
        Public LastStart As Integer

        Public Sub New(control As RichTextBox)
            Text = control.Text
            Foreground = New Color(Text.Length - 1) {}
            Background = New Color(Text.Length - 1) {}
            Styles = New FontStyle(Text.Length - 1) {}
            For i As Integer = 0 To Text.Length - 1
                Foreground(i) = control.ForeColor
                Background(i) = control.BackColor
                Styles(i) = control.Font.Style
            Next
        End Sub

    End Class

    ''' <summary>
    ''' Default options, with unchecked categories counted as wrongly typed rather than ignored.
    ''' </summary>
    Public Sub New()
        Me.New(New TypingComparisonOptions(), False)
    End Sub

    Public Sub New(options As TypingComparisonOptions)
        Me.New(options, False)
    End Sub

    ''' <summary>
    ''' CompareSelectedErrors, SelectErrors and FormatSelectedResult create further engines through
    ''' this constructor. Each engine gets its own tokenizer and classifier.
    ''' </summary>
    Private Sub New(options As TypingComparisonOptions, ignoreDisabledCategories As Boolean)
        If options Is Nothing Then
            _options = New TypingComparisonOptions()
        Else
            _options = options
        End If

        _ignoreDisabledCategories = ignoreDisabledCategories
        _tokenizer = New TextTokenizer()
        _classifier = New WordClassifier()

    End Sub

    ''' <summary>
    ''' Convenience API for hosts that only need to store boolean error choices.
    ''' There is no "any mistakes" option here: selecting no classification choice
    ''' still auto-selects Wronglytyped internally.
    ''' </summary>
    Public Function CompareSelectedErrors(givenRtb As RichTextBox, typedRtb As RichTextBox, language As String,
                                          wpm As Double, checkOmittedWords As Boolean, checkExtraWords As Boolean,
                                          checkSpacingType1 As Boolean, checkSpacingType2 As Boolean,
                                          checkExtraSpaces As Boolean, checkCapitalization As Boolean,
                                          checkPunctuation As Boolean, checkTransposition As Boolean,
                                          Optional checkHindiSpellingError As Boolean = True) As TypingComparisonResult

        ' Copies the flags into an options object; every other option, including the WPM
        ' thresholds and display switches, keeps its TypingComparisonOptions default.
        Dim errorTypes As New TypingComparisonOptions() With {
            .CheckOmittedWords = checkOmittedWords,
            .CheckExtraWords = checkExtraWords,
            .CheckSpacingType1 = checkSpacingType1,
            .CheckSpacingType2 = checkSpacingType2,
            .CheckExtraSpaces = checkExtraSpaces,
            .CheckCapitalization = checkCapitalization,
            .CheckPunctuation = checkPunctuation,
            .CheckTransposition = checkTransposition,
            .CheckHindiSpellingError = checkHindiSpellingError
        }

        Return CompareSelectedErrors(givenRtb, typedRtb, language, wpm, errorTypes)
    End Function

    ''' <summary>
    ''' Detects the mistakes, reclassifies them by the selected error types and
    ''' repaints the given/typed RichTextBoxes from the selected result.
    ''' </summary>
    Public Function CompareSelectedErrors(givenRtb As RichTextBox, typedRtb As RichTextBox, language As String,
                                          wpm As Double, errorTypes As TypingComparisonOptions) As TypingComparisonResult

        If givenRtb Is Nothing Then Throw New ArgumentNullException(NameOf(givenRtb))
        If typedRtb Is Nothing Then Throw New ArgumentNullException(NameOf(typedRtb))

        Dim selectedErrorTypes As TypingComparisonOptions = errorTypes
        If selectedErrorTypes Is Nothing Then selectedErrorTypes = New TypingComparisonOptions()

        ' Detection runs on a separate engine built with default options, so this instance's own
        ' _options has no effect here. The selected categories only apply in the selection and
        ' formatting steps that follow.
        Dim detector As New TypingComparisonEngine()
        Dim detectedResult As TypingComparisonResult = detector.CompareText(givenRtb.Text, typedRtb.Text, language)

        ' Selection returns its own result object, which is then painted and returned.
        detectedResult = SelectErrors(detectedResult, wpm, selectedErrorTypes)
        FormatSelectedResult(givenRtb, typedRtb, detectedResult, selectedErrorTypes)
        Return detectedResult
    End Function

    ''' <summary>
    ''' Step 1 API after one detection result has already been calculated.
    ''' This is deliberately a mistake-object step only: it does not format
    ''' either RichTextBox.
    ''' </summary>
    Public Function SelectErrors(detectedResult As TypingComparisonResult, wpm As Double, errorTypes As TypingComparisonOptions) As TypingComparisonResult

        If detectedResult Is Nothing Then Throw New ArgumentNullException(NameOf(detectedResult))

        Dim selectedErrorTypes As TypingComparisonOptions = errorTypes
        If selectedErrorTypes Is Nothing Then selectedErrorTypes = New TypingComparisonOptions()

        ' The engine built here reads the selected options for IsQualified.
        ' ReclassifyUnselectedMistakes decides mainly through IsErrorSelected rather than
        ' GetEffectiveType.
        Dim classifier As New TypingComparisonEngine(selectedErrorTypes, True)
        Dim result As TypingComparisonResult = detectedResult.CopyResult()
        classifier.ReclassifyUnselectedMistakes(result)

        ' The qualification test uses result.Language and the thresholds of the selected options,
        ' not those of this instance.
        result.WPM = wpm
        result.Qualified = classifier.IsQualified(result.Language, wpm)

        Return result
    End Function

    ''' <summary>
    ''' UI-only helper: repaints given and typed RichTextBoxes from a previously
    ''' selected mistake result.
    ''' </summary>
    Public Sub FormatSelectedResult(givenRtb As RichTextBox, typedRtb As RichTextBox,
                                    result As TypingComparisonResult,
                                    errorTypes As TypingComparisonOptions)
        ' With ignoreDisabledCategories True, a Match whose detected type is unselected maps to
        ' Ignored and keeps its default look in the Match pass. The mistake entries still paint it
        ' by their EffectiveType. errorTypes may be Nothing because the constructor supplies
        ' defaults.
        Dim formatter As New TypingComparisonEngine(errorTypes, True)
        formatter.ApplyFormatting(givenRtb, typedRtb, result)
    End Sub

    ''' <summary>
    ''' Rebuilds the counters and the Mistakes list of a result for the selected categories in two
    ''' passes, then recomputes TotalMistakes and Accuracy. The first pass keeps selected mistakes,
    ''' relabels unselected ones as WronglyTyped and splits unselected spacing mistakes into
    ''' word-level entries. The second pass converts OmittedWord and ExtraWord entries still
    ''' carrying their own effective type when that category is off. Extra typed material that falls
    ''' back to WronglyTyped adds to an accuracy penalty.
    ''' </summary>
    Private Sub ReclassifyUnselectedMistakes(result As TypingComparisonResult)
        result.WronglyTypedWords = 0
        result.OmittedWords = 0
        result.ExtraAddedWords = 0
        result.OmittedCharacters = 0
        result.ExtraCharacters = 0
        result.SpacingType1 = 0
        result.SpacingType2 = 0
        result.ExtraSpaces = 0
        result.CapitalizationMistakes = 0
        result.PunctuationMistakes = 0
        result.TranspositionMistakes = 0
        result.HindiSpellingError = 0

        ' Works on a snapshot so the loop can append fallback entries to the now empty
        ' result.Mistakes.
        Dim detectedMistakes As New List(Of MistakeDetail)(result.Mistakes)
        result.Mistakes.Clear()
        Dim fallbackAccuracyPenalty As Integer = 0

        For i As Integer = 0 To detectedMistakes.Count - 1
            Dim mistake As MistakeDetail = detectedMistakes(i)
            ' Spacing mistakes whose category is off are split into two word-level entries instead
            ' of being relabelled as one WronglyTyped entry.
            If mistake.DetectedType = MistakeType.SpacingType1 AndAlso Not _options.CheckSpacingType1 Then
                AddSpacingType1Fallback(result, mistake)
            ElseIf mistake.DetectedType = MistakeType.SpacingType2 AndAlso Not _options.CheckSpacingType2 Then
                AddSpacingType2Fallback(result, mistake)
            Else
                If IsErrorSelected(mistake.DetectedType) Then
                    mistake.EffectiveType = mistake.DetectedType
                    IncrementCategory(result, mistake.DetectedType)
                    ' ExtraSpace has no case in IncrementCategory, so a selected extra space is
                    ' counted here.
                    If mistake.DetectedType = MistakeType.ExtraSpace Then result.ExtraSpaces += 1
                Else
                    mistake.EffectiveType = MistakeType.WronglyTyped
                    ' A two-word transposition that falls back counts as two wrong words, matching
                    ' ProcessAlignmentItem. A single-word transposition from a moved-around step
                    ' counts once.
                    If mistake.DetectedType = MistakeType.Transposition AndAlso mistake.GivenText.IndexOf(" "c) >= 0 Then
                        result.WronglyTypedWords += 2
                    Else
                        result.WronglyTypedWords += 1
                    End If
                    ' Extra words or spaces turned into WronglyTyped also add one each to the
                    ' accuracy penalty subtracted below.
                    If mistake.DetectedType = MistakeType.ExtraWord OrElse mistake.DetectedType = MistakeType.ExtraSpace Then
                        fallbackAccuracyPenalty += 1
                    End If
                End If
                result.Mistakes.Add(mistake)
            End If
        Next

        Dim selectedMistakes As New List(Of MistakeDetail)(result.Mistakes)
        result.Mistakes.Clear()

        For i As Integer = 0 To selectedMistakes.Count - 1
            Dim mistake As MistakeDetail = selectedMistakes(i)
            ' Mistakes already turned into WronglyTyped above are counted once only.
            If mistake.DetectedType = MistakeType.OmittedWord AndAlso Not _options.CheckOmittedWords AndAlso
               mistake.EffectiveType <> MistakeType.WronglyTyped Then
                ' Reached by the OmittedWord half of a Spacing Type 1 fallback when omitted words
                ' are off. The detected type is rewritten too, so the entry reads as an ordinary
                ' wrong word.
                mistake.DetectedType = MistakeType.WronglyTyped
                mistake.EffectiveType = MistakeType.WronglyTyped
                result.WronglyTypedWords += 1
            ElseIf mistake.DetectedType = MistakeType.ExtraWord AndAlso Not _options.CheckExtraWords AndAlso
                   mistake.EffectiveType <> MistakeType.WronglyTyped Then
                ' The ExtraWord half of a Spacing Type 2 fallback lands here when extra words are
                ' off, and like the first pass it adds the accuracy penalty.
                mistake.DetectedType = MistakeType.WronglyTyped
                mistake.EffectiveType = MistakeType.WronglyTyped
                result.WronglyTypedWords += 1
                fallbackAccuracyPenalty += 1
            End If
            result.Mistakes.Add(mistake)
        Next

        ' Extra-space groups enter the total by range only when selected. Unselected ones were
        ' already turned into WronglyTyped entries and counted in WronglyTypedWords.
        Dim extraSpaceMistakeCount As Integer = 0
        If _options.CheckExtraSpaces Then extraSpaceMistakeCount = result.ExtraSpaceRanges.Count
        result.TotalMistakes =
            result.WronglyTypedWords +
            result.OmittedWords +
            result.ExtraAddedWords +
            result.SpacingType1 +
            result.SpacingType2 +
            extraSpaceMistakeCount +
            result.CapitalizationMistakes +
            result.PunctuationMistakes +
            result.TranspositionMistakes +
            result.HindiSpellingError

        ' Example: 20 given words, 18 correct, 1 selected extra word, no extra spaces and a
        ' penalty of 1 give (18 - 1 - 0 - 1) / 20 * 100 = 80. The count is floored at 0, and an
        ' empty given text yields 0 instead of a division by zero.
        Dim accurateWords As Integer = result.CorrectWords - result.ExtraAddedWords - result.ExtraSpaces - fallbackAccuracyPenalty
        If accurateWords < 0 Then accurateWords = 0
        If Not result.GivenWordCount > 0 Then
            result.Accuracy = 0
        Else
            result.Accuracy = accurateWords / result.GivenWordCount * 100.0R
        End If
    End Sub

    ''' <summary>
    ''' Splits a Spacing Type 1 mistake, two given words typed joined, into a wrongly typed first
    ''' word paired with the whole typed token and an omitted second word. Example: given 'to day'
    ''' at 10 and typed 'today' at 4 give WronglyTyped 'to' (10, length 2) against 'today' (4,
    ''' length 5) and OmittedWord 'day' at 13, length 3. A GivenText without a space becomes one
    ''' WronglyTyped entry.
    ''' </summary>
    Private Sub AddSpacingType1Fallback(result As TypingComparisonResult, source As MistakeDetail)
        Dim separatorIndex As Integer = source.GivenText.IndexOf(" "c)
        If separatorIndex < 0 Then
            source.DetectedType = MistakeType.WronglyTyped
            source.EffectiveType = MistakeType.WronglyTyped
            result.WronglyTypedWords += 1
            result.Mistakes.Add(source)
        Else
            Dim firstWord As String = source.GivenText.Substring(0, separatorIndex)
            Dim secondWord As String = source.GivenText.Substring(separatorIndex + 1)
            result.WronglyTypedWords += 1
            result.Mistakes.Add(CreateDetail(MistakeType.WronglyTyped, MistakeType.WronglyTyped, firstWord, source.TypedText,
                                             source.GivenStartIndex, firstWord.Length, source.TypedStartIndex, source.TypedLength))
            ' The omitted half is counted here only when omitted words are selected; otherwise the
            ' second pass converts and counts it.
            If _options.CheckOmittedWords Then result.OmittedWords += 1
            result.Mistakes.Add(CreateDetail(MistakeType.OmittedWord, MistakeType.OmittedWord, secondWord, "",
                                             source.GivenStartIndex + separatorIndex + 1, secondWord.Length, -1, 0))
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the Type 1 fallback on the typed side: the first typed part is wrongly typed and
    ''' the second becomes an extra word. When extra words are checked it is counted here as an
    ''' extra word; otherwise the second pass counts it and adds the accuracy penalty.
    ''' </summary>
    Private Sub AddSpacingType2Fallback(result As TypingComparisonResult, source As MistakeDetail)
        Dim separatorIndex As Integer = source.TypedText.IndexOf(" "c)
        If separatorIndex < 0 Then
            source.DetectedType = MistakeType.WronglyTyped
            source.EffectiveType = MistakeType.WronglyTyped
            result.WronglyTypedWords += 1
            result.Mistakes.Add(source)
        Else
            ' Example: given 'today' at 0 and typed 'to day' at 0 give WronglyTyped 'today'
            ' against 'to' (0, length 2) and ExtraWord 'day' at typed index 3.
            Dim firstWord As String = source.TypedText.Substring(0, separatorIndex)
            Dim secondWord As String = source.TypedText.Substring(separatorIndex + 1)
            result.WronglyTypedWords += 1
            result.Mistakes.Add(CreateDetail(MistakeType.WronglyTyped, MistakeType.WronglyTyped, source.GivenText, firstWord,
                                             source.GivenStartIndex, source.GivenLength, source.TypedStartIndex, firstWord.Length))
            If _options.CheckExtraWords Then
                result.ExtraAddedWords += 1
            End If
            result.Mistakes.Add(CreateDetail(MistakeType.ExtraWord, MistakeType.ExtraWord, "", secondWord,
                                             -1, 0, source.TypedStartIndex + separatorIndex + 1, secondWord.Length))
        End If
    End Sub

    ''' <summary>
    ''' Decides selection by category flag alone. Wrongly typed words are always selected and
    ''' character-level omissions and additions never are, so those fall back to WronglyTyped; any
    ''' type not listed counts as selected.
    ''' </summary>
    Private Function IsErrorSelected(detected As MistakeType) As Boolean
        Select Case detected
            Case MistakeType.WronglyTyped : Return True
            Case MistakeType.OmittedWord : Return _options.CheckOmittedWords
            Case MistakeType.ExtraWord : Return _options.CheckExtraWords
            Case MistakeType.OmittedCharacter, MistakeType.ExtraCharacter : Return False
            Case MistakeType.SpacingType1 : Return _options.CheckSpacingType1
            Case MistakeType.SpacingType2 : Return _options.CheckSpacingType2
            Case MistakeType.ExtraSpace : Return _options.CheckExtraSpaces
            Case MistakeType.Capitalization : Return _options.CheckCapitalization
            Case MistakeType.Punctuation : Return _options.CheckPunctuation
            Case MistakeType.Transposition : Return _options.CheckTransposition
            Case MistakeType.HindiSpellingError : Return _options.CheckHindiSpellingError
            Case Else : Return True
        End Select
    End Function

    ''' <summary>
    ''' One-step comparison API for hosts that do not need the Step 1/Step 2 split.
    ''' This performs both detection and immediate formatting.
    ''' </summary>
    Public Function Compare(givenRtb As RichTextBox, typedRtb As RichTextBox,
                            language As String, wpm As Double) As TypingComparisonResult

        ' Unlike CompareSelectedErrors, this path detects and paints with this engine's own
        ' options and ignoreDisabledCategories False, so every unchecked category is counted as
        ' WronglyTyped.
        If givenRtb Is Nothing Then Throw New ArgumentNullException(NameOf(givenRtb))
        If typedRtb Is Nothing Then Throw New ArgumentNullException(NameOf(typedRtb))

        Dim result As TypingComparisonResult = CompareText(givenRtb.Text, typedRtb.Text, language)
        result.WPM = wpm
        result.Qualified = IsQualified(language, wpm)
        ApplyFormatting(givenRtb, typedRtb, result)

        Return result
    End Function

    ''' <summary>
    ''' Main pure comparison method. Does not touch RichTextBoxes.
    ''' </summary>
    Public Function CompareText(givenText As String, typedText As String, language As String) As TypingComparisonResult

        ' Null texts are treated as empty, which gives zero tokens and an accuracy of 0 when the
        ' given text has no words.
        givenText = If(givenText, "")
        typedText = If(typedText, "")

        Dim result As New TypingComparisonResult()
        result.Language = If(language, "")

        Dim givenTokens As List(Of TextToken) = _tokenizer.GetWordTokens(givenText)
        Dim typedTokens As List(Of TextToken) = _tokenizer.GetWordTokens(typedText)

        result.GivenWordCount = givenTokens.Count
        result.TypedWordCount = typedTokens.Count

        ' When nothing was typed, extra-space scanning is skipped, so a typed text of only spaces
        ' produces no extra-space mistakes.
        Dim typedTextHasNoWords As Boolean = typedTokens.Count = 0

        ' Identical strings give identical token lists, so each word is matched to itself without
        ' running the DP. Only extra spaces in the typed text can still count as mistakes.
        If String.Equals(givenText, typedText, StringComparison.Ordinal) Then
            For i As Integer = 0 To givenTokens.Count - 1
                Dim match As New AlignmentItem()
                match.Operation = AlignmentOperation.Match
                match.GivenTokenStart = i
                match.GivenTokenCount = 1
                match.TypedTokenStart = i
                match.TypedTokenCount = 1
                match.GivenStartIndex = givenTokens(i).StartIndex
                match.GivenLength = givenTokens(i).Length
                match.TypedStartIndex = typedTokens(i).StartIndex
                match.TypedLength = typedTokens(i).Length
                result.Alignment.Add(match)
                result.CorrectWords += 1
            Next

            If Not typedTextHasNoWords Then ProcessExtraSpaces(typedText, result)

            ' With extra spaces unselected, ProcessExtraSpaces has already added one to
            ' WronglyTypedWords per group, and no other counter can be nonzero in this branch.
            If _options.CheckExtraSpaces Then
                result.TotalMistakes = result.ExtraSpaceRanges.Count
            Else
                result.TotalMistakes = result.WronglyTypedWords
            End If

            CalculateAccuracy(result)
            Return result
        End If

        ' Alignment items arrive in text order and are processed in that order, so word mistakes
        ' precede the extra-space entries appended afterwards.
        Dim alignmentItems As List(Of AlignmentItem) = BuildAlignment(givenText, typedText, givenTokens, typedTokens, language)
        For ai As Integer = 0 To alignmentItems.Count - 1
            result.Alignment.Add(alignmentItems(ai))
            ProcessAlignmentItem(givenText, typedText, givenTokens, typedTokens, alignmentItems(ai), result)
        Next

        If Not typedTextHasNoWords Then ProcessExtraSpaces(typedText, result)
        Dim extraSpaceMistakeCount As Integer = 0
        If _options.CheckExtraSpaces Then extraSpaceMistakeCount = result.ExtraSpaceRanges.Count
        ' OmittedCharacters and ExtraCharacters are not part of the total; character-level types
        ' are counted in WronglyTypedWords by IncrementCategory.
        result.TotalMistakes =
            result.WronglyTypedWords +
            result.OmittedWords +
            result.ExtraAddedWords +
            result.SpacingType1 +
            result.SpacingType2 +
            extraSpaceMistakeCount +
            result.CapitalizationMistakes +
            result.PunctuationMistakes +
            result.TranspositionMistakes +
            result.HindiSpellingError

        CalculateAccuracy(result)

        Return result
    End Function

    ''' <summary>
    ''' Helper that calculates WPM from the elapsed time.
    ''' Example: elapsedSeconds = 60 for one-minute test.
    ''' </summary>
    Public Function CompareWithTime(givenRtb As RichTextBox, typedRtb As RichTextBox,
                                    language As String, elapsedSeconds As Double) As TypingComparisonResult

        ' WPM is typed words per minute: 120 words in 90 seconds give 120 / 1.5 = 80. A zero or
        ' negative elapsed time leaves WPM at 0 instead of dividing by zero.
        Dim typedWordCount As Integer = _tokenizer.GetWordTokens(typedRtb.Text).Count
        Dim wpm As Double = 0
        If elapsedSeconds > 0 Then wpm = typedWordCount / (elapsedSeconds / 60.0R)

        Return Compare(givenRtb, typedRtb, language, wpm)
    End Function

    ''' <summary>
    ''' Only the language name Hindi, ignoring case and surrounding spaces, uses the Hindi
    ''' threshold; every other value, including empty, uses the English one. Reaching the threshold
    ''' exactly counts as qualified.
    ''' </summary>
    Private Function IsQualified(language As String, wpm As Double) As Boolean
        language = If(language, "")

        If String.Equals(language.Trim(), "Hindi", StringComparison.OrdinalIgnoreCase) Then Return wpm >= _options.HindiMinimumWPM
        Return wpm >= _options.EnglishMinimumWPM
    End Function

    ''' <summary>
    ''' Finds the cheapest way to turn the given word sequence into the typed one, where dp(i, j)
    ''' holds the best path after i given and j typed words. Steps are word match or substitution,
    ''' omission, extra word, two-word swap, two words joined or one word split, and a word moved
    ''' around a joined pair. Each step's cost counts mistakes, and TryRelax breaks ties.
    ''' Backtracking from dp(n, m) reads the winning steps in reverse and returns them as
    ''' AlignmentItems with token and character positions.
    ''' </summary>
    Private Function BuildAlignment(givenText As String, typedText As String,
                                    givenTokens As List(Of TextToken),
                                    typedTokens As List(Of TextToken),
                                    language As String) As List(Of AlignmentItem)
        Dim n As Integer = givenTokens.Count
        Dim m As Integer = typedTokens.Count

        Dim dp(n, m) As Cell
        Dim i As Integer
        Dim j As Integer

        ' Keys are what the DP compares with ordinal equality: the raw token text, or its
        ' PrepareHindiWord form for Hindi.
        Dim givenKeys As String() = GetComparisonKeys(givenTokens, language)
        Dim typedKeys As String() = GetComparisonKeys(typedTokens, language)

        ' Joined key i is word i followed directly by word i+1, used to spot a missing space on
        ' the other side.
        Dim givenJoinedKeys As String() = GetJoinedKeys(givenText, givenTokens, language)
        Dim typedJoinedKeys As String() = GetJoinedKeys(typedText, typedTokens, language)

        ' Helper facts are computed once, outside the DP loop.
        Dim givenNeedsLegacy As Boolean() = GetLegacyFlags(givenTokens, language)
        Dim typedNeedsLegacy As Boolean() = GetLegacyFlags(typedTokens, language)
        Dim hindiHelper As Boolean = WordClassifier.IsHindiLanguage(language)
        ' Position is only a tie-breaker.
        Dim usePositionTieBreak As Boolean =
            hindiHelper OrElse (n - m) > AlignmentWindow

        ' Base keys are filled only for Hindi. For other languages the arrays hold Nothing and are
        ' never read, because their comparison first checks hindiHelper.
        Dim givenHindiBaseKeys As String() = GetHindiBaseKeys(givenKeys, hindiHelper)
        Dim typedHindiBaseKeys As String() = GetHindiBaseKeys(typedKeys, hindiHelper)

        Dim matchedPrefixCount As Integer
        ' Only cells inside the band, the whole last column and the whole last row are allocated.
        ' TryRelax ignores moves into unallocated cells, yet the final cell stays reachable
        ' through omissions down the last column and extra words along the last row. Example: row
        ' 50 of a 100-column table gets columns 20 to 80 and column 100.
        For i = 0 To n
            Dim minColumn As Integer = If(i = n, 0, Math.Min(m, Math.Max(0, i - AlignmentWindow)))
            Dim maxColumn As Integer = If(i = n, m, Math.Min(m, i + AlignmentWindow))
            For j = minColumn To maxColumn
                ' Hindi cells scale every step cost by 2 so that a one-sign spelling match can
                ' subtract 1 inside TryRelax.
                dp(i, j) = New Cell(If(hindiHelper, 2, 1))
            Next

            If dp(i, m) Is Nothing Then dp(i, m) = New Cell(If(hindiHelper, 2, 1))
        Next

        ' The empty prefix is the only starting point of every path.
        dp(0, 0).Cost = 0
        dp(0, 0).Priority = 0

        ' Longest common prefix of exact word matches.
        matchedPrefixCount = 0
        ' Equal keys at the start are relaxed straight down the diagonal with cost 0, and the main
        ' loop then starts at that row and column. Example: 'a b c' against 'a b x' sets dp(1,1)
        ' and dp(2,2) to cost 0, and the loop begins at row 2.
        While matchedPrefixCount < n AndAlso
              matchedPrefixCount < m AndAlso
              String.Equals(givenKeys(matchedPrefixCount), typedKeys(matchedPrefixCount), StringComparison.Ordinal)

            TryRelax(
                dp(matchedPrefixCount + 1, matchedPrefixCount + 1),
                dp(matchedPrefixCount, matchedPrefixCount),
                0, 10, StepKind.ExactOrWord, 0, 1, 0, 0,
                If(usePositionTieBreak, matchedPrefixCount, 0))

            matchedPrefixCount += 1
        End While

        For i = 0 To n
            If i < matchedPrefixCount Then Continue For

            ' Keep skipped longest-common-prefix cells blocked. At any later row,
            ' both down and word-match can cross back into the previously skipped
            ' prefix columns, allowing many O(n*m) cells to be opened even though
            ' DP backtracking cannot use them productively.
            Dim minColumn As Integer = Math.Max(
                matchedPrefixCount,
                If(i = n, 0, Math.Min(m, Math.Max(0, i - AlignmentWindow))))
            Dim maxColumn As Integer = If(i = n, m, Math.Min(m, i + AlignmentWindow))

            ' The loop runs to m but jumps from the band edge straight to the last column, so each
            ' row visits its band plus column m.
            For j = minColumn To m
                If j > maxColumn Then j = m
                Dim c As Cell = dp(i, j)
                ' Unallocated or unreached cells are skipped. Every step moves right or down, so
                ' all predecessors of a cell are final before the cell is expanded.
                If c Is Nothing OrElse c.Cost = INF Then Continue For

                ' Word transposition (AB -> BA). It is not counted as four
                ' omitted/extra words: it is added to the same one-mistake bucket.
                If i + 1 < n AndAlso j + 1 < m AndAlso
                   String.Equals(givenKeys(i), typedKeys(j + 1), StringComparison.Ordinal) AndAlso
                   String.Equals(givenKeys(i + 1), typedKeys(j), StringComparison.Ordinal) Then
                    ' With transposition selected, a swap of A B into B A costs 1, less than the
                    ' cost 2 of omitting A, matching B and adding A. When not selected it costs 2
                    ' with two wrong words, and on equal cost it loses to that path, which has one
                    ' more correct match.
                    Dim costMistakes As Integer = If(_options.CheckTransposition, 1, 2)
                    Dim wronglyTypedWords As Integer = If(_options.CheckTransposition, 0, 2)
                    TryRelax(dp(i + 2, j + 2), c, costMistakes, 15, StepKind.WordTransposition, wronglyTypedWords)
                End If

                ' First word moved behind the two following words typed without
                ' a space: A B C -> BC A.
                If i + 2 < n AndAlso j + 1 < m Then
                    ' Pattern A B C typed as BC A: the joined key of given words 2 and 3 equals
                    ' typed word 1, and given word 1 equals typed word 2. The step costs 2, a
                    ' moved word plus a missing space, and consumes three given and two typed
                    ' words.
                    If Not givenJoinedKeys(i + 1) Is Nothing AndAlso
                       String.Equals(givenJoinedKeys(i + 1), typedKeys(j), StringComparison.Ordinal) AndAlso
                       String.Equals(givenKeys(i), typedKeys(j + 1), StringComparison.Ordinal) Then
                        ' One wrong word is recorded for the move, plus one more when Spacing Type
                        ' 1 is not selected.
                        TryRelax(dp(i + 3, j + 2), c, 2, 25, StepKind.MovedAroundSpacing1, 1 + If(_options.CheckSpacingType1, 0, 1))
                    End If
                End If

                ' Third word moved before the two preceding words typed without
                ' a space: A B C -> C AB.
                If i + 2 < n AndAlso j + 1 < m Then
                    ' Mirror pattern A B C typed as C AB, with the same cost and token counts.
                    If Not givenJoinedKeys(i) Is Nothing AndAlso
                       String.Equals(givenJoinedKeys(i), typedKeys(j + 1), StringComparison.Ordinal) AndAlso
                       String.Equals(givenKeys(i + 2), typedKeys(j), StringComparison.Ordinal) Then
                        TryRelax(dp(i + 3, j + 2), c, 2, 25, StepKind.MovedAroundSpacing1, 1 + If(_options.CheckSpacingType1, 0, 1))
                    End If
                End If

                If i < n AndAlso j < m Then
                    ' Diagonal step: an exact key match costs 0, and so does a non-Hindi pair
                    ' flagged by NeedsLegacyEquivalenceCheck that the classifier calls Correct.
                    ' Anything else is one substituted word with priority 30.
                    Dim costMistakes As Integer = 1
                    Dim priorityScore As Integer = AlignmentWindow
                    Dim wronglyTypedWords As Integer = 0
                    Dim correctMatches As Integer = 0
                    Dim nearDuplicateMatchCount As Integer = 0
                    Dim hindiSpellingMatches As Integer = 0

                    ' Matching a Hindi/other-language word to itself is the strongest 
                    ' possible case so cost/score 0.
                    If String.Equals(givenKeys(i), typedKeys(j), StringComparison.Ordinal) OrElse
                       ((givenNeedsLegacy(i) OrElse typedNeedsLegacy(j)) AndAlso
                        _classifier.Classify(givenTokens(i).Text, typedTokens(j).Text, "") = MistakeType.Correct) Then
                        costMistakes = 0
                        priorityScore = 10
                        correctMatches = 1
                    Else
                        wronglyTypedWords = 1

                        ' For Hindi, a substitution whose words share a base key, differ in length
                        ' by at most one and pass IsSingleSignError is marked as a spelling match.
                        ' TryRelax subtracts 1, so with the doubled Hindi cost it costs 1 instead
                        ' of 2 and beats other substitutions.
                        If hindiHelper AndAlso
                           givenHindiBaseKeys(i) = typedHindiBaseKeys(j) AndAlso
                           Math.Abs(givenKeys(i).Length - typedKeys(j).Length) <= 1 AndAlso
                           _classifier.IsSingleSignError(givenKeys(i), typedKeys(j)) Then
                            hindiSpellingMatches = 1
                        End If
                    End If

                    ' The position tie-break adds the given index i, so with usePositionTieBreak,
                    ' paths of equal cost prefer word steps on earlier given words.
                    TryRelax(dp(i + 1, j + 1), c, costMistakes, priorityScore,
                             StepKind.ExactOrWord, wronglyTypedWords, correctMatches,
                             nearDuplicateMatchCount, hindiSpellingMatches,
                             If(usePositionTieBreak, i, 0))
                End If

                If i + 1 < n AndAlso j < m Then
                    ' Two given words typed without a space, A B as AB, form one step of cost 1
                    ' over two given and one typed word, cheaper than a substitution plus an
                    ' omission at cost 2. With the category off it also counts one wrong word and
                    ' takes priority 30 instead of 20.
                    If Not givenJoinedKeys(i) Is Nothing AndAlso
                       String.Equals(givenJoinedKeys(i), typedKeys(j), StringComparison.Ordinal) Then
                        If _options.CheckSpacingType1 Then
                            TryRelax(dp(i + 2, j + 1), c, 1, 20, StepKind.Spacing1)
                        Else
                            TryRelax(dp(i + 2, j + 1), c, 1, AlignmentWindow, StepKind.Spacing1, 1, 0, 0, 0, 0)
                        End If
                    End If
                End If

                If i < n AndAlso j + 1 < m Then
                    ' One given word typed with an inserted space, AB as A B, form one step of
                    ' cost 1 over one given and two typed words.
                    If Not typedJoinedKeys(j) Is Nothing AndAlso
                       String.Equals(typedJoinedKeys(j), givenKeys(i), StringComparison.Ordinal) Then
                        If _options.CheckSpacingType2 Then
                            TryRelax(dp(i + 1, j + 2), c, 1, 20, StepKind.Spacing2)
                        Else
                            TryRelax(dp(i + 1, j + 2), c, 1, AlignmentWindow, StepKind.Spacing2, 1, 0, 0, 0, 0)
                        End If
                    End If
                End If

                ' Omission and extra word each cost 1 with priority 40, the highest step priority,
                ' so they lose on full ties. An unselected category also counts one wrong word.
                If i < n Then TryRelax(dp(i + 1, j), c, 1, 40, StepKind.Omitted,
                                       If(_options.CheckOmittedWords, 0, 1))

                If j < m Then TryRelax(dp(i, j + 1), c, 1, 40, StepKind.Extra,
                                       If(_options.CheckExtraWords, 0, 1))
            Next
        Next

        Dim backtrackedItems As New List(Of AlignmentItem)

        ' Backtracking starts at the final cell, which is always allocated, and follows Kind back
        ' to (0, 0). Each branch steps back over exactly the tokens its forward step consumed.
        i = n
        j = m

        While i > 0 OrElse j > 0
            Dim c As Cell = dp(i, j)

            Select Case c.Kind
                Case StepKind.ExactOrWord
                    Dim gt As TextToken = givenTokens(i - 1)
                    Dim tt As TextToken = typedTokens(j - 1)
                    Dim a As New AlignmentItem()
                    a.Operation = AlignmentOperation.Match
                    a.GivenTokenStart = i - 1
                    a.GivenTokenCount = 1
                    a.TypedTokenStart = j - 1
                    a.TypedTokenCount = 1
                    a.GivenStartIndex = gt.StartIndex
                    a.GivenLength = gt.Length
                    a.TypedStartIndex = tt.StartIndex
                    a.TypedLength = tt.Length
                    backtrackedItems.Add(a)
                    i -= 1
                    j -= 1

                Case StepKind.WordTransposition
                    Dim g1 As TextToken = givenTokens(i - 2)
                    Dim g2 As TextToken = givenTokens(i - 1)
                    Dim t1 As TextToken = typedTokens(j - 2)
                    Dim t2 As TextToken = typedTokens(j - 1)
                    Dim a As New AlignmentItem()
                    a.Operation = AlignmentOperation.WordTransposition
                    a.GivenTokenStart = i - 2
                    a.GivenTokenCount = 2
                    a.TypedTokenStart = j - 2
                    a.TypedTokenCount = 2
                    a.GivenStartIndex = g1.StartIndex
                    ' Given and typed ranges run from the first word's start to the second word's
                    ' end, so they include the gap between the words.
                    a.GivenLength = (g2.StartIndex + g2.Length) - g1.StartIndex
                    a.TypedStartIndex = t1.StartIndex
                    a.TypedLength = (t2.StartIndex + t2.Length) - t1.StartIndex
                    backtrackedItems.Add(a)
                    i -= 2
                    j -= 2

                Case StepKind.Spacing1
                    Dim a As New AlignmentItem()
                    Dim g1 As TextToken = givenTokens(i - 2)
                    Dim g2 As TextToken = givenTokens(i - 1)
                    Dim t As TextToken = typedTokens(j - 1)
                    a.Operation = AlignmentOperation.SpacingType1
                    a.GivenTokenStart = i - 2
                    a.GivenTokenCount = 2
                    a.TypedTokenStart = j - 1
                    a.TypedTokenCount = 1
                    a.GivenStartIndex = g1.StartIndex
                    a.GivenLength = (g2.StartIndex + g2.Length) - g1.StartIndex
                    a.TypedStartIndex = t.StartIndex
                    a.TypedLength = t.Length
                    ' The separator range is the gap between the two given words, from the first
                    ' token's EndIndex to the second token's start.
                    a.GivenSeparatorStart = g1.EndIndex
                    a.GivenSeparatorLength = g2.StartIndex - g1.EndIndex
                    backtrackedItems.Add(a)
                    i -= 2
                    j -= 1

                Case StepKind.Spacing2
                    Dim a As New AlignmentItem()
                    Dim g As TextToken = givenTokens(i - 1)
                    Dim t1 As TextToken = typedTokens(j - 2)
                    Dim t2 As TextToken = typedTokens(j - 1)
                    a.Operation = AlignmentOperation.SpacingType2
                    a.GivenTokenStart = i - 1
                    a.GivenTokenCount = 1
                    a.TypedTokenStart = j - 2
                    a.TypedTokenCount = 2
                    a.GivenStartIndex = g.StartIndex
                    a.GivenLength = g.Length
                    a.TypedStartIndex = t1.StartIndex
                    a.TypedLength = (t2.StartIndex + t2.Length) - t1.StartIndex
                    a.TypedSeparatorStart = t1.EndIndex
                    a.TypedSeparatorLength = t2.StartIndex - t1.EndIndex
                    backtrackedItems.Add(a)
                    i -= 1
                    j -= 2

                Case StepKind.MovedAroundSpacing1
                    Dim a As New AlignmentItem()
                    a.Operation = AlignmentOperation.MovedAroundSpacing1
                    a.GivenTokenStart = i - 3
                    a.GivenTokenCount = 3
                    a.TypedTokenStart = j - 2
                    a.TypedTokenCount = 2
                    Dim g1 As TextToken = givenTokens(i - 3)
                    Dim g2 As TextToken = givenTokens(i - 2)
                    Dim g3 As TextToken = givenTokens(i - 1)
                    Dim t1 As TextToken = typedTokens(j - 2)
                    Dim t2 As TextToken = typedTokens(j - 1)
                    ' Kind only says a moved-around step happened, so the forward test for the
                    ' first pattern is repeated. Offset 0 means A B C was typed as BC A, otherwise
                    ' offset 2 means C AB. If both patterns hold, offset 0 is chosen.
                    If Not givenJoinedKeys(i - 2) Is Nothing AndAlso
                       String.Equals(givenJoinedKeys(i - 2), typedKeys(j - 2), StringComparison.Ordinal) AndAlso
                       String.Equals(givenKeys(i - 3), typedKeys(j - 1), StringComparison.Ordinal) Then
                        a.MovedTokenOffset = 0
                    Else
                        a.MovedTokenOffset = 2
                    End If
                    a.GivenStartIndex = g1.StartIndex
                    a.GivenLength = (g3.StartIndex + g3.Length) - g1.StartIndex
                    a.TypedStartIndex = t1.StartIndex
                    a.TypedLength = (t2.StartIndex + t2.Length) - t1.StartIndex
                    backtrackedItems.Add(a)
                    i -= 3
                    j -= 2

                Case StepKind.Omitted
                    Dim gt As TextToken = givenTokens(i - 1)
                    Dim a As New AlignmentItem()
                    a.Operation = AlignmentOperation.Omitted
                    a.GivenTokenStart = i - 1
                    a.GivenTokenCount = 1
                    a.TypedTokenStart = j
                    a.TypedTokenCount = 0
                    a.GivenStartIndex = gt.StartIndex
                    a.GivenLength = gt.Length
                    ' -1 marks the side with no text, and the formatting code skips negative start
                    ' indexes.
                    a.TypedStartIndex = -1
                    a.TypedLength = 0
                    backtrackedItems.Add(a)
                    i -= 1

                Case StepKind.Extra
                    Dim tt As TextToken = typedTokens(j - 1)
                    Dim a As New AlignmentItem()
                    a.Operation = AlignmentOperation.Extra
                    a.GivenTokenStart = i
                    a.GivenTokenCount = 0
                    a.TypedTokenStart = j - 1
                    a.TypedTokenCount = 1
                    a.GivenStartIndex = -1
                    a.GivenLength = 0
                    a.TypedStartIndex = tt.StartIndex
                    a.TypedLength = tt.Length
                    backtrackedItems.Add(a)
                    j -= 1

                Case Else
                    ' Reached if backtracking lands on a cell with Kind None, which no step ever
                    ' relaxed.
                    Throw New InvalidOperationException("TypingComparisonEngine: invalid DP backtrack state.")
            End Select
        End While

        ' Items were collected from the end, so reversing puts them in text order.
        backtrackedItems.Reverse()
        Return backtrackedItems
    End Function

    ''' <summary>
    ''' Offers the path through source plus one step to target and keeps it only if it is better.
    ''' Comparison order: lower cost, more Hindi spelling matches, fewer near-duplicate matches,
    ''' more correct matches, fewer wrongly typed words, smaller position sum, smaller summed
    ''' priority, then smaller step priority; an exact tie keeps the earlier path. Example: a Hindi
    ''' one-sign substitution from a cell of cost 4 gives 4 + 1 * 2 - 1 = 5.
    ''' </summary>
    Private Sub TryRelax(target As Cell, source As Cell, addCost As Integer, priority As Integer,
                         kind As StepKind,
                         Optional addWronglyTyped As Integer = 0,
                         Optional addCorrectMatches As Integer = 0,
                         Optional addNearDuplicateMatch As Integer = 0,
                         Optional addHindiSpellingMatch As Integer = 0,
                         Optional addPositionPenalty As Integer = 0)
        ' Moves into cells outside the band are dropped.
        If target Is Nothing Then Return

        Dim candidateCost As Integer = source.Cost + (addCost * source.CostScale) - addHindiSpellingMatch
        Dim candidateHindiSpellingMatches As Integer = source.HindiSpellingMatches + addHindiSpellingMatch
        Dim candidateScore As Integer = source.PriorityScore + priority
        Dim candidateWronglyTypedCount As Integer = source.WronglyTypedCount + addWronglyTyped
        Dim candidateCorrectMatches As Integer = source.CorrectMatches + addCorrectMatches
        Dim candidateNearDuplicateMatchCount As Integer = source.NearDuplicateMatchCount + addNearDuplicateMatch
        Dim candidatePositionSum As Integer = source.MatchedPositionSum + addPositionPenalty

        Dim betterCandidate As Boolean
        If candidateCost <> target.Cost Then
            betterCandidate = candidateCost < target.Cost
        ElseIf candidateHindiSpellingMatches <> target.HindiSpellingMatches Then
            betterCandidate = candidateHindiSpellingMatches > target.HindiSpellingMatches
        ElseIf candidateNearDuplicateMatchCount <> target.NearDuplicateMatchCount Then
            betterCandidate = candidateNearDuplicateMatchCount < target.NearDuplicateMatchCount
        ElseIf candidateCorrectMatches <> target.CorrectMatches Then
            betterCandidate = candidateCorrectMatches > target.CorrectMatches
        ElseIf candidateWronglyTypedCount <> target.WronglyTypedCount Then
            betterCandidate = candidateWronglyTypedCount < target.WronglyTypedCount
        ElseIf candidatePositionSum <> target.MatchedPositionSum Then
            betterCandidate = candidatePositionSum < target.MatchedPositionSum
        ElseIf candidateScore <> target.PriorityScore Then
            betterCandidate = candidateScore < target.PriorityScore
        Else
            betterCandidate = priority < target.Priority
        End If

        If betterCandidate Then
            target.Cost = candidateCost
            target.HindiSpellingMatches = candidateHindiSpellingMatches
            target.MatchedPositionSum = candidatePositionSum
            target.PriorityScore = candidateScore
            target.WronglyTypedCount = candidateWronglyTypedCount
            target.CorrectMatches = candidateCorrectMatches
            target.NearDuplicateMatchCount = candidateNearDuplicateMatchCount
            target.Priority = priority
            target.Kind = kind
        End If

    End Sub

    ''' <summary>
    ''' Returns base words for Hindi keys; for other languages the array keeps one Nothing entry per
    ''' key.
    ''' </summary>
    Private Function GetHindiBaseKeys(keys As String(), isHindi As Boolean) As String()
        Dim result(keys.Length - 1) As String
        If Not isHindi Then Return result

        For i As Integer = 0 To keys.Length - 1
            result(i) = WordClassifier.GetHindiBaseWord(keys(i))
        Next

        Return result
    End Function

    ''' <summary>
    ''' Flags words for which the DP also asks the classifier whether a non-identical pair counts as
    ''' Correct. Hindi never uses this check, so its flags stay False.
    ''' </summary>
    Private Function GetLegacyFlags(tokens As List(Of TextToken), language As String) As Boolean()
        Dim result(tokens.Count - 1) As Boolean
        If WordClassifier.IsHindiLanguage(language) Then Return result

        For i As Integer = 0 To tokens.Count - 1
            result(i) = WordClassifier.NeedsLegacyEquivalenceCheck(tokens(i).Text)
        Next

        Return result
    End Function

    Private Function GetComparisonKeys(tokens As List(Of TextToken), language As String) As String()
        Dim result(tokens.Count - 1) As String
        Dim isHindi As Boolean = WordClassifier.IsHindiLanguage(language)

        For i As Integer = 0 To tokens.Count - 1
            result(i) = If(isHindi, WordClassifier.PrepareHindiWord(tokens(i).Text), tokens(i).Text)
        Next

        Return result
    End Function

    ''' <summary>
    ''' Entry i holds the key of tokens i and i+1 written together, but only where
    ''' HasSingleSpaceBetween accepts the gap. Other entries, and always the last one, stay Nothing.
    ''' Example: 'ice cream' gives 'icecream' at index 0 and Nothing at index 1. No tokens give an
    ''' empty array.
    ''' </summary>
    Private Function GetJoinedKeys(text As String, tokens As List(Of TextToken),
                                            language As String) As String()
        Dim result(tokens.Count - 1) As String
        Dim isHindi As Boolean = WordClassifier.IsHindiLanguage(language)

        For i As Integer = 0 To tokens.Count - 2
            If Not _tokenizer.HasSingleSpaceBetween(text, tokens(i), tokens(i + 1)) Then Continue For

            Dim joined As String = tokens(i).Text & tokens(i + 1).Text
            result(i) = If(isHindi, WordClassifier.PrepareHindiWord(joined), joined)
        Next

        Return result
    End Function

    Private Function IsSpacingType1(givenText As String, g1 As TextToken, g2 As TextToken, typed As TextToken) As Boolean
        If g1 Is Nothing OrElse g2 Is Nothing OrElse typed Is Nothing Then Return False
        If Not _tokenizer.HasSingleSpaceBetween(givenText, g1, g2) Then Return False
        Dim joined As String = g1.Text & g2.Text
        Return String.Equals(joined, typed.Text, StringComparison.Ordinal)
    End Function

    Private Function IsSpacingType2(typedText As String, t1 As TextToken, t2 As TextToken, given As TextToken) As Boolean
        If t1 Is Nothing OrElse t2 Is Nothing OrElse given Is Nothing Then Return False
        If Not _tokenizer.HasSingleSpaceBetween(typedText, t1, t2) Then Return False
        Dim joined As String = t1.Text & t2.Text
        Return String.Equals(joined, given.Text, StringComparison.Ordinal)
    End Function

    ''' <summary>
    ''' Turns one alignment item into MistakeDetail entries and counter increments, choosing each
    ''' category with GetEffectiveType. Compound items can produce two entries. A joined or split
    ''' pair that is not counted as a spacing mistake becomes a wrongly typed word plus an omitted
    ''' or extra word.
    ''' </summary>
    Private Sub ProcessAlignmentItem(givenText As String, typedText As String,
                                     givenTokens As List(Of TextToken), typedTokens As List(Of TextToken),
                                     item As AlignmentItem, result As TypingComparisonResult)
        If item.Operation = AlignmentOperation.Match Then
            Dim gw As String = givenTokens(item.GivenTokenStart).Text
            Dim tw As String = typedTokens(item.TypedTokenStart).Text
            ' The DP only paired the words. The classifier, given the result's language, decides
            ' the category, such as Capitalization or Punctuation.
            Dim detected As MistakeType = _classifier.Classify(gw, tw, result.Language)
            Dim effective As MistakeType = GetEffectiveType(detected)
            If effective = MistakeType.Correct Then
                result.CorrectWords += 1

            ElseIf effective = MistakeType.Ignored Then
                Return

            Else
                Dim detail As MistakeDetail = CreateDetail(detected, effective, gw, tw, givenTokens(item.GivenTokenStart).StartIndex,
                                                                  givenTokens(item.GivenTokenStart).Length, typedTokens(item.TypedTokenStart).StartIndex,
                                                                  typedTokens(item.TypedTokenStart).Length)

                result.Mistakes.Add(detail)
                IncrementCategory(result, effective)
            End If

        ElseIf item.Operation = AlignmentOperation.WordTransposition Then
            Dim g1 As TextToken = givenTokens(item.GivenTokenStart)
            Dim g2 As TextToken = givenTokens(item.GivenTokenStart + 1)
            Dim t1 As TextToken = typedTokens(item.TypedTokenStart)
            Dim t2 As TextToken = typedTokens(item.TypedTokenStart + 1)
            Dim effective As MistakeType = GetEffectiveType(MistakeType.Transposition)
            Dim detail As MistakeDetail = CreateDetail(
                MistakeType.Transposition,
                effective,
                g1.Text & " " & g2.Text,
                t1.Text & " " & t2.Text,
                g1.StartIndex,
                (g2.StartIndex + g2.Length) - g1.StartIndex,
                t1.StartIndex,
                (t2.StartIndex + t2.Length) - t1.StartIndex)

            ' When selected, this is one transposition; otherwise the two swapped words count as
            ' two wrong words.
            If Not effective = MistakeType.Ignored Then
                If effective = MistakeType.Transposition Then
                    result.TranspositionMistakes += 1
                Else
                    result.WronglyTypedWords += 2
                End If
                result.Mistakes.Add(detail)
            End If

        ElseIf item.Operation = AlignmentOperation.SpacingType1 Then
            Dim g1 As TextToken = givenTokens(item.GivenTokenStart)
            Dim g2 As TextToken = givenTokens(item.GivenTokenStart + 1)
            Dim tt As TextToken = typedTokens(item.TypedTokenStart)
            Dim effective As MistakeType = GetEffectiveType(MistakeType.SpacingType1)
            If effective = MistakeType.Ignored Then
                Return
            ElseIf effective = MistakeType.SpacingType1 Then
                result.SpacingType1 += 1
                Dim detail As MistakeDetail = CreateDetail(MistakeType.SpacingType1, MistakeType.SpacingType1,
                                                           g1.Text & " " & g2.Text, tt.Text, g1.StartIndex,
                                                           (g2.StartIndex + g2.Length) - g1.StartIndex, tt.StartIndex, tt.Length)
                result.Mistakes.Add(detail)
            Else
                ' Spacing Type 1 not selected: the first given word is paired with the joined
                ' typed token as a wrong word. The second given word counts as OmittedWord or as
                ' another wrong word, depending on that category.
                result.WronglyTypedWords += 1
                result.Mistakes.Add(CreateDetail(MistakeType.WronglyTyped, MistakeType.WronglyTyped, g1.Text, tt.Text,
                                                         g1.StartIndex, g1.Length, tt.StartIndex, tt.Length))
                Dim effectiveOmitted As MistakeType = If(_options.CheckOmittedWords, MistakeType.OmittedWord, MistakeType.WronglyTyped)
                If effectiveOmitted = MistakeType.OmittedWord Then result.OmittedWords += 1 Else result.WronglyTypedWords += 1
                result.Mistakes.Add(CreateDetail(MistakeType.OmittedWord, effectiveOmitted, g2.Text, "",
                                                         g2.StartIndex, g2.Length, -1, 0))
            End If

        ElseIf item.Operation = AlignmentOperation.SpacingType2 Then
            Dim g As TextToken = givenTokens(item.GivenTokenStart)
            Dim tt1 As TextToken = typedTokens(item.TypedTokenStart)
            Dim tt2 As TextToken = typedTokens(item.TypedTokenStart + 1)
            Dim effective As MistakeType = GetEffectiveType(MistakeType.SpacingType2)
            If effective = MistakeType.Ignored Then
                Return
            ElseIf effective = MistakeType.SpacingType2 Then
                result.SpacingType2 += 1
                Dim detail As MistakeDetail = CreateDetail(MistakeType.SpacingType2, MistakeType.SpacingType2, g.Text,
                                                           tt1.Text & " " & tt2.Text, g.StartIndex, g.Length,
                                                           tt1.StartIndex, (tt2.StartIndex + tt2.Length) - tt1.StartIndex)
                result.Mistakes.Add(detail)
            Else
                ' Spacing Type 2 not selected: the given word is paired with the first typed part
                ' as a wrong word. The second typed part counts as ExtraWord or as another wrong
                ' word.
                result.WronglyTypedWords += 1
                result.Mistakes.Add(CreateDetail(MistakeType.WronglyTyped, MistakeType.WronglyTyped, g.Text, tt1.Text,
                                                         g.StartIndex, g.Length, tt1.StartIndex, tt1.Length))
                Dim effectiveExtra As MistakeType = If(_options.CheckExtraWords, MistakeType.ExtraWord, MistakeType.WronglyTyped)
                If effectiveExtra = MistakeType.ExtraWord Then result.ExtraAddedWords += 1 Else result.WronglyTypedWords += 1
                result.Mistakes.Add(CreateDetail(MistakeType.ExtraWord, effectiveExtra, "", tt2.Text,
                                                         -1, 0, tt2.StartIndex, tt2.Length))
            End If

        ElseIf item.Operation = AlignmentOperation.MovedAroundSpacing1 Then
            Dim g1 As TextToken = givenTokens(item.GivenTokenStart)
            Dim g2 As TextToken = givenTokens(item.GivenTokenStart + 1)
            Dim g3 As TextToken = givenTokens(item.GivenTokenStart + 2)
            Dim t1 As TextToken = typedTokens(item.TypedTokenStart)
            Dim t2 As TextToken = typedTokens(item.TypedTokenStart + 1)
            Dim first As TextToken
            Dim secondGiven As TextToken
            Dim thirdGiven As TextToken
            Dim firstTyped As TextToken
            Dim secondTyped As TextToken
            ' Orders the tokens so that first is the moved word, secondGiven and thirdGiven are
            ' the pair typed together, firstTyped is the joined token and secondTyped is the moved
            ' word's typed copy. Example: A B C typed as C AB (offset 2) gives first = C,
            ' secondGiven = A, thirdGiven = B, firstTyped = AB, secondTyped = C.
            If item.MovedTokenOffset = 0 Then
                first = g1
                secondGiven = g2
                thirdGiven = g3
                firstTyped = t1
                secondTyped = t2
            Else
                secondGiven = g1
                thirdGiven = g2
                first = g3
                secondTyped = t1
                firstTyped = t2
            End If

            Dim transposeEffective As MistakeType = GetEffectiveType(MistakeType.Transposition)
            If Not transposeEffective = MistakeType.Ignored Then
                If transposeEffective = MistakeType.Transposition Then
                    result.TranspositionMistakes += 1
                Else
                    result.WronglyTypedWords += 1
                End If
                ' The transposition entry pairs the moved given word with its typed copy, so both
                ' texts are equal, and StyleTransposition then underlines the whole given word.
                result.Mistakes.Add(CreateDetail(MistakeType.Transposition, transposeEffective, first.Text, secondTyped.Text,
                                                 first.StartIndex, first.Length, secondTyped.StartIndex, secondTyped.Length))
            End If

            ' The spacing part is handled like a standalone Spacing Type 1 item; returning early
            ' on Ignored still keeps any transposition entry added above.
            Dim spacingEffective As MistakeType = GetEffectiveType(MistakeType.SpacingType1)
            If spacingEffective = MistakeType.Ignored Then
                Return
            ElseIf spacingEffective = MistakeType.SpacingType1 Then
                result.SpacingType1 += 1
                result.Mistakes.Add(CreateDetail(MistakeType.SpacingType1, MistakeType.SpacingType1,
                                                 secondGiven.Text & " " & thirdGiven.Text, firstTyped.Text,
                                                 secondGiven.StartIndex, (thirdGiven.StartIndex + thirdGiven.Length) - secondGiven.StartIndex,
                                                 firstTyped.StartIndex, firstTyped.Length))
            Else
                result.WronglyTypedWords += 1
                result.Mistakes.Add(CreateDetail(MistakeType.WronglyTyped, MistakeType.WronglyTyped, secondGiven.Text, firstTyped.Text,
                                                 secondGiven.StartIndex, secondGiven.Length, firstTyped.StartIndex, firstTyped.Length))
                Dim effectiveOmitted As MistakeType = If(_options.CheckOmittedWords, MistakeType.OmittedWord, MistakeType.WronglyTyped)
                If effectiveOmitted = MistakeType.OmittedWord Then result.OmittedWords += 1 Else result.WronglyTypedWords += 1
                result.Mistakes.Add(CreateDetail(MistakeType.OmittedWord, effectiveOmitted, thirdGiven.Text, "",
                                                 thirdGiven.StartIndex, thirdGiven.Length, -1, 0))
            End If

        ElseIf item.Operation = AlignmentOperation.Omitted Then
            Dim g As TextToken = givenTokens(item.GivenTokenStart)
            Dim effective As MistakeType = GetEffectiveType(MistakeType.OmittedWord)

            If effective = MistakeType.Ignored Then
                Return

            ElseIf effective = MistakeType.OmittedWord Then
                result.OmittedWords += 1
            Else
                result.WronglyTypedWords += 1
            End If

            Dim detail As MistakeDetail = CreateDetail(MistakeType.OmittedWord, effective, g.Text, "", g.StartIndex, g.Length, -1, 0)

            result.Mistakes.Add(detail)

        ElseIf item.Operation = AlignmentOperation.Extra Then
            Dim t As TextToken = typedTokens(item.TypedTokenStart)
            Dim effective As MistakeType = GetEffectiveType(MistakeType.ExtraWord)
            If effective = MistakeType.Ignored Then
                Return
            ElseIf effective = MistakeType.ExtraWord Then
                result.ExtraAddedWords += 1
            Else
                result.WronglyTypedWords += 1
            End If
            Dim detail As MistakeDetail = CreateDetail(MistakeType.ExtraWord, effective, "", t.Text, -1, 0, t.StartIndex, t.Length)

            result.Mistakes.Add(detail)
        End If
    End Sub

    ''' <summary>
    ''' Maps a detected type to the type that is counted and shown, and checked categories keep
    ''' their type. A detected WronglyTyped always maps to WronglyTyped. Everything else, including
    ''' OmittedCharacter and ExtraCharacter, which have no case here, becomes Ignored when
    ''' ignoreDisabledCategories is True and WronglyTyped otherwise.
    ''' </summary>
    Private Function GetEffectiveType(detected As MistakeType) As MistakeType
        If detected = MistakeType.Correct Then Return MistakeType.Correct

        Select Case detected
            Case MistakeType.OmittedWord : If _options.CheckOmittedWords Then Return detected
            Case MistakeType.ExtraWord : If _options.CheckExtraWords Then Return detected
            Case MistakeType.SpacingType1 : If _options.CheckSpacingType1 Then Return detected
            Case MistakeType.SpacingType2 : If _options.CheckSpacingType2 Then Return detected
            Case MistakeType.ExtraSpace : If _options.CheckExtraSpaces Then Return detected
            Case MistakeType.Punctuation : If _options.CheckPunctuation Then Return detected
            Case MistakeType.Transposition : If _options.CheckTransposition Then Return detected
            Case MistakeType.Capitalization : If _options.CheckCapitalization Then Return detected
            Case MistakeType.HindiSpellingError : If _options.CheckHindiSpellingError Then Return detected
            Case MistakeType.WronglyTyped
                If _ignoreDisabledCategories Then Return MistakeType.WronglyTyped
                If _options.CheckWronglyTyped Then Return detected
        End Select

        If _ignoreDisabledCategories Then Return MistakeType.Ignored
        Return MistakeType.WronglyTyped
    End Function

    ''' <summary>
    ''' Character-level types count as wrongly typed words. Correct, Ignored and ExtraSpace change
    ''' no counter, so callers count extra spaces themselves.
    ''' </summary>
    Private Sub IncrementCategory(result As TypingComparisonResult, type As MistakeType)
        Select Case type
            Case MistakeType.WronglyTyped : result.WronglyTypedWords += 1
            Case MistakeType.OmittedWord : result.OmittedWords += 1
            Case MistakeType.ExtraWord : result.ExtraAddedWords += 1
            Case MistakeType.OmittedCharacter : result.WronglyTypedWords += 1
            Case MistakeType.ExtraCharacter : result.WronglyTypedWords += 1
            Case MistakeType.SpacingType1 : result.SpacingType1 += 1
            Case MistakeType.SpacingType2 : result.SpacingType2 += 1
            Case MistakeType.Punctuation : result.PunctuationMistakes += 1
            Case MistakeType.Transposition : result.TranspositionMistakes += 1
            Case MistakeType.Capitalization : result.CapitalizationMistakes += 1
            Case MistakeType.HindiSpellingError : result.HindiSpellingError += 1
        End Select
    End Sub

    Private Function CreateDetail(detected As MistakeType, effective As MistakeType,
                                  givenText As String, typedText As String,
                                  givenStart As Integer, givenLength As Integer,
                                  typedStart As Integer, typedLength As Integer) As MistakeDetail
        Dim d As New MistakeDetail()
        d.DetectedType = detected
        d.EffectiveType = effective
        d.GivenText = givenText
        d.TypedText = typedText
        d.GivenStartIndex = givenStart
        d.GivenLength = givenLength
        d.TypedStartIndex = typedStart
        d.TypedLength = typedLength
        d.Description = BuildDescription(detected, givenText, typedText)
        Return d
    End Function

    ''' <summary>
    ''' The description follows the detected type, so an entry turned into WronglyTyped still reads
    ''' like its detected category; unlisted types get an empty description.
    ''' </summary>
    Private Function BuildDescription(type As MistakeType, givenText As String, typedText As String) As String
        Select Case type
            Case MistakeType.Correct : Return "Correct"
            Case MistakeType.WronglyTyped : Return "Wrongly typed: '" & givenText & "' -> '" & typedText & "'"
            Case MistakeType.OmittedWord : Return "Omitted word: '" & givenText & "'"
            Case MistakeType.OmittedCharacter : Return "Omitted character in word: '" & givenText & "' -> '" & typedText & "'"
            Case MistakeType.ExtraWord : Return "Extra word: '" & typedText & "'"
            Case MistakeType.ExtraCharacter : Return "Extra character in word: '" & givenText & "' -> '" & typedText & "'"
            Case MistakeType.SpacingType1 : Return "Spacing Type 1: '" & givenText & "' -> '" & typedText & "'"
            Case MistakeType.SpacingType2 : Return "Spacing Type 2: '" & givenText & "' -> '" & typedText & "'"
            Case MistakeType.Punctuation : Return "Punctuation: '" & givenText & "' -> '" & typedText & "'"
            Case MistakeType.Transposition : Return "Transposition: '" & givenText & "' -> '" & typedText & "'"
            Case MistakeType.Capitalization : Return "Capitalization: '" & givenText & "' -> '" & typedText & "'"
            Case MistakeType.HindiSpellingError : Return "Hindi spelling (one sign): '" & givenText & "' -> '" & typedText & "'"
            Case Else : Return ""
        End Select
    End Function

    ''' <summary>
    ''' Example: 10 given words, 9 correct and 1 extra word give (9 - 1) / 10 * 100 = 80. The value
    ''' is kept between 0 and 100, and an empty given text gives 0.
    ''' </summary>
    Private Sub CalculateAccuracy(result As TypingComparisonResult)
        If result.GivenWordCount <= 0 Then
            result.Accuracy = 0
            Return
        End If

        Dim deduction As Integer = result.ExtraAddedWords + result.ExtraSpaces
        Dim correctWithoutDeduction As Integer = result.CorrectWords - deduction
        If correctWithoutDeduction < 0 Then correctWithoutDeduction = 0
        result.Accuracy = (correctWithoutDeduction / result.GivenWordCount) * 100.0R
        If result.Accuracy > 100 Then result.Accuracy = 100
        If result.Accuracy < 0 Then result.Accuracy = 0
    End Sub

    ''' <summary>
    ''' Each range the tokenizer reports is kept in ExtraSpaceRanges for the total and for
    ''' highlighting, and each becomes one mistake entry. The entry counts in ExtraSpaces when
    ''' selected or as a wrong word otherwise, and DetectedType stays ExtraSpace so a later
    ''' selection can re-sort it.
    ''' </summary>
    Private Sub ProcessExtraSpaces(typedText As String, result As TypingComparisonResult)
        Dim ranges As List(Of TextRange) = _tokenizer.GetExtraSpaceRanges(typedText)

        For i As Integer = 0 To ranges.Count - 1
            result.ExtraSpaceRanges.Add(ranges(i))
            If _options.CheckExtraSpaces Then
                result.ExtraSpaces += 1
                Dim detail As New MistakeDetail()
                detail.DetectedType = MistakeType.ExtraSpace
                detail.EffectiveType = MistakeType.ExtraSpace
                detail.GivenText = ""
                detail.TypedText = typedText.Substring(ranges(i).StartIndex, ranges(i).Length)
                detail.GivenStartIndex = -1
                detail.GivenLength = 0
                detail.TypedStartIndex = ranges(i).StartIndex
                detail.TypedLength = ranges(i).Length
                detail.Description = "Extra space group"
                result.Mistakes.Add(detail)
            Else
                result.WronglyTypedWords += 1
                Dim detail As New MistakeDetail()
                detail.DetectedType = MistakeType.ExtraSpace
                detail.EffectiveType = MistakeType.WronglyTyped
                detail.GivenText = ""
                detail.TypedText = typedText.Substring(ranges(i).StartIndex, ranges(i).Length)
                detail.GivenStartIndex = -1
                detail.GivenLength = 0
                detail.TypedStartIndex = ranges(i).StartIndex
                detail.TypedLength = ranges(i).Length
                detail.Description = "Extra spaces treated as WronglyTyped because the category is disabled"
                result.Mistakes.Add(detail)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Paints in two phases while redraw is switched off: ApplyFormattingCore fills a plan for each
    ''' box, then each plan is written once. The Finally block clears both selections, discards the
    ''' plans and calls SetRedraw with True, even if rendering throws.
    ''' </summary>
    Private Sub ApplyFormatting(givenRtb As RichTextBox, typedRtb As RichTextBox, result As TypingComparisonResult)
        _formatPlans = New Dictionary(Of RichTextBox, FormattingPlan)()
        SetRedraw(givenRtb, False)
        SetRedraw(typedRtb, False)

        Try
            ApplyFormattingCore(givenRtb, typedRtb, result)
            For Each pair As KeyValuePair(Of RichTextBox, FormattingPlan) In _formatPlans
                RenderFormattingPlan(pair.Key, pair.Value)
            Next
        Finally
            givenRtb.DeselectAll()
            typedRtb.DeselectAll()
            _formatPlans = Nothing
            SetRedraw(givenRtb, True)
            SetRedraw(typedRtb, True)
        End Try
    End Sub

    ''' <summary>
    ''' Sends window message 11 with wParam 1 or 0 to the control's handle, and invalidates the
    ''' control when enabling so it repaints once. Null or disposed controls are skipped. Reading
    ''' Handle creates the window if it does not exist yet.
    ''' </summary>
    Private Shared Sub SetRedraw(control As RichTextBox, enabled As Boolean)
        If control Is Nothing OrElse control.IsDisposed Then Return

        Dim redrawHandle As IntPtr = control.Handle
        SendMessage(redrawHandle, 11, If(enabled, New IntPtr(1), IntPtr.Zero), IntPtr.Zero)
        If enabled Then control.Invalidate()
    End Sub

    ''' <summary>
    ''' Builds the plans in two passes that overwrite earlier styling character by character. The
    ''' first pass re-classifies each one-to-one Match with this engine's options, colouring correct
    ''' words green and others by category. The second pass applies each mistake entry by its
    ''' EffectiveType, so entries win where both touch the same characters. Indexes come from the
    ''' result, so the boxes must still hold the texts the result was computed from.
    ''' </summary>
    Private Sub ApplyFormattingCore(givenRtb As RichTextBox, typedRtb As RichTextBox, result As TypingComparisonResult)
        ResetRichTextBox(givenRtb)
        ResetRichTextBox(typedRtb)

        Dim givenText As String = givenRtb.Text
        Dim typedText As String = typedRtb.Text

        For i As Integer = 0 To result.Alignment.Count - 1
            Dim item As AlignmentItem = result.Alignment(i)
            If item.Operation = AlignmentOperation.Match AndAlso
               item.GivenTokenCount = 1 AndAlso item.TypedTokenCount = 1 AndAlso
               item.GivenStartIndex >= 0 AndAlso item.GivenLength > 0 AndAlso
               item.TypedStartIndex >= 0 AndAlso item.TypedLength > 0 Then
                ' Words are read from the boxes at the stored positions rather than taken from the
                ' result.
                Dim tw As String = typedText.Substring(item.TypedStartIndex, item.TypedLength)
                Dim gw As String = givenText.Substring(item.GivenStartIndex, item.GivenLength)
                Dim detected As MistakeType = _classifier.Classify(gw, tw, result.Language)
                Dim effective As MistakeType = GetEffectiveType(detected)
                If effective = MistakeType.Correct Then
                    StyleRange(givenRtb, item.GivenStartIndex, item.GivenLength, Color.Green, False, False, False, False)
                Else
                    StyleGivenMistake(givenRtb, item.GivenStartIndex, item.GivenLength, effective, gw, tw)
                    If effective = MistakeType.ExtraCharacter AndAlso _options.ShowExtraWordsInTypedRtb Then
                        StyleRange(typedRtb, item.TypedStartIndex, item.TypedLength, Color.Red, True, False, False, False)
                    End If
                End If
            End If
        Next

        ' Entries are applied in list order, so a later entry covering the same characters
        ' replaces an earlier one.
        For i As Integer = 0 To result.Mistakes.Count - 1
            Dim d As MistakeDetail = result.Mistakes(i)
            Select Case d.EffectiveType
                Case MistakeType.WronglyTyped
                    ' Wrongly typed entries mark the given word. Entries with no given range, such
                    ' as converted extra words or spaces, mark the typed text instead.
                    If d.GivenStartIndex >= 0 AndAlso d.GivenLength > 0 Then
                        StyleRange(givenRtb, d.GivenStartIndex, d.GivenLength, Color.Red, False, False, False, False)
                    ElseIf d.TypedStartIndex >= 0 AndAlso d.TypedLength > 0 Then
                        StyleRange(typedRtb, d.TypedStartIndex, d.TypedLength, Color.Red, False, False, False, False)
                    End If
                Case MistakeType.OmittedWord
                    ' Omitted words keep black text on a red background.
                    StyleRange(givenRtb, d.GivenStartIndex, d.GivenLength, Color.Black, False, False, False, True)
                Case MistakeType.OmittedCharacter
                    StyleRange(givenRtb, d.GivenStartIndex, d.GivenLength, Color.Black, False, False, False, True)
                Case MistakeType.ExtraWord
                    ' Extra typed words appear only when ShowExtraWordsInTypedRtb is on, struck
                    ' through in red in the typed box.
                    If _options.ShowExtraWordsInTypedRtb Then StyleRange(typedRtb, d.TypedStartIndex, d.TypedLength, Color.Red, True, False, False, False)
                    ' Metric deduction always still counts.
                Case MistakeType.ExtraCharacter
                    If _options.ShowExtraWordsInTypedRtb Then StyleRange(typedRtb, d.TypedStartIndex, d.TypedLength, Color.Red, True, False, False, False)
                Case MistakeType.SpacingType1
                    StyleRange(givenRtb, d.GivenStartIndex, d.GivenLength, Color.Blue, False, False, False, False)
                Case MistakeType.SpacingType2
                    ' Spacing Type 2 is blue with strikeout, while Type 1 is plain blue.
                    StyleRange(givenRtb, d.GivenStartIndex, d.GivenLength, Color.Blue, True, False, False, False)
                Case MistakeType.Capitalization
                    StyleRange(givenRtb, d.GivenStartIndex, d.GivenLength, Color.Blue, False, False, False, False, True)
                Case MistakeType.HindiSpellingError
                    StyleRange(givenRtb, d.GivenStartIndex, d.GivenLength, Color.Blue, False, False, False, False)
                Case MistakeType.Punctuation
                    StylePunctuation(givenRtb, d)
                Case MistakeType.Transposition
                    StyleTransposition(givenRtb, d)
                Case MistakeType.ExtraSpace
                    ' Extra-space groups get a red background in the typed box only when
                    ' HighlightExtraSpaces is on.
                    If _options.HighlightExtraSpaces Then
                        StyleRange(typedRtb, d.TypedStartIndex, d.TypedLength, Color.Black, False, False, False, True)
                    End If
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Styling for the Match pass: red for wrong words, black on red for omitted characters, and
    ''' blue with strikeout, bold, italic or underline to tell the other categories apart. Types not
    ''' listed, including Ignored and ExtraCharacter, leave the word as it was.
    ''' </summary>
    Private Sub StyleGivenMistake(rtb As RichTextBox, startIndex As Integer, length As Integer,
                                  effective As MistakeType, givenValue As String, typedValue As String)
        Select Case effective
            Case MistakeType.WronglyTyped
                StyleRange(rtb, startIndex, length, Color.Red, False, False, False, False)
            Case MistakeType.OmittedCharacter
                StyleRange(rtb, startIndex, length, Color.Black, False, False, False, True)
            Case MistakeType.SpacingType1
                StyleRange(rtb, startIndex, length, Color.Blue, False, False, False, False)
            Case MistakeType.SpacingType2
                StyleRange(rtb, startIndex, length, Color.Blue, True, False, False, False)
            Case MistakeType.Capitalization
                StyleRange(rtb, startIndex, length, Color.Blue, False, False, False, False, True)
            Case MistakeType.HindiSpellingError
                StyleRange(rtb, startIndex, length, Color.Blue, False, False, False, False)
            Case MistakeType.Punctuation
                StyleRange(rtb, startIndex, length, Color.Blue, False, False, True, False)
            Case MistakeType.Transposition
                StyleRange(rtb, startIndex, length, Color.Blue, False, True, False, False)
        End Select
    End Sub

    ''' <summary>
    ''' Captures the control's current text and default look, which the rendered RTF must reproduce.
    ''' </summary>
    Private Sub ResetRichTextBox(rtb As RichTextBox)
        If rtb Is Nothing Then Return
        _formatPlans(rtb) = New FormattingPlan(rtb)
    End Sub

    ''' <summary>
    ''' Writes colour and style into the plan, not the control. The start must lie inside the text
    ''' and the length must be positive; a range running past the end is cut, so start 8 and length
    ''' 5 on a 10-character text style 8 and 9. The style replaces the control's default style
    ''' instead of adding to it. When background is False the existing background stays.
    ''' </summary>
    Private Sub StyleRange(rtb As RichTextBox, startIndex As Integer, length As Integer,
                           foreground As Color, strike As Boolean, underline As Boolean, italic As Boolean, background As Boolean,
                           Optional bold As Boolean = False)
        If rtb Is Nothing Then Return

        Dim plan As FormattingPlan = _formatPlans(rtb)
        If startIndex < 0 OrElse length <= 0 OrElse startIndex >= plan.Text.Length Then Return
        If startIndex + length > plan.Text.Length Then length = plan.Text.Length - startIndex

        Dim style As FontStyle = FontStyle.Regular
        If strike Then style = style Or FontStyle.Strikeout
        If underline Then style = style Or FontStyle.Underline
        If italic Then style = style Or FontStyle.Italic
        If bold Then style = style Or FontStyle.Bold

        For i As Integer = startIndex To startIndex + length - 1
            plan.Foreground(i) = foreground
            plan.Styles(i) = style
            If background Then plan.Background(i) = Color.Red
        Next

        plan.LastStart = startIndex
    End Sub

    ''' <summary>
    ''' Writes a plan to the control as one RTF string: a font table from the control's font, a
    ''' colour table, then each character with colour and style commands emitted only where they
    ''' change. It then checks that the control's text is unchanged and places the caret at
    ''' LastStart.
    ''' </summary>
    Private Shared Sub RenderFormattingPlan(control As RichTextBox, plan As FormattingPlan)
        ' First identify changed ranges, preserving no-work for already correct TextBoxes.
        Dim needsFormatting As Boolean = True
        ' needsFormatting stays True only when every planned character equals the control's
        ' defaults. In that case nothing is written if the whole-text selection also shows the
        ' default font and colours.
        For i As Integer = 0 To plan.Text.Length - 1
            If plan.Foreground(i).ToArgb() <> control.ForeColor.ToArgb() OrElse
               plan.Background(i).ToArgb() <> control.BackColor.ToArgb() OrElse
               plan.Styles(i) <> control.Font.Style Then
                needsFormatting = False
                Exit For
            End If
        Next

        If needsFormatting Then
            ' SelectAll makes the Selection properties below describe the whole text.
            control.SelectAll()
            ' Not disposed: under Mono SelectionFont is the box's own Font, which the Rtf below still uses.
            Dim selectedFont As Font = control.SelectionFont
            If selectedFont IsNot Nothing AndAlso
               selectedFont.Name = control.Font.Name AndAlso
               selectedFont.Style = control.Font.Style AndAlso
               Math.Abs(selectedFont.SizeInPoints - control.Font.SizeInPoints) < 0.001 AndAlso
               control.SelectionColor.ToArgb() = control.ForeColor.ToArgb() AndAlso
               control.SelectionBackColor.ToArgb() = control.BackColor.ToArgb() Then
                Exit Sub
            End If
        End If

        ' Colour table order is ForeColor first, BackColor second, then plan colours by first use.
        ' RTF colour 0 is the empty entry written by '{\colortbl;', so the dictionary stores
        ' 1-based positions. With black text on white and red marks, black is 1, white 2 and red
        ' 3.
        Dim colors As New List(Of Color)
        Dim indexes As New Dictionary(Of Integer, Integer)
        AddRtfColor(colors, indexes, control.ForeColor)
        AddRtfColor(colors, indexes, control.BackColor)
        For i As Integer = 0 To plan.Text.Length - 1
            AddRtfColor(colors, indexes, plan.Foreground(i))
            AddRtfColor(colors, indexes, plan.Background(i))
        Next

        Dim rtf As New StringBuilder()
        rtf.Append("{\rtf1\ansi\ansicpg1252\deff0\uc1")
        rtf.Append("{\fonttbl{\f0\fnil\fcharset")
        ' The font table's charset comes from the control font's GdiCharSet, so the face is bound
        ' to the same character set the control uses.
        rtf.Append(control.Font.GdiCharSet.ToString(Globalization.CultureInfo.InvariantCulture))
        rtf.Append(" ")
        AppendRtfText(rtf, control.Font.Name)
        rtf.Append(";}}")
        rtf.Append("{\colortbl;")
        For Each tableColor As Color In colors
            rtf.Append("\red").Append(tableColor.R).Append("\green").Append(tableColor.G).Append("\blue").Append(tableColor.B).Append(";")
        Next
        rtf.Append("}")
        rtf.Append("\viewkind4\pard\f0\fs")
        ' \fs takes half-points, so a 10.5 pt font gives \fs21.
        rtf.Append(CInt(control.Font.SizeInPoints * 2.0R).ToString(Globalization.CultureInfo.InvariantCulture)).Append(" ")
        ' \cf and \highlight select the control's own colours, table entries 1 and 2, as the
        ' starting state before the per-character commands.
        rtf.Append("\cf").Append(indexes(control.ForeColor.ToArgb())).Append(" ")
        rtf.Append("\highlight").Append(indexes(control.BackColor.ToArgb())).Append(" ")
        rtf.Append(If(control.Font.Bold, "\b ", "\b0 "))
        rtf.Append(If(control.Font.Italic, "\i ", "\i0 "))
        rtf.Append(If(control.Font.Underline, "\ul ", "\ulnone "))
        rtf.Append(If(control.Font.Strikeout, "\strike ", "\strike0 "))

        ' Starting at -1 forces the first character to emit its colour and style commands.
        Dim currentForeground As Integer = -1
        Dim currentBackground As Integer = -1
        Dim currentStyle As Integer = -1

        For i As Integer = 0 To plan.Text.Length - 1
            Dim fg As Integer = indexes(plan.Foreground(i).ToArgb())
            Dim bg As Integer = indexes(plan.Background(i).ToArgb())
            Dim style As Integer = CInt(plan.Styles(i))

            If fg <> currentForeground Then rtf.Append("\cf").Append(fg).Append(" ")
            If bg <> currentBackground Then rtf.Append("\highlight").Append(bg).Append(" ")
            If style <> currentStyle Then
                rtf.Append(If((style And CInt(FontStyle.Bold)) <> 0, "\b ", "\b0 "))
                rtf.Append(If((style And CInt(FontStyle.Italic)) <> 0, "\i ", "\i0 "))
                rtf.Append(If((style And CInt(FontStyle.Underline)) <> 0, "\ul ", "\ulnone "))
                rtf.Append(If((style And CInt(FontStyle.Strikeout)) <> 0, "\strike ", "\strike0 "))
            End If

            AppendRtfCharacter(rtf, plan.Text(i))

            currentForeground = fg
            currentBackground = bg
            currentStyle = style
        Next

        rtf.Append("}")
        ' Assigning Rtf replaces text and formatting in a single operation.
        control.Rtf = rtf.ToString()

        ' \fs cannot hold quarter points, so when the half-point size is not whole, the exact
        ' height in twentieths of a point is sent afterwards in a NativeCharFormat block with
        ' wParam 4. Example: 10.25 pt gives 20.5 half-points, written as \fs20 by CInt rounding to
        ' even, then a height of 205.
        If Math.Abs(control.Font.SizeInPoints * 2.0R - Math.Round(control.Font.SizeInPoints * 2.0R)) > 0.001 Then
            Dim cf As New NativeCharFormat()
            cf.Size = Marshal.SizeOf(GetType(NativeCharFormat))
            cf.Mask = &H80000000UI
            cf.Height = CInt(control.Font.SizeInPoints * 20.0R)
            cf.FaceName = ""
            ' The unmanaged copy is freed in Finally whether or not SendMessage succeeds.
            Dim lParam As IntPtr = Marshal.AllocHGlobal(cf.Size)
            Try
                Marshal.StructureToPtr(cf, lParam, False)
                SendMessage(control.Handle, 1092, New IntPtr(4), lParam)
            Finally
                Marshal.FreeHGlobal(lParam)
            End Try
        End If

        ' Defensive check: the RichTextBox Text must remain exactly the original text.
        If Not String.Equals(plan.Text, control.Text, StringComparison.Ordinal) Then
            Throw New InvalidOperationException("Formatting must preserve the original text.")
        End If

        ' Leaves an empty selection at the last styled start, clamped to the text length.
        control.Select(Math.Min(plan.LastStart, control.TextLength), 0)
    End Sub

    ''' <summary>
    ''' Deduplicates by ARGB value, and the stored index is the colour's 1-based table position.
    ''' </summary>
    Private Shared Sub AddRtfColor(colors As List(Of Color), indexes As Dictionary(Of Integer, Integer), rtfColor As Color)
        If indexes.ContainsKey(rtfColor.ToArgb()) Then Return
        colors.Add(rtfColor)
        indexes.Add(rtfColor.ToArgb(), colors.Count)
    End Sub

    Private Shared Sub AppendRtfText(rtf As StringBuilder, text As String)
        For Each character As Char In text
            AppendRtfCharacter(rtf, character)
        Next
    End Sub

    Private Shared Sub AppendRtfCharacter(rtf As StringBuilder, character As Char)
        Select Case character
            Case "\"c, "{"c, "}"c
                rtf.Append("\").Append(character)
            Case ControlChars.Lf
                rtf.Append("\par ")
            Case ControlChars.Cr
                rtf.Append("\line ")
            Case ControlChars.Tab
                rtf.Append("\tab ")
            Case Else
                Dim code As Integer = AscW(character)
                If code < 32 OrElse code > 126 Then
                    rtf.Append("\u").Append(code.ToString(Globalization.CultureInfo.InvariantCulture)).Append("?")
                Else
                    rtf.Append(character)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Styles only the punctuation characters inside the given word range in blue italics, reading
    ''' them from the box's current text; given 'end.' styles just the full stop. When GivenText
    ''' contains no Unicode punctuation, the whole given word is styled instead.
    ''' </summary>
    Private Sub StylePunctuation(rtb As RichTextBox, d As MistakeDetail)
        If rtb Is Nothing Then Return
        If d.GivenStartIndex < 0 OrElse d.GivenLength <= 0 Then Return

        ' First language/notation-aware idea:
        ' Punctuation is format-visible and counts as one error, but punctuation is
        ' not inserted/removed character by character. Highlight only the punctuation
        ' characters present in the given-word range, and avoid assuming a fixed
        ' number of punctuation marks (Arabic/Urdu differs from Latin).
        Dim pos As Integer = d.GivenStartIndex
        For i As Integer = 0 To d.GivenLength - 1
            Dim index As Integer = pos + i
            If index >= rtb.TextLength Then Exit For
            If Char.IsPunctuation(rtb.Text(index)) Then
                StyleRange(rtb, index, 1, Color.Blue, False, False, True, False)
            End If
        Next

        ' Defensive fallback for disabled/edge cases: if nothing in the given word
        ' was recognized as Unicode punctuation, highlight the changed range.
        If Not ContainsPunctuation(d.GivenText) Then
            StyleRange(rtb, d.GivenStartIndex, d.GivenLength, Color.Blue, False, False, True, False)
        End If
    End Sub

    Private Function ContainsPunctuation(value As String) As Boolean
        If value Is Nothing Then Return False
        For i As Integer = 0 To value.Length - 1
            If Char.IsPunctuation(value(i)) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Chooses the narrowest range to underline in blue. Equal given and typed text, as for a moved
    ''' word, underline the whole word, and a two-word swap underlines each word but not the space.
    ''' Otherwise two characters from the index GetTranspositionIndexes returns are styled. Failing
    ''' that, the single differing character of equal-length words is styled.
    ''' </summary>
    Private Sub StyleTransposition(rtb As RichTextBox, d As MistakeDetail)
        If rtb Is Nothing Then Return
        If d.GivenStartIndex < 0 OrElse d.GivenLength <= 0 Then Return

        ' First language/notation-aware idea:
        ' Space-separated transposition comes from sequence alignment. If the
        ' actual word-by-word sequence is within-word transposition, ordinary
        ' diagonal diff already styles each displaced word; do not cross spaces.
        If String.Equals(d.GivenText, d.TypedText, StringComparison.Ordinal) Then
            StyleRange(rtb, d.GivenStartIndex, d.GivenLength, Color.Blue, False, True, False, False)
            Return
        End If

        ' Word transposition detection/formatting: the alignment found two whole
        ' words swapped. Style both original words instead of porting legacy
        ' single-word transposition across unrelated spaces/tokens.
        Dim separatorIndex As Integer = d.GivenText.IndexOf(" "c)
        ' The space must be neither first nor last, so both words are non-empty.
        If separatorIndex > 0 AndAlso separatorIndex < d.GivenText.Length - 1 Then
            Dim firstWord As String = d.GivenText.Substring(0, separatorIndex)
            Dim secondWord As String = d.GivenText.Substring(separatorIndex + 1)
            Dim typedWords As String() = d.TypedText.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            If typedWords.Length = 2 AndAlso
               String.Equals(firstWord, typedWords(1), StringComparison.Ordinal) AndAlso
               String.Equals(secondWord, typedWords(0), StringComparison.Ordinal) Then
                StyleRange(rtb, d.GivenStartIndex, firstWord.Length, Color.Blue, False, True, False, False)
                StyleRange(rtb, d.GivenStartIndex + separatorIndex + 1, secondWord.Length, Color.Blue, False, True, False, False)
                Return
            End If
        End If

        ' Position-aware classifier is allowed here because a transposition mistake
        ' already makes the two words state different, so the indexes must start at
        ' the first changed character.
        Dim indexes As Integer() = _classifier.GetTranspositionIndexes(d.GivenText, d.TypedText)

        ' A negative first index falls through to the comparison below; for example 'cat' against
        ' 'cut' then styles only index 1, the one differing character.
        If indexes(0) >= 0 Then
            StyleRange(rtb, d.GivenStartIndex + indexes(0), 2, Color.Blue, False, True, False, False)
        ElseIf d.GivenText.Length = d.TypedText.Length Then
            Dim differenceIndex As Integer = -1
            Dim differenceCount As Integer = 0
            For i As Integer = 0 To d.GivenText.Length - 1
                If d.GivenText(i) <> d.TypedText(i) Then
                    differenceIndex = i
                    differenceCount += 1
                End If
            Next
            ' Zero or several differing characters leave the word unstyled.
            If differenceCount = 1 Then
                StyleRange(rtb, d.GivenStartIndex + differenceIndex, 1, Color.Blue, False, True, False, False)
            End If
        End If
    End Sub

    Private Function FindSeparatorBetween(text As String, startIndex As Integer, length As Integer) As Integer
        If text Is Nothing OrElse startIndex < 0 OrElse length <= 0 Then Return -1
        For i As Integer = startIndex To startIndex + length - 1
            If text(i) = " "c Then Return i
        Next
        Return -1
    End Function

End Class
