''' <summary>
''' Plain data holder: the constructor copies its five arguments, in order, into public fields for a
''' length, a replaced string, a found flag, a position and a replacement string.
''' </summary>
Public Class AadhaWord

    Public charLength As Integer
    Public replacedChar As String
    Public found As Boolean
    Public foundAt As Integer
    Public replaceString As String

    Public Sub New(ByVal cl As Integer, ByVal rc As String, ByVal f As Boolean, ByVal fa As Integer, ByVal rs As String)
        Me.charLength = cl
        Me.replacedChar = rc
        Me.found = f
        Me.foundAt = fa
        Me.replaceString = rs
    End Sub

End Class
