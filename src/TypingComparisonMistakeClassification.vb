' Holds the switches and the per-language minimum WPM values for a typing comparison, a result
' object for its counts, scores and detail lists, and WordClassifier, which gives one given/typed
' word pair a MistakeType. Classify picks a path by the language string. On the Hindi path it
' normalizes both words and tests for a single vowel-sign slip. On the other path it first asks a
' keyboard object, through reflection, whether the words are equivalent. Both paths end in
' ClassifyStandard, which assumes the two words are already known to differ.
Imports System.Reflection
Imports System.Text

''' <summary>
''' Switches for each mistake category, plus two display flags and the minimum WPM per language;
''' each is a plain get/set pair with no validation.
''' </summary>
Public Class TypingComparisonOptions
''' <summary>
''' Every check and display flag starts enabled, so a new instance compares with all categories on
''' until a caller turns some off.
''' </summary>
Private _checkWronglyTyped As Boolean = True
Private _checkOmittedWords As Boolean = True
Private _checkExtraWords As Boolean = True
Private _checkSpacingType1 As Boolean = True
Private _checkSpacingType2 As Boolean = True
Private _checkExtraSpaces As Boolean = True
Private _checkCapitalization As Boolean = True
Private _checkPunctuation As Boolean = True
Private _checkTransposition As Boolean = True
Private _checkHindiSpellingError As Boolean = True
Private _showExtraWordsInTypedRtb As Boolean = True
Private _highlightExtraSpaces As Boolean = True

''' <summary>
''' Defaults are 30 for English and 25 for Hindi; any Double is accepted, including zero or negative
''' values.
''' </summary>
Private _englishMinimumWPM As Double = 30
Private _hindiMinimumWPM As Double = 25

Public Property CheckHindiSpellingError() As Boolean
    Get
        Return _checkHindiSpellingError
    End Get
    Set(ByVal value As Boolean)
        _checkHindiSpellingError = value
    End Set
End Property

Public Property CheckWronglyTyped() As Boolean
    Get
        Return _checkWronglyTyped
    End Get
    Set(ByVal value As Boolean)
        _checkWronglyTyped = value
    End Set
End Property

Public Property CheckOmittedWords() As Boolean
    Get
        Return _checkOmittedWords
    End Get
    Set(ByVal value As Boolean)
        _checkOmittedWords = value
    End Set
End Property

Public Property CheckExtraWords() As Boolean
    Get
        Return _checkExtraWords
    End Get
    Set(ByVal value As Boolean)
        _checkExtraWords = value
    End Set
End Property

Public Property CheckSpacingType1() As Boolean
    Get
        Return _checkSpacingType1
    End Get
    Set(ByVal value As Boolean)
        _checkSpacingType1 = value
    End Set
End Property

Public Property CheckSpacingType2() As Boolean
    Get
        Return _checkSpacingType2
    End Get
    Set(ByVal value As Boolean)
        _checkSpacingType2 = value
    End Set
End Property

Public Property CheckExtraSpaces() As Boolean
    Get
        Return _checkExtraSpaces
    End Get
    Set(ByVal value As Boolean)
        _checkExtraSpaces = value
    End Set
End Property

Public Property CheckCapitalization() As Boolean
    Get
        Return _checkCapitalization
    End Get
    Set(ByVal value As Boolean)
        _checkCapitalization = value
    End Set
End Property

Public Property CheckPunctuation() As Boolean
    Get
        Return _checkPunctuation
    End Get
    Set(ByVal value As Boolean)
        _checkPunctuation = value
    End Set
End Property

Public Property CheckTransposition() As Boolean
    Get
        Return _checkTransposition
    End Get
    Set(ByVal value As Boolean)
        _checkTransposition = value
    End Set
End Property

Public Property ShowExtraWordsInTypedRtb() As Boolean
    Get
        Return _showExtraWordsInTypedRtb
    End Get
    Set(ByVal value As Boolean)
        _showExtraWordsInTypedRtb = value
    End Set
End Property

Public Property HighlightExtraSpaces() As Boolean
    Get
        Return _highlightExtraSpaces
    End Get
    Set(ByVal value As Boolean)
        _highlightExtraSpaces = value
    End Set
End Property

Public Property EnglishMinimumWPM() As Double
    Get
        Return _englishMinimumWPM
    End Get
    Set(ByVal value As Double)
        _englishMinimumWPM = value
    End Set
End Property

Public Property HindiMinimumWPM() As Double
    Get
        Return _hindiMinimumWPM
    End Get
    Set(ByVal value As Double)
        _hindiMinimumWPM = value
    End Set
