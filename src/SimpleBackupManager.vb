' Keeps a settings XML file recoverable by rotating two backup copies in a backup folder. At
' startup, LoadSettingsAtStartup checks the settings file. If it is missing or invalid, it
' restores from the newer backup, then the older one, and otherwise writes a minimal default file.
' At shutdown, BackupOnShutdown moves the current backup into the previous slot and copies the
' live file into the current slot. Files are checked by IsValidSettingsFile, which requires at
' least 100 bytes, parseable XML and a userSettings element.
Imports System.IO
Imports System.Xml

Public Class SimpleBackupManager
    Private ReadOnly settingsFilePath As String
    Private ReadOnly backupFolderPath As String
    Private ReadOnly backupCurrent As String
    Private ReadOnly backupPrevious As String

    Public Sub New(settingsFilePath As String, backupFolderPath As String)
        Me.settingsFilePath = settingsFilePath
        Me.backupFolderPath = backupFolderPath
        Me.backupCurrent = Path.Combine(backupFolderPath, "user.config.backup_current")
        Me.backupPrevious = Path.Combine(backupFolderPath, "user.config.backup_previous")

        ' Creating the folder here lets the later copies into the backup slots skip any directory
        ' check.
        If Not Directory.Exists(backupFolderPath) Then
            Directory.CreateDirectory(backupFolderPath)
        End If
    End Sub

    ' CALL: At startup, before loading settings
    Public Function LoadSettingsAtStartup() As Boolean
        Try
            ' A missing file returns the restore result directly, and no default file is written
            ' if both backups fail.
            If Not File.Exists(settingsFilePath) Then
                Return RestoreFromBackup()
            End If

            If Not IsValidSettingsFile(settingsFilePath) Then
                ' A failed delete is ignored because the restore or the default write overwrites
                ' the file anyway.
                Try : File.Delete(settingsFilePath) : Catch : End Try
                If RestoreFromBackup() Then Return True
                CreateDefaultSettingsFile()
                Return False
            End If

            Return True
        Catch ex As Exception
            ' Any unexpected exception during the checks also ends with the default file,
            ' replacing whatever was there.
            CreateDefaultSettingsFile()
            Return False
        End Try
    End Function

    ' CALL: At normal shutdown, when disk space permits
    Public Sub BackupOnShutdown()
        Try
            Dim drive As New DriveInfo(Path.GetPathRoot(backupFolderPath))
            ' With less than 2 MB (2,097,152 bytes) free, neither backup is touched, so the
            ' existing pair stays intact.
            If drive.AvailableFreeSpace < 2 * 1024 * 1024 Then ' < 2MB
                Return ' Not enough space, skip backup
            End If

            ' Rotation happens only when the current backup is valid, so a corrupt current copy
            ' gets overwritten instead of displacing a good previous one.
            If File.Exists(backupCurrent) AndAlso IsValidSettingsFile(backupCurrent) Then
                Try
                    If File.Exists(backupPrevious) Then File.Delete(backupPrevious)
                    File.Move(backupCurrent, backupPrevious)
                Catch ex As Exception
                    Debug.WriteLine("Failed to move current backup to previous: " & ex.Message)
                End Try
            End If

            ' An invalid live file never becomes a backup. After a rotation, this leaves the
            ' current slot empty and only the previous copy.
            If File.Exists(settingsFilePath) AndAlso IsValidSettingsFile(settingsFilePath) Then
                Try
                    File.Copy(settingsFilePath, backupCurrent, True)
                Catch ex As Exception
                    Debug.WriteLine("Failed to copy settings to current backup: " & ex.Message)
                End Try
            End If
        Catch ex As Exception
            Debug.WriteLine("BackupOnShutdown error: " & ex.Message)
        End Try
    End Sub

    Private Function IsValidSettingsFile(filePath As String) As Boolean
        Try
            If Not File.Exists(filePath) Then Return False
            Dim fileInfo As New FileInfo(filePath)
            ' Files under 100 bytes are rejected before parsing, and the default document is long
            ' enough to pass.
            If fileInfo.Length < 100 Then Return False

            Dim xmlDoc As New XmlDocument()
            Using fileStream As New FileStream(filePath, FileMode.Open, FileAccess.Read, FileShare.Read)
                Using streamReader As New StreamReader(fileStream)
                    xmlDoc.Load(streamReader)
                End Using
            End Using

            If xmlDoc.DocumentElement Is Nothing Then Return False

            ' The XPath "//userSettings" matches the element at any depth, not only directly under
            ' the root.
            Dim userSettingsNode As XmlNode = xmlDoc.SelectSingleNode("//userSettings")
            If userSettingsNode Is Nothing Then Return False

            Return True
        Catch ex As XmlException
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function RestoreFromBackup() As Boolean
        Try
            ' The newer backup wins, and the older one is tried only if the newer is missing,
            ' invalid or fails to copy.
            If File.Exists(backupCurrent) AndAlso IsValidSettingsFile(backupCurrent) Then
                Try
                    File.Copy(backupCurrent, settingsFilePath, True)
                    Return True
                Catch : End Try
            End If

            If File.Exists(backupPrevious) AndAlso IsValidSettingsFile(backupPrevious) Then
                Try
                    File.Copy(backupPrevious, settingsFilePath, True)
                    Return True
                Catch : End Try
            End If

            Return False
        Catch
            Return False
        End Try
    End Function

    Public Sub CreateDefaultSettingsFile()
        Try
            Dim directoryPath As String = Path.GetDirectoryName(settingsFilePath)
            If Not Directory.Exists(directoryPath) Then Directory.CreateDirectory(directoryPath)

            ' This is a minimal document that still has the userSettings element the validator
            ' looks for and is long enough to pass its size check.
            Dim defaultSettings As String =
                "<?xml version=""1.0"" encoding=""utf-8""?>" & vbCrLf &
                "<configuration>" & vbCrLf &
                "  <userSettings></userSettings>" & vbCrLf &
                "</configuration>"

            ' Failures are only logged, so the settings file may still be missing afterward.
            File.WriteAllText(settingsFilePath, defaultSettings)
        Catch ex As Exception
            Debug.WriteLine("Failed to create default settings: " & ex.Message)
        End Try
    End Sub
End Class
