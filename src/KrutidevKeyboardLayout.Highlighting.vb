' Runs a timed typing drill. A timer updates the elapsed time and speed figures from the length of
' the text typed in userContent, while the highlighting routines compare that text with the lesson
' in paraContent and colour matches, mistakes and the next expected key. There are two comparison
' modes: one by character position, and one by word that relies on the space positions and word
' arrays that findParaContentSpaceIndexArray fills. The word mode keeps the current word's bounds
' in firstSpaceIndex and secondSpaceIndex between calls so that it can clear the old highlight
' first. Both modes raise the saved unlock count once the typed text reaches the end of the
' lesson.
Partial Public Class KrutidevKeyboardLayout
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ss += 1
        totalSecond += 1

        ' Seconds roll over into minutes at 60, but minutes have no upper wrap, so mm can pass 99
        ' and be shown with three digits.
        If ss = 60 Then
            mm += 1
            ss = 0
        End If

        timerLbl.Text = "Time : " & timeFormat(mm) & ":" & timeFormat(ss)

        ' Rates use elapsed minutes as mm + ss/60. For example, 100 typed characters at 1:30 give
        ' 1.5 minutes, so 20 words / 1.5 = 13.33 wpm, 66.67 cpm, and KSPH = 3600/90 * 100 = 4000.
        ' Any exception here is swallowed and leaves the labels at their previous text.
        Try
            speedWPMLbl.Text = "Speed : " & Math.Round(((userContent.Text.Length / 5) / (mm + (ss / 60))), 2) & " wpm"
            speedCPMLbl.Text = "Speed : " & Math.Round(userContent.Text.Length / (mm + (ss / 60)), 2) & " cpm"
            ksphLbl.Text = "KSPH : " & CInt((3600 / ((mm * 60) + ss)) * (userContent.Text.Length))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub pausePlayBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pausePlayBtn.Click
        ' Stopping the timer and disabling the input together keeps typing from going on while the
        ' clock is frozen, so the speed figures stay consistent.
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

    Private Sub findRTBLineInfo()

        ' Estimates how many lines fit by dividing the control height by the font's line height,
        ' then finds the line index of the last character by selecting it. It shows both values
        ' and finally resizes the box to exactly five lines.
        Dim totalLineInRTB As Single = paraContent.Height / (paraContent.Font.GetHeight)

        paraContent.Select(paraContent.Text.Length - 1, 1)
        Dim currLineIndexInRTB As Integer = paraContent.GetLineFromCharIndex(paraContent.SelectionStart)
        MessageBox.Show("Font Height : " & paraContent.Font.GetHeight)
        MessageBox.Show("Total No of Lines RTB can have : " & totalLineInRTB)
        MessageBox.Show("Total No of Lines Present in RTB : " & currLineIndexInRTB)
        paraContent.Height = paraContent.Font.GetHeight * 5
    End Sub

    Private Function timeFormat(ByVal i As Integer) As String
        ' Pads single-digit values with a leading zero, so 7 becomes "07" and 12 stays "12".
        If i < 10 Then
            timeFormat = "0" & i
        Else
            timeFormat = i
        End If
    End Function

    Private Sub findParaContentSpaceIndexArray()
        ' Caches the word arrays of both boxes; highlightWordByWord later compares finished words
        ' against paraContentStringArray.
        userContentStringArray = userContent.Text.Split(" ")
        paraContentStringArray = paraContent.Text.Split(" ")

        Dim SI As Integer = 0
        ' Slot 0 holds 0 and slot k holds the position of the k-th space, so slot k marks the
        ' start boundary of word k. For "ab cd ef" the slots are 0, 2 and 5. The array needs at
        ' least as many slots as the lesson has words.
        paraContentSpaceIndexArray(0) = 0

        Dim i As Integer = paraContent.Text.IndexOf(" ")
        While i <> -1
            SI += 1
            paraContentSpaceIndexArray(SI) = i
            i = paraContent.Text.IndexOf(" ", i + 1)
        End While

    End Sub

    Private Sub highlightCharacterByCharacter()

        Dim highlightFt As New Font("Kruti Dev 010", userContent.Font.Size, FontStyle.Regular)
        Dim UnhighlightFt As New Font("Kruti Dev 010", userContent.Font.Size, FontStyle.Strikeout)
        ' The typed length is the index of the next expected lesson character, so that character
        ' gets a yellow background and its keyboard key is marked green.
        paraContent.Select(userContent.Text.Length, 1)
        paraContent.SelectionBackColor = Color.Yellow
        If userContent.Text.Length < paraContent.Text.Length Then
            findKeyboardButton(paraContent.Text.Chars(userContent.Text.Length), Color.Green)
        End If

        ' This branch needs at least two typed characters and no more typed characters than the
        ' lesson has.
        If userContent.Text.Length - 1 >= 1 And userContent.Text.Length <= paraContent.Text.Length Then
            ' Colours the most recently typed lesson position green or red, and strikes through a
            ' wrong character in the input in red.
            paraContent.Select(userContent.Text.Length - 1, 1)
            If paraContent.Text.Chars(userContent.Text.Length - 1) = userContent.Text.Chars(userContent.Text.Length - 1) Then
                paraContent.SelectionColor = Color.Green
            Else
                paraContent.SelectionColor = Color.Red


            End If

            If paraContent.Text.Chars(userContent.Text.Length - 1) <> userContent.Text.Chars(userContent.Text.Length - 1) Then
                userContent.Select(userContent.Text.Length - 1, 1)
                userContent.SelectionFont = UnhighlightFt
                userContent.SelectionColor = Color.Red
            End If

            ' Clears the background at the just-typed position and one past the next position,
            ' which removes a stale highlight after the caret moves back or forward.
            paraContent.SelectionBackColor = Color.Transparent
            paraContent.Select(userContent.Text.Length + 1, 1)
            paraContent.SelectionBackColor = Color.Transparent
            ' Resets the caret's formatting so the next typed character starts regular and black
            ' instead of inheriting the strikeout.
            userContent.Select(userContent.Text.Length, 0)
            userContent.SelectionFont = highlightFt
            userContent.SelectionColor = Color.Black
            currentLineNumber = paraContent.GetLineFromCharIndex(userContent.Text.Length)
            ' Scrolls only once the current line reaches scrollingStartLineNumber - 1, and only
            ' once per line change, tracked through oldLineNumber.
            If (scrollingStartLineNumber - 1) < currentLineNumber Then
                If oldLineNumber <> currentLineNumber Then
                    oldLineNumber = currentLineNumber
                    paraContent.ScrollToCaret()
                End If

            End If
        ElseIf userContent.Text.Length = 1 Then
            ' With a single typed character the comparison is fixed at index 0.
            paraContent.Select(0, 1)
            paraContent.SelectionBackColor = Color.Transparent
            If paraContent.Text.Chars(0) = userContent.Text.Chars(0) Then
                paraContent.SelectionColor = Color.Green
            Else
                paraContent.SelectionColor = Color.Red
            End If
            If paraContent.Text.Chars(0) <> userContent.Text.Chars(0) Then
                userContent.Select(0, 1)
                userContent.SelectionFont = UnhighlightFt
                userContent.SelectionColor = Color.Red
            End If
            paraContent.Select(2, 1)
            paraContent.SelectionBackColor = Color.Transparent
            userContent.Select(2, 1)
            userContent.SelectionFont = highlightFt
            userContent.SelectionColor = Color.Black

        ElseIf userContent.Text.Length = 0 Then
            ' With empty input, which also happens after deleting everything, the first lesson
            ' character is highlighted again and the second is cleared.
            paraContent.Select(0, 1)
            paraContent.SelectionBackColor = Color.Yellow
            paraContent.Select(1, 1)
            paraContent.SelectionBackColor = Color.Transparent

        End If
        ' The unlock count only ever rises, to the selected lesson index + 1. This check runs on
        ' every call, so the message appears each time the typed length is at or past the lesson
        ' length.
        If userContent.Text.Length >= paraContent.Text.Length Then
            If lessonCB.SelectedIndex < My.Settings.krutidevLearningUnlockCount Then

            Else
                My.Settings.krutidevLearningUnlockCount = lessonCB.SelectedIndex + 1
            End If
            MessageBox.Show("Lesson Completed. Next Lesson is unlocked.")
        End If
    End Sub

    Private Sub highlightWordByWord()

        ' The word index is the number of spaces typed, Split(" ").Length - 1, so typing "ab cd"
        ' puts the user on word 1.
        If userContent.Text.Split(" ").Length - 1 <= paraContent.Text.Split(" ").Length - 1 Then

            ' Clears the previous word's yellow using the bounds stored by the last call, then
            ' loads the bounds of the current word.
            paraContent.Select(firstSpaceIndex, secondSpaceIndex - firstSpaceIndex)
            paraContent.SelectionBackColor = Color.Transparent
            firstSpaceIndex = paraContentSpaceIndexArray(userContent.Text.Split(" ").Length - 1)
            secondSpaceIndex = paraContent.Text.IndexOf(" ", firstSpaceIndex + 1)


            If userContent.Text.Split(" ").Length = 1 Then ' first word
                ' The first word starts at slot 0 with no leading space; later words start one
                ' past their leading space.
                paraContent.Select(firstSpaceIndex, secondSpaceIndex - firstSpaceIndex)
                paraContent.SelectionBackColor = Color.Yellow
            Else

                ' The last lesson word has no space after it, so its end becomes the text length.
                If secondSpaceIndex = -1 Then
                    secondSpaceIndex = paraContent.Text.Length
                End If
                paraContent.Select(firstSpaceIndex + 1, secondSpaceIndex - (firstSpaceIndex + 1))
                paraContent.SelectionBackColor = Color.Yellow


                ' This index reduces to secondSpaceIndex, which is the end of the current word.
                currentLineNumber = paraContent.GetLineFromCharIndex(firstSpaceIndex + 1 + secondSpaceIndex - (firstSpaceIndex + 1))
                If (scrollingStartLineNumber - 1) < currentLineNumber Then
                    If oldLineNumber <> currentLineNumber Then
                        oldLineNumber = currentLineNumber
                        paraContent.ScrollToCaret()
                    End If

                End If
            End If

            Dim highlightFt As New Font("Kruti Dev 010", userContent.Font.Size, FontStyle.Regular)
            Dim UnhighlightFt As New Font("Kruti Dev 010", userContent.Font.Size, FontStyle.Strikeout)

            'check each character with paracontent when user types in firstwordlength part


            Dim targetWord As String = paraContent.Text.Split(" ")(userContent.Text.Split(" ").Length - 1)
            Dim userCurrentWord As String() = userContent.Text.Split(" ")
            ' targetIndex is the length of the partial word being typed. With target "ke" and
            ' typed "k", targetIndex is 1, and target character 0 is compared with the last typed
            ' character.
            Dim targetIndex As Integer = userCurrentWord(userCurrentWord.Length - 1).Length


            If userContent.Text.Length >= 1 Then ' for all but not for 1 exception
                ' A targetIndex of 0 means the last key was a space, so there is no character to
                ' compare.
                If targetIndex = 0 Then 'for omiting exception
                Else
                    If targetIndex <= targetWord.Length Then '  dont do when > 

                        If targetWord.Chars(targetIndex - 1) = userContent.Text.Chars(userContent.Text.Length - 1) Then
                            userContent.Select(userContent.Text.Length - 1, 1)
                            userContent.SelectionFont = highlightFt
                            userContent.SelectionColor = Color.Black

                            userContent.Select(userContent.Text.Length, 0)
                            userContent.SelectionFont = highlightFt
                            userContent.SelectionColor = Color.Black

                        Else
                            userContent.Select(userContent.Text.Length - 1, 1)
                            userContent.SelectionFont = UnhighlightFt
                            userContent.SelectionColor = Color.Red

                            userContent.Select(userContent.Text.Length, 0)
                            userContent.SelectionFont = highlightFt
                            userContent.SelectionColor = Color.Black

                        End If

                    End If
                End If
            End If

            ' The hint shows the word's next character, or a space once the word is complete;
            ' over-typing strikes out the extra character and still hints a space.
            If targetIndex < targetWord.Length Then
                targetCharacter = targetWord.Chars(targetIndex)
                findKeyboardButton(targetCharacter, Color.Green)
            ElseIf targetIndex = targetWord.Length Then
                targetCharacter = " "
                findKeyboardButton(" ", Color.Green)
            Else

                userContent.Select(userContent.Text.Length - 1, 1)
                userContent.SelectionFont = UnhighlightFt
                userContent.SelectionColor = Color.Red

                userContent.Select(userContent.Text.Length, 0)
                userContent.SelectionFont = highlightFt
                userContent.SelectionColor = Color.Black
                targetCharacter = " "
                findKeyboardButton(" ", Color.Green)
            End If

        End If

        ' When the input ends with a space, the word just finished, at index Length - 2, is
        ' coloured green or red in the lesson by whole-word comparison.
        If (userContent.Text.Split(" ").Length - 2 <= paraContent.Text.Split(" ").Length - 2) And userContent.Text.EndsWith(" ") Then ' to solve delete space error
            Dim userTextArray As String() = userContent.Text.Split(" ")
            Dim userTextArrayForSpaceIndex As String = userTextArray(userTextArray.Length - 2)

            Dim loc As Integer = paraContentSpaceIndexArray(userContent.Text.Split(" ").Length - 2)



            Dim locSecond As Integer = paraContent.Text.IndexOf(" ", loc + 1)

            If userContent.Text.Split(" ").Length = 2 Then
                paraContent.Select(loc, locSecond - loc)
                If paraContentStringArray(userTextArray.Length - 2) = userTextArrayForSpaceIndex Then
                    paraContent.SelectionColor = Color.Green
                Else
                    paraContent.SelectionColor = Color.Red
                End If

            Else

                If secondSpaceIndex = -1 Then
                    secondSpaceIndex = paraContent.Text.Length
                End If
                paraContent.Select(loc + 1, locSecond - (loc + 1))
                If paraContentStringArray(userTextArray.Length - 2) = userTextArrayForSpaceIndex Then
                    paraContent.SelectionColor = Color.Green
                Else
                    paraContent.SelectionColor = Color.Red
                End If

            End If

        End If

        ' Static keeps this flag across calls, so the completion message shows once and appears
        ' again only after the input drops back below completion.
        Static lessonCompletedShown As Boolean
        ' This branch matches when the final lesson word has been followed by a space, so
        ' everything from that word's boundary to the end is coloured.
        If userContent.Text.Split(" ").Length = paraContent.Text.Split(" ").Length + 1 And userContent.Text.EndsWith(" ") Then
            Dim loc As Integer = paraContentSpaceIndexArray(userContent.Text.Split(" ").Length - 2)
            Dim userTextArray As String() = userContent.Text.Split(" ")
            Dim userTextArrayForSpaceIndex As String = userTextArray(userTextArray.Length - 2)

            paraContent.Select(loc, paraContent.Text.Length)
            If paraContentStringArray(userTextArray.Length - 2) = userTextArrayForSpaceIndex Then
                paraContent.SelectionColor = Color.Green
            Else
                paraContent.SelectionColor = Color.Red
            End If

            If lessonCB.SelectedIndex < My.Settings.krutidevLearningUnlockCount Then

            Else
                My.Settings.krutidevLearningUnlockCount = lessonCB.SelectedIndex + 1
            End If
            If Not lessonCompletedShown Then
                MessageBox.Show("Lesson Completed. Next Lesson is unlocked.")
            End If
            lessonCompletedShown = True
        ElseIf userContent.Text.Split(" ").Length > paraContent.Text.Split(" ").Length Then

            If lessonCB.SelectedIndex < My.Settings.krutidevLearningUnlockCount Then

            Else

                My.Settings.krutidevLearningUnlockCount = lessonCB.SelectedIndex + 1

            End If
            If Not lessonCompletedShown Then
                MessageBox.Show("Lesson Completed. Next Lesson is unlocked.")
            End If
            lessonCompletedShown = True
        Else
            lessonCompletedShown = False
        End If
    End Sub


    Private Function lastToLastIndexOf(ByVal str As String) As Integer
        Dim i As Integer
        ' Scans backward from the second-to-last character down to index 1. A trailing space at
        ' the very end is ignored, so "ab cd" returns 2.
        For i = str.Length - 2 To 1 Step -1
            If str(i) = " " Then
                Return i
            End If
        Next
        ' With no space found the loop exits with i at 0. For strings of length 2 or less the loop
        ' never runs and the result is str.Length - 2.
        lastToLastIndexOf = i
    End Function


End Class
