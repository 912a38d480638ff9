' STAND-IN, not the real service: a local replacement for the Firebase Realtime Database REST API,
' so that LorbeVia's FirebaseHelper has a server to talk to on this machine.
'   mono FirebaseStandIn.exe <port> <data file>
' It listens on 127.0.0.1:<port> and keeps the whole database as one JSON tree in <data file>.
'   GET /<path>.json   answers the JSON stored at that path, or null where nothing is.
'   PUT /<path>.json   stores the body at that path (creating parents) and answers it.
' Used as the program's http_proxy, it also answers the two plain-http hosts the program asks for:
' www.google.com (its connection check: a small page) and worldtimeapi.org's Asia/Kolkata time
' (this machine's clock in India). Every other host, and every CONNECT (https), is refused.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Newtonsoft.Json.Linq

Module FirebaseStandIn
    Private dataFile As String
    Private root As JObject
    Private ReadOnly treeLock As New Object

    Sub Main(ByVal args As String())
        Dim port As Integer = Integer.Parse(args(0))
        dataFile = args(1)
        root = If(File.Exists(dataFile), JObject.Parse(File.ReadAllText(dataFile)), New JObject())
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("Firebase stand-in listening on 127.0.0.1:" & port & ", data in " & dataFile)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() serve(client))
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

    Private Sub serve(ByVal client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim head As String() = readHead(stream).Split(New String() {vbCrLf}, StringSplitOptions.None)
            Dim request As String() = head(0).Split(" "c)
            If request.Length < 2 Then Return
            Dim length As Integer = 0
            For Each line As String In head
                If line.StartsWith("Content-Length:", StringComparison.OrdinalIgnoreCase) Then length = Integer.Parse(line.Substring(15).Trim())
            Next
            Dim body(length - 1) As Byte
            Dim read As Integer = 0
            While read < length
                Dim n As Integer = stream.Read(body, read, length - read)
                If n = 0 Then Exit While
                read += n
            End While
            Dim status As String = "200 OK", contentType As String = "application/json; charset=utf-8", answer As String
            Try
                answer = handle(request(0), request(1), Encoding.UTF8.GetString(body, 0, read), status, contentType)
            Catch ex As Exception
                status = "400 Bad Request"
                answer = "{""error"":" & JValue.CreateString(ex.Message).ToString() & "}"
            End Try
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(answer)
            Dim header As String = "HTTP/1.1 " & status & vbCrLf & "Content-Type: " & contentType & vbCrLf &
                "Content-Length: " & bytes.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
            stream.Write(Encoding.ASCII.GetBytes(header), 0, header.Length)
            stream.Write(bytes, 0, bytes.Length)
        End Using
    End Sub

    Private Function readHead(ByVal stream As NetworkStream) As String
        Dim head As New List(Of Byte)
        Do
            Dim b As Integer = stream.ReadByte()
            If b < 0 Then Exit Do
            head.Add(CByte(b))
            Dim n As Integer = head.Count
            If n >= 4 AndAlso head(n - 4) = 13 AndAlso head(n - 3) = 10 AndAlso head(n - 2) = 13 AndAlso head(n - 1) = 10 Then Exit Do
        Loop
        Return Encoding.ASCII.GetString(head.ToArray())
    End Function

    Private Function handle(ByVal method As String, ByVal target As String, ByVal body As String, ByRef status As String, ByRef contentType As String) As String
        If method = "CONNECT" Then
            status = "403 Forbidden"
            Return "{""error"":""https is not served here""}"
        End If
        If target.StartsWith("http://", StringComparison.OrdinalIgnoreCase) Then
            Dim uri As New Uri(target)
            If uri.Host = "www.google.com" Then
                contentType = "text/html; charset=utf-8"
                Return "<html><body>online</body></html>"
            End If
            If uri.Host = "worldtimeapi.org" AndAlso uri.AbsolutePath = "/api/timezone/Asia/Kolkata" Then
                Dim india As DateTime = DateTime.UtcNow.AddMinutes(330)
                Return "{""timezone"":""Asia/Kolkata"",""datetime"":""" & india.ToString("yyyy-MM-dd'T'HH:mm:ss.ffffff") & "+05:30""}"
            End If
            status = "502 Bad Gateway"
            Return "{""error"":""host not served here""}"
        End If

        Dim path As String = target.Split("?"c)(0)
        If Not path.EndsWith(".json") Then
            status = "404 Not Found"
            Return "{""error"":""paths end in .json""}"
        End If
        Dim keys As String() = path.Substring(0, path.Length - 5).Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(k) Uri.UnescapeDataString(k)).ToArray()
        SyncLock treeLock
            Select Case method
                Case "GET"
                    Dim node As JToken = root
                    For Each key As String In keys
                        node = If(TypeOf node Is JObject, node(key), Nothing)
                        If node Is Nothing Then Return "null"
                    Next
                    Return node.ToString(Newtonsoft.Json.Formatting.None)
                Case "PUT"
                    Dim value As JToken = JToken.Parse(body)
                    If keys.Length = 0 Then
                        root = If(TypeOf value Is JObject, DirectCast(value, JObject), New JObject())
                    Else
                        Dim parent As JObject = root
                        For Each key As String In keys.Take(keys.Length - 1)
                            If Not TypeOf parent(key) Is JObject Then parent(key) = New JObject()
                            parent = DirectCast(parent(key), JObject)
                        Next
                        parent(keys(keys.Length - 1)) = value
                    End If
                    File.WriteAllText(dataFile, root.ToString())
                    Return value.ToString(Newtonsoft.Json.Formatting.None)
            End Select
        End SyncLock
        status = "405 Method Not Allowed"
        Return "{""error"":""GET and PUT only""}"
    End Function
End Module
