''' <summary>
''' Holds a full name and four word counts, starting as an empty name and zero counts.
''' </summary>
Public Class LiveDictationResultBean
    Public Property fullName As String = ""
    Public Property correctWords As Integer = 0
    Public Property incorrectWords As Integer = 0
    Public Property ommitedWords As Integer = 0
    Public Property remainingWords As Integer = 0
End Class
