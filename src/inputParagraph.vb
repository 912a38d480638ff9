' Lets the user type a named practice paragraph, pick its script type, and save it as a hidden
' text file in a folder for that type under the working directory. Load fills the type list, sets
' colours and fonts, and picks a Remington keyboard converter from the OS name setting. While
' Hindi is selected with the inbuilt Remington box checked, each keypress goes to that converter.
' On save the text is validated, its line breaks and space runs are collapsed to single spaces,
' and it is written with an encoding that depends on the type.
Imports System.IO
Imports System.Text.RegularExpressions

Public Class inputParagraph
    Dim appName As String = My.Resources.Resources.application_name
    Dim dummyText As String = ""
    ''' <summary>
    ''' Declared without a type, so it holds either converter as Object and the call in
    ''' content_KeyPress is late-bound.
    ''' </summary>
    Dim remingtonKeyboard

    Private Sub inputParagraph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.keyboardtutor.example"

        paragraphTypeCB.Items.Add("English")
        paragraphTypeCB.Items.Add("Hindi")
        paragraphTypeCB.Items.Add("Hindi Krutidev")
        ' Index 1 is "Hindi"; setting it raises the selection-changed handler, which applies
        ' Mangal and checks the Remington box before the settings font below replaces content's
        ' font.
        paragraphTypeCB.SelectedIndex = 1
        content.Focus()

        Me.BackColor = Color.WhiteSmoke
        Me.ForeColor = Color.Black

        content.BackColor = Color.WhiteSmoke
        content.ForeColor = Color.Black

        input.ForeColor = Color.Black

        paraName.BackColor = Color.WhiteSmoke
        paraName.ForeColor = Color.Black

        content.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)
        ' Only the exact string "Windows 7" selects the older converter; any other value,
        ' including empty, gets the Windows 10 one.
        If My.Settings.osName = "Windows 7" Then
            remingtonKeyboard = New RemingtonKeyboard()
        Else
            remingtonKeyboard = New RemingtonKeyboardWindows10()
        End If
    End Sub

    Private Sub input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles input.Click
        If paraName.Text = "" Or content.Text = "" Then
            MessageBox.Show("Any field can't be left blank.")
        ElseIf content.Text.Split(" ").Length < 10 Then
            MessageBox.Show("Paragraph word length should be greater than 10.")
        Else
            Dim check As String = content.Text
            ' Each run of CR/LF characters becomes one space, so lines join into a single line.
            check = Regex.Replace(check, "[\r\n]+", " ")
            ' Runs shrink longest-first; 11 spaces become 2 at this step, then 1 at the two-space
            ' step.
            check = Replace(check, Space(10), Space(1))
            check = Replace(check, Space(9), Space(1))
            check = Replace(check, Space(8), Space(1))
            check = Replace(check, Space(7), Space(1))
            check = Replace(check, Space(6), Space(1))
            check = Replace(check, Space(5), Space(1))
            check = Replace(check, Space(4), Space(1))
            check = Replace(check, Space(3), Space(1))
            check = Replace(check, Space(2), Space(1))
            check.Trim()
            content.Text = check

            If paragraphTypeCB.SelectedItem = "Hindi" Or paragraphTypeCB.SelectedItem = "Hindi Court Matter" Then
                If Not Directory.Exists("User Input Paragraph/Hindi") Then
                    Directory.CreateDirectory("User Input Paragraph/Hindi")
                End If
                ' Paths are relative to the working directory. Saving again under the same name
                ' lands in the catch, because overwriting a hidden file throws
                ' UnauthorizedAccessException; the Catch reports it and stops there.
                Try
                    ' Encoding.Unicode writes UTF-16 little-endian with a byte order mark, which
                    ' keeps Devanagari characters intact.
                    File.WriteAllText("User Input Paragraph/Hindi/" & paraName.Text & ".txt", check.Trim(), System.Text.Encoding.Unicode)
                    Dim fileInfo As New IO.FileInfo("User Input Paragraph/Hindi/" & paraName.Text & ".txt")
                    ' Assigning Attributes replaces all existing flags with Hidden alone.
                    fileInfo.Attributes = FileAttributes.Hidden
                Catch ex As Exception
                    MessageBox.Show("File name not valid.")
                    Exit Sub
                End Try

            ElseIf paragraphTypeCB.SelectedItem = "English" Or paragraphTypeCB.SelectedItem = "English Court Matter" Then
                If Not Directory.Exists("User Input Paragraph/English") Then
                    Directory.CreateDirectory("User Input Paragraph/English")
                End If
                Try
                    ' ASCII encoding turns any character above 127 into "?", so non-Latin text
                    ' typed here is lost on save.
                    File.WriteAllText("User Input Paragraph/English/" & paraName.Text & ".txt", check.Trim(), System.Text.Encoding.ASCII)
                    Dim fileInfo As New IO.FileInfo("User Input Paragraph/English/" & paraName.Text & ".txt")
                    fileInfo.Attributes = FileAttributes.Hidden
                Catch ex As Exception
                    MessageBox.Show("File name not valid.")
                    Exit Sub
                End Try
            Else
                If Not Directory.Exists("User Input Paragraph/Hindi Krutidev") Then
                    Directory.CreateDirectory("User Input Paragraph/Hindi Krutidev")
                End If
                Try
                    ' Kruti Dev paragraphs are written with the same ASCII encoding as English.
                    File.WriteAllText("User Input Paragraph/Hindi Krutidev/" & paraName.Text & ".txt", check.Trim(), System.Text.Encoding.ASCII)
                    Dim fileInfo As New IO.FileInfo("User Input Paragraph/Hindi Krutidev/" & paraName.Text & ".txt")
                    fileInfo.Attributes = FileAttributes.Hidden
                Catch ex As Exception
                    MessageBox.Show("File name not valid.")
                    Exit Sub
                End Try
            End If
            ' Counted after collapsing, so single spaces make pieces equal to words.
            totalWords.Text = "Total Words : " & content.Text.Split(" ").Length
            MessageBox.Show("Data Successfully Inserted.")
        End If
    End Sub

    Private Sub content_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles content.TextChanged
        ' Splits on single spaces only, so empty text still reports 1 and extra spaces inflate the
        ' count.
        totalWords.Text = "Total Words : " & content.Text.Split(" ").Length
    End Sub

    Private Sub paragraphTypeCB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles paragraphTypeCB.SelectedIndexChanged
        ' Only the Hindi (Mangal) choice allows the Remington conversion; the other types disable
        ' and clear it so content_KeyPress passes keys through.
        If paragraphTypeCB.SelectedItem = "English" Then
            content.Font = New Font("Calibri", 16, FontStyle.Regular)
            inbuiltRemingtonGailChkBx.Enabled = False
            inbuiltRemingtonGailChkBx.Checked = False
        ElseIf paragraphTypeCB.SelectedItem = "Hindi Krutidev" Then
            content.Font = New Font("Kruti Dev 010", 18, FontStyle.Regular)
            inbuiltRemingtonGailChkBx.Enabled = False
            inbuiltRemingtonGailChkBx.Checked = False
        Else
            content.Font = New Font("Mangal", 14, FontStyle.Regular)
            inbuiltRemingtonGailChkBx.Enabled = True
            inbuiltRemingtonGailChkBx.Checked = True
        End If
    End Sub

    Private Sub paraName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles paraName.KeyPress
        ' The paragraph name becomes part of the file path, so parentheses are refused as they are
        ' typed.
        If e.KeyChar = "(" Or e.KeyChar = ")" Then
            e.Handled = True
        End If
    End Sub

    Private Sub content_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles content.KeyDown
        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Tab) Then
            ' SuppressKeyPress also skips the KeyPress event, so Enter and Tab never reach content
            ' or the Remington converter.
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub content_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles content.KeyPress
        If paragraphTypeCB.SelectedItem = "Hindi" And inbuiltRemingtonGailChkBx.Checked = True Then
            ' The converter gets the event and the box itself, so it can edit content directly.
            remingtonKeyboard.convertIntoRemingtonKeyboard(e, content)
            ' Every key except a space is marked handled, so the raw character is not inserted
            ' after conversion; Backspace is included because it is not a space.
            If e.KeyChar <> " " Or e.KeyChar = Convert.ToChar(Keys.Back) Then
                e.Handled = True
            End If
        End If
    End Sub

End Class
