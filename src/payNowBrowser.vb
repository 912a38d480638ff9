''' <summary>
''' Declares a class whose handler for its base Load event does nothing.
''' </summary>
Public Class payNowBrowser

    Private Sub payNowBrowser_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
