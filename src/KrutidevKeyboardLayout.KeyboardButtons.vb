' Highlights the on-screen key that produces a given character, and for a shifted character the
' Shift key on the other hand. It also shows hand pictures marking the finger to use and writes a
' typing instruction into infoLbl. findKeyboardButton first undoes the previous call: it clears
' the key stored in oldBtn, both Shift keys and the label colour, and resets both hands to cached
' neutral pictures through replaceHandImage, which disposes the per-key picture it replaces. It
' then runs one branch chosen by the character; each branch stores its key in oldBtn so the next
' call can clear it, and records its picture paths in two locals. When correctCharacterTyped is
' False at the end, the label text from before the call is put back, the hands are reloaded from
' those paths, and the flag is set to True.
Partial Public Class KrutidevKeyboardLayout
    Inherits System.Windows.Forms.Form

    ' Neutral hand pictures, loaded once and reused by every call below.
    Private neutralLeftHandImage As Image
    ''' <summary>
    ''' Both neutral pictures are loaded lazily by findKeyboardButton and passed to replaceHandImage
    ''' as the image to keep, so resets never dispose them. Every per-key picture, by contrast, is a
    ''' fresh Image.FromFile load, and the next reset disposes it.
    ''' </summary>
    Private neutralRightHandImage As Image

    ''' <summary>
    ''' Acts only while the highlight toggle is checked; with it off, the last highlight and
    ''' pictures stay as they were. str is compared with the literal characters of each branch. A
    ''' string matching none of them, such as an empty string or one longer than a character, runs
    ''' only the reset steps: every key ends transparent, both hands neutral and infoLbl.Text
    ''' unchanged. Image paths are relative, so they resolve against the process's current
    ''' directory.
    ''' </summary>
    Private Sub findKeyboardButton(ByVal str As String, ByVal color As Color)
        If keyboardHighlightOnOff.Checked = True Then
            Dim buttonName As String = ""
            ' oldBtn holds the key lit by the previous call, and clearing it here is how that
            ' highlight is removed, so every branch must reassign oldBtn. It must refer to a
            ' control before the first call, because its BackColor is set with no Nothing check.
            oldBtn.BackColor = Color.Transparent
            ' Both Shift keys are cleared whichever one was lit, since the previous character may
            ' have used either.
            leftShiftBtn.BackColor = Color.Transparent
            rightShiftBtn.BackColor = Color.Transparent
            ' The label's background returns to transparent on every enabled call, while its text
            ' is replaced only by a matching branch.
            infoLbl.BackColor = Color.Transparent
            ' Loaded once on first use and then reused. A missing file throws here, after the
            ' colour resets above have already been applied.
            If neutralLeftHandImage Is Nothing Then neutralLeftHandImage = Image.FromFile("Other Files/left.jpg")
            If neutralRightHandImage Is Nothing Then neutralRightHandImage = Image.FromFile("Other Files/right.jpg")
            ' Passing the neutral picture both as the new image and as the one to keep makes
            ' replaceHandImage dispose the per-key picture the previous call loaded, but never the
            ' cached neutral one. Images from Image.FromFile keep their file open until disposed,
            ' so skipping this reset would leave each earlier picture's file in use until garbage
            ' collection.
            replaceHandImage(leftHand, neutralLeftHandImage, neutralLeftHandImage)
            ' After these two resets, a branch only sets the hand that changes, and the other hand
            ' keeps its neutral picture.
            replaceHandImage(rightHand, neutralRightHandImage, neutralRightHandImage)
            ' These locals record what the branch displays, for use by the block at the end.
            ' tempInfoText captures the label text before any branch replaces it, and the two
            ' paths start at the neutral pictures so an unmatched character keeps them.
            Dim tempInfoText, tempLeftHandImagePath, tempRightHandImagePath As String
            tempInfoText = infoLbl.Text
            tempLeftHandImagePath = "Other Files/left.jpg"
            tempRightHandImagePath = "Other Files/right.jpg"

            ' Picture numbers follow one mapping across all branches, borne out by the paired
            ' instruction text: 1 is the little finger, 2 the ring, 3 the middle, 4 the index, and
            ' right5 the right thumb.
            If str = " " Then
                spaceBtn.BackColor = color
                ' oldBtn is assigned before the instruction is built, because the text reads this
                ' key's Name.
                oldBtn = spaceBtn
                rightHand.BackgroundImage = Image.FromFile("Other Files/right5.jpg")
                ' The key name drops the last three characters of the control's Name and
                ' upper-cases the rest. A Name of spaceBtn, eight characters long, gives
                ' Substring(0, 5) = space, shown as SPACE. A Name shorter than three characters
                ' would make Substring throw.
                infoLbl.Text = "Use your right hand thumb to press " & oldBtn.Name.Substring(0, oldBtn.Name.Length - 3).ToUpper & " key."
                ' Only the right hand changes for space, so the left path stays neutral.
                tempLeftHandImagePath = "Other Files/left.jpg"
                tempRightHandImagePath = "Other Files/right5.jpg"

            ElseIf str = "~" Or str = "`" Then
                ' For ~ the right Shift is lit because the key is struck with the left hand. This
                ' instruction text survives because the later text assignment runs only for the
                ' unshifted character.
                If (str = "~") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand little finger to press ~ key."
                End If
                ' Assigned directly rather than through replaceHandImage: the reset above already
                ' disposed the previous picture, and this one is disposed by the next call's
                ' reset.
                leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                tildeBtn.BackColor = color
                ' Stored so the next call's reset clears this key.
                oldBtn = tildeBtn
                ' For ` the right hand keeps the neutral picture from the reset, while the
                ' right-hand path below is still right1; that path is used only by the block at
                ' the end.
                If (str <> "~") Then
                    infoLbl.Text = "Use your left hand little finger to press ` key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "!" Or str = "1" Then
                If (str = "!") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand little finger to press ! key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                oneBtn.BackColor = color
                oldBtn = oneBtn
                If (str <> "!") Then
                    infoLbl.Text = "Use your left hand little finger to press 1 key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "@" Or str = "2" Then
                If (str = "@") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand ring finger to press @ key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left2.jpg")
                twoBtn.BackColor = color
                oldBtn = twoBtn
                If (str <> "@") Then
                    infoLbl.Text = "Use your left hand ring finger to press 2 key."
                End If
                tempLeftHandImagePath = "Other Files/left2.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "#" Or str = "3" Then
                If (str = "#") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand middle finger to press # key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left3.jpg")
                threeBtn.BackColor = color
                oldBtn = threeBtn
                If (str <> "#") Then
                    infoLbl.Text = "Use your left hand middle finger to press 3 key."
                End If
                tempLeftHandImagePath = "Other Files/left3.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "$" Or str = "4" Then
                If (str = "$") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand index finger to press $ key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left4.jpg")
                buttonName = "fourBtn"
                fourBtn.BackColor = color
                oldBtn = fourBtn
                If (str <> "$") Then
                    infoLbl.Text = "Use your left hand index finger to press 4 key."
                End If
                tempLeftHandImagePath = "Other Files/left4.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "%" Or str = "5" Then
                If (str = "%") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand index finger to press % key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left4.jpg")
                fiveBtn.BackColor = color
                oldBtn = fiveBtn
                If (str <> "%") Then
                    infoLbl.Text = "Use your left hand index finger to press 5 key."
                End If
                tempLeftHandImagePath = "Other Files/left4.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "^" Or str = "6" Then
                If (str = "^") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand index finger to press ^ key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right4.jpg")
                sixBtn.BackColor = color
                oldBtn = sixBtn
                If (str <> "^") Then
                    infoLbl.Text = "Use your right hand index finger to press 6 key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right4.jpg"

            ElseIf str = "&" Or str = "7" Then
                If (str = "&") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    ' A Label treats & as a mnemonic prefix when UseMnemonic is on, its default,
                    ' so && is what displays a single ampersand. The other instruction texts
                    ' contain no & and need no such doubling.
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand index finger to press && key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right4.jpg")
                sevenBtn.BackColor = color
                oldBtn = sevenBtn
                If (str <> "&") Then
                    infoLbl.Text = "Use your right hand index finger to press 7 key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right4.jpg"

            ElseIf str = "*" Or str = "8" Then
                If (str = "*") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand middle finger to press * key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right3.jpg")
                eightBtn.BackColor = color
                oldBtn = eightBtn
                If (str <> "*") Then
                    infoLbl.Text = "Use your right hand middle finger to press 8 key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right3.jpg"

            ElseIf str = "(" Or str = "9" Then
                If (str = "(") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand ring finger to press ( key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right2.jpg")
                nineBtn.BackColor = color
                oldBtn = nineBtn
                If (str <> "(") Then
                    infoLbl.Text = "Use your right hand ring finger to press 9 key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right2.jpg"

            ElseIf str = ")" Or str = "0" Then
                If (str = ")") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press ) key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                zeroBtn.BackColor = color
                oldBtn = zeroBtn
                If (str <> ")") Then
                    infoLbl.Text = "Use your right hand little finger to press 0 key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "_" Or str = "-" Then
                If (str = "_") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press _ key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                hyphenBtn.BackColor = color
                oldBtn = hyphenBtn
                If (str <> "_") Then
                    infoLbl.Text = "Use your right hand little finger to press - key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "+" Or str = "=" Then
                If (str = "+") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press + key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                plusBtn.BackColor = color
                oldBtn = plusBtn
                If (str <> "+") Then
                    infoLbl.Text = "Use your right hand little finger to press = key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "{" Or str = "[" Then
                If (str = "{") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press { key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                leftCurlyBtn.BackColor = color
                oldBtn = leftCurlyBtn
                If (str <> "{") Then
                    infoLbl.Text = "Use your right hand little finger to press [ key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "}" Or str = "]" Then
                If (str = "}") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press } key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                rightCurlyBtn.BackColor = color
                oldBtn = rightCurlyBtn
                If (str <> "}") Then
                    infoLbl.Text = "Use your right hand little finger to press ] key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "|" Or str = "\" Then
                If (str = "|") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press | key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                verticalLineBtn.BackColor = color
                oldBtn = verticalLineBtn
                If (str <> "|") Then
                    infoLbl.Text = "Use your right hand little finger to press \ key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = ":" Or str = ";" Then
                If (str = ":") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press : key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                semicolonBtn.BackColor = color
                oldBtn = semicolonBtn
                If (str <> ":") Then
                    infoLbl.Text = "Use your right hand little finger to press ; key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "'" Or str = """" Then
                If (str = """") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    ' The text is joined from three pieces so the quote character lands between
                    ' "press" and "key".
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press " & """" & " key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                doubleQuoteBtn.BackColor = color
                oldBtn = doubleQuoteBtn
                If (str <> """") Then
                    infoLbl.Text = "Use your right hand little finger to press ' key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "<" Or str = "," Then
                If (str = "<") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand middle finger to press < key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right3.jpg")
                leftAngularBtn.BackColor = color
                oldBtn = leftAngularBtn
                If (str <> "<") Then
                    infoLbl.Text = "Use your right hand middle finger to press , key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right3.jpg"

            ElseIf str = ">" Or str = "." Then
                If (str = ">") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand ring finger to press > key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right2.jpg")
                rightAngularBtn.BackColor = color
                oldBtn = rightAngularBtn
                If (str <> ">") Then
                    infoLbl.Text = "Use your right hand ring finger to press . key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right2.jpg"

            ElseIf str = "?" Or str = "/" Then
                If (str = "?") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press ? key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                questionMarkBtn.BackColor = color
                oldBtn = questionMarkBtn
                If (str <> "?") Then
                    infoLbl.Text = "Use your right hand little finger to press / key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "a" Or str = "A" Then
                ' Worked case: str = "A" lights rightShiftBtn and aBtn, shows right1 and left1,
                ' sets oldBtn = aBtn and the shift instruction. "a" lights only aBtn and leaves
                ' the right hand neutral, with the left little-finger text.
                If (str = "A") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand little finger to press A key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                aBtn.BackColor = color
                oldBtn = aBtn
                If (str <> "A") Then
                    infoLbl.Text = "Use your left hand little finger to press a key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "b" Or str = "B" Then
                If (str = "B") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand index finger to press B key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left4.jpg")
                bBtn.BackColor = color
                oldBtn = bBtn
                If (str <> "B") Then
                    infoLbl.Text = "Use your left hand index finger to press b key."
                End If
                tempLeftHandImagePath = "Other Files/left4.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "c" Or str = "C" Then
                If (str = "C") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand middle finger to press C key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left3.jpg")
                cBtn.BackColor = color
                oldBtn = cBtn
                If (str <> "C") Then
                    infoLbl.Text = "Use your left hand middle finger to press c key."
                End If
                tempLeftHandImagePath = "Other Files/left3.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "d" Or str = "D" Then
                If (str = "D") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand middle finger to press D key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left3.jpg")
                dBtn.BackColor = color
                oldBtn = dBtn
                If (str <> "D") Then
                    infoLbl.Text = "Use your left hand middle finger to press d key."
                End If
                tempLeftHandImagePath = "Other Files/left3.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "e" Or str = "E" Then
                If (str = "E") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand middle finger to press E key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left3.jpg")
                eBtn.BackColor = color
                oldBtn = eBtn
                If (str <> "E") Then
                    infoLbl.Text = "Use your left hand middle finger to press e key."
                End If
                tempLeftHandImagePath = "Other Files/left3.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "f" Or str = "F" Then
                If (str = "F") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand index finger to press F key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left4.jpg")
                fBtn.BackColor = color
                oldBtn = fBtn
                If (str <> "F") Then
                    infoLbl.Text = "Use your left hand index finger to press f key."
                End If
                tempLeftHandImagePath = "Other Files/left4.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "g" Or str = "G" Then
                If (str = "G") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand index finger to press G key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left4.jpg")
                gBtn.BackColor = color
                oldBtn = gBtn
                If (str <> "G") Then
                    infoLbl.Text = "Use your left hand index finger to press g key."
                End If
                tempLeftHandImagePath = "Other Files/left4.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "h" Or str = "H" Then
                If (str = "H") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand index finger to press H key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right4.jpg")
                hBtn.BackColor = color
                oldBtn = hBtn
                If (str <> "H") Then
                    infoLbl.Text = "Use your right hand index finger to press h key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right4.jpg"

            ElseIf str = "i" Or str = "I" Then
                If (str = "I") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand middle finger to press I key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right3.jpg")
                iBtn.BackColor = color
                oldBtn = iBtn
                If (str <> "I") Then
                    infoLbl.Text = "Use your right hand middle finger to press i key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right3.jpg"

            ElseIf str = "j" Or str = "J" Then
                If (str = "J") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand index finger to press J key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right4.jpg")
                jBtn.BackColor = color
                oldBtn = jBtn
                If (str <> "J") Then
                    infoLbl.Text = "Use your right hand index finger to press j key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right4.jpg"

            ElseIf str = "k" Or str = "K" Then
                If (str = "K") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand middle finger to press K key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right3.jpg")
                kBtn.BackColor = color
                oldBtn = kBtn
                If (str <> "K") Then
                    infoLbl.Text = "Use your right hand middle finger to press k key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right3.jpg"

            ElseIf str = "l" Or str = "L" Then
                If (str = "L") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand ring finger to press L key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right2.jpg")
                lBtn.BackColor = color
                oldBtn = lBtn
                If (str <> "L") Then
                    infoLbl.Text = "Use your right hand ring finger to press l key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right2.jpg"

            ElseIf str = "m" Or str = "M" Then
                If (str = "M") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand index finger to press M key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right4.jpg")
                mBtn.BackColor = color
                oldBtn = mBtn
                If (str <> "M") Then
                    infoLbl.Text = "Use your right hand index finger to press m key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right4.jpg"

            ElseIf str = "n" Or str = "N" Then
                If (str = "N") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand index finger to press N key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right4.jpg")
                nBtn.BackColor = color
                oldBtn = nBtn
                If (str <> "N") Then
                    infoLbl.Text = "Use your right hand index finger to press n key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right4.jpg"

            ElseIf str = "o" Or str = "O" Then
                If (str = "O") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand ring finger to press O key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right2.jpg")
                oBtn.BackColor = color
                oldBtn = oBtn
                If (str <> "O") Then
                    infoLbl.Text = "Use your right hand ring finger to press o key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right2.jpg"

            ElseIf str = "p" Or str = "P" Then
                If (str = "P") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press P key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                pBtn.BackColor = color
                oldBtn = pBtn
                If (str <> "P") Then
                    infoLbl.Text = "Use your right hand little finger to press p key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "q" Or str = "Q" Then
                If (str = "Q") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand little finger to press Q key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                qBtn.BackColor = color
                oldBtn = qBtn
                If (str <> "Q") Then
                    infoLbl.Text = "Use your left hand little finger to press q key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "r" Or str = "R" Then
                If (str = "R") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand index finger to press R key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left4.jpg")
                rBtn.BackColor = color
                oldBtn = rBtn
                If (str <> "R") Then
                    infoLbl.Text = "Use your left hand index finger to press r key."
                End If
                tempLeftHandImagePath = "Other Files/left4.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "s" Or str = "S" Then
                If (str = "S") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand ring finger to press S key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left2.jpg")
                sBtn.BackColor = color
                oldBtn = sBtn
                If (str <> "S") Then
                    infoLbl.Text = "Use your left hand ring finger to press s key."
                End If
                tempLeftHandImagePath = "Other Files/left2.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "t" Or str = "T" Then
                If (str = "T") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand index finger to press T key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left4.jpg")
                tBtn.BackColor = color
                oldBtn = tBtn
                If (str <> "T") Then
                    infoLbl.Text = "Use your left hand index finger to press t key."
                End If
                tempLeftHandImagePath = "Other Files/left4.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "u" Or str = "U" Then
                If (str = "U") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand index finger to press U key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right4.jpg")
                uBtn.BackColor = color
                oldBtn = uBtn
                If (str <> "U") Then
                    infoLbl.Text = "Use your right hand index finger to press u key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right4.jpg"

            ElseIf str = "v" Or str = "V" Then
                If (str = "V") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand index finger to press V key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left4.jpg")
                vBtn.BackColor = color
                oldBtn = vBtn
                If (str <> "V") Then
                    infoLbl.Text = "Use your left hand index finger to press v key."
                End If
                tempLeftHandImagePath = "Other Files/left4.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "w" Or str = "W" Then
                If (str = "W") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand ring finger to press W key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left2.jpg")
                wBtn.BackColor = color
                oldBtn = wBtn
                If (str <> "W") Then
                    infoLbl.Text = "Use your left hand ring finger to press w key."
                End If
                tempLeftHandImagePath = "Other Files/left2.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "x" Or str = "X" Then
                If (str = "X") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand ring finger to press X key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left2.jpg")
                xBtn.BackColor = color
                oldBtn = xBtn
                If (str <> "X") Then
                    infoLbl.Text = "Use your left hand ring finger to press x key."
                End If
                tempLeftHandImagePath = "Other Files/left2.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"

            ElseIf str = "y" Or str = "Y" Then
                If (str = "Y") Then
                    leftShiftBtn.BackColor = color
                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand index finger to press Y key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right4.jpg")
                yBtn.BackColor = color
                oldBtn = yBtn
                If (str <> "Y") Then
                    infoLbl.Text = "Use your right hand index finger to press y key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right4.jpg"

            ElseIf str = "z" Or str = "Z" Then
                If (str = "Z") Then
                    rightShiftBtn.BackColor = color
                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")
                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand little finger to press Z key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")
                zBtn.BackColor = color
                oldBtn = zBtn
                If (str <> "Z") Then
                    infoLbl.Text = "Use your left hand little finger to press z key."
                End If
                tempLeftHandImagePath = "Other Files/left1.jpg"
                tempRightHandImagePath = "Other Files/right1.jpg"
            End If

            ' correctCharacterTyped is shared with code outside this method. When it is False, the
            ' branch's instruction and pictures are replaced as below, and setting it True
            ' afterwards means this block runs on a later call only if the flag is cleared again.
            If Not correctCharacterTyped Then
                ' Restores the text captured before the branch, so the branch's instruction is not
                ' shown; the key and Shift highlights set by the branch stay.
                infoLbl.Text = tempInfoText
                ' Each path is loaded again as a new image rather than reusing the one just
                ' assigned, and replaceHandImage disposes the branch's picture, since it is
                ' neither the new image nor the cached neutral one. A load failure is caught and
                ' ignored: if the left load throws, neither hand changes; if only the right one
                ' throws, the left hand already shows its reload.
                Try
                    replaceHandImage(leftHand, Image.FromFile(tempLeftHandImagePath), neutralLeftHandImage)
                    ' For an unmatched character the path is the neutral file, so each hand gets a
                    ' fresh neutral copy, distinct from the cached one, which the next reset
                    ' disposes.
                    replaceHandImage(rightHand, Image.FromFile(tempRightHandImagePath), neutralRightHandImage)
                Catch ex As Exception

                End Try
                ' Set even when a reload fails, so the failed load is not attempted again on the
                ' next call.
                correctCharacterTyped = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Swaps a control's background picture and disposes the one it replaced, unless that is the
    ''' same object as the new picture or is keep, which the caller still holds. Example: a hand
    ''' showing left4, reset with (neutral, neutral), disposes left4; a second identical call
    ''' disposes nothing, because the old image is then keep.
    ''' </summary>
    Private Sub replaceHandImage(ByVal hand As Control, ByVal newImage As Image, ByVal keep As Image)
        ' Read before the assignment, because after it the control no longer references the old
        ' picture.
        Dim oldImage As Image = hand.BackgroundImage
        hand.BackgroundImage = newImage
        ' These are reference checks, so two separately loaded copies of the same file are
        ' different objects, and a copy is disposed even when its file matches keep's.
        If oldImage IsNot Nothing AndAlso oldImage IsNot newImage AndAlso oldImage IsNot keep Then
            ' Disposing frees the picture's GDI+ resources and releases the file that
            ' Image.FromFile keeps open.
            oldImage.Dispose()
        End If
    End Sub

End Class
