' Converts Latin key presses into Hindi text in a WinForms text box, and compares reference words
' with typed words to classify typing mistakes. convertIntoRemingtonKeyboard stores the target box
' in whereToType and maps each key to a resource string. Most mappings then pass through helpers
' such as chotiE_KiNautanki, which delete the last one to four characters and append them again in
' a new order, so every edit happens at the end of the text. The helpers read whereToType, so they
' only work after a conversion call has set it. The second half works on whole words:
' halfMistakeCalculation combines the punctuation, capitalization and transposition checks into
' numeric codes, and someWordsOmmited adds a look-ahead offset to those codes.
Imports System.Management
Imports System.Security.Cryptography
Public Class RemingtonKeyboard
    ''' <summary>
    ''' Target box for the current key press. convertIntoRemingtonKeyboard sets it on every call,
    ''' and every editing helper reads it. Edits use AppendText, or Select followed by SelectedText
    ''' = String.Empty, so they always change the end of the text wherever the caret was.
    ''' </summary>
    Dim whereToType As TextBoxBase
    ''' <summary>
    ''' Full consonants. The helpers test single characters of the text against this list to decide
    ''' whether the character before a matra is a consonant.
    ''' </summary>
    Dim hindiCharacterArray() As String = {"क", "ख", "ग", "घ", "च", "छ", "ज", "झ", "ट", "ठ", "ड", "ढ", "ण", "त", "थ", "द", "ध", "न", "प", "फ", "ब", "भ", "म", "य", "र", "ल", "व", "श", "ष", "स", "ह", "क्ष", "त्र", "ज्ञ"}
    ''' <summary>
    ''' Half-letter forms: consonant, virama and ChrW(&amp;H200D), the Unicode zero-width joiner.
    ''' The helpers compare these against three-character slices of the text.
    ''' </summary>
    Dim hindiAadhaWordCharacterArray() As String = {"क्" & ChrW(&H200D), "ख्" & ChrW(&H200D), "ग्" & ChrW(&H200D), "घ्" & ChrW(&H200D), "च्" & ChrW(&H200D), "ज्" & ChrW(&H200D), "ण्" & ChrW(&H200D), "त्" & ChrW(&H200D), "थ्" & ChrW(&H200D), "ध्" & ChrW(&H200D), "न्" & ChrW(&H200D), "प्" & ChrW(&H200D), "ब्" & ChrW(&H200D), "भ्" & ChrW(&H200D), "म्" & ChrW(&H200D), "ल्" & ChrW(&H200D), "व्" & ChrW(&H200D), "श्" & ChrW(&H200D), "ष्" & ChrW(&H200D), "स्" & ChrW(&H200D), "क्ष्" & ChrW(&H200D)}
    ''' <summary>
    ''' The same consonants in the same order, ending at the virama without the joiner.
    ''' </summary>
    Dim hindiAadhaWordWithHalantCharacterArray() As String = {"क्", "ख्", "ग्", "घ्", "च्", "ज्", "ण्", "त्", "थ्", "ध्", "न्", "प्", "ब्", "भ्", "म्", "ल्", "व्", "श्", "ष्", "स्", "क्ष्"}
    ''' <summary>
    ''' Order matters here: returnPunctuation reports the first entry of this list that occurs
    ''' anywhere in a word, not the first mark by position in the word.
    ''' </summary>
    Dim punctuationCharArray = New String() {",", ";", ":", ".", "!", "?", "'", "-", "_", "/", "\", "(", ")", "[", "]"}

    ''' <summary>
    ''' Handles one key press. It stores wtt as the target, then appends the mapped resource text
    ''' for e.KeyChar, sometimes after deleting or reordering the last few characters. Many branches
    ''' also overwrite e.KeyChar with the mapped text; VB converts the String to a Char by taking
    ''' its first character. Keys that are not listed change nothing. The function returns an empty
    ''' string in every case, including when a step throws, because the Catch swallows the
    ''' exception.
    ''' </summary>
    Public Function convertIntoRemingtonKeyboard(e As KeyPressEventArgs, wtt As TextBoxBase) As String

        Try
            whereToType = wtt
            ' A trailing chandBindu is taken off and put back after q, so it stays the last
            ' character instead of ending up ahead of the new letter; w below follows the same
            ' rule.
            If e.KeyChar = "q" Then
                If whereToType.Text.EndsWith(My.Resources.Resources.chandBindu) Then
                    removeOneCharacter()
                    whereToType.AppendText(My.Resources.Resources.q & My.Resources.Resources.chandBindu)
                Else
                    whereToType.AppendText(My.Resources.Resources.q)
                End If
                ' Branches that assign e.KeyChar hand the first character of the mapped text back
                ' to the event. Branches such as A, s, S, f, h, k, z, Z, b and the digits leave
                ' the Latin key in it.
                e.KeyChar = My.Resources.Resources.q
            ElseIf e.KeyChar = "Q" Then
                ' After i, Q replaces that last character with qC. Otherwise qC goes through
                ' chotiE_KiNautanki, which can reorder it around a trailing f or turn a trailing m
                ' into badaOu.
                If whereToType.Text.EndsWith(My.Resources.Resources.i) Then
                    removeOneCharacter()
                    whereToType.AppendText(My.Resources.Resources.qC)
                Else
                    chotiE_KiNautanki(My.Resources.Resources.qC)
                End If
                e.KeyChar = My.Resources.Resources.qC

            ElseIf e.KeyChar = "w" Then
                If whereToType.Text.EndsWith(My.Resources.Resources.chandBindu) Then
                    removeOneCharacter()
                    whereToType.AppendText(My.Resources.Resources.w & My.Resources.Resources.chandBindu)
                Else
                    whereToType.AppendText(My.Resources.Resources.w)
                End If
                e.KeyChar = My.Resources.Resources.w
            ElseIf e.KeyChar = "W" Then
                ' After k, W replaces the last character with badaAaMeChand. After badaAaa, it
                ' replaces the last character with asliBadaAaMeChand. In any other case wC is
                ' appended as it is.
                If whereToType.Text.EndsWith(My.Resources.Resources.k) Then
                    removeOneCharacter()
                    whereToType.AppendText(My.Resources.Resources.badaAaMeChand)
                ElseIf whereToType.Text.EndsWith(My.Resources.Resources.badaAaa) Then
                    removeOneCharacter()
                    whereToType.AppendText(My.Resources.Resources.asliBadaAaMeChand)
                Else
                    whereToType.AppendText(My.Resources.Resources.wC)
                End If
                e.KeyChar = My.Resources.Resources.wC
            ElseIf e.KeyChar = "e" Then
                ' Most letter and punctuation keys go through chotiE_KiNautanki, so their text can
                ' be placed ahead of a trailing f as traced in that function.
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
                ' Here e.KeyChar is set before the helper runs instead of after it. The helper
                ' takes only the value and never reads e, so the order makes no difference.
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

                ' badaAaMeChand, which W produces after k, becomes k followed by chandBindu. A
                ' trailing wC becomes chandBindu alone. In both cases removeOneCharacter takes off
                ' exactly one character first.
                If whereToType.Text.EndsWith(My.Resources.Resources.badaAaMeChand) Then
                    removeOneCharacter()
                    whereToType.AppendText(My.Resources.Resources.k & My.Resources.Resources.chandBindu)
                ElseIf whereToType.Text.EndsWith(My.Resources.Resources.wC) Then
                    removeOneCharacter()
                    whereToType.AppendText(My.Resources.Resources.chandBindu)
                Else
                    whereToType.AppendText(My.Resources.Resources.a)
                End If
                e.KeyChar = My.Resources.Resources.a

            ElseIf e.KeyChar = "A" Then
                ' A appends aC and leaves e.KeyChar as the Latin key.
                whereToType.AppendText(My.Resources.Resources.aC)
            ElseIf e.KeyChar = "s" Then
                ' After k, s and S append ooMatra or auoMatra. After badaAaa, they append ooo or
                ' auo. After comma, s appends aisaWalaA. Each time the new text replaces that last
                ' character.
                If whereToType.Text.EndsWith(My.Resources.Resources.k) Then
                    removeOneCharacter()
                    whereToType.AppendText(My.Resources.Resources.ooMatra)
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
                    removeOneCharacter()
                    whereToType.AppendText(My.Resources.Resources.auoMatra)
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
                ' k is the only key routed through chotiE_KiNautankiAgain. That function can merge
                ' k with a preceding half letter, with v, or with a trailing f instead of
                ' appending it.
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
                ' z right after the first character of f rebuilds the tail through
                ' chotiE_MeKraKiMatra. With empty text, Substring(-1, 1) throws and the Catch ends
                ' the call with nothing appended.
                If whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.f.Substring(0, 1) Then
                    chotiE_MeKraKiMatra()
                Else
                    whereToType.AppendText(My.Resources.Resources.z)
                End If
            ElseIf e.KeyChar = "Z" Then
                ' Z moves zC in front of the preceding letter. With four or more characters it can
                ' also detect a three-character half letter before the last character. Text of one
                ' to three characters repeats the same cases without that check, and empty text
                ' simply gets zC.
                If Not whereToType.Text.Length < 4 Then
                    ' Example: a tail of X followed by k becomes zC, X, k. Both characters are
                    ' deleted together and rebuilt in one AppendText.
                    If whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.k Then
                        Dim charBefore = whereToType.Text.Substring(whereToType.Text.Length - 2, 1)
                        whereToType.Select(whereToType.Text.Length - 2, 2)
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(My.Resources.Resources.zC & charBefore & My.Resources.Resources.k)

                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.h Then
                        badiE_MeRaKiMatra()
                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.f.Substring(0, 1) Then

                        chotiE_MeRaKiMatra()
                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.s Then
                        ' After s, removeOneCharacter is called twice: first to drop s, then to
                        ' take the character before it. Then zC, that character and s are
                        ' appended, which places zC ahead of the letter.
                        removeOneCharacter()
                        Dim soundOfQ As String = removeOneCharacter()
                        whereToType.AppendText(My.Resources.Resources.zC & soundOfQ & My.Resources.Resources.s)
                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.b Then
                        ' b is replaced by badiE outright, and no zC is added in this case.
                        removeOneCharacter()
                        whereToType.AppendText(My.Resources.Resources.badiE)
                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.ooMatra Then
                        ' A trailing ooMatra is handled like s: zC goes in front of the letter
                        ' before it, and ooMatra is re-appended.
                        removeOneCharacter()
                        Dim x As String = removeOneCharacter()
                        whereToType.AppendText(My.Resources.Resources.zC & x & My.Resources.Resources.ooMatra)
                    ElseIf hindiAadhaWordCharacterArray.Contains(whereToType.Text.Substring(whereToType.Text.Length - 4, 3)) Then
                        Dim soundOfQ As String = removeOneCharacter()
                        whereToType.Select(whereToType.Text.Length - 3, 3)
                        Dim soundOfpq As String = whereToType.SelectedText
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(My.Resources.Resources.zC & soundOfpq & soundOfQ)
                    Else
                        ' Default case: zC is inserted ahead of the last character, whatever that
                        ' character is.
                        Dim charBefore = whereToType.Text.Substring(whereToType.Text.Length - 1)
                        whereToType.Select(whereToType.Text.Length - 1, 1)
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(My.Resources.Resources.zC & charBefore)
                    End If
                ElseIf Not whereToType.Text.Length < 1 Then
                    If whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.k Then
                        Dim charBefore = whereToType.Text.Substring(whereToType.Text.Length - 2, 1)
                        whereToType.Select(whereToType.Text.Length - 2, 2)
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(My.Resources.Resources.zC & charBefore & My.Resources.Resources.k)

                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.h Then
                        badiE_MeRaKiMatra()
                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.f.Substring(0, 1) Then
                        chotiE_MeRaKiMatra()
                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.s Then
                        removeOneCharacter()
                        Dim soundOfQ As String = removeOneCharacter()
                        whereToType.AppendText(My.Resources.Resources.zC & soundOfQ & My.Resources.Resources.s)
                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.b Then
                        removeOneCharacter()
                        whereToType.AppendText(My.Resources.Resources.badiE)
                    ElseIf whereToType.Text.Substring(whereToType.Text.Length - 1, 1) = My.Resources.Resources.ooMatra Then
                        removeOneCharacter()
                        Dim x As String = removeOneCharacter()

                        whereToType.AppendText(My.Resources.Resources.zC & x & My.Resources.Resources.ooMatra)
                    Else
                        Dim charBefore = whereToType.Text.Substring(whereToType.Text.Length - 1)

                        whereToType.Select(whereToType.Text.Length - 1, 1)
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(My.Resources.Resources.zC & charBefore)
                    End If
                Else
                    ' Empty text has nothing to reorder, so zC is just appended.
                    whereToType.AppendText(My.Resources.Resources.zC)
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
                ' ` and ~ append fixed resources directly and also set e.KeyChar to them.
                e.KeyChar = My.Resources.Resources.NeecheBindi
                whereToType.AppendText(My.Resources.Resources.NeecheBindi)
            ElseIf e.KeyChar = "~" Then
                e.KeyChar = My.Resources.Resources.dhya
                whereToType.AppendText(My.Resources.Resources.dhya)
            ElseIf e.KeyChar = "1" Then
                ' Digits and most shifted symbols append their resource directly and skip
                ' chotiE_KiNautanki, so they never reorder around a trailing f.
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
                ' *, ( and ) go through chotiE_KiNautanki, unlike the other shifted symbols on the
                ' digit row.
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

            ' The normal path and the Catch both return an empty string. The caller learns the
            ' outcome only from e and the text box.
            Return ""
        Catch ex As Exception

            Return ""

        End Try

    End Function

    ''' <summary>
    ''' Appends value to the target box after checking the tail for f and for m. It needs
    ''' whereToType to be set by convertIntoRemingtonKeyboard. It returns value unchanged in every
    ''' path, including after an exception, so the return value says nothing about what was written.
    ''' </summary>
    Public Function chotiE_KiNautanki(value As String) As String
        Try


            ' With two or more characters, the first test can safely read Text(Length - 2).
            If whereToType.Text.Length > 1 Then
                ' First case: the text already ends with value & f, or it ends with f and the
                ' single character Text(Length - 2) is in hindiCharacterArray.
                If whereToType.Text.EndsWith(value & My.Resources.Resources.f) Or (whereToType.Text.EndsWith(My.Resources.Resources.f) And hindiCharacterArray.Contains(whereToType.Text(whereToType.Text.Length - 2))) Then

                    ' The last three characters are taken as a unit. With exactly two characters,
                    ' Select gets a negative start and throws, and the Catch returns value without
                    ' appending anything.
                    whereToType.Select(whereToType.Text.Length - 3, 3)
                    Dim selectedText As String = whereToType.SelectedText
                    If selectedText.Substring(0, selectedText.Length - 2).Length = 4 Then
                        whereToType.SelectedText = String.Empty
                        whereToType.AppendText(selectedText.Substring(0, selectedText.Length - 2) & value & My.Resources.Resources.f.Substring(0, 1))


                    ElseIf selectedText = value & My.Resources.Resources.f Then
                        whereToType.SelectedText = String.Empty
                        Dim resultString = selectedText(0) & value & My.Resources.Resources.f
                        whereToType.AppendText(resultString.Substring(0, resultString.Length - 1))
                    Else
                        ' Any other three-character tail: value is simply appended.
                        whereToType.AppendText(value)
                    End If


                ElseIf whereToType.Text.EndsWith(My.Resources.Resources.f) Then
                    whereToType.Select(whereToType.Text.Length - 2, 2)
                    whereToType.SelectedText = String.Empty
                    whereToType.AppendText(value & My.Resources.Resources.f)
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
    ''' Appends value unless the tail lets it merge. For four or more characters the order of checks
    ''' is: the f pattern, then a half letter, then v. Three characters skip the f pattern, and one
    ''' or two characters test only v. It returns value in every path.
    ''' </summary>
    Public Function chotiE_KiNautankiAgain(value As String) As String
        Try

            If Not whereToType.Text.Length < 4 Then
                ' Four-character window: the text ends with f, the character four from the end is
                ' in hindiCharacterArray, and the character two from the end is not. The last four
                ' characters become that consonant followed by f without its final character, and
                ' value itself is not appended.
                If whereToType.Text.EndsWith(My.Resources.Resources.f) And hindiCharacterArray.Contains(whereToType.Text.Chars(whereToType.Text.Length - 4)) And Not hindiCharacterArray.Contains(whereToType.Text.Chars(whereToType.Text.Length - 2)) Then
                    Dim charBefore = whereToType.Text.Chars(whereToType.Text.Length - 4)
                    whereToType.Select(whereToType.Text.Length - 4, 4)
                    whereToType.SelectedText = String.Empty
                    whereToType.AppendText(charBefore & My.Resources.Resources.f)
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

                ' Empty text: value is appended unchanged.
                whereToType.AppendText(value)
            End If
            Return value
        Catch ex As Exception
            Return value
        End Try
    End Function


    ''' <summary>
    ''' Deletes the last two characters of the target. Its caller has already checked that the tail
    ''' is a consonant, virama and joiner, so this leaves the bare consonant. It returns an empty
    ''' string; with fewer than two characters Select throws, and the Catch returns the same value.
    ''' </summary>
    Public Function badaAaKiMatraJodo() As String
        Try

            whereToType.Select(whereToType.Text.Length - 2, 2)
            whereToType.SelectedText = String.Empty
            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Shows the last character of the text in a message box after a "kk" prefix. There is no Catch
    ''' here, so empty text or an unset target raises an exception to the caller.
    ''' </summary>
    Function showEndsWith() As String
        MessageBox.Show("kk" & whereToType.Text.Substring(whereToType.Text.Length - 1))
        Return ""
    End Function
    ''' <summary>
    ''' Deletes the last character of the target and returns it. Several callers call it twice in a
    ''' row, to drop a letter and then take the one before it. On empty text Select(-1, 1) throws
    ''' and the Catch exits, so the function returns Nothing, which VB's &amp; operator treats as an
    ''' empty string in callers that concatenate it.
    ''' </summary>
    Public Function removeOneCharacter() As String
        Try

            whereToType.Select(whereToType.Text.Length - 1, 1)
            Dim x As String = whereToType.SelectedText
            whereToType.SelectedText = String.Empty
            Return x


        Catch ex As Exception
        End Try

    End Function
    ''' <summary>
    ''' Rewrites a tail of X followed by h as zC, X, h. It removes h, selects X and builds
    ''' resultStr. resultStr must be built before SelectedText is cleared, because clearing it loses
    ''' X. It returns an empty string, or Nothing if a step throws.
    ''' </summary>
    Public Function badiE_MeRaKiMatra() As String
        Try
            removeOneCharacter()
            whereToType.Select(whereToType.Text.Length - 1, 1)
            Dim resultStr As String = My.Resources.Resources.zC & whereToType.SelectedText & My.Resources.Resources.h
            whereToType.SelectedText = String.Empty
            whereToType.AppendText(resultStr)
            Return ""
        Catch ex As Exception

        End Try


    End Function
    ''' <summary>
    ''' Called when the last character equals the first character of f. It removes that character
    ''' and takes the character X before it. It then appends zC, X and f, and drops the last
    ''' character of that f. The net tail is zC, X, then f without its final character.
    ''' </summary>
    Public Function chotiE_MeRaKiMatra() As String
        Try
            removeOneCharacter()
            whereToType.Select(whereToType.Text.Length - 1, 1)
            Dim resultStr As String = My.Resources.Resources.zC & whereToType.SelectedText & My.Resources.Resources.f
            whereToType.SelectedText = String.Empty
            whereToType.AppendText(resultStr)
            removeOneCharacter()
            Return ""
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Works like chotiE_MeRaKiMatra but for z. The tail becomes X, z, then f without its final
    ''' character. Unlike the Z helpers, z goes after X instead of before it.
    ''' </summary>
    Public Function chotiE_MeKraKiMatra() As String
        Try
            removeOneCharacter()
            whereToType.Select(whereToType.Text.Length - 1, 1)
            Dim resultStr As String = whereToType.SelectedText & My.Resources.Resources.z & My.Resources.Resources.f
            whereToType.SelectedText = String.Empty
            whereToType.AppendText(resultStr)

            removeOneCharacter()
            Return ""
        Catch ex As Exception
        End Try

    End Function
    ''' <summary>
    ''' Stores the check box state in the inbuiltRemington user setting and returns that state.
    ''' Unchecking the box also shows a Hindi notice in a message box; the notice joins some half
    ''' letters with ChrW(&amp;H200D).
    ''' </summary>
    Public Function setRemingtonGailKeyboardValue(chkbox As CheckBox) As Boolean
        My.Settings.inbuiltRemington = chkbox.Checked
        If Not chkbox.Checked Then
            MessageBox.Show("अगर आप इसे अनचैक कर रहे हैं तो आपको अलग से रेमिंगटन गेल के लिए Indic Input3 or Hindi Indic IME(Windows 7 only) अपने कम्" & ChrW(&H200D) & "प्" & ChrW(&H200D) & "यूटर में इंस्" & ChrW(&H200D) & "टाल करना होगा जो कि आप हेल्" & ChrW(&H200D) & "प बटन में क्लिक करके देख सकते हैं")
        End If
        Return chkbox.Checked
    End Function

    ''' <summary>
    ''' Reports whether two words are equal once up to five occurrences of the character
    ''' mangalSpace(2) have been removed from each. Walking the shorter length and then requiring
    ''' equal lengths amounts to full equality. On an exception it returns False, the default for a
    ''' Boolean function whose Catch is empty.
    ''' </summary>
    Function checkWordCharacters(given As String, typed As String) As Boolean
        Try
            ' Each removeBlankSpace call removes one occurrence, so the nested checks remove at
            ' most five; a word with seven such characters keeps two. The Contains test before
            ' each call is required, because removeBlankSpace returns an empty string when nothing
            ' matches.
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
            ' flag holds the shorter length, so Chars(j) never indexes past the end of either
            ' string.
            Dim flag As Integer = 0
            If given.Length < typed.Length Then
                flag = given.Length
            Else
                flag = typed.Length
            End If
            For j = 0 To flag - 1
                If given.Chars(j) <> typed.Chars(j) Then
                    Return False
                End If
            Next
            ' A shorter word that matches the start of the other, such as "ab" against "abc",
            ' passes the loop and is rejected here.
            If given.Length = typed.Length Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception

        End Try

    End Function
    ''' <summary>
    ''' Returns str without its last occurrence of mangalSpace(2). Each match rebuilds mangal1 from
    ''' the original str, so only the final match survives. With no match mangal1 stays empty and an
    ''' empty string is returned.
    ''' </summary>
    Public Function removeBlankSpace(str As String) As String
        Try

            Dim mangal1 As String = ""
            For j = 0 To str.Length - 1
                If str.Chars(j) = My.Resources.Resources.mangalSpace(2) Then
                    mangal1 = str.Substring(0, j) & str.Substring(j + 1, str.Length - j - 1)
                End If
            Next
            Return mangal1

        Catch ex As Exception

        End Try


    End Function
    ''' <summary>
    ''' Replaces each daKeNeecheBindi character in paragraph with the daKeNeecheBindiEkWordMe text,
    ''' and each dhaKeNeecheBindi character with dhaKeNeecheBindiEkWordMe, then returns the result.
    ''' An exception makes it return Nothing.
    ''' </summary>
    Public Function adjust_Da_Ke_Neeche_Ki_Bindi_Dha_Ke_Neeche_Ki_Bindi(paragraph As String) As String
        Try

            ' The For upper bound is evaluated once, from the original length. paragraph is
            ' reassigned inside the loop, so later indexes point into the rebuilt string, and any
            ' change in length shifts what they see.
            For j = 0 To paragraph.Length - 1
                If paragraph.Chars(j) = My.Resources.Resources.daKeNeecheBindi Then
                    paragraph = paragraph.Substring(0, j) & My.Resources.Resources.daKeNeecheBindiEkWordMe & paragraph.Substring(j + 1, paragraph.Length - j - 1)
                End If
                ' This test reads Chars(j) again after a possible first replacement, so it sees
                ' the first character of the text just inserted.
                If paragraph.Chars(j) = My.Resources.Resources.dhaKeNeecheBindi Then
                    paragraph = paragraph.Substring(0, j) & My.Resources.Resources.dhaKeNeecheBindiEkWordMe & paragraph.Substring(j + 1, paragraph.Length - j - 1)
                End If
            Next
            Return paragraph
        Catch ex As Exception

        End Try

    End Function
    ''' <summary>
    ''' Counts positions where the characters differ by anything other than a code distance of 32,
    ''' which is the gap between ASCII upper- and lower-case letters. Example: "Cat" against "cab"
    ''' counts only t/b and returns 1. It loops over given, so typed must be at least as long; there
    ''' is no Catch.
    ''' </summary>
    Public Function halfMistakeSpellingErrorEqualCharacter(given As String, typed As String) As Integer
        Dim count As Integer = 0
        For j = 0 To given.Length - 1
            If given.Chars(j) <> typed.Chars(j) Then
                If Asc(given.Chars(j)) - Asc(typed.Chars(j)) <> 32 And Asc(given.Chars(j)) - Asc(typed.Chars(j)) <> -32 Then
                    count += 1
                End If

            End If
        Next
        Return count
    End Function
    ''' <summary>
    ''' count starts at 1, for the length difference itself. The loop walks the shorter word. At a
    ''' mismatch, if the longer word's next character equals the shorter word's current one, j moves
    ''' forward one extra step (VB lets a For body change its counter); otherwise another mistake is
    ''' counted. Example: "abcd" against "acd" mismatches at index 1, given(2) is c, j jumps to 2
    ''' and the loop ends, returning 1.
    ''' </summary>
    Public Function halfMistakeSpellingErrorUnequalCharacter(given As String, typed As String) As Integer
        Dim count As Integer = 1

        If given.Length > typed.Length Then
            For j = 0 To typed.Length - 1
                If given.Chars(j) <> typed.Chars(j) Then
                    ' given.Chars(j + 1) exists because in this branch given is the longer word.
                    If given.Chars(j + 1) = typed.Chars(j) Then
                        j += 1
                    Else
                        count += 1
                    End If
                End If
            Next
        Else
            For j = 0 To given.Length - 1
                If given.Chars(j) <> typed.Chars(j) Then
                    If typed.Chars(j + 1) = given.Chars(j) Then
                        j += 1
                    Else
                        count += 1
                    End If
                End If
            Next
        End If
        Return count

    End Function
    ''' <summary>
    ''' Over the common prefix, SpellingError counts mismatches that differ by 32 (an ASCII case
    ''' change) and Capitalization counts all mismatches. It returns 1 for a single mismatch that is
    ''' a case change, 2 for one case change among other mismatches, and otherwise the number of
    ''' case changes. Examples: "Cat"/"cat" gives 1, "Cat"/"cab" gives 2, and "Hello"/"hellO" gives
    ''' 2 from two case changes.
    ''' </summary>
    Public Function capitalizaionError(given As String, typed As String) As Integer
        Dim SpellingError As Integer = 0
        Dim Capitalization As Integer = 0
        For j = 0 To If(given.Length < typed.Length, given.Length - 1, typed.Length - 1)
            If given.Chars(j) <> typed.Chars(j) Then
                If Asc(given.Chars(j)) - Asc(typed.Chars(j)) = 32 Or Asc(given.Chars(j)) - Asc(typed.Chars(j)) = -32 Then
                    SpellingError += 1
                End If

                Capitalization += 1
            End If
        Next
        If SpellingError = 1 And Capitalization = 1 Then
            Return 1
        ElseIf SpellingError = 1 And Capitalization > 1 Then
            Return 2
        Else
            Return SpellingError
        End If

    End Function

    ''' <summary>
    ''' Counts swapped adjacent pairs, where given(j), given(j + 1) appear as typed(j + 1),
    ''' typed(j); j then skips the second half of each pair. checkAllCharacter on lower-cased copies
    ''' then decides the result. One swap with exactly two mismatches gives 1, one swap with more
    ''' mismatches gives 2, and any other case gives the raw swap count. Example: "form"/"from"
    ''' swaps o and r at index 1, has two mismatches, and returns 1. typed must be at least as long
    ''' as given; halfMistakeCalculation calls this only for equal lengths.
    ''' </summary>
    Public Function transpositionError(given As String, typed As String) As Integer
        Dim count As Integer = 0
        For j = 0 To given.Length - 1
            If given.Chars(j) <> typed.Chars(j) Then
                ' Skips the last position, where no pair can start.
                If Not j + 1 > given.Length - 1 Then

                    If given.Chars(j + 1) = typed.Chars(j) And typed.Chars(j + 1) = given.Chars(j) Then
                        j += 1
                        count += 1
                    End If
                End If
            End If
        Next
        Dim countallCharacterError As Integer = checkAllCharacter(given.ToLower, typed.ToLower)
        If count = 1 And countallCharacterError = 2 Then
            Return 1
        ElseIf count = 1 And countallCharacterError > 2 Then
            Return 2
        Else
            Return count
        End If
    End Function
    ''' <summary>
    ''' Returns True when the punctuation mark returnPunctuation finds in each word differs and
    ''' checkAllCharacter reports no real mismatch, meaning fewer than two. Example: "word," against
    ''' "word" gives "," versus "" with no mismatch in the first four characters, so the result is
    ''' True.
    ''' </summary>
    Public Function punctuationError(given As String, typed As String) As Boolean
        Dim g As String = returnPunctuation(given)
        Dim t As String = returnPunctuation(typed)
        Dim countallCharacterError As Integer = checkAllCharacter(given.ToLower, typed.ToLower)
        If g <> t And countallCharacterError = 0 Then
            Return True
        ElseIf g <> "" And t = "" And countallCharacterError = 0 Then
            Return True
        ElseIf g = "" And t <> "" And countallCharacterError = 0 Then
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' Returns the first entry of punctuationCharArray that occurs anywhere in str, in array order.
    ''' For "a?b," this is "," because "," comes before "?" in the array. Returns an empty string
    ''' when no entry is present.
    ''' </summary>
    Public Function returnPunctuation(str As String) As String
        For i = 0 To punctuationCharArray.Length - 1
            If str.IndexOf(punctuationCharArray(i)) > -1 Then
                Return punctuationCharArray(i)
            End If
        Next
        Return ""
    End Function
    ''' <summary>
    ''' Counts mismatched positions over the common prefix, but reports 0 for zero or one mismatch,
    ''' so a single-character slip is not counted. Example: "abc"/"abd" gives 0, and "abc"/"bac"
    ''' gives 2.
    ''' </summary>
    Public Function checkAllCharacter(given As String, typed As String) As Integer
        Dim count As Integer = 0
        For j = 0 To If(given.Length < typed.Length, given.Length - 1, typed.Length - 1)
            If given.Chars(j) <> typed.Chars(j) Then
                count += 1
            End If
        Next
        If count < 2 Then
            Return 0
        End If
        Return count

    End Function
    ''' <summary>
    ''' Classifies how typed differs from given and returns a code. It returns 101 when typed equals
    ''' given joined to nextWord, and 0 when the lengths differ by two or more or when no check
    ''' fires. Otherwise 201 marks a punctuation difference, 301/302/303 come from
    ''' capitalizaionError, and for equal lengths 401/402/403 come from transpositionError. A later
    ''' check overwrites an earlier code.
    ''' </summary>
    Public Function halfMistakeCalculation(given As String, typed As String, nextWord As String) As Integer
        Dim totalMistake As Integer = 0
        If given & nextWord = typed Then
            totalMistake = 101
            Return totalMistake
        End If
        Dim l As Integer = given.Length - typed.Length
        ' l lies between -1 and 1. The l = 1 and l = -1 branches run the same steps, and only
        ' equal lengths add the transposition check.
        If l <= 1 AndAlso l >= -1 Then
            If l = 1 Then
                If punctuationError(given, typed) Then
                    totalMistake = 201
                End If
                Dim i As Integer = capitalizaionError(given, typed)

                ' With i from capitalizaionError: i = 1 and no punctuation code gives 301; i
                ' greater than 1 gives 302 whatever the punctuation; i = 1 after a punctuation
                ' code gives 303.
                If totalMistake = 0 And i = 1 Then
                    totalMistake = 301
                ElseIf i > 1 Then
                    totalMistake = 302
                ElseIf totalMistake <> 0 And i = 1 Then
                    totalMistake = 303
                End If
            ElseIf l = -1 Then
                If punctuationError(given, typed) Then
                    totalMistake = 201
                End If
                Dim i As Integer = capitalizaionError(given, typed)
                If totalMistake = 0 And i = 1 Then
                    totalMistake = 301
                ElseIf i > 1 Then
                    totalMistake = 302
                ElseIf totalMistake <> 0 And i = 1 Then
                    totalMistake = 303
                End If
            Else
                If punctuationError(given, typed) Then
                    totalMistake = 201
                End If
                Dim i As Integer = capitalizaionError(given, typed)

                If totalMistake = 0 And i = 1 Then
                    totalMistake = 301
                ElseIf i > 1 Then
                    totalMistake = 302
                ElseIf totalMistake <> 0 And i = 1 Then
                    totalMistake = 303
                End If
                Dim j As Integer = transpositionError(given, typed)

                ' Example: "Form"/"from" has no punctuation difference. capitalizaionError returns
                ' 2 (one case change plus o/r and r/o), so the code becomes 302. One transposition
                ' then turns it into 403.
                If totalMistake = 0 And j = 1 Then
                    totalMistake = 401
                ElseIf j > 1 Then
                    totalMistake = 402
                ElseIf totalMistake <> 0 And j = 1 Then
                    totalMistake = 403
                End If
            End If
            Return totalMistake
        End If
        Return totalMistake
    End Function
    ''' <summary>
    ''' Returns 101 when given equals typed joined to nextTypedWord, that is, when one reference
    ''' word was typed as two; otherwise returns 0.
    ''' </summary>
    Public Function halfMistakeCalculation1(given As String, typed As String, nextTypedWord As String) As Integer
        Dim totalMistake As Integer = 0
        If given = typed & nextTypedWord Then
            totalMistake = 101
        End If

        Return totalMistake
    End Function
    ''' <summary>
    ''' Looks up to 25 words ahead in the reference for the current typed word. An exact match at
    ''' offset n returns n. A near match returns 100, 200, 300 or 400 plus n, but only for codes
    ''' 101, 201, 301 and 401; for example, 301 at offset 3 returns 303. It returns 0 when nothing
    ''' within range qualifies. Example: reference a b c d at index 0 with typed word c returns 2.
    ''' </summary>
    Public Function someWordsOmmited(userResponseArray() As String, userResponseIndex As Integer, paraContentArray() As String, paraContentIndex As Integer) As Integer
        Dim lookforWord As Integer = 1
        Dim ommitedWordsCount As Integer = 0
        Do
            ' Offsets past the end of the reference are skipped, but the loop still counts up to
            ' 25.
            If paraContentIndex + lookforWord < paraContentArray.Length Then
                If userResponseArray(userResponseIndex) = paraContentArray(paraContentIndex + lookforWord) Then
                    ommitedWordsCount = lookforWord
                    Return ommitedWordsCount
                Else
                    ' The word after the candidate is passed as nextWord so that a typed word
                    ' joining two reference words is recognised. The last reference word gets an
                    ' empty string instead.
                    Dim wordMistakeCount As Integer = halfMistakeCalculation(paraContentArray(paraContentIndex + lookforWord), userResponseArray(userResponseIndex), If(paraContentIndex + lookforWord < paraContentArray.Length - 1, paraContentArray(paraContentIndex + lookforWord + 1), ""))
                    If wordMistakeCount = 101 Then
                        ommitedWordsCount = 100 + lookforWord
                        Return ommitedWordsCount
                    End If


                    If wordMistakeCount = 201 Then
                        ommitedWordsCount = 200 + lookforWord
                        Return ommitedWordsCount
                    End If

                    ' Codes 302, 303, 402 and 403 are not accepted here, so the search moves on to
                    ' the next offset.
                    If wordMistakeCount = 301 Then
                        ommitedWordsCount = 300 + lookforWord
                        Return ommitedWordsCount
                    End If
                    If wordMistakeCount = 401 Then
                        ommitedWordsCount = 400 + lookforWord
                        Return ommitedWordsCount
                    End If
                End If
            End If
            lookforWord += 1
        Loop While lookforWord <= 25
        Return ommitedWordsCount
    End Function
    ''' <summary>
    ''' Works like someWordsOmmited but on the typed side. It looks up to 25 words ahead in the
    ''' typed response for an exact copy of the current reference word and returns that offset, or
    ''' 0. Near matches are not considered. Example: reference word b against typed words x y b from
    ''' index 0 returns 2.
    ''' </summary>
    Public Function someWordsAdded(userResponseArray() As String, userResponseIndex As Integer, paraContentArray() As String, paraContentIndex As Integer) As Integer
        Dim lookforWord As Integer = 1
        Dim ommitedWordsCount As Integer = 0
        Do
            If userResponseIndex + lookforWord < userResponseArray.Length Then
                If paraContentArray(paraContentIndex) = userResponseArray(userResponseIndex + lookforWord) Then
                    ommitedWordsCount = lookforWord
                    Return ommitedWordsCount
                End If
            End If
            lookforWord += 1
        Loop While lookforWord <= 25
        Return ommitedWordsCount
    End Function

End Class
