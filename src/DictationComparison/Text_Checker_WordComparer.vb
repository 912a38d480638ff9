' Compares a typed text with a given text word by word and reports omitted, extra, wrong and
' space-related differences. Tokenize splits each text into words and the whitespace that follows
' each word. Align then pairs the two word lists: LcsAnchors picks a longest chain of equal words
' (ignoring case) as anchors, and ResolveGap classifies the stretches between anchors.
' CompareDetailed walks the resulting ordered operations to fill counts, per-word roles and
' details, and a second pass compares the whitespace after adjacent paired words. Every member is
' Shared, each call keeps its state in locals, and each call creates its own RemingtonKeyboard.
Imports System.Text
Imports System.Text.RegularExpressions

Namespace DictationComparison
''' <summary>
''' Word-based diff of typed dictation text against the given text for typing practice.
''' </summary>
Public NotInheritable Class Text_Checker_WordComparer
    ''' <summary>
    ''' The private constructor keeps the class from being instantiated, since every member is
    ''' Shared.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Shared Function Compare(ByVal givenText As String, ByVal typedText As String) As ComparisonResult
        Return CompareDetailed(givenText, typedText)
    End Function

    ''' <summary>
    ''' One step of the alignment. For Omit, TypedIndex is the typed position the omission falls
    ''' before, and for Extra, GivenIndex is likewise a position. For SpaceMissing or
    ''' SpaceExtraSplit, the index points at the first of the two joined words.
    ''' </summary>
    Private Structure AlignOp
        Public Kind As OpKind
        Public GivenIndex As Integer
        Public TypedIndex As Integer
    End Structure

    ''' <summary>
    ''' Match comes only from LCS anchors in Align; the other kinds come from ResolveGap for the
    ''' words between anchors.
    ''' </summary>
    Private Enum OpKind
        Match = 0
        WrongWord = 1
        Omit = 2
        Extra = 3
        SpaceMissing = 4
        SpaceExtraSplit = 5
    End Enum

    ''' <summary>
    ''' Classifies each word in the typed text against the reference, returning counts
    ''' of omitted and extra words and space-boundary issues, and the role of each word.
    '''
    ''' <para>
    ''' If either <paramref name="givenText"/> or <paramref name="typedText"/> is
    ''' <c>Nothing</c>, it is treated as an empty string and the result reflects
    ''' whatever words the other input contains (if any).
    ''' </para>
    ''' </summary>
    Public Shared Function CompareDetailed(ByVal givenText As String, ByVal typedText As String) As DetailedComparisonResult
        ' Nothing becomes empty so that Tokenize can hand both texts to Regex.Matches, which does
        ' not accept Nothing. An empty text yields no words and one empty delimiter.
        If givenText Is Nothing Then givenText = String.Empty
        If typedText Is Nothing Then typedText = String.Empty

        Dim refWords As List(Of String) = Nothing
        Dim refDelims As List(Of String) = Nothing
        ' After Tokenize, refDelims(i) holds the whitespace following refWords(i), so both lists
        ' have the same length, except when there are no words and the delimiter list has one
        ' entry.
        Tokenize(givenText, refWords, refDelims)

        Dim typedWords As List(Of String) = Nothing
        Dim typedDelims As List(Of String) = Nothing
        Tokenize(typedText, typedWords, typedDelims)

        Dim result As New DetailedComparisonResult() With
        {
            .TotalReferenceWords = refWords.Count,
            .TotalTypedWords = typedWords.Count,
            .GivenWords = refWords,
            .GivenDelimiters = refDelims,
            .TypedWords = typedWords,
            .TypedDelimiters = typedDelims
        }

        ' Every word starts as Normal, and the lists are filled to full length first because the
        ' loop below assigns roles by index and Match operations never touch them.
        For i As Integer = 0 To refWords.Count - 1
            result.GivenWordRoles.Add(WordRole.Normal)
        Next
        For j As Integer = 0 To typedWords.Count - 1
            result.TypedWordRoles.Add(WordRole.Normal)
        Next

        ' Operations come out in reading order, with given and typed indices never decreasing,
        ' which the separator pass below relies on.
        Dim alignment As List(Of AlignOp) = Align(refWords, typedWords)

        ' CORE Remington code is used for word comparison
        Dim keyboard As New RemingtonKeyboard()

        For Each op As AlignOp In alignment
            Select Case op.Kind
                ' Positions in details are 1-based; -1 marks the side that has no word.
                Case OpKind.Omit
                    result.OmittedWordCount += 1
                    result.GivenWordRoles(op.GivenIndex) = WordRole.Omitted
                    result.Details.Add(New DifferenceDetail() With
                    {
                        .Type = DifferenceType.Omitted,
                        .ExpectedWord = refWords(op.GivenIndex),
                        .TypedWord = Nothing,
                        .ReferencePosition = op.GivenIndex + 1,
                        .TypedPosition = -1,
                        .Description = String.Format("OMITTED: expected '{0}' at reference position {1}",
                            refWords(op.GivenIndex), op.GivenIndex + 1)
                    })

                Case OpKind.Extra
                    result.ExtraWordCount += 1
                    result.TypedWordRoles(op.TypedIndex) = WordRole.Extra
                    result.Details.Add(New DifferenceDetail() With
                    {
                        .Type = DifferenceType.Extra,
                        .ExpectedWord = Nothing,
                        .TypedWord = typedWords(op.TypedIndex),
                        .ReferencePosition = -1,
                        .TypedPosition = op.TypedIndex + 1,
                        .Description = String.Format("EXTRA: typed '{0}' at typed position {1}",
                            typedWords(op.TypedIndex), op.TypedIndex + 1)
                    })

                ' Unlike the other kinds, a WrongWord pair adds no count and no detail entry here;
                ' it only sets the roles of both words.
                Case OpKind.WrongWord
                    Dim refWord As String = refWords(op.GivenIndex)
                    Dim typWord As String = typedWords(op.TypedIndex)
                    Dim isSame As Boolean = False

                    ' CORE Remington code for comparing the words, if given and typed word are same
                    Try
                        ' For "qa=Yg,qa=Yg" comparison
                        If refWord.Contains(My.Resources.daKeNeecheBindi) OrElse refWord.Contains(My.Resources.dhaKeNeecheBindi) Then
                            ' When the given word contains either resource character, only this
                            ' adjusted form is compared, ordinally and case-sensitively, with the
                            ' typed word; checkWordCharacters is not consulted on this branch.
                            Dim fixed_refWord As String = keyboard.adjust_Da_Ke_Neeche_Ki_Bindi_Dha_Ke_Neeche_Ki_Bindi(refWord)
                            If String.Equals(fixed_refWord, typWord, StringComparison.Ordinal) Then
                                isSame = True
                            End If
                        Else
                            If keyboard.checkWordCharacters(refWord, typWord) Then
                                isSame = True
                            End If
                        End If
                    Catch ex As Exception
                    End Try

                    ' An exception from either keyboard call leaves isSame False, so the pair is
                    ' then marked Wrong.
                    If isSame Then
                        result.GivenWordRoles(op.GivenIndex) = WordRole.Normal
                        result.TypedWordRoles(op.TypedIndex) = WordRole.Normal
                    Else
                        result.GivenWordRoles(op.GivenIndex) = WordRole.Wrong
                        result.TypedWordRoles(op.TypedIndex) = WordRole.Wrong
                    End If

                ' GivenIndex + 1 is in range because ResolveGap emits SpaceMissing only when a
                ' second given word exists inside the gap. The two given words are shown joined by
                ' a single space.
                Case OpKind.SpaceMissing
                    result.SpaceDifferenceCount += 1
                    result.TypedWordRoles(op.TypedIndex) = WordRole.SpaceIssue
                    result.Details.Add(New DifferenceDetail() With
                    {
                        .Type = DifferenceType.Space,
                        .ExpectedWord = refWords(op.GivenIndex) & " " & refWords(op.GivenIndex + 1),
                        .TypedWord = typedWords(op.TypedIndex),
                        .ReferencePosition = op.GivenIndex + 1,
                        .TypedPosition = op.TypedIndex + 1,
                        .Description = String.Format("SPACE (missing): expected space between reference words {0} and {1}",
                            op.GivenIndex + 1, op.GivenIndex + 2)
                    })

                ' Likewise, TypedIndex + 1 is in range. Both typed halves are marked SpaceIssue,
                ' while the given word keeps its Normal role.
                Case OpKind.SpaceExtraSplit
                    result.SpaceDifferenceCount += 1
                    result.TypedWordRoles(op.TypedIndex) = WordRole.SpaceIssue
                    result.TypedWordRoles(op.TypedIndex + 1) = WordRole.SpaceIssue
                    result.Details.Add(New DifferenceDetail() With
                    {
                        .Type = DifferenceType.Space,
                        .ExpectedWord = refWords(op.GivenIndex),
                        .TypedWord = typedWords(op.TypedIndex) & " " & typedWords(op.TypedIndex + 1),
                        .ReferencePosition = op.GivenIndex + 1,
                        .TypedPosition = op.TypedIndex + 1,
                        .Description = String.Format("SPACE (extra): reference word {0} was split into two typed words",
                            op.GivenIndex + 1)
                    })
            End Select
        Next

        ' ---------------------------------------------------------------
        ' Checking the spaces between the words
        ' ---------------------------------------------------------------
        For i As Integer = 0 To alignment.Count - 2
            ' Two adjacent Match or WrongWord operations always sit one index apart in both texts,
            ' so refDelims(GivenIndex) and typedDelims(TypedIndex) are the whitespace between the
            ' same pair of words. For example, given "a b" and typed "a  b" produce Match(0,0) and
            ' Match(1,1); " " differs from "  ", which adds one space difference at boundary 0.
            ' Whitespace after the last word is never compared.
            Dim currOp As AlignOp = alignment(i)
            Dim nextOp As AlignOp = alignment(i + 1)

            If (currOp.Kind = OpKind.Match OrElse currOp.Kind = OpKind.WrongWord) AndAlso
               (nextOp.Kind = OpKind.Match OrElse nextOp.Kind = OpKind.WrongWord) Then

                Dim refSep As String = refDelims(currOp.GivenIndex)
                Dim typSep As String = typedDelims(currOp.TypedIndex)

                If Not String.Equals(refSep, typSep, StringComparison.Ordinal) Then
                    result.SpaceDifferenceCount += 1
                    result.TypedSpaceBoundary.Add(currOp.TypedIndex)
                    result.Details.Add(New DifferenceDetail() With
                    {
                        .Type = DifferenceType.Space,
                        .ExpectedWord = refWords(currOp.GivenIndex),
                        .TypedWord = typedWords(currOp.TypedIndex),
                        .ReferencePosition = currOp.GivenIndex + 1,
                        .TypedPosition = currOp.TypedIndex + 1,
                        .Description = String.Format("SPACE: spacing differs after reference word {0} / typed word {1}",
                            currOp.GivenIndex + 1, currOp.TypedIndex + 1)
                    })
                End If
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' Splits text into words (runs of non-whitespace) and fills delimiters with the whitespace
    ''' after each word. For example, "  ab  c " gives words [ab, c] and delimiters ["  ", " "].
    ''' </summary>
    Private Shared Sub Tokenize(ByVal text As String, ByRef words As List(Of String), ByRef delimiters As List(Of String))
        words = New List(Of String)()
        delimiters = New List(Of String)()

        Dim tokens As MatchCollection = Regex.Matches(text, "\S+|\s+")
        Dim pendingSpaces As New StringBuilder()
        Dim seenWord As Boolean = False

        For Each m As Match In tokens
            If String.IsNullOrEmpty(m.Value) Then
                Continue For
            End If

            ' Each match is a run of only one class, so its first character decides whether it is
            ' whitespace.
            If Char.IsWhiteSpace(m.Value(0)) Then
                pendingSpaces.Append(m.Value)
            Else
                ' Whitespace before the first word is never stored, because seenWord is still
                ' False when that word arrives and the buffer is cleared after it. The delimiter
                ' added after the loop is the trailing whitespace, or the whole text when the text
                ' has no words.
                If seenWord Then
                    delimiters.Add(pendingSpaces.ToString())
                End If
                words.Add(m.Value)
                pendingSpaces.Length = 0
                seenWord = True
            End If
        Next

        ' Final delimiter (whitespace after the last word or entire text if no words)
        delimiters.Add(pendingSpaces.ToString())
    End Sub

    ''' <summary>
    ''' Case-insensitive ordinal equality, the same comparison LcsAnchors uses, so anchors and the
    ''' space checks in ResolveGap treat case alike.
    ''' </summary>
    Private Shared Function WordsEqual(ByVal a As String, ByVal b As String) As Boolean
        Return String.Equals(a, b, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Returns the longest chain of (given, typed) index pairs with equal words (ignoring case) in
    ''' which both indices strictly increase. It does this by reducing the LCS to a longest
    ''' increasing subsequence over all equal-word pairs.
    ''' </summary>
    Private Shared Function LcsAnchors(ByVal given As List(Of String), ByVal typed As List(Of String)) As List(Of DataPair(Of Integer, Integer))
        Dim n As Integer = given.Count
        Dim m As Integer = typed.Count

        Dim typedQueue As New Dictionary(Of String, List(Of Integer))(StringComparer.OrdinalIgnoreCase)
        For j As Integer = 0 To m - 1
            Dim key As String = typed(j)
            If Not typedQueue.ContainsKey(key) Then typedQueue(key) = New List(Of Integer)()
            typedQueue(key).Add(j)
        Next
        ' Each position list is reversed to descending order, so that for one given index the
        ' pairs enter the LIS highest typed index first. A strictly increasing subsequence then
        ' cannot use two pairs with the same given index.
        For Each q As List(Of Integer) In typedQueue.Values
            q.Reverse()
        Next

        ' ----------------------------------------------------
        ' Phase 1: Gather ALL matching pairs
        ' ----------------------------------------------------
        Dim allPairs As New List(Of DataPair(Of Integer, Integer))()
        ' Pairs are listed by ascending given index. Their count K can reach n times m when words
        ' repeat, and both memory and time grow with K.
        For i As Integer = 0 To n - 1
            Dim w As String = given(i)
            Dim qList As List(Of Integer) = Nothing
            If typedQueue.TryGetValue(w, qList) Then
                For Each j As Integer In qList
                    allPairs.Add(New DataPair(Of Integer, Integer)(i, j))
                Next
            End If
        Next

        ' With no equal words there are no anchors; returning here also keeps the empty tails list
        ' from being read below.
        If allPairs.Count = 0 Then Return New List(Of DataPair(Of Integer, Integer))()

        ' ----------------------------------------------------
        ' Phase 2: Longest Increasing Subsequence on the pairs — O(K log K)
        ' ----------------------------------------------------
        Dim tails As New List(Of Integer)()
        Dim prevIdx(allPairs.Count - 1) As Integer
        For x As Integer = 0 To allPairs.Count - 1
            prevIdx(x) = -1
        Next

        For i As Integer = 0 To allPairs.Count - 1
            Dim typeIdx As Integer = allPairs(i).Item2
            Dim lo As Integer = 0
            Dim hi As Integer = tails.Count
            ' Binary search for the first tail whose typed index is not less than typeIdx, which
            ' keeps the chain strictly increasing in typed index.
            Do While lo < hi
                Dim mid As Integer = (lo + hi) \ 2
                If allPairs(tails(mid)).Item2 < typeIdx Then
                    lo = mid + 1
                Else
                    hi = mid
                End If
            Loop
            If lo > 0 Then prevIdx(i) = tails(lo - 1)
            If lo = tails.Count Then
                tails.Add(i)
            Else
                tails(lo) = i
            End If
        Next

        Dim anchors As New List(Of DataPair(Of Integer, Integer))()
        ' Backtracking through prevIdx from the last tail gives one longest chain, built back to
        ' front and then reversed. For example, given [a, b, a] and typed [a, a] give pairs
        ' (0,1),(0,0),(2,1),(2,0) and anchors (0,0),(2,1).
        Dim currIdx As Integer = tails(tails.Count - 1)
        Do While currIdx <> -1
            anchors.Add(allPairs(currIdx))
            currIdx = prevIdx(currIdx)
        Loop
        anchors.Reverse()

        Return anchors
    End Function

    ''' <summary>
    ''' Walks the half-open ranges given[gi0, gi1) and typed[tj0, tj1) from the start. A typed word
    ''' equal to two consecutive given words is SpaceMissing, a given word equal to two consecutive
    ''' typed words is SpaceExtraSplit, and any other pair is WrongWord. SpaceMissing is tried first
    ''' when both could apply. For example, given [to, day] against typed [today] yields
    ''' SpaceMissing.
    ''' </summary>
    Private Shared Sub ResolveGap(ByVal given As List(Of String), ByVal gi0 As Integer, ByVal gi1 As Integer,
                                  ByVal typed As List(Of String), ByVal tj0 As Integer, ByVal tj1 As Integer,
                                  ByVal ops As List(Of AlignOp))
        Dim gIdx As Integer = 0
        Dim tIdx As Integer = 0
        Dim gLen As Integer = gi1 - gi0
        Dim tLen As Integer = tj1 - tj0

        Do While gIdx < gLen AndAlso tIdx < tLen
            Dim gi As Integer = gi0 + gIdx
            Dim tj As Integer = tj0 + tIdx

            If (gIdx + 1 < gLen) AndAlso WordsEqual(typed(tj), given(gi) & given(gi + 1)) Then
                ops.Add(New AlignOp() With {.Kind = OpKind.SpaceMissing, .GivenIndex = gi, .TypedIndex = tj})
                gIdx += 2
                tIdx += 1
            ElseIf (tIdx + 1 < tLen) AndAlso WordsEqual(given(gi), typed(tj) & typed(tj + 1)) Then
                ops.Add(New AlignOp() With {.Kind = OpKind.SpaceExtraSplit, .GivenIndex = gi, .TypedIndex = tj})
                gIdx += 1
                tIdx += 2
            Else
                ops.Add(New AlignOp() With {.Kind = OpKind.WrongWord, .GivenIndex = gi, .TypedIndex = tj})
                gIdx += 1
                tIdx += 1
            End If
        Loop

        ' Once one side runs out, the rest of the other side becomes Omit or Extra. Only one of
        ' these two loops can add anything, and the index on the exhausted side stays at its range
        ' end.
        Do While gIdx < gLen
            ops.Add(New AlignOp() With {.Kind = OpKind.Omit, .GivenIndex = gi0 + gIdx, .TypedIndex = tj0 + tIdx})
            gIdx += 1
        Loop

        Do While tIdx < tLen
            ops.Add(New AlignOp() With {.Kind = OpKind.Extra, .GivenIndex = gi0 + gIdx, .TypedIndex = tj0 + tIdx})
            tIdx += 1
        Loop
    End Sub

    ''' <summary>
    ''' Fills each stretch before an anchor with ResolveGap, adds the anchor as Match, then steps
    ''' past it. The final call covers the words after the last anchor, or the whole of both lists
    ''' when there are no anchors, so an empty given text makes every typed word Extra.
    ''' </summary>
    Private Shared Function Align(ByVal given As List(Of String), ByVal typed As List(Of String)) As List(Of AlignOp)
        Dim anchors As List(Of DataPair(Of Integer, Integer)) = LcsAnchors(given, typed)

        Dim alignment As New List(Of AlignOp)()
        Dim prevGiven As Integer = 0
        Dim prevTyped As Integer = 0

        For Each anchor As DataPair(Of Integer, Integer) In anchors
            ResolveGap(given, prevGiven, anchor.Item1, typed, prevTyped, anchor.Item2, alignment)
            alignment.Add(New AlignOp() With {.Kind = OpKind.Match, .GivenIndex = anchor.Item1, .TypedIndex = anchor.Item2})
            prevGiven = anchor.Item1 + 1
            prevTyped = anchor.Item2 + 1
        Next

        ResolveGap(given, prevGiven, given.Count, typed, prevTyped, typed.Count, alignment)
        Return alignment
    End Function

End Class
End Namespace
