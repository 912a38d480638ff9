''' <summary>
''' Shared blank check: True for Nothing or for any string that trims to length zero.
''' </summary>
Public Class StringHelper
    Public Shared Function IsNullOrWhiteSpace(value As String) As Boolean
        If value Is Nothing Then
            Return True
        End If
        Return value.Trim().Length = 0
    End Function
End Class
