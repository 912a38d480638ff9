' Highlights the on-screen key for a given character and shows which fingers should press it,
' using pictures of both hands and a hint in infoLbl. findKeyboardButton first clears the key
' colored by the previous call, which it remembers in the shared oldBtn field, and resets both
' hand pictures through setHandImage. It then matches the character against a chain of key pairs:
' it colors the key and, for a shifted character, the opposite shift key, swaps in finger pictures
' and writes the hint. Nothing happens unless the keyboardHighlightOnOff check box is checked. The
' correctCharacterTyped flag decides whether the new hint is kept or the earlier text is put back.
Partial Public Class EnglishKeyboardLayout
    Inherits Form

    ''' <summary>
    ''' str is expected to hold one typed character and color is the highlight applied to its key
    ''' and, when needed, to a shift key. A string that no branch matches, such as an empty string,
    ''' a tab or several characters, only undoes the previous highlight and resets both hands;
    ''' infoLbl.Text and the oldBtn reference stay as they were.
    ''' </summary>
    Private Sub findKeyboardButton(ByVal str As String, ByVal color As Color)
        ' While the check box is cleared the method returns without touching anything, so a
        ' highlight left by an earlier call stays on screen until highlighting is turned back on
        ' and the next call resets it.
        If keyboardHighlightOnOff.Checked Then
            Dim finger As String = ""
            ' oldBtn holds the character key colored by the previous call, and clearing it first
            ' keeps at most one character key highlighted. It is read without a Nothing check, so
            ' it must already refer to a control before the first call or this line throws
            ' NullReferenceException.
            oldBtn.BackColor = Color.Transparent
            ' Both shift keys are cleared on every call because the previous character may have
            ' been shifted on either side, and oldBtn records only the character key, not the
            ' shift key that went with it.
            leftShiftBtn.BackColor = Color.Transparent
            rightShiftBtn.BackColor = Color.Transparent
            ' The label's background is reset with the keys, although no branch below changes its
            ' color.
            infoLbl.BackColor = Color.Transparent

            ' setHandImage disposes each image it replaces, so these two calls release the
            ' pictures a previous call set through it before loading the neutral ones. Each branch
            ' below then overwrites only the hand or hands that take part in the key press.
            setHandImage(leftHand, "Other Files/left.jpg")
            setHandImage(rightHand, "Other Files/right.jpg")

            ' The hint is captured after the resets but before any branch writes to infoLbl, so
            ' the block at the end can restore exactly the text the label showed when the call
            ' began.
            Dim message As String = infoLbl.Text
            ' str1 and str2 record the picture paths a branch picks for the left and right hand so
            ' the closing block can reload them. They start at the neutral pictures, so an
            ' unmatched character, or the left hand in the space branch, still has a valid path.
            Dim str1 As String = "Other Files/left.jpg"
            Dim str2 As String = "Other Files/right.jpg"

            ' Space is the only key assigned to the thumb and the only one where a single picture
            ' changes: the right hand gets right5 and the left hand keeps the neutral picture
            ' loaded above.
            If str = " " Then
                spaceBtn.BackColor = color
                ' oldBtn is set before the hint is built because the hint reads the key name from
                ' oldBtn rather than from spaceBtn directly.
                oldBtn = spaceBtn

                rightHand.BackgroundImage = Image.FromFile("Other Files/right5.jpg")

                ' The key name is the button's Name with its last three characters dropped,
                ' upper-cased. For "spaceBtn" (8 characters), Substring(0, 5) gives "space", so
                ' the label reads "Use your right hand thumb to press SPACE key." A Name shorter
                ' than three characters would make Substring throw ArgumentOutOfRangeException.
                infoLbl.Text = "Use your right hand thumb to press " & oldBtn.Name.Substring(0, oldBtn.Name.Length - 3).ToUpper & " key."

                str1 = "Other Files/left.jpg"
                str2 = "Other Files/right5.jpg"
            ElseIf str = "~" Or str = "`" Then
                ' The two inner tests are complementary, for example str = "~" and str <> "~", so
                ' exactly one hint is written per call. The picture for the striking hand, the key
                ' color and the oldBtn update sit between them and run in both cases.
                If str = "~" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand little finger to press ~ key."
                End If
                ' left1 is loaded whether or not shift is involved, because the hint names the
                ' left little finger for both "~" and "`".
                leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                tildeBtn.BackColor = color
                oldBtn = tildeBtn
                If str <> "~" Then
                    infoLbl.Text = "Use your left hand little finger to press ` key."
                End If

                ' str2 is right1 for "`" too, although the right hand was left neutral above.
                ' Every branch records the shifted-case pictures in str1 and str2, so the closing
                ' reload differs from what the branch displayed only for unshifted characters.
                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "!" Or str = "1" Then
                If str = "!" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand little finger to press ! key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                oneBtn.BackColor = color
                oldBtn = oneBtn
                If str <> "!" Then
                    infoLbl.Text = "Use your left hand little finger to press 1 key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "@" Or str = "2" Then
                If str = "@" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand ring finger to press @ key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left2.jpg")

                twoBtn.BackColor = color
                oldBtn = twoBtn
                If str <> "@" Then
                    infoLbl.Text = "Use your left hand ring finger to press 2 key."
                End If

                str1 = "Other Files/left2.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "#" Or str = "3" Then
                If str = "#" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand middle finger to press # key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left3.jpg")

                threeBtn.BackColor = color
                oldBtn = threeBtn
                If str <> "#" Then
                    infoLbl.Text = "Use your left hand middle finger to press 3 key."
                End If

                str1 = "Other Files/left3.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "$" Or str = "4" Then
                If str = "$" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand index finger to press $ key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left4.jpg")

                finger = "fourBtn"
                fourBtn.BackColor = color
                oldBtn = fourBtn
                If str <> "$" Then
                    infoLbl.Text = "Use your left hand index finger to press 4 key."
                End If

                str1 = "Other Files/left4.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "%" Or str = "5" Then
                If str = "%" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand index finger to press % key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left4.jpg")

                fiveBtn.BackColor = color
                oldBtn = fiveBtn
                If str <> "%" Then
                    infoLbl.Text = "Use your left hand index finger to press 5 key."
                End If

                str1 = "Other Files/left4.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "^" Or str = "6" Then
                If str = "^" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand index finger to press ^ key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right4.jpg")

                sixBtn.BackColor = color
                oldBtn = sixBtn
                If str <> "^" Then
                    infoLbl.Text = "Use your right hand index finger to press 6 key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right4.jpg"
            ElseIf str = "&" Or str = "7" Then
                If str = "&" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    ' The hint writes "&&" because a Label with its default UseMnemonic setting
                    ' treats a single "&" as a mnemonic prefix and hides it; the doubled ampersand
                    ' shows as one "&".
                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand index finger to press && key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right4.jpg")

                sevenBtn.BackColor = color
                oldBtn = sevenBtn
                If str <> "&" Then
                    infoLbl.Text = "Use your right hand index finger to press 7 key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right4.jpg"
            ElseIf str = "*" Or str = "8" Then
                If str = "*" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand middle finger to press * key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right3.jpg")

                eightBtn.BackColor = color
                oldBtn = eightBtn
                If str <> "*" Then
                    infoLbl.Text = "Use your right hand middle finger to press 8 key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right3.jpg"
            ElseIf str = "(" Or str = "9" Then
                If str = "(" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand ring finger to press ( key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right2.jpg")

                nineBtn.BackColor = color
                oldBtn = nineBtn
                If str <> "(" Then
                    infoLbl.Text = "Use your right hand ring finger to press 9 key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right2.jpg"
            ElseIf str = ")" Or str = "0" Then
                If str = ")" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press ) key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                zeroBtn.BackColor = color
                oldBtn = zeroBtn
                If str <> ")" Then
                    infoLbl.Text = "Use your right hand little finger to press 0 key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "_" Or str = "-" Then
                If str = "_" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press _ key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                hyphenBtn.BackColor = color
                oldBtn = hyphenBtn
                If str <> "_" Then
                    infoLbl.Text = "Use your right hand little finger to press - key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "+" Or str = "=" Then
                If str = "+" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press + key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                plusBtn.BackColor = color
                oldBtn = plusBtn
                If str <> "+" Then
                    infoLbl.Text = "Use your right hand little finger to press = key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "{" Or str = "[" Then
                If str = "{" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press { key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                leftCurlyBtn.BackColor = color
                oldBtn = leftCurlyBtn
                If str <> "{" Then
                    infoLbl.Text = "Use your right hand little finger to press [ key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "}" Or str = "]" Then
                If str = "}" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press } key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                rightCurlyBtn.BackColor = color
                oldBtn = rightCurlyBtn
                If str <> "}" Then
                    infoLbl.Text = "Use your right hand little finger to press ] key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "|" Or str = "\" Then
                If str = "|" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press | key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                verticalLineBtn.BackColor = color
                oldBtn = verticalLineBtn
                If str <> "|" Then
                    infoLbl.Text = "Use your right hand little finger to press \ key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = ":" Or str = ";" Then
                If str = ":" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press : key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                semicolonBtn.BackColor = color
                oldBtn = semicolonBtn
                If str <> ":" Then
                    infoLbl.Text = "Use your right hand little finger to press ; key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "'" Or str = """" Then
                If str = """" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press "" key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                doubleQuoteBtn.BackColor = color
                oldBtn = doubleQuoteBtn
                If str <> """" Then
                    infoLbl.Text = "Use your right hand little finger to press ' key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "<" Or str = "," Then
                If str = "<" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand middle finger to press < key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right3.jpg")

                leftAngularBtn.BackColor = color
                oldBtn = leftAngularBtn
                If str <> "<" Then
                    infoLbl.Text = "Use your right hand middle finger to press , key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right3.jpg"
            ElseIf str = ">" Or str = "." Then
                If str = ">" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand ring finger to press > key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right2.jpg")

                rightAngularBtn.BackColor = color
                oldBtn = rightAngularBtn
                If str <> ">" Then
                    infoLbl.Text = "Use your right hand ring finger to press . key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right2.jpg"
            ElseIf str = "?" Or str = "/" Then
                If str = "?" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press ? key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                questionMarkBtn.BackColor = color
                oldBtn = questionMarkBtn
                If str <> "?" Then
                    infoLbl.Text = "Use your right hand little finger to press / key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "a" Or str = "A" Then
                If str = "A" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand little finger to press A key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                aBtn.BackColor = color
                oldBtn = aBtn
                If str <> "A" Then
                    infoLbl.Text = "Use your left hand little finger to press a key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "b" Or str = "B" Then
                If str = "B" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand index finger to press B key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left4.jpg")

                bBtn.BackColor = color
                oldBtn = bBtn
                If str <> "B" Then
                    infoLbl.Text = "Use your left hand index finger to press b key."
                End If

                str1 = "Other Files/left4.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "c" Or str = "C" Then
                If str = "C" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand middle finger to press C key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left3.jpg")

                cBtn.BackColor = color
                oldBtn = cBtn
                If str <> "C" Then
                    infoLbl.Text = "Use your left hand middle finger to press c key."
                End If

                str1 = "Other Files/left3.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "d" Or str = "D" Then
                If str = "D" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand middle finger to press D key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left3.jpg")

                dBtn.BackColor = color
                oldBtn = dBtn
                If str <> "D" Then
                    infoLbl.Text = "Use your left hand middle finger to press d key."
                End If

                str1 = "Other Files/left3.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "e" Or str = "E" Then
                If str = "E" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand middle finger to press E key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left3.jpg")

                eBtn.BackColor = color
                oldBtn = eBtn
                If str <> "E" Then
                    infoLbl.Text = "Use your left hand middle finger to press e key."
                End If

                str1 = "Other Files/left3.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "f" Or str = "F" Then
                If str = "F" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand index finger to press F key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left4.jpg")

                fBtn.BackColor = color
                oldBtn = fBtn
                If str <> "F" Then
                    infoLbl.Text = "Use your left hand index finger to press f key."
                End If

                str1 = "Other Files/left4.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "g" Or str = "G" Then
                If str = "G" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand index finger to press G key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left4.jpg")

                gBtn.BackColor = color
                oldBtn = gBtn
                If str <> "G" Then
                    infoLbl.Text = "Use your left hand index finger to press g key."
                End If

                str1 = "Other Files/left4.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "h" Or str = "H" Then
                If str = "H" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand index finger to press H key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right4.jpg")

                hBtn.BackColor = color
                oldBtn = hBtn
                If str <> "H" Then
                    infoLbl.Text = "Use your right hand index finger to press h key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right4.jpg"
            ElseIf str = "i" Or str = "I" Then
                If str = "I" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand middle finger to press I key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right3.jpg")

                iBtn.BackColor = color
                oldBtn = iBtn
                If str <> "I" Then
                    infoLbl.Text = "Use your right hand middle finger to press i key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right3.jpg"
            ElseIf str = "j" Or str = "J" Then
                If str = "J" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand index finger to press J key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right4.jpg")

                jBtn.BackColor = color
                oldBtn = jBtn
                If str <> "J" Then
                    infoLbl.Text = "Use your right hand index finger to press j key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right4.jpg"
            ElseIf str = "k" Or str = "K" Then
                If str = "K" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand middle finger to press K key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right3.jpg")

                kBtn.BackColor = color
                oldBtn = kBtn
                If str <> "K" Then
                    infoLbl.Text = "Use your right hand middle finger to press k key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right3.jpg"
            ElseIf str = "l" Or str = "L" Then
                If str = "L" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand ring finger to press L key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right2.jpg")

                lBtn.BackColor = color
                oldBtn = lBtn
                If str <> "L" Then
                    infoLbl.Text = "Use your right hand ring finger to press l key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right2.jpg"
            ElseIf str = "m" Or str = "M" Then
                If str = "M" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand index finger to press M key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right4.jpg")

                mBtn.BackColor = color
                oldBtn = mBtn
                If str <> "M" Then
                    infoLbl.Text = "Use your right hand index finger to press m key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right4.jpg"
            ElseIf str = "n" Or str = "N" Then
                If str = "N" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand index finger to press N key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right4.jpg")

                nBtn.BackColor = color
                oldBtn = nBtn
                If str <> "N" Then
                    infoLbl.Text = "Use your right hand index finger to press n key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right4.jpg"
            ElseIf str = "o" Or str = "O" Then
                If str = "O" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand ring finger to press O key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right2.jpg")

                oBtn.BackColor = color
                oldBtn = oBtn
                If str <> "O" Then
                    infoLbl.Text = "Use your right hand ring finger to press o key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right2.jpg"
            ElseIf str = "p" Or str = "P" Then
                If str = "P" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand little finger to press P key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                pBtn.BackColor = color
                oldBtn = pBtn
                If str <> "P" Then
                    infoLbl.Text = "Use your right hand little finger to press p key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "q" Or str = "Q" Then
                If str = "Q" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand little finger to press Q key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                qBtn.BackColor = color
                oldBtn = qBtn
                If str <> "Q" Then
                    infoLbl.Text = "Use your left hand little finger to press q key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "r" Or str = "R" Then
                If str = "R" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand index finger to press R key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left4.jpg")

                rBtn.BackColor = color
                oldBtn = rBtn
                If str <> "R" Then
                    infoLbl.Text = "Use your left hand index finger to press r key."
                End If

                str1 = "Other Files/left4.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "s" Or str = "S" Then
                If str = "S" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand ring finger to press S key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left2.jpg")

                sBtn.BackColor = color
                oldBtn = sBtn
                If str <> "S" Then
                    infoLbl.Text = "Use your left hand ring finger to press s key."
                End If

                str1 = "Other Files/left2.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "t" Or str = "T" Then
                If str = "T" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand index finger to press T key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left4.jpg")

                tBtn.BackColor = color
                oldBtn = tBtn
                If str <> "T" Then
                    infoLbl.Text = "Use your left hand index finger to press t key."
                End If

                str1 = "Other Files/left4.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "u" Or str = "U" Then
                If str = "U" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand index finger to press U key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right4.jpg")

                uBtn.BackColor = color
                oldBtn = uBtn
                If str <> "U" Then
                    infoLbl.Text = "Use your right hand index finger to press u key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right4.jpg"
            ElseIf str = "v" Or str = "V" Then
                If str = "V" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand index finger to press V key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left4.jpg")

                vBtn.BackColor = color
                oldBtn = vBtn
                If str <> "V" Then
                    infoLbl.Text = "Use your left hand index finger to press v key."
                End If

                str1 = "Other Files/left4.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "w" Or str = "W" Then
                If str = "W" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand ring finger to press W key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left2.jpg")

                wBtn.BackColor = color
                oldBtn = wBtn
                If str <> "W" Then
                    infoLbl.Text = "Use your left hand ring finger to press w key."
                End If

                str1 = "Other Files/left2.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "x" Or str = "X" Then
                If str = "X" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand ring finger to press X key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left2.jpg")

                xBtn.BackColor = color
                oldBtn = xBtn
                If str <> "X" Then
                    infoLbl.Text = "Use your left hand ring finger to press x key."
                End If

                str1 = "Other Files/left2.jpg"
                str2 = "Other Files/right1.jpg"
            ElseIf str = "y" Or str = "Y" Then
                If str = "Y" Then
                    leftShiftBtn.BackColor = color

                    leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                    infoLbl.Text = "Use your left hand little finger to press shift key and right hand index finger to press Y key."
                End If
                rightHand.BackgroundImage = Image.FromFile("Other Files/right4.jpg")

                yBtn.BackColor = color
                oldBtn = yBtn
                If str <> "Y" Then
                    infoLbl.Text = "Use your right hand index finger to press y key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right4.jpg"
            ElseIf str = "z" Or str = "Z" Then
                If str = "Z" Then
                    rightShiftBtn.BackColor = color

                    rightHand.BackgroundImage = Image.FromFile("Other Files/right1.jpg")

                    infoLbl.Text = "Use your right hand little finger to press shift key and left hand little finger to press Z key."
                End If
                leftHand.BackgroundImage = Image.FromFile("Other Files/left1.jpg")

                zBtn.BackColor = color
                oldBtn = zBtn
                If str <> "Z" Then
                    infoLbl.Text = "Use your left hand little finger to press z key."
                End If

                str1 = "Other Files/left1.jpg"
                str2 = "Other Files/right1.jpg"
            End If

            ' When correctCharacterTyped is False, the hint the branch wrote is discarded and the
            ' label shows again the text it had when the call began; the key and shift highlights
            ' are kept.
            If Not correctCharacterTyped Then
                infoLbl.Text = message
                ' Any exception from Image.FromFile, for example a missing file, is swallowed. If
                ' the left load succeeds and the right one fails, only the left picture changes
                ' and the right keeps what the branch set.
                Try
                    ' This reload uses the recorded shifted-case paths, so for an unshifted
                    ' character the idle hand changes here. For "a", str2 is right1, and the right
                    ' hand ends on right1 instead of the neutral right picture.
                    leftHand.BackgroundImage = Image.FromFile(str1)
                    rightHand.BackgroundImage = Image.FromFile(str2)
                Catch ex As Exception

                End Try
                ' Setting the flag back to True limits the suppression to this call: the next call
                ' keeps its own hint unless the flag is cleared again before it.
                correctCharacterTyped = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Replaces a control's background image with one loaded from path and disposes the image it
    ''' replaced. Image.FromFile keeps its file locked until the image is disposed, so disposing the
    ''' replaced image also releases that file.
    ''' </summary>
    Private Sub setHandImage(ByVal hand As Control, ByVal path As String)
        ' The current image is held before the swap because the control must never point at a
        ' disposed image. Assigning the new image first and disposing the old one second keeps
        ' that order. If Image.FromFile throws, the exception leaves before the dispose, and the
        ' old image stays assigned and usable.
        Dim oldImage As Image = hand.BackgroundImage
        hand.BackgroundImage = Image.FromFile(path)
        ' The control may have had no background image yet, for example the first time a hand is
        ' set, so Nothing is skipped instead of disposed.
        If oldImage IsNot Nothing Then
            oldImage.Dispose()
        End If
    End Sub

End Class
