' A form for browsing, editing, re-saving and deleting one-paragraph text files, where each file
' lives in a folder named after the selected paragraph category. Picking a category calls
' languageComboBoxChanged, which stores that category in the language field and fills the file
' list. Picking a file then loads its text into the editor. The update button collapses whitespace
' and writes the text back, and the delete button removes the file. Files in the non-user-input
' categories are stored AES-encrypted and Base64-encoded through passwordEncrypt, and
' passwordDecrypt reverses it with the same key derivation.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Public Class editParagraph

  Private appName As String = My.Resources.application_name
  
  ''' <summary>
  ''' Holds the selected category text, which doubles as the relative folder path for every file
  ''' operation; it is set by languageComboBoxChanged, deleteContent_Click and updateParagraph.
  ''' </summary>
  Private language As String

  Private Sub editParagraph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Me.Text = appName
    applicationName.Text = appName
    websiteLinkLabel.Text = "www.paragraph-tutor.example"

    paragraphTypeCB.Items.Add("English")
    paragraphTypeCB.Items.Add("Hindi")
    paragraphTypeCB.Items.Add("English Court Matter")
    paragraphTypeCB.Items.Add("Hindi Court Matter")
    paragraphTypeCB.Items.Add("Hindi Krutidev")
    paragraphTypeCB.Items.Add("User Input Paragraph/English")
    paragraphTypeCB.Items.Add("User Input Paragraph/Hindi")
    paragraphTypeCB.Items.Add("User Input Paragraph/Hindi Krutidev")
    ' Setting the index raises SelectedIndexChanged, so the file list for the first category is
    ' filled before the form is shown.
    paragraphTypeCB.SelectedIndex = 0

    Me.BackColor = Color.WhiteSmoke
    Me.ForeColor = Color.Black

    content.BackColor = Color.WhiteSmoke
    content.ForeColor = Color.Black

    deleteContent.ForeColor = Color.Red
    updateContent.ForeColor = Color.Green

  End Sub

  Private Sub paragraphTypeCB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles paragraphTypeCB.SelectedIndexChanged
    languageComboBoxChanged()

  End Sub

  Private Sub selectParagraphCB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles selectParagraphCB.SelectedIndexChanged
    ' The folder comes from the language field set when the list was filled, not from re-reading
    ' the category combo.
    Dim folderName As String = language
    Dim fileName As String = selectParagraphCB.SelectedItem

    If paragraphTypeCB.SelectedItem = "English" Or paragraphTypeCB.SelectedItem = "English Court Matter" Or paragraphTypeCB.SelectedItem = "User Input Paragraph/English" Then
      content.Font = New Drawing.Font("Calibri", 16, FontStyle.Regular)
    ElseIf paragraphTypeCB.SelectedItem = "Hindi Krutidev" Or paragraphTypeCB.SelectedItem = "User Input Paragraph/Hindi Krutidev" Then
      content.Font = New Drawing.Font("Kruti Dev 010", 18, FontStyle.Regular)
    Else
      content.Font = New Drawing.Font("Mangal", 14, FontStyle.Regular)
    End If

    ' Paths are relative to the working directory, for example "Hindi/Para1.txt".
    If My.Computer.FileSystem.FileExists(folderName & "/" & fileName & ".txt") Then
      Dim reader As StreamReader = New StreamReader(folderName & "/" & fileName & ".txt")

      ' Only the first line is read; updateParagraph turns line breaks into spaces before saving,
      ' so one line holds the whole paragraph.
      Dim outText As String = reader.ReadLine()
      reader.Close()
      ' User-input categories are saved as plain text, so only the other categories go through
      ' decryption.
      If folderName = "User Input Paragraph/English" Or folderName = "User Input Paragraph/Hindi" Or folderName = "User Input Paragraph/Hindi Krutidev" Then
        content.Text = outText
      Else
        ' If the stored text is not valid Base64 or fails to decrypt, the exception is caught and
        ' the raw line is shown instead.
        Try
          content.Text = passwordDecrypt("", outText, "key")

        Catch ex As Exception
          content.Text = outText
        End Try
      End If

    Else
      MessageBox.Show("Selected paragraph not present in system.")
    End If

  End Sub

  Private Sub content_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles content.TextChanged
    ' Counts pieces split on single spaces: "a b c" gives 3, an empty box gives 1, and two
    ' adjacent spaces add an empty piece.
    totalWords.Text = "Total Words : " & content.Text.Split(" ").Length

  End Sub

  Private Sub deleteContent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteContent.Click
    language = paragraphTypeCB.SelectedItem
    If paragraphTypeCB.SelectedIndex <= 4 Then
      language = language
    End If
    Dim msgResult As DialogResult
    ' The file is deleted only after the user answers Yes.
    msgResult = MessageBox.Show("Do you really want to delete the file.", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
    If msgResult = Windows.Forms.DialogResult.Yes Then
      If My.Computer.FileSystem.FileExists(language & "/" & selectParagraphCB.SelectedItem & ".txt") Then
        My.Computer.FileSystem.DeleteFile(language & "/" & selectParagraphCB.SelectedItem & ".txt")
        MessageBox.Show("File successfully deleted.")
      Else
        MessageBox.Show("File not present.")

      End If
    End If


  End Sub

  Private Sub updateContent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updateContent.Click
    updateParagraph()

  End Sub


  Private Sub paragraphSizeCB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles paragraphSizeCB.SelectedIndexChanged
    ' Visual Basic treats Nothing as equal to "" here, so the list is rebuilt only once a category
    ' has been loaded.
    If language <> "" Then
      languageComboBoxChanged()

    End If
  End Sub

  Private Function paraTypeShortMediumLong() As String

    Return ""
  End Function

  Private Sub languageComboBoxChanged()

    language = paragraphTypeCB.SelectedItem
    If paragraphTypeCB.SelectedIndex <= 4 Then
      language = language
    End If
    ' One is added for the path separator. For "Hindi" (5) this gives 6, and "Hindi\Para1.txt" (15
    ' chars) becomes Substring(6, 15-6-4) = "Para1", dropping the 4-character extension.
    Dim subDirLen As Integer = language.Length + 1
    Dim dirs() As String
    Try
      dirs = Directory.GetFiles(language)
    Catch ex As Exception
      ' A missing or unreadable folder becomes an empty array, so the list is just cleared.
      ReDim dirs(-1)
    End Try
    Array.Sort(dirs)
    Dim i As Integer = 0

    selectParagraphCB.Items.Clear()

    While i < dirs.Length
      selectParagraphCB.Items.Add(dirs(i).Substring(subDirLen, dirs(i).Length - subDirLen - 4))
      i += 1
    End While

    If i > 0 Then
      ' Selecting the first entry raises the selection handler, which loads that file; with no
      ' files the editor is emptied instead.
      selectParagraphCB.SelectedIndex = 0
    Else
      content.Text = ""
    End If

  End Sub

  Private Sub updateParagraph()

    Dim outText As String = content.Text
    ' Line breaks become spaces. The space runs are then shrunk longest-first, so 12 spaces become
    ' 1+2=3 after the 10-space pass and 1 after the 3-space pass.
    outText = System.Text.RegularExpressions.Regex.Replace(outText, "[\r\n]+", " ")
    outText = Replace(outText, Space(10), Space(1))
    outText = Replace(outText, Space(9), Space(1))
    outText = Replace(outText, Space(8), Space(1))
    outText = Replace(outText, Space(7), Space(1))
    outText = Replace(outText, Space(6), Space(1))
    outText = Replace(outText, Space(5), Space(1))
    outText = Replace(outText, Space(4), Space(1))
    outText = Replace(outText, Space(3), Space(1))
    outText = Replace(outText, Space(2), Space(1))
    outText = outText.Trim()
    ' Writing back raises TextChanged, so the editor shows exactly the text that is saved.
    content.Text = outText

    language = paragraphTypeCB.SelectedItem
    If paragraphTypeCB.SelectedIndex <= 4 Then
      language = language
    End If
    ' The branches differ only in encryption choice and file encoding: the Hindi categories use
    ' UTF-16, and the rest use ASCII, which also holds any Base64 output.
    If paragraphTypeCB.SelectedItem = "Hindi" Or paragraphTypeCB.SelectedItem = "Hindi Court Matter" Or paragraphTypeCB.SelectedItem = "User Input Paragraph/Hindi" Then

      ' The old file is deleted first because File.WriteAllText cannot overwrite a file that
      ' carries the Hidden attribute.
      If My.Computer.FileSystem.FileExists(language & "/" & selectParagraphCB.SelectedItem & ".txt") Then
        My.Computer.FileSystem.DeleteFile(language & "/" & selectParagraphCB.SelectedItem & ".txt")
      End If
      ' The empty branch leaves user-input text unencrypted, matching the plain read in the
      ' selection handler.
      If paragraphTypeCB.SelectedItem = "User Input Paragraph/Hindi" Then
      Else
        outText = passwordEncrypt("", outText, "key")

      End If

      File.WriteAllText(language & "/" & selectParagraphCB.SelectedItem & ".txt", outText.Trim, System.Text.Encoding.Unicode)

      Dim sFile As New FileInfo(language & "/" & selectParagraphCB.SelectedItem & ".txt")
      ' The assignment replaces all existing attributes with Hidden alone.
      sFile.Attributes = FileAttributes.Hidden

    ElseIf paragraphTypeCB.SelectedItem = "English" Or paragraphTypeCB.SelectedItem = "English Court Matter" Or paragraphTypeCB.SelectedItem = "User Input Paragraph/English" Then
      If My.Computer.FileSystem.FileExists(language & "/" & selectParagraphCB.SelectedItem & ".txt") Then
        My.Computer.FileSystem.DeleteFile(language & "/" & selectParagraphCB.SelectedItem & ".txt")
      End If
      If paragraphTypeCB.SelectedItem = "User Input Paragraph/English" Then

      Else
        outText = passwordEncrypt("", outText, "key")

      End If

      File.WriteAllText(language & "/" & selectParagraphCB.SelectedItem & ".txt", outText.Trim, Encoding.ASCII)

      Dim sFile As New FileInfo(language & "/" & selectParagraphCB.SelectedItem & ".txt")
      sFile.Attributes = FileAttributes.Hidden
    Else

      If My.Computer.FileSystem.FileExists(language & "/" & selectParagraphCB.SelectedItem & ".txt") Then
        My.Computer.FileSystem.DeleteFile(language & "/" & selectParagraphCB.SelectedItem & ".txt")
      End If
      If paragraphTypeCB.SelectedItem <> "User Input Paragraph/Hindi Krutidev" Then
        outText = passwordEncrypt("", outText, "key")
      End If

      File.WriteAllText(language & "/" & selectParagraphCB.SelectedItem & ".txt", outText.Trim, Encoding.ASCII)

      Dim sFile As New FileInfo(language & "/" & selectParagraphCB.SelectedItem & ".txt")
      sFile.Attributes = FileAttributes.Hidden
    End If
    totalWords.Text = "Total Words : " & content.Text.Split(" ").Length
    MessageBox.Show("Content Updated Successfully.")

  End Sub

  Public Function passwordEncrypt(ByVal fileName As String, ByVal inText As String, ByVal key As String) As String

    ' The text is encrypted as UTF-16 bytes, the same encoding passwordDecrypt uses to turn bytes
    ' back into a string.
    Dim bytesToBeEncrypted() As Byte = System.Text.Encoding.Unicode.GetBytes(inText)

    Using encryptor As Security.Cryptography.Aes = Security.Cryptography.Aes.Create
      ' salt placeholder
      Dim pdb As New Security.Cryptography.Rfc2898DeriveBytes(key, New Byte() {&H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0})
      ' Key and IV come from one derivation stream, the first 32 bytes for the key and the next 16
      ' for the IV, so decryption must read them in the same order.
      encryptor.Key = pdb.GetBytes(32)
      encryptor.IV = pdb.GetBytes(16)
      Using ms As New MemoryStream()
        Using cs As New CryptoStream(ms, encryptor.CreateEncryptor(), CryptoStreamMode.Write)
          cs.Write(bytesToBeEncrypted, 0, bytesToBeEncrypted.Length)
          ' Closing flushes the final padded block into the memory stream; calling ToArray before
          ' this would lose it.
          cs.Close()
        End Using
        ' Base64 keeps the cipher text printable, so it fits in an ASCII file and survives
        ' ReadLine.
        inText = Convert.ToBase64String(ms.ToArray)
      End Using
    End Using

    Return inText

  End Function

  Public Shared Function passwordDecrypt(ByVal fileName As String, ByVal cryptTxt As String, ByVal key As String) As String

    ' Base64 never contains spaces, so each space is taken as an altered '+'; for example "ab c="
    ' decodes as "ab+c=".
    cryptTxt = cryptTxt.Replace(" ", "+")
    ' Text that is not Base64 throws here, and the selection handler catches it.
    Dim bytesToBeDecrypted As Byte() = Convert.FromBase64String(cryptTxt)
    Using encryptor As Aes = Aes.Create
      ' salt placeholder
      Dim pdb As New Security.Cryptography.Rfc2898DeriveBytes(key, New Byte() {&H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0})
      encryptor.Key = pdb.GetBytes(32)
      encryptor.IV = pdb.GetBytes(16)
      Using ms As New MemoryStream()
        Using cs As New CryptoStream(ms, encryptor.CreateDecryptor(), CryptoStreamMode.Write)
          cs.Write(bytesToBeDecrypted, 0, bytesToBeDecrypted.Length)
          ' Closing validates and strips the padding, so a wrong key or damaged data throws at
          ' this point.
          cs.Close()
        End Using
        cryptTxt = System.Text.Encoding.Unicode.GetString(ms.ToArray())
      End Using
    End Using

    Return cryptTxt

  End Function
End Class
