''' <summary>
''' The time service's answer; datetime reads as "yyyy-MM-ddTHH:mm:ss.fraction".
''' </summary>
Public Class OnlineDateBean
    Public Property datetime As String = ""
End Class
