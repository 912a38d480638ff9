''' <summary>
''' Names the paragraph languages offered in the language box and settings.
''' </summary>
Public Class ParagraphType

    Public Shared English = "English"
    Public Shared Hindi = "Hindi"
    Public Shared Hindi_Krutidev = "Hindi Krutidev"

End Class
