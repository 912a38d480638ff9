Imports System.Net
Imports System.Text

''' <summary>
''' The program's client of the Firebase Realtime Database REST API: GET and PUT of
''' &lt;firebaseBasePath&gt;&lt;path&gt;.json, with ?auth= when firebaseAuthSecret is set.
''' A failed request throws.
''' </summary>
Public Class FirebaseHelper
    Private ReadOnly basePath As String = My.Resources.firebaseBasePath
    Private ReadOnly authSecret As String = My.Resources.firebaseAuthSecret

    Private Function urlOf(path As String) As String
        Dim url As String = basePath & path & ".json"
        If Not StringHelper.IsNullOrWhiteSpace(authSecret) Then url &= "?auth=" & authSecret
        Return url
    End Function

    ''' <summary>
    ''' The JSON at the path, or "" where the node does not exist.
    ''' </summary>
    Public Function GetDataSync(path As String) As String
        Using client As New WebClient With {.Encoding = Encoding.UTF8}
            Dim body As String = client.DownloadString(urlOf(path))
            If body.Trim() = "null" Then Return ""
            Return body
        End Using
    End Function

    Public Function PutDataSync(path As String, json As String) As String
        Using client As New WebClient With {.Encoding = Encoding.UTF8}
            client.Headers(HttpRequestHeader.ContentType) = "application/json"
            Return client.UploadString(urlOf(path), "PUT", json)
        End Using
    End Function
End Class