End Property
End Class

''' <summary>
''' Output of one comparison: per-category counts, totals, accuracy, WPM, language and
''' qualification, plus three detail lists that are exposed as live read-only references.
''' </summary>
Public Class TypingComparisonResult
Private _givenWordCount As Integer
Private _typedWordCount As Integer
Private _correctWords As Integer
Private _wronglyTypedWords As Integer
Private _omittedWords As Integer
Private _extraAddedWords As Integer
Private _omittedCharacters As Integer
Private _extraCharacters As Integer
Private _spacingType1 As Integer
Private _spacingType2 As Integer
Private _extraSpaces As Integer
Private _capitalizationMistakes As Integer
Private _punctuationMistakes As Integer
Private _transpositionMistakes As Integer
Private _totalMistakes As Integer
Private _accuracy As Double
Private _wpm As Double
''' <summary>
''' Starts as an empty string rather than Nothing, so the Language getter never returns Nothing
''' unless a caller sets it.
''' </summary>
Private _language As String = ""
Private _qualified As Boolean
Private _hindiSpellingError As Integer

''' <summary>
''' These lists are created once and handed out by reference through the read-only properties below,
''' so callers fill them in place rather than replacing them.
''' </summary>
Private _mistakes As New List(Of MistakeDetail)
Private _alignment As New List(Of AlignmentItem)
Private _extraSpaceRanges As New List(Of TextRange)

''' <summary>
''' MemberwiseClone alone would copy only the list references, so the copy and the original would
''' share and mutate the same lists. Each list is therefore rebuilt here: mistake details and
''' alignment items are copied through their own copy methods, and ranges are rebuilt from their
''' start and length.
''' </summary>
Friend Function CopyResult() As TypingComparisonResult
    Dim result As TypingComparisonResult = DirectCast(Me.MemberwiseClone(), TypingComparisonResult)
    result._mistakes = New List(Of MistakeDetail)()
    For Each detail As MistakeDetail In _mistakes
        result._mistakes.Add(detail.CopyDetail())
    Next
    result._alignment = New List(Of AlignmentItem)()
    For Each item As AlignmentItem In _alignment
        result._alignment.Add(item.CopyItem())
    Next
    result._extraSpaceRanges = New List(Of TextRange)()
    For Each range As TextRange In _extraSpaceRanges
        result._extraSpaceRanges.Add(New TextRange(range.StartIndex, range.Length))
    Next
    Return result
End Function

Public Property HindiSpellingError() As Integer
    Get
        Return _hindiSpellingError
    End Get
    Set(ByVal value As Integer)
        _hindiSpellingError = value
    End Set
End Property

Public Property GivenWordCount() As Integer
    Get
        Return _givenWordCount
    End Get
    Set(ByVal value As Integer)
        _givenWordCount = value
    End Set
End Property

Public Property TypedWordCount() As Integer
    Get
        Return _typedWordCount
    End Get
    Set(ByVal value As Integer)
        _typedWordCount = value
    End Set
End Property

Public Property CorrectWords() As Integer
    Get
        Return _correctWords
    End Get
    Set(ByVal value As Integer)
        _correctWords = value
    End Set
End Property

Public Property WronglyTypedWords() As Integer
    Get
        Return _wronglyTypedWords
    End Get
    Set(ByVal value As Integer)
        _wronglyTypedWords = value
    End Set
End Property

Public Property OmittedWords() As Integer
    Get
        Return _omittedWords
    End Get
    Set(ByVal value As Integer)
        _omittedWords = value
    End Set
End Property

Public Property ExtraAddedWords() As Integer
    Get
        Return _extraAddedWords
    End Get
    Set(ByVal value As Integer)
        _extraAddedWords = value
    End Set
End Property

Public Property OmittedCharacters() As Integer
    Get
        Return _omittedCharacters
    End Get
    Set(ByVal value As Integer)
        _omittedCharacters = value
    End Set
End Property

Public Property ExtraCharacters() As Integer
    Get
        Return _extraCharacters
    End Get
    Set(ByVal value As Integer)
        _extraCharacters = value
    End Set
End Property

Public Property SpacingType1() As Integer
    Get
        Return _spacingType1
    End Get
    Set(ByVal value As Integer)
        _spacingType1 = value
    End Set
End Property

Public Property SpacingType2() As Integer
    Get
        Return _spacingType2
    End Get
    Set(ByVal value As Integer)
        _spacingType2 = value
    End Set
