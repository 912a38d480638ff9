Imports System.IO
Imports System.Net
Imports System.Threading

''' <summary>
''' Fetches bucket objects on a worker thread and returns the outcome through the caller's
''' synchronization context.
''' </summary>
Public Class S3Helper
    ' AWS settings
    Private ReadOnly bucketName As String
    Private ReadOnly awsAccessKey As String
    Private ReadOnly awsSecretKey As String
    Private ReadOnly awsRegion As String

    ' Constructor with the region parameter
    Public Sub New(ByVal bucketName As String, ByVal awsAccessKey As String, ByVal awsSecretKey As String, Optional ByVal awsRegion As String = "ap-south-1")
        Me.bucketName = bucketName
        Me.awsAccessKey = awsAccessKey
        Me.awsSecretKey = awsSecretKey
        Me.awsRegion = awsRegion
    End Sub
    ' Callback types for S3 operations
    Public Delegate Sub S3ResultCallback(success As Boolean, filePath As String, errorMessage As String)
    Public Delegate Sub S3ProgressCallback(percent As Integer)  ' Progress callback delegate

    ' Public method for backward compatibility
    Public Sub DownloadFileInBackground(ByVal s3Key As String, ByVal destinationPath As String, ByVal callback As S3ResultCallback)
        StartBackgroundRequest(s3Key, destinationPath, True, callback, Nothing)
    End Sub

    ' New method with progress callback
    Public Sub DownloadFileInBackgroundWithProgress(ByVal s3Key As String, ByVal destinationPath As String, ByVal callback As S3ResultCallback, ByVal progressCallback As S3ProgressCallback)
        StartBackgroundRequest(s3Key, destinationPath, True, callback, progressCallback)
    End Sub

    ' Simplified implementation - now just a wrapper around the HTTP method
    Private Sub StartBackgroundRequest(ByVal s3Key As String, ByVal destinationPath As String, ByVal isDownload As Boolean, ByVal callback As S3ResultCallback, ByVal progressCallback As S3ProgressCallback)
        Try
            ' Get current synchronization context
            Dim syncContext As SynchronizationContext = SynchronizationContext.Current

            ' Create a thread to make the web request
            Dim parameters As New RequestParameters(s3Key, destinationPath, isDownload, callback, progressCallback, syncContext)
            ' The context must be read here on the caller's thread, because inside the worker
            ' it would be Nothing.
            Dim thread As New Thread(AddressOf ExecuteBackgroundRequest)
            ' A background thread does not keep the process alive if the forms close
            ' mid-download.
            thread.IsBackground = True
            thread.Start(parameters)
        Catch ex As Exception
            ' Only thread creation or start failures reach this point, and the callback then
            ' runs synchronously on the caller's thread.
            If callback IsNot Nothing Then
                callback(False, "", ex.Message)
            End If
        End Try
    End Sub

    ' Execute the HTTP request in a background thread
    Private Sub ExecuteBackgroundRequest(ByVal state As Object)
        Dim parameters = DirectCast(state, RequestParameters)

        Try
            ' HTTP Download Operation
            ExecuteDownloadRequest(parameters.S3Key, parameters.DestinationPath, parameters.ProgressCallback)

            ' Success - notify on UI thread
            SendResult(parameters, True, parameters.DestinationPath, "")
        Catch webEx As WebException
            SendResult(parameters, False, "", GetS3Error(webEx))
        Catch ex As Exception
            SendResult(parameters, False, "", ex.Message)
        End Try
    End Sub

    ' Handle HTTP download requests with optional progress reporting
    Private Sub ExecuteDownloadRequest(ByVal s3Key As String, ByVal destinationPath As String, ByVal externalProgressCallback As S3ProgressCallback)
        ' Adds TLS 1.2 to the protocols already enabled; .NET 4.5 does not enable it by
        ' default. The setting is process-wide.
        System.Net.ServicePointManager.SecurityProtocol = System.Net.ServicePointManager.SecurityProtocol Or System.Net.SecurityProtocolType.Tls12

        ' The whole key is escaped and "/" is restored, so folder-style keys stay as path segments.
        Dim requestUrl As String = $"https://{bucketName}.s3.amazonaws.com/{Uri.EscapeDataString(s3Key).Replace("%2F", "/")}"

        ' Create the web request
        Dim request As HttpWebRequest = DirectCast(WebRequest.Create(requestUrl), HttpWebRequest)
        request.Method = "GET"
        ' Timeout covers GetResponse and ReadWriteTimeout covers each stream read; 300000 ms
        ' is 5 minutes.
        request.Timeout = 300000 ' 5-minute timeout for long operations
        request.ReadWriteTimeout = 300000

        ' Get the response
        Using response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
            ' Get the content length if available
            Dim contentLength As Long = response.ContentLength
            Dim totalBytesRead As Long = 0

            ' Create directory if needed
            Dim directoryPath As String = Path.GetDirectoryName(destinationPath)
            If Not String.IsNullOrEmpty(directoryPath) AndAlso Not Directory.Exists(directoryPath) Then
                Directory.CreateDirectory(directoryPath)
            End If

            ' Download the file with progress reporting
            Using responseStream As Stream = response.GetResponseStream()
                ' The body goes to a temporary file that replaces the destination only once
                ' complete; a failure removes the partial file.
                Dim tempPath As String = destinationPath & ".part"
                Try
                    Using fileStream As FileStream = File.Create(tempPath)
                        Dim buffer() As Byte = New Byte(8191) {}
                        Dim bytesRead As Integer

                        ' Read and write bytes with progress reporting
                        Do
                            bytesRead = responseStream.Read(buffer, 0, buffer.Length)
                            ' Read returns 0 only at the end of the stream.
                            If bytesRead <= 0 Then Exit Do

                            fileStream.Write(buffer, 0, bytesRead)
                            totalBytesRead += bytesRead

                            ' Update progress based on content length
                            If contentLength > 0 Then
                                ' ContentLength is -1 when the header is absent, so per-chunk
                                ' progress is skipped. Example: 12288 of 16384 bytes gives 75.
                                Dim percent As Integer = CInt((totalBytesRead * 100) / contentLength)
                                ' This guards against a body longer than the declared
                                ' ContentLength.
                                If percent > 100 Then percent = 100

                                ' Report progress only for the external callback
                                UpdateProgress(percent, externalProgressCallback)
                            End If
                        Loop

                        ' Final progress update
                        If externalProgressCallback IsNot Nothing Then
                            ' 100 is reported even when the length was unknown.
                            UpdateProgress(100, externalProgressCallback)
                        End If
                    End Using
                Catch
                    File.Delete(tempPath)
                    Throw
                End Try
                If File.Exists(destinationPath) Then File.Replace(tempPath, destinationPath, Nothing) Else File.Move(tempPath, destinationPath)
            End Using
        End Using
    End Sub

    ' Simplified to only handle the external callback, no AWS SDK internal progress
    Private Sub UpdateProgress(ByVal percent As Integer, ByVal externalCallback As S3ProgressCallback)
        ' Ensure percent is within valid range
        If percent < 0 Then percent = 0
        If percent > 100 Then percent = 100

        ' Report to external listeners
        If externalCallback IsNot Nothing Then
            Try
                ' This runs on the download thread, not through the synchronization context,
                ' so UI handlers must marshal their own updates. Exceptions are swallowed so
                ' they cannot abort the download.
                externalCallback(percent)
            Catch ex As Exception
                ' Prevent callback exceptions from breaking the operation
            End Try
        End If
    End Sub

    ' Send the result back to the main thread
    Private Sub SendResult(ByVal parameters As RequestParameters, ByVal success As Boolean, ByVal filePath As String, ByVal errorMessage As String)
        ' Without a result callback, the outcome, including errors, is dropped.
        If parameters.ResultCallback Is Nothing Then
            Return
        End If

        If parameters.SyncContext IsNot Nothing Then
            ' Post does not block, so the worker thread ends without waiting for the UI to
            ' handle the result.
            parameters.SyncContext.Post(New SendOrPostCallback(Sub(state)
                                                                   parameters.ResultCallback(success, filePath, errorMessage)
                                                               End Sub), Nothing)
        Else
            ' Fallback if no synchronization context (shouldn't happen normally)
            parameters.ResultCallback(success, filePath, errorMessage)
        End If
    End Sub

    ' Extract detailed error information from WebException
    Private Function GetS3Error(ByVal ex As WebException) As String
        Try
            ' Response is Nothing for timeouts and connection failures. For HTTP errors, the
            ' S3 error body gives more detail than ex.Message.
            If ex.Response IsNot Nothing Then
                Dim response As HttpWebResponse = DirectCast(ex.Response, HttpWebResponse)

                Using reader As New StreamReader(response.GetResponseStream())
                    Return $"S3 Error ({response.StatusCode}): {reader.ReadToEnd()}"
                End Using
            End If
        Catch
            ' Ignore errors in error handling
        End Try

        Return ex.Message
    End Function

    ' Class to store request parameters
    Private Class RequestParameters
        ''' <summary>
        ''' Thread.Start passes only one Object, so the arguments travel bundled in this class.
        ''' </summary>
        Public S3Key As String
        Public DestinationPath As String
        Public IsDownload As Boolean
        Public ResultCallback As S3ResultCallback
        Public ProgressCallback As S3ProgressCallback
        Public SyncContext As SynchronizationContext

        Public Sub New(ByVal s3Key As String, ByVal destinationPath As String, ByVal isDownload As Boolean, ByVal resultCallback As S3ResultCallback, ByVal progressCallback As S3ProgressCallback, ByVal syncContext As SynchronizationContext)
            Me.S3Key = s3Key
            Me.DestinationPath = destinationPath
            Me.IsDownload = isDownload
            Me.ResultCallback = resultCallback
            Me.ProgressCallback = progressCallback
            Me.SyncContext = syncContext
        End Sub
    End Class
End Class
