''' <summary>
''' Holds four settable properties: text Key, ValidTill, activatedOn, and Boolean Used.
''' </summary>
Public Class KeyDetails
    Property Key As String
    Property Used As Boolean
    Property ValidTill As String
    Property activatedOn As String
End Class
