Namespace DictationComparison
''' <summary>
''' 비교 결과에서 발견된 개별 차이(오류) 정보
''' </summary>
Public Class DifferenceDetail
    ''' <summary>
    ''' The Type value decides whether CheckErrors copies this detail into its result.
    ''' </summary>
    Public Property Type As DifferenceType
    ''' <summary> 참조(기준) 문장의 단어 </summary>
    Public Property ExpectedWord As String
    ''' <summary> 입력(타이핑) 문장의 단어 </summary>
    Public Property TypedWord As String
    ''' <summary> 참조 문장 내 인덱스 (단어 단위) </summary>
    Public Property ReferencePosition As Integer
    ''' <summary> 입력 문장 내 인덱스 (단어 단위) </summary>
    Public Property TypedPosition As Integer
    Public Property Description As String

    ''' <summary>
    ''' Returns Description alone, so the result is Nothing until Description is set.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Description
    End Function
End Class
End Namespace
