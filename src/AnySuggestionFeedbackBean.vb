''' <summary>
''' One user's suggestion, as stored under UsersSuggestion.
''' </summary>
Public Class AnySuggestionFeedbackBean
    Public Property suggestion As String = ""
    Public Property submittedOn As DateTime
End Class
