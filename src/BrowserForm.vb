''' <summary>
''' On load, points the embedded browser at a fixed results URL whose query string carries
''' operation, date, user, word counts, name and time.
''' </summary>
Public Class BrowserForm

    Private Sub BrowserForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim url As String = "https://typingresults.example/?operation=1&date=01-09-2022&userId=xyz&correctWord=10&incorrectWord=11&fullName=Ravi%20Verma&totalTimeTaken=10min"
        WebBrowser1.ObjectForScripting = True
        WebBrowser1.Navigate(url, False)

    End Sub
End Class
