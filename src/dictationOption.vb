' A start-up form collects a user name, roll number, dictation speed, paragraph and duration, and
' passes them to the dictation form through My.Settings. Loading the form counts launches, fills
' the speed and duration lists, and enables dictation input only when the software is activated.
' Picking a speed lists the files in the matching Dictation subfolder as paragraph names. Starting
' a test builds the audio path from the chosen speed and paragraph, then reads and decrypts the
' same-named text under a matter subfolder. passwordEncrypt and passwordDecrypt share one key
' derivation, so text encrypted with a key is read back with that same key.
Imports System.Windows.Forms
Imports System.IO
Imports System.Configuration
Imports System.Text
Imports System.Security.Cryptography
Imports System.IO.Directory

Public Class dictationOption

    Dim appName As String = My.Resources.application_name
    ' New Declaration 18 April
    Dim machineId, duration As String

    Private Sub dictationOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.dictationpractice.example"

        ' Each load adds one to the launch count, so the label includes the current run.
        My.Settings.count += 1
        applicationUsed.Text = "Application Used : " & My.Settings.count & " times."
        machineId = My.Settings.systemId
        notActivatedMessage.Visible = Not My.Settings.isSoftwareActivated
        username.Text = My.Settings.defaultUserName

        Me.BackColor = Color.WhiteSmoke
        Me.ForeColor = Color.Black
        activateSoftware.ForeColor = Color.Black
        startTest.ForeColor = Color.Black
        settingsButton.ForeColor = Color.Black
        username.BackColor = Color.WhiteSmoke
        username.ForeColor = Color.Black

        rollNo.BackColor = Color.WhiteSmoke
        rollNo.ForeColor = Color.Black

        durationCB.Items.Add("1 Minute")
        durationCB.Items.Add("2 Minute")
        durationCB.Items.Add("5 Minute")
        durationCB.Items.Add("8 Minute")
        durationCB.Items.Add("10 Minute")
        durationCB.Items.Add("12 Minute")
        durationCB.Items.Add("15 Minute")
        durationCB.Items.Add("20 Minute")
        durationCB.Items.Add("30 Minute")
        durationCB.Items.Add("Audio length")
        ' Index 9 is "Audio length", the last of ten entries, so by default startTest_Click writes
        ' no fixed duration.
        durationCB.SelectedIndex = 9

        dictationSpeedCB.Items.Add("35 wpm")
        dictationSpeedCB.Items.Add("40 wpm")
        dictationSpeedCB.Items.Add("45 wpm")
        dictationSpeedCB.Items.Add("50 wpm")
        dictationSpeedCB.Items.Add("60 wpm")
        dictationSpeedCB.Items.Add("80 wpm")
        dictationSpeedCB.Items.Add("100 wpm")
        ' Setting this index raises dictationSpeedCB_SelectedIndexChanged, which fills the
        ' paragraph list for "40 wpm". That handler reads durationCB.SelectedItem, so the duration
        ' list has to be filled first, as it is above.
        dictationSpeedCB.SelectedIndex = 1

        ' New Code : 18 April
        inputDictationBtn.Enabled = My.Settings.isSoftwareActivated
        editDictationBtn.Enabled = My.Settings.isSoftwareActivated

    End Sub

    Private Sub startTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startTest.Click
        ' Setting User credentials, Language and Dictation Info
        My.Settings.userName = username.Text
        My.Settings.rollNo = rollNo.Text
        My.Settings.ParaType = "Hindi"


        ' A path that points to the audio file.
        Dim path As Object = Application.StartupPath & "/Dictation/" & dictationSpeedCB.SelectedItem & "/"

        ' With no paragraph selected, Nothing concatenates as an empty string and the name is just
        ' ".mp3".
        Dim fileName As Object = selectDictationCB.SelectedItem & ".mp3"

        ' Setting this path and filename which we can directly use in the dictation form

        My.Settings.dictationPath = path
        My.Settings.dictationFileName = fileName

        ' The above line will provide us the path where audio file is stored.
        ' Now we need a txt file to retrieve the dictation matter which is stored in the txt file.

        Dim cryptData As String = ""

        ' This will give us the txt file that is located in path whose name is same as the audio file.
        Dim mattetTxtFileName As String = My.Settings.dictationFileName.Substring(0, My.Settings.dictationFileName.Length - 4)

        Dim dictationStorePath As String = My.Settings.dictationPath

        ' The matter file takes the audio name without its four-character ".mp3". For example,
        ' speed "40 wpm" and paragraph "P1" give StartupPath/Dictation/40 wpm//matter/P1.txt,
        ' where the doubled slash comes from path already ending in "/".
        Dim mattetFullPath As String = dictationStorePath & "/matter/" & mattetTxtFileName & ".txt"
        If My.Computer.FileSystem.FileExists(mattetFullPath) Then
            Dim reader As StreamReader = Nothing
            Try
                reader = New StreamReader(mattetFullPath)
                ' Only the first line is read, so the encrypted matter must sit on one line.
                cryptData = reader.ReadLine
            Finally
                If reader IsNot Nothing Then reader.Close()
            End Try
        Else
            ' After this message cryptData stays empty and the test still opens.
            MessageBox.Show("Dictation paragraph is not present.")
        End If


        Dim data As String = ""
        ' Any failure to decode or decrypt falls back to the raw line, so a plain-text matter file
        ' is used as written.
        Try
            data = passwordDecrypt("", cryptData, "key")
        Catch ex As Exception
            data = cryptData
        End Try

        My.Settings.dictationGivenContent = data

        If durationCB.SelectedItem <> "Audio length" Then

            ' Only fixed durations are stored here; "Audio length" leaves My.Settings.duration unchanged.
            My.Settings.duration = durationCB.SelectedItem

        End If

        ' The dictation form opens before this one closes and reads the settings written above.
        UtilityMethods.openForm(dictationForm)

        Me.Close()

    End Sub



    Private Sub activateSoftware_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles activateSoftware.Click
        If My.Settings.isSoftwareActivated Then
            ' validTill is stored encrypted and is decrypted here only for display.
            MessageBox.Show("Already Activated. Valid Till : " & EncryptionDecrytion.decryptValidTill(My.Settings.validTill))
        Else
            UtilityMethods.openForm(activationForm)
        End If
    End Sub

    Private Sub Settings_Click(ByVal sender As Object, ByVal e As EventArgs) Handles settingsButton.Click
        UtilityMethods.openForm(setting)
    End Sub

    Private Sub payNowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles payNowButton.Click
        UtilityMethods.openForm(activateSoftwareForm)
    End Sub

    Private Sub helpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpButton.Click
        UtilityMethods.openForm(helpForm)
    End Sub

    Private Sub dictationSpeedCB_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dictationSpeedCB.SelectedIndexChanged

        ' Old code for taking particular duration
        duration = durationCB.SelectedItem


        ' This offset skips the folder prefix plus the one separator that Directory.GetFiles
        ' inserts. For example, "Dictation/40 wpm" is 16 characters, so file names start at index
        ' 17. The relative path resolves against the current directory, whereas startTest_Click
        ' uses Application.StartupPath.
        Dim noOfCharactersInName As Integer = ("Dictation/" & dictationSpeedCB.SelectedItem).Length + 1

        Dim singleFile() As String = {}

        If My.Computer.FileSystem.DirectoryExists("Dictation/" & dictationSpeedCB.SelectedItem) Then

            singleFile = Directory.GetFiles("Dictation/" & dictationSpeedCB.SelectedItem)
        End If
        ' This is a culture-aware string sort, so "P10" is listed before "P2".
        Array.Sort(singleFile)

        Dim i As Integer = 0
        selectDictationCB.Items.Clear()

        Dim strParaName As String
        Do While i < singleFile.Length
            ' Removes the prefix and the last four characters, turning "Dictation/40 wpm\P1.mp3"
            ' into "P1". Every file in the folder is listed this way, whatever its extension.
            strParaName = singleFile(i).Substring(noOfCharactersInName, singleFile(i).Length - noOfCharactersInName - 4)
            selectDictationCB.Items.Add(strParaName)

            i = i + 1

        Loop

        ' The first paragraph is selected only when files were found; otherwise the list stays
        ' empty.
        If i > 0 Then selectDictationCB.SelectedIndex = 0

    End Sub

    Private Sub inputDictationBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inputDictationBtn.Click
        Call UtilityMethods.openForm(InputDictationForm)
    End Sub

    Private Sub editDictationBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editDictationBtn.Click
        MessageBox.Show("Coming soon..")
    End Sub

    ''' <summary>
    ''' Encodes the text as UTF-16 and derives a 32-byte key and then a 16-byte IV from one PBKDF2
    ''' stream. It encrypts with the defaults of Aes.Create and returns the result as Base64.
    ''' </summary>
    Public Function passwordEncrypt(ByVal fileName As String, ByVal inText As String, ByVal key As String) As String

        Dim plainBytes() As Byte = System.Text.Encoding.Unicode.GetBytes(inText)
        Using algo As Aes = Aes.Create
            Dim pdb As New Rfc2898DeriveBytes(key, System.Text.Encoding.ASCII.GetBytes("SALT_PLACEHOLDER"))
            algo.Key = pdb.GetBytes(32)
            algo.IV = pdb.GetBytes(16)
            Using ms As New IO.MemoryStream()
                Using cs As New CryptoStream(ms, algo.CreateEncryptor, CryptoStreamMode.Write)
                    cs.Write(plainBytes, 0, plainBytes.Length)
                    ' Closing the CryptoStream writes the final padded block; calling ms.ToArray
                    ' before this would miss it.
                    cs.Close()
                End Using
                inText = Convert.ToBase64String(ms.ToArray)
            End Using
        End Using

        Return inText

    End Function

    Public Shared Function passwordDecrypt(ByVal fileName As String, ByVal cryptTxt As String, ByVal key As String) As String

        ' '+' is the one Base64 character that becomes a space in URL-decoded text, so spaces are
        ' turned back into '+' before decoding.
        cryptTxt = cryptTxt.Replace(" ", "+")

        ' Text that is not valid Base64 throws here, and startTest_Click catches it.
        Dim cipherBytes() As Byte = Convert.FromBase64String(cryptTxt)
        Using algo As Aes = Aes.Create
            ' This has to match passwordEncrypt exactly: the same key, salt and default iteration
            ' count, with the key bytes taken before the IV. Changing the order yields other
            ' bytes, and decryption then fails or returns garbage.
            Dim pdb As New Rfc2898DeriveBytes(key, System.Text.Encoding.ASCII.GetBytes("SALT_PLACEHOLDER"))
            algo.Key = pdb.GetBytes(32)
            algo.IV = pdb.GetBytes(16)
            Using ms As New IO.MemoryStream()
                Using cs As New CryptoStream(ms, algo.CreateDecryptor, CryptoStreamMode.Write)
                    cs.Write(cipherBytes, 0, cipherBytes.Length)
                    cs.Close()
                End Using
                ' Decoded as UTF-16 to mirror the Unicode encoding used when encrypting.
                cryptTxt = System.Text.Encoding.Unicode.GetString(ms.ToArray)
            End Using
        End Using

        Return cryptTxt

    End Function

End Class
