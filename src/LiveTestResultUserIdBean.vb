''' <summary>
''' Holds one user's result as a full name, correct and incorrect word counts, and total time as
''' text, defaulting to empty strings and zero.
''' </summary>
Public Class LiveTestResultUserIdBean
    Property fullName As String = ""
    Property correctWord As Integer = 0
    Property incorrectWord As Integer = 0
    Property totalTimeTaken As String = ""

End Class
