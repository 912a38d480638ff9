''' <summary>
''' One user's ratings (each 1 to 5) and comment, as stored under UsersFeedback.
''' </summary>
Public Class FeedbackBean
    Public Property userInterface As Integer = 0
    Public Property paragraphContent As Integer = 0
    Public Property speedCalculationAndMarks As Integer = 0
    Public Property overallFeedback As String = ""
    Public Property submittedOn As DateTime
End Class
