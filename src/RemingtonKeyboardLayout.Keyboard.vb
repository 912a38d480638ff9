' Drives a typing-practice form in which each keystroke in userContent is checked against the next
' character of the highlighted word, recorded in allTypedEnglishCharacters, and then handed to
' remingtonKeyboard.convertIntoRemingtonKeyboard to be written into the box. findKeyboardButton
' and findButtons light the expected on-screen key, the shift key and the finger images after
' every keystroke. A timer started by the first keystroke updates elapsed time and speed labels.
' lessonCB loads the lesson paragraph, refuses lessons above the unlock count, and resets the
' counters and word-highlight state shared with the keystroke handlers. The checkboxes for the
' keyboard, key highlighting and sound switch one another, and showHideKeyboard resizes the layout
' rows to match.
Imports System.IO
Partial Public Class RemingtonKeyboardLayout
    Inherits System.Windows.Forms.Form


#Region "FUNCTIONS RELATED TO KEYBOARD"
    Private Sub userContent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles userContent.TextChanged
        ' Runs after every change to the box. The per-word buffer is cleared here, and the word
        ' highlight is refreshed only when both the box and the typed buffer end in a space, that
        ' is, once a whole word has been committed.
        allCharsInOneWord = ""
        If userContent.Text.EndsWith(" ") And allTypedEnglishCharacters.EndsWith(" ") Then
            highlighWordOnlyNothingElse()
        End If

        ' The trailing space adds one empty split element, so one is subtracted: "ab cd " splits
        ' into 3 parts and shows 2 words typed out of the paragraph's count.
        If userContent.Text.EndsWith(" ") Then
            totalTypedWordLbl.Text = "Total Typed Word : " & userContent.Text.Split(" ").Length - 1 & "/" & paraContent.Text.Split(" ").Length
        End If
    End Sub

    Private Sub userContent_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles userContent.KeyDown
        ' Marks a backspace pressed right after a space, meaning the caret is stepping back into
        ' the previous word; KeyPress reads this flag to re-highlight that word.
        If userContent.Text.EndsWith(" ") And e.KeyCode = Keys.Back Then
            backspaceFlagUsedToHighlightCorrectWord = True
        End If

        If e.KeyCode = Keys.Back Then
            ' Index 1 of backspaceCB turns backspace off, so the key never reaches the box or the
            ' KeyPress buffer logic.
            If backspaceCB.SelectedIndex = 1 Then
                e.SuppressKeyPress = True
            Else
                If keyboardHighlightOnOff.Checked Then
                    bkspcBtn.BackColor = Color.Red
                End If
            End If
        ElseIf e.KeyCode = Keys.Tab Then
            tabBtn.BackColor = Color.Green
        ElseIf e.KeyCode = Keys.Capital Then
            capsBtn.BackColor = Color.Green
        ElseIf e.KeyCode = Keys.ControlKey Then
            leftCtrlBtn.BackColor = Color.Green
            rightCtrlBtn.BackColor = Color.Green
        ElseIf e.KeyCode = Keys.RControlKey Then
            rightCtrlBtn.BackColor = Color.Green
        ElseIf e.KeyCode = Keys.Menu Then
            leftAltBtn.BackColor = Color.Green
        ElseIf e.KeyCode = Keys.Enter Then
            enterBtn.BackColor = Color.Red
            e.SuppressKeyPress = True
        End If
        
        ' The first key pressed after load or after a pause starts the clock that Timer1_Tick uses
        ' for the speed figures.
        If Timer1.Enabled = False Then
            Timer1.Enabled = True
        End If

        ' Enter and Tab are always suppressed, so neither can insert a line break or tab or move
        ' focus out of the box.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub userContent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles userContent.KeyPress
        ' Set when a wrong key is rejected in strict mode, so that the character is neither
        ' converted nor written into the box.
        Dim removeCharAfterMistakeLimitReached = False
        ' On backspace the buffer loses one character; any other key is appended to
        ' allTypedEnglishCharacters before it is compared with the target.
        If CStr(e.KeyChar) = vbBack Then
            If backspaceFlagUsedToHighlightCorrectWord Then
                highlighWordOnlyNothingElse()
                backspaceFlagUsedToHighlightCorrectWord = False
            End If

            If allTypedEnglishCharacters.Length > 0 Then
                ' The last character is kept when the buffer ends in a space and already has as
                ' many space-separated parts as the box text. Backspacing across a committed word
                ' boundary then leaves the buffer unchanged.
                If Not (allTypedEnglishCharacters.EndsWith(" ") And allTypedEnglishCharacters.Split(" ").Length = userContent.Text.Split(" ").Length) Then
                    allTypedEnglishCharacters = allTypedEnglishCharacters.Remove(allTypedEnglishCharacters.Length - 1)
                End If
            End If
        Else
            allTypedEnglishCharacters += e.KeyChar
        End If
        characterArrayLbl.Text = allTypedEnglishCharacters

        Dim englishword = englishConvertedHighlightedWord
        Dim temp2 = allTypedEnglishCharacters.Split(" ")
        ' Counts the characters typed into the current word, meaning the part after the last
        ' space: for "ab cd" this is 2. It indexes the next expected character of englishword
        ' below.
        Dim allTypedEnglishCharactersLength = temp2(temp2.Length - 1).Length       '////kitne character aali he kitne english letters


        ' Only non-backspace keys that still fall inside the target word are graded. Keys typed
        ' past the word's end are not counted as mistakes here.
        If allTypedEnglishCharactersLength <= englishword.Length AndAlso CStr(e.KeyChar) <> vbBack Then
            ' targetCharacter is the character chosen on the previous keystroke; a mismatch lights
            ' the pressed key red and raises the wrong-key count.
            If Not targetCharacter = e.KeyChar Then
                correctCharacterTyped = False
                findKeyboardButton(CStr(e.KeyChar), Color.Red)

                If soundOnOff.Checked = True Then
                    Beep()
                End If
                ' Index 1 of mistakesCB rejects wrong characters. The key is marked handled and
                ' the character just appended is removed again, and the length is recomputed so
                ' the same target character is expected next time.
                If mistakesCB.SelectedIndex = 1 Then
                    e.Handled = True
                    removeCharAfterMistakeLimitReached = True
                    allTypedEnglishCharacters = allTypedEnglishCharacters.Remove(allTypedEnglishCharacters.Length - 1)
                    temp2 = allTypedEnglishCharacters.Split(" ")
                    allTypedEnglishCharactersLength = temp2(temp2.Length - 1).Length       '////kitne character aali he kitne english letters
                End If

                infoLbl.BackColor = Color.Red
                totalWrongKeyPressed += 1
                twkpLbl.Text = "TWKP : " & totalWrongKeyPressed
            Else
                Try
                    If soundOnOff.Checked = True Then
                    End If
                    infoLbl.BackColor = Color.Green
                Catch ex As Exception

                End Try
            End If
        End If

        ' Picks the next expected key from the position in the word. For englishword "kam", one
        ' typed character makes 'a' the target, and reaching 3 characters or more makes a space
        ' the target.
        If allTypedEnglishCharactersLength < englishword.Length Then
            targetCharacter = englishword.Chars(allTypedEnglishCharactersLength)
            findKeyboardButton(CStr(targetCharacter), Color.Green)
        ElseIf allTypedEnglishCharactersLength = englishword.Length Then
            targetCharacter = " "
            findKeyboardButton(" ", Color.Green)
        Else
            targetCharacter = " "
            findKeyboardButton(" ", Color.Green)
        End If

        ' The converter writes the character into the box itself; the check below stops the
        ' default insert for every key except a literal space.
        If Not removeCharAfterMistakeLimitReached Then
            remingtonKeyboard.convertIntoRemingtonKeyboard(e, userContent)
        End If

        ' A space is the only key left unhandled, so it reaches the box normally. The second test
        ' covers the backspace character, which is not a space and is therefore already handled by
        ' the first test.
        If e.KeyChar <> " " Or e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If

    End Sub

    Private Sub userContent_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles userContent.KeyUp
        ' Each branch returns the key that KeyDown lit to transparent.
        If e.KeyCode = Keys.Back Then   '////////////////   for bkspace    //////////////////////////
            bkspcBtn.BackColor = Color.Transparent
            Dim mangalFont As New Font("Mangal", userContent.Font.Size, FontStyle.Regular)
            ' After a deletion the caret goes to the end, and the Mangal font is set on the empty
            ' selection so the next inserted text uses that font.
            userContent.Select(userContent.Text.Length, 0)
            userContent.SelectionFont = mangalFont
        ElseIf e.KeyCode = Keys.Tab Then
            tabBtn.BackColor = Color.Transparent
        ElseIf e.KeyCode = Keys.Capital Then
            capsBtn.BackColor = Color.Transparent
        ElseIf e.KeyCode = Keys.ControlKey Then
            leftCtrlBtn.BackColor = Color.Transparent
            rightCtrlBtn.BackColor = Color.Transparent
        ElseIf e.KeyCode = Keys.RControlKey Then
            rightCtrlBtn.BackColor = Color.Transparent
        ElseIf e.KeyCode = Keys.Menu Then
            leftAltBtn.BackColor = Color.Transparent
        ElseIf e.KeyCode = Keys.Enter Then
            enterBtn.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub highlighterCB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles highlighterCB.SelectedIndexChanged
    End Sub

    Private Sub aPlus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles aPlus.Click
        ' Font objects cannot be resized, so both boxes get new fonts two points larger, keeping
        ' the paragraph and typing box the same size.
        paraContent.Font = New Font(paraContent.Font.FontFamily, paraContent.Font.Size + 2, paraContent.Font.Style)
        userContent.Font = New Font(userContent.Font.FontFamily, userContent.Font.Size + 2, userContent.Font.Style)
        fontSizeLbl.Text = CInt(paraContent.Font.Size)
    End Sub

    Private Sub aMinus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles aMinus.Click
        ' The floor is checked on the paragraph font only. A size of 5 steps down to 3 and then
        ' stops, and the typing box is reduced by the same step.
        If paraContent.Font.Size > 4 Then
            paraContent.Font = New Font(paraContent.Font.FontFamily, paraContent.Font.Size - 2, paraContent.Font.Style)
            userContent.Font = New Font(userContent.Font.FontFamily, userContent.Font.Size - 2, userContent.Font.Style)
            fontSizeLbl.Text = CInt(paraContent.Font.Size)
        End If
    End Sub

    Private Sub keyboardHighlightOnOff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keyboardHighlightOnOff.CheckedChanged
        ' Turning highlighting off clears every colour that findKeyboardButton may have set and
        ' puts the plain hand images back, so no stale highlight stays on screen.
        If keyboardHighlightOnOff.Checked = False Then
            oldBtn.BackColor = Color.Transparent
            leftShiftBtn.BackColor = Color.Transparent
            rightShiftBtn.BackColor = Color.Transparent
            infoLbl.BackColor = Color.Transparent  ''''''ise isliye liya ki wahaan miss hora tha jab unit load kroo
            infoLbl.Visible = False
            setHandImage(leftHand, "Other Files/left.jpg")
            setHandImage(rightHand, "Other Files/right.jpg")
        Else
            ' Turning highlighting on also checks showKeyboard. If it changes, that handler turns
            ' sound on and resizes the layout rows.
            showKeyboard.Checked = True
            infoLbl.Visible = True
            If highlighterCB.SelectedIndex = 0 Then
                highlighWordOnlyNothingElse()
            End If
        End If
    End Sub

    Private Sub showKeyboard_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles showKeyboard.CheckedChanged
        If showKeyboard.Checked = False Then
            ' The two checkbox handlers trigger each other. WinForms raises CheckedChanged only
            ' when the value actually changes, so the pair settles after one round.
            keyboardHighlightOnOff.Checked = False
            soundOnOff.Checked = False
        Else
            keyboardHighlightOnOff.Checked = True
            soundOnOff.Checked = True
        End If
        showHideKeyboard()
    End Sub

