' Compares the given text with the typed text, then rebuilds both RichTextBoxes with per-word
' coloring and returns counts filtered by the enabled error types. CheckErrors gets one
' DetailedComparisonResult from the word comparer. RenderGiven and RenderTyped rebuild each box
' from that result's word, delimiter and role lists, and the counts and details are taken from the
' same result. The ErrorTypeBean flags control both highlighting and counting, so an unchecked
' type is drawn as normal text and adds zero. The texts are read for comparison before rendering
' clears the boxes.
Imports System.Drawing

Namespace DictationComparison
''' <summary>
''' CheckErrors 수정본
''' - 색상 로직 (Omitted: 빨간 배경 + 흰 글씨, Wrong: 빨간 글씨, Space: 배경 #D8E0FF, Extra: Typed 빨간 배경)
''' - 역할 2개(적게 입력=Omitted, 더 입력=Extra) 유지
''' - Space 역할은 동일 단어 * 단어 사이 공백 개수 차이
''' </summary>
Public NotInheritable Class Text_Checker_DictationChecker

    ''' <summary>
    ''' The private constructor leaves only the shared members usable.
    ''' </summary>
    Private Sub New()
    End Sub

    ' ===== 색상 상수 =====
    Private Shared ReadOnly ColorOmittedBg As Color = Color.Red
    Private Shared ReadOnly ColorWrongText As Color = Color.Red
    Private Shared ReadOnly ColorExtraBg As Color = Color.Red
    ''' <summary>
    ''' This background is used for SpaceIssue words and for the separators whose index is in
    ''' TypedSpaceBoundary.
    ''' </summary>
    Private Shared ReadOnly ColorSpaceBg As Color = Color.FromArgb(216, 224, 255)
    ' Omitted 글자색 = White (강제)

    ' ===== 메인 API =====
    Public Shared Function CheckErrors(givenRtb As RichTextBox, typedRtb As RichTextBox, errorTypeBean As ErrorTypeBean) As ErrorCountResult
        If givenRtb Is Nothing Then Throw New ArgumentNullException(NameOf(givenRtb))
        If typedRtb Is Nothing Then Throw New ArgumentNullException(NameOf(typedRtb))
        ' A null flag object falls back to the defaults, which have all four types checked.
        If errorTypeBean Is Nothing Then errorTypeBean = New ErrorTypeBean()

        ' 1. 계산
        Dim full As DetailedComparisonResult = Text_Checker_WordComparer.CompareDetailed(givenRtb.Text, typedRtb.Text)

        ' 2. 정답/오류 렌더링
        Dim correct As Integer = RenderGiven(givenRtb, full, errorTypeBean)
        ' The typed box is rendered from the same result object as the given box, so word indexes
        ' and roles match between the two renders.
        RenderTyped(typedRtb, full, errorTypeBean)

        ' 3. 카운트 집계
        Dim ecr As New ErrorCountResult()
        ' Each count is copied only when its flag is set; unchecked types keep the default zero.
        If errorTypeBean.CheckOmitted Then ecr.OmittedCount = full.OmittedWordCount
        If errorTypeBean.CheckExtra Then ecr.ExtraCount = full.ExtraWordCount
        If errorTypeBean.CheckSpace Then ecr.SpaceCount = full.SpaceDifferenceCount
        ' Wrong words are counted from the given side's roles only, not from the typed side's
        ' roles.
        If errorTypeBean.CheckWrong Then ecr.WrongCount = CountWrongWords(full)

        ecr.CheckCorrect = correct
        ' WrongCount is left out of TotalCount, just as TotalDifferenceCount sums only omitted,
        ' extra and space; for example 2 omitted, 1 extra, 0 space and 3 wrong give a TotalCount
        ' of 3.
        ecr.TotalCount = ecr.OmittedCount + ecr.ExtraCount + ecr.SpaceCount

        ' 4. 세부 Detail 필터링
        For Each d In full.Details
            ' Wrong details are never copied, whatever CheckWrong says; only the three types that
            ' feed TotalCount are kept, in their original order.
            Dim include = (d.Type = DifferenceType.Omitted AndAlso errorTypeBean.CheckOmitted) OrElse
                            (d.Type = DifferenceType.Extra AndAlso errorTypeBean.CheckExtra) OrElse
                            (d.Type = DifferenceType.Space AndAlso errorTypeBean.CheckSpace)
            If include Then
                ecr.Details.Add(d)
            End If
        Next

        Return ecr
    End Function

    ''' <summary>
    ''' Every given role is scanned, so the result is the number of given words marked Wrong.
    ''' </summary>
    Private Shared Function CountWrongWords(full As DetailedComparisonResult) As Integer
        Dim c As Integer = 0
        For Each role In full.GivenWordRoles
            If role = WordRole.Wrong Then c += 1
        Next
        Return c
    End Function

    ' ===== Given 렌더 =====
    ' 반환: 정상 표시된 단어 수 (체크된 Omitted / Wrong 단어 제외)
    Private Shared Function RenderGiven(rtb As RichTextBox, full As DetailedComparisonResult, flags As ErrorTypeBean) As Integer
        ' The font is captured before Clear and assigned again after it, so the rebuilt text keeps
        ' the box's font; the box text becomes the stored words joined by stored delimiters.
        rtb.SuspendLayout()
        Dim f = rtb.Font
        rtb.Clear()
        rtb.Font = f

        ' A word counts as correct unless it is drawn as an error; for example, five words with
        ' one Omitted and one Wrong give 4 with both flags on, and 4 with CheckOmitted off.
        Dim correctCount As Integer = 0
        For i As Integer = 0 To full.GivenWords.Count - 1
            Dim startPos = rtb.TextLength
            rtb.AppendText(full.GivenWords(i))
            ' Selecting only the appended word makes the Selection color setters below apply to
            ' that word alone.
            rtb.Select(startPos, full.GivenWords(i).Length)

            Select Case full.GivenWordRoles(i)
                Case WordRole.Omitted
                    If flags.CheckOmitted Then
                        rtb.SelectionBackColor = ColorOmittedBg
                        rtb.SelectionColor = Color.White
                    Else
                        correctCount += 1 : SetNormal(rtb)
                    End If
                Case WordRole.Wrong
                    If flags.CheckWrong Then
                        rtb.SelectionBackColor = rtb.BackColor
                        rtb.SelectionColor = ColorWrongText
                    Else
                        correctCount += 1 : SetNormal(rtb)
                    End If
                Case Else
                    correctCount += 1 : SetNormal(rtb)
            End Select

            If i < full.GivenWords.Count - 1 Then
                Dim d = full.GivenDelimiters(i)
                ' A null or empty delimiter becomes one space so adjacent words stay apart;
                ' nothing is appended after the last word.
                If String.IsNullOrEmpty(d) Then d = " "
                rtb.AppendText(d)
            End If
        Next

        ' Collapsing the selection at the end and resetting it keeps later typing from inheriting
        ' the last word's highlight.
        rtb.Select(rtb.TextLength, 0)
        SetNormal(rtb)
        rtb.ResumeLayout()
        Return correctCount
    End Function

    ' ===== Typed 렌더 =====
    Private Shared Sub RenderTyped(rtb As RichTextBox, full As DetailedComparisonResult, flags As ErrorTypeBean)
        rtb.SuspendLayout()
        Dim f = rtb.Font
        rtb.Clear()
        rtb.Font = f

        ' TypedWordRoles and TypedDelimiters need an entry for each index used here, as the given
        ' lists do in RenderGiven.
        For i = 0 To full.TypedWords.Count - 1
            Dim start = rtb.TextLength
            rtb.AppendText(full.TypedWords(i))
            rtb.Select(start, full.TypedWords(i).Length)

            ' Omitted has no case on this side, so any role other than Wrong, Extra and SpaceIssue
            ' is drawn normally.
            Select Case full.TypedWordRoles(i)
                Case WordRole.Wrong
                    If flags.CheckWrong Then
                        rtb.SelectionBackColor = rtb.BackColor
                        rtb.SelectionColor = ColorWrongText
                    Else
                        SetNormal(rtb)
                    End If
                Case WordRole.Extra
                    If flags.CheckExtra Then
                        rtb.SelectionBackColor = ColorExtraBg
                        rtb.SelectionColor = Color.Black
                    Else
                        SetNormal(rtb)
                    End If
                Case WordRole.SpaceIssue
                    If flags.CheckSpace Then
                        rtb.SelectionBackColor = ColorSpaceBg
                        rtb.SelectionColor = Color.Black
                    Else
                        SetNormal(rtb)
                    End If
                Case Else
                    SetNormal(rtb)
            End Select

            If i < full.TypedWords.Count - 1 Then
                ' The separator's start is recorded before appending so it can be selected
                ' afterwards.
                Dim sStart = rtb.TextLength
                Dim sep = full.TypedDelimiters(i)
                If String.IsNullOrEmpty(sep) Then sep = " "
                rtb.AppendText(sep)
                ' Space 문제 경계면 공백 배경 표시
                If flags.CheckSpace AndAlso full.TypedSpaceBoundary.Contains(i) Then
                    rtb.Select(sStart, sep.Length)
                    rtb.SelectionBackColor = ColorSpaceBg
                    rtb.SelectionColor = Color.Black
                End If
            End If
        Next

        rtb.Select(rtb.TextLength, 0)
        SetNormal(rtb)
        rtb.ResumeLayout()
    End Sub

    Private Shared Sub SetNormal(rtb As RichTextBox)
        rtb.SelectionBackColor = rtb.BackColor
        ' The box named "ag3GivenContent" gets green normal text and every other box gets black;
        ' the background always returns to the box's own BackColor.
        If rtb.Name = "ag3GivenContent" Then
            rtb.SelectionColor = Color.Green
        Else
            rtb.SelectionColor = Color.Black
        End If
    End Sub

End Class
End Namespace
