' Builds a grid of the currently available live typing and dictation tests from the FirebaseHelper
' key "liveTestsAvailable" and starts the chosen test or opens its result form. Load fetches the
' listing, keeps a LiveTestDateBean per listed test in liveTestDateBeanArray, and adds one grid
' row per test, so row i matches slot i. Paragraph text is read from an encrypted local file when
' one exists, otherwise downloaded, shown and saved encrypted for later loads. A cell click reads
' that slot to pick the gate messages, writes its choices into My.Settings and opens the typing,
' dictation, download or result form.
Imports System.IO

Public Class liveTestAvailable
    ''' <summary>
    ''' Shown both as the window title and in the applicationName label by Load.
    ''' </summary>
    Dim appName As String = My.Resources.application_name
    Dim mFirebaseHelper As New FirebaseHelper
    ''' <summary>
    ''' Listing keyed by test name; the key becomes the file name and the value of grid column 1.
    ''' Nothing when the fetch returns blank text.
    ''' </summary>
    Dim data As Dictionary(Of String, LiveTestDateBean)
    Dim dataGridViewWidth = 0
    ''' <summary>
    ''' Grid clicks look up a test in this array by row index. Load sizes it to the listed tests.
    ''' </summary>
    Dim liveTestDateBeanArray(100) As LiveTestDateBean
    Dim hiddenRowsOfLiveTest = 0
    ''' <summary>
    ''' Absolute base used only when the dictation path is handed on; the existence checks elsewhere
    ''' use relative paths.
    ''' </summary>
    Dim directoryPath As String = My.Application.Info.DirectoryPath

    Private Sub liveTestAvailable_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.typingtutor.example"
        userIdValue.Text = My.Settings.userIdFromDateTime
        fullNameAndCityValue.Text = My.Settings.fullName & ", " & My.Settings.fullAddress
        Try
            'copying live tests from live_test paragraphs
            Cursor.Current = Cursors.WaitCursor
            ' Blank text means no listing, so the "No live test is available" message shows
            ' instead of an empty grid.
            Dim json As String = mFirebaseHelper.GetDataSync("liveTestsAvailable")
            If Not StringHelper.IsNullOrWhiteSpace(json) Then
                data = JsonHelper.FromJson(Of Dictionary(Of String, LiveTestDateBean))(json)
            Else data = Nothing
            End If
            If (data IsNot Nothing) Then
                ' Exactly one slot per listed entry; skipped entries and entries without a row
                ' leave trailing slots Nothing.
                ReDim liveTestDateBeanArray(data.Count - 1)
                Dim count As Integer = 0
                For Each KeyValue As KeyValuePair(Of String, LiveTestDateBean) In data
                    ' Keys and non-empty languages are joined into file paths below, so entries
                    ' that are not a single plain name are skipped and take no slot.
                    If Not isPlainPathSegment(KeyValue.Key) OrElse
                        (Not String.IsNullOrEmpty(KeyValue.Value.language) AndAlso Not isPlainPathSegment(KeyValue.Value.language)) Then
                        Continue For
                    End If
                    ' Copies only the listing fields; paraContent is filled from the separate
                    ' paragraph fetch, not kept here.
                    Dim liveTestBean = New LiveTestDateBean With {
                        .arg1 = KeyValue.Value.arg1,
                        .arg2 = KeyValue.Value.arg2,
                        .arg3 = KeyValue.Value.arg3,
                        .language = KeyValue.Value.language,
                        .examName = KeyValue.Value.examName,
                        .examType = KeyValue.Value.examType,
                        .isLive = KeyValue.Value.isLive,
                        .isVisible = KeyValue.Value.isVisible
                    }
                    liveTestDateBeanArray(count) = liveTestBean
                    count = count + 1
                    ' Type 1 rows are typing tests and type 2 rows are dictations; any other type
                    ' gets no row, and the check after the If releases its slot.
                    If (KeyValue.Value.examType = 1) Then 'exam type 1 typing test
                        'storing file of Live tests
                        If My.Computer.FileSystem.FileExists("Live_Test_Paragraphs/" & liveTestBean.language & "/" & KeyValue.Key & ".txt") Then
                            Dim paraContentEncryptedText As String
                            Dim paraContent As String
                            paraContentEncryptedText = My.Computer.FileSystem.ReadAllText("Live_Test_Paragraphs/" & liveTestBean.language & "/" & KeyValue.Key & ".txt")
                            paraContent = passwordDecrypt("", paraContentEncryptedText, "key")
                            ' The first cell is count after the increment, so the grid shows
                            ' 1-based numbers in listing order, for example 1, 2, 3 for three kept
                            ' tests.
                            DataGridView1.Rows.Add(count, KeyValue.Key, KeyValue.Value.examName, "Screen Typing", paraContent)
                            ' Only reached when the paragraph was already stored, so a test
                            ' downloaded on this load is copied on a later load.
                            copyFileFromLiveTestParagraph(liveTestBean, KeyValue.Key, liveTestBean.language)
                        Else
                            ' A fetch or parse failure leaves the bean Nothing; the Catch is
                            ' empty, so it ends up as the "Paragraph is not added" message.
                            Dim json_para As String = mFirebaseHelper.GetDataSync("liveTestParagraphs/" & KeyValue.Key)
                            Dim liveTestDateBean_para As LiveTestDateBean = Nothing
                            If Not StringHelper.IsNullOrWhiteSpace(json_para) Then
                                Try
                                    liveTestDateBean_para = JsonHelper.FromJson(Of LiveTestDateBean)(json_para)
                                Catch ex As Exception

                                End Try
                            End If
                            If liveTestDateBean_para IsNot Nothing Then
                                DataGridView1.Rows.Add(count, KeyValue.Key, KeyValue.Value.examName, "Screen Typing", liveTestDateBean_para.paraContent)
                                Dim paraLanguage = checkParagraphLanguage(liveTestDateBean_para.paraContent)
                                Dim encryptedParaText = passwordEncrypt("", liveTestDateBean_para.paraContent, "key")
                                createHindiEnglishFolderInsideLiveTestParagraphFolder()
                                ' Overwrites any file of the same name; the folders exist thanks
                                ' to the call just before.
                                File.WriteAllText("Live_Test_Paragraphs/" & paraLanguage & "/" & KeyValue.Key & ".txt", encryptedParaText)
                            Else
                                MessageBox.Show("Paragraph is not added of live test dated : " & KeyValue.Key)
                            End If
                        End If

                    ElseIf KeyValue.Value.examType = 2 Then
                        'check if dictation paragraph is copied
                        'if not then copy it
                        If My.Computer.FileSystem.FileExists("Live_Test_Dictation/Paragraph/" & KeyValue.Key & ".txt") Then
                            Dim paraContentEncryptedText As String
                            Dim paraContent As String
                            ' Dictation paragraphs share one folder for all languages, unlike
                            ' typing paragraphs.
                            paraContentEncryptedText = My.Computer.FileSystem.ReadAllText("Live_Test_Dictation/Paragraph/" & KeyValue.Key & ".txt")
                            paraContent = passwordDecrypt("", paraContentEncryptedText, "key")
                            DataGridView1.Rows.Add(count, KeyValue.Key, KeyValue.Value.examName, "Dictation", paraContent)
                        Else
                            Dim json_para As String = mFirebaseHelper.GetDataSync("liveTestParagraphs/" & KeyValue.Key)
                            Dim liveTestDateBean_para As LiveTestDateBean = Nothing
                            If Not StringHelper.IsNullOrWhiteSpace(json_para) Then
                                Try
                                    liveTestDateBean_para = JsonHelper.FromJson(Of LiveTestDateBean)(json_para)
                                Catch ex As Exception

                                End Try
                            End If
                            If liveTestDateBean_para IsNot Nothing Then
                                DataGridView1.Rows.Add(count, KeyValue.Key, KeyValue.Value.examName, "Dictation", liveTestDateBean_para.paraContent)
                                ' Stored the same way as typing paragraphs, so the click handler
                                ' can decrypt it with passwordDecrypt.
                                Dim encryptedParaText = passwordEncrypt("", liveTestDateBean_para.paraContent, "key")
                                createParagraphFolderInsideLiveDictation()
                                IO.File.WriteAllText("Live_Test_Dictation/Paragraph/" & KeyValue.Key & ".txt", encryptedParaText)
                            Else
                                MessageBox.Show("Paragraph is not added of live dictation dated : " & KeyValue.Key)
                            End If
                        End If
                    End If
                    ' A test that got no row gives its slot back, so row i always clicks bean i.
                    If DataGridView1.Rows.Count < count Then count = count - 1
                Next
            Else MessageBox.Show("No live test is available right now. please try after sometime.")

            End If
            ' Reset on the success path only.
            Cursor.Current = Cursors.Default
        Catch
            MessageBox.Show("Not connected with internet")
        End Try
        ' Columns are sized after rows exist; Resize reuses the same routine.
        setDataGridViewWidth()
        ' set dataGridView Row Height
        For i = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Height = 50
        Next
    End Sub
    ''' <summary>
    ''' Row index doubles as the index into liveTestDateBeanArray; header clicks give -1 and return
    ''' at once.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            If e.RowIndex < 0 Then
                Return
            End If
            Dim row As DataGridViewRow
            row = DataGridView1.Rows(e.RowIndex)
            ' Column 1 holds the test key and column 4 the paragraph text; both are stored for any
            ' column clicked, before the column is checked.
            My.Settings.attemptedLiveTestName = row.Cells(1).Value.ToString ' setting date of the live test
            My.Settings.paragraphContent = row.Cells(4).Value.ToString
            ' For start clicks the checks run in order: still live, not yet attempted (an attempt
            ' file named after the key), live tests allowed, then the exam type picks the path.
            If DataGridView1.Columns(e.ColumnIndex).Name = "startTest" Then
                ' Check live test is completed. if yes means if its the new day then give live test
                If liveTestDateBeanArray(e.RowIndex).isLive = True Then
                    ' Check whether live test is attempted or not
                    'If the examType = 1.(exame type 1 means live test typing)
                    If My.Computer.FileSystem.FileExists("Live_Test_Attempt/" & My.Settings.attemptedLiveTestName & ".txt") Then
                        MessageBox.Show("You have already attempted this test.")
                    ElseIf My.Settings.allowedLiveTest = False Then
                        ' check whether the software is activated
                        MessageBox.Show("Software Not Activated. You are not allowed to give live test.")
                    ElseIf liveTestDateBeanArray(e.RowIndex).examType = 1 Then
                        ' Exact match; every other typing exam gets 10.
                        If liveTestDateBeanArray(e.RowIndex).examName = "MP CPCT" Then
                            My.Settings.duration = 15
                        Else
                            My.Settings.duration = 10
                        End If
                        My.Settings.liveTestExamName = liveTestDateBeanArray(e.RowIndex).examName
                        My.Settings.chooseYourExam = "Live Test"
                        My.Settings.liveTestLanguage = liveTestDateBeanArray(e.RowIndex).language
                        ' The typing form receives nothing except what was just put in
                        ' My.Settings.
                        openForm(typingForm)
                    ElseIf liveTestDateBeanArray(e.RowIndex).examType = 2 Then
                        'Checking the audio of the live dictation
                        Dim dictationName As Object = DataGridView1.Rows(e.RowIndex).Cells(1).Value
                        ' the file exist then open dictation form and pass the file name, otherwise download the audio
                        My.Settings.chooseYourExam = "Live Test"
                        ' The audio name is the test key plus ".mp3"; a missing file sends the
                        ' flow to the download branch instead.
                        If My.Computer.FileSystem.FileExists("Live_Test_Dictation/Audio/" & dictationName & ".mp3") Then
                            Dim mDictationPath As String = directoryPath & "/Live_Test_Dictation/Audio/"
                            Dim mDictationFileName As Object = dictationName & ".mp3"
                            My.Settings.dictationPath = mDictationPath
                            My.Settings.dictationFileName = mDictationFileName
                            'setting same dictation data
                            My.Settings.liveTestLanguage = liveTestDateBeanArray(e.RowIndex).language

                            'reading the paragraph text
                            Dim paraText = ""
                            ' Strips the four characters of ".mp3", so "abc.mp3" gives paragraph
                            ' name "abc".
                            Dim dictationParaName As String = My.Settings.dictationFileName.Substring(0, My.Settings.dictationFileName.Length - 4)
                            If My.Computer.FileSystem.FileExists(directoryPath & "/Live_Test_Dictation/Paragraph/" & dictationParaName & ".txt") Then
                                ' Reads only the first line; the saved Base64 ciphertext is
                                ' written without line breaks, so one line holds it all.
                                Dim mText As New StreamReader(directoryPath & "/Live_Test_Dictation/Paragraph/" & dictationParaName & ".txt")
                                paraText = mText.ReadLine
                                mText.Close()
                            Else
                                MessageBox.Show("Dictation paragraph is not present.")
                            End If
                            Try
                                ' On failure paraText keeps the undecoded text read above, and
                                ' that value is still stored and the form still opens.
                                paraText = passwordDecrypt("", paraText, "key")
                            Catch ex As Exception
                                MessageBox.Show("Decryption Error")
                            End Try
                            My.Settings.dictationGivenContent = paraText
                            openForm(dictationForm)
                            ' Only this path closes the grid after opening the next form.
                            Me.Close()
                        Else
                            'Open progress bar if dictation audio is not present and dictation download is successful
                            Dim json As String = mFirebaseHelper.GetDataSync("liveDictationParagraphs/" & dictationName)
                            ' The download link comes from "liveDictationParagraphs", a different
                            ' key from the "liveTestParagraphs" key used at Load.
                            Dim dictationBean As LiveTestDateBean = Nothing
                            If Not StringHelper.IsNullOrWhiteSpace(json) Then
                                Try
                                    dictationBean = JsonHelper.FromJson(Of LiveTestDateBean)(json)
                                Catch ex As Exception

                                End Try
                            End If
                            If dictationBean IsNot Nothing Then
                                'check audio folder in dictation
                                If Not My.Computer.FileSystem.DirectoryExists("Live_Test_Dictation/Audio") Then
                                    ' Created before the progress form opens.
                                    My.Computer.FileSystem.CreateDirectory("Live_Test_Dictation/Audio")
                                End If
                                ' Link, name and language go into My.Settings before
                                ' progressBarForm opens.
                                My.Settings.liveTestDictationUrl = dictationBean.dictationLink
                                My.Settings.liveTestDictationName = dictationName
                                My.Settings.liveTestLanguage = liveTestDateBeanArray(e.RowIndex).language
                                openForm(progressBarForm)
                            Else
                                MessageBox.Show("Audio is not downloaded of live dictation dated : " & dictationName)
                            End If
                        End If
                    End If
                Else
                    MessageBox.Show("Test completed :( try other live test. You can see the result of this test.")
                End If
            ElseIf DataGridView1.Columns(e.ColumnIndex).Name = "showResult" Then
                ' if its next day then display result of live test
                If My.Settings.isSoftwareActivated = True Then
                    ' Result checks run in order: software activated, test no longer live, results
                    ' allowed, then exam type and name pick the result form.
                    If liveTestDateBeanArray(e.RowIndex).isLive Then
                        MessageBox.Show("Test is still live. you can see the result only after the test is completed (next day).")
                    ElseIf My.Settings.allowedLiveTestResult = False Then
                        'not allowed to see live test result
                        MessageBox.Show("Software Not Activated. You are not allowed to see live test result.")
                    ElseIf liveTestDateBeanArray(e.RowIndex).examType = 1 Then
                        ' Same exact name match that gives 15 minutes at start.
                        If liveTestDateBeanArray(e.RowIndex).examName = "MP CPCT" Then
                            openForm(liveTestResultOfCPCT)
                        Else
                            openForm(liveTestResultByDate)
                        End If
                    ElseIf liveTestDateBeanArray(e.RowIndex).examType = 2 Then
                        openForm(LiveDictationResult)
                    End If
                Else
                    ' not activated means exam result should not be shown
                    MessageBox.Show("Not Activated!! You can see the result only after the activation of application.")
                End If
            End If

        Catch ex As Exception
            ' Any failure, for example a Nothing cell value or an empty slot, surfaces as its own
            ' message.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the stored ciphertext unchanged, never decrypting it. Both copies happen only once
    ''' the test is no longer live, and the existence checks keep CopyFile from raising on a target
    ''' that already exists.
    ''' </summary>
    Private Sub copyFileFromLiveTestParagraph(liveTestTempOb As LiveTestDateBean, fileName As String, folderName As String)
        'if live test is not live then copy paragraphs from live_test_paragraph
        If liveTestTempOb.isLive = False Then
            If Not My.Computer.FileSystem.FileExists(folderName & "/" & fileName & ".txt") Then
                My.Computer.FileSystem.CopyFile("Live_Test_Paragraphs/" & folderName & "/" & fileName & ".txt", folderName & "/" & fileName & ".txt")
            End If
        End If
        ' if live test is not live then copy it to the language paragraph folder
        Dim mFolderName As String = ""
        ' Only "Hindi" and "English" map to a court-matter folder; any other language keeps the
        ' name empty.
        If folderName = "Hindi" Then
            mFolderName = "Hindi Court Matter"
        ElseIf folderName = "English" Then
            mFolderName = "English Court Matter"
        End If
        If liveTestTempOb.isLive = False Then
            If Not My.Computer.FileSystem.FileExists(mFolderName & "/" & fileName & ".txt") Then
                My.Computer.FileSystem.CopyFile("Live_Test_Paragraphs/" & folderName & "/" & fileName & ".txt", mFolderName & "/" & fileName & ".txt")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Scans at most the first 20 characters, so a 50-character text checks indexes 0 to 19 and a
    ''' 5-character text checks all five. Returns "English" when none of them is in
    ''' hindiCharacterArray, otherwise "Hindi"; an empty text leaves the flag False and gives
    ''' "Hindi".
    ''' </summary>
    Private Function checkParagraphLanguage(para As String) As String
        'check the first 20 character string and return the language Hindi or English
        Dim remingtonKeyboard As New RemingtonKeyboardWindows10
        Dim hindiCharAvailable As Boolean = False
        Dim paraLimit = If(para.Length <= 20, para.Length, 20)
        For i As Integer = 0 To paraLimit - 1
            If remingtonKeyboard.hindiCharacterArray.Contains(para(i)) Then
                ' The first Hindi letter decides, whatever spaces or digits follow it.
                hindiCharAvailable = False
                Exit For
            Else
                hindiCharAvailable = True
            End If
        Next
        ' The flag is True only when the last character scanned was not Hindi.
        If hindiCharAvailable = True Then
            Return "English"
        Else
            Return "Hindi"
        End If
    End Function
    Private Sub liveTestAvailable_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        setDataGridViewWidth()
    End Sub
    ''' <summary>
    ''' Shares are 4, 12, 12, 12, 40, 10 and 10 percent, totalling 100; a 1000-pixel grid gives 40,
    ''' 120, 120, 120, 400, 100 and 100.
    ''' </summary>
    Public Sub setDataGridViewWidth()
        dataGridViewWidth = DataGridView1.Width
        With DataGridView1.Columns(0)
            ' The untyped field makes this a Double, which is converted on assignment to the
            ' Integer Width; 1005 pixels gives 40.2 and a width of 40.
            .Width = dataGridViewWidth * 4 / 100
            .Frozen = True
        End With
        With DataGridView1.Columns(1)
            .Width = dataGridViewWidth * 12 / 100
            .Frozen = False
        End With
        With DataGridView1.Columns(2)
            .Width = dataGridViewWidth * 12 / 100
            .Frozen = False
        End With
        With DataGridView1.Columns(3)
            .Width = dataGridViewWidth * 12 / 100
            .Frozen = False
        End With
        With DataGridView1.Columns(4)
            .Width = dataGridViewWidth * 40 / 100
            .Frozen = False
        End With
        With DataGridView1.Columns(5)
            .Width = dataGridViewWidth * 10 / 100
            .Frozen = True
        End With
        With DataGridView1.Columns(6)
            .Width = dataGridViewWidth * 10 / 100
            .Frozen = True
        End With
    End Sub
    Private Sub createHindiEnglishFolderInsideLiveTestParagraphFolder()
        'create Hindi and English inside the live_test_paragraph folder
        If Not IO.Directory.Exists("Live_Test_Paragraphs/Hindi") Then
            IO.Directory.CreateDirectory("Live_Test_Paragraphs/Hindi")
        End If
        If Not IO.Directory.Exists("Live_Test_Paragraphs/English") Then
            IO.Directory.CreateDirectory("Live_Test_Paragraphs/English")
        End If
    End Sub
    ''' <summary>
    ''' True for a name such as "abc"; false for "a/b", which has an invalid file name character,
    ''' and for "", "." and "..".
    ''' </summary>
    Private Function isPlainPathSegment(name As String) As Boolean
        'a single file or folder name without separators or parent references
        Return Not String.IsNullOrEmpty(name) AndAlso
            name.IndexOfAny(Path.GetInvalidFileNameChars()) < 0 AndAlso
            name <> "." AndAlso name <> ".."
    End Function
    Private Sub createParagraphFolderInsideLiveDictation()
        'create Paragraph inside the live_test_dictation folder
        If Not My.Computer.FileSystem.DirectoryExists("Live_Test_Dictation/Paragraph") Then
            My.Computer.FileSystem.CreateDirectory("Live_Test_Dictation/Paragraph")
        End If
    End Sub

    ''' <summary>
    ''' Encodes the text as UTF-16, encrypts it with AES and returns Base64. Key and IV come from
    ''' the same key text and fixed salt as in passwordDecrypt, so only that routine reverses the
    ''' output.
    ''' </summary>
    Public Function passwordEncrypt(ByVal fileName As String, ByVal inText As String, ByVal key As String) As String
        Dim original() As Byte = System.Text.Encoding.Unicode.GetBytes(inText)
        Using aes As Security.Cryptography.Aes = System.Security.Cryptography.Aes.Create()
            Dim deriveBytes As New System.Security.Cryptography.Rfc2898DeriveBytes _
                (key, System.Text.Encoding.UTF8.GetBytes("SALT_PLACEHOLDER"))
            ' Key then IV are taken from one derivation stream, 32 bytes then 16, so
            ' passwordDecrypt must request them in the same order and sizes.
            aes.Key = deriveBytes.GetBytes(32)
            aes.IV = deriveBytes.GetBytes(16)
            Using ms As New System.IO.MemoryStream()
                Using cs As New System.Security.Cryptography.CryptoStream(ms, _
         aes.CreateEncryptor(), System.Security.Cryptography.CryptoStreamMode.Write)
                    cs.Write(original, 0, original.Length)
                    cs.Close()
                End Using
                ' The CryptoStream was closed first, which writes the final padded block into ms
                ' before it is read.
                inText = Convert.ToBase64String(ms.ToArray())
            End Using
        End Using
        Return inText
    End Function
    ''' <summary>
    ''' Shared so it can be called without a form instance. Decoding uses UTF-16, matching
    ''' passwordEncrypt; bad Base64 or wrong padding throws, which callers catch.
    ''' </summary>
    Public Shared Function passwordDecrypt(ByVal fileName As String, ByVal cryptTxt As String, ByVal key As String) As String
        ' Restores any "+" of the Base64 text that arrived as a space before decoding.
        cryptTxt = cryptTxt.Replace(" ", "+")
        Dim cryptFile() As Byte = Convert.FromBase64String(cryptTxt)

        Using aes As Security.Cryptography.Aes = System.Security.Cryptography.Aes.Create()
            Dim deriveBytes As New System.Security.Cryptography.Rfc2898DeriveBytes _
                (key, System.Text.Encoding.UTF8.GetBytes("SALT_PLACEHOLDER"))
            aes.Key = deriveBytes.GetBytes(32)
            aes.IV = deriveBytes.GetBytes(16)
            Using ms As New System.IO.MemoryStream()
                Using cs As New System.Security.Cryptography.CryptoStream(ms, _
         aes.CreateDecryptor(), System.Security.Cryptography.CryptoStreamMode.Write)
                    ' Ciphertext is pushed through a decrypting write stream, so plain bytes
                    ' collect in ms.
                    cs.Write(cryptFile, 0, cryptFile.Length)
                    cs.Close()
                End Using
                ' Read after the inner Using closes the stream, so the final block has been
                ' written.
                cryptTxt = System.Text.Encoding.Unicode.GetString(ms.ToArray())
            End Using
        End Using
        Return cryptTxt
    End Function

End Class