#End Region


#Region "FUNCTIONS RELATED TO LESSON COMBOBOX"
    Private Sub lessonCB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lessonCB.SelectedIndexChanged
        ' Set just before lessonCB.SelectedIndex is reverted below, so that the nested
        ' SelectedIndexChanged caused by the revert is swallowed instead of loading a lesson.
        If userSelectedUnlockedParagraphIndex Then
            userSelectedUnlockedParagraphIndex = False
        Else                                                 '''''''''''''''User Select Combobox index
            totalWrongKeyPressed = 0
            ' A lesson is open only when its index is at most the saved unlock count; the message
            ' names the lesson at that count as the one still to complete.
            If lessonCB.SelectedIndex > My.Settings.hindiLearningUnlockCount Then

                MessageBox.Show("This lesson is locked as you didn't completed """ & lessonCB.Items(My.Settings.hindiLearningUnlockCount) & """ lesson", "Lesson Locked")
                If lessonCB.Items.Count > My.Settings.hindiLearningUnlockCount Then
                    userSelectedUnlockedParagraphIndex = True
                    lessonCB.SelectedIndex = lastLessonSelectedIndex
                    userContent.Select()
                End If
            Else
                Try
                    ' Only the first line of the lesson file is read, and it holds the whole
                    ' paragraph. If the file is missing, paraContent keeps its previous text.
                    If My.Computer.FileSystem.FileExists("Hindi Practice/Remington/" & lessonCB.SelectedItem & ".txt") Then
                        Dim sr As New StreamReader(CStr("Hindi Practice/Remington/" & lessonCB.SelectedItem & ".txt"))
                        Dim str As String = sr.ReadLine()

                        sr.Close()

                        If My.Settings.isSoftwareActivated = False Then
                            If lessonCB.Items.Count > My.Settings.hindiLearningUnlockCount Then
                                lessonCB.SelectedIndex = lastLessonSelectedIndex
                            End If

                            paraContent.Text = My.Resources.hindiLearningDefaultParagraph
                            MessageBox.Show("Software not activated. only one paragraph will open.")
                        Else
                            Try
                                ' The stored line is decrypted and cleaned. If decryption throws,
                                ' the raw line is shown, so files stored as plain text still load.
                                paraContent.Text = removeJunkCharactersFromParagraph(EncryptionDecrytion.passwordDecrypt("", str, "key"))
                            Catch ex As System.Exception
                                paraContent.Text = str
                            End Try
                        End If
                    End If
                Catch e1 As System.Exception
                    paraContent.Text = "Something went wrong"
                End Try

                characterArrayLbl.Text = returnChars(paraContent.Text)
                ' Must follow the paragraph load, because the word-boundary arrays are built from
                ' the new paraContent text.
                findParaContentSpaceIndexArray()

                If highlighterCB.SelectedIndex = 0 Then
                    ' A box that already has text is cleared. An empty box is filled with saved
                    ' content from settings and the caret is put at its end, so the word highlight
                    ' starts from where that text stops.
                    If userContent.Text <> "" Then
                        userContent.Text = ""
                    ElseIf My.Settings.saveHindiLearningUserContent <> "" Then
                        userContent.Text = My.Settings.saveHindiLearningUserContent
                        userContent.Select(userContent.Text.Length, 0)
                    End If
                    highlighWordOnlyNothingElse()
                End If
                ' The keystroke buffers and the mistake count start again for the new paragraph,
                ' and the index is stored as the revert target for the locked-lesson path.
                allTypedEnglishCharacters = ""
                allCharsInOneWord = ""
                totalWrongKeyPressed = 0
                lastLessonSelectedIndex = lessonCB.SelectedIndex
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a dash-separated list of the paragraph's characters, leaving out the character at
    ''' index 2 of the mangalSpace resource. For example "ab" gives "a-b-".
    ''' </summary>
    Private Function returnChars(ByVal str As String) As String
        Dim tempCharArray As String = ""
        For i = 0 To str.Length - 1
            If My.Resources.mangalSpace(2) = str.Chars(i) Then
            Else
                tempCharArray &= str.Chars(i) & "-"
            End If
        Next i
        Return tempCharArray
    End Function
#End Region

#Region "FUNCTIONS RELATED TO MATH"

    ''''''''''''''''''''''''''''timer
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Runs once per tick and rolls seconds into minutes at 60. Speeds use the number of
        ' characters in the box, with five characters counted as one word.
        ss = ss + 1
        totalSecond += 1
        If ss = 60 Then
            mm = mm + 1
            ss = 0
        End If
        timerLbl.Text = "Time : " & timeFormat(mm) & ":" & timeFormat(ss)
        Try
            ' Worked example: 150 characters at 01:30 gives 1.5 minutes, so 20 wpm, 100 cpm and
            ' 3600/90*150 = 6000 keystrokes per hour. Any arithmetic or conversion error leaves
            ' the labels unchanged.
            speedWPMLbl.Text = "Speed : " & Math.Round((userContent.Text.Length / 5) / (mm + (ss / 60)), 2) & " wpm"
            speedCPMLbl.Text = "Speed : " & Math.Round((userContent.Text.Length / (mm + (ss / 60))), 2) & " cpm"
            ksphLbl.Text = "KSPH : " & CInt(((3600 / ((mm * 60) + ss)) * userContent.Text.Length))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub pausePlayBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pausePlayBtn.Click
        ' Pausing stops the clock and disables the box, so no keystrokes can be made while time is
        ' frozen. Play re-enables both.
        If Timer1.Enabled = True Then
            Timer1.Enabled = False
            userContent.Enabled = False
            pausePlayBtn.Text = "Play"
        Else
            Timer1.Enabled = True
            userContent.Enabled = True
            pausePlayBtn.Text = "Pause"
        End If
    End Sub

    '''''''''''''function for linesinfo
    Private Sub findRTBLineInfo()
        ' Shows the font height, how many lines fit in the paragraph box and the line of its last
        ' character, then resizes the box to exactly five lines of the current font.
        Dim RTBTotalLines = (paraContent.Height / paraContent.Font.GetHeight())
        paraContent.Select(paraContent.Text.Length - 1, 1)      '////last char
        Dim textHaveTotalLines = paraContent.GetLineFromCharIndex(paraContent.SelectionStart)       '/// last char line
        MessageBox.Show("Font Height : " & paraContent.Font.GetHeight())
        MessageBox.Show("Total No of Lines RTB can have : " & RTBTotalLines)
        MessageBox.Show("Total No of Lines Present in RTB : " & textHaveTotalLines)
        paraContent.Height = paraContent.Font.GetHeight() * 5
    End Sub

    ''' <summary>
    ''' Pads single digits for the clock display, so 7 becomes "07". Larger values are returned
    ''' through an implicit conversion to string.
    ''' </summary>
    Private Function timeFormat(ByVal i As Integer) As String
        If i < 10 Then
            Return "0" & i
        End If
        Return i
    End Function

