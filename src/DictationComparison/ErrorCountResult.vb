Imports System.Collections.Generic
Namespace DictationComparison
''' <summary>
''' 오류 개수 집계 전용 결과 (CheckErrors 전용)
''' </summary>
Public Class ErrorCountResult
    ''' <summary>
    ''' Stays zero when CheckOmitted is off; each count below is likewise zero when its flag is off.
    ''' </summary>
    Public Property OmittedCount As Integer
    ''' <summary> 추가 오류 개수 </summary>
    Public Property ExtraCount As Integer
    ''' <summary>
    ''' Counted from given-side word roles only, and never added into TotalCount.
    ''' </summary>
    Public Property WrongCount As Integer
    Public Property SpaceCount As Integer
    ''' <summary> Omitted + Extra + Space 합계 </summary>
    Public Property TotalCount As Integer
    ''' <summary> 정확 단어(Check) 수 </summary>
    Public Property CheckCorrect As Integer
    ''' <summary> 체크 대상 오류 상세 리스트 (Omitted, Extra, Space) </summary>
    Public Property Details As New List(Of DifferenceDetail)
End Class
End Namespace