End Property

Public Property ExtraSpaces() As Integer
    Get
        Return _extraSpaces
    End Get
    Set(ByVal value As Integer)
        _extraSpaces = value
    End Set
End Property

Public Property CapitalizationMistakes() As Integer
    Get
        Return _capitalizationMistakes
    End Get
    Set(ByVal value As Integer)
        _capitalizationMistakes = value
    End Set
End Property

Public Property PunctuationMistakes() As Integer
    Get
        Return _punctuationMistakes
    End Get
    Set(ByVal value As Integer)
        _punctuationMistakes = value
    End Set
End Property

Public Property TranspositionMistakes() As Integer
    Get
        Return _transpositionMistakes
    End Get
    Set(ByVal value As Integer)
        _transpositionMistakes = value
    End Set
End Property

Public Property TotalMistakes() As Integer
    Get
        Return _totalMistakes
    End Get
    Set(ByVal value As Integer)
        _totalMistakes = value
    End Set
End Property

Public Property Accuracy() As Double
    Get
        Return _accuracy
    End Get
    Set(ByVal value As Double)
        _accuracy = value
    End Set
End Property

Public Property WPM() As Double
    Get
        Return _wpm
    End Get
    Set(ByVal value As Double)
        _wpm = value
    End Set
End Property

Public Property Language() As String
    Get
        Return _language
    End Get
    Set(ByVal value As String)
        _language = value
    End Set
End Property

Public Property Qualified() As Boolean
    Get
        Return _qualified
    End Get
    Set(ByVal value As Boolean)
        _qualified = value
    End Set
End Property

''' <summary>
''' Returns the same list instance every time; adding to it changes this result, which is why
''' CopyResult must rebuild it.
''' </summary>
Public ReadOnly Property Mistakes() As List(Of MistakeDetail)
    Get
        Return _mistakes
    End Get
End Property

Public ReadOnly Property Alignment() As List(Of AlignmentItem)
    Get
        Return _alignment
    End Get
End Property

Public ReadOnly Property ExtraSpaceRanges() As List(Of TextRange)
    Get
        Return _extraSpaceRanges
    End Get
End Property
End Class

