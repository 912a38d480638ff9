''' <summary>
''' Handles key presses for a text box by mapping each pressed Latin key to a resource string and,
''' instead of always adding it at the end, often rewriting the last few characters. This lets the
''' new sign land in front of a trailing sign or merge with a half consonant, guided by the helper
''' functions and the two Devanagari tables below. The target box lives in the shared whereToType
''' field, which convertIntoRemingtonKeyboard sets on every call, so the editing helpers only work
''' after it has run at least once. The second half compares a reference word ("given") with a typed
''' word and returns counts or numeric codes for case, punctuation, transposition and joined-word
''' slips. someWordsOmmited builds on halfMistakeCalculation, which calls punctuationError,
''' capitalizaionError and transpositionError, and the first and last of those lean on
''' checkAllCharacter.
''' </summary>
Public Class RemingtonKeyboardWindows10
    ''' <summary>
    ''' Box that every editing helper reads and rewrites. It is reassigned at the start of each
    ''' convertIntoRemingtonKeyboard call; before the first call it is Nothing, and a helper
    ''' reaching whereToType.Text then throws, which most helpers swallow in their Catch block.
    ''' </summary>
    Dim whereToType As TextBoxBase
    ''' <summary>
    ''' Full Devanagari consonants plus three conjuncts. Helpers test a single Char of the text
    ''' against this array with Contains, so only the one-character entries can ever match; a
    ''' three-character conjunct never equals a lone character.
    ''' </summary>
    Public hindiCharacterArray() As String = {"क", "ख", "ग", "घ", "च", "छ", "ज", "झ",
                                              "ट", "ठ", "ड", "ढ", "ण",
                                              "त", "थ", "द", "ध", "न",
                                              "प", "फ", "ब", "भ", "म",
                                              "य", "र", "ल", "व", "श", "ष", "स", "ह",
                                              "क्ष", "त्र", "ज्ञ"}

    ''' <summary>
    ''' Half forms: each entry is a consonant, the virama and U+200D (zero width joiner), three
    ''' UTF-16 characters, except the last entry, which holds two consonants and is five long. The
    ''' code checks this array against three-character slices of the text, so a match means a
    ''' three-character half form sits at that spot.
    ''' </summary>
    Dim hindiAadhaWordCharacterArray() As String = {"क्" & ChrW(&H200D), "ख्" & ChrW(&H200D),
                        "ग्" & ChrW(&H200D), "घ्" & ChrW(&H200D), "च्" & ChrW(&H200D),
                        "ज्" & ChrW(&H200D),
                        "ण्" & ChrW(&H200D), "त्" & ChrW(&H200D), "थ्" & ChrW(&H200D),
                        "ध्" & ChrW(&H200D),
                        "न्" & ChrW(&H200D), "प्" & ChrW(&H200D), "ब्" & ChrW(&H200D),
                        "भ्" & ChrW(&H200D),
                        "म्" & ChrW(&H200D), "ल्" & ChrW(&H200D), "व्" & ChrW(&H200D),
                        "श्" & ChrW(&H200D),
                        "ष्" & ChrW(&H200D), "स्" & ChrW(&H200D), "क्ष्" & ChrW(&H200D)
                        }

    ''' <summary>
    ''' Searched by returnPunctuation in this order; the first entry found anywhere in a word is the
    ''' one reported, so for "a,b." the comma wins although the period is present too.
    ''' </summary>
    Dim punctuationCharArray = {",", ";", ":",
                                ".", "!", "?",
                                "'", "-", "_",
                                "/", "\", "(",
                                ")", "[", "]"}
    ''' <summary>
    ''' Handles one key press: e carries the pressed key and wtt the box being typed into. The
    ''' function edits wtt directly and returns "" on every path, failures included, so callers get
    ''' nothing from the return value. Many branches also overwrite e.KeyChar with the first
    ''' character of the resource they inserted (VB converts a String to Char by taking its first
    ''' character); others leave it as typed. A key not listed below changes nothing.
    ''' </summary>
    Function convertIntoRemingtonKeyboard(e As KeyPressEventArgs, wtt As TextBoxBase) As String
        Try
            ' Stored in the field so the helpers called below edit the same box without taking it
            ' as a parameter.
            whereToType = wtt
            ' After q, a trailing chandBindu is lifted off with removeOneCharacter and re-appended
            ' after q, so q slides in front of that sign instead of following it.
            If e.KeyChar = "q" Then
                If whereToType.Text.EndsWith(My.Resources.Resources.chandBindu) Then
                    removeOneCharacter()
                    whereToType.AppendText(My.Resources.Resources.q + My.Resources.Resources.chandBindu)
                Else
                    whereToType.AppendText(My.Resources.Resources.q)
                End If
                e.KeyChar = My.Resources.Resources.q
            ElseIf e.KeyChar = "Q" Then
                chotiE_KiNautanki(My.Resources.Resources.qC)
                e.KeyChar = My.Resources.Resources.qC
            ElseIf e.KeyChar = "w" Then
                ' With chandBindu at the end, the last two characters "X" + chandBindu become X, w
                ' and chandBindu, putting w between the previous character and the sign. This
                ' needs at least two characters; with one, Substring at index -1 throws and the
                ' Catch leaves the box as it was.
                If whereToType.Text.EndsWith(My.Resources.Resources.chandBindu) Then
                    Dim previousCharacter As String = whereToType.Text.Substring(whereToType.Text.Length - 2, 1)
                    whereToType.Select(whereToType.Text.Length - 2, 2)
                    whereToType.SelectedText = String.Empty
                    whereToType.AppendText(previousCharacter + My.Resources.Resources.w + My.Resources.Resources.chandBindu)
                Else
                    whereToType.AppendText(My.Resources.Resources.w)
                End If
                e.KeyChar = My.Resources.Resources.w
            ElseIf e.KeyChar = "W" Then
                ' For W after k there are three outcomes: the z test on the selected last
                ' character, replacement of the last two characters, or a plain wC when the box is
                ' too short.
                If whereToType.Text.EndsWith(My.Resources.Resources.k) Then
                    whereToType.Select(whereToType.Text.Length - 1, 1)
                    Dim selectedCharacter As String = whereToType.SelectedText
                    If selectedCharacter.Contains(My.Resources.Resources.z) Then
                        whereToType.SelectedText = String.Empty
                        Dim extractOutZ As String = selectedCharacter.Substring(0, selectedCharacter.Length - 1)
                        whereToType.AppendText(extractOutZ + My.Resources.Resources.badaAaMeChand)
                    ElseIf Not whereToType.Text.Length < 2 Then
                        Dim rakiMatra As String = whereToType.Text.Substring(whereToType.Text.Length - 2, 1)
                        whereToType.Select(whereToType.Text.Length - 2, 2)
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(rakiMatra + My.Resources.Resources.badaAaMeChand)
                    Else
                        whereToType.AppendText(My.Resources.Resources.wC)
                    End If
                ElseIf whereToType.Text.EndsWith(My.Resources.Resources.badaAaa) Then
                    whereToType.Select(whereToType.Text.Length - 1, 1)
                    whereToType.SelectedText = String.Empty
                    whereToType.AppendText(My.Resources.Resources.asliBadaAaMeChand)
                Else
                    whereToType.AppendText(My.Resources.Resources.wC)
                End If
                e.KeyChar = My.Resources.Resources.wC
            ElseIf e.KeyChar = "e" Then
                ' Most letter keys from here on follow one pattern: hand the resource to
                ' chotiE_KiNautanki, which decides where in the tail it goes, and copy it into
                ' e.KeyChar. The order of those two statements varies between branches but does
                ' not matter, because chotiE_KiNautanki reads only the text box, never e.
                chotiE_KiNautanki(My.Resources.Resources.e)
                e.KeyChar = My.Resources.Resources.e
            ElseIf e.KeyChar = "E" Then
                chotiE_KiNautanki(My.Resources.Resources.eC)
                e.KeyChar = My.Resources.Resources.eC
            ElseIf e.KeyChar = "r" Then
                chotiE_KiNautanki(My.Resources.Resources.r)
                e.KeyChar = My.Resources.Resources.r
            ElseIf e.KeyChar = "R" Then
                chotiE_KiNautanki(My.Resources.Resources.rC)
                e.KeyChar = My.Resources.Resources.rC
            ElseIf e.KeyChar = "t" Then
                chotiE_KiNautanki(My.Resources.Resources.t)
                e.KeyChar = My.Resources.Resources.t
            ElseIf e.KeyChar = "T" Then
                chotiE_KiNautanki(My.Resources.Resources.tC)
                e.KeyChar = My.Resources.Resources.tC
            ElseIf e.KeyChar = "y" Then
                chotiE_KiNautanki(My.Resources.Resources.y)
                e.KeyChar = My.Resources.Resources.y
            ElseIf e.KeyChar = "Y" Then
                chotiE_KiNautanki(My.Resources.Resources.yC)
                e.KeyChar = My.Resources.Resources.yC
            ElseIf e.KeyChar = "u" Then
                chotiE_KiNautanki(My.Resources.Resources.u)
                e.KeyChar = My.Resources.Resources.u
            ElseIf e.KeyChar = "U" Then
                chotiE_KiNautanki(My.Resources.Resources.uC)
                e.KeyChar = My.Resources.Resources.uC
            ElseIf e.KeyChar = "i" Then
                chotiE_KiNautanki(My.Resources.Resources.i)
                e.KeyChar = My.Resources.Resources.i
            ElseIf e.KeyChar = "I" Then
                chotiE_KiNautanki(My.Resources.Resources.iC)
                e.KeyChar = My.Resources.Resources.iC
            ElseIf e.KeyChar = "o" Then
                e.KeyChar = My.Resources.Resources.o
                chotiE_KiNautanki(My.Resources.Resources.o)
            ElseIf e.KeyChar = "O" Then
                chotiE_KiNautanki(My.Resources.Resources.oC)
                e.KeyChar = My.Resources.Resources.oC
            ElseIf e.KeyChar = "p" Then
                e.KeyChar = My.Resources.Resources.p
                chotiE_KiNautanki(My.Resources.Resources.p)
            ElseIf e.KeyChar = "P" Then
                chotiE_KiNautanki(My.Resources.Resources.pC)
                e.KeyChar = My.Resources.Resources.pC
            ElseIf e.KeyChar = "a" Then
                ' The a key has three special tails: badaAaMeChand, a comma followed by wC, and wC
                ' alone. The comma test must stay ahead of the plain wC test, because any text
                ' ending in comma+wC also ends in wC and would otherwise take the wrong branch.
                If whereToType.Text.EndsWith(My.Resources.Resources.badaAaMeChand) Then
                    If Not whereToType.Text.Length < 2 Then
                        ' With "X" + badaAaMeChand at the end, those two characters are replaced
                        ' by X, k and chandBindu; a box shorter than two characters just gets a.
                        whereToType.Select(whereToType.Text.Length - 2, 2)
                        Dim badaAaraCharacter As String = whereToType.SelectedText
                        Dim lastFullAaraCharacter As String = badaAaraCharacter.Substring(0, badaAaraCharacter.Length - 1)
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(lastFullAaraCharacter + My.Resources.Resources.k + My.Resources.Resources.chandBindu)
                    Else
                        whereToType.AppendText(My.Resources.Resources.a)
                    End If
                ElseIf whereToType.Text.EndsWith(My.Resources.Resources.comma + My.Resources.Resources.wC) Then
                    ' Only one character is taken off, so the comma stays and chandBindu follows
                    ' it.
                    removeOneCharacter()
                    whereToType.AppendText(My.Resources.Resources.chandBindu)
                ElseIf whereToType.Text.EndsWith(My.Resources.Resources.wC) Then
                    ' Example: a text whose last three characters are A, X and wC yields the slice
                    ' "AX"; all three are removed and "AX" plus chandBindu is appended, so in
                    ' effect wC becomes chandBindu. Shorter texts just get a.
                    If Not whereToType.Text.Length < 3 Then
                        Dim selectedTextSoFar As String = whereToType.Text.Substring(whereToType.Text.Length - 3, 2)
                        whereToType.Select(whereToType.Text.Length - 3, 3)
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(selectedTextSoFar + My.Resources.Resources.chandBindu)
                    Else
                        whereToType.AppendText(My.Resources.Resources.a)
                    End If
                Else
                    whereToType.AppendText(My.Resources.Resources.a)
                End If
                e.KeyChar = My.Resources.Resources.a
            ElseIf e.KeyChar = "A" Then
                whereToType.AppendText(My.Resources.Resources.aC)
            ElseIf e.KeyChar = "s" Then
                ' The s key after a trailing k: the selection is the single final character, so
                ' Substring(0, Length - 1) is empty in every inner path, and each of them ends up
                ' replacing that k with ooMatra. With only one character in the box, s is appended
                ' instead.
                If whereToType.Text.EndsWith(My.Resources.Resources.k) Then
                    If Not whereToType.Text.Length < 2 Then
                        Dim rakiMatra As String = whereToType.Text.Substring(whereToType.Text.Length - 2, 1)
                        whereToType.Select(whereToType.Text.Length - 1, 1)
                        Dim selectedTextSoFar As String = whereToType.SelectedText
                        whereToType.SelectedText = String.Empty
                        If Not selectedTextSoFar.Length < 5 Then
                            Dim extractOut As String = selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1)
                            whereToType.AppendText(extractOut + My.Resources.Resources.ooMatra)
                        ElseIf selectedTextSoFar.Contains(My.Resources.Resources.badaDaMeBindi) Or selectedTextSoFar.Contains(My.Resources.Resources.badaDhaMeBindi) Then
                            whereToType.AppendText(selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1) + My.Resources.Resources.ooMatra)
                        ElseIf selectedTextSoFar.Contains(My.Resources.Resources.z) Then
                            Dim selectedTextSoFarWithoutRakiMatra As String = selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1)
                            whereToType.AppendText(selectedTextSoFarWithoutRakiMatra + My.Resources.Resources.ooMatra)
                        Else
                            whereToType.AppendText(selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1) + My.Resources.Resources.ooMatra)
                        End If
                    Else
                        whereToType.AppendText(My.Resources.Resources.s)
                    End If
                ElseIf whereToType.Text.EndsWith(My.Resources.Resources.badaAaa) Then
                    removeOneCharacter()
                    whereToType.AppendText(My.Resources.Resources.ooo)
                ElseIf whereToType.Text.EndsWith(My.Resources.Resources.comma) Then
                    removeOneCharacter()
                    whereToType.AppendText(My.Resources.Resources.aisaWalaA)
                Else
                    whereToType.AppendText(My.Resources.Resources.s)
                End If
            ElseIf e.KeyChar = "S" Then
                If whereToType.Text.EndsWith(My.Resources.Resources.k) Then
                    If Not whereToType.Text.Length < 2 Then
                        Dim rakiMatra As String = whereToType.Text.Substring(whereToType.Text.Length - 2, 1)
                        whereToType.Select(whereToType.Text.Length - 1, 1)
                        Dim selectedTextSoFar As String = whereToType.SelectedText
                        whereToType.SelectedText = String.Empty
                        If Not selectedTextSoFar.Length < 5 Then
                            Dim extractOut As String = selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1)
                            whereToType.AppendText(extractOut + My.Resources.Resources.auoMatra)
                        ElseIf selectedTextSoFar.Contains(My.Resources.Resources.badaDaMeBindi) Or selectedTextSoFar.Contains(My.Resources.Resources.badaDhaMeBindi) Then
                            whereToType.AppendText(selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1) + My.Resources.Resources.auoMatra)
                        ElseIf selectedTextSoFar.Contains(My.Resources.Resources.z) Then
                            Dim selectedTextSoFarWithoutRakiMatra As String = selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1)
                            whereToType.AppendText(selectedTextSoFarWithoutRakiMatra + My.Resources.Resources.auoMatra)
                        Else
                            whereToType.AppendText(selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1) + My.Resources.Resources.auoMatra)
                        End If
                    Else
                        whereToType.AppendText(My.Resources.Resources.sC)
                    End If
                ElseIf whereToType.Text.EndsWith(My.Resources.Resources.badaAaa) Then
                    removeOneCharacter()
                    whereToType.AppendText(My.Resources.Resources.auo)
                Else
                    whereToType.AppendText(My.Resources.Resources.sC)
                End If
            ElseIf e.KeyChar = "d" Then
                e.KeyChar = My.Resources.Resources.d
                chotiE_KiNautanki(My.Resources.Resources.d)
            ElseIf e.KeyChar = "D" Then
                chotiE_KiNautanki(My.Resources.Resources.dC)
                e.KeyChar = My.Resources.Resources.dC
            ElseIf e.KeyChar = "f" Then
                ' f is appended without any reordering, which makes it the trailing marker that
                ' chotiE_KiNautanki, chotiE_KiNautankiAgain and the z and Z branches look for.
                whereToType.AppendText(My.Resources.Resources.f)
            ElseIf e.KeyChar = "F" Then
                e.KeyChar = My.Resources.Resources.fC
                chotiE_KiNautanki(My.Resources.Resources.fC)
            ElseIf e.KeyChar = "g" Then
                e.KeyChar = My.Resources.Resources.g
                chotiE_KiNautanki(My.Resources.Resources.g)
            ElseIf e.KeyChar = "G" Then
                e.KeyChar = My.Resources.Resources.gC
                chotiE_KiNautanki(My.Resources.Resources.gC)
            ElseIf e.KeyChar = "h" Then
                ' h is appended as is; a later Z finds this trailing h and inserts zC before it.
                whereToType.AppendText(My.Resources.Resources.h)
            ElseIf e.KeyChar = "H" Then
                e.KeyChar = My.Resources.Resources.hC
                chotiE_KiNautanki(My.Resources.Resources.hC)
            ElseIf e.KeyChar = "j" Then
                e.KeyChar = My.Resources.Resources.j
                chotiE_KiNautanki(My.Resources.Resources.j)
            ElseIf e.KeyChar = "J" Then
                chotiE_KiNautanki(My.Resources.Resources.jC)
                e.KeyChar = My.Resources.Resources.jC
            ElseIf e.KeyChar = "k" Then
                ' k goes to chotiE_KiNautankiAgain, which may complete a half consonant or replace
                ' a trailing v, and e.KeyChar is left as typed.
                chotiE_KiNautankiAgain(My.Resources.Resources.k)
            ElseIf e.KeyChar = "K" Then
                e.KeyChar = My.Resources.Resources.kC
                chotiE_KiNautanki(My.Resources.Resources.kC)
            ElseIf e.KeyChar = "l" Then
                e.KeyChar = My.Resources.Resources.l
                chotiE_KiNautanki(My.Resources.Resources.l)
            ElseIf e.KeyChar = "L" Then
                e.KeyChar = My.Resources.Resources.lC
                chotiE_KiNautanki(My.Resources.Resources.lC)
            ElseIf e.KeyChar = "z" Then
                ' The z key acts only when the final character equals the first character of f;
                ' otherwise, or on an empty box, z is appended.
                If Not whereToType.Text.Length < 1 Then
                    If whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.f.Substring(0, 1) Then
                        If Not whereToType.Text.Length < 5 Then
                            ' Both slices are read before the final character is deleted. The
                            ' appended group is either the four characters starting five from the
                            ' end, when they begin with a half form, or else the single character
                            ' before the last. It is followed by z and by f without its last
                            ' character.
                            If hindiAadhaWordCharacterArray.Contains(whereToType.Text.Substring(whereToType.Text.Length - 5, 3)) Then
                                Dim selectedTextSoFar As String = whereToType.Text.Substring(whereToType.Text.Length - 5, 4)
                                Dim chotiIMatraBharti As String = selectedTextSoFar + My.Resources.Resources.z + My.Resources.Resources.f
                                Dim returnVar As String = chotiIMatraBharti.Substring(0, chotiIMatraBharti.Length - 1)
                                whereToType.Select(whereToType.Text.Length - 1, 1)
                                whereToType.SelectedText = String.Empty
                                whereToType.AppendText(returnVar)
                            Else
                                Dim singleKSelectedTextSoFar As String = whereToType.Text.Substring(whereToType.Text.Length - 2, 1)
                                Dim chotiIMatraBharti As String = singleKSelectedTextSoFar + My.Resources.Resources.z + My.Resources.Resources.f
                                Dim returnVar As String = chotiIMatraBharti.Substring(0, chotiIMatraBharti.Length - 1)
                                whereToType.Select(whereToType.Text.Length - 1, 1)
                                whereToType.SelectedText = String.Empty
                                whereToType.AppendText(returnVar)
                            End If
                        Else
                            Dim singleKSelectedTextSoFar As String = whereToType.Text.Substring(whereToType.Text.Length - 2, 1)
                            Dim chotiIMatraBharti As String = singleKSelectedTextSoFar + My.Resources.Resources.z + My.Resources.Resources.f
                            Dim returnVar As String = chotiIMatraBharti.Substring(0, chotiIMatraBharti.Length - 1)
                            whereToType.Select(whereToType.Text.Length - 1, 1)
                            whereToType.SelectedText = String.Empty
                            whereToType.AppendText(returnVar)
                        End If
                    Else
                        whereToType.AppendText(My.Resources.Resources.z)
                    End If
                Else
                    whereToType.AppendText(My.Resources.Resources.z)
                End If
            ElseIf e.KeyChar = "Z" Then
                ' Z inserts zC before the unit that ends the text, and the order of the tests
                ' decides what counts as that unit. Only texts of four or more characters also
                ' check for a half form followed by one character, because the slice at Length - 4
                ' would fail on shorter text.
                If Not whereToType.Text.Length < 4 Then
                    If whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.k Then
                        ' Example: "...Xk" becomes "..." + zC + "X" + k, so zC goes in front of
                        ' the character that k follows.
                        whereToType.Select(whereToType.Text.Length - 2, 2)
                        Dim selectedTextSoFar As String = whereToType.SelectedText
                        Dim bringBackZ As String = selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1)
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(My.Resources.Resources.zC + bringBackZ + My.Resources.Resources.k)
                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.h Then
                        badiE_MeRaKiMatra()
                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.f.Substring(0, 1) Then
                        chotiE_MeRaKiMatra()
                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.s Then
                        ' Selecting only the trailing s leaves Substring(0, Length - 1) empty, so
                        ' the append is zC followed by s and zC ends up just before s. The
                        ' ooMatra, q and w branches below work the same way.
                        whereToType.Select(whereToType.Text.Length - 1, 1)
                        Dim selectedTextSoFar As String = whereToType.SelectedText
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(My.Resources.Resources.zC + selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1) + My.Resources.Resources.s)
                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.b Then
                        removeOneCharacter()
                        whereToType.AppendText(My.Resources.Resources.badiE)
                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.ooMatra Then
                        whereToType.Select(whereToType.Text.Length - 1, 1)
                        Dim selectedTextSoFar As String = whereToType.SelectedText
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(My.Resources.Resources.zC + selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1) + My.Resources.Resources.ooMatra)
                    ElseIf hindiAadhaWordCharacterArray.Contains(whereToType.Text.Substring(whereToType.Text.Length - 4, 3)) Then
                        whereToType.Select(whereToType.Text.Length - 4, 4)
                        Dim selectedTextSoFar As String = whereToType.SelectedText
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(My.Resources.Resources.zC + selectedTextSoFar.Substring(0, 3) + selectedTextSoFar.Substring(3, 1))
                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.q Then
                        whereToType.Select(whereToType.Text.Length - 1, 1)
                        Dim selectedTextSoFar As String = whereToType.SelectedText
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(My.Resources.Resources.zC + selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1) + My.Resources.Resources.q)
                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.w Then
                        whereToType.Select(whereToType.Text.Length - 1, 1)
                        Dim selectedTextSoFar As String = whereToType.SelectedText
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(My.Resources.Resources.zC + selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1) + My.Resources.Resources.w)
                    Else
                        ' Fallback: zC goes in front of whatever single character ends the text.
                        Dim selectedTextSoFar As String = whereToType.Text.Substring(whereToType.Text.Length - 1)
                        whereToType.Select(whereToType.Text.Length - 1, 1)
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(My.Resources.Resources.zC + selectedTextSoFar)
                    End If
                Else
                    ' The same checks apply to one to three characters, minus the half-form test.
                    ' For k, a second character is needed to move, otherwise only zC is appended;
                    ' an empty box also just gets zC.
                    If Not whereToType.Text.Length < 1 Then
                        If whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.k Then
                            If Not whereToType.Text.Length < 2 Then
                                Dim selectedTextSoFar As String = whereToType.Text.Substring(whereToType.Text.Length - 2, 1)
                                whereToType.Select(whereToType.Text.Length - 2, 2)
                                whereToType.SelectedText = String.Empty
                                whereToType.AppendText(My.Resources.Resources.zC + selectedTextSoFar + My.Resources.Resources.k)
                            Else
                                whereToType.AppendText(My.Resources.Resources.zC)
                            End If
                        ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.h Then
                            badiE_MeRaKiMatra()
                        ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.f.Substring(0, 1) Then
                            chotiE_MeRaKiMatra()
                        ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.s Then
                            whereToType.Select(whereToType.Text.Length - 1, 1)
                            Dim selectedTextSoFar As String = whereToType.SelectedText
                            whereToType.SelectedText = String.Empty
                            whereToType.AppendText(My.Resources.Resources.zC + selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1) + My.Resources.Resources.s)
                        ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.b Then
                            removeOneCharacter()
                            whereToType.AppendText(My.Resources.Resources.badiE)
                        ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.ooMatra Then
                            whereToType.Select(whereToType.Text.Length - 1, 1)
                            Dim selectedTextSoFar As String = whereToType.SelectedText
                            whereToType.SelectedText = String.Empty
                            whereToType.AppendText(My.Resources.Resources.zC + selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1) + My.Resources.Resources.ooMatra)
                        ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.q Then
                            whereToType.Select(whereToType.Text.Length - 1, 1)
                            Dim selectedTextSoFar As String = whereToType.SelectedText
                            whereToType.SelectedText = String.Empty
                            whereToType.AppendText(My.Resources.Resources.zC + selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1) + My.Resources.Resources.q)
                        ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.w Then
                            whereToType.Select(whereToType.Text.Length - 1, 1)
                            Dim selectedTextSoFar As String = whereToType.SelectedText
                            whereToType.SelectedText = String.Empty
                            whereToType.AppendText(My.Resources.Resources.zC + selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1) + My.Resources.Resources.w)
                        Else
                            Dim selectedTextSoFar As String = whereToType.Text.Substring(whereToType.Text.Length - 1)
                            whereToType.Select(whereToType.Text.Length - 1, 1)
                            whereToType.SelectedText = String.Empty
                            whereToType.AppendText(My.Resources.Resources.zC + selectedTextSoFar)
                        End If
                    Else
                        whereToType.AppendText(My.Resources.Resources.zC)
                    End If
                End If
            ElseIf e.KeyChar = "x" Then
                e.KeyChar = My.Resources.Resources.x
                chotiE_KiNautanki(My.Resources.Resources.x)
            ElseIf e.KeyChar = "X" Then
                e.KeyChar = My.Resources.Resources.xC
                chotiE_KiNautanki(My.Resources.Resources.xC)
            ElseIf e.KeyChar = "c" Then
                e.KeyChar = My.Resources.Resources.c
                chotiE_KiNautanki(My.Resources.Resources.c)
            ElseIf e.KeyChar = "C" Then
                e.KeyChar = My.Resources.Resources.cC
                chotiE_KiNautanki(My.Resources.Resources.cC)
            ElseIf e.KeyChar = "v" Then
                e.KeyChar = My.Resources.Resources.v
                chotiE_KiNautanki(My.Resources.Resources.v)
            ElseIf e.KeyChar = "V" Then
                e.KeyChar = My.Resources.Resources.vC
                chotiE_KiNautanki(My.Resources.Resources.vC)
            ElseIf e.KeyChar = "b" Then
                whereToType.AppendText(My.Resources.Resources.b)
            ElseIf e.KeyChar = "B" Then
                e.KeyChar = My.Resources.Resources.bC
                chotiE_KiNautanki(My.Resources.Resources.bC)
            ElseIf e.KeyChar = "n" Then
                e.KeyChar = My.Resources.Resources.n
                chotiE_KiNautanki(My.Resources.Resources.n)
            ElseIf e.KeyChar = "N" Then
                e.KeyChar = My.Resources.Resources.nC
                chotiE_KiNautanki(My.Resources.Resources.nC)
            ElseIf e.KeyChar = "m" Then
                e.KeyChar = My.Resources.Resources.m
                chotiE_KiNautanki(My.Resources.Resources.m)
            ElseIf e.KeyChar = "M" Then
                e.KeyChar = My.Resources.Resources.mC
                chotiE_KiNautanki(My.Resources.Resources.mC)
            ElseIf e.KeyChar = "`" Then
                ' Backtick and tilde append their resources and also store them in e.KeyChar.
                e.KeyChar = My.Resources.Resources.NeecheBindi
                whereToType.AppendText(My.Resources.Resources.NeecheBindi)
            ElseIf e.KeyChar = "~" Then
                e.KeyChar = My.Resources.Resources.dhya
                whereToType.AppendText(My.Resources.Resources.dhya)
            ElseIf e.KeyChar = "1" Then
                ' Digits and most shifted-digit symbols are appended straight from resources, with
                ' e.KeyChar left as typed; star and the parentheses instead go through
                ' chotiE_KiNautanki.
                whereToType.AppendText(My.Resources.Resources.one)
            ElseIf e.KeyChar = "!" Then
                whereToType.AppendText(My.Resources.Resources.exclamation)
            ElseIf e.KeyChar = "2" Then
                whereToType.AppendText(My.Resources.Resources.two)
            ElseIf e.KeyChar = "@" Then
                whereToType.AppendText(My.Resources.Resources.atTheRate)
            ElseIf e.KeyChar = "3" Then
                whereToType.AppendText(My.Resources.Resources.three)
            ElseIf e.KeyChar = "#" Then
                whereToType.AppendText(My.Resources.Resources.hash)
            ElseIf e.KeyChar = "4" Then
                whereToType.AppendText(My.Resources.Resources.four)
            ElseIf e.KeyChar = "$" Then
                whereToType.AppendText(My.Resources.Resources.dollor)
            ElseIf e.KeyChar = "5" Then
                whereToType.AppendText(My.Resources.Resources.five)
            ElseIf e.KeyChar = "%" Then
                whereToType.AppendText(My.Resources.Resources.percentage)
            ElseIf e.KeyChar = "6" Then
                whereToType.AppendText(My.Resources.Resources.six)
            ElseIf e.KeyChar = "^" Then
                whereToType.AppendText(My.Resources.Resources.caret)
            ElseIf e.KeyChar = "7" Then
                whereToType.AppendText(My.Resources.Resources.seven)
            ElseIf e.KeyChar = "&" Then
                whereToType.AppendText(My.Resources.Resources.ampersand)
            ElseIf e.KeyChar = "8" Then
                whereToType.AppendText(My.Resources.Resources.eight)
            ElseIf e.KeyChar = "*" Then
                e.KeyChar = My.Resources.Resources.star
                chotiE_KiNautanki(My.Resources.Resources.star)
            ElseIf e.KeyChar = "9" Then
                whereToType.AppendText(My.Resources.Resources.nine)
            ElseIf e.KeyChar = "(" Then
                e.KeyChar = My.Resources.Resources.leftParenthesis
                chotiE_KiNautanki(My.Resources.Resources.leftParenthesis)
            ElseIf e.KeyChar = "0" Then
                whereToType.AppendText(My.Resources.Resources.zero)
            ElseIf e.KeyChar = ")" Then
                chotiE_KiNautanki(My.Resources.Resources.rightParenthesis)
                e.KeyChar = My.Resources.Resources.rightParenthesis
            ElseIf e.KeyChar = "-" Then
                whereToType.AppendText(My.Resources.Resources.hyphen)
            ElseIf e.KeyChar = "_" Then
                whereToType.AppendText(My.Resources.Resources.underscore)
            ElseIf e.KeyChar = "=" Then
                whereToType.AppendText(My.Resources.Resources.equalsTo)
            ElseIf e.KeyChar = "+" Then
                whereToType.AppendText(My.Resources.Resources.plus)
            ElseIf e.KeyChar = "[" Then
                chotiE_KiNautanki(My.Resources.Resources.leftSquare)
                e.KeyChar = My.Resources.Resources.leftSquare
            ElseIf e.KeyChar = "{" Then
                chotiE_KiNautanki(My.Resources.Resources.leftCurly)
                e.KeyChar = My.Resources.Resources.leftCurly
            ElseIf e.KeyChar = "]" Then
                whereToType.AppendText(My.Resources.Resources.rightSquare)
            ElseIf e.KeyChar = "}" Then
                chotiE_KiNautanki(My.Resources.Resources.rightCurly)
                e.KeyChar = My.Resources.Resources.rightCurly
            ElseIf e.KeyChar = "\" Then
                ' Backslash writes the resource named forwardSlash, and "/" further down writes
                ' backSlash; the names are as they stand in the resources.
                whereToType.AppendText(My.Resources.Resources.forwardSlash)
            ElseIf e.KeyChar = "|" Then
                whereToType.AppendText(My.Resources.Resources.verticalLine)
            ElseIf e.KeyChar = ";" Then
                chotiE_KiNautanki(My.Resources.Resources.semicolon)
                e.KeyChar = My.Resources.Resources.semicolon
            ElseIf e.KeyChar = ":" Then
                chotiE_KiNautanki(My.Resources.Resources.colon)
                e.KeyChar = My.Resources.Resources.colon
            ElseIf e.KeyChar = "'" Then
                chotiE_KiNautanki(My.Resources.Resources.singlequote)
                e.KeyChar = My.Resources.Resources.singlequote
            ElseIf e.KeyChar = """" Then
                chotiE_KiNautanki(My.Resources.Resources.doublequote)
                e.KeyChar = My.Resources.Resources.doublequote
            ElseIf e.KeyChar = "," Then
                chotiE_KiNautanki(My.Resources.Resources.comma)
                e.KeyChar = My.Resources.Resources.comma
            ElseIf e.KeyChar = "<" Then
                chotiE_KiNautanki(My.Resources.Resources.leftAngular)
                e.KeyChar = My.Resources.Resources.leftAngular
            ElseIf e.KeyChar = "." Then
                chotiE_KiNautanki(My.Resources.Resources.point)
                e.KeyChar = My.Resources.Resources.point
            ElseIf e.KeyChar = ">" Then
                chotiE_KiNautanki(My.Resources.Resources.rightAngular)
                e.KeyChar = My.Resources.Resources.rightAngular
            ElseIf e.KeyChar = "/" Then
                chotiE_KiNautanki(My.Resources.Resources.backSlash)
                e.KeyChar = My.Resources.Resources.backSlash
            ElseIf e.KeyChar = "?" Then
                chotiE_KiNautanki(My.Resources.Resources.questionMark)
                e.KeyChar = My.Resources.Resources.questionMark
            End If
            ' Keys outside the list fall through to here untouched.
            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Puts value at the end of whereToType, except in two cases. When the text ends with f, the
    ''' value is worked in before that trailing f; when the text ends with m and the value is qC, m
    ''' is turned into badaOu. Returns value on every path, failures included.
    ''' </summary>
    Function chotiE_KiNautanki(value As String) As String
        Try
            ' Texts of one character or none skip the f handling and only get the m/qC check or a
            ' plain append.
            If whereToType.Text.Length > 1 Then
                ' VB evaluates And before Or, so this reads: ends with value+f, or (ends with f
                ' and the character two from the end is a single consonant from
                ' hindiCharacterArray).
                If whereToType.Text.EndsWith(value + My.Resources.Resources.f) Or
                       whereToType.Text.EndsWith(My.Resources.Resources.f) And
                   hindiCharacterArray.Contains(whereToType.Text(whereToType.Text.Length - 2)) Then
                    ' The last two characters are examined. If they equal value+f, they are
                    ' replaced by their first character, value, and f without its last character;
                    ' otherwise value is simply appended after them.
                    whereToType.Select(whereToType.Text.Length - 2, 2)
                    Dim selectedTextSoFar As String = whereToType.SelectedText
                    Dim selectedTextSoFarWithoutRakiPaadamax2 As String = selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 2)
                    If selectedTextSoFarWithoutRakiPaadamax2.Length = 4 Then
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(selectedTextSoFarWithoutRakiPaadamax2 + value + My.Resources.Resources.f.Substring(0, 1))
                    ElseIf selectedTextSoFar = value + My.Resources.Resources.f Then
                        whereToType.SelectedText = String.Empty
                        Dim psuedoBharti As String = selectedTextSoFar(0) + value + My.Resources.Resources.f
                        Dim returnVariable As String = psuedoBharti.Substring(0, psuedoBharti.Length - 1)
                        whereToType.AppendText(returnVariable)
                    Else
                        whereToType.AppendText(value)
                    End If
                ElseIf whereToType.Text.EndsWith(My.Resources.Resources.f) Then
                    whereToType.Select(whereToType.Text.Length - 2, 2)
                    Dim selectedTextSoFar As Char = whereToType.SelectedText(0)
                    If selectedTextSoFar = My.Resources.Resources.f(0) Then
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(value + My.Resources.Resources.f)
                    ElseIf whereToType.SelectedText.Length = 3 Then
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(selectedTextSoFar + value + My.Resources.Resources.f)
                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.mangalSpace(2) And whereToType.SelectedText.Substring(1, 2) <> My.Resources.Resources.z Then
                        Dim selectedTextSoFarForChotiIMatraKaam As String = whereToType.SelectedText.Substring(0, 4)
                        whereToType.SelectedText = String.Empty
                        If selectedTextSoFarForChotiIMatraKaam.Substring(0, selectedTextSoFarForChotiIMatraKaam.Length - 2) = My.Resources.Resources.zC Then
                            whereToType.AppendText(selectedTextSoFarForChotiIMatraKaam.Substring(0, selectedTextSoFarForChotiIMatraKaam.Length - 1) + value + My.Resources.Resources.f)
                        Else
                            If selectedTextSoFarForChotiIMatraKaam.Contains(My.Resources.Resources.f) Then
                                selectedTextSoFarForChotiIMatraKaam = selectedTextSoFarForChotiIMatraKaam.Substring(0, selectedTextSoFarForChotiIMatraKaam.Length - 2)
                            End If
                            If selectedTextSoFarForChotiIMatraKaam.Contains(My.Resources.Resources.ksha) Then
                                selectedTextSoFarForChotiIMatraKaam = selectedTextSoFarForChotiIMatraKaam.Substring(0, selectedTextSoFarForChotiIMatraKaam.Length - 1)
                            End If
                            whereToType.AppendText(selectedTextSoFarForChotiIMatraKaam + value + My.Resources.Resources.f)
                        End If
                    Else
                        Dim selectedTextSoFarForChotiIMatraKaam As String = whereToType.SelectedText
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(selectedTextSoFarForChotiIMatraKaam.Substring(0, 3) + value + My.Resources.Resources.f)
                    End If
                    ' Every path of this branch that reaches here ends by deleting the final
                    ' character of the rebuilt text.
                    whereToType.Select(whereToType.Text.Length - 1, 1)
                    whereToType.SelectedText = String.Empty
                ElseIf whereToType.Text.EndsWith(My.Resources.Resources.m) And value = My.Resources.Resources.qC Then
                    whereToType.Select(whereToType.Text.Length - 1, 1)
                    whereToType.SelectedText = String.Empty
                    whereToType.AppendText(My.Resources.Resources.badaOu)
                Else
                    whereToType.AppendText(value)
                End If
            ElseIf whereToType.Text.EndsWith(My.Resources.Resources.m) And value = My.Resources.Resources.qC Then
                whereToType.Select(whereToType.Text.Length - 1, 1)
                whereToType.SelectedText = String.Empty
                whereToType.AppendText(My.Resources.Resources.badaOu)
            Else
                whereToType.AppendText(value)
            End If
            Return value
        Catch ex As Exception
            Return value
        End Try
    End Function
    ''' <summary>
    ''' Handles the k key. It checks, in order, a trailing f with a consonant four characters back,
    ''' a trailing half form, and a trailing v; value is appended only when none applies. The length
    ''' guards keep the slices at Length - 4 and Length - 3 from running on text too short for them.
    ''' </summary>
    Function chotiE_KiNautankiAgain(value As String) As String
        Try
            If Not whereToType.Text.Length < 4 Then
                ' Condition: the text ends with f, the character four from the end is a single
                ' consonant, and the one two from the end is not.
                If whereToType.Text.EndsWith(My.Resources.Resources.f) And
                    hindiCharacterArray.Contains(whereToType.Text(whereToType.Text.Length - 4)) And
                    Not hindiCharacterArray.Contains(whereToType.Text(whereToType.Text.Length - 2)) Then
                    ' RakiPaadam is the consonant four from the end. The last four characters are
                    ' removed, a rebuilt tail ending in f is appended, and its final character is
                    ' then trimmed.
                    Dim RakiPaadam As Char = whereToType.Text(whereToType.Text.Length - 4)
                    whereToType.Select(whereToType.Text.Length - 4, 4)
                    Dim selectedTextSoFar As String = whereToType.SelectedText
                    whereToType.SelectedText = String.Empty
                    Dim selectedTextSoFarWith2Characters As String = selectedTextSoFar.Substring(0, 3)
                    ' Compares the first character of the three-character slice with RakiPaadam;
                    ' the slice starts at the same index RakiPaadam was read from.
                    If selectedTextSoFarWith2Characters.Substring(0, selectedTextSoFarWith2Characters.Length - 2) = RakiPaadam Then
                        whereToType.AppendText(RakiPaadam + My.Resources.Resources.f)
                    ElseIf selectedTextSoFarWith2Characters = My.Resources.Resources.ksha Then
                        whereToType.AppendText(selectedTextSoFarWith2Characters + My.Resources.Resources.f)
                    Else
                        whereToType.AppendText(selectedTextSoFar.Substring(0, 3) + RakiPaadam + My.Resources.Resources.f)
                    End If
                    whereToType.Select(whereToType.Text.Length - 1, 1)
                    whereToType.SelectedText = String.Empty
                ElseIf hindiAadhaWordCharacterArray.Contains(whereToType.Text.Substring(whereToType.Text.Length - 3, 3)) Then
                    badaAaKiMatraJodo()
                ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.v Then
                    whereToType.Select(whereToType.Text.Length - 1, 1)
                    whereToType.SelectedText = String.Empty
                    whereToType.AppendText(My.Resources.Resources.badaAaa)
                Else
                    whereToType.AppendText(value)
                End If
            ElseIf whereToType.Text.Length = 3 Then
                If hindiAadhaWordCharacterArray.Contains(whereToType.Text.Substring(whereToType.Text.Length - 3, 3)) Then
                    badaAaKiMatraJodo()
                ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.v Then
                    whereToType.Select(whereToType.Text.Length - 1, 1)
                    whereToType.SelectedText = String.Empty
                    whereToType.AppendText(My.Resources.Resources.badaAaa)
                Else
                    whereToType.AppendText(value)
                End If
            ElseIf Not whereToType.Text.Length < 1 Then
                If whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.v Then
                    whereToType.Select(whereToType.Text.Length - 1, 1)
                    whereToType.SelectedText = String.Empty
                    whereToType.AppendText(My.Resources.Resources.badaAaa)
                Else
                    whereToType.AppendText(value)
                End If
            Else
                whereToType.AppendText(value)
            End If
            Return value
        Catch ex As Exception
            Return value
        End Try
    End Function
    ''' <summary>
    ''' Callers reach this only when the text ends with a three-character aadha entry. That whole
    ''' entry is deleted and a replacement is appended.
    ''' </summary>
    Function badaAaKiMatraJodo() As String
        Try
            whereToType.Select(whereToType.Text.Length - 3, 3)
            Dim selectCharacterSoFar As String = whereToType.SelectedText
            ' isMangal is the first of the three characters, the full consonant of the half form,
            ' and it is what remains when neither branch below matches.
            Dim isMangal As String = whereToType.Text.Substring(whereToType.Text.Length - 3, 1)
            whereToType.SelectedText = String.Empty
            ' A selection equal to the leftCurly resource is replaced with the ksha resource
            ' instead of a single consonant.
            If selectCharacterSoFar = My.Resources.Resources.leftCurly Then
                whereToType.AppendText(My.Resources.Resources.ksha)
            ElseIf Not selectCharacterSoFar.Length < 5 Then
                Dim chotiIMatraFullInDigit As String = selectCharacterSoFar.Substring(0, selectCharacterSoFar.Length - 2)
                whereToType.AppendText(chotiIMatraFullInDigit)
            Else
                whereToType.AppendText(isMangal)
            End If
            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Shows "kk" followed by the last character of the box in a message box. It has no Try, so on
    ''' an empty box Substring(-1) throws to the caller.
    ''' </summary>
    Function showEndsWith() As String
        MessageBox.Show("kk" + whereToType.Text.Substring(whereToType.Text.Length - 1))
        Return ""
    End Function
    ''' <summary>
    ''' Deletes the last character of whereToType and returns it. On an empty box Select(-1, 1)
    ''' throws, the Catch swallows it, the box stays unchanged, and the function returns Nothing.
    ''' Callers in this class ignore the return value.
    ''' </summary>
    Function removeOneCharacter() As String
        Try
            whereToType.Select(whereToType.Text.Length - 1, 1)
            Dim returnStatement As String = whereToType.SelectedText.Substring(0, whereToType.SelectedText.Length - 1)
            Dim returnSelectedCharacter As String = whereToType.SelectedText
            whereToType.SelectedText = String.Empty
            Return returnSelectedCharacter
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Inserts zC before a trailing h: the final character is removed and zC plus h appended,
    ''' because Substring of the one-character selection is empty. Example: "...Xh" becomes "...X" +
    ''' zC + h. Callers reach it only when the last character equals h.
    ''' </summary>
    Function badiE_MeRaKiMatra() As String
        Try
            whereToType.Select(whereToType.Text.Length - 1, 1)
            Dim selectedTextSoFar As String = whereToType.SelectedText
            whereToType.SelectedText = String.Empty
            whereToType.AppendText(My.Resources.Resources.zC + selectedTextSoFar.Substring(0, selectedTextSoFar.Length - 1) + My.Resources.Resources.h)
            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Called when the last character equals the first character of f. It removes that character
    ''' and appends zC followed by f without its last character, so zC lands ahead of the f sign.
    ''' </summary>
    Function chotiE_MeRaKiMatra() As String
        Try
            whereToType.Select(whereToType.Text.Length - 1, 1)
            Dim selectedTextSoFarForChotiIMatraKaam As String = whereToType.SelectedText
            whereToType.SelectedText = String.Empty
            Dim psuedoBharti As String = My.Resources.Resources.zC + selectedTextSoFarForChotiIMatraKaam.Substring(0,
              selectedTextSoFarForChotiIMatraKaam.Length - 1) +
              My.Resources.Resources.f
            Dim returnBharti As String = psuedoBharti.Substring(0, psuedoBharti.Length - 1)
            whereToType.AppendText(returnBharti)
            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Removes the last character, then replaces the new last character X with X, z and f, and
    ''' trims one more character. The tail "XY" thus becomes X, z and f without its last character.
    ''' </summary>
    Function chotiE_MeKraKiMatra() As String
        Try
            removeOneCharacter()
            whereToType.Select(whereToType.Text.Length - 1, 1)
            Dim selectedTextSoFar As String = whereToType.SelectedText + My.Resources.Resources.z + My.Resources.Resources.f
            whereToType.SelectedText = String.Empty
            whereToType.AppendText(selectedTextSoFar)
            removeOneCharacter()
            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Stores the checkbox state in the inbuiltRemington user setting and returns it. When the box
    ''' is unchecked, a notice in Hindi is shown before returning.
    ''' </summary>
    Function setRemingtonGailKeyboardValue(chkbox As CheckBox) As Boolean
        My.Settings.inbuiltRemington = chkbox.Checked
        If Not chkbox.Checked Then
            MessageBox.Show("अगर आप इसे अनचैक कर रहे हैं तो आपको अलग से रेमिंगटन गेल के लिए Indic Input3 or Hindi Indic IME(Windows 7 only) अपने कम्" & ChrW(&H200D) & "प्" & ChrW(&H200D) & "यूटर में इंस्" & ChrW(&H200D) & "टाल करना होगा जो कि आप हेल्" & ChrW(&H200D) & "प बटन में क्लिक करके देख सकते हैं")
        End If
        Return chkbox.Checked
    End Function
    ''' <summary>
    ''' Returns True only when given and typed are identical after up to five occurrences of the
    ''' character mangalSpace(2) are stripped from each. On any exception, such as a Nothing
    ''' argument, the Catch ends the function and the Boolean default False comes back.
    ''' </summary>
    Function checkWordCharacters(given As String, typed As String) As Boolean
        Try
            ' Each removeBlankSpace call takes out one occurrence, hence five nested calls; a
            ' sixth and later occurrence stays in the word and takes part in the comparison.
            If given.Contains(My.Resources.Resources.mangalSpace(2)) Then
                given = removeBlankSpace(given)
                If given.Contains(My.Resources.Resources.mangalSpace(2)) Then
                    given = removeBlankSpace(given)
                    If given.Contains(My.Resources.Resources.mangalSpace(2)) Then
                        given = removeBlankSpace(given)
                        If given.Contains(My.Resources.Resources.mangalSpace(2)) Then
                            given = removeBlankSpace(given)
                            If given.Contains(My.Resources.Resources.mangalSpace(2)) Then
                                given = removeBlankSpace(given)
                            End If
                        End If
                    End If
                End If
            End If
            If typed.Contains(My.Resources.Resources.mangalSpace(2)) Then
                typed = removeBlankSpace(typed)
                If typed.Contains(My.Resources.Resources.mangalSpace(2)) Then
                    typed = removeBlankSpace(typed)
                    If typed.Contains(My.Resources.Resources.mangalSpace(2)) Then
                        typed = removeBlankSpace(typed)
                        If typed.Contains(My.Resources.Resources.mangalSpace(2)) Then
                            typed = removeBlankSpace(typed)
                            If typed.Contains(My.Resources.Resources.mangalSpace(2)) Then
                                typed = removeBlankSpace(typed)
                            End If
                        End If
                    End If
                End If

            End If
            ' Compares position by position over the shorter length, then requires equal lengths.
            ' For example, "ab" against "abc" passes the loop but fails the length test.
            Dim smallerNumber As Integer = 0
            If given.Length < typed.Length Then
                smallerNumber = given.Length
            Else
                smallerNumber = typed.Length
            End If
            For i As Integer = 0 To smallerNumber - 1
                If Not given(i) = typed(i) Then
                    Return False
                End If
            Next
            If given.Length = typed.Length Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Returns str with one occurrence of mangalSpace(2) removed. Each match rebuilds returnString
    ''' from the untouched str, so a later match overwrites an earlier one and only the last
    ''' occurrence is dropped: "aXbXc", with X as that character, gives "aXbc". A string with no
    ''' occurrence yields "", which is why callers test Contains first.
    ''' </summary>
    Function removeBlankSpace(str As String) As String
        Try
            Dim returnString As String = ""
            For i As Integer = 0 To str.Length - 1
                If str(i) = My.Resources.Resources.mangalSpace(2) Then
                    returnString = str.Substring(0, i) + str.Substring(i + 1, str.Length - i - 1)
                End If
            Next
            Return returnString
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Replaces characters equal to daKeNeecheBindi with daKeNeecheBindiEkWordMe, and characters
    ''' equal to dhaKeNeecheBindi with dhaKeNeecheBindiEkWordMe, then returns the rebuilt paragraph.
    ''' If an exception occurs, the function returns Nothing.
    ''' </summary>
    Function adjust_Da_Ke_Neeche_Ki_Bindi_Dha_Ke_Neeche_Ki_Bindi(paragraph As String) As String
        Try
            For i As Integer = 0 To paragraph.Length - 1
                If paragraph(i) = My.Resources.Resources.daKeNeecheBindi Then
                    paragraph = paragraph.Substring(0, i) + My.Resources.Resources.daKeNeecheBindiEkWordMe + paragraph.Substring(i + 1, paragraph.Length - i - 1)
                End If
                If paragraph(i) = My.Resources.Resources.dhaKeNeecheBindi Then
                    paragraph = paragraph.Substring(0, i) + My.Resources.Resources.dhaKeNeecheBindiEkWordMe + paragraph.Substring(i + 1, paragraph.Length - i - 1)
                End If
            Next
            Return paragraph
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Counts the positions where given and typed differ but skips pairs whose character codes
    ''' differ by exactly 32, an ASCII letter and its other case (A is 65, a is 97). Every index of
    ''' given is read from typed, so typed must be at least as long, or IndexOutOfRangeException
    ''' reaches the caller.
    ''' </summary>
    Function halfMistakeSpellingErrorEqualCharacter(given As String, typed As String) As Integer
        Dim numberOfMismatches As Integer = 0
        For i As Integer = 0 To given.Length - 1
            If Not given(i) = typed(i) Then
                If Asc(given(i)) - Asc(typed(i)) <> 32 And Asc(given(i)) - Asc(typed(i)) <> -32 Then
                    numberOfMismatches = numberOfMismatches + 1
                End If
            End If
        Next
        Return numberOfMismatches
    End Function
    ''' <summary>
    ''' Counts mismatches between two words of different length, starting at 1 for the extra
    ''' character. While walking the shorter word, a mismatch where the longer word's next character
    ''' matches counts as one inserted character, and the loop skips ahead by one, since VB honours
    ''' changes to a For counter.
    ''' </summary>
    Function halfMistakeSpellingErrorUnequalCharacter(given As String, typed As String) As Integer
        Dim numberOfMissedCharacters As Integer = 1
        If given.Length > typed.Length Then
            For i As Integer = 0 To typed.Length - 1
                If Not given(i) = typed(i) Then
                    ' Example: given "cart" and typed "cat" differ at i = 2, where given(3) is 't'
                    ' and equals typed(2). i then jumps past the end of "cat", so the result stays
                    ' 1.
                    If given(i + 1) = typed(i) Then
                        i = i + 1
                    Else
                        numberOfMissedCharacters = numberOfMissedCharacters + 1
                    End If
                End If
            Next
        Else
            For i As Integer = 0 To given.Length - 1
                If Not given(i) = typed(i) Then
                    If typed(i + 1) = given(i) Then
                        i = i + 1
                    Else
                        numberOfMissedCharacters = numberOfMissedCharacters + 1
                    End If
                End If
            Next
        End If
        Return numberOfMissedCharacters
    End Function
    ''' <summary>
    ''' Separates case slips from other mismatches over the shorter length. It returns 1 when the
    ''' only mismatch is one case difference, 2 when a single case difference sits among several
    ''' mismatches, and otherwise the number of case differences (0, or 2 and up). An empty word
    ''' makes smallerNumber -1, so the loop does not run.
    ''' </summary>
    Function capitalizaionError(given As String, typed As String) As Integer
        Dim smallerNumber As Integer = 0
        Dim numberOfMisMatch As Integer = 0
        Dim numberOfSameCharacterMeaningMisMatchDueToCapitalization As Integer = 0
        If given.Length < typed.Length Then
            smallerNumber = given.Length - 1
        Else
            smallerNumber = typed.Length - 1
        End If
        For i As Integer = 0 To smallerNumber
            If Not given(i) = typed(i) Then
                If Asc(given(i)) - Asc(typed(i)) = 32 Or Asc(given(i)) - Asc(typed(i)) = -32 Then
                    numberOfSameCharacterMeaningMisMatchDueToCapitalization = numberOfSameCharacterMeaningMisMatchDueToCapitalization + 1
                End If
                numberOfMisMatch = numberOfMisMatch + 1
            End If
        Next
        ' Example: "Delhi" against "delhi" gives one case difference and one mismatch overall, so
        ' 1.
        If numberOfSameCharacterMeaningMisMatchDueToCapitalization = 1 And numberOfMisMatch = 1 Then
            Return 1
        ElseIf numberOfSameCharacterMeaningMisMatchDueToCapitalization = 1 And numberOfMisMatch > 1 Then
            Return 2
        Else
            Return numberOfSameCharacterMeaningMisMatchDueToCapitalization
        End If
    End Function
    ''' <summary>
    ''' Counts adjacent swaps, where given has "xy" and typed has "yx" at the same place, and steps
    ''' past the second character of each swap. typed is read at every index of given, so it must be
    ''' at least as long; halfMistakeCalculation calls this only for equal lengths.
    ''' </summary>
    Function transpositionError(given As String, typed As String) As Integer
        Dim transpositionErrorCounter As Integer = 0
        Dim overAllMisCount As Integer
        For i As Integer = 0 To given.Length - 1
            If Not given(i) = typed(i) Then
                ' Keeps given(i + 1) and typed(i + 1) within range when the mismatch is at the
                ' last index.
                If Not i + 1 > given.Length - 1 Then
                    If given(i + 1) = typed(i) And typed(i + 1) = given(i) Then
                        i = i + 1
                        transpositionErrorCounter = transpositionErrorCounter + 1
                    End If
                End If
            End If
        Next
        ' Lower-cased copies keep case slips out of the overall mismatch count.
        overAllMisCount = Me.checkAllCharacter(given.ToLower, typed.ToLower)
        ' Example: "form" against "from" differs at positions 1 and 2, which form one swap, and
        ' checkAllCharacter reports 2, so the result is 1. One swap among more than two mismatches
        ' gives 2; other cases return the raw swap count.
        If transpositionErrorCounter = 1 And overAllMisCount = 2 Then
            Return 1
        ElseIf transpositionErrorCounter = 1 And overAllMisCount > 2 Then
            Return 2
        Else
            Return transpositionErrorCounter
        End If
    End Function
    ''' <summary>
    ''' Returns True when the words carry different punctuation according to returnPunctuation while
    ''' checkAllCharacter reports 0, meaning they differ in at most one position over the shorter
    ''' length. Example: given "word," and typed "word" give "," and "", and the four shared
    ''' positions match, so the result is True.
    ''' </summary>
    Function punctuationError(given As String, typed As String) As Boolean
        Dim givenPunctuation As String = returnPunctuation(given)
        Dim typedPunctuation As String = returnPunctuation(typed)
        Dim nonAlphaNumericMisMatches As Integer = Me.checkAllCharacter(given.ToLower, typed.ToLower)
        If Not givenPunctuation = typedPunctuation And nonAlphaNumericMisMatches = 0 Then
            Return True
        ElseIf Not givenPunctuation = "" And typedPunctuation = "" And nonAlphaNumericMisMatches = 0 Then
            Return True
        ElseIf givenPunctuation = "" And Not typedPunctuation = "" And nonAlphaNumericMisMatches = 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Returns the first entry of punctuationCharArray, in array order, that appears anywhere in
    ''' str, or "" when none does.
    ''' </summary>
    Function returnPunctuation(str As String) As String
        For i As Object = 0 To punctuationCharArray.Length - 1
            If str.IndexOf(punctuationCharArray(i)) > -1 Then
                Return punctuationCharArray(i)
            End If
        Next
        Return ""
    End Function
    ''' <summary>
    ''' Counts position-by-position mismatches over the shorter word but reports a single mismatch
    ''' as 0, so callers see 0 for words differing in at most one place and the real count from 2
    ''' up. Example: "cat" against "cut" gives 1 and reports 0; "cat" against "dog" reports 3.
    ''' </summary>
    Function checkAllCharacter(given As String, typed As String) As Integer
        Dim smallerNumber As Integer = 0
        Dim NonAlphaMisMatchCount As Integer = 0
        If given.Length < typed.Length Then
            smallerNumber = given.Length - 1
        Else
            smallerNumber = typed.Length - 1
        End If
        For i As Integer = 0 To smallerNumber
            If Not given(i) = typed(i) Then
                NonAlphaMisMatchCount = NonAlphaMisMatchCount + 1
            End If
        Next
        If NonAlphaMisMatchCount < 2 Then
            Return 0
        Else
            Return NonAlphaMisMatchCount
        End If
    End Function
    ''' <summary>
    ''' Classifies a near miss between a reference word and a typed word. The codes are 101 for a
    ''' joined word, 201 for punctuation only, 301 for one case slip, 302 when capitalizaionError
    ''' reports 2 or more, and 303 for punctuation plus one case slip. 401 to 403 follow the same
    ''' pattern for transposition, checked only when the lengths match. Later checks overwrite
    ''' earlier codes, and lengths differing by more than one give 0.
    ''' </summary>
    Function halfMistakeCalculation(given As String, typed As String, nextWord As String) As Integer
        Dim returnvalue As Integer = 0
        ' Example: given "can", nextWord "not" and typed "cannot" return 101 before any length
        ' test.
        If (given + nextWord) = typed Then
            returnvalue = 101
            Return returnvalue
        End If
        ' The difference is given length minus typed length. A difference of 1 or -1 gets the same
        ' punctuation and case checks; equal lengths also get the transposition check.
        If given.Length - typed.Length > 1 Then
            Return returnvalue
        ElseIf given.Length - typed.Length < -1 Then
            Return returnvalue
        ElseIf given.Length - typed.Length = 1 Then
            If punctuationError(given, typed) Then
                returnvalue = 201
            End If
            Dim capitalCapError As Integer = capitalizaionError(given, typed)
            If returnvalue = 0 And capitalCapError = 1 Then
                returnvalue = 301
            ElseIf capitalCapError > 1 Then
                returnvalue = 302
            ElseIf Not returnvalue = 0 And capitalCapError = 1 Then
                returnvalue = 303
            End If
        ElseIf given.Length - typed.Length = -1 Then
            If punctuationError(given, typed) Then
                returnvalue = 201
            End If
            Dim capitalCapError As Integer = capitalizaionError(given, typed)
            If returnvalue = 0 And capitalCapError = 1 Then
                returnvalue = 301
            ElseIf capitalCapError > 1 Then
                returnvalue = 302
            ElseIf Not returnvalue = 0 And capitalCapError = 1 Then
                returnvalue = 303
            End If
        Else
            If punctuationError(given, typed) Then
                returnvalue = 201
            End If
            Dim capitalCapError As Integer = capitalizaionError(given, typed)
            If returnvalue = 0 And capitalCapError = 1 Then
                returnvalue = 301
            ElseIf capitalCapError > 1 Then
                returnvalue = 302
            ElseIf Not returnvalue = 0 And capitalCapError = 1 Then
                returnvalue = 303
            End If
            ' Run only here because transpositionError reads typed at every index of given.
            Dim transpositionError As Integer = Me.transpositionError(given, typed)
            If returnvalue = 0 And transpositionError = 1 Then
                returnvalue = 401
            ElseIf transpositionError > 1 Then
                returnvalue = 402
            ElseIf Not returnvalue = 0 And transpositionError = 1 Then
                returnvalue = 403
            End If
        End If
        Return returnvalue
    End Function
    ''' <summary>
    ''' Mirror of the joined-word test: returns 101 when given equals typed followed by the next
    ''' typed word, as with given "cannot", typed "can" and next "not". Otherwise it reaches End
    ''' Function and returns the Integer default, 0.
    ''' </summary>
    Function halfMistakeCalculation1(given As String, typed As String, nextTypedWord As String) As Integer
        Dim returnvalue As Integer = 0
        If (given) = typed + nextTypedWord Then
            returnvalue = 101
            Return returnvalue
        End If
    End Function
    ''' <summary>
    ''' Searches the next 25 reference words for the current typed word, as if the user had skipped
    ''' words. It returns x when the word x places ahead matches exactly, or 100, 200, 300 or 400
    ''' plus x when halfMistakeCalculation reports 101, 201, 301 or 401 for that word. Other codes
    ''' keep the search going, and 0 means nothing matched in range.
    ''' </summary>
    Function someWordsOmmited(userResponseArray() As String, userResponseIndex As Integer, paraContentArray() As String, paraContentIndex As Integer) As Integer
        For x As Integer = 1 To 25
            ' Offsets past the end of the array are skipped rather than ending the loop. Example:
            ' reference "a b c d" at index 0 with typed "c" returns 2.
            If (paraContentIndex + x) < paraContentArray.Length Then
                If userResponseArray(userResponseIndex) = paraContentArray(paraContentIndex + x) Then
                    Return x
                Else
                    ' Passing the following reference word, or "" at the end of the array, lets
                    ' the joined-word case (101) be detected.
                    Dim complete_mistake As Integer = halfMistakeCalculation(paraContentArray(paraContentIndex + x), userResponseArray(userResponseIndex), If(paraContentIndex + x < paraContentArray.Length - 1, paraContentArray(paraContentIndex + x + 1), ""))
                    If complete_mistake = 101 Then
                        Return 100 + x
                    ElseIf complete_mistake = 201 Then
                        Return 200 + x
                    ElseIf complete_mistake = 301 Then
                        Return 300 + x
                    ElseIf complete_mistake = 401 Then
                        Return 400 + x
                    End If
                End If
            End If
        Next
        Return 0
    End Function
    ''' <summary>
    ''' The reverse of someWordsOmmited: it searches up to 25 typed words ahead for the current
    ''' reference word, as if extra words had been typed, and returns the distance or 0. Only exact
    ''' matches count; for example, the reference word found three typed words later gives 3.
    ''' </summary>
    Function someWordsAdded(userResponseArray() As String, userResponseIndex As Integer, paraContentArray() As String, paraContentIndex As Integer) As Integer
        For x As Integer = 1 To 25
            If (userResponseIndex + x) < userResponseArray.Length Then
                If (paraContentArray(paraContentIndex) = userResponseArray(userResponseIndex + x)) Then
                    Return x
                End If
            End If
        Next
        Return 0
    End Function
End Class
