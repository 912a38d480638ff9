' Reads paragraphs from a practice folder, encrypts or decrypts them with AES under a key derived
' from a password, rewrites Devanagari text through a long series of character-sequence
' substitutions, and strips special symbols. formatTextFileConvertedFromKrutidevToMangal drives
' the encryption path by passing the first line of each input file to passwordEncrypt with a fixed
' key string. passwordEncrypt, passwordDecrypt and removeUnnecessaryCharacters each save their
' result as a new numbered text file in the shared output folder. Each of them numbers that file
' from the count of files already in the folder. removeSpecialCharacters works only on the string
' it is given and writes nothing.
Imports System.IO
Imports LorbeVia.My.Resources
Imports System.Security.Cryptography

Public Class ParagraphFormatting

    ''' <summary>
    ''' Input folder for formatTextFileConvertedFromKrutidevToMangal; a relative path, so it
    ''' resolves against the process's current working directory.
    ''' </summary>
    Dim readingFolder = "Practice"
    ''' <summary>
    ''' Output folder shared by all three writing methods. Every file in it counts toward the next
    ''' file number, whatever its name, so Learning and Para files share one numbering sequence.
    ''' </summary>
    Dim writingFolder = "English Keyboard Learning Practice"
    ''' <summary>
    ''' Inserting all special symbols that needs to be removed in formatting into the string-type array.
    ''' </summary>
    ''' <remarks></remarks>
    Dim specialSymbols As String() = {"?", "+", "%", "#", "*", "@", "&", "<", "=", ">", "[", "]"}
    ''' <summary>
    ''' Only its second character is used, by removeSpecialCharacters, which turns it into a colon.
    ''' </summary>
    Dim specialSymbols1 As String = "तः"

    ''' <summary>
    ''' Only the first line of each file is read. An empty file yields Nothing from ReadLine and is
    ''' skipped, so it produces no output. Each other file produces one Learning-NN file through
    ''' passwordEncrypt, and this method always returns an empty string.
    ''' </summary>
    Public Function formatTextFileConvertedFromKrutidevToMangal() As String

        Dim k As Integer = readingFolder.Length + 1
        ' GetFiles throws DirectoryNotFoundException when the folder is absent, and its order is
        ' not guaranteed, so output numbers need not follow the input file names.
        Dim files = Directory.GetFiles(readingFolder)
        For Each file In files
            Dim reader As New StreamReader(file)
            Dim paragraph As String = reader.ReadLine()
            reader.Close()
            If paragraph Is Nothing Then Continue For
            passwordEncrypt(file, paragraph, "key")
        Next

        Return ""

    End Function

    ''' <summary>
    ''' Password Encryption of a text file.
    ''' </summary>
    ''' <param name="fileName"></param>
    ''' <param name="inText"></param>
    ''' <param name="key">By default key is a constant string "key".</param>
    ''' <returns></returns>

    Public Function passwordEncrypt(ByVal fileName As String, ByVal inText As String, ByVal key As String) As String
        ' Counts no. of fles in existance. To encrypt from the next no.
        Dim k As Integer = Directory.GetFiles(writingFolder).Length
        ' Text is encoded as UTF-16 (Encoding.Unicode). passwordDecrypt decodes with the same
        ' encoding, so changing only one side would garble the round trip.
        Dim Bytes As Byte() = System.Text.Encoding.Unicode.GetBytes(inText)
        ' Encypt the file
        Using encryptor As Aes = Aes.Create()
            ' Key and IV come from one derivation stream: the first 32 bytes become the AES-256
            ' key and the next 16 the IV. passwordDecrypt must use the same password, salt and
            ' request order to get the same pair.
            Dim pdb As New Rfc2898DeriveBytes(key, New Byte() {&H0, &H0, &H0, &H0, _
             &H0, &H0, &H0, &H0, &H0,
             &H0, &H0, &H0,
             &H0})
            encryptor.Key = pdb.GetBytes(32)
            encryptor.IV = pdb.GetBytes(16)
            Using ms As New MemoryStream()
                Using cs As New CryptoStream(ms, encryptor.CreateEncryptor(), CryptoStreamMode.Write)
                    cs.Write(Bytes, 0, Bytes.Length)
                    ' Closing the CryptoStream writes the final padded block, so the bytes must be
                    ' read only after this. ToArray still works on the MemoryStream once the
                    ' CryptoStream has closed it.
                    cs.Close()
                End Using
                ' Base64 turns the ciphertext into plain ASCII characters, which is why the file
                ' below can be written with ASCII encoding.
                inText = Convert.ToBase64String(ms.ToArray())
            End Using
        End Using
        ' Encrypted file written to designated folder
        k = k + 1
        Dim prefix As String = "Learning"
        Dim suffix As String = ""
        ' The number is the existing count plus one: 3 files already present give Learning-04, 12
        ' give Learning-13, and 99 give Learning-_100. Numbers from 10 to 99 get no padding, and
        ' numbers from 100 up get an underscore.
        If k < 10 Then
            suffix = prefix + "-0" & k
        ElseIf k >= 100 Then
            suffix = prefix + "-_" & k
        Else
            suffix = prefix + "-" & k
        End If

        ' WriteAllText replaces any file with the same name. The method returns the Base64 text as
        ' well as saving it.
        System.IO.File.WriteAllText(writingFolder & "/" & suffix & ".txt", inText, System.Text.Encoding.ASCII)
        Return inText

    End Function
    ''' <summary>
    ''' Decrypts the password encrypted text file.
    ''' </summary>
    ''' <param name="fileName"></param>
    ''' <param name="cryptTxt"></param>
    ''' <param name="key"></param>
    ''' <returns></returns>
    Public Function passwordDecrypt(ByVal fileName As String, ByVal cryptTxt As String, ByVal key As String) As String
        ' Counts no. of files in existance. To decrypt from the next no.
        Dim k As Integer = Directory.GetFiles(writingFolder).Length
        ' URL or form decoding turns plus signs into spaces, and this restores them so
        ' FromBase64String accepts the text. Standard Base64 output contains no spaces, so
        ' well-formed input is unchanged.
        cryptTxt = cryptTxt.Replace(" ", "+")
        ' Text that is still not valid Base64 throws FormatException here.
        Dim Bytes As Byte() = Convert.FromBase64String(cryptTxt)
        Using encryptor As Aes = Aes.Create()
            ' This must mirror passwordEncrypt exactly, with the same salt bytes and the key taken
            ' before the IV, or a different key pair results.
            Dim pdb As New Rfc2898DeriveBytes(key, New Byte() {&H0, &H0, &H0, &H0, _
             &H0, &H0, &H0, &H0, &H0, _
             &H0, &H0, &H0,
             &H0})
            encryptor.Key = pdb.GetBytes(32)
            encryptor.IV = pdb.GetBytes(16)
            Using ms As New MemoryStream()
                Using cs As New CryptoStream(ms, encryptor.CreateDecryptor(), CryptoStreamMode.Write)
                    cs.Write(Bytes, 0, Bytes.Length)
                    ' With a wrong password, the padding check usually fails as the stream closes
                    ' and raises CryptographicException. Rarely the padding passes by chance, and
                    ' garbled text comes out instead.
                    cs.Close()
                End Using
                ' Decoding as UTF-16 mirrors the encoding used before encryption.
                cryptTxt = System.Text.Encoding.Unicode.GetString(ms.ToArray)
            End Using
        End Using
        ' Decrypted file written to designated folder
        k = k + 1
        Dim suffix As String = ""
        ' Same numbering as passwordEncrypt but with a Para prefix: 4 existing files give Para-05.
        If k < 10 Then
            suffix = "Para-0" & k
        ElseIf k >= 100 Then
            suffix = "Para-_" & k
        Else
            suffix = "Para-" & k
        End If
        System.IO.File.WriteAllText(writingFolder & "/" & suffix & ".txt", cryptTxt, System.Text.Encoding.Unicode)
        Return cryptTxt

    End Function
    ''' <summary>
    ''' Searches for below 5 given extra symbols converted from Mangal to krutidev and removes it.
    ''' किसी (िस)
    ''' (िस), ारी (ाीस), के (िका), की (िक), गे(गा)
    ''' </summary>
    ''' <param name="fileName"></param>
    ''' <param name="para"></param>
    Public Function removeUnnecessaryCharacters(ByVal para As String, ByVal fileName As String) As String
        ' Counts no. of fles in existance.
        Dim fileCount As Integer = Directory.GetFiles(writingFolder).Length
        ' txt holds the latest rewritten paragraph across all the loops. It becomes non-empty only
        ' after the first match, so para is left untouched until some substitution happens.
        Dim txt As String = "", current As Integer = 1
        Dim index As Integer

        ' _s => s_ (छोट़ी ‍र err)
        While (Not (current = -1))
            ' Before any match, this first search starts at 0. Every later loop starts from
            ' current + 1 with current reset to 1, so a match at position 0 or 1 is not found
            ' there.
            index = para.IndexOf(" " & s, If(txt = "", 0, current + 1))
            ' IndexOf returns -1 when nothing is left, which ends the loop. After a match, the
            ' next search begins one character past it, so the text just rewritten at that index
            ' is not scanned again.
            current = index
            If (Not (index = -1)) Then
                ' Worked case: a match at index 5 keeps characters 0 to 4, puts s in place of the
                ' space and s, and resumes copying at index 7. The fixed +2 skip takes exactly two
                ' characters from the match position.
                txt = para.Substring(0, index) & s & para.Substring(index + 2, para.Length - (index + 2))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        ' __s C => _sC
        current = 1
        While (Not (current = -1))
            ' The match of k, a space and sC is replaced by auoMatra, and the copy resumes three
            ' characters past the match position.
            index = para.IndexOf(k & " " & sC, current + 1)
            current = index
            If (Not (index = -1)) Then
                txt = para.Substring(0, index) & auoMatra & para.Substring(index + 3, para.Length - (index + 3))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        '(ड ा़) => (ड़)
        current = 1
        While (Not (current = -1))
            ' This literal is four characters (ड, space, े, nukta), matching the +4 skip. It
            ' becomes daKeNeecheBindi followed by s.
            index = para.IndexOf("ड े़", current + 1)
            current = index
            If (Not (index = -1)) Then
                txt = para.Substring(0, index) & daKeNeecheBindi & s & para.Substring(index + 4, para.Length - (index + 4))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        ' _ C => _C
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(" " & sC, current + 1)
            current = index
            If (Not (index = -1)) Then
                ' Many loops rebuild the prefix as Substring(0, index - 1) plus Chars(index - 1),
                ' which equals the first index characters. Searches start at 2 or later, so index
                ' - 1 is valid. Here only the space before sC is dropped.
                txt = para.Substring(0, index - 1) & para.Chars(index - 1) & sC & para.Substring(index + 2, para.Length - (index + 2))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        ' ौ => ाै
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(a & w, current + 1)
            current = index
            If (Not (index = -1)) Then
                ' Reverses the pair a then w into w then a. The two-character swaps that follow
                ' have the same shape.
                txt = para.Substring(0, index) & w & a & para.Substring(index + 2, para.Length - (index + 2))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        ' ाे => ॉ
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(a & q, current + 1)
            current = index
            If (Not (index = -1)) Then
                txt = para.Substring(0, index) & q & a & para.Substring(index + 2, para.Length - (index + 2))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        ' _w => w_
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(" " & w, current + 1)
            current = index
            If (Not (index = -1)) Then
                ' Drops the space before w and keeps the preceding character in place.
                txt = para.Substring(0, index - 1) & para.Chars(index - 1) & w & para.Substring(index + 2, para.Length - (index + 2))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        ' _q => q_
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(" " & q, current + 1)
            current = index
            If (Not (index = -1)) Then
                txt = para.Substring(0, index - 1) & para.Chars(index - 1) & q & para.Substring(index + 2, para.Length - (index + 2))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        ' _ा => ा_
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(" " & a, current + 1)
            current = index
            If (Not (index = -1)) Then
                txt = para.Substring(0, index - 1) & para.Chars(index - 1) & a & para.Substring(index + 2, para.Length - (index + 2))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        ' ेा => ैा
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(k & s, current + 1)
            current = index
            If (Not (index = -1)) Then
                ' The two-part sequence k then s is merged into the single ooMatra string.
                txt = para.Substring(0, index - 1) & para.Chars(index - 1) & ooMatra & para.Substring(index + 2, para.Length - (index + 2))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        ' अो =>  ਔ
        current = 1
        While (Not (current = -1))
            ' The three characters mC, space and nukta collapse into daKeNeecheBindi.
            index = para.IndexOf(mC + " ़", current + 1)
            current = index
            If (Not (index = -1)) Then
                txt = para.Substring(0, index - 1) & para.Chars(index - 1) & daKeNeecheBindi & para.Substring(index + 3, para.Length - (index + 3))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        ' क़
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(leftAngular + " ़", current + 1)
            current = index
            If (Not (index = -1)) Then
                ' As above, but leftAngular, space and nukta become dhaKeNeecheBindi.
                txt = para.Substring(0, index - 1) & para.Chars(index - 1) & dhaKeNeecheBindi & para.Substring(index + 3, para.Length - (index + 3))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        ' अा़ => आ़
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(a & s, current + 1)
            current = index
            If (Not (index = -1)) Then
                ' Reverses a then s into s then a.
                txt = para.Substring(0, index - 1) & para.Chars(index - 1) & s & a & para.Substring(index + 2, para.Length - (index + 2))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(k & wC, current + 1)
            current = index
            If (Not (index = -1)) Then
                ' k followed by wC is replaced by badaAaMeChand.
                txt = para.Substring(0, index - 1) & para.Chars(index - 1) & badaAaMeChand & para.Substring(index + 2, para.Length - (index + 2))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(badaAaa & s, current + 1)
            current = index
            If (Not (index = -1)) Then
                ' badaAaa followed by s becomes ooo, and the next loop does the same with sC to
                ' auo.
                txt = para.Substring(0, index - 1) & para.Chars(index - 1) & ooo & para.Substring(index + 2, para.Length - (index + 2))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        ' ा c = ा _ 
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(badaAaa & sC, current + 1)
            current = index
            If (Not (index = -1)) Then
                txt = para.Substring(0, index - 1) & para.Chars(index - 1) & auo & para.Substring(index + 2, para.Length - (index + 2))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        ' (a z) (amp;#43;333)
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(" " & z, current + 1)
            current = index
            If (Not (index = -1)) Then
                ' Skips three characters from the match position and puts only z in their place,
                ' dropping the space before it.
                txt = para.Substring(0, index - 1) & para.Chars(index - 1) & z & para.Substring(index + 3, para.Length - (index + 3))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        'y+ ch
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(plus + " " & k, current + 1)
            current = index
            If (Not (index = -1)) Then
                ' Removes plus, the space and k entirely, joining the text on either side.
                txt = para.Substring(0, index - 1) & para.Chars(index - 1) & para.Substring(index + 3, para.Length - (index + 3))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        'y] ch
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(rightCurly + " " & k, current + 1)
            current = index
            If (Not (index = -1)) Then
                ' Only the space is removed; rightCurly and k are put back next to each other.
                txt = para.Substring(0, index - 1) & para.Chars(index - 1) & rightCurly & k & para.Substring(index + 3, para.Length - (index + 3))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        'ach => cha
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(a & k, current + 1)
            current = index
            If (Not (index = -1)) Then
                ' Reverses a then k into k then a.
                txt = para.Substring(0, index - 1) & para.Chars(index - 1) & k & a & para.Substring(index + 2, para.Length - (index + 2))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        ' , s => aisa
        current = 1
        While (Not (current = -1))
            index = para.IndexOf(comma + s, current + 1)
            current = index
            If (Not (index = -1)) Then
                ' comma followed by s becomes aisaWalaA.
                txt = para.Substring(0, index - 1) & para.Chars(index - 1) & aisaWalaA & para.Substring(index + 2, para.Length - (index + 2))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        ' ः => #
        current = 1
        While (Not (current = -1))
            index = para.IndexOf("ः", current + 1)
            current = index
            If (Not (index = -1)) Then
                ' Each visarga is swapped one for one with hash, so the length is unchanged.
                txt = para.Substring(0, index) & hash & para.Substring(index + 1, para.Length - (index + 1))
            End If
            If txt <> "" Then
                para = txt
            End If
        End While
        ' Formatted file written to designated folder
        fileCount = fileCount + 1
        Dim suffix As String = ""
        ' The count was taken before any processing, and naming follows passwordDecrypt: 12
        ' existing files give Para-13.
        If fileCount < 10 Then
            suffix = "Para-0" & fileCount
        ElseIf fileCount >= 100 Then
            suffix = "Para-_" & fileCount
        Else
            suffix = "Para-" & fileCount
        End If

        System.IO.File.WriteAllText(writingFolder & "/" & suffix & ".txt", para, System.Text.Encoding.Unicode)
        ' Callers get the formatted text only through the written file, since the return value is
        ' always empty.
        Return ""

    End Function
    ''' <summary>
    ''' Searches for the given special symbols in '@special sybmbols' present and removes/converts them; 
    ''' ? "" or
    ''' - :
    ''' </summary>
    ''' <param name="paragraph"></param>
    ''' <returns></returns>
    Public Function removeSpecialCharacters(ByVal paragraph As String) As String
        ' The For bound is fixed when the loop starts, so after removals i can pass the end of the
        ' shortened string. The length check below skips those extra passes.
        For i As Integer = 0 To paragraph.Length - 1

            ' An exception in any step is caught and ignored, keeping paragraph as it was and
            ' moving on to the next index.
            Try
                If i <= paragraph.Length - 1 Then
                    ' Each character is compared against the one-character strings in
                    ' specialSymbols.
                    If specialSymbols.Contains(paragraph.Chars(i)) Then
                        paragraph = paragraph.Substring(0, i) & paragraph.Substring(i + 1, paragraph.Length - (i + 1))
                        ' Stepping back re-examines the character that slid into position i.
                        ' Example: in "a?b", the '?' at 1 is removed, giving "ab". i returns to 1
                        ' and tests 'b', and the final pass at i = 2 fails the length check.
                        i -= 1
                    ElseIf paragraph.Chars(i) = specialSymbols1.Chars(1) Then
                        ' The replacement keeps the length unchanged, so i does not need
                        ' adjusting.
                        paragraph = paragraph.Substring(0, i) & ":" & paragraph.Substring(i + 1, paragraph.Length - (i + 1))
                    End If
                End If


            Catch ex As Exception


            End Try
        Next
        Return paragraph
    End Function
End Class