#End Region

#Region "FUNCTIONS RELATED TO WORD HIGHLIGHTER"
    ''' <summary>
    ''' Refreshes the word arrays of both boxes and records where each word starts. Slot 0 is 0 and
    ''' slot k holds the index of the k-th space, so "ab cd ef" gives 0, 2, 5. The array must have
    ''' more slots than the paragraph has spaces.
    ''' </summary>
    Private Sub findParaContentSpaceIndexArray()
        userContentStringArray = userContent.Text.Split(" ")
        paraContentStringArray = paraContent.Text.Split(" ")
        Dim counter As Integer = 0
        paraContentSpaceIndexArray(0) = 0
        Dim index As Integer = paraContent.Text.IndexOf(" ")
        Do Until index = -1                      ' ess loop ki wajah se array ki sari positions filled hojayengi
            counter += 1
            paraContentSpaceIndexArray(counter) = index
            index = paraContent.Text.IndexOf(" ", index + 1)
        Loop
    End Sub
#End Region

#Region "FUNCTIONS RELATED TO LEFT HAND RIGHT KEYBOARD"

    ''' <summary>
    ''' Returns every start position of charToCheck in the word. The first search starts at 0 and
    ''' each later one starts one past the previous hit, so "kaka" with "k" gives 0 and 2. No match
    ''' gives an empty list.
    ''' </summary>
    Private Function checkHowManyTimesParticularCharHas(ByVal highlightedWord As String, ByVal charToCheck As String) As ArrayList
        Dim tempIndex As Integer = 0
        Dim emptyArrayList As New ArrayList()
        While tempIndex <> -1
            tempIndex = highlightedWord.IndexOf(charToCheck, If(emptyArrayList.Count = 0, 0, tempIndex + 1))
            If tempIndex <> -1 Then
                emptyArrayList.Add(tempIndex)
            Else
                Exit While
            End If
        End While
        Return emptyArrayList
    End Function

    ''' <summary>
    ''' Searches the finger collections in a fixed order and uses the first match. The position
    ''' found in a character collection picks the key name at the same position in the matching
    ''' button-name collection.
    ''' </summary>
    Private Function findButtons(ByVal str As String) As HighlightButtonBean
        Dim btnString As String = ""
        Dim forWhichHand As String = ""
        Dim leftHandString As String = ""
        Dim rightHandString As String = ""
        Dim leftShift As Boolean = False
        Dim rightShift As Boolean = False
        Dim isWordSpecialChar As Boolean = False

        Dim tempBtn As Button = Nothing
        Try
            If leftHandLittleFinger.Contains(str) Then
                Dim tempIndex = leftHandLittleFinger.IndexOf(str)
                btnString = If(tempIndex <> -1, leftHandLittleFingerBtn(tempIndex), "")                  '////"" will never execute
                forWhichHand = "left hand little finger"
                leftHandString = "Other Files/left1.jpg"
                rightHandString = "Other Files/right.jpg"
                isWordSpecialChar = True
            ElseIf leftHandRingFinger.Contains(str) Then
                Dim tempIndex = leftHandRingFinger.IndexOf(str)
                btnString = If(tempIndex <> -1, leftHandRingFingerBtn(tempIndex), "")
                forWhichHand = "left hand ring finger"
                leftHandString = "Other Files/left2.jpg"
                rightHandString = "Other Files/right.jpg"
                isWordSpecialChar = True
            ElseIf leftHandMiddleFinger.Contains(str) Then
                Dim tempIndex = leftHandMiddleFinger.IndexOf(str)
                btnString = If(tempIndex <> -1, leftHandMiddleFingerBtn(tempIndex), "")
                forWhichHand = "left hand middle finger"
                leftHandString = "Other Files/left3.jpg"
                rightHandString = "Other Files/right.jpg"
                isWordSpecialChar = True
            ElseIf leftHandIndexFinger.Contains(str) Then
                Dim tempIndex = leftHandIndexFinger.IndexOf(str)
                btnString = If(tempIndex <> -1, leftHandIndexFingerBtn(tempIndex), "")
                forWhichHand = "left hand index finger"
                leftHandString = "Other Files/left4.jpg"
                rightHandString = "Other Files/right.jpg"
                isWordSpecialChar = True
            ElseIf rightHandLittleFinger.Contains(str) Then
                Dim tempIndex = rightHandLittleFinger.IndexOf(str)
                btnString = If(tempIndex <> -1, rightHandLittleFingerBtn(tempIndex), "")
                forWhichHand = "right hand little finger"
                leftHandString = "Other Files/left.jpg"
                rightHandString = "Other Files/right1.jpg"
                isWordSpecialChar = True
            ElseIf rightHandRingFinger.Contains(str) Then
                Dim tempIndex = rightHandRingFinger.IndexOf(str)
                btnString = If(tempIndex <> -1, rightHandRingFingerBtn(tempIndex), "")
                forWhichHand = "right hand ring finger"
                leftHandString = "Other Files/left.jpg"
                rightHandString = "Other Files/right2.jpg"
                isWordSpecialChar = True
            ElseIf rightHandMiddleFinger.Contains(str) Then
                Dim tempIndex = rightHandMiddleFinger.IndexOf(str)
                btnString = If(tempIndex <> -1, rightHandMiddleFingerBtn(tempIndex), "")
                forWhichHand = "right hand middle finger"
                leftHandString = "Other Files/left.jpg"
                rightHandString = "Other Files/right3.jpg"
                isWordSpecialChar = True
            ElseIf rightHandIndexFinger.Contains(str) Then
                Dim tempIndex = rightHandIndexFinger.IndexOf(str)
                btnString = If(tempIndex <> -1, rightHandIndexFingerBtn(tempIndex), "")
                forWhichHand = "right hand index finger"
                leftHandString = "Other Files/left.jpg"
                rightHandString = "Other Files/right4.jpg"
                isWordSpecialChar = True
            ElseIf leftHandLittleFingerCaps.Contains(str) Then
                Dim tempIndex = leftHandLittleFingerCaps.IndexOf(str)
                btnString = If(tempIndex <> -1, leftHandLittleFingerBtn(tempIndex), "")
                forWhichHand = "right hand little finger to press shift key and left hand little finger"
                leftHandString = "Other Files/left1.jpg"
                rightHandString = "Other Files/right1.jpg"
                leftShift = True
                isWordSpecialChar = True
            ElseIf leftHandRingFingerCaps.Contains(str) Then
                Dim tempIndex = leftHandRingFingerCaps.IndexOf(str)
                btnString = If(tempIndex <> -1, leftHandRingFingerBtn(tempIndex), "")
                forWhichHand = "right hand little finger to press shift key and left hand ring finger"
                leftHandString = "Other Files/left2.jpg"
                rightHandString = "Other Files/right1.jpg"
                leftShift = True
                isWordSpecialChar = True
            ElseIf leftHandMiddleFingerCaps.Contains(str) Then
                Dim tempIndex = leftHandMiddleFingerCaps.IndexOf(str)
                btnString = If(tempIndex <> -1, leftHandMiddleFingerBtn(tempIndex), "")
                forWhichHand = "right hand little finger to press shift key and left hand middle finger"
                leftHandString = "Other Files/left3.jpg"
                rightHandString = "Other Files/right1.jpg"
                leftShift = True
                isWordSpecialChar = True
            ElseIf leftHandIndexFingerCaps.Contains(str) Then
                Dim tempIndex = leftHandIndexFingerCaps.IndexOf(str)
                btnString = If(tempIndex <> -1, leftHandIndexFingerBtn(tempIndex), "")
                forWhichHand = "right hand little finger to press shift key and left hand index finger"
                leftHandString = "Other Files/left4.jpg"
                rightHandString = "Other Files/right1.jpg"
                leftShift = True
                isWordSpecialChar = True
            ElseIf rightHandLittleFingerCaps.Contains(str) Then
                Dim tempIndex = rightHandLittleFingerCaps.IndexOf(str)
                btnString = If(tempIndex <> -1, rightHandLittleFingerBtn(tempIndex), "")
                forWhichHand = "left hand little finger to press shift key and right hand little finger"
                leftHandString = "Other Files/left1.jpg"
                rightHandString = "Other Files/right1.jpg"
                rightShift = True
                isWordSpecialChar = True
            ElseIf rightHandRingFingerCaps.Contains(str) Then
                Dim tempIndex = rightHandRingFingerCaps.IndexOf(str)
                btnString = If(tempIndex <> -1, rightHandRingFingerBtn(tempIndex), "")
                forWhichHand = "left hand little finger to press shift key and right hand ring finger"
                leftHandString = "Other Files/left1.jpg"
                rightHandString = "Other Files/right2.jpg"
                rightShift = True
                isWordSpecialChar = True
            ElseIf rightHandMiddleFingerCaps.Contains(str) Then
                Dim tempIndex = rightHandMiddleFingerCaps.IndexOf(str)
                btnString = If(tempIndex <> -1, rightHandMiddleFingerBtn(tempIndex), "")
                forWhichHand = "left hand little finger to press shift key and right hand middle finger"
                leftHandString = "Other Files/left1.jpg"
                rightHandString = "Other Files/right3.jpg"
                rightShift = True
                isWordSpecialChar = True
            ElseIf rightHandIndexFingerCaps.Contains(str) Then
                Dim tempIndex = rightHandIndexFingerCaps.IndexOf(str)
                btnString = If(tempIndex <> -1, rightHandIndexFingerBtn(tempIndex), "")
                forWhichHand = "left hand little finger to press shift key and right hand index finger"
                leftHandString = "Other Files/left1.jpg"
                rightHandString = "Other Files/right4.jpg"
                rightShift = True
                isWordSpecialChar = True
            End If

            ' The key button is found by name anywhere on the form, for example "k" becomes
            ' "kBtn". An exception or a missing control leaves tempBtn as Nothing.
            Dim controlarray() As Control = Me.Controls.Find(btnString & "Btn", True)
            tempBtn = If(controlarray.Length > 0, CType(controlarray(0), Button), Nothing)
        Catch ex As Exception

        End Try


        ' A bean is always returned, even with no button, so callers must check btnName before
        ' using it.
        If tempBtn IsNot Nothing Then
            Return New HighlightButtonBean(tempBtn, "Use your " & forWhichHand & " to press " & str.ToUpper & " key.", leftHandString, rightHandString, rightShift, leftShift)
        Else
            Return New HighlightButtonBean(Nothing, "Use your " & forWhichHand & " to press " & str.ToUpper & " key.", leftHandString, rightHandString, rightShift, leftShift)
        End If
    End Function

    ''' <summary>
    ''' First clears the previous highlight, both shift keys and both hand pictures, then lights the
    ''' key for str. oldBtn must already refer to a control, because it is reset before anything
    ''' else.
    ''' </summary>
    Private Sub findKeyboardButton(ByVal str As String, ByVal highlightColor As System.Drawing.Color)
        If keyboardHighlightOnOff.Checked Then      '''''''/////////////If user unchecks highlight keyboard then keyboard ko simply ignore krdo no need to refresh
            oldBtn.BackColor = Color.Transparent
            leftShiftBtn.BackColor = Color.Transparent
            rightShiftBtn.BackColor = Color.Transparent
            infoLbl.BackColor = Color.Transparent  ''''''ise isliye liya ki wahaan miss hora tha jab unit load kroo
            setHandImage(leftHand, "Other Files/left.jpg")
            setHandImage(rightHand, "Other Files/right.jpg")
            Dim stringInfoText = infoLbl.Text
            If str = " " Then    '     space 
                spaceBtn.BackColor = highlightColor
                oldBtn = spaceBtn
                setHandImage(rightHand, "Other Files/right5.jpg")
                ' The label shows the button's name without its last three characters, so
                ' "spaceBtn" is shown as "SPACE".
                infoLbl.Text = "Use your right hand thumb to press " & oldBtn.Name.Substring(0, oldBtn.Name.Length - 3).ToUpper & " key."

            Else

                Dim highlightButtonBeanFunctionOutput As HighlightButtonBean = findButtons(str)
                Dim tempBtn As Button = highlightButtonBeanFunctionOutput.btnName

                ' When no button matches, the old highlight has already been cleared, so the
                ' keyboard is left with nothing lit and the previous info text.
                If tempBtn IsNot Nothing Then
                    tempBtn.BackColor = highlightColor
                    oldBtn = tempBtn
                    setHandImage(leftHand, highlightButtonBeanFunctionOutput.leftHand)
                    setHandImage(rightHand, highlightButtonBeanFunctionOutput.rightHand)
                    ' Only the shift key named by the lookup takes the highlight colour; the other
                    ' keeps the transparent colour set above.
                    leftShiftBtn.BackColor = If(highlightButtonBeanFunctionOutput.leftShift, highlightColor, leftShiftBtn.BackColor)
                    rightShiftBtn.BackColor = If(highlightButtonBeanFunctionOutput.rightShift, highlightColor, rightShiftBtn.BackColor)
                    infoLbl.Text = highlightButtonBeanFunctionOutput.infoText
                End If
            End If
        End If
    End Sub
    Private Sub setHandImage(ByVal hand As Control, ByVal path As String)
        ' The new image is assigned before the old one is disposed, so the control never paints a
        ' disposed image. Disposing also releases the file that Image.FromFile keeps open.
        Dim oldImage As Image = hand.BackgroundImage
        hand.BackgroundImage = Image.FromFile(path)
        If oldImage IsNot Nothing Then
            oldImage.Dispose()
        End If
    End Sub
    ''''''''''''''''''''''''''''''      private sub highlightkeyboard  ''''''''''''''''''''''''''
    Private Sub highlightKeyboardButton(ByVal str As String)
        Dim tempString As String = str
        ' Walks every control under TableLayoutPanel4 in tab order and colours green each button
        ' named str plus "Btn". Other buttons are left as they are.
        Dim ctrl As Control = TableLayoutPanel4.GetNextControl(TableLayoutPanel4, True)
        Do Until ctrl Is Nothing
            If TypeOf ctrl Is Button And ctrl.Name = tempString & "Btn" Then
                ctrl.BackColor = Color.Green
            End If
            ctrl = TableLayoutPanel4.GetNextControl(ctrl, True)
        Loop
    End Sub
    Private Sub showHideKeyboard()
        ' Sets the main layout rows by position. The percent rows add up to 100 in both states,
        ' 30+15+55 when the keyboard is shown and 50+50+0 when it is hidden, and the bottom fixed
        ' row collapses to 0 when hidden.
        Dim rowIndex As Integer = 0
        For Each x As RowStyle In TableLayoutPanel2.RowStyles
            Select Case rowIndex
                Case 0
                    x.SizeType = SizeType.Absolute
                    x.Height = 30
                Case 1
                    x.SizeType = SizeType.Percent
                    x.Height = If(showKeyboard.Checked, 30, 50)
                Case 2
                    x.SizeType = SizeType.Percent
                    x.Height = If(showKeyboard.Checked, 15, 50)
                Case 3
                    x.SizeType = SizeType.Percent
                    x.Height = If(showKeyboard.Checked, 55, 0)
                Case 4
                    x.SizeType = SizeType.Absolute
                    x.Height = If(showKeyboard.Checked, 27, 0)
            End Select
            rowIndex += 1
        Next
    End Sub

#End Region
End Class
