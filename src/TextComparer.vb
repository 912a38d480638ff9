' Compares two RichTextBoxes word by word by position and highlights the differences in place,
' without rebuilding their text. Both texts are split on runs of whitespace and the formatting is
' reset. One pass then walks both word arrays in step, and words left over on one side count as
' omitted or extra. Runs of two or more whitespace characters in the typed box are then colored
' and counted separately.
Imports System.Text.RegularExpressions
Imports System.Drawing

Public Class CompareResult
    Public Property OmittedCount As Integer
    Public Property ExtraTypedCount As Integer
    Public Property WrongCount As Integer
    Public Property ExtraSpaceCount As Integer
End Class

Public Class TextComparer
    Public Function Compare(givenRtb As RichTextBox, typedRtb As RichTextBox) As CompareResult
        Dim result As New CompareResult()

        ' Text that starts or ends with whitespace gives an empty first or last element, which is
        ' compared like any word.
        Dim givenWords = Regex.Split(givenRtb.Text, "\s+")
        Dim typedWords = Regex.Split(typedRtb.Text, "\s+")

        ' 폰트 포맷 초기화
        ResetFormatting(givenRtb)
        ResetFormatting(typedRtb)

        Dim gi = 0, ti = 0

        ' Words are paired by index with no realignment, so "a b c" against "a x b c" gives two
        ' Wrong pairs (b/x, c/b) and one extra word (c).
        While gi < givenWords.Length Or ti < typedWords.Length
            If gi < givenWords.Length AndAlso ti < typedWords.Length Then
                If givenWords(gi) = typedWords(ti) Then
                    gi += 1 : ti += 1
                Else
                    ' 단어가 일치하지 않으면 양쪽 단어 강조
                    HighlightWord(givenRtb, givenWords(gi), Color.Red, Color.White)
                    ' The argument order is reversed between the two calls: the given word gets
                    ' red text on white, and the typed word gets white text on red.
                    HighlightWord(typedRtb, typedWords(ti), Color.White, Color.Red)
                    result.WrongCount += 1
                    gi += 1 : ti += 1
                End If
            ElseIf gi < givenWords.Length Then
                ' 누락된 단어
                HighlightWord(givenRtb, givenWords(gi), Color.White, Color.Red)
                result.OmittedCount += 1
                gi += 1
            ElseIf ti < typedWords.Length Then
                ' 추가된 단어
                HighlightWord(typedRtb, typedWords(ti), Color.White, Color.Red)
                result.ExtraTypedCount += 1
                ti += 1
            End If
        End While

        ' 이중 공백 확인 (UI용)
        Dim spaceMatches = Regex.Matches(typedRtb.Text, "\s{2,}")
        ' Each whitespace run counts once whatever its length, so three spaces in a row add 1.
        For Each match As Match In spaceMatches
            typedRtb.Select(match.Index, match.Length)
            typedRtb.SelectionBackColor = Color.Red
            result.ExtraSpaceCount += 1
        Next

        Return result
    End Function

    Private Sub ResetFormatting(rtb As RichTextBox)
        rtb.SelectAll()
        rtb.SelectionBackColor = Color.White
        rtb.SelectionColor = Color.Black
    End Sub

    ''' <summary>
    ''' Every case-sensitive occurrence of the word in the box is colored, including occurrences
    ''' inside longer words, not only the one at the compared position.
    ''' </summary>
    Private Sub HighlightWord(rtb As RichTextBox, word As String, foreColor As Color, backColor As Color)
        Dim startIndex As Integer = 0
        While startIndex < rtb.TextLength
            Dim index = rtb.Find(word, startIndex, RichTextBoxFinds.MatchCase)
            If index = -1 Then Exit While
            rtb.Select(index, word.Length)
            rtb.SelectionColor = foreColor
            rtb.SelectionBackColor = backColor
            ' Moving the start past the end of the match stops the same occurrence from being
            ' found again.
            startIndex = index + word.Length
        End While
    End Sub
End Class
