Namespace DictationComparison
''' <summary>
''' 4개 에러 타입 일괄 관리용 체크 상태 객체
''' </summary>
Public Class ErrorTypeBean
    ''' <summary>
    ''' All four types default to True, so a new instance checks every error type.
    ''' </summary>
    Public Property CheckOmitted As Boolean = True
    Public Property CheckExtra As Boolean = True
    Public Property CheckWrong As Boolean = True
    ''' <summary> "공백문제" 포함 </summary>
    Public Property CheckSpace As Boolean = True
End Class
End Namespace
