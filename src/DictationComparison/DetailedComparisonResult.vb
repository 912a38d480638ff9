Imports System.Collections.Generic
Namespace DictationComparison
''' <summary>
''' 비교 결과 상세 (기존 ComparisonResult 호환 확장)
''' </summary>
Public Class DetailedComparisonResult
    Inherits ComparisonResult

    ' 주의: Details 프로퍼티는 기존 ComparisonResult 에서 상속받아 사용하므로 여기서는 선언하지 않습니다.

    Public Property GivenWords As New List(Of String)()
    ''' <summary>
    ''' Entry i separates word i from word i+1; renderers draw a null or empty entry as one space.
    ''' </summary>
    Public Property GivenDelimiters As New List(Of String)()
    ''' <summary>
    ''' Parallel to GivenWords: one role per word, read by the same index.
    ''' </summary>
    Public Property GivenWordRoles As New List(Of WordRole)()

    Public Property TypedWords As New List(Of String)()
    Public Property TypedDelimiters As New List(Of String)()
    ''' <summary>
    ''' Parallel to TypedWords in the same way.
    ''' </summary>
    Public Property TypedWordRoles As New List(Of WordRole)()

    ''' <summary>
    ''' 공백 문제 발생 시, 입력 문장의 어느 단어 다음 공백을 배경 표시할지 </summary>
    Public Property TypedSpaceBoundary As New HashSet(Of Integer)()
End Class
End Namespace