''' <summary>
''' Decides which single mistake category a given/typed word pair falls into; apart from the Shared
''' helpers, its methods keep no state between calls.
''' </summary>
Public Class WordClassifier
    ''' <summary>
    ''' Devanagari dependent vowel signs and nasal marks; IsSign, GetHindiBaseWord and the Hindi
    ''' branch of Classify all test characters against this list.
    ''' </summary>
    Private Shared ReadOnly signs As Char() = New Char() {"ा"c, "ि"c, "ी"c, "ु"c, "ू"c, "ृ"c, "े"c, "ै"c, "ो"c, "ौ"c, "ॅ"c, "ॉ"c, "ं"c, "ँ"c}

    ''' <summary>
    ''' Trims the input, then accepts anything starting with Hindi in any letter case, such as
    ''' "hindi (mangal)", or one of the two exact Devanagari spellings; Nothing gives False.
    ''' </summary>
    Public Shared Function IsHindiLanguage(ByVal language As String) As Boolean
        If language Is Nothing Then Return False
        Return language.Trim().StartsWith("Hindi", StringComparison.OrdinalIgnoreCase) OrElse language.Trim() = "हिंदी" OrElse language.Trim() = "हिन्दी"
    End Function

    ''' <summary>
    ''' Removes zero-width joiner (U+200D) and zero-width non-joiner (U+200C), then applies Unicode
    ''' composition (form C). Two words that differ only in those invisible characters or in
    ''' composed versus decomposed form therefore compare equal afterwards.
    ''' </summary>
    Public Shared Function PrepareHindiWord(ByVal word As String) As String
        If word Is Nothing Then Return ""
        Return word.Replace(ChrW(&H200D).ToString(), "").Replace(ChrW(&H200C).ToString(), "").Normalize(System.Text.NormalizationForm.FormC)
    End Function

    Private Shared Function IsSign(ByVal character As Char) As Boolean

        Return Array.IndexOf(signs, character) >= 0
    End Function

    ''' <summary>
    ''' Drops every character found in signs, keeping the rest in order; for example क ि त ा ब
    ''' becomes क त ब.
    ''' </summary>
    Public Shared Function GetHindiBaseWord(ByVal word As String) As String
        Dim result As New StringBuilder()
        For Each ch As Char In word
            If Not IsSign(ch) Then result.Append(ch)
        Next
        Return result.ToString()
    End Function

    ''' <summary>
    ''' True when the word contains the character at index 2 of the mangalSpace resource string, or
    ''' either of the two bindi resource strings.
    ''' </summary>
    Public Shared Function NeedsLegacyEquivalenceCheck(ByVal word As String) As Boolean
        Return word.IndexOf(My.Resources.mangalSpace(2)) >= 0 OrElse word.Contains(My.Resources.daKeNeecheBindi) OrElse word.Contains(My.Resources.dhaKeNeecheBindi)
    End Function

    ''' <summary>
    ''' Detects one sign being substituted, dropped or added, after both words are prepared.
    ''' Identical words, or lengths differing by more than one, give False. The loop finds the first
    ''' position where the words differ; the three returns below handle equal length, typed one
    ''' shorter, and typed one longer.
    ''' </summary>
    Public Function IsSingleSignError(ByVal correctWord As String, ByVal typedWord As String) As Boolean
        If correctWord Is Nothing OrElse typedWord Is Nothing Then Return False
        Dim correct As String = PrepareHindiWord(correctWord)
        Dim typed As String = PrepareHindiWord(typedWord)
        If correct = typed OrElse Math.Abs(correct.Length - typed.Length) > 1 Then Return False
        Dim index As Integer = 0
        While index < correct.Length AndAlso index < typed.Length
            If correct(index) <> typed(index) Then Exit While
            index += 1
        End While
        ' Equal length: both characters at the mismatch must be signs and the rest must match. For
        ' example, कि vs की at index 1 (ि vs ी) followed by the same ताब gives True.
        If correct.Length = typed.Length Then Return index < correct.Length AndAlso IsSign(correct(index)) AndAlso IsSign(typed(index)) AndAlso correct.Substring(index + 1) = typed.Substring(index + 1)
        ' Typed one shorter: the correct word's character at the mismatch must be a sign, and
        ' skipping it must realign the tails. For example, किताब vs कताब stops at index 1 (ि vs
        ' त), and "ताब" equals "ताब".
        If correct.Length = typed.Length + 1 Then Return index < correct.Length AndAlso IsSign(correct(index)) AndAlso correct.Substring(index + 1) = typed.Substring(index)
        ' Reached only when typed is one longer: the extra character in typed must be a sign, and
        ' skipping it must realign the tails.
        Return index < typed.Length AndAlso IsSign(typed(index)) AndAlso correct.Substring(index) = typed.Substring(index + 1)
    End Function

    ''' <summary>
    ''' Nothing for either word is treated as an empty string, so every later helper can assume
    ''' non-null input.
    ''' </summary>
    Public Function Classify(ByVal givenWord As String, ByVal typedWord As String, Optional ByVal language As String = "") As MistakeType
        If givenWord Is Nothing Then givenWord = ""
        If typedWord Is Nothing Then typedWord = ""

        ' Hindi order: exact match, then a single-sign slip, then the standard tests. A
        ' transposition that touches a sign position is downgraded to WronglyTyped.
        If IsHindiLanguage(language) Then
            givenWord = PrepareHindiWord(givenWord)
            typedWord = PrepareHindiWord(typedWord)
            If givenWord = typedWord Then Return MistakeType.Correct
            If IsSingleSignError(givenWord, typedWord) Then Return MistakeType.HindiSpellingError
            Dim mtype As MistakeType = ClassifyStandard(givenWord, typedWord)
            If mtype = MistakeType.Transposition Then
                ' Indexing typedWord by the given word's length works because Transposition
                ' requires the same punctuation sequence and equal-length bases, so both full
                ' words have the same length. For example, क ि vs ि क differ at index 0 where ि is
                ' a sign, giving WronglyTyped.
                For index As Integer = 0 To givenWord.Length - 1
                    If givenWord(index) <> typedWord(index) AndAlso (IsSign(givenWord(index)) OrElse IsSign(typedWord(index))) Then Return MistakeType.WronglyTyped
                Next
            End If
            Return mtype
        Else
            ' Non-Hindi path: an ordinal match is Correct. Otherwise the keyboard object chosen by
            ' the osName setting may still declare the pair equivalent.
            If String.Equals(givenWord, typedWord, StringComparison.Ordinal) Then Return MistakeType.Correct
            Dim remingtonObject As Object
            If My.Settings.osName = "Windows 7" Then
                remingtonObject = New RemingtonKeyboard()
            Else
                remingtonObject = New RemingtonKeyboardWindows10()
            End If
            Try
                ' The method is found by name at run time. If it is renamed or missing, throws, or
                ' returns anything but True, control silently falls through to the next tests.
                Dim equivalenceMethod As MethodInfo = remingtonObject.GetType().GetMethod("checkWordCharacters")
                If equivalenceMethod IsNot Nothing Then
                    Dim equivalent As Object = equivalenceMethod.Invoke(remingtonObject, New Object() {givenWord, typedWord})
                    If TypeOf equivalent Is Boolean AndAlso DirectCast(equivalent, Boolean) Then Return MistakeType.Correct
                End If
            Catch ex As Exception

            End Try
            ' The adjustment is attempted only when the given word contains one of the bindi
            ' resource strings. If the adjusted given word equals the typed word by ordinal
            ' comparison, the pair is Correct; any failure again falls through.
            If givenWord.Contains(My.Resources.daKeNeecheBindi) OrElse givenWord.Contains(My.Resources.dhaKeNeecheBindi) Then
                Try
                    Dim bindiMethod As MethodInfo = remingtonObject.GetType().GetMethod("adjust_Da_Ke_Neeche_Ki_Bindi_Dha_Ke_Neeche_Ki_Bindi")
                    If bindiMethod IsNot Nothing Then
                        Dim adjusted As String = DirectCast(bindiMethod.Invoke(remingtonObject, New Object() {givenWord}), String)
                        If String.Equals(adjusted, typedWord, StringComparison.Ordinal) Then Return MistakeType.Correct
                    End If
                Catch ex As Exception

                End Try
            End If
            Return ClassifyStandard(givenWord, typedWord)
        End If
    End Function

    ''' <summary>
    ''' Runs all three tests. If more than one holds, the difference is ambiguous and counts as
    ''' WronglyTyped. For example, "aA" vs "Aa" is both a case change and a swap. Identical words
    ''' pass none of the tests and would also return WronglyTyped, so callers must check equality
    ''' first, as Classify does.
    ''' </summary>
    Private Function ClassifyStandard(ByVal givenWord As String, ByVal typedWord As String) As MistakeType
        Dim capitalization As Boolean = IsCapitalizationOnly(givenWord, typedWord)
        Dim punctuation As Boolean = IsPunctuationOnly(givenWord, typedWord)
        Dim transposition As Boolean = IsAdjacentTransposition(givenWord, typedWord)
        Dim sameClassCount As Integer = 0
        If capitalization Then sameClassCount += 1
        If punctuation Then sameClassCount += 1
        If transposition Then sameClassCount += 1
        If sameClassCount > 1 Then Return MistakeType.WronglyTyped
        If capitalization Then Return MistakeType.Capitalization
        If punctuation Then Return MistakeType.Punctuation
        If transposition Then Return MistakeType.Transposition
        Return MistakeType.WronglyTyped
    End Function

    ''' <summary>
    ''' Lengths must match, punctuation must sit unchanged at the same positions, and at least one
    ''' letter must differ only by invariant case. "Hello," vs "hello," gives True; "Hello," vs
    ''' "hello." gives False.
    ''' </summary>
    Private Function IsCapitalizationOnly(ByVal givenWord As String, ByVal typedWord As String) As Boolean
        If givenWord.Length <> typedWord.Length Then Return False
        Dim hasChange As Boolean = False
        For index As Integer = 0 To givenWord.Length - 1
            Dim givenChar As Char = givenWord(index)
            Dim typedChar As Char = typedWord(index)
            If [Char].IsPunctuation(givenChar) OrElse [Char].IsPunctuation(typedChar) Then
                If givenChar <> typedChar Then Return False
            ElseIf givenChar <> typedChar Then
                If [Char].ToLowerInvariant(givenChar) <> [Char].ToLowerInvariant(typedChar) Then Return False
                hasChange = True
            End If
        Next
        Return hasChange
    End Function

    ''' <summary>
    ''' True when the words differ but match once every Char.IsPunctuation character is stripped
    ''' from both, such as "don't" vs "dont" or "Hello" vs "Hello!".
    ''' </summary>
    Private Function IsPunctuationOnly(ByVal givenWord As String, ByVal typedWord As String) As Boolean
        If String.Equals(givenWord, typedWord, StringComparison.Ordinal) Then Return False
        Return String.Equals(RemovePunctuation(givenWord), RemovePunctuation(typedWord), StringComparison.Ordinal)
    End Function

    ''' <summary>
    ''' Symbols that .NET does not classify as punctuation, such as + or $, are kept.
    ''' </summary>
    Private Function RemovePunctuation(ByVal value As String) As String
        Dim result As New StringBuilder()
        For index As Integer = 0 To value.Length - 1
            If Not [Char].IsPunctuation(value(index)) Then result.Append(value(index))
        Next
        Return result.ToString()
    End Function

    ''' <summary>
    ''' Returns the punctuation in its original order, so comparing two results checks both which
    ''' marks appear and their sequence.
    ''' </summary>
    Private Function GetPunctuation(ByVal value As String) As String
        Dim result As New StringBuilder()
        For index As Integer = 0 To value.Length - 1
            If [Char].IsPunctuation(value(index)) Then result.Append(value(index))
        Next
        Return result.ToString()
    End Function

    ''' <summary>
    ''' True only for one contiguous run of missing characters in the punctuation-stripped text,
    ''' with identical punctuation. Each split point is tried: the given prefix must match the typed
    ''' prefix, and the given suffix after skipping missingCount characters must match the typed
    ''' rest. "hello" vs "hllo" matches at index 1 ("h", then "llo").
    ''' </summary>
    Private Function IsCharacterOmission(ByVal givenWord As String, ByVal typedWord As String) As Boolean
        If typedWord.Length >= givenWord.Length Then Return False
        If Not String.Equals(GetPunctuation(givenWord), GetPunctuation(typedWord), StringComparison.Ordinal) Then Return False
        Dim givenBase As String = RemovePunctuation(givenWord)
        Dim typedBase As String = RemovePunctuation(typedWord)
        Dim missingCount As Integer = givenBase.Length - typedBase.Length
        If missingCount <= 0 Then Return False
        ' The loop runs up to typedBase.Length inclusive so that an omission at the end counts:
        ' "hello" vs "hell" matches at index 4 with both suffixes empty.
        For index As Integer = 0 To typedBase.Length
            If String.Equals(givenBase.Substring(0, index), typedBase.Substring(0, index), StringComparison.Ordinal) AndAlso String.Equals(givenBase.Substring(index + missingCount), typedBase.Substring(index), StringComparison.Ordinal) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' The punctuation sequence must be identical, and only the stripped letters are tested for a
    ''' swap.
    ''' </summary>
    Public Function IsAdjacentTransposition(ByVal givenWord As String, ByVal typedWord As String) As Boolean
        If Not String.Equals(GetPunctuation(givenWord), GetPunctuation(typedWord), StringComparison.Ordinal) Then Return False
        Return IsAdjacentTextTransposition(RemovePunctuation(givenWord), RemovePunctuation(typedWord))
    End Function

    ''' <summary>
    ''' Exactly two positions may differ, and they must be neighbours holding each other's
    ''' characters. "form" vs "from" differ at 1 and 2 and swap, giving True. "abc" vs "cba" differ
    ''' at 0 and 2, so the check against index 1 fails.
    ''' </summary>
    Private Function IsAdjacentTextTransposition(ByVal givenWord As String, ByVal typedWord As String) As Boolean
        If givenWord.Length <> typedWord.Length OrElse givenWord.Length < 2 Then Return False
        Dim firstIndex As Integer = -1
        Dim differences As Integer = 0
        For index As Integer = 0 To givenWord.Length - 1
            If givenWord(index) <> typedWord(index) Then
                differences += 1
                If firstIndex = -1 Then firstIndex = index
                If differences > 2 Then Return False
            End If
        Next
        If differences <> 2 OrElse firstIndex + 1 >= givenWord.Length Then Return False
        Return givenWord(firstIndex) = typedWord(firstIndex + 1) AndAlso givenWord(firstIndex + 1) = typedWord(firstIndex)
    End Function

    ''' <summary>
    ''' The returned pair indexes the punctuation-stripped text, not the original word. "a.bc" vs
    ''' "a.cb" gives {1, 2}, although the swapped letters sit at 2 and 3 in the original. {-1, -1}
    ''' means the pair is not an adjacent transposition.
    ''' </summary>
    Public Function GetTranspositionIndexes(ByVal givenWord As String, ByVal typedWord As String) As Integer()
        If Not IsAdjacentTransposition(givenWord, typedWord) Then Return New Integer() {-1, -1}
        Dim givenBase As String = RemovePunctuation(givenWord)
        Dim typedBase As String = RemovePunctuation(typedWord)
        For index As Integer = 0 To givenBase.Length - 2
            If givenBase(index) <> typedBase(index) Then Return New Integer() {index, index + 1}
        Next
        Return New Integer() {-1, -1}
    End Function
End Class
