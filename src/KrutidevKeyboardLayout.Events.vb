' Event handlers for a typing-practice form that checks what the user types in `userContent`
' against a lesson paragraph shown in `paraContent`. Load fills the option combos and builds the
' lesson list from the `.txt` files in a folder, then restores the saved lesson. Key events check
' each keystroke against the paragraph, colour the on-screen keyboard keys and re-run the
' highlighter. Changing the lesson loads its paragraph, enforces the unlock count and records
' `lastLessonSelectedIndex`, which is used to undo a rejected selection. Every time the paragraph
' changes, `findParaContentSpaceIndexArray` runs before the highlighter does.
Imports System.Drawing.Text
Partial Public Class KrutidevKeyboardLayout
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The option combos are filled before the lesson index is set, because the lesson handler
    ''' reads `highlighterCB.SelectedIndex`. `folderNameWhereToRead` must also be set before
    ''' `lessonCB.SelectedIndex`, because that handler builds the lesson file path from it.
    ''' </summary>
    Private Sub KrutidevKeyboardLayout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.keyboardlessons.example"


        highlighterCB.Items.Add("One character at a time.")
        highlighterCB.Items.Add("One word at a time.")
        highlighterCB.SelectedIndex = 0


        backspaceCB.Items.Add("Allowed.")
        backspaceCB.Items.Add("Not Allowed.")
        ' Index 1 is "Not Allowed.", so by default `userContent_KeyDown` swallows Backspace.
        backspaceCB.SelectedIndex = 1


        mistakesCB.Items.Add("Allowed.")
        mistakesCB.Items.Add("Not Allowed.")
        mistakesCB.SelectedIndex = 0

        folderNameWhereToRead = "English Practice"
        Dim lenghtOfFolderName As Integer
        ' The extra 1 skips the path separator. With "English Practice" (16 characters) this gives
        ' 17. For "English Practice\Lesson 1.txt", the substring starts at 17 and drops 4 more
        ' characters for ".txt", which leaves "Lesson 1".
        lenghtOfFolderName = folderNameWhereToRead.Length() + 1
        Dim fileNames As String() = IO.Directory.GetFiles(folderNameWhereToRead)
        ' The lesson combo index follows this sorted string order, and the unlock check compares
        ' that index with `krutidevLearningUnlockCount`.
        Array.Sort(fileNames)
        Dim i As Integer = 0
        Dim lessonName As String
        lessonCB.Items.Clear()
        While (i < fileNames.Length)
            ' The check is case-sensitive, so only names ending in lower-case ".txt" become
            ' lessons.
            If Not fileNames(i).EndsWith(".txt") Then
                i += 1
                Continue While
            End If
            lessonName = fileNames(i).Substring(lenghtOfFolderName, fileNames(i).Length - lenghtOfFolderName - 4)
            lessonCB.Items.Add(lessonName)
            i += 1
        End While
        ' Setting the index raises lessonCB_SelectedIndexChanged, which loads the saved lesson's
        ' paragraph before the highlighting below runs.
        lessonCB.SelectedIndex = My.Settings.saveKrutidevLearningParagraphIndex

        paraContent.ReadOnly = True
        findParaContentSpaceIndexArray()
        If (highlighterCB.SelectedIndex = 0) Then
            highlightCharacterByCharacter()
        ElseIf (highlighterCB.SelectedIndex = 1) Then
            highlightWordByWord()
        End If

        fontSizeLbl.Text = CInt(paraContent.Font.Size)
        ' This is the number of text lines that fit in the paragraph box: for example, a height of
        ' 300 with a line height of 20 gives 15.
        scrollingStartLineNumber = paraContent.Height / paraContent.Font.GetHeight()
        ' Splitting on single spaces and subtracting one counts completed words. Typed "ab cd "
        ' splits into 3 parts, giving 2, and the paragraph "ab cd ef" gives 3, so the label reads
        ' "2/3".
        totalTypedWordLbl.Text = "Total Typed Word : " & userContent.Text.Split(" ").Length - 1 & "/" & paraContent.Text.Split(" ").Length
    End Sub

    Private Sub userContent_TextChanged(sender As Object, e As EventArgs) Handles userContent.TextChanged
        If (highlighterCB.SelectedIndex = 0) Then
            highlightCharacterByCharacter()
        ElseIf highlighterCB.SelectedIndex = 1 Then
            highlightWordByWord()
        End If
        ' The counter is refreshed only when the text ends in a space, so it changes just as a
        ' word is finished.
        If userContent.Text.EndsWith(" ") Then
            totalTypedWordLbl.Text = "Total Typed Word : " & userContent.Text.Split(" ").Length - 1 & "/" & paraContent.Text.Split(" ").Length
        End If
    End Sub

    Private Sub userContent_KeyDown(sender As Object, e As KeyEventArgs) Handles userContent.KeyDown
        ' Backspace is swallowed when the backspace option is "Not Allowed."; otherwise its key is
        ' shown in red, but only while keyboard highlighting is on.
        If e.KeyCode = Keys.Back Then
            If backspaceCB.SelectedIndex = 1 Then
                e.SuppressKeyPress = True
            Else
                If keyboardHighlightOnOff.Checked = True Then
                    bkspcBtn.BackColor = Color.Red
                End If
            End If
        ElseIf e.KeyCode = Keys.Tab Then
            tabBtn.BackColor = Color.Green
        ElseIf e.KeyCode = Keys.CapsLock Then
            capsBtn.BackColor = Color.Green
        ElseIf e.KeyCode = Keys.ControlKey Then
            leftCtrlBtn.BackColor = Color.Green
            rightCtrlBtn.BackColor = Color.Green
        ElseIf e.KeyCode = Keys.Menu Then
            leftAltBtn.BackColor = Color.Green
        ElseIf e.KeyCode = Keys.Enter Then
            enterBtn.BackColor = Color.Red
            ' Enter is always swallowed, so the typed text never gets a line break.
            e.SuppressKeyPress = True
        End If

        ' The timer starts on the first key the user presses; nothing here stops it.
        If Not Timer1.Enabled Then
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub userContent_KeyPress(sender As Object, e As KeyPressEventArgs) Handles userContent.KeyPress
        If (highlighterCB.SelectedIndex = 0) Then
            ' In character mode, the expected character is the paragraph character at the index
            ' equal to the current typed length. With the paragraph "cat" and typed "ca", only 't'
            ' counts as correct. Once the typed text reaches the paragraph's length, and for
            ' Backspace, no check is made.
            If userContent.Text.Length < paraContent.Text.Length AndAlso e.KeyChar <> ControlChars.Back Then
                If (e.KeyChar = paraContent.Text(userContent.Text.Length)) Then
                    correctCharacterTyped = True


                    Try
                        If soundOnOff.Checked = True Then

                        End If

                        infoLbl.BackColor = Color.Green
                    Catch ex As Exception

                    End Try

                Else
                    correctCharacterTyped = False
                    findKeyboardButton(e.KeyChar, Color.Red)

                    If soundOnOff.Checked Then
                        Beep()
                    End If

                    ' Marking the event handled drops the wrong character, so while mistakes are
                    ' "Not Allowed." the user must type the right key.
                    If mistakesCB.SelectedIndex = 1 Then
                        e.Handled = True
                    End If
                    infoLbl.BackColor = Color.Red
                End If
            End If
        ElseIf highlighterCB.SelectedIndex = 1 Then
            ' In word mode, the current word is the paragraph word at the index of the last typed
            ' part, and the position is that part's length. Typed "the c" against "the cat" gives
            ' word "cat", position 1, expected 'a'. A space typed at the end of a complete word is
            ' not checked, so it is always accepted.
            Dim paragraphWords() As String = paraContent.Text.Split(" ")
            ' Once the typed text has more space-separated parts than the paragraph has words,
            ' nothing is checked.
            If userContent.Text.Split(" ").Length > paragraphWords.Length Then
                Exit Sub
            End If
            Dim wordInParagraph As String = paragraphWords(userContent.Text.Split(" ").Length - 1)
            Dim wordInUserContent() As String = userContent.Text.Split(" ")
            Dim charCountOfWordInUserContent As Integer = wordInUserContent(wordInUserContent.Length - 1).Length
            If charCountOfWordInUserContent < wordInParagraph.Length AndAlso e.KeyChar <> ControlChars.Back Then
                If Not (wordInParagraph(charCountOfWordInUserContent) = e.KeyChar) Then
                    correctCharacterTyped = False

                    findKeyboardButton(e.KeyChar, Color.Red)

                    If soundOnOff.Checked Then
                        Beep()
                    End If

                    If mistakesCB.SelectedIndex = 1 Then
                        e.Handled = True
                    End If
                    infoLbl.BackColor = Color.Red
                Else
                    Try
                        If soundOnOff.Checked = True Then

                        End If

                        infoLbl.BackColor = Color.Green
                    Catch ex As Exception

                    End Try
                End If
            End If
        End If
    End Sub


    Private Sub userContent_KeyUp(sender As Object, e As KeyEventArgs) Handles userContent.KeyUp
        ' The highlighter re-runs here, after the key has changed the text, and the coloured key
        ' is then reset.
        If (highlighterCB.SelectedIndex = 0) Then
            highlightCharacterByCharacter()
        ElseIf (highlighterCB.SelectedIndex = 1) Then
            highlightWordByWord()
        End If

        If e.KeyCode = Keys.Back Then
            bkspcBtn.BackColor = Color.Transparent

            Dim myFont As New Font("Kruti Dev 010", userContent.Font.Size, FontStyle.Regular)
            ' Moving the caret to the end with a zero-length selection and setting its font makes
            ' text typed after a backspace use the lesson font again.
            userContent.Select(userContent.Text.Length, 0)
            userContent.SelectionFont = myFont
        ElseIf e.KeyCode = Keys.Tab Then
            tabBtn.BackColor = Color.Transparent
        ElseIf e.KeyCode = Keys.CapsLock Then
            capsBtn.BackColor = Color.Transparent
        ElseIf e.KeyCode = Keys.ControlKey Then
            leftCtrlBtn.BackColor = Color.Transparent
            rightCtrlBtn.BackColor = Color.Transparent
        ElseIf e.KeyCode = Keys.Menu Then
            leftAltBtn.BackColor = Color.Transparent
        ElseIf e.KeyCode = Keys.Enter Then
            enterBtn.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub highlighterCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles highlighterCB.SelectedIndexChanged
        ' All highlight colours and fonts in both boxes are cleared first; otherwise marks from
        ' the previous mode would stay under the new one.
        paraContent.Select(0, paraContent.Text.Length)
        paraContent.SelectionBackColor = Color.Transparent
        userContent.Select(0, userContent.Text.Length)
        userContent.SelectionBackColor = Color.Transparent
        userContent.SelectionColor = Color.Black
        userContent.SelectionFont = New Font("Kruti Dev 010", userContent.Font.Size, FontStyle.Regular)

        If (highlighterCB.SelectedIndex = 0) Then
            highlightCharacterByCharacter()
        ElseIf highlighterCB.SelectedIndex = 1 Then
            highlightWordByWord()
        End If
    End Sub

#Region "aPlus Click"
    Private Sub aPlus_Click(sender As Object, e As EventArgs) Handles aPlus.Click
        ' Both boxes grow together so the typed text stays aligned in size with the paragraph; the
        ' label shows the size rounded to a whole number.
        paraContent.Font = New Font(paraContent.Font.FontFamily, paraContent.Font.Size + 2, paraContent.Font.Style)
        userContent.Font = New Font(userContent.Font.FontFamily, userContent.Font.Size + 2, userContent.Font.Style)
        fontSizeLbl.Text = CInt(paraContent.Font.Size)
    End Sub
#End Region

#Region "aMinus Click"
    Private Sub aMinus_Click(sender As Object, e As EventArgs) Handles aMinus.Click
        ' Shrinking stops once the size is 4 or less, so from 6 one click gives 4 and further
        ' clicks do nothing.
        If paraContent.Font.Size <= 4 Then
            Exit Sub
        End If
        paraContent.Font = New Font(paraContent.Font.FontFamily, paraContent.Font.Size - 2, paraContent.Font.Style)
        userContent.Font = New Font(userContent.Font.FontFamily, userContent.Font.Size - 2, userContent.Font.Style)
        fontSizeLbl.Text = CInt(paraContent.Font.Size)
    End Sub
#End Region

    Private Sub keyboardHighlightOnOff_CheckedChanged(sender As Object, e As EventArgs) Handles keyboardHighlightOnOff.CheckedChanged
        ' Switching highlighting off clears every coloured key and the status label and puts back
        ' the neutral hand images. Switching it on forces the keyboard to be visible and redraws
        ' the current highlight.
        If Not keyboardHighlightOnOff.Checked Then
            oldBtn.BackColor = Color.Transparent
            leftShiftBtn.BackColor = Color.Transparent
            rightShiftBtn.BackColor = Color.Transparent
            infoLbl.BackColor = Color.Transparent

            infoLbl.Visible = False
            ' The image paths are relative to the working directory.
            replaceHandImage(leftHand, Image.FromFile("Other Files/left.jpg"), neutralLeftHandImage)
            replaceHandImage(rightHand, Image.FromFile("Other Files/right.jpg"), neutralRightHandImage)
        Else
            showKeyboard.Checked = True
            infoLbl.Visible = True
            If highlighterCB.SelectedIndex = 0 Then
                highlightCharacterByCharacter()
            ElseIf highlighterCB.SelectedIndex = 1 Then
                highlightWordByWord()
            End If
        End If
    End Sub

    Private Sub showKeyboard_CheckedChanged(sender As Object, e As EventArgs) Handles showKeyboard.CheckedChanged
        showHideKeyboard()
    End Sub

    Private Sub lessonCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lessonCB.SelectedIndexChanged
        ' Reverting the selection below sets `SelectedIndex` again, which re-enters this handler.
        ' The flag makes that re-entry exit at once instead of reloading the lesson.
        If userSelectedUnlockedParagraphIndex Then
            userSelectedUnlockedParagraphIndex = False
            Exit Sub
        End If
        ' Indices from 0 up to the unlock count are open. With a count of 2, lessons 0–2 load, and
        ' choosing 3 shows a message naming the lesson at index 2.
        If lessonCB.SelectedIndex > My.Settings.krutidevLearningUnlockCount Then
            MessageBox.Show("This lesson is locked as you didn't completed """ & lessonCB.Items(My.Settings.krutidevLearningUnlockCount) & """ lesson", "Lesson Locked")

            If lessonCB.Items.Count > My.Settings.krutidevLearningUnlockCount Then
                userSelectedUnlockedParagraphIndex = True
                lessonCB.SelectedIndex = lastLessonSelectedIndex
                userContent.Select()
            End If
            Exit Sub
        End If
        Dim fileContent As String
        Try
            If My.Computer.FileSystem.FileExists(folderNameWhereToRead & "/" & lessonCB.SelectedItem & ".txt") Then
                Dim sr As New IO.StreamReader(CStr(folderNameWhereToRead & "/" & lessonCB.SelectedItem & ".txt"))
                ' Only the first line of the lesson file is read, so each lesson paragraph is a
                ' single line.
                fileContent = sr.ReadLine()
                sr.Close()

                ' Without activation, the built-in default paragraph is shown, and the jump skips
                ' decryption.
                If Not My.Settings.isSoftwareActivated Then
                    If lessonCB.Items.Count > My.Settings.krutidevLearningUnlockCount Then

                        lessonCB.SelectedIndex = lastLessonSelectedIndex
                    End If
                    paraContent.Text = My.Resources.englishLearningDefaultParagraph
                    MessageBox.Show("Software not activated. only one paragraph will open.")
                    GoTo jump
                End If

                Try
                    ' If decryption throws, the raw line is shown instead, so lesson files that
                    ' are not encrypted still load.
                    paraContent.Text = EncryptionDecrytion.passwordDecrypt("", fileContent, "key")
                Catch ex As Exception
                    paraContent.Text = fileContent
                End Try
            End If

        Catch ex As Exception
            ' Failures outside decryption, such as file read errors, show a fixed message in place
            ' of the paragraph.
            paraContent.Text = "Something went wrong"
        End Try
jump:
        findParaContentSpaceIndexArray()
        ' Changing lessons clears the typed text. The saved typing is restored only when the box
        ' is already empty, as on the first load. Setting `Text` raises `TextChanged`, which also
        ' highlights.
        If userContent.Text <> "" Then
            userContent.Text = ""
        ElseIf My.Settings.saveKrutidevLearningUserContent <> "" Then
            userContent.Text = My.Settings.saveKrutidevLearningUserContent
            userContent.Select(userContent.Text.Length, 0)
        End If

        If highlighterCB.SelectedIndex = 0 Then
            highlightCharacterByCharacter()
        ElseIf highlighterCB.SelectedIndex = 1 Then
            highlightWordByWord()
        End If

        ' This is remembered so that a later locked selection can be reverted to the last lesson
        ' that loaded.
        lastLessonSelectedIndex = lessonCB.SelectedIndex
    End Sub
End Class
