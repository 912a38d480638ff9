Partial Public Class RemingtonKeyboardLayout
    Inherits System.Windows.Forms.Form

    Private Sub highlighWordOnlyNothingElse()
        Dim highlight As String = ""
        Dim spaceBetweenFirstAndSecondWord As Integer
        Dim indexOfWordFromEndOfPara As Integer
        Dim firstSpaceIndexOfFinalWord As Integer
        Dim totalNoOfWordsTyped As Integer = userContent.Text.Split(" ").Length
        Dim totalNoOfWordsInPara As Integer = paraContent.Text.Split(" ").Length
        ' Split leaves an empty last piece after a trailing space, hence the -1. Ten words and a
        ' space give 11 pieces and a count of floor(10/10) = 1.
        lessonTypedCounterLbl.Text = "Lesson Typed Count : " & Math.Floor((totalNoOfWordsTyped - 1) / totalNoOfWordsInPara) & "/" & My.Settings.learningLessonMandatory

        ' This lags one piece behind the label. With 10 words and 11 pieces (ten words plus a
        ' trailing space) it gives floor(9/10) = 0, so the finished-repetition branch adds the 1
        ' itself.
        userTypedLessonCount = Math.Floor((totalNoOfWordsTyped - If(totalNoOfWordsTyped <> 1, 2, 1)) / totalNoOfWordsInPara)
        'end here is Zero. This condition will not work when end is zero so making it 1.
        If (totalNoOfWordsTyped = 0) Then
            totalNoOfWordsTyped = 1
        ElseIf (totalNoOfWordsTyped <> totalNoOfWordsInPara * (userTypedLessonCount + 1) + 1) Then
            totalNoOfWordsTyped = totalNoOfWordsTyped Mod totalNoOfWordsInPara
            If totalNoOfWordsTyped = 0 Then
                totalNoOfWordsTyped = totalNoOfWordsInPara
            End If
        Else
            totalNoOfWordsTyped = totalNoOfWordsInPara + 1
        End If
        If ((totalNoOfWordsTyped - 1) <= (totalNoOfWordsInPara - 1)) Then
            'This method select the text with color.
            paraContent.Select(firstSpaceIndex, secondSpaceIndex - firstSpaceIndex)
            ' This runs before the indices are overwritten below, so it clears the previous word's
            ' highlight.
            paraContent.SelectionBackColor = Color.Transparent
            firstSpaceIndex = paraContentSpaceIndexArray(totalNoOfWordsTyped - 1)
            ' IndexOf gives -1 after the last word. The Else branch below replaces that with the
            ' text length.
            secondSpaceIndex = paraContent.Text.IndexOf(" ", firstSpaceIndex + 1)
            ' The first word has no leading space, so its selection starts at the stored index
            ' itself. Later words start one past it to leave out the space.
            If (totalNoOfWordsTyped = 1) Then
                paraContent.Select(firstSpaceIndex, secondSpaceIndex - firstSpaceIndex)
                paraContent.SelectionBackColor = Color.Yellow
            Else
                If secondSpaceIndex = -1 Then
                    secondSpaceIndex = paraContent.Text.Length
                End If
                paraContent.Select(firstSpaceIndex + 1, secondSpaceIndex - (firstSpaceIndex + 1))
                paraContent.SelectionBackColor = Color.Yellow
                ' The line is taken at the end of the highlighted word, so a word wrapped onto the
                ' next line counts as being on that line.
                currentLineNumber = paraContent.GetLineFromCharIndex(secondSpaceIndex)
                'It should go one line in advance to highlight the second line. it is my trick. once i reach the second word in motherboard. 
                ' i have to highlight the second word in paracontent but as its not visible yet i won't highlight it. So i shift line a head
                'till i have 2 line save region below filled with line and now i am on line 1 where as i should be on line 2 to highlight the 
                'second line carefully i just add 1 here. Little hack :(
                If scrollingStartLineNumber - 1 < currentLineNumber Then
                    ' Scrolls only once per new line. Without oldLineNumber, every keystroke on
                    ' that line would scroll again.
                    If oldLineNumber <> currentLineNumber Then
                        oldLineNumber = currentLineNumber
                        paraContent.ScrollToCaret()
                    End If
                End If
            End If
            highlight = paraContent.Text.Split(" ")(totalNoOfWordsTyped - 1)
            checkIfHighlightedWordIsNotEmpty_FindEnglishConvertedWordEtc(highlight)
        End If

        'Enter pressed in user content box  - meaning it will point to the highlighted end of line word in message box convert it to english
        'and then run it through switch again to highlight the first word of next line.
        If (totalNoOfWordsTyped - 2 <= (totalNoOfWordsInPara - 2)) And userContent.Text.EndsWith(" ") Then
            Dim tempUserTextSplit() As String = userContent.Text.Split(" ")
            indexOfWordFromEndOfPara = tempUserTextSplit.Length - 2
            Dim wordTypedByUserAt_totalNoOfwordsTyped As String = tempUserTextSplit(indexOfWordFromEndOfPara)
            ' Mod maps the position in the typed text back to a paragraph word during later
            ' repetitions. With 10 words, piece 13 is word 3.
            indexOfWordFromEndOfPara = indexOfWordFromEndOfPara Mod totalNoOfWordsInPara
            ' totalNoOfWordsTyped - 2 is the finished word, since the count includes the empty
            ' trailing piece.
            firstSpaceIndexOfFinalWord = paraContentSpaceIndexArray(totalNoOfWordsTyped - 2)
            Dim secondSpaceIndexOfFinalWord As Integer = paraContent.Text.IndexOf(" ", firstSpaceIndexOfFinalWord + 1)
            ' A count of 2 means the finished word is the paragraph's first, which has no leading
            ' space to skip.
            If totalNoOfWordsTyped = 2 Then
                paraContent.Select(firstSpaceIndexOfFinalWord, secondSpaceIndexOfFinalWord - firstSpaceIndexOfFinalWord)
                paraContent.SelectionColor = If(remingtonKeyboard.checkWordCharacters(paraContentStringArray(indexOfWordFromEndOfPara), wordTypedByUserAt_totalNoOfwordsTyped), Color.Green, Color.Red)
            Else
                If secondSpaceIndex = -1 Then
                    secondSpaceIndex = paraContent.Text.Length
                End If
                paraContent.Select(firstSpaceIndexOfFinalWord + 1, secondSpaceIndexOfFinalWord - (firstSpaceIndexOfFinalWord + 1))
                paraContent.SelectionColor = If(remingtonKeyboard.checkWordCharacters(paraContentStringArray(indexOfWordFromEndOfPara), wordTypedByUserAt_totalNoOfwordsTyped), Color.Green, Color.Red)
            End If
        End If
        ' The last word of a repetition has just been finished. This grades it, counts the
        ' repetition and moves the highlight back to the first word.
        If ((totalNoOfWordsTyped = totalNoOfWordsInPara + 1) And userContent.Text.EndsWith(" ")) Then
            spaceBetweenFirstAndSecondWord = paraContentSpaceIndexArray(totalNoOfWordsTyped - 2)
            Dim tempUserTextSplit() As String = userContent.Text.Split(" ")
            indexOfWordFromEndOfPara = tempUserTextSplit.Length - 2
            Dim wordTypedByUserAt_totalNoOfwordsTyped As String = tempUserTextSplit(indexOfWordFromEndOfPara)
            ' Maps to the last paragraph word. With 10 words, 21 pieces and a count of 1 give 19 -
            ' 10 = 9.
            indexOfWordFromEndOfPara = indexOfWordFromEndOfPara - userTypedLessonCount * totalNoOfWordsInPara
            paraContent.Select(spaceBetweenFirstAndSecondWord, paraContent.Text.Length)
            paraContent.SelectionColor = If(remingtonKeyboard.checkWordCharacters(paraContentStringArray(indexOfWordFromEndOfPara), wordTypedByUserAt_totalNoOfwordsTyped), Color.Green, Color.Red)
            ' Incremented here because the value computed at the top of the method still excludes
            ' the repetition just finished.
            userTypedLessonCount += 1
            paraContent.Select(firstSpaceIndex, secondSpaceIndex - firstSpaceIndex)
            paraContent.SelectionBackColor = Color.Transparent
            firstSpaceIndex = paraContentSpaceIndexArray(totalNoOfWordsTyped - totalNoOfWordsInPara - 1)
            secondSpaceIndex = paraContent.Text.IndexOf(" ", firstSpaceIndex + 1)
            paraContent.Select(firstSpaceIndex, secondSpaceIndex - firstSpaceIndex)
            paraContent.SelectionBackColor = Color.Yellow
            ' totalNoOfWordsTyped is the paragraph length + 1 here, so this picks word 0.
            highlight = paraContent.Text.Split(" ")(totalNoOfWordsTyped - totalNoOfWordsInPara - 1)
            checkIfHighlightedWordIsNotEmpty_FindEnglishConvertedWordEtc(highlight)
        ElseIf (totalNoOfWordsTyped > totalNoOfWordsInPara) Then
            paraContent.Select(firstSpaceIndex, secondSpaceIndex - firstSpaceIndex)
            paraContent.SelectionBackColor = Color.Transparent
            firstSpaceIndex = paraContentSpaceIndexArray(totalNoOfWordsTyped - totalNoOfWordsInPara - 1)
            secondSpaceIndex = paraContent.Text.IndexOf(" ", firstSpaceIndex + 1)
            paraContent.Select(firstSpaceIndex, secondSpaceIndex - firstSpaceIndex)
            paraContent.SelectionBackColor = Color.Yellow
            highlight = paraContent.Text.Split(" ")(totalNoOfWordsTyped - totalNoOfWordsInPara - 1)
            checkIfHighlightedWordIsNotEmpty_FindEnglishConvertedWordEtc(highlight)
        End If
        ' Runs only when a repetition has just been finished and the mandatory count is reached.
        If (totalNoOfWordsTyped = totalNoOfWordsInPara + 1) AndAlso userContent.Text.EndsWith(" ") AndAlso (userTypedLessonCount >= My.Settings.learningLessonMandatory) Then
            ' Raises the unlock count to one past the selected lesson; an earlier lesson leaves it.
            If lessonCB.SelectedIndex >= My.Settings.hindiLearningUnlockCount Then
                My.Settings.hindiLearningUnlockCount = lessonCB.SelectedIndex + 1
            End If
            MessageBox.Show("Next Lesson is unlocked.")
        ElseIf (userTypedLessonCount >= My.Settings.learningLessonMandatory) Then
            MessageBox.Show("Lesson Completed. You should practice next lesson")
        End If
    End Sub

    Private Function checkIfHighlightedWordIsNotEmpty_FindEnglishConvertedWordEtc(ByVal highlightedWord As String)
        If (highlightedWord <> "") Then
            'Now i have to remove all unwanted Mangal characters from the highlighted word. Difference between the remington and hindi/Mangal
            'layout is that in Mangal layout some characters like अ is single stand alone where as in remington all characters comes with 
            'a mangalspace attached to stand on its own. Eg : in mangal ambrosia is typed as अमब्रोसिया and in Remington english is typed as
            'amZ+fon+fl;k. Mind the + character. + is a special character which represents mangal spaces in Remington keyboard layout. 
            'So i have to remove all Mangal spaces from Remington layout to make it standard hindi. 
            While highlightedWord.Contains(My.Resources.mangalSpace(2))
                highlightedWord = removeMangalSpace(highlightedWord)
            End While
            ' Saved before conversion because replaceAllMiscllaneousWords18 compares against this
            ' form.
            actualHighlightedWord = highlightedWord
            highlightedWord = findAllWordsWhichNeedsToHighlightAnotherWay(highlightedWord)
            englishConvertedHighlightedWord = highlightedWord

            ' Every converted word is appended with a trailing space, so this string grows with
            ' each highlight.
            remingtonToKrutidev &= highlightedWord + " "
        End If
        'If highlight is Null means the user pressed next line and so sent nothing. it can be due to double pressing on enter
        'If highlight becomes null which happens when i do not consider indexOfWordsFromEndOfEnter = indexOFWordsFromEndOfPara those cases
        'Also highlight can give us chars instead of null actually so i have to convert it to string first.
        'if highlight is empty ----> Here are the characters responsible for it....
        '       (ENTER button) PLUS << when these both get pressed it either shows PLUS character at backspace or its empty as let 
        'empty contains for not being updated by my code. remove it with backspace if it comes again leave empty (a)(b)(a) ( b )  (a)(ba) ==> Here is the punctuations when these cooccur like cross + (ENTER BUTTON) they will show empty so if it comes again leave (c + b + (b) )(c )(b )(c b) (cb) (c)(b) (bc)(c)
        If Not englishConvertedHighlightedWord.Length < 1 Then
            ' The first character of the converted word is the first key to press.
            targetCharacter = englishConvertedHighlightedWord(0)
            'check for the first character
            findKeyboardButton(targetCharacter.ToString, Color.Green)
        End If
    End Function

    'private function which will find the replace this character from given word. Remove one mangal space from given word.
    Private Function removeMangalSpace(ByVal highlightedWord As String) As String
        ' Removes only the first copy, and returns the word unchanged when there is none.
        Dim mangalSpaceIndex = highlightedWord.IndexOf(My.Resources.mangalSpace(2))
        If Not mangalSpaceIndex = -1 Then highlightedWord = highlightedWord.Remove(mangalSpaceIndex, 1)
        Return highlightedWord
    End Function

    'Intentionally i kept this function redundant as if i add a word somewhere in between it should work without changing the indexes.
    'Thatswhy all replace functions are in different methods and not in arrays.
    Private Function findAllWordsWhichNeedsToHighlightAnotherWay(ByVal highlight As String) As String
        'I have to Make all the miscellaneous characters with more than 2 mangal letters. 
        'and replace it with english so that program replace it with backword. and loop over it which even 
        'do not loop indefinetly but only runs once. So if two same words occur which is wrong anyway.
        'sequence is important here as replacement for next can create error while replacing for previous.
        'First go to least length word and end at highest length word

        highlight = replaceAllMiscllaneousWords16(highlight)

        highlight = replaceAllMiscllaneousWords5(highlight)

        highlight = replaceAllMiscllaneousWords7(highlight)

        highlight = replaceAllMiscllaneousWords10(highlight)

        highlight = replaceAllMiscllaneousWords9(highlight)

        highlight = replaceAllMiscllaneousWords8(highlight)

        highlight = replaceAllMiscllaneousWords6(highlight)

        highlight = replaceAllAadhaWords(highlight)

        ' The second pass catches matches that only appear after a later entry of the same table
        ' was replaced during the first pass.
        highlight = replaceAllAadhaWords(highlight)

        highlight = replaceAllFullWords(highlight)

        highlight = replaceAllMiscllaneousWords1(highlight)

        highlight = replaceAllMiscllaneousWords2(highlight)

        highlight = replaceAllMiscllaneousWords3(highlight)

        highlight = replaceAllMiscllaneousWords4(highlight)

        highlight = replaceAllMiscllaneousWords11(highlight)

        highlight = replaceAllMiscllaneousWords12(highlight)

        highlight = replaceAllMiscllaneousWords13(highlight)

        highlight = replaceAllMiscllaneousWords14(highlight)

        highlight = replaceAllMiscllaneousWords17(highlight)

        ' This step needs the word as it was before conversion, which is why actualHighlightedWord
        ' is stored first.
        highlight = replaceAllMiscllaneousWords18(highlight, actualHighlightedWord)

        highlight = replaceAllMiscllaneousWords19(highlight)

        Return highlight
    End Function

    ''' <summary>
    ''' Each entry is tried once, in table order, and a later entry sees the output of earlier ones.
    ''' A match replaces every copy of the found string, not only the first.
    ''' </summary>
    Private Function replaceAllAadhaWords(highlight As String) As String
        For i = 0 To hindiAadhaWordCharacterArray.Length - 1
            Dim foundMiscllaneousWordResult = returnEnglishCharToHindiWordChars(highlight, hindiAadhaWordCharacterArray(i), englishAadhaWordCharacterArray(i), 2)
            If (foundMiscllaneousWordResult.found) Then
                highlight = highlight.Replace(foundMiscllaneousWordResult.replaceString, foundMiscllaneousWordResult.replacedChar)
            End If
        Next
        Return highlight
    End Function

    Private Function replaceAllFullWords(highlight As String) As String
        For i = 0 To hindiCharacterArray1.Length - 1
            Dim foundMiscllaneousWordResult = returnEnglishCharToHindiWordChars(highlight, hindiCharacterArray1(i), englishCharacterArray1(i), 1)
            If (foundMiscllaneousWordResult.found) Then
                highlight = highlight.Replace(foundMiscllaneousWordResult.replaceString, foundMiscllaneousWordResult.replacedChar)
            End If
        Next
        Return highlight
    End Function

    Private Function replaceAllMiscllaneousWords1(highlight As String) As String
        For i = 0 To hindiMiscellaneousCharacterArray1.Length - 1
            Dim foundMiscllaneousWordResult = returnEnglishCharToHindiWordChars(highlight, hindiMiscellaneousCharacterArray1(i), englishMiscellaneousCharacterArray1(i), 1)
            If (foundMiscllaneousWordResult.found) Then
                highlight = highlight.Replace(foundMiscllaneousWordResult.replaceString, foundMiscllaneousWordResult.replacedChar)
            End If
        Next
        Return highlight
    End Function

    Private Function replaceAllMiscllaneousWords2(highlight As String) As String
        For i = 0 To hindiMiscellaneousCharacterArray2.Length - 1
            Dim foundMiscllaneousWordResult = returnEnglishCharToHindiWordChars(highlight, hindiMiscellaneousCharacterArray2(i), englishMiscellaneousCharacterArray2(i), 2)
            If (foundMiscllaneousWordResult.found) Then
                highlight = highlight.Replace(foundMiscllaneousWordResult.replaceString, foundMiscllaneousWordResult.replacedChar)
            End If
        Next
        Return highlight
    End Function

    Private Function replaceAllMiscllaneousWords3(highlight As String) As String
        For i = 0 To hindiMiscellaneousCharacterArray3.Length - 1
            Dim foundMiscllaneousWordResult = returnEnglishCharToHindiWordChars(highlight, hindiMiscellaneousCharacterArray3(i), englishMiscellaneousCharacterArray3(i), 3)
            If (foundMiscllaneousWordResult.found) Then
                highlight = highlight.Replace(foundMiscllaneousWordResult.replaceString, foundMiscllaneousWordResult.replacedChar)
            End If
        Next
        Return highlight
    End Function

    Private Function replaceAllMiscllaneousWords4(highlight As String) As String
        Dim foundMiscllaneousWordCountArray As ArrayList
        foundMiscllaneousWordCountArray = checkHowManyTimesParticularCharHas(highlight, hindiMiscellaneousCharacterArray4(0))
        For findMiscllaneousWordCount = 0 To foundMiscllaneousWordCountArray.Count - 1 Step 1
            For i = 0 To hindiMiscellaneousCharacterArray4.Length - 1
                ' The slice before this occurrence sets the length passed for the match: 3 for a
                ' two-character conjunct followed by Z, 2 for one without Z, 1 otherwise.
                Dim wordLength = returnWordLengthForChhotiEeKiMatra(findPartOfStringToCheckHowManyCharacterSwapIsRequired(findMiscllaneousWordCount, highlight, foundMiscllaneousWordCountArray))
                Dim foundMiscllaneousWordResult = returnEnglishCharToHindiWordChars(highlight, hindiMiscellaneousCharacterArray4(i), englishMiscellaneousCharacterArray4(i), wordLength)
                If (foundMiscllaneousWordResult.found) Then

                    ' For a one-character replacement, these four steps together drop the
                    ' character at foundAt and put the replacement charLength places earlier. With
                    ' replacement "f", "abcX", foundAt 3 and charLength 2 become "afbc". foundAt
                    ' must be at least charLength, or Insert throws.
                    highlight = highlight.Insert(foundMiscllaneousWordResult.foundAt, foundMiscllaneousWordResult.replacedChar)
                    highlight = highlight.Remove(foundMiscllaneousWordResult.foundAt + 1, 1)
                    highlight = highlight.Insert(foundMiscllaneousWordResult.foundAt - foundMiscllaneousWordResult.charLength, foundMiscllaneousWordResult.replacedChar)
                    highlight = highlight.Substring(0, foundMiscllaneousWordResult.foundAt + 1) +
                        highlight.Substring(foundMiscllaneousWordResult.foundAt + 2, highlight.Length - foundMiscllaneousWordResult.foundAt - 2)
                End If
            Next
        Next
        Return highlight
    End Function

    ''' <summary>
    ''' Examples: "?kZ" returns 3, "?k" or "?kd" returns 2, "d" returns 1. Only the first pair in
    ''' the list that the text contains is checked.
    ''' </summary>
    Private Function returnWordLengthForChhotiEeKiMatra(highlight As String) As Integer
        Dim temp1() As String = {My.Resources.khaa, My.Resources.gha, My.Resources.ana, My.Resources.tha, My.Resources.dha, My.Resources.bha, My.Resources.sha, My.Resources.kha}
        Dim temp2() As String = {"[k", "?k", ".k", "Fk", "/k", "Hk", "'k", Chr(34) & "k", "{k"}
        For i = 0 To temp2.Length - 1
            If (highlight.Contains(temp2(i))) Then
                Dim indexOf = highlight.IndexOf(temp2(i))
                Dim nextIndexOf = indexOf + temp2(i).Length
                If nextIndexOf < highlight.Length Then
                    If highlight(nextIndexOf) = "Z" Then
                        Return 3
                    Else
                        Return 2
                    End If
                End If
                Return 2
            End If
        Next
        Return 1
    End Function

    ''' <summary>
    ''' The slice ends at occurrence k and starts at the previous occurrence, or at the word start.
    ''' Only its last three characters are kept, which is enough for a two-character conjunct plus
    ''' Z. Example: with positions 2 and 7, k = 1 gives characters 2 to 6.
    ''' </summary>
    Private Function findPartOfStringToCheckHowManyCharacterSwapIsRequired(ByVal k As Integer, ByVal highlight As String, chotiEoccurance As ArrayList) As String
        Dim tempString As String = ""
        If k = 0 Then
            tempString = highlight.Substring(0, chotiEoccurance(k))
        ElseIf k >= 1 Then
            tempString = highlight.Substring(chotiEoccurance(k - 1), chotiEoccurance(k) - chotiEoccurance(k - 1))
        End If
        If tempString.Length > 3 Then
            Return tempString.Substring(tempString.Length - 3)
        End If
        Return tempString
    End Function

    Private Function replaceAllMiscllaneousWords5(highlight As String) As String
        For i = 0 To hindiMiscellaneousCharacterArray5.Length - 1
            Dim foundMiscllaneousWordResult = returnEnglishCharToHindiWordChars(highlight, hindiMiscellaneousCharacterArray5(i), englishMiscellaneousCharacterArray5(i), 4)
            If (foundMiscllaneousWordResult.found) Then
                highlight = highlight.Replace(foundMiscllaneousWordResult.replaceString, foundMiscllaneousWordResult.replacedChar)
            End If
        Next
        Return highlight
    End Function

    Private Function replaceAllMiscllaneousWords6(highlight As String) As String
        For i = 0 To hindiMiscellaneousCharacterArray6.Length - 1
            Dim foundMiscllaneousWordResult = returnEnglishCharToHindiWordChars(highlight, hindiMiscellaneousCharacterArray6(i), englishMiscellaneousCharacterArray6(i), 3)
            If (foundMiscllaneousWordResult.found) Then
                highlight = highlight.Replace(foundMiscllaneousWordResult.replaceString, foundMiscllaneousWordResult.replacedChar)
            End If
        Next
        Return highlight
    End Function

    Private Function replaceAllMiscllaneousWords7(highlight As String) As String
        For i = 0 To hindiMiscellaneousCharacterArray7.Length - 1
            Dim foundMiscllaneousWordResult = returnEnglishCharToHindiWordChars(highlight, hindiMiscellaneousCharacterArray7(i), englishMiscellaneousCharacterArray7(i), 1)
            If (foundMiscllaneousWordResult.found) Then
                highlight = highlight.Replace(foundMiscllaneousWordResult.replaceString, foundMiscllaneousWordResult.replacedChar)
            End If
        Next
        Return highlight
    End Function

    Private Function replaceAllMiscllaneousWords8(highlight As String) As String
        For i = 0 To hindiMiscellaneousCharacterArray8.Length - 1
            Dim foundMiscllaneousWordResult = returnEnglishCharToHindiWordChars(highlight, hindiMiscellaneousCharacterArray8(i), englishMiscellaneousCharacterArray8(i), 2)
            If (foundMiscllaneousWordResult.found) Then
                highlight = highlight.Replace(foundMiscllaneousWordResult.replaceString, foundMiscllaneousWordResult.replacedChar)
            End If
        Next
        Return highlight
    End Function

    Private Function replaceAllMiscllaneousWords9(highlight As String) As String
        For i = 0 To hindiMiscellaneousCharacterArray9.Length - 1
            Dim foundMiscllaneousWordResult = returnEnglishCharToHindiWordChars(highlight, hindiMiscellaneousCharacterArray9(i), englishMiscellaneousCharacterArray9(i), 1)
            If (foundMiscllaneousWordResult.found) Then
                highlight = highlight.Replace(foundMiscllaneousWordResult.replaceString, foundMiscllaneousWordResult.replacedChar)
            End If
        Next
        Return highlight
    End Function

    Private Function replaceAllMiscllaneousWords10(highlight As String) As String
        For i = 0 To hindiMiscellaneousCharacterArray10.Length - 1
            Dim foundMiscllaneousWordResult = returnEnglishCharToHindiWordChars(highlight, hindiMiscellaneousCharacterArray10(i), englishMiscellaneousCharacterArray10(i), 1)
            If (foundMiscllaneousWordResult.found) Then

                highlight = highlight.Replace(foundMiscllaneousWordResult.replaceString, foundMiscllaneousWordResult.replacedChar)

                ' Together with the next statement, this drops the character at foundAt and places
                ' the replacement after the following one or three characters. foundAt is the
                ' position found before the Replace above.
                highlight = highlight.Insert(foundMiscllaneousWordResult.foundAt + findIfAnyAadhaWord(highlight, foundMiscllaneousWordResult), foundMiscllaneousWordResult.replacedChar)

                highlight = highlight.Substring(0, foundMiscllaneousWordResult.foundAt) +
                    highlight.Substring(foundMiscllaneousWordResult.foundAt + 1, highlight.Length - foundMiscllaneousWordResult.foundAt - 1)
            End If
        Next
        Return highlight
    End Function

    ''' <summary>
    ''' Gives the offset for the moved character: 4 when a plus sits two places past the match,
    ''' otherwise 2.
    ''' </summary>
    Private Function findIfAnyAadhaWord(highlight As String, temp As AadhaWord) As Integer
        Dim tempCounter = temp.foundAt + 2
        If (tempCounter < highlight.Length) Then
            If highlight(tempCounter) = My.Resources.plus Then
                Return 4
            End If
        End If
        Return 2
    End Function

    Private Function replaceAllMiscllaneousWords16(highlight As String) As String
        For i = 0 To hindiMiscellaneousCharacterArray11.Length - 1
            Dim foundMiscllaneousWordResult = returnEnglishCharToHindiWordChars(highlight, hindiMiscellaneousCharacterArray11(i), englishMiscellaneousCharacterArray11(i), 2)
            If (foundMiscllaneousWordResult.found) Then
                highlight = highlight.Replace(foundMiscllaneousWordResult.replaceString, foundMiscllaneousWordResult.replacedChar)
            End If
        Next
        Return highlight
    End Function

    Private Function replaceAllMiscllaneousWords17(highlight As String) As String
        ' Only the second character of the resource is matched.
        If (highlight.Contains(My.Resources.dhalKeNeecheBindi(1))) Then
            highlight = highlight.Replace(My.Resources.dhalKeNeecheBindi(1), "`")
        End If
        Return highlight
    End Function

    Private Function replaceAllMiscllaneousWords18(highlight As String, ByVal actualHighlightedWord As String) As String
        ' Each of these ASCII characters is kept only when the stripped Hindi word held the
        ' matching character; otherwise it is remapped. This step runs after all table
        ' conversions, so it also rewrites characters those tables produced.
        If (Not actualHighlightedWord.Contains(My.Resources.leftParenthesis)) Then
            highlight = highlight.Replace("(", "\")
        End If

        If (Not actualHighlightedWord.Contains(My.Resources.rightParenthesis)) Then
            highlight = highlight.Replace(")", "|")
        End If

        If (Not actualHighlightedWord.Contains(My.Resources.sha)) Then
            highlight = highlight.Replace("'", "^")
        End If

        If (Not actualHighlightedWord.Contains(My.Resources.dha)) Then
            highlight = highlight.Replace("/", "@")
        End If

        If (Not actualHighlightedWord.Contains(My.Resources.ana)) Then
            highlight = highlight.Replace(".", "_")
        End If

        If (Not actualHighlightedWord.Contains(My.Resources.semicolon)) Then
            highlight = highlight.Replace(";", "-")
        End If

        Return highlight
    End Function

    Private Function replaceAllMiscllaneousWords11(highlight As String) As String
        For i = 0 To englishAadhaWordCharacterArray.Length - 1
            ' Only the first occurrence of each entry is checked. An f right after it is moved in
            ' front, so entry X turns "Xf" into "fX". The Remove index skips both the inserted f
            ' and the entry.
            Dim indexOfAadhaBindiWord = highlight.IndexOf(englishAadhaWordCharacterArray(i))
            'Length Contains characters index start from 0 that is why length is simply index when it is zero. So both are same.
            'Checking if present index is matching length index which is end of string index 
            If (indexOfAadhaBindiWord <> -1) AndAlso (highlight.Length <> indexOfAadhaBindiWord) AndAlso (indexOfAadhaBindiWord + 1 < highlight.Length) Then
                If (highlight.Chars(indexOfAadhaBindiWord + 1).ToString = "f") Then
                    'inserting f before our aadhaWord
                    highlight = highlight.Insert(indexOfAadhaBindiWord, "f")
                    'Removing f after our aadhaWord
                    highlight = highlight.Remove(indexOfAadhaBindiWord + 1 + englishAadhaWordCharacterArray(i).Length, 1)
                End If
            End If
        Next
        Return highlight
    End Function

    Private Function replaceAllMiscllaneousWords12(highlight As String) As String
        ' "Zks" must be handled before "Zk". Otherwise "Zks" would become "kZs" and the Z would
        ' stop short of the s.
        If (highlight.Contains("Zks")) Then
            highlight = highlight.Replace("Zks", "ksZ")
        End If

        If (highlight.Contains("Zk")) Then
            highlight = highlight.Replace("Zk", "kZ")
        End If

        If (highlight.Contains("Zh")) Then
            highlight = highlight.Replace("Zh", "hZ")
        End If

        If (highlight.Contains("Zq")) Then
            highlight = highlight.Replace("Zq", "qZ")
        End If

        If (highlight.Contains("Zw")) Then
            highlight = highlight.Replace("Zw", "wZ")
        End If
        Return highlight
    End Function

    Private Function replaceAllMiscllaneousWords13(highlight As String) As String
        ' Only the first "fZ" position is examined, but Replace then rewrites every copy of the
        ' same sequence. After a k the f jumps back over two characters ("?kfZ" becomes "f?kZ");
        ' otherwise it jumps over one ("dfZ" becomes "fdZ"). A "kfZ" at the very start is left
        ' unchanged.
        Dim index = highlight.IndexOf("fZ")
        If (index <> -1) Then
            If index <> 0 Then
                If ((highlight(index - 1)) = "k") Then
                    If (index - 1 <> 0) Then
                        Dim tempBufferStart = index - 2
                        Dim temp = highlight.Substring(tempBufferStart, 2)
                        'this is what i am looking for. Normal searching gives me index wrong index. then why to do back search
                        Dim tempWordToSearch = temp + "fZ"
                        'this does not give a issue but still i want to replace starting index not just string so finding index using index of
                        highlight = highlight.Replace(tempWordToSearch, "f" & temp & "Z")
                    End If
                Else
                    Dim temp = highlight(index - 1)
                    Dim tempWordToSearch = temp + "fZ"
                    highlight = highlight.Replace(tempWordToSearch, "f" & temp & "Z")
                End If
            End If
        End If
        Return highlight
    End Function

    Private Function replaceAllMiscllaneousWords14(highlight As String) As String
        ' Same as the previous method, for lowercase z: "?kfz" becomes "f?kz" and "dfz" becomes
        ' "fdz".
        Dim index = highlight.IndexOf("fz")
        If (index <> -1) Then
            If index <> 0 Then
                'probably there are no remaining cases where k is as length -3 as highest is 5 
                'but i have kept it each case as there may in future.
                If ((highlight(index - 1)) = "k") Then
                    If (index - 1 <> 0) Then
                        Dim tempBufferStart = index - 2
                        Dim temp = highlight.Substring(tempBufferStart, 2)
                        Dim tempWordToSearch = temp + "fz"
                        highlight = highlight.Replace(tempWordToSearch, "f" & temp & "z")
                    End If
                Else
                    Dim temp = highlight(index - 1)
                    Dim tempWordToSearch = temp + "fz"
                    highlight = highlight.Replace(tempWordToSearch, "f" & temp & "z")
                End If
            End If
        End If
        Return highlight
    End Function

    Private Function replaceAllMiscllaneousWords19(highlight As String) As String
        If (highlight.Contains(My.Resources.gC)) Then
            highlight = highlight.Replace(My.Resources.gC, "G")
        End If
        Return highlight
    End Function


    ''' <summary>
    ''' Reports only the first position of the match. When nothing is found, it returns found False
    ''' and position -1.
    ''' </summary>
    Private Function returnEnglishCharToHindiWordChars(ByVal highlightedWord As String, ByVal aadhaWaleWord As String, ByVal replaceWith As String, ByVal replacedLength As Integer) As AadhaWord
        If (highlightedWord.Contains(aadhaWaleWord)) Then
            Return New AadhaWord(replacedLength, replaceWith, True, highlightedWord.IndexOf(aadhaWaleWord), aadhaWaleWord)
        End If
        Return New AadhaWord(0, "", False, -1, "")
    End Function


End Class
