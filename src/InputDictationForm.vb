' Collects a dictation entry (a name, a speed, an audio file and its paragraph) and stores it
' under the application folder. The Load handler fills the speed list, and uploadFile_Click
' records the chosen audio path in the shared field sourcePath. input_Click then validates the
' inputs, copies the audio to Dictation/<speed>/<name>.mp3 and writes the paragraph to
' Dictation/<speed>/matter/<name>.txt. The paragraph first goes through passwordEncrypt, whose
' Base64 output passwordDecrypt reverses with the same key. The upload click must come first,
' because an empty sourcePath blocks saving.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Public Class InputDictationForm

    Private appName As String = My.Resources.application_name
    Private directoryPath As String = My.Application.Info.DirectoryPath
    ''' <summary>
    ''' These fields are declared without a type, so they hold Object; they carry values between the
    ''' click handlers, which is why the file calls convert them back with CType.
    ''' </summary>
    Private fileName = ""
    Private sourcePath = ""
    Private destinationPath = ""
    Private dictationParagraph = ""

    Private Sub InputDictationForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.dictationsite.example"
        dictationSpeedCB.Items.Add("35 wpm")
        dictationSpeedCB.Items.Add("40 wpm")
        dictationSpeedCB.Items.Add("45 wpm")
        dictationSpeedCB.Items.Add("50 wpm")
        dictationSpeedCB.Items.Add("60 wpm")
        dictationSpeedCB.Items.Add("80 wpm")
        dictationSpeedCB.Items.Add("100 wpm")
        ' Index 1 selects "40 wpm", so SelectedItem is set before any save and can always form a
        ' folder name.
        dictationSpeedCB.SelectedIndex = 1
    End Sub

    Private Sub uploadFile_Click(sender As Object, e As EventArgs) Handles uploadFile.Click
        ' The dialog is prefilled with the typed name and tries to start in Downloads; any failure
        ' there is ignored so the dialog still opens.
        OpenFileDialog1.FileName = dictationName.Text
        Try
            Dim userPath As String = System.Environment.GetEnvironmentVariable("USERPROFILE")
            If Not String.IsNullOrEmpty(userPath) Then
                OpenFileDialog1.InitialDirectory = System.IO.Path.Combine(userPath, "Downloads")
            End If
        Catch ex As Exception
        End Try

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            sourcePath = OpenFileDialog1.FileName
            sourcePathLbl.Text = sourcePath
        End If
    End Sub

    Private Sub dictationSpeedCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles dictationSpeedCB.SelectedIndexChanged

    End Sub

    Private Sub input_Click(sender As Object, e As EventArgs) Handles input.Click
        ' The speed text becomes a folder name, so the name "Unit1" at 40 wpm gives <app
        ' dir>/Dictation/40 wpm/Unit1.mp3.
        fileName = dictationName.Text.Trim() + ".mp3"
        destinationPath = directoryPath + "/Dictation/" & dictationSpeedCB.SelectedItem & "/" & fileName
        dictationParagraph = content.Text.Trim()

        If dictationName.Text.Trim() = "" Then
            MessageBox.Show("Please enter dictation file name.")
            Exit Sub
        End If

        If sourcePath = "" Then
            MessageBox.Show("Please upload dictation audio file.")
            Exit Sub
        End If

        If dictationParagraph = "" Then
            MessageBox.Show("Dictation paragraph must not be empty.")
            Exit Sub
        End If

        ' This check runs before any folder is created or any file is copied, so a name clash
        ' leaves the disk unchanged.
        If My.Computer.FileSystem.FileExists(destinationPath) Then
            MessageBox.Show("File already exist. please give different name.")
            Exit Sub
        End If

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        If Not My.Computer.FileSystem.DirectoryExists(directoryPath + "/Dictation/" & dictationSpeedCB.SelectedItem) Then
            My.Computer.FileSystem.CreateDirectory(directoryPath + "/Dictation/" & dictationSpeedCB.SelectedItem)

        End If

        ' The matter subfolder holds the paragraph text beside the speed folder's audio files.
        If Not My.Computer.FileSystem.DirectoryExists(directoryPath + "/Dictation/" & dictationSpeedCB.SelectedItem & "/matter") Then
            My.Computer.FileSystem.CreateDirectory(directoryPath + "/Dictation/" & dictationSpeedCB.SelectedItem & "/matter")

        End If

        My.Computer.FileSystem.CopyFile(CType(sourcePath, String), CType(destinationPath, String))

        ' If encryption throws, the plain paragraph is written instead, so a .txt file may hold
        ' either Base64 ciphertext or plain text.
        Dim dictationData = ""
        Try
            dictationData = passwordEncrypt("", CType(dictationParagraph, String), "key")
        Catch ex As Exception
            dictationData = dictationParagraph
        End Try

        File.WriteAllText(directoryPath & "/Dictation/" & dictationSpeedCB.SelectedItem & "/matter/" & dictationName.Text & ".txt", dictationData)

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        MessageBox.Show("Dictation Inputted Successfully.")

    End Sub

    Private Sub content_TextChanged(sender As Object, e As EventArgs) Handles content.TextChanged
        ' Words are counted by splitting on spaces, CR, LF and tabs with empty entries dropped, so
        ' "a  b" followed by a line break and "c" counts 3.
        totalWordsLbl.Text = "Total Words : " + CType(content.Text.Split(New Char() {" "c, ControlChars.Cr, ControlChars.Lf, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries).Length, String)

    End Sub

    Public Function passwordEncrypt(ByVal fileName As String, ByVal inText As String, ByVal key As String) As String

        ' The text is encoded as UTF-16, and passwordDecrypt decodes with the same encoding, so
        ' the two must change together.
        Dim uEncodedCryptedTxt As Byte() = System.Text.Encoding.Unicode.GetBytes(inText)
        Using Aes256 = Security.Cryptography.Aes.Create
            ' The key and IV come from one PBKDF2 stream over the key and a fixed salt: the first
            ' 32 bytes form the AES-256 key and the next 16 form the IV. The same key string
            ' therefore always rebuilds the same pair for decryption.
            Dim oPasswordBasedDerivedKey = New Rfc2898DeriveBytes(key, System.Text.Encoding.ASCII.GetBytes("SALT_PLACEHOLDER"))
            Aes256.Key = oPasswordBasedDerivedKey.GetBytes(32)
            Aes256.IV = oPasswordBasedDerivedKey.GetBytes(16)

            Using oMemoryStream As New IO.MemoryStream
                Using oCryptoStream As New CryptoStream(oMemoryStream, Aes256.CreateEncryptor, CryptoStreamMode.Write)
                    oCryptoStream.Write(uEncodedCryptedTxt, 0, uEncodedCryptedTxt.Length)
                    oCryptoStream.Close() 'close the stream stops an exception in 'aes ('aes' CryptoStream is not yet closed.) pb is Flush is only called by Close
                End Using
                ' Padding rounds the ciphertext up to 16-byte blocks, so 10 characters (20 bytes)
                ' become 32 bytes, which is 44 Base64 characters.
                inText = Convert.ToBase64String(oMemoryStream.ToArray)
            End Using
        End Using
        Return inText

    End Function


    ''' <summary>
    ''' This method is Shared, so it can be called without a form. A wrong key or altered text
    ''' usually fails the padding check and throws.
    ''' </summary>
    Public Shared Function passwordDecrypt(ByVal fileName As String, ByVal cryptTxt As String, ByVal key As String) As String

        ' Base64 never contains spaces, so any space is a '+' that was replaced and is restored
        ' here.
        cryptTxt = cryptTxt.Replace(" ", "+")
        Dim uDecodedCryptedTxt As Byte() = Convert.FromBase64String(cryptTxt)
        Using Aes256 = Security.Cryptography.Aes.Create
            Dim oPasswordBasedDerivedKey = New Rfc2898DeriveBytes(key, System.Text.Encoding.ASCII.GetBytes("SALT_PLACEHOLDER"))
            Aes256.Key = oPasswordBasedDerivedKey.GetBytes(32)
            Aes256.IV = oPasswordBasedDerivedKey.GetBytes(16)
            Using oMemoryStream As New IO.MemoryStream
                Using oCryptoStream As New CryptoStream(oMemoryStream, Aes256.CreateDecryptor, CryptoStreamMode.Write)
                    oCryptoStream.Write(uDecodedCryptedTxt, 0, uDecodedCryptedTxt.Length)
                    oCryptoStream.Close()
                End Using
                cryptTxt = System.Text.Encoding.Unicode.GetString(oMemoryStream.ToArray)
            End Using
        End Using
        Return cryptTxt

    End Function

End Class
