' Downloads a fresh copy of the trainer executable into the application directory while a timer
' drives a progress bar. Loading starts the asynchronous download and the timer, which then
' advances the bar independently of bytes received. Once the bar reaches 100 and the download has
' finished, the timer opens the exam selection form and closes this one. A download error stops
' the timer, and closing the form cancels and disposes the shared client.
Imports System.Net
Imports System.IO
Public Class updateNowForm
    Dim appName As String = My.Resources.application_name
    Dim directoryPath As String = My.Application.Info.DirectoryPath
    Dim wClient As New System.Net.WebClient
    ''' <summary>
    ''' A relative name, so File.Exists and DeleteFile resolve it against the current working
    ''' directory, while downloads target directoryPath.
    ''' </summary>
    Dim tool As String = "Keyboard_Trainer.exe"
    Dim myFile As New IO.FileInfo(tool)

    Private Sub updateNowForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appName
        ' Attached before getUpdate so errors from the first download are caught.
        AddHandler wClient.DownloadFileCompleted, AddressOf wClient_DownloadFileCompleted
        getUpdate()
        Timer1.Enabled = True
    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If ProgressBar1.Value >= 100 Then
            ' Holds at 100 percent until the download has finished.
            If Not wClient.IsBusy Then
                UtilityMethods.openForm(LorbeVia.examSelection)
                Me.Close()
            End If
        Else
            progressCompletion.Text = ProgressBar1.Value & " % Completing...."
            ProgressBar1.Value += 1
        End If
    End Sub

    Private Sub wClient_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        ' Cancellation from FormClosed sets Cancelled, so it is not reported as a failure.
        If e.Error IsNot Nothing AndAlso Not e.Cancelled Then
            Timer1.Enabled = False
            progressCompletion.Text = "Update failed"
            MessageBox.Show(e.Error.Message)
        End If
    End Sub

    Private Sub updateNowForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        wClient.CancelAsync()
        wClient.Dispose()
    End Sub

    ''' <summary>
    ''' This method looks through the running processes and downloads the update for each Chrome instance found
    ''' </summary>
    ''' <returns> Boolean </returns>
    ''' 
    Function checkProcess() As Boolean
        Dim p As Process() = Process.GetProcesses
        For Each tempP As Process In p
            ' The comparison is case-sensitive, and getUpdate runs once per matching process.
            If tempP.ProcessName = "Chrome" Then
                getUpdate()
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' This method is used to download update from the update URL
    ''' </summary>
    ''' <returns> Boolean </returns>
    ''' 
    Function getUpdate() As Boolean

        If IO.File.Exists(tool) Then
            MessageBox.Show("Before Delete")
            My.Computer.FileSystem.DeleteFile(tool)
            MessageBox.Show("After Delete")
            wClient.DownloadFileAsync(
            New Uri("https://updates.example/windows10/Keyboard_Trainer.exe"),
            directoryPath & "/Keyboard_Trainer.exe")
        Else
            wClient.DownloadFileAsync(
            New Uri("https://updates.example/windows10/Keyboard_Trainer.exe"),
            directoryPath & "/Keyboard_Trainer.exe")
        End If
        Return True

    End Function


End Class
