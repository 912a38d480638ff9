Imports System.IO

Public Class UpdateApplicationProgressBarForm
    ''' <summary>
    ''' The new build is downloaded next to the running program as LorbeVia1.exe; isUpdatedVersionPresent
    ''' looks for it there.
    ''' </summary>
    Dim directoryPath As String = My.Application.Info.DirectoryPath
    Const bucketName As String = "lorbevia-updates"
    Const updateFileKey As String = "LorbeVia.exe"
    Const versionFileName As String = "newVersion.txt"

    Private Sub UpdateApplicationProgressBarForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim s3 As New S3Helper(bucketName, My.Resources.awsAccessKeyId, My.Resources.awsSecretAccessKey, My.Resources.awsRegion)
        s3.DownloadFileInBackgroundWithProgress(updateFileKey, Path.Combine(directoryPath, "LorbeVia1.exe"), AddressOf download_Completed, AddressOf download_ProgressChanged)
    End Sub

    ''' <summary>
    ''' Called on the download thread, so the controls are updated through BeginInvoke.
    ''' </summary>
    ''' <param name="percent"></param>
    Private Sub download_ProgressChanged(ByVal percent As Integer)
        Me.BeginInvoke(Sub()
                           customLabel.Text = "Please wait while we download the update..  " & percent & " %"
                           ProgressBar1.Value = percent
                       End Sub)
    End Sub

    ''' <summary>
    ''' Called on the UI thread when the download has finished or failed.
    ''' </summary>
    Private Sub download_Completed(ByVal success As Boolean, ByVal filePath As String, ByVal errorMessage As String)
        If success Then
            File.WriteAllText(Path.Combine(directoryPath, versionFileName), My.Settings.newSoftwareVersion)
            My.MyApplication.isUpdatedVersionPresent()
        Else
            MessageBox.Show("Unable to download the update." & vbCrLf & vbCrLf & errorMessage)
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns the version written after the last downloaded update, or String.Empty when there is no version file.
    ''' </summary>
    ''' <returns></returns>
    Shared Function readVersionFile() As String
        Dim versionFilePath As String = Path.Combine(My.Application.Info.DirectoryPath, versionFileName)
        If File.Exists(versionFilePath) Then
            Return File.ReadAllText(versionFilePath)
        End If
        Return String.Empty
    End Function

    Shared Sub deleteVersionFile()
        File.Delete(Path.Combine(My.Application.Info.DirectoryPath, versionFileName))
    End Sub
End Class
