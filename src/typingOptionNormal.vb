' Start-up form for a typing test: the user picks a language, a paragraph length, a paragraph and
' a duration, and the form stores these in My.Settings and opens typingForm. Choosing a language
' or a length calls showAllParagraphs, which lists .txt files from the matching folder and from
' the user-input folder. Selecting the first entry then fires the paragraph handler, which reads
' the file's first line, tries passwordDecrypt on it, and collapses its whitespace into
' paragraphContent. The fields language, testLanguage and paragraphContent are shared by these
' handlers, so the list has to be built before a paragraph is read. A BackgroundWorker path builds
' the same list with a preview of each paragraph's opening words.
Imports System.Text.RegularExpressions
Imports System.IO
Imports System.Text
Imports Microsoft.Win32
Imports System.Security.Cryptography
Public Class typingOptionNormal
    Dim appName As String = My.Resources.application_name

    ''' <summary>
    ''' After showAllParagraphs runs, this holds a relative folder path such as "English/Medium
    ''' Paragraph" rather than a bare language name; the paragraph handler puts it in front of the
    ''' file name.
    ''' </summary>
    Public language As String
    ''' <summary>
    ''' Display name of the chosen language, kept apart from language because language is
    ''' overwritten with a path; it picks the built-in paragraph and the user-input folder.
    ''' </summary>
    Private testLanguage As String
    Public selectedParagraph As String
    Public paragraphContent As String
    Public user_name As String
    Public duration As String
    Dim machineId As String
    Dim paraName As String
    ''' <summary>
    ''' Declared without a type, so calls on it are late bound; Load assigns one of two keyboard
    ''' classes depending on the saved OS name.
    ''' </summary>
    Dim remingtonKeyboardObject
    Dim paragraphFormatting As New ParagraphFormatting()

    'BackgrounWorker object for loading paragraph
    Private WithEvents backgroundWorker As New System.ComponentModel.BackgroundWorker
    Private Sub typingOptionNormal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.practice-site.example"
        If My.Settings.osName = "Windows 7" Then
            remingtonKeyboardObject = New RemingtonKeyboard
        Else
            remingtonKeyboardObject = New RemingtonKeyboardWindows10()
        End If
        ' Usage counter that goes up by one on every load of this form and is shown on it.
        My.Settings.count = My.Settings.count + 1
        applicationUsed.Text = "Application Used : " & My.Settings.count & " times."
        machineId = My.Settings.systemId
        If My.Settings.isSoftwareActivated Then
            notActivatedMessage.Visible = False
        End If
        ' Entering or editing paragraphs is available only once the software is activated.
        inputPara.Enabled = My.Settings.isSoftwareActivated
        editPara.Enabled = My.Settings.isSoftwareActivated

        durationCB.Items.Add("1 Minute")
        durationCB.Items.Add("2 Minute")
        durationCB.Items.Add("5 Minute")
        durationCB.Items.Add("10 Minute")
        durationCB.Items.Add("15 Minute")
        durationCB.Items.Add("20 Minute")
        durationCB.Items.Add("30 Minute")
        ' Index 3 is "10 Minute", the default duration.
        durationCB.SelectedIndex = 3

        username.Text = My.Settings.defaultUserName


        testLanguageCB.Items.Add("English")
        testLanguageCB.Items.Add("Hindi")
        testLanguageCB.Items.Add("Hindi Krutidev")
        paragraphTypeShortLong.Items.Add("Short (100-300 words).")
        paragraphTypeShortLong.Items.Add("Medium (300-450 words).")
        paragraphTypeShortLong.Items.Add("Long (450+ words).")
        ' This is set before any language is selected, so its change handler sees an empty
        ' language and does not list paragraphs yet.
        paragraphTypeShortLong.SelectedIndex = 1

        ' Setting testLanguageCB.SelectedIndex fires its change handler, which builds the
        ' paragraph list using the length chosen just above.
        If My.Settings.chooseYourExam = "MP CPCT" Then
            testLanguageCB.SelectedIndex = 0
        ElseIf My.Settings.chooseYourExam = "English Test Practice" Then
            testLanguageCB.SelectedIndex = 0
        ElseIf My.Settings.chooseYourExam = "Hindi Test Practice" Then
            testLanguageCB.SelectedIndex = 1
        ElseIf My.Settings.chooseYourExam = "Krutidev Test Practice" Then
            testLanguageCB.SelectedIndex = 2
        Else
            testLanguageCB.SelectedIndex = 0
        End If

        Me.BackColor = Color.WhiteSmoke
        Me.ForeColor = Drawing.Color.Black
        activateSoftware.ForeColor = Color.Black
        startTest.ForeColor = Color.Black
        settingsButton.ForeColor = Color.Black
        inputPara.ForeColor = Color.Black
        editPara.ForeColor = Color.Black

        username.BackColor = Color.WhiteSmoke
        username.ForeColor = Color.Black

    End Sub

    Private Sub testLanguageCB_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles testLanguageCB.SelectedIndexChanged

        showAllParagraphs()


    End Sub

    ''' <summary>
    ''' Loads the selected paragraph's text into paragraphContent as one line of single-spaced
    ''' words, ready for startTest to copy into My.Settings.
    ''' </summary>
    Private Sub selectParagraphCB_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles selectParagraphCB.SelectedIndexChanged


        selectedParagraph = selectParagraphCB.SelectedItem


        If My.Settings.isSoftwareActivated Then
            Dim reader As StreamReader = Nothing
            Try
                ' Only the first line of the file is read, so each paragraph file is expected to
                ' hold its whole text on one line.
                reader = New StreamReader(language & "/" & selectedParagraph & ".txt")

                paragraphContent = reader.ReadLine()

                Try
                    ' If decryption throws (for example, the line is not valid Base64), the
                    ' exception is swallowed and the raw line is kept, so plain-text paragraph
                    ' files also load.
                    paragraphContent = passwordDecrypt(language & "/" & selectedParagraph & ".txt", paragraphContent, "key")

                Catch ex As Exception

                End Try
            Catch ex As Exception

                'file not found. finding text from user input file
                If My.Computer.FileSystem.FileExists("User Input Paragraph" & "/" & selectedParagraph & ".txt") Then
                    ' Fallback when the file under the language folder cannot be opened; if this
                    ' file is missing as well, paragraphContent keeps its previous value.
                    reader = New StreamReader("User Input Paragraph" & "/" & selectedParagraph & ".txt")

                    paragraphContent = reader.ReadLine()
                Else
                    MessageBox.Show("File not exist ")
                End If
            End Try


            If reader IsNot Nothing Then
                reader.Close()
            End If
        Else
            ' Without activation the file is ignored and a built-in resource paragraph is used,
            ' chosen by the display language name; a name not listed here leaves paragraphContent
            ' unchanged.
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

        paragraphContent = paragraphFormatting.removeSpecialCharacters(paragraphContent)


        Dim str As String = ""
        str = (paragraphContent)
        ' Line breaks become spaces, then runs of 10 down to 2 spaces are each replaced by one.
        ' Longest runs go first so long gaps shrink in stages; for example, 23 spaces become 1+1+3
        ' after the Space(10) pass, that is 5 spaces, and the Space(5) pass then reduces them to
        ' 1.
        str = Regex.Replace(str, "[\r\n]+", " ")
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
    ''' Copies the chosen options into My.Settings, which is how typingForm receives them, then
    ''' opens that form and closes this one.
    ''' </summary>
    Private Sub startTest_Click_1(sender As Object, e As EventArgs) Handles startTest.Click
        Try
            user_name = username.Text
            duration = durationCB.SelectedItem

            ' ParaType receives the display name (testLanguage), not the folder path held in
            ' language.
            My.Settings.ParaType = testLanguage
            My.Settings.duration = duration
            My.Settings.userName = user_name
            My.Settings.wordLimit = 0
            My.Settings.highlighter = True
            My.Settings.backspace = True
            My.Settings.autoScroll = True
            My.Settings.backspaceTypeSpecial = False
            My.Settings.backspaceTypeCurrentBackspaceNotCount = False

            ' Words are counted by splitting on single spaces, which matches the whitespace
            ' collapsing done when the paragraph was loaded.
            If My.Settings.wordLimit <> 0 And My.Settings.wordLimit < paragraphContent.Split(" ").Length Then ' removing not necessary words from paragraph
                ' Cuts the text just before the space that follows the limit-th word; for "a b c"
                ' with a limit of 2, the second space is at index 3, and Substring(0, 3) keeps "a
                ' b".
                Dim endIndex As Integer = getNthIndexStringFunc(paragraphContent, " ", My.Settings.wordLimit)
                paragraphContent = paragraphContent.Substring(0, endIndex)

            End If


            My.Settings.paragraphContent = paragraphContent
            If Not My.Settings.isSoftwareActivated Then
                MessageBox.Show("Software not activated. only one paragraph will open.")
                ' Without activation the recorded paragraph name is fixed, matching the single
                ' built-in paragraph loaded in the selection handler.
                My.Settings.paraName = "Para-01"
            Else
                My.Settings.paraName = selectedParagraph
            End If

            ' Every exam, RRB NTPC included, runs the test in typingForm.
            If My.Settings.chooseYourExam = "RRB NTPC" Then
                UtilityMethods.openForm(typingForm)
            Else
                UtilityMethods.openForm(typingForm)
            End If

            ' The form closes only after typingForm has been opened, and any exception along the
            ' way is shown in full instead of closing it.
            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.ToString())

        End Try
    End Sub

    Private Sub activateSoftware_Click(sender As Object, e As EventArgs) Handles activateSoftware.Click
        If My.Settings.isSoftwareActivated Then
            ' The stored expiry is kept encrypted in settings and decrypted only for display.
            MessageBox.Show("Already Activated. Valid Till : " & EncryptionDecrytion.decryptValidTill(My.Settings.validTill))
        Else
            UtilityMethods.openForm(activationForm)
        End If
    End Sub

    Private Sub inputPara_Click(sender As Object, e As EventArgs) Handles inputPara.Click
        UtilityMethods.openForm(inputParagraph)

    End Sub

    Private Sub editPara_Click(sender As Object, e As EventArgs) Handles editPara.Click
        UtilityMethods.openForm(editParagraph)

    End Sub

    ''' <summary>
    ''' Returns the text before " (" in a list entry such as "Para-01 (first words)": for that value
    ''' i stops at 8, and Substring(0, 7) gives "Para-01". If there is no "(", the loop indexes past
    ''' the end and throws.
    ''' </summary>
    Private Function findParaNameInString(val As String) As String
        Dim i As Integer = 0
        While val(i) <> "("
            i += 1
        End While
        Return val.Substring(0, i - 1)
    End Function

    Private Function haveMultipleParenthesis(val As String) As Boolean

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
    ''' Looks for the font family by exact name among installed fonts; if it is absent, it offers to
    ''' open the bundled KrutiDev.ttf through the shell. The function returns True in both cases.
    ''' </summary>
    Function checkKrutidevFontInstalled() As Boolean
        Dim FC As New Drawing.Text.InstalledFontCollection
        Dim fontToFind As String = "Kruti Dev 010"
        Dim fc_iterator As Integer = 0
        Dim font_status As Boolean = False

        For Each fontfaminstalled As Drawing.FontFamily In FC.Families
            If fontfaminstalled.Name = fontToFind Then
                font_status = True
                Return True
            End If
            fc_iterator += 1
        Next

        If Not font_status Then
            Dim result As DialogResult = MessageBox.Show("Krutidev 010 Font is not installed in your system. Click Yes to install it.", "Krutidev 010 Install", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If result = DialogResult.Yes Then
                System.Diagnostics.Process.Start("KrutiDev.ttf")
            Else
                MessageBox.Show("Krutidev Font will not be visible as you didn't installed Krutidev 010 font in your system. Click Yes to install Krutidev 010 in your system.")
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Simple method to decrypt a text file encrypted with AES.
    ''' </summary>
    ''' <param name="fileName">The path to the encrypted file.</param>
    ''' <param name="cryptTxt">The encrypted text to be decrypted.</param>
    ''' <param name="key">The key to decrypt the file.</param>
    ''' <returns>Returns the decrypted text.</returns>
    Public Shared Function passwordDecrypt(ByVal fileName As String, ByVal cryptTxt As String, ByVal key As String) As [String]


        ' Base64 '+' characters can turn into spaces when text passes through some channels, so
        ' spaces are turned back before decoding.
        cryptTxt = cryptTxt.Replace(" ", "+")
        Dim cryptBytes As Byte() = Convert.FromBase64String(cryptTxt)


        Using aesAlg As Aes = Aes.Create()
            ' Key and IV are taken from one derived byte stream: the first 32 bytes become the
            ' AES-256 key and the next 16 bytes the IV, so the encryptor must have derived them in
            ' the same order with the same password and salt.
            Dim pdb As New Rfc2898DeriveBytes(key, New Byte() {&H0, &H0, &H0, &H0, &H0, _
                &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0})
            aesAlg.Key = pdb.GetBytes(32)
            aesAlg.IV = pdb.GetBytes(16)

            Using ms As New MemoryStream()
                Using cs As New CryptoStream(ms, aesAlg.CreateDecryptor(), CryptoStreamMode.Write)
                    cs.Write(cryptBytes, 0, cryptBytes.Length)
                    cs.Close()
                End Using
                ' Decrypted bytes are read as UTF-16 (Encoding.Unicode), so the plain text must
                ' have been encoded that way before encryption.
                cryptTxt = Encoding.Unicode.GetString(ms.ToArray())

            End Using
        End Using

        Return cryptTxt
    End Function

    ''' <summary>
    ''' Returns the index of the n-th occurrence of key, or -1 if there are fewer than n; each
    ''' search starts one past the previous hit. With n = 0 the loop does not run and -1 is
    ''' returned.
    ''' </summary>
    Public Function getNthIndexStringFunc(realString As String, key As String, n As Integer) As Integer
        Dim temp As Integer = -1
        For i As Integer = 1 To n
            temp = realString.IndexOf(key, temp + 1)

            If temp = -1 Then
                Return temp
            End If
        Next
        Return temp
    End Function

    Private Sub paragraphTypeShortLong_SelectedIndexChanged(sender As Object, e As EventArgs) Handles paragraphTypeShortLong.SelectedIndexChanged

        ' Skips listing until a language has been chosen; in VB a Nothing string compares equal to
        ' "", so this also holds during Load.
        If language <> "" Then
            showAllParagraphs()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds selectParagraphCB from the built-in folder for the chosen language and length, then
    ''' from the user-input folder, each sorted by path, and selects the first entry so that its
    ''' text is loaded straight away.
    ''' </summary>
    Private Sub showAllParagraphs()

        language = testLanguageCB.SelectedItem
        testLanguage = language
        If language = "Hindi Remington Gail" Then
            language = "Hindi"
        End If

        ' "Hindi Remington Gail" shares the Hindi folder; the length name completes the path,
        ' giving for example "Hindi/Long Paragraph".
        language = language & "/" & paraTypeShortMediumLong()

        ' ind skips the folder path and its one-character separator. For "English/Short Paragraph"
        ' (23 characters) ind is 24, and "English/Short Paragraph\Para-01.txt" gives Substring(24,
        ' 35 - 24 - 4), that is "Para-01", with the 4 characters of ".txt" dropped.
        Dim ind As Integer = (language.Length + 1)
        Dim result() As String
        Dim wordCheck As Integer
        Try
            result = System.IO.Directory.GetFiles(language)
        Catch ex As Exception
            ' A missing or unreadable folder yields an empty list instead of an error.
            ReDim result(-1)
        End Try
        Array.Sort(result)


        wordCheck = 0
        selectParagraphCB.Items.Clear()
        While wordCheck < result.Length
            If Not result(wordCheck).EndsWith(".txt") Then
                wordCheck += 1
            Else
                paraName = result(wordCheck).Substring(ind, result(wordCheck).Length - ind - 4)
                selectParagraphCB.Items.Add(paraName)
                wordCheck += 1
            End If
        End While

        Dim dirName As String = "User Input Paragraph"
        Dim ind2 As Integer = (dirName.Length + 1)
        Dim result2() As String
        Dim wordCheck2 As Integer
        ReDim result2(-1)
        ' The user-input subfolder follows the display name; any language other than the Hindi and
        ' English names listed here reads from "Hindi Krutidev".
        If testLanguage = "Hindi" Or testLanguage = "Hindi Court Matter" Then
            If My.Computer.FileSystem.DirectoryExists(dirName & "/" & "Hindi") Then
                result2 = System.IO.Directory.GetFiles(dirName & "/" & "Hindi")
            End If
        ElseIf testLanguage = "English" Or testLanguage = "English Court Matter" Then
            If My.Computer.FileSystem.DirectoryExists(dirName & "/" & "English") Then
                result2 = System.IO.Directory.GetFiles(dirName & "/" & "English")
            End If
        Else
            If My.Computer.FileSystem.DirectoryExists(dirName & "/" & "Hindi Krutidev") Then
                result2 = System.IO.Directory.GetFiles(dirName & "/" & "Hindi Krutidev")
            End If
        End If
        Array.Sort(result2)

        wordCheck2 = 0
        While wordCheck2 < result2.Length
            If Not result2(wordCheck2).EndsWith(".txt") Then
                wordCheck2 += 1
            Else
                paraName = result2(wordCheck2).Substring(ind2, result2(wordCheck2).Length - ind2 - 4)
                selectParagraphCB.Items.Add(paraName)
                wordCheck2 += 1
            End If
        End While

        ' With no entries, nothing is selected and paragraphContent keeps whatever it held before.
        If selectParagraphCB.Items.Count > 0 Then
            selectParagraphCB.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Maps the length combo's index to its folder name; with no selection the empty string yields
    ''' a path ending in "/".
    ''' </summary>
    Private Function paraTypeShortMediumLong() As String
        If paragraphTypeShortLong.SelectedIndex = 0 Then
            Return "Short Paragraph"
        ElseIf paragraphTypeShortLong.SelectedIndex = 1 Then
            Return "Medium Paragraph"
        ElseIf paragraphTypeShortLong.SelectedIndex = 2 Then
            Return "Long Paragraph"
        Else
            Return ""
        End If
    End Function

    '-------------------------------------------------------------------
    ' Loading of paragraph with word to show purpose BackgrounWorker
    '-------------------------------------------------------------------
    Private Sub loadAllParagraphs()
        ' RunWorkerAsync throws if the worker is already running, so a call made while a load is
        ' in progress is ignored.
        If Not backgroundWorker.IsBusy Then
            backgroundWorker.RunWorkerAsync()

        End If
    End Sub

    Private Sub backgroundWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) _
    Handles backgroundWorker.DoWork
        Dim worker As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)
        loadAllParagraphsInBackground()
    End Sub

    Private Sub backgroundWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) _
    Handles backgroundWorker.RunWorkerCompleted
        If (e.Error IsNot Nothing) Then
        ElseIf e.Cancelled Then

        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so every change to controls is posted to the UI thread through
    ''' BeginInvoke; list entries take the form "name (first words)".
    ''' </summary>
    Private Sub loadAllParagraphsInBackground()

        Me.BeginInvoke(Sub()
                           language = testLanguageCB.SelectedItem
                       End Sub)

        testLanguage = language
        If language = "Hindi Remington Gail" Then
            language = "Hindi"
        End If

        Me.BeginInvoke(Sub()
                           language = language & "/" & paraTypeShortMediumLong()
                       End Sub)


        Dim ind As Integer = (language.Length + 1)
        Dim result() As String
        Dim wordCheck As Integer
        result = System.IO.Directory.GetFiles(language)
        Array.Sort(result)

        wordCheck = 0

        Me.BeginInvoke(Sub()
                           selectParagraphCB.Items.Clear()
                       End Sub)


        While wordCheck < result.Length


            If Not result(wordCheck).EndsWith(".txt") Then
                wordCheck += 1
            Else
                paraName = result(wordCheck).Substring(ind, result(wordCheck).Length - ind - 4)
                ' The preview is read on the worker thread and captured per iteration, so each
                ' posted Add uses the words of its own file.
                Dim wordK As String = findSomeWordOfPara(result(wordCheck))
                Me.BeginInvoke(Sub()
                                   selectParagraphCB.Items.Add(paraName & " (" & wordK & ")")
                               End Sub)

                wordCheck += 1
            End If
        End While
    End Sub

    'This function is used to find  selecting paragraph type word in selecting paragraph combo box
    Private Function findSomeWordOfPara(ByVal fileName As String) As String
        ' Returns up to the first 26 words of a paragraph file for preview, or "" if the file does
        ' not exist; any read error shows a message and returns what was gathered so far.
        Dim fileString As String = ""
        Dim fileStringAllWord As String = ""

        Try
            If My.Computer.FileSystem.FileExists(fileName) Then
                Dim reader As StreamReader
                reader = New StreamReader(fileName)
                fileStringAllWord = reader.ReadLine()


                reader.Close()

                Try
                    ' As in the selection handler, a failed decryption leaves the raw line in use.
                    fileStringAllWord = passwordDecrypt("", fileStringAllWord, "key")
                Catch ex As Exception

                End Try

                ' now find only the first words from paragraph

                Dim strParaTemp() As String = fileStringAllWord.Split(" ")


                ' With more than 25 words, indices 0 through 25 are joined, that is 26 words each
                ' followed by a space; a 30-word paragraph gives 26 words, and a 20-word one is
                ' returned whole.
                If strParaTemp.Length > 25 Then
                    For i As Integer = 0 To 25 Step 1
                        fileString = fileString & strParaTemp(i) & " "
                    Next
                Else
                    fileString = fileStringAllWord

                End If


            End If
        Catch ex As Exception

            MessageBox.Show("Problem")

        End Try


        Return fileString
    End Function

End Class
