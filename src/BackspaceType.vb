''' <summary>
''' Names the backspace rules that exam settings store as strings.
''' </summary>
Public Class BackspaceType

    Public Shared Normal = "Normal"
    Public Shared NotAllowedAfterSpace = "NotAllowedAfterSpace"
    Public Shared CurrentWordBackspaceNotCount = "CurrentWordBackspaceNotCount"
End Class
