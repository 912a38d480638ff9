Imports System.Collections.Generic

Namespace DictationComparison
''' <summary>
''' 단어 비교의 세부 결과 (DetailedComparisonResult는 기존 코드에서 확장)
''' </summary>
Public Class ComparisonResult
    Public Property TotalReferenceWords As Integer
    Public Property TotalTypedWords As Integer
    Public Property OmittedWordCount As Integer
    ''' <summary> 추가 오류: Typed 에만 존재하는 단어 </summary>
    Public Property ExtraWordCount As Integer
    ''' <summary> '공백조합 오류' 개수 (단어 별 다음 공백 개수 차이 합) </summary>
    Public Property SpaceDifferenceCount As Integer
    ''' <summary>
    ''' Wrong words are not part of this total; it sums omitted, extra and space differences only.
    ''' </summary>
    Public ReadOnly Property TotalDifferenceCount As Integer
        Get
            Return OmittedWordCount + ExtraWordCount + SpaceDifferenceCount
        End Get
    End Property
    ''' <summary>
    ''' Starts as an empty list, so entries can be added without a null check.
    ''' </summary>
    Public Property Details As New List(Of DifferenceDetail)()
End Class
End Namespace
