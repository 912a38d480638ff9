Partial Public Class EnglishKeyboardLayout
    Inherits System.Windows.Forms.Form

    'Objects used for the purpose of controle of the userContent 

    'Objects used for the purpose of controle of the paraContent 

    'these objects provide information about the position of first and second space to highlight that word in the para

    'this object holds the value of key that is going to be pressed

    'these controles are used for the purpose of Timimg of the lesson

    'these controle deals with the scrolling and flickering problems in the paraContent

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The speed formulas treat each tick as one second of typing.
        ss += 1
        totalSecond += 1
        ' Seconds wrap at 60 and carry into minutes.
        If ss = 60 Then
            mm += 1
            ss = 0
        End If
        timerLbl.Text = "Time : " + timeFormat(mm) + ":" + timeFormat(ss)
        Try
            ' Elapsed minutes are mm + ss / 60, so 45 characters after 1:30 give 45 / 5 / 1.5 = 6
            ' wpm and 30 cpm. Any exception is swallowed and the labels keep their previous text.
            speedWPMLbl.Text = "Speed : " & Math.Round((userContent.Text.Length / 5) / (mm + (ss / 60)), 2) & " wpm"
            speedCPMLbl.Text = "Speed : " & Math.Round((userContent.Text.Length) / (mm + (ss / 60)), 2) & " cpm"
            ' Keystrokes per hour scale the typed length up to 3600 seconds: 45 characters in 90
            ' seconds give 40 * 45 = 1800.
            ksphLbl.Text = "KSPH : " & CInt((3600 / ((mm * 60) + ss)) * userContent.Text.Length)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub pausePlayBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pausePlayBtn.Click
        If Timer1.Enabled = True Then
            ' Disabling userContent while paused stops typing from counting toward speed while the
            ' clock is stopped.
            Timer1.Enabled = False
            userContent.Enabled = False
            pausePlayBtn.Text = "Play"
        Else
            Timer1.Enabled = True
            userContent.Enabled = True
            pausePlayBtn.Text = "Pause"
        End If
    End Sub

    'part of code found on internet
    Private Sub findRTBLineInfo()
        'replace the name of if you rich textbox
        Dim intTotalLinesPossible As Single = paraContent.Height / paraContent.Font.GetHeight

        'set this string to last character of your text box
        paraContent.Select(paraContent.Text.Length - 1, 1)

        'in next line we are finding the line number of last character of text which will give us number of line we have in current content of rich textbox
        Dim currentNoOfLines As Integer = paraContent.GetLineFromCharIndex(paraContent.SelectionStart)

        MessageBox.Show("Font Height : " & paraContent.Font.GetHeight)

        MessageBox.Show("Total No of Lines RTB can have : " & intTotalLinesPossible)
        MessageBox.Show("Total No of Lines Present in RTB : " & currentNoOfLines)

        ' The height becomes exactly five lines of the current font.
        paraContent.Height = paraContent.Font.GetHeight * 5
    End Sub

    '---------------------------------------------------------------------------------------------------------------------
    'this method handles the formatting of time i.e it regulates the number of zero to be added to the values if that are below 10
    Private Function timeFormat(ByVal i As Int32) As String
        ' 7 gives "07" and 12 gives "12".
        If i < 10 Then
            Return "0" & i
        Else
            Return i
        End If
    End Function

    '-----------------------------------------------------------------------------------------------------------------
    'this method sets both the userContentStringArray and paraContentStringArray object at the start of the lesson typing
    Private Sub findParaContentSpaceIndexArray()
        'setting up a string array for the controle of userContent and parageContent
        userContentStringArray = userContent.Text.Split(" ")
        ' Splitting on a single space makes two adjacent spaces yield an empty entry, so word
        ' numbers here count spaces and stay aligned with paraContentSpaceIndexArray.
        paraContentStringArray = paraContent.Text.Split(" ")

        'initialise paraContentSpaceIndexArray to zero index position
        Dim i = 0
        'the first element of the paraContentSpaceIndexArray will be the first character of the compltely loaded para i-e position zero
        paraContentSpaceIndexArray(0) = 0
        'setting up of the next space index array of paraContent
        Dim index As Int32 = paraContent.Text.IndexOf(" ")

        While index <> -1
            i += 1
            paraContentSpaceIndexArray(i) = index
            index = paraContent.Text.IndexOf(" ", index + 1)
        End While
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    'this method handles the character-by-character highlighting of the paraContent
    Private Sub highlightCharacterByCharacter()
        Dim keyFont As New Font("Calibri", userContent.Font.Size, FontStyle.Regular)
        Dim keyFont2 As New Font("Calibri", userContent.Font.Size, FontStyle.Strikeout)

        'select and highlight the next character after the qurrent target character
        paraContent.Select(userContent.Text.Length, 1)
        paraContent.SelectionBackColor = Color.Yellow

        'find and highlight the next targeted key on the keyboard by specifying a characeter and color of the low intensive key
        'be careful to use green low intensive color so that it is different than the forcastbrush color.
        If userContent.Text.Length < paraContent.Text.Length Then
            ' The guard keeps the index inside the paragraph once every character is typed.
            findKeyboardButton(paraContent.Text(userContent.Text.Length), Color.Green)
        End If


        'highlight the previously typed character depending upon the range of characters to be highlighted.
        'if the userContent.Text.Length < paraContent.Text.Length, then only highlight the target character and if
        'userContent.Test.Length > paraContent.Test.Length i-e the userContents characters have alrlread finished, then do nothing.
        If userContent.Text.Length - 1 >= 1 And userContent.Text.Length <= paraContent.Text.Length Then

            'highlight and unhighligt the characters accordingly
            paraContent.Select(userContent.Text.Length - 1, 1)
            ' The last typed character is compared with the paragraph character at the same
            ' position.
            paraContent.SelectionColor = If(paraContent.Text(userContent.Text.Length - 1) = userContent.Text(userContent.Text.Length - 1), Color.Green, Color.Red)
            'if the user has made the least mistake then strick out the mistaken letters in the userContent
            If paraContent.Text(userContent.Text.Length - 1) <> userContent.Text(userContent.Text.Length - 1) Then
                userContent.Select(userContent.Text.Length - 1, 1)
                userContent.SelectionFont = keyFont2
                userContent.SelectionColor = Color.Red
            End If

            paraContent.SelectionBackColor = Color.Transparent
            ' After a backspace the stale yellow sits one past the new target, at Length + 1, so
            ' it is cleared here.
            paraContent.Select(userContent.Text.Length + 1, 1)
            paraContent.SelectionBackColor = Color.Transparent
            ' A zero-length selection at the caret resets the typing font, so the next character
            ' is not typed struck out in red.
            userContent.Select(userContent.Text.Length, 0)
            userContent.SelectionFont = keyFont
            userContent.SelectionColor = Color.Black

            'storing the currentLineNumber object -----------------------------------------------
            currentLineNumber = paraContent.GetLineFromCharIndex(userContent.Text.Length)


            ' Scrolling starts only once the target passes scrollingStartLineNumber - 1 and
            ' happens once per line change, so paraContent does not scroll on every keystroke.
            If (scrollingStartLineNumber - 1) < currentLineNumber Then
                If oldLineNumber <> currentLineNumber Then
                    oldLineNumber = currentLineNumber
                    ' ScrollToCaret scrolls to the last selection made in paraContent.
                    paraContent.ScrollToCaret()

                End If
            End If

        ElseIf userContent.Text.Length = 1 Then
            'userconent.Text.length = 1

            paraContent.Select(0, 1)
            paraContent.SelectionBackColor = Color.Transparent
            paraContent.SelectionColor = If(paraContent.Text(0) = userContent.Text(0), Color.Green, Color.Red)
            If paraContent.Text(0) <> userContent.Text(0) Then
                userContent.Select(0, 1)
                userContent.SelectionFont = keyFont2
                userContent.SelectionColor = Color.Red
            End If
            ' With one character typed, a stale yellow from a backspace sits at position 2.
            paraContent.Select(2, 1)
            paraContent.SelectionBackColor = Color.Transparent
            userContent.Select(2, 1)
            userContent.SelectionFont = keyFont
            userContent.SelectionColor = Color.Black

        ElseIf userContent.Text.Length = 0 Then
            'userconent.Text.length = 0
            paraContent.Select(0, 1)
            ' With nothing typed, the first character is the target and any yellow on the second,
            ' left by a backspace, is removed.
            paraContent.SelectionBackColor = Color.Yellow
            paraContent.Select(1, 1)
            paraContent.SelectionBackColor = Color.Transparent

        End If
        If userContent.Text.Length >= paraContent.Text.Length Then
            'userconent.Text.length >= paraContent.Text.length, this part is executed when the target character is greater than the
            'length of paraCOntent which is equivalent to userContent.Text.Length - 1
            If lessonCB.SelectedIndex >= My.Settings.englishLearningUnlockCount Then
                My.Settings.englishLearningUnlockCount = lessonCB.SelectedIndex + 1
            End If
            MessageBox.Show("Lesson Completed. Next Lesson is unlocked.")
        End If
    End Sub


    '--------------------------------------------------------------------------------------------------------------
    'this method handles the word-by-word highlighting of the paraContent
    Private Sub highlightWordByWord()

        'alogorithm--------------------------------------------------------------------------------------
        'if the number of userContent.Text.Split(" ").length - 1 > no. of paraContent.Text.Split(" ").length, then do nothing 
        'else -------------------------------------------------------------------------------------------
        'highlight the incoming word under consideration i.e from firstSpaceIndex to secondSpaceIndex.
        'unhighlight the previous word from paraContentSpaceIndexArray(paraContent.Text.Split(" ") - 2) to
        'paraContentSpaceIndexArray(paraContent.Text.Split(" ") - 1)
        'set the new value of the firstSpaceIndex to paraContentArray(paraContent.Text.Split(" ") - 1).
        'set the new value of the secondSpaceIndex to paraCOntent.Text.IndexOf(" ", firstSpaceIndex + 1)
        'if the number of userContent.Text.Split(" ").length = 1, then highlight the first word from firstSpaceIndex to firstSpaceIndex + secondSpaceIndex
        'this is a special case that needs to be highlighted in the beginning.
        'algorithm ends----------------------------------------------------------------------------------

        If userContent.Text.Split(" ").Length - 1 <= paraContent.Text.Split(" ").Length - 1 Then

            ' The previous word's yellow must be cleared with the old indexes before they are
            ' recomputed below.
            paraContent.Select(firstSpaceIndex, secondSpaceIndex - firstSpaceIndex)
            paraContent.SelectionBackColor = Color.Transparent

            ' The number of typed words less one is the current word number, and its space-index
            ' entry gives where that word starts.
            firstSpaceIndex = paraContentSpaceIndexArray(userContent.Text.Split(" ").Length - 1)
            secondSpaceIndex = paraContent.Text.IndexOf(" ", firstSpaceIndex + 1)

            ' The first word starts at position 0 rather than after a space, so its selection has
            ' no + 1.
            If userContent.Text.Split(" ").Length = 1 Then
                'firstSpaceIndex will always act as the first and the last space index position
                paraContent.Select(firstSpaceIndex, secondSpaceIndex - firstSpaceIndex)
                paraContent.SelectionBackColor = Color.Yellow
            Else
                ' IndexOf returns -1 for the last word, which then runs to the end of the text.
                If secondSpaceIndex = -1 Then
                    secondSpaceIndex = paraContent.Text.Length
                End If
                paraContent.Select(firstSpaceIndex + 1, secondSpaceIndex - (firstSpaceIndex + 1))
                paraContent.SelectionBackColor = Color.Yellow

                'storing the currentLineNumber object -----------------------------------------------
                currentLineNumber = paraContent.GetLineFromCharIndex((firstSpaceIndex + 1 + secondSpaceIndex) - (firstSpaceIndex + 1))

                If (scrollingStartLineNumber - 1) < currentLineNumber Then
                    If oldLineNumber <> currentLineNumber Then
                        oldLineNumber = currentLineNumber
                        paraContent.ScrollToCaret()
                    End If
                End If
            End If

            'defining some font variables
            Dim keyFont As New Font("Calibri", userContent.Font.Size, FontStyle.Regular)
            Dim keyFont2 As New Font("Calibri", userContent.Font.Size, FontStyle.Strikeout)

            ' This is the paragraph word at the same position as the word being typed.
            Dim charUnderCorrection As String = paraContent.Text.Split(" ")(userContent.Text.Split(" ").Length - 1)

            'if there is no userContent.Text length then this part of condition must not be called
            Dim charIndexUnderCorrection As Integer
            Dim userContentStringArray As String() = userContent.Text.Split(" ")
            Dim userLastWord As String = userContentStringArray(userContentStringArray.Length - 1)
            ' Characters typed so far in the current word; zero means a space was just typed.
            charIndexUnderCorrection = userLastWord.Length

            If userContent.Text.Length >= 1 Then
                If charIndexUnderCorrection = 0 Then
                ElseIf charIndexUnderCorrection <= charUnderCorrection.Length Then
                    ' Typing "cx" against "cat" compares 'a' with 'x' and strikes out the x.
                    If charUnderCorrection(charIndexUnderCorrection - 1) = userContent.Text(userContent.Text.Length - 1) Then
                        userContent.Select(userContent.Text.Length - 1, 1)
                        userContent.SelectionFont = keyFont
                        userContent.SelectionColor = Color.Black
                        userContent.Select(userContent.Text.Length, 0)
                        userContent.SelectionFont = keyFont
                        userContent.SelectionColor = Color.Black
                    Else
                        userContent.Select(userContent.Text.Length - 1, 1)
                        userContent.SelectionFont = keyFont2
                        userContent.SelectionColor = Color.Red
                        userContent.Select(userContent.Text.Length, 0)
                        userContent.SelectionFont = keyFont
                        userContent.SelectionColor = Color.Black
                    End If
                End If
            End If

            'traversing ends in the working of the character -----------------------------------
            'else the code to traverse to the last character of the current word.
            'this function either tracks the next character or cursor_step
            If charIndexUnderCorrection < charUnderCorrection.Length Then
                targetCharacter = charUnderCorrection(charIndexUnderCorrection)
                findKeyboardButton(targetCharacter, Color.Green)
            ElseIf charIndexUnderCorrection = charUnderCorrection.Length Then
                targetCharacter = " "
                findKeyboardButton(" ", Color.Green)
            Else
                userContent.Select(userContent.Text.Length - 1, 1)
                userContent.SelectionFont = keyFont2
                userContent.SelectionColor = Color.Red
                userContent.Select(userContent.Text.Length, 0)
                userContent.SelectionFont = keyFont
                userContent.SelectionColor = Color.Black
                targetCharacter = " "
                findKeyboardButton(" ", Color.Green)
            End If

        End If


        ' Once a space ends a word, the finished paragraph word turns green on an exact match and
        ' red otherwise.
        If userContent.Text.Split(" ").Length - 2 <= paraContent.Text.Split(" ").Length - 2 And userContent.Text.EndsWith(" ") Then

            'this condition handles the highlighting and unhighliting of the previous word and it also strikes off the
            'mistaken characters as soon as the previous word is done.
            Dim userContentStringArray As String() = userContent.Text.Split(" ")
            Dim lastSpaceIndex As Int32 = paraContentSpaceIndexArray(userContent.Text.Split(" ").Length - 2)
            Dim nextSpaceIndex As Int32 = paraContent.Text.IndexOf(" ", lastSpaceIndex + 1)

            If userContent.Text.Split(" ").Length = 2 Then
                paraContent.Select(lastSpaceIndex, nextSpaceIndex - lastSpaceIndex)
                ' paraContentStringArray must have been filled by findParaContentSpaceIndexArray
                ' after the paragraph text was loaded.
                paraContent.SelectionColor = If(paraContentStringArray(userContentStringArray.Length - 2) = userContentStringArray(userContentStringArray.Length - 2), Color.Green, Color.Red)
            Else
                If secondSpaceIndex = -1 Then
                    secondSpaceIndex = paraContent.Text.Length
                End If
                paraContent.Select(lastSpaceIndex + 1, nextSpaceIndex - (lastSpaceIndex + 1))
                paraContent.SelectionColor = If(paraContentStringArray(userContentStringArray.Length - 2) = userContentStringArray(userContentStringArray.Length - 2), Color.Green, Color.Red)
            End If
        End If

        Static lessonCompletedShown As Boolean
        ' A space typed after the last word makes the typed split one longer than the paragraph's.
        If userContent.Text.Split(" ").Length = paraContent.Text.Split(" ").Length + 1 And userContent.Text.EndsWith(" ") Then
            'typing of the last word
            Dim lastSpaceIndex As Int32 = paraContentSpaceIndexArray(userContent.Text.Split(" ").Length - 2)
            Dim userContentStringArray As String() = userContent.Text.Split(" ")
            Dim lastWord As String = userContentStringArray(userContentStringArray.Length - 2)

            paraContent.Select(lastSpaceIndex, paraContent.Text.Length)
            paraContent.SelectionColor = If(paraContentStringArray(userContentStringArray.Length - 2) = lastWord, Color.Green, Color.Red)

            If lessonCB.SelectedIndex >= My.Settings.englishLearningUnlockCount Then
                My.Settings.englishLearningUnlockCount = lessonCB.SelectedIndex + 1
            End If
            If Not lessonCompletedShown Then
                MessageBox.Show("Lesson Completed. Next Lesson is unlocked.")
            End If
            lessonCompletedShown = True
        ElseIf userContent.Text.Split(" ").Length > paraContent.Text.Split(" ").Length Then
            'executed when the lesson is nearing the end.
            If lessonCB.SelectedIndex >= My.Settings.englishLearningUnlockCount Then
                My.Settings.englishLearningUnlockCount = lessonCB.SelectedIndex + 1
            End If
            If Not lessonCompletedShown Then
                MessageBox.Show("Lesson Completed. Next Lesson is unlocked.")
            End If
            lessonCompletedShown = True
        Else
            lessonCompletedShown = False
        End If
    End Sub

    '-----------------------------------------------------------------------------------------------------------
    'this method returns the index of last to the last space (last but one space) occured in the word sentence determined by user
    Private Function lastToLastIndexOf(ByVal str As String) As Int32
        ' Starting at Length - 2 skips a trailing space: "ab cd " returns 2. Position 0 is never
        ' tested, so 0 comes back when no earlier space exists, and strings shorter than two
        ' characters return a negative value.
        Dim i As Int32 = str.Length - 2
        While i > 0
            If str(i) = " " Then
                Return i
            End If
            i -= 1
        End While
        Return i
    End Function

End Class
