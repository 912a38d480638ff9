' Runs the screen where a typing test is set up. On load it reads saved settings, applies the
' preset for the chosen exam, and fills the duration, length and language lists. Choosing a
' language or a length lists paragraph files from a language/length folder and from a
' user-paragraph folder. Choosing a paragraph loads its first line, decrypts it, strips special
' characters and collapses whitespace. Starting the test trims the text to the word limit, writes
' every option and the text into My.Settings, opens typingForm and closes this form. The language,
' testLanguage and paragraphContent fields carry state between these handlers, so a language must
' be chosen before any paragraph is read.
Imports System.IO
Imports System.Security.Cryptography
Public Class typingOption

    Dim appName As String = My.Resources.application_name
    ''' <summary>
    ''' testLanguage keeps the item shown in testLanguageCB, while language becomes the relative
    ''' folder path built from it, for example Hindi/Medium Paragraph.
    ''' </summary>
    Dim language, testLanguage As String
    ''' <summary>
    ''' paragraphContent holds the cleaned text; startTest_Click_1 may cut it to the word limit
    ''' before saving it.
    ''' </summary>
    Public selectedParagraph, paragraphContent, user_name As String
    Public duration As String
    Dim machineId, paraName As String
    ''' <summary>
    ''' Untyped, so it can hold either keyboard class chosen in the Load handler.
    ''' </summary>
    Dim keyboardLayout
    Dim paragraphFormatter As ParagraphFormatting = New ParagraphFormatting


    Private Sub typingOption_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Set application name and link
        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.keyboardpractice.example"

        ' The keyboard class depends on the saved OS name; any value other than the one tested
        ' here takes the second class.
        If My.Settings.osName = "Windows 7" Then
            keyboardLayout = New RemingtonKeyboard
        Else : keyboardLayout = New RemingtonKeyboardWindows10
        End If

        'Increment the times application used
        My.Settings.count = My.Settings.count + 1
        applicationUsed.Text = "Application Used : " + CStr(My.Settings.count) + " times."
        machineId = My.Settings.systemId
        If My.Settings.isSoftwareActivated = True Then
            notActivatedMessage.Visible = False
        End If
        ' Adding and editing paragraphs are available only once the software is activated.
        inputPara.Enabled = My.Settings.isSoftwareActivated
        editPara.Enabled = My.Settings.isSoftwareActivated
        durationCB.Items.Add("1 Minute")
        durationCB.Items.Add("2 Minute")
        durationCB.Items.Add("5 Minute")
        durationCB.Items.Add("10 Minute")
        durationCB.Items.Add("15 Minute")
        durationCB.Items.Add("20 Minute")
        durationCB.Items.Add("30 Minute")
        ' Index 3 is 10 Minute; the exam presets below may change it.
        durationCB.SelectedIndex = 3

        paragraphTypeShortLong.Items.Add("Short (100-300 words).")
        paragraphTypeShortLong.Items.Add("Medium (300-450 words).")
        paragraphTypeShortLong.Items.Add("Long (450+ words).")
        ' This raises paragraphTypeShortLong_SelectedIndexChanged, but language is still Nothing,
        ' which compares equal to an empty string in VB, so no fetch happens yet.
        paragraphTypeShortLong.SelectedIndex = 1

        ' Saved preferences are loaded first and then overwritten by whichever exam preset
        ' matches; if none matches they stay as saved and testLanguageCB remains empty.
        highlighterCB.Checked = My.Settings.highlighter
        autoscrollCB.Checked = My.Settings.autoScroll
        backspaceCB.Checked = My.Settings.backspace
        wordLimitTB.Text = My.Settings.wordLimit
        username.Text = My.Settings.defaultUserName

        ' Setting testLanguageCB.SelectedIndex in each preset raises
        ' testLanguageCB_SelectedIndexChanged_1, which fetches and selects the first paragraph.
        ' The word limit goes both to the box and to settings; 0 means no limit in
        ' startTest_Click_1.
        If My.Settings.chooseYourExam = "MP High Court" Then
            testLanguageCB.Items.Add("English Court Matter")
            testLanguageCB.Items.Add("Hindi Court Matter")
            testLanguageCB.SelectedIndex = 1
            durationCB.SelectedIndex = 3
            highlighterCB.Checked = True
            autoscrollCB.Checked = True
            ' Changing Checked raises backspaceCB_CheckedChanged, which enables the backspace mode
            ' buttons and loads their saved state.
            backspaceCB.Checked = True
            wordLimitTB.Text = 350
            My.Settings.wordLimit = 350
        ElseIf My.Settings.chooseYourExam = "MP CPCT" Then
            testLanguageCB.Items.Add("English")
            testLanguageCB.Items.Add("Hindi")
            ' Index 4 is 15 Minute.
            durationCB.SelectedIndex = 4
            testLanguageCB.SelectedIndex = 1
            highlighterCB.Checked = True
            autoscrollCB.Checked = True
            backspaceCB.Checked = True
            wordLimitTB.Text = 450
            My.Settings.wordLimit = 450
        ElseIf My.Settings.chooseYourExam = "RRB NTPC" Then
            testLanguageCB.Items.Add("English")
            testLanguageCB.Items.Add("Hindi Krutidev")
            testLanguageCB.Items.Add("Hindi Remington Gail")
            durationCB.SelectedIndex = 3
            testLanguageCB.SelectedIndex = 0
            highlighterCB.Checked = False
            autoscrollCB.Checked = False
            backspaceCB.Checked = False
            wordLimitTB.Text = 300
            My.Settings.wordLimit = 300
        ElseIf My.Settings.chooseYourExam = "SSC" Then
            testLanguageCB.Items.Add("English")
            testLanguageCB.Items.Add("Hindi Krutidev")
            testLanguageCB.Items.Add("Hindi Remington Gail")
            durationCB.SelectedIndex = 3
            testLanguageCB.SelectedIndex = 0
            ' Set after the language, so paragraphTypeShortLong_SelectedIndexChanged fetches again
            ' from the Long folder and replaces the Medium list.
            paragraphTypeShortLong.SelectedIndex = 2
            highlighterCB.Checked = False
            autoscrollCB.Checked = False
            backspaceCB.Checked = False
            wordLimitTB.Text = 450
            My.Settings.wordLimit = 450
        ElseIf My.Settings.chooseYourExam = "Other Exams" Then
            testLanguageCB.Items.Add("English")
            testLanguageCB.Items.Add("Hindi")
            testLanguageCB.Items.Add("Hindi Krutidev")
            durationCB.SelectedIndex = 3
            testLanguageCB.SelectedIndex = 1
            highlighterCB.Checked = True
            autoscrollCB.Checked = True
            backspaceCB.Checked = True
            wordLimitTB.Text = 0
            My.Settings.wordLimit = 0
        End If
        Me.BackColor = Drawing.Color.WhiteSmoke
        Me.ForeColor = Drawing.Color.Black
        activateSoftware.ForeColor = Drawing.Color.Black
        startTest.ForeColor = Drawing.Color.Black
        settingsButton.ForeColor = Drawing.Color.Black
        inputPara.ForeColor = Drawing.Color.Black
        editPara.ForeColor = Drawing.Color.Black
        username.BackColor = Drawing.Color.WhiteSmoke
        username.ForeColor = Drawing.Color.Black
    End Sub
    ''' <summary>
    ''' Every language change rebuilds the paragraph list.
    ''' </summary>
    Private Sub testLanguageCB_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles testLanguageCB.SelectedIndexChanged
        fetchParagraphs()
    End Sub

    ''' <summary>
    ''' Loads the chosen paragraph into paragraphContent. When activated, it first tries the
    ''' language folder, reads line one and decrypts it, keeping the raw line if decryption throws.
    ''' If opening that file throws, the same name is tried under User Input Paragraph, where user
    ''' items already carry their language subfolder (see fetchParagraphs), and that text is used as
    ''' stored.
    ''' </summary>
    Private Sub selectParagraphCB_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles selectParagraphCB.SelectedIndexChanged
        selectedParagraph = selectParagraphCB.SelectedItem
        If My.Settings.isSoftwareActivated = True Then
            Dim sr As StreamReader
            Try
                sr = New StreamReader(language + "/" + selectedParagraph + ".txt")
                paragraphContent = sr.ReadLine()

                sr.Close()
                Try
                    paragraphContent = passwordDecrypt(language + "/" + selectedParagraph + ".txt", paragraphContent, "PARAGRAPH_PASSWORD_PLACEHOLDER")
                Catch ex As Exception
                End Try
            Catch ex As Exception
                Try
                    sr = New StreamReader("User Input Paragraph" + "/" + selectedParagraph + ".txt")
                    paragraphContent = sr.ReadLine()
                    sr.Close()
                Catch ex1 As Exception
                    MessageBox.Show("File doesn't exist.")
                End Try
            End Try
        Else
            ' Unactivated copies ignore the selected name and use one built-in paragraph per
            ' language; Hindi and Hindi Remington Gail share the same resource.
            If testLanguage = "English" Then
                paragraphContent = My.Resources.englishDefaultParagraph
            ElseIf testLanguage = "English Court Matter" Then
                paragraphContent = My.Resources.englishCourtDefaultParagraph
            ElseIf testLanguage = "Hindi" Then
                paragraphContent = My.Resources.remingtonDefaultParagraph
            ElseIf testLanguage = "Hindi Court Matter" Then
                paragraphContent = My.Resources.hindiCourtDefaultParagraph
            ElseIf testLanguage = "Hindi Krutidev" Then
                paragraphContent = My.Resources.krutidevDefaultParagraph
            ElseIf testLanguage = "Hindi Remington Gail" Then
                paragraphContent = My.Resources.remingtonDefaultParagraph
            End If

        End If
        paragraphContent = paragraphFormatter.removeSpecialCharacters(paragraphContent)

        Dim str As String

        str = paragraphContent
        ' Line breaks become single spaces, then runs of spaces are shrunk from the longest
        ' pattern down. Example: a run of 12 spaces becomes 3 at Space(10) and then 1 at Space(3);
        ' a run of 25 becomes 7 at Space(10) and then 1 at Space(7).
        str = System.Text.RegularExpressions.Regex.Replace(str, "[\r\n]+", " ")
        str = Replace(str, Space(10), Space(1))
        str = Replace(str, Space(9), Space(1))
        str = Replace(str, Space(8), Space(1))
        str = Replace(str, Space(7), Space(1))
        str = Replace(str, Space(6), Space(1))
        str = Replace(str, Space(5), Space(1))
        str = Replace(str, Space(4), Space(1))
        str = Replace(str, Space(3), Space(1))
        str = Replace(str, Space(2), Space(1))
        paragraphContent = str
    End Sub

    ''' <summary>
    ''' Copies every option and the final text into My.Settings before typingForm opens. Any
    ''' exception is shown in full, and because Me.Close sits inside the Try, this form then stays
    ''' open.
    ''' </summary>
    Private Sub startTest_Click_1(sender As Object, e As EventArgs) Handles startTest.Click
        Try
            user_name = username.Text
            duration = CStr(durationCB.SelectedItem)
            My.Settings.ParaType = testLanguage
            My.Settings.duration = duration
            My.Settings.userName = user_name
            My.Settings.highlighter = highlighterCB.Checked
            My.Settings.autoScroll = autoscrollCB.Checked
            My.Settings.backspace = backspaceCB.Checked
            My.Settings.backspaceTypeSpecial = backspaceTypeSpecial.Checked
            My.Settings.backspaceTypeCurrentBackspaceNotCount = backspaceTypeCurrentBkSpcNotCount.Checked
            ' A blank word limit is stored as 0, which turns trimming off below.
            If wordLimitTB.Text.Trim <> "" Then
                My.Settings.wordLimit = wordLimitTB.Text
            Else : My.Settings.wordLimit = 0
            End If
            ' Trims only when the text has more words than the limit. Splitting on spaces gives
            ' spaces+1 words, so the limit is at most the number of spaces and the Nth space
            ' exists. Example: limit 3 on a bb c dd e gives 5 words; the third space is at index
            ' 6, and Substring(0, 6) leaves a bb c.
            If My.Settings.wordLimit <> 0 And My.Settings.wordLimit < paragraphContent.Split(" "c).Length Then
                Dim k As Integer
                k = getNthIndexStringFunc(paragraphContent, " ", My.Settings.wordLimit)
                paragraphContent = paragraphContent.Substring(0, k)
            End If



            My.Settings.paragraphContent = paragraphContent
            ' Unactivated runs record a fixed paragraph name instead of the selected one.
            If My.Settings.isSoftwareActivated <> True Then
                MessageBox.Show("Software not activated. only one paragraph will open.")
                My.Settings.paraName = "Para-01"
            Else : My.Settings.paraName = selectedParagraph
            End If
            ' RRB NTPC and SSC open the same typing form as the other exams.
            If My.Settings.chooseYourExam = "RRB NTPC" Or My.Settings.chooseYourExam = "SSC" Then
                UtilityMethods.openForm(typingForm)
            Else
                UtilityMethods.openForm(typingForm)
            End If
            Me.Close()
        Catch exe As Exception
            MessageBox.Show(exe.ToString)
        End Try

    End Sub

    Private Sub activateSoftware_Click(sender As Object, e As EventArgs) Handles activateSoftware.Click
        If My.Settings.isSoftwareActivated = True Then
            ' validTill is stored encrypted and is decrypted here only for display.
            MessageBox.Show("Already Activated. Valid Till : " & EncryptionDecrytion.decryptValidTill(My.Settings.validTill))
        Else : UtilityMethods.openForm(activationForm)
        End If
    End Sub

    Private Sub inputPara_Click(sender As Object, e As EventArgs) Handles inputPara.Click
        UtilityMethods.openForm(inputParagraph)
    End Sub

    Private Sub editPara_Click(sender As Object, e As EventArgs) Handles editPara.Click
        UtilityMethods.openForm(editParagraph)
    End Sub
    Private Function findParaNameInString(val As String) As String
        Dim i As Integer = 0

        While val(i) <> "("
            i = i + 1
        End While


        Return val.Substring(0, i - 1)
    End Function

    Private Sub settingsButton_Click(sender As Object, e As EventArgs) Handles settingsButton.Click
        UtilityMethods.openForm(setting)
    End Sub

    Private Sub payNowButton_Click(sender As Object, e As EventArgs) Handles payNowButton.Click
        UtilityMethods.openForm(activateSoftwareForm)
    End Sub

    Private Sub helpButton_Click(sender As Object, e As EventArgs) Handles helpButton.Click
        UtilityMethods.openForm(helpForm)
    End Sub
    ''' <summary>
    ''' Looks for the Hindi font by exact family name and, if it is absent, offers to open the
    ''' bundled .ttf file. It returns True in every case, so a caller cannot tell from the result
    ''' whether the font is present.
    ''' </summary>
    Function checkKrutidevFontInstalled() As Boolean
        Dim fnt As New Drawing.Text.InstalledFontCollection()
        Dim fontName As String = "Kruti Dev 010"

        Dim i As Integer = 0
        Dim fontFound As Boolean = False
        For Each f As FontFamily In fnt.Families
            If f.Name = fontName Then
                fontFound = True
                Return True
            End If
            i = i + 1
        Next
        If fontFound = False Then
            Dim isInstall As DialogResult = MessageBox.Show("Krutidev 010 Font is not installed in your system. Click Yes to install it.", "Krutidev 010 Install", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If isInstall = Windows.Forms.DialogResult.Yes Then
                ' Process.Start on a file name opens it with the program the shell associates with
                ' .ttf files; the path is relative to the working directory.
                Process.Start("KrutiDev.ttf") 'Open file and click on install button.
            Else : MessageBox.Show("Krutidev Font will not be visible as you didn't installed Krutidev 010 font in your system. Click Yes to install Krutidev 010 in your system.")
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Decodes Base64 text and decrypts it with AES, deriving the key and IV from the given
    ''' password and a fixed salt through PBKDF2 (Rfc2898DeriveBytes).
    ''' </summary>
    Public Shared Function passwordDecrypt(fileName As String, cryptTxt As String, key As String) As String
        ' Spaces are turned back into plus signs, since Base64 whose plus signs became spaces
        ' would otherwise fail to decode.
        cryptTxt = cryptTxt.Replace(" ", "+")

        Dim bytesToBeDecrypted As Byte() = Convert.FromBase64String(cryptTxt)

        Using aesAlg As Aes = Aes.Create
            Dim deriveBytes As New Rfc2898DeriveBytes(key, System.Text.Encoding.UTF8.GetBytes("SALT_PLACEHOLDER"))
            ' Key and IV come from one derived byte stream: the first 32 bytes form a 256-bit key
            ' and the next 16 the IV, so swapping these two calls changes both values.
            aesAlg.Key = deriveBytes.GetBytes(32)
            aesAlg.IV = deriveBytes.GetBytes(16)

            Using ms As New MemoryStream()
                Using CS As New CryptoStream(ms, aesAlg.CreateDecryptor(), CryptoStreamMode.Write)
                    CS.Write(bytesToBeDecrypted, 0, bytesToBeDecrypted.Length)
                    ' Closing the CryptoStream flushes the final block and removes padding before
                    ' ms is read; with a wrong key or corrupt data this step can throw, which the
                    ' caller catches.
                    CS.Close()
                End Using
                ' The plaintext bytes are read as UTF-16 (Encoding.Unicode).
                cryptTxt = System.Text.Encoding.Unicode.GetString(ms.ToArray)
            End Using
        End Using
        Return cryptTxt
    End Function

    ''' <summary>
    ''' Returns the index of the nth occurrence of key, each search starting just past the previous
    ''' hit, or -1 as soon as one is missing. Example: n=2 and a space key on a bc d gives 1, then
    ''' 4. An n below 1 returns -1.
    ''' </summary>
    Public Function getNthIndexStringFunc(realString As String, key As String, n As Integer) As Integer
        Dim index As Integer = -1
        For i As Integer = 1 To n
            index = realString.IndexOf(key, index + 1)
            If index = -1 Then
                Return index
            End If
        Next
        Return index
    End Function


    ''' <summary>
    ''' Backspace is allowed at any length. Other keys pass only if they are digits and the box
    ''' holds fewer than 3 characters, so typing caps the limit at 999. Pasted text is not filtered
    ''' by this handler.
    ''' </summary>
    Private Sub wordLimitTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles wordLimitTB.KeyPress
        If e.KeyChar = Convert.ToChar(8) Then
            Return
        End If
        If wordLimitTB.Text.Length < 3 And (e.KeyChar = Convert.ToChar(8) Or e.KeyChar = "0" Or e.KeyChar = "1" Or e.KeyChar = "2" Or e.KeyChar = "3" Or e.KeyChar = "4" Or e.KeyChar = "5" Or e.KeyChar = "6" Or e.KeyChar = "7" Or e.KeyChar = "8" Or e.KeyChar = "9") Then
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' With backspace off, the three mode buttons are disabled but keep their checked state.
    ''' Turning it on restores them from saved settings, not from what was last clicked.
    ''' </summary>
    Private Sub backspaceCB_CheckedChanged(sender As Object, e As EventArgs) Handles backspaceCB.CheckedChanged
        If backspaceCB.Checked = False Then
            backspaceTypeNormal.Enabled = False
            backspaceTypeSpecial.Enabled = False
            backspaceTypeCurrentBkSpcNotCount.Enabled = False
        Else
            backspaceTypeNormal.Enabled = True
            backspaceTypeSpecial.Enabled = True
            backspaceTypeCurrentBkSpcNotCount.Enabled = True
            backspaceTypeNormal.Checked = Not My.Settings.backspaceTypeSpecial
            backspaceTypeSpecial.Checked = My.Settings.backspaceTypeSpecial
            backspaceTypeCurrentBkSpcNotCount.Checked = My.Settings.backspaceTypeCurrentBackspaceNotCount
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds selectParagraphCB from .txt files in the language/length folder, then from user
    ''' paragraphs for the matching language, each group sorted by path. Clear resets the selection
    ''' to -1, so selecting index 0 at the end loads the first paragraph through
    ''' selectParagraphCB_SelectedIndexChanged_1.
    ''' </summary>
    Private Sub fetchParagraphs()
        language = testLanguageCB.SelectedItem
        testLanguage = language
        ' Hindi Remington Gail reads from the Hindi folder, while testLanguage keeps the original
        ' name for the resource and user-folder choices.
        If language = "Hindi Remington Gail" Then
            language = "Hindi"
        End If
        language = language + "/" + paraTypeShortMediumLong()
        ' i skips the folder path and its separator, and the names drop the trailing .txt.
        ' Example: language English/Short Paragraph (23 chars) gives i=24, and English/Short
        ' Paragraph\Para-01.txt (35 chars) yields Substring(24, 7) = Para-01.
        Dim i As Integer = language.Length + 1
        Dim filePaths() As String

        Try
            filePaths = Directory.GetFiles(language)
        Catch ex As Exception
            ' A missing folder yields an empty list rather than an error.
            ReDim filePaths(-1)
        End Try
        Array.Sort(filePaths)
        Dim k As Integer = 0
        selectParagraphCB.Items.Clear()
        While k < filePaths.Length
            If Not filePaths(k).EndsWith(".txt") Then
                k = k + 1
                Continue While
            End If
            paraName = filePaths(k).Substring(i, filePaths(k).Length - i - 4)
            selectParagraphCB.Items.Add(paraName)
            k = k + 1
        End While
        Dim x As String = "User Input Paragraph"
        ' j skips only User Input Paragraph and one separator, so each user item keeps its
        ' subfolder, for example Hindi\MyPara; the fallback in
        ' selectParagraphCB_SelectedIndexChanged_1 needs that to rebuild the full path.
        Dim j As Integer = x.Length + 1
        ReDim filePaths(-1)
        Try
            ' The Court Matter languages share the plain Hindi or English user folder; any other
            ' language, including Hindi Remington Gail, uses the Hindi Krutidev folder.
            If testLanguage = "Hindi" Or testLanguage = "Hindi Court Matter" Then
                If My.Computer.FileSystem.DirectoryExists(x + "/Hindi") Then
                    filePaths = Directory.GetFiles(x + "/Hindi")
                End If
            ElseIf testLanguage = "English" Or testLanguage = "English Court Matter" Then
                If My.Computer.FileSystem.DirectoryExists(x + "/English") Then
                    filePaths = Directory.GetFiles(x + "/English")
                End If
            Else
                If My.Computer.FileSystem.DirectoryExists(x + "/Hindi Krutidev") Then
                    filePaths = Directory.GetFiles(x + "/Hindi Krutidev")
                End If
            End If
        Catch ex As Exception
        End Try
        Array.Sort(filePaths)
        Dim slk As Integer = 0
        While slk < filePaths.Length
            If Not filePaths(slk).EndsWith(".txt") Then
                slk = slk + 1
                Continue While
            End If
            paraName = filePaths(slk).Substring(j, filePaths(slk).Length - j - 4)
            selectParagraphCB.Items.Add(paraName)
            slk = slk + 1
        End While
        If selectParagraphCB.Items.Count > 0 Then
            selectParagraphCB.SelectedIndex = 0
        End If
    End Sub

    Private Sub paragraphTypeShortLong_SelectedIndexChanged(sender As Object, e As EventArgs) Handles paragraphTypeShortLong.SelectedIndexChanged
        ' Skips fetching until a language has been chosen at least once.
        If language <> "" Then
            fetchParagraphs()
        End If
    End Sub
    ''' <summary>
    ''' Maps the length choice to its folder name; with nothing selected it returns an empty string,
    ''' giving a path that ends in a slash.
    ''' </summary>
    Private Function paraTypeShortMediumLong() As String
        If paragraphTypeShortLong.SelectedIndex = 0 Then
            Return "Short Paragraph"
        ElseIf paragraphTypeShortLong.SelectedIndex = 1 Then
            Return "Medium Paragraph"
        ElseIf paragraphTypeShortLong.SelectedIndex = 2 Then
            Return "Long Paragraph"
        Else : Return ""
        End If
    End Function
End Class
