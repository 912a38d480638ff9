' Runs the typing-practice form. On load it fills the option lists, lists the .txt lessons in the
' practice folder, restores the saved lesson and typed text, and draws the first highlight. Each
' keystroke in userContent passes through four handlers: KeyDown colours the special-key buttons,
' blocks Enter and, if set, Backspace, and starts Timer1. KeyPress checks the typed character
' against the expected one, by character or by word, and may reject it. TextChanged and KeyUp
' redraw the highlight and reset key colours. highlighterCB's index picks
' highlightCharacterByCharacter or highlightWordByWord everywhere, and the lesson and typed text
' are stored in My.Settings on closing for the next load.
Imports System.IO


Partial Public Class EnglishKeyboardLayout
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Order matters here: the option lists are filled before lessonCB.SelectedIndex is set,
    ''' because setting it raises lessonCB_SelectedIndexChanged, which loads the paragraph and reads
    ''' highlighterCB.
    ''' </summary>
    Private Sub EnglishKeyboardLayout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = appName
        applicationName.Text = appName

        websiteLinkLabel.Text = "www.keyboardlessons.example"

        highlighterCB.Items.Add("One character at a time.")
        highlighterCB.Items.Add("One word at a time.")
        ' Index 1, word at a time, is the default; 0 and 1 are the only values the handlers test.
        highlighterCB.SelectedIndex = 1

        backspaceCB.Items.Add("Allowed.")
        backspaceCB.Items.Add("Not Allowed.")
        backspaceCB.SelectedIndex = 0

        mistakesCB.Items.Add("Allowed.")
        mistakesCB.Items.Add("Not Allowed.")
        mistakesCB.SelectedIndex = 0

        ' A relative path, so the folder is resolved against the process's current directory.
        Dim englishPracticeDirectory As String = "English Practice"

        If My.Computer.FileSystem.DirectoryExists(englishPracticeDirectory) = False Then
            My.Computer.FileSystem.CreateDirectory(englishPracticeDirectory)
        End If

        ' Plus one for the separator between folder and file name in GetFiles results; "English
        ' Practice" is 16 characters, so file names start at offset 17.
        Dim englishPracticeDirectoryLength As Integer = englishPracticeDirectory.Length + 1

        Dim englishLessonFiles() As String = Directory.GetFiles(englishPracticeDirectory)
        ' Sorted so the lesson order, which the saved index and unlock count refer to, stays the
        ' same between runs; "Lesson 10" sorts before "Lesson 2" unless names are padded.
        Array.Sort(englishLessonFiles)

        Dim count As Integer = 0

        Dim paragraphName As String

        lessonCB.Items.Clear()

        While (count < englishLessonFiles.Length)
            ' The test is case-sensitive, so a file ending in ".TXT" is skipped.
            If (englishLessonFiles(count).EndsWith(".txt") = False) Then
                count += 1
                Continue While
            End If

            ' Drops the folder prefix and the 4-character ".txt" suffix; e.g. "English
            ' Practice\Lesson 1.txt" (29 characters) gives Substring(17, 29 - 17 - 4 = 8), which
            ' is "Lesson 1".
            paragraphName = englishLessonFiles(count).Substring(englishPracticeDirectoryLength, englishLessonFiles(count).Length - englishPracticeDirectoryLength - 4)

            lessonCB.Items.Add(paragraphName)

            count += 1
        End While

        ' The saved index has to be less than the number of lessons found. Setting it raises
        ' lessonCB_SelectedIndexChanged, which loads the paragraph and restores the saved typed
        ' text.
        lessonCB.SelectedIndex = My.Settings.saveEnglishLearningParagraphIndex

        paraContent.ReadOnly = True


        ' Called after the paragraph text is set and before the highlight routines, the same order
        ' lessonCB_SelectedIndexChanged uses.
        findParaContentSpaceIndexArray()


        If highlighterCB.SelectedIndex = 0 Then
            highlightCharacterByCharacter()
        ElseIf highlighterCB.SelectedIndex = 1 Then
            highlightWordByWord()
        End If

        fontSizeLbl.Text = CInt(paraContent.Font.Size)


        ' The number of text lines that fit in paraContent's height; e.g. a 300-pixel box with
        ' 20-pixel lines gives 15.
        scrollingStartLineNumber = paraContent.Height / paraContent.Font.GetHeight


        ' Typed words are counted by the spaces entered: "the cat " splits into three parts and
        ' shows 2. The paragraph total is its space count plus one.
        totalTypedWordLbl.Text = "Total Typed Word : " & userContent.Text.Split(Chr(32)).Length - 1 & "/" & paraContent.Text.Split(Chr(32)).Length
    End Sub

    Private Sub userContent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles userContent.TextChanged

        If highlighterCB.SelectedIndex = 0 Then
            highlightCharacterByCharacter()
        ElseIf highlighterCB.SelectedIndex = 1 Then
            highlightWordByWord()
        End If

        ' The counter refreshes only once a word is closed with a space.
        If userContent.Text.EndsWith(" ") Then

            totalTypedWordLbl.Text = "Total Typed Word : " & userContent.Text.Split(Chr(32)).Length - 1 & "/" & paraContent.Text.Split(Chr(32)).Length

        End If

    End Sub

    Private Sub userContent_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles userContent.KeyDown

        If e.KeyCode = Keys.Back Then

            If backspaceCB.SelectedIndex = 1 Then
                ' Suppressing the key press stops the box from deleting, so Backspace does nothing
                ' when it is not allowed.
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
            ' Enter flashes red and is swallowed, so no line break ever enters the typed text.
            e.SuppressKeyPress = True
        End If

        ' Any key down, including rejected ones, starts Timer1 on first use.
        If Timer1.Enabled = False Then
            Timer1.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' KeyPress fires before the character is inserted, so userContent.Text.Length is the position
    ''' of the character now being typed.
    ''' </summary>
    Private Sub userContent_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles userContent.KeyPress


        If highlighterCB.SelectedIndex = 0 Then
            ' Skipped once the whole paragraph is typed, and for Backspace, which KeyPress also
            ' reports.
            If userContent.Text.Length < paraContent.Text.Length AndAlso e.KeyChar <> ControlChars.Back Then
                If e.KeyChar = paraContent.Text.Chars(userContent.Text.Length) Then
                    correctCharacterTyped = True
                    Try
                        If soundOnOff.Checked Then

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


                    If mistakesCB.SelectedIndex = 1 Then
                        ' Setting Handled cancels the insertion, so when mistakes are not allowed
                        ' the wrong character never appears.
                        e.Handled = True
                    End If

                    infoLbl.BackColor = Color.Red

                End If
            End If

        ElseIf highlighterCB.SelectedIndex = 1 Then
            ' Word mode checks only while fewer words are typed than the paragraph holds.
            If userContent.Text.Split(Chr(32)).Length < paraContent.Text.Split(Chr(32)).Length Then
                ' The expected word sits at the same position as the last, still-open typed word;
                ' e.g. typed "the ca" splits into 2 parts, so paragraph word 1 ("cat") is used.
                Dim currentSelectedIndex = paraContent.Text.Split(Chr(32))(userContent.Text.Split(Chr(32)).Length - 1)

                Dim currentWordTypedUntilNow As String = userContent.Text.Split(Chr(32))(userContent.Text.Split(Chr(32)).Length - 1)
                Dim currentWordTypedUntilNowLength As Integer = currentWordTypedUntilNow.Length

                ' Characters past the expected word's length, such as the separating space, are
                ' not checked.
                If currentWordTypedUntilNowLength < currentSelectedIndex.Length AndAlso e.KeyChar <> ControlChars.Back Then

                    ' The character at the typed word's current length is the next one expected.
                    If currentSelectedIndex(currentWordTypedUntilNowLength) <> e.KeyChar Then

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
                            If soundOnOff.Checked Then

                            End If
                            infoLbl.BackColor = Color.Green
                        Catch ex As Exception

                        End Try
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Redraws after the key has changed the text, so the highlight follows deletions as well as
    ''' insertions.
    ''' </summary>
    Private Sub userContent_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles userContent.KeyUp


        If highlighterCB.SelectedIndex = 0 Then
            highlightCharacterByCharacter()
        ElseIf highlighterCB.SelectedIndex = 1 Then
            highlightWordByWord()
        End If

        If e.KeyCode = Keys.Back Then
            bkspcBtn.BackColor = Color.Transparent

            ' After Backspace, the caret moves to the end and the next typed text starts in
            ' regular Calibri at the box's font size.
            Dim potentialFont As New Font("Calibri", userContent.Font.Size, FontStyle.Regular)

            userContent.Select(userContent.Text.Length, 0)
            userContent.SelectionFont = potentialFont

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
 
    Private Sub highlighterCB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles highlighterCB.SelectedIndexChanged

        ' Clears all earlier highlighting in both boxes before the other mode draws, so no colours
        ' from the old mode remain.
        paraContent.Select(0, paraContent.Text.Length)
        paraContent.SelectionBackColor = Color.Transparent

        userContent.Select(0, userContent.Text.Length)
        userContent.SelectionBackColor = Color.Transparent
        userContent.SelectionColor = Color.Black
        userContent.SelectionFont = New Font("Calibri", userContent.Font.Size, FontStyle.Regular)

        If highlighterCB.SelectedIndex = 0 Then
            highlightCharacterByCharacter()
        ElseIf highlighterCB.SelectedIndex = 1 Then
            highlightWordByWord()
        End If
    End Sub

    Private Sub aPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aPlus.Click
        ' Both boxes grow together so the model and typed text stay the same size; the label shows
        ' the paragraph size rounded to a whole number.
        paraContent.Font = New Font(paraContent.Font.FontFamily, paraContent.Font.Size + 2, paraContent.Font.Style)
        userContent.Font = New Font(userContent.Font.FontFamily, userContent.Font.Size + 2, userContent.Font.Style)
        fontSizeLbl.Text = CInt(paraContent.Font.Size)

    End Sub

    Private Sub aMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aMinus.Click
        ' Shrinks only while above 4 points; e.g. from 6 it goes to 4 and then stops.
        If paraContent.Font.Size > 4 Then
            paraContent.Font = New Font(paraContent.Font.FontFamily, paraContent.Font.Size - 2, paraContent.Font.Style)
            userContent.Font = New Font(userContent.Font.FontFamily, userContent.Font.Size - 2, userContent.Font.Style)
            fontSizeLbl.Text = CInt(paraContent.Font.Size)
        End If

    End Sub


    Private Sub keyboardHighlightOnOff_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles keyboardHighlightOnOff.CheckedChanged

        ' Turning highlighting off resets the last coloured key, both shift keys, the hint label
        ' and the hand images. Turning it on forces the keyboard visible and redraws the
        ' highlight.
        If keyboardHighlightOnOff.Checked = False Then
            oldBtn.BackColor = Color.Transparent
            leftShiftBtn.BackColor = Color.Transparent
            rightShiftBtn.BackColor = Color.Transparent

            infoLbl.BackColor = Color.Transparent
            infoLbl.Visible = False

            setHandImage(leftHand, "Other Files/left.jpg")
            setHandImage(rightHand, "Other Files/right.jpg")
        Else
            ' If this changes Checked, showKeyboard_CheckedChanged runs and resizes the layout
            ' rows.
            showKeyboard.Checked = True
            infoLbl.Visible = True
            If highlighterCB.SelectedIndex = 0 Then
                highlightCharacterByCharacter()
            ElseIf highlighterCB.SelectedIndex = 1 Then
                highlightWordByWord()
            End If
        End If

    End Sub

    Private Sub showKeyboard_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles showKeyboard.CheckedChanged
        showHideKeyboard()
    End Sub

    Private Sub showHideKeyboard()
        ' Every listed row is rewritten on each call, so the layout depends only on
        ' showKeyboard.Checked and not on earlier calls.
        Dim style As TableLayoutRowStyleCollection = Me.TableLayoutPanel2.RowStyles
        Dim index As Integer = 0
        ' Rows of TableLayoutPanel2 are matched by position: 0 top bar, 1 paraContent, 2
        ' userContent, 3 keyboard, 4 infoLbl. Shown, the percent rows are 30+15+55=100; hidden,
        ' they are 50+50+0=100 and the keyboard and information rows collapse to zero.
        For Each t As RowStyle In style
            If index = 0 Then
                t.SizeType = SizeType.Absolute
                t.Height = 30.0F
            ElseIf index = 1 Then
                t.SizeType = SizeType.Percent
                If showKeyboard.Checked = True Then
                    t.Height = 30.0F
                Else
                    t.Height = 50.0F
                End If
            ElseIf index = 2 Then
                t.SizeType = SizeType.Percent
                If showKeyboard.Checked = True Then
                    t.Height = 15.0F
                Else
                    t.Height = 50.0F
                End If
            ElseIf index = 3 Then
                t.SizeType = SizeType.Percent
                If showKeyboard.Checked = True Then
                    t.Height = 55.0F
                Else
                    t.Height = 0.0F
                End If
            ElseIf index = 4 Then
                t.SizeType = SizeType.Absolute
                If showKeyboard.Checked = True Then
                    t.Height = 27.0F
                Else
                    t.Height = 0.0F
                End If
            End If
            index = index + 1
        Next
    End Sub

    Private Sub lessonCB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lessonCB.SelectedIndexChanged

        ' The flag marks a change this handler made itself, so the re-entered call exits without
        ' reloading or touching lastLessonSelectedIndex.
        If userSelectedUnlockedParagraphIndex Then
            userSelectedUnlockedParagraphIndex = False
            Exit Sub
        End If

        ' Lessons up to and including index englishLearningUnlockCount are open; e.g. a count of 2
        ' opens indexes 0 to 2.
        If lessonCB.SelectedIndex > My.Settings.englishLearningUnlockCount Then
            MessageBox.Show("This lesson is locked as you didn't completed """ & lessonCB.Items(My.Settings.englishLearningUnlockCount) & """ lesson", "Lesson Locked")
            If lessonCB.Items.Count > My.Settings.englishLearningUnlockCount Then
                ' The flag is set before reverting to the previous lesson, so the nested event
                ' that the revert raises is ignored.
                userSelectedUnlockedParagraphIndex = True
                lessonCB.SelectedIndex = lastLessonSelectedIndex
                userContent.Select()
            End If
        Else
            Try
                If My.Computer.FileSystem.FileExists("English Practice/" & lessonCB.SelectedItem & ".txt") Then


                    Dim myKeyFile As System.IO.StreamReader
                    myKeyFile = New System.IO.StreamReader("English Practice/" & CStr(lessonCB.SelectedItem) & ".txt")

                    ' Only the first line of the lesson file is used as the paragraph.
                    Dim inputString As String = myKeyFile.ReadLine()
                    myKeyFile.Close()


                    ' Without activation, the bundled default paragraph is shown instead of the
                    ' file's text, and the message is shown for every lesson picked.
                    If My.Settings.isSoftwareActivated = False Then
                        If lessonCB.Items.Count > My.Settings.englishLearningUnlockCount Then
                            lessonCB.SelectedIndex = lastLessonSelectedIndex
                        End If

                        paraContent.Text = My.Resources.englishLearningDefaultParagraph

                        MessageBox.Show("Software not activated. only one paragraph will open.")

                        Exit Try
                    End If

                    ' If decryption throws, the line is shown as stored, so plain-text lesson
                    ' files also load.
                    Try
                        paraContent.Text = EncryptionDecrytion.passwordDecrypt("", inputString, "key")
                    Catch ex As Exception
                        paraContent.Text = inputString
                    End Try

                End If
            Catch ex As Exception
                ' Any failure while reading the file leaves a fixed message as the paragraph.
                paraContent.Text = "Something went wrong"
            End Try

            findParaContentSpaceIndexArray()


            ' Switching lessons clears the typed text. When the box is still empty, as on the
            ' first load, the text saved at closing is put back with the caret at its end; either
            ' assignment raises TextChanged.
            If userContent.Text <> "" Then
                userContent.Text = ""
            Else
                If My.Settings.saveEnglishLearningUserContent <> "" Then
                    userContent.Text = My.Settings.saveEnglishLearningUserContent
                    userContent.Select(userContent.Text.Length, 0)
                End If
            End If

            If highlighterCB.SelectedIndex = 0 Then
                highlightCharacterByCharacter()
            ElseIf highlighterCB.SelectedIndex = 1 Then
                highlightWordByWord()
            End If

            ' Remembered so that a locked choice can be reverted to this lesson.
            lastLessonSelectedIndex = lessonCB.SelectedIndex
        End If

    End Sub

    Private Sub EnglishKeyboardLayout_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' These two values are read back by the Load handler to reopen the same lesson with the
        ' same typed text.
        My.Settings.saveEnglishLearningUserContent = userContent.Text
        My.Settings.saveEnglishLearningParagraphIndex = lessonCB.SelectedIndex
    End Sub
 

End Class
