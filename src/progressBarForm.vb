Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text

Public Class progressBarForm
    ' It declares Webclient as wClient
    Private wClient As New WebClient
    ''' <summary>
    ''' Declaration of string variable url with initialization.
    ''' </summary>
    ''' <remarks></remarks>
    Dim url As String = ""
    Dim directoryPath As String = My.Application.Info.DirectoryPath

    Private Sub progressBar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        url = My.Settings.liveTestDictationUrl
        downloadLiveTestDictationAudio()
    End Sub

    Public Function downloadLiveTestDictationAudio() As Boolean

        ' Subscribe to events
        AddHandler wClient.DownloadProgressChanged, AddressOf client_ProgressChanged
        AddHandler wClient.DownloadFileCompleted, AddressOf client_DownloadCompleted
        ' call Async Download method
        ' Note that url is a valid URL to a file
        ' and TestFile is a valid path & file name
        wClient.DownloadFileAsync(New Uri(url), directoryPath + "/Live_Test_Dictation/Audio/" + My.Settings.liveTestDictationName + ".mp3")

        Return True
    End Function
    ' Progress changed event occurs while downloading
    ''' <summary>
    ''' Function to show the downloading progress.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub client_ProgressChanged(ByVal sender As Object,
     ByVal e As System.Net.DownloadProgressChangedEventArgs)
        ' Must Cast to Double or will show zero
        Dim bytesRx As Double = Double.Parse(e.BytesReceived.ToString)
        Dim bytesTot As Double = Double.Parse(e.TotalBytesToReceive.ToString)
        If bytesTot <= 0 Then
            Exit Sub
        End If
        Dim perComp As Double = (bytesRx / bytesTot) * 100.0
        customLabel.Text = "Please wait while we setting up the environment..  " & Math.Round(perComp, 2) & " %"

        ProgressBar1.Value = Integer.Parse(Math.Truncate(perComp).ToString)
    End Sub

    Public Sub client_DownloadCompleted(ByVal sender As Object,
                                    ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        If e.Cancelled OrElse e.Error IsNot Nothing Then
            MessageBox.Show("Dictation audio could not be downloaded.")
            Me.Close()
            Return
        End If

        Dim dictationPath As String = directoryPath + "/Live_Test_Dictation/Audio/"
        Dim dictationFileName As String = My.Settings.liveTestDictationName + ".mp3"
        My.Settings.dictationPath = dictationPath
        My.Settings.dictationFileName = dictationFileName
        Dim encryptedParagraph As String = ""
        Dim prefixDictat As String = My.Settings.dictationFileName.Substring(0, My.Settings.dictationFileName.Length - 4)
        If My.Computer.FileSystem.FileExists(directoryPath + "/Live_Test_Dictation/Paragraph/" + prefixDictat + ".txt") Then
            Dim reader As New StreamReader(directoryPath + "/Live_Test_Dictation/Paragraph/" + prefixDictat + ".txt")
            encryptedParagraph = reader.ReadLine()
            reader.Close()
        Else
            MessageBox.Show("Dictation paragraph is not present.")
        End If
        Try
            encryptedParagraph = passwordDecrypt("", encryptedParagraph, "key")
        Catch ex As Exception
            MessageBox.Show("Decryption Error")
        End Try
        My.Settings.dictationGivenContent = encryptedParagraph
        UtilityMethods.openForm(My.Forms.dictationForm)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Password Encryption of a text file.
    ''' </summary>
    ''' <param name="fileName"></param>
    ''' <param name="inText"></param>
    ''' <param name="key">By default key is a constant string "key".</param>
    ''' <returns></returns>
    Public Function passwordEncrypt(ByVal fileName As String, ByVal inText As String, ByVal key As String) As String

        Dim Bytes As Byte() = System.Text.Encoding.Unicode.GetBytes(inText)
        ' Encypt the file
        Using encryptor As Aes = Aes.Create()
            Dim pdb As New Rfc2898DeriveBytes(key, New Byte() {&H0, &H0, &H0, &H0, _
             &H0, &H0, &H0, &H0, &H0,
             &H0, &H0, &H0,
             &H0})
            encryptor.Key = pdb.GetBytes(32)
            encryptor.IV = pdb.GetBytes(16)
            Using ms As New MemoryStream()
                Using cs As New CryptoStream(ms, encryptor.CreateEncryptor(), CryptoStreamMode.Write)
                    cs.Write(Bytes, 0, Bytes.Length)
                    cs.Close()
                End Using
                inText = Convert.ToBase64String(ms.ToArray())
            End Using
        End Using

        Return inText

    End Function
    ''' <summary>
    ''' Decrypts the password encrypted text file.
    ''' </summary>
    ''' <param name="fileName"></param>
    ''' <param name="cryptTxt"></param>
    ''' <param name="key"></param>
    ''' <returns></returns>
    Shared Function passwordDecrypt(ByVal fileName As String, ByVal cryptTxt As String, ByVal key As String) As String

        cryptTxt = cryptTxt.Replace(" ", "+")
        Dim Bytes As Byte() = Convert.FromBase64String(cryptTxt)
        Using encryptor As Aes = Aes.Create()
            Dim pdb As New Rfc2898DeriveBytes(key, System.Text.Encoding.UTF8.GetBytes("SALT_PLACEHOLDER"))
            encryptor.Key = pdb.GetBytes(32)
            encryptor.IV = pdb.GetBytes(16)
            Using ms As New MemoryStream()
                Using cs As New CryptoStream(ms, encryptor.CreateDecryptor(), CryptoStreamMode.Write)
                    cs.Write(Bytes, 0, Bytes.Length)
                    cs.Close()
                End Using
                cryptTxt = System.Text.Encoding.Unicode.GetString(ms.ToArray)
            End Using
        End Using

        Return cryptTxt

    End Function
End Class
