' Cleans Hindi paragraph text and writes it to numbered files. NormalizeText does the cleaning in
' several passes over one string: a character filter that also rebuilds spacing, removal of comma
' runs, fixed word replacements, token trimming, collapsing of repeated marks, and spacing after
' KaanaChar. GetFileName builds every output name. The folder and file routines resolve paths,
' read UTF-8, normalize, and write UTF-8 without a BOM. The split routines share CountWords and
' FindSplitBoundary to cut long text into chunks, while the copy and encryption routines reuse the
' same folder checks but leave the text unnormalized.
Imports System.Globalization
Imports System.IO
Imports System.Text

Public NotInheritable Class HindiParagraphUtility
    ''' <summary>
    ''' Matched by exact code point. NormalizeText keeps this character only between a kept
    ''' character and a following Devanagari letter.
    ''' </summary>
    Private Const VirsChar As Char = ChrW(&H94D)
    ''' <summary>
    ''' Among punctuation, only this character and Comma pass IsAllowedCharacter. The later passes
    ''' strip it from token starts, collapse repeats of it and add a space after it.
    ''' </summary>
    Private Const KaanaChar As Char = ChrW(&H964)
    Private Const Comma As Char = ","c

    ''' <summary>
    ''' Characters dropped outright in the first pass of NormalizeText, before any other check.
    ''' Dropping one does not clear a pending space, so 'क ? ख' still gives 'क ख', while 'क?ख' gives
    ''' 'कख'.
    ''' </summary>
    Private Shared ReadOnly CharactersToRemove() As Char = New Char() {"'"c, """"c, ";"c, "["c, "]"c, "?"c,
                                                                     ChrW(&H2018), ChrW(&H2019), ChrW(&H201A),
                                                                     ChrW(&H201C), ChrW(&H201D), ChrW(&H201E), ChrW(&H61F),
                                                                     ChrW(&HFF1F), ChrW(&H966), ChrW(&H967), ChrW(&H968), ChrW(&H969),
                                                                     ChrW(&H96A), ChrW(&H96B), ChrW(&H96C), ChrW(&H96D), ChrW(&H96E),
                                                                     ChrW(&H96F), ChrW(&H965), ChrW(&H952)}

    ''' <summary>
    ''' Private so no instance can be created; every member is Shared.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Returns the cleaned text, and an empty string for null or empty input. The first loop
    ''' filters characters and rebuilds spacing; the later passes work on its result in a fixed
    ''' order. Comma runs go before the word replacements, and the token pass must run before mark
    ''' collapsing and danda spacing, because it rejoins tokens with single spaces.
    ''' </summary>
    Public Shared Function NormalizeText(ByVal inputText As String,
                                         Optional ByVal filePrefix As String = "Para") As String
        If String.IsNullOrEmpty(inputText) Then Return String.Empty

        Dim normalized As New StringBuilder(inputText.Length)
        ' hasPendingSpace records whitespace seen since the last kept character. hasOutput stops
        ' leading whitespace from ever producing a space.
        Dim hasPendingSpace As Boolean = False
        Dim hasOutput As Boolean = False

        For index As Integer = 0 To inputText.Length - 1
            Dim currentChar As Char = inputText(index)
            If Char.IsWhiteSpace(currentChar) Then
                ' Any whitespace run, including tabs and newlines, becomes at most one space. That
                ' space is written only when the next kept character arrives, so trailing
                ' whitespace leaves nothing.
                If hasOutput Then hasPendingSpace = True
                Continue For
            End If

            ' Latin letters are removed together with the listed characters, and neither resets
            ' the pending space. For example, 'राम abc श्याम' gives 'राम श्याम'.
            If Array.IndexOf(CharactersToRemove, currentChar) >= 0 OrElse IsLatinLetter(currentChar) Then Continue For

            If currentChar = VirsChar Then
                Dim previousIsVirs As Boolean = normalized.Length <> 0 AndAlso normalized(normalized.Length - 1) = VirsChar
                ' VirsChar is dropped when it would follow a space, start the output, repeat
                ' itself or end the input. The last test also keeps index + 1 in range for the
                ' look-ahead below.
                If (hasPendingSpace OrElse normalized.Length = 0 OrElse previousIsVirs) OrElse index >= inputText.Length - 1 Then Continue For

                ' The look-ahead reads the raw input, not the output, so a next character that is
                ' itself removed later still decides here.
                Dim nextChar As Char = inputText(index + 1)
                Dim nextCodePoint As Integer = AscW(nextChar)
                Dim nextCategory As UnicodeCategory = Char.GetUnicodeCategory(nextChar)
                ' Code points 2304–2431 are U+0900–U+097F, the Devanagari block. Only letter
                ' categories count, so a following vowel sign or another VirsChar makes this
                ' False.
                Dim nextIsDevanagariLetter As Boolean = nextCodePoint >= 2304 AndAlso nextCodePoint <= 2431 AndAlso
                    (nextCategory = UnicodeCategory.UppercaseLetter OrElse
                     nextCategory = UnicodeCategory.LowercaseLetter OrElse
                     nextCategory = UnicodeCategory.TitlecaseLetter OrElse
                     nextCategory = UnicodeCategory.ModifierLetter OrElse
                     nextCategory = UnicodeCategory.OtherLetter)
                ' In 'क्ष' the VirsChar is followed by a letter and kept; in 'क्।' it is dropped.
                If Not nextIsDevanagariLetter Then Continue For
            End If

            Dim category As UnicodeCategory = Char.GetUnicodeCategory(currentChar)
            ' A combining mark is dropped unless it can attach. The inner Not is True when a space
            ' is pending, the output is empty or the last kept character is KaanaChar, and the
            ' OrElse adds a last character of Comma. Short-circuiting makes the index read safe,
            ' because the Comma test runs only when the output is non-empty.
            If (category = UnicodeCategory.NonSpacingMark OrElse category = UnicodeCategory.SpacingCombiningMark OrElse category = UnicodeCategory.EnclosingMark) AndAlso
               (Not (Not hasPendingSpace AndAlso normalized.Length <> 0 AndAlso normalized(normalized.Length - 1) <> KaanaChar) OrElse normalized(normalized.Length - 1) = Comma) Then Continue For

            ' Whatever reaches this point must still be a Devanagari letter or mark, or one of the
            ' two allowed marks. Digits, symbols and other scripts end here.
            If Not IsAllowedCharacter(currentChar) Then Continue For

            ' A KaanaChar or Comma with whitespace or a text edge on both sides of it in the raw
            ' input is pulled onto the previous word. For 'राम । श्याम' the space before the mark
            ' is not written, giving 'राम। श्याम'.
            Dim isStandaloneKaanaOrComma As Boolean = (currentChar = KaanaChar OrElse currentChar = Comma) AndAlso (index = 0 OrElse Char.IsWhiteSpace(inputText(index - 1))) AndAlso (index = inputText.Length - 1 OrElse Char.IsWhiteSpace(inputText(index + 1)))

            ' A space is written only between two kept characters, never at the start.
            If hasPendingSpace AndAlso hasOutput AndAlso Not isStandaloneKaanaOrComma Then normalized.Append(" "c)

            normalized.Append(currentChar)
            hasOutput = True
            hasPendingSpace = False
        Next

        ' Drop runs of several commas, keeping a single space between the surrounding words
        Dim commaCleaned As String = normalized.ToString()
        Dim finalText As New StringBuilder(commaCleaned.Length)
        Dim ci As Integer = 0
        While ci < commaCleaned.Length
            If commaCleaned(ci) = Comma Then
                ' Count consecutive commas/spaces starting here
                Dim startCi As Integer = ci
                Dim commaCount As Integer = 0
                Dim hasSpace As Boolean = False
                ' The run takes in commas and spaces alike, so ', ,' counts as two commas.
                While ci < commaCleaned.Length AndAlso (commaCleaned(ci) = Comma OrElse Char.IsWhiteSpace(commaCleaned(ci)))
                    If commaCleaned(ci) = Comma Then
                        commaCount += 1
                    Else
                        hasSpace = True
                    End If
                    ci += 1
                End While
                If commaCount > 1 Then
                    ' Multiple sequential commas: drop them, ensure space
                    If hasSpace AndAlso finalText.Length > 0 AndAlso Not Char.IsWhiteSpace(finalText(finalText.Length - 1)) AndAlso
                       ci < commaCleaned.Length AndAlso Not Char.IsWhiteSpace(commaCleaned(ci)) Then
                        finalText.Append(" "c)
                    End If
                Else
                    ' A single comma is copied unchanged together with the spaces that followed
                    ' it.
                    finalText.Append(commaCleaned.Substring(startCi, ci - startCi))
                End If
            Else
                finalText.Append(commaCleaned(ci))
                ci += 1
            End If
        End While

        ' The replacements below are ordinal and replace every occurrence in the trimmed text.
        Dim spaceNormalized As String = finalText.ToString().Trim()
        ' The longer form is replaced first because the next pattern is a substring of it. In the
        ' reverse order, its extra leading character would stay in front of the corrected word.
        spaceNormalized = spaceNormalized.Replace("नन्यायात्रय", "न्यायालय")
        spaceNormalized = spaceNormalized.Replace("न्यायात्रय", "न्यायालय")
        spaceNormalized = spaceNormalized.Replace("नयायात्रय", "न्यायालय")
        spaceNormalized = spaceNormalized.Replace("न्यायानय", "न्यायालय")
        spaceNormalized = spaceNormalized.Replace("न्न्यायालय", "न्यायालय")
        spaceNormalized = spaceNormalized.Replace("सिविलत्र", "सिविल")
        spaceNormalized = spaceNormalized.Replace("पुल्रिस", "पुलिस")
        ' This general replacement runs after the word-specific ones and rewrites every remaining
        ' occurrence of the sequence anywhere in the text.
        spaceNormalized = spaceNormalized.Replace("ल्र", "ल")
        spaceNormalized = spaceNormalized.Replace("भअष्टाचार", "भ्रष्टाचार")
        ' Expand the abbreviation of Dand Prakriya Sanhita
        spaceNormalized = spaceNormalized.Replace("दंप्रसं", "दंड प्रक्रिया संहिता")
        ' Expand the abbreviation of Bhartiya Dand Sanhita
        spaceNormalized = spaceNormalized.Replace("भादंसं", "भारतीय दंड संहिता")

        ' Splitting on spaces alone is enough here, because the earlier passes emit no other
        ' whitespace.
        Dim tokens() As String = spaceNormalized.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim punctuationNormalized As New StringBuilder(spaceNormalized.Length)
        ' For example, the token '।,राम' becomes 'राम', while a token reduced to nothing or to one
        ' letter such as 'क' is discarded.
        For Each token As String In tokens
            Dim cleanedToken As String = token
            ' Remove any leading commas or danda (KaanaChar and Comma)
            While cleanedToken.Length > 0 AndAlso (cleanedToken(0) = KaanaChar OrElse cleanedToken(0) = Comma)
                cleanedToken = cleanedToken.Substring(1)
            End While
            If cleanedToken.Length = 0 Then
                ' Discard token if it becomes empty
                Continue For
            ElseIf cleanedToken.Length = 1 AndAlso Char.IsLetter(cleanedToken(0)) Then
                ' Discard token if it is a single letter
                Continue For
            End If
            ' Tokens are rejoined with exactly one space, so no doubled spaces survive past this
            ' point.
            If punctuationNormalized.Length > 0 Then punctuationNormalized.Append(" "c)
            punctuationNormalized.Append(cleanedToken)
        Next

        Dim duplicateNormalized As New StringBuilder(punctuationNormalized.Length)
        Dim previousWasMark As Boolean = False
        ' Adjacent KaanaChar or Comma characters collapse to the first one, so 'राम।,' gives
        ' 'राम।'.
        For Each currentChar As Char In punctuationNormalized.ToString()
            Dim isMark As Boolean = (currentChar = KaanaChar OrElse currentChar = Comma)
            If isMark AndAlso previousWasMark Then
                Continue For
            End If
            duplicateNormalized.Append(currentChar)
            previousWasMark = isMark
        Next

        Dim result As New StringBuilder(duplicateNormalized.Length + 8)
        Dim textWithoutMarks As String = duplicateNormalized.ToString()
        For i As Integer = 0 To textWithoutMarks.Length - 1
            result.Append(textWithoutMarks(i))
            ' Adds a space after a KaanaChar that touches a following letter, so 'राम।श्याम'
            ' becomes 'राम। श्याम'. A vowel sign is not a letter for Char.IsLetter, so it gets no
            ' space.
            If textWithoutMarks(i) = KaanaChar AndAlso i + 1 < textWithoutMarks.Length AndAlso Char.IsLetter(textWithoutMarks(i + 1)) Then
                result.Append(" "c)
            End If
        Next

        Return result.ToString()
    End Function

    ''' <summary>
    ''' Builds 'prefix-NN.txt' from a 1-based number: 7 gives 'Para-07.txt', 42 gives 'Para-42.txt'
    ''' and 123 gives 'Para-_123.txt'. In ordinal order '_' sorts after every digit, so the
    ''' three-digit names follow 'Para-99.txt'. Throws for numbers below 1 and for a blank or
    ''' invalid prefix.
    ''' </summary>
    Public Shared Function GetFileName(ByVal paragraphNumber As Long,
                                       Optional ByVal filePrefix As String = "Para") As String
        If paragraphNumber < 1 Then
            Throw New ArgumentOutOfRangeException("paragraphNumber", paragraphNumber, "Paragraph number must be a positive 1-based number.")
        End If

        ' The trimmed prefix is what gets checked and used, so ' Para ' yields 'Para-01.txt'.
        If String.IsNullOrEmpty(filePrefix) OrElse filePrefix.Trim().Length = 0 Then
            Throw New ArgumentException("File prefix must be specified.", "filePrefix")
        End If

        filePrefix = filePrefix.Trim()
        ' The invalid characters include the path separator, so the prefix cannot send the file
        ' into another folder.
        If filePrefix.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 Then
            Throw New ArgumentException("File prefix contains invalid filename characters.", "filePrefix")
        End If

        If paragraphNumber < 10 Then
            Return filePrefix & "-0" & paragraphNumber.ToString(CultureInfo.InvariantCulture) & ".txt"
        ElseIf paragraphNumber < 100 Then
            Return filePrefix & "-" & paragraphNumber.ToString(CultureInfo.InvariantCulture) & ".txt"
        Else
            Return filePrefix & "-_" & paragraphNumber.ToString(CultureInfo.InvariantCulture) & ".txt"
        End If
    End Function

    ''' <summary>
    ''' Normalizes one paragraph and writes it to the file GetFileName names in outputFolder, then
    ''' returns the full path. File.WriteAllText overwrites an existing file of that name. The
    ''' folder is created before GetFileName validates the number and prefix.
    ''' </summary>
    Public Shared Function SaveParagraph(ByVal outputFolder As String,
                                         ByVal paragraphNumber As Long,
                                         ByVal inputText As String,
                                         Optional ByVal filePrefix As String = "Para") As String
        If String.IsNullOrEmpty(outputFolder) Then
            Throw New ArgumentException("Output folder must be specified.", "outputFolder")
        End If

        Dim resolvedOutputFolder As String = Path.GetFullPath(outputFolder)
        If Not Directory.Exists(resolvedOutputFolder) Then Directory.CreateDirectory(resolvedOutputFolder)

        Dim outputPath As String = Path.Combine(resolvedOutputFolder, GetFileName(paragraphNumber, filePrefix))
        ' UTF-8 without a BOM, the encoding every normalized output in this class uses.
        Dim utf8WithoutBom As New UTF8Encoding(False)
        File.WriteAllText(outputPath, NormalizeText(inputText, "Para"), utf8WithoutBom)

        Return outputPath
    End Function

    ''' <summary>
    ''' Normalizes every top-level file of inputFolder, whatever its extension, into one numbered
    ''' output file each, and returns how many files were read. Output numbers follow the sorted
    ''' input order, not the original names. A file that normalizes to nothing still gets its own
    ''' empty numbered file.
    ''' </summary>
    Public Shared Function ProcessFolder(ByVal inputFolder As String,
                                         ByVal outputFolder As String,
                                         Optional ByVal filePrefix As String = "Para") As Integer
        If String.IsNullOrEmpty(inputFolder) Then
            Throw New ArgumentException("Input folder must be specified.", "inputFolder")
        End If

        If String.IsNullOrEmpty(outputFolder) Then
            Throw New ArgumentException("Output folder must be specified.", "outputFolder")
        End If

        Dim resolvedInputFolder As String = Path.GetFullPath(inputFolder)
        Dim resolvedOutputFolder As String = Path.GetFullPath(outputFolder)

        If Not Directory.Exists(resolvedInputFolder) Then
            Throw New DirectoryNotFoundException("Input folder does not exist: " & resolvedInputFolder)
        End If

        ' Folders are compared with trailing separators trimmed and case ignored, so 'D:\Data\'
        ' and 'd:\data' count as the same folder.
        If String.Equals(resolvedInputFolder.TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar),
                         resolvedOutputFolder.TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar),
                         StringComparison.OrdinalIgnoreCase) Then
            Throw New ArgumentException("Input and output folders must be different.", "outputFolder")
        End If

        Dim sourceFiles() As String = Directory.GetFiles(resolvedInputFolder, "*", SearchOption.TopDirectoryOnly)
        ' Sorting by name, ignoring case, sets the numbering: 'A.txt' becomes Para-01 and 'b.txt'
        ' becomes Para-02.
        Array.Sort(sourceFiles, StringComparer.OrdinalIgnoreCase)

        If Not Directory.Exists(resolvedOutputFolder) Then Directory.CreateDirectory(resolvedOutputFolder)

        Dim utf8WithoutBom As New UTF8Encoding(False)
        For index As Integer = 0 To sourceFiles.Length - 1
            ' Encoding.UTF8 is the default here; File.ReadAllText still honours a byte order mark
            ' found in the file.
            Dim sourceText As String = File.ReadAllText(sourceFiles(index), Encoding.UTF8)
            Dim normalizedText As String = NormalizeText(sourceText, "Para")
            ' The prefix is validated inside the loop, so an invalid prefix throws only when at
            ' least one file exists, after the output folder has been created.
            Dim outputFileName As String = GetFileName(index + 1L, filePrefix)
            Dim outputPath As String = Path.Combine(resolvedOutputFolder, outputFileName)
            File.WriteAllText(outputPath, normalizedText, utf8WithoutBom)
        Next

        Return sourceFiles.Length
    End Function

    ''' <summary>
    ''' Works like ProcessFolder, but normalized text longer than maximumWords words is cut into
    ''' several files. Numbering runs on across all inputs, so one input can take several
    ''' consecutive numbers. Returns the number of files written, which is nextOutputNumber - 1.
    ''' </summary>
    Public Shared Function ProcessFolderAndSplit(ByVal inputFolder As String,
                                                 ByVal outputFolder As String,
                                                 Optional ByVal maximumWords As Integer = 600,
                                                 Optional ByVal filePrefix As String = "Para") As Long
        If String.IsNullOrEmpty(inputFolder) Then
            Throw New ArgumentException("Input folder must be specified.", "inputFolder")
        End If

        If String.IsNullOrEmpty(outputFolder) Then
            Throw New ArgumentException("Output folder must be specified.", "outputFolder")
        End If

        If maximumWords < 1 Then
            Throw New ArgumentOutOfRangeException("maximumWords", maximumWords, "Maximum word count must be at least 1.")
        End If

        Dim resolvedInputFolder As String = Path.GetFullPath(inputFolder)
        Dim resolvedOutputFolder As String = Path.GetFullPath(outputFolder)

        If Not Directory.Exists(resolvedInputFolder) Then
            Throw New DirectoryNotFoundException("Input folder does not exist: " & resolvedInputFolder)
        End If

        If String.Equals(resolvedInputFolder.TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar),
                         resolvedOutputFolder.TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar),
                         StringComparison.OrdinalIgnoreCase) Then
            Throw New ArgumentException("Input and output folders must be different.", "outputFolder")
        End If

        Dim sourceFiles() As String = Directory.GetFiles(resolvedInputFolder, "*", SearchOption.TopDirectoryOnly)
        Array.Sort(sourceFiles, StringComparer.OrdinalIgnoreCase)

        If Not Directory.Exists(resolvedOutputFolder) Then Directory.CreateDirectory(resolvedOutputFolder)

        Dim nextOutputNumber As Long = 1
        Dim utf8WithoutBom As New UTF8Encoding(False)

        For index As Integer = 0 To sourceFiles.Length - 1
            Dim sourceText As String = File.ReadAllText(sourceFiles(index), Encoding.UTF8)
            ' Trimmed so the empty check and the word count see no edge spaces.
            Dim normalizedText As String = NormalizeText(sourceText, "Para").Trim()

            ' An input that normalizes to nothing still uses up a number and produces an empty
            ' file.
            If normalizedText.Length = 0 Then
                Dim emptyOutputPath As String = Path.Combine(resolvedOutputFolder, GetFileName(nextOutputNumber, filePrefix))
                File.WriteAllText(emptyOutputPath, String.Empty, utf8WithoutBom)
                nextOutputNumber += 1
                Continue For
            End If

            ' Each pass writes the head up to FindSplitBoundary and keeps the rest. With
            ' maximumWords 3, 'aa bb cc, dd ee' splits after the comma into 'aa bb cc,' and 'dd
            ' ee'.
            While CountWords(normalizedText) > maximumWords
                Dim splitIndex As Integer = FindSplitBoundary(normalizedText, maximumWords)
                ' A boundary at 0 or at the end would make no progress, so the loop stops and the
                ' whole remainder is written as one file.
                If splitIndex <= 0 OrElse splitIndex >= normalizedText.Length Then
                    Exit While
                End If

                Dim firstPart As String = normalizedText.Substring(0, splitIndex).Trim()
                If firstPart.Length = 0 Then
                    Exit While
                End If

                Dim firstOutputPath As String = Path.Combine(resolvedOutputFolder, GetFileName(nextOutputNumber, filePrefix))
                File.WriteAllText(firstOutputPath, firstPart, utf8WithoutBom)
                nextOutputNumber += 1

                ' Trim drops the space at the cut, so the next chunk starts with a word.
                normalizedText = normalizedText.Substring(splitIndex).Trim()
            End While

            If normalizedText.Length > 0 Then
                Dim finalOutputPath As String = Path.Combine(resolvedOutputFolder, GetFileName(nextOutputNumber, filePrefix))
                File.WriteAllText(finalOutputPath, normalizedText, utf8WithoutBom)
                nextOutputNumber += 1
            End If
        Next

        Return nextOutputNumber - 1L
    End Function

    ''' <summary>
    ''' Normalizes one file and writes its chunks as files numbered from 1 in outputFolder,
    ''' returning how many were written. All parts are gathered in a list and written only after
    ''' splitting ends. Input that normalizes to nothing yields a single empty file numbered 1. The
    ''' splitting rules match ProcessFolderAndSplit.
    ''' </summary>
    Public Shared Function SplitFileIntoParts(ByVal inputFilePath As String,
                                              ByVal outputFolder As String,
                                              Optional ByVal maximumWords As Integer = 600,
                                              Optional ByVal filePrefix As String = "Para") As Integer
        If String.IsNullOrEmpty(inputFilePath) Then
            Throw New ArgumentException("Input file path must be specified.", "inputFilePath")
        End If

        If String.IsNullOrEmpty(outputFolder) Then
            Throw New ArgumentException("Output folder must be specified.", "outputFolder")
        End If

        If maximumWords < 1 Then
            Throw New ArgumentOutOfRangeException("maximumWords", maximumWords, "Maximum word count must be at least 1.")
        End If

        Dim resolvedInputFilePath As String = Path.GetFullPath(inputFilePath)
        If Not File.Exists(resolvedInputFilePath) Then
            Throw New FileNotFoundException("Input file was not found: " & resolvedInputFilePath, resolvedInputFilePath)
        End If

        Dim resolvedOutputFolder As String = Path.GetFullPath(outputFolder)
        If Not Directory.Exists(resolvedOutputFolder) Then Directory.CreateDirectory(resolvedOutputFolder)

        Dim sourceText As String = File.ReadAllText(resolvedInputFilePath, Encoding.UTF8)
        Dim normalizedText As String = NormalizeText(sourceText, "Para")
        Dim outputParts As New List(Of String)()
        Dim remainingText As String = normalizedText.Trim()

        If remainingText.Length = 0 Then
            outputParts.Add(String.Empty)
        Else
            While CountWords(remainingText) > maximumWords
                Dim splitIndex As Integer = FindSplitBoundary(remainingText, maximumWords)
                If splitIndex <= 0 OrElse splitIndex >= remainingText.Length Then Exit While

                Dim firstPart As String = remainingText.Substring(0, splitIndex).Trim()
                If firstPart.Length = 0 Then Exit While

                outputParts.Add(firstPart)
                remainingText = remainingText.Substring(splitIndex).Trim()
            End While

            If remainingText.Length > 0 Then outputParts.Add(remainingText)
        End If

        Dim utf8WithoutBom As New UTF8Encoding(False)
        For index As Integer = 0 To outputParts.Count - 1
            Dim outputPath As String = Path.Combine(resolvedOutputFolder, GetFileName(index + 1L, filePrefix))
            File.WriteAllText(outputPath, outputParts(index), utf8WithoutBom)
        Next

        Return outputParts.Count
    End Function

    ''' <summary>
    ''' Counts space-separated tokens, and null, empty or blank text counts 0. Only ' ' separates
    ''' words, which matches NormalizeText output because it emits no other whitespace.
    ''' </summary>
    Private Shared Function CountWords(ByVal text As String) As Integer
        If String.IsNullOrEmpty(text) OrElse text.Trim().Length = 0 Then Return 0

        Dim words() As String = text.Trim().Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        Return words.Length
    End Function

    ''' <summary>
    ''' Returns the index at which to cut text. primarySplitIndex marks where the maximumWords-th
    ''' word starts, and the first punctuation character at or after it ends the chunk, with the cut
    ''' right after it. The fallback is the first whitespace after that word starts, which is the
    ''' end of the maximumWords-th word. If neither exists, text.Length is returned, which the
    ''' callers treat as no split.
    ''' </summary>
    Private Shared Function FindSplitBoundary(ByVal text As String,
                                              ByVal maximumWords As Integer) As Integer
        Dim wordCount As Integer = 0
        Dim insideWord As Boolean = False
        Dim primarySplitIndex As Integer = -1
        Dim fallbackSplitIndex As Integer = -1

        For index As Integer = 0 To text.Length - 1
            Dim currentChar As Char = text(index)
            If Char.IsWhiteSpace(currentChar) Then
                insideWord = False
            ElseIf Not insideWord Then
                insideWord = True
                wordCount += 1
                If wordCount = maximumWords Then primarySplitIndex = index
            End If

            ' Punctuation takes priority over the word limit, so a chunk runs on to the first mark
            ' even past maximumWords words. With maximumWords 3, 'aa bb cc dd, ee' is cut after
            ' 'dd,'.
            If primarySplitIndex >= 0 AndAlso index >= primarySplitIndex AndAlso IsPunctuation(currentChar) Then
                ' A mark as the very last character is skipped, since cutting there would leave
                ' nothing behind; the scan continues and the fallback decides.
                If index + 1 < text.Length Then Return index + 1
            End If

            ' The fallback is recorded only once, at the first whitespace after the word count
            ' reaches maximumWords, and is used only if no later punctuation returns first.
            If fallbackSplitIndex < 0 AndAlso wordCount >= maximumWords AndAlso Char.IsWhiteSpace(currentChar) Then
                fallbackSplitIndex = index
            End If
        Next

        If fallbackSplitIndex >= 0 Then Return fallbackSplitIndex
        Return text.Length
    End Function

    ''' <summary>
    ''' True for the seven Unicode punctuation categories; symbols and whitespace do not count. In
    ''' normalized text only KaanaChar and Comma fall in these categories, since IsAllowedCharacter
    ''' lets no other punctuation through.
    ''' </summary>
    Private Shared Function IsPunctuation(ByVal ch As Char) As Boolean
        Dim category As UnicodeCategory = Char.GetUnicodeCategory(ch)
        Return category = UnicodeCategory.ConnectorPunctuation OrElse
               category = UnicodeCategory.DashPunctuation OrElse
               category = UnicodeCategory.OpenPunctuation OrElse
               category = UnicodeCategory.ClosePunctuation OrElse
               category = UnicodeCategory.InitialQuotePunctuation OrElse
               category = UnicodeCategory.FinalQuotePunctuation OrElse
               category = UnicodeCategory.OtherPunctuation
    End Function

    ''' <summary>
    ''' A letter category is required first, so non-letters inside the ranges, such as the
    ''' multiplication and division signs at 215 and 247, return False. The ranges cover ASCII A–Z
    ''' and a–z plus four further code point ranges.
    ''' </summary>
    Private Shared Function IsLatinLetter(ByVal ch As Char) As Boolean
        Dim category As UnicodeCategory = Char.GetUnicodeCategory(ch)
        If Not (category = UnicodeCategory.UppercaseLetter OrElse
                category = UnicodeCategory.LowercaseLetter OrElse
                category = UnicodeCategory.TitlecaseLetter OrElse
                category = UnicodeCategory.ModifierLetter OrElse
                category = UnicodeCategory.OtherLetter) Then
            Return False
        End If

        Dim codePoint As Integer = AscW(ch)
        Return (codePoint >= 65 AndAlso codePoint <= 90) OrElse
               (codePoint >= 97 AndAlso codePoint <= 122) OrElse
               (codePoint >= 192 AndAlso codePoint <= 687) OrElse
               (codePoint >= 7424 AndAlso codePoint <= 7935) OrElse
               (codePoint >= 42784 AndAlso codePoint <= 43007) OrElse
               (codePoint >= 43824 AndAlso codePoint <= 43887)
    End Function

    ''' <summary>
    ''' Decides what the first pass of NormalizeText may keep. Among punctuation only KaanaChar and
    ''' Comma pass, and in U+0900–U+097F only letters and combining marks pass. Everything else is
    ''' rejected, so digits of any script, symbols and characters outside that block are dropped.
    ''' </summary>
    Private Shared Function IsAllowedCharacter(ByVal ch As Char) As Boolean
        Dim codePoint As Integer = AscW(ch)
        Dim category As UnicodeCategory = Char.GetUnicodeCategory(ch)

        If category = UnicodeCategory.ConnectorPunctuation OrElse
           category = UnicodeCategory.DashPunctuation OrElse
           category = UnicodeCategory.OpenPunctuation OrElse
           category = UnicodeCategory.ClosePunctuation OrElse
           category = UnicodeCategory.InitialQuotePunctuation OrElse
           category = UnicodeCategory.FinalQuotePunctuation OrElse
           category = UnicodeCategory.OtherPunctuation Then
            Return ch = KaanaChar OrElse ch = Comma
        End If

        If codePoint >= 2304 AndAlso codePoint <= 2431 Then
            Return category = UnicodeCategory.UppercaseLetter OrElse
                   category = UnicodeCategory.LowercaseLetter OrElse
                   category = UnicodeCategory.TitlecaseLetter OrElse
                   category = UnicodeCategory.ModifierLetter OrElse
                   category = UnicodeCategory.OtherLetter OrElse
                   category = UnicodeCategory.NonSpacingMark OrElse
                   category = UnicodeCategory.SpacingCombiningMark OrElse
                   category = UnicodeCategory.EnclosingMark
        End If
        Return False
    End Function

    ''' <summary>
    ''' Copies files having at least 599 words from the input folder to the output folder. The copied files are renamed using 1-based numbering based on order of copy.
    ''' </summary>
    ''' <param name="inputFolder">Folder containing source files</param>
    ''' <param name="outputFolder">Folder to write renamed files into (will be created if missing)</param>
    ''' <param name="filePrefix">Prefix used when generating new file names (default "Para")</param>
    ''' <returns>Number of files copied and renamed.</returns>
    Public Shared Function CopyFilesWithAtLeast599Words(ByVal inputFolder As String,
                                                     ByVal outputFolder As String,
                                                     Optional ByVal filePrefix As String = "Para") As Integer
        ' Unlike the other routines, the word count here runs over the raw file text, with any
        ' whitespace as separator, not over normalized text.
        If String.IsNullOrEmpty(inputFolder) Then
            Throw New ArgumentException("Input folder must be specified.", "inputFolder")
        End If
        If String.IsNullOrEmpty(outputFolder) Then
            Throw New ArgumentException("Output folder must be specified.", "outputFolder")
        End If

        Dim resolvedInputFolder As String = System.IO.Path.GetFullPath(inputFolder)
        Dim resolvedOutputFolder As String = System.IO.Path.GetFullPath(outputFolder)

        If Not System.IO.Directory.Exists(resolvedInputFolder) Then
            Throw New System.IO.DirectoryNotFoundException("Input folder does not exist: " & resolvedInputFolder)
        End If

        If System.String.Equals(resolvedInputFolder.TrimEnd(System.IO.Path.DirectorySeparatorChar, System.IO.Path.AltDirectorySeparatorChar),
                               resolvedOutputFolder.TrimEnd(System.IO.Path.DirectorySeparatorChar, System.IO.Path.AltDirectorySeparatorChar),
                               System.StringComparison.OrdinalIgnoreCase) Then
            Throw New System.ArgumentException("Input and output folders must be different.", "outputFolder")
        End If

        ' Enumerate input files (top-level only and consistent order)
        Dim inputFiles() As String = System.IO.Directory.GetFiles(resolvedInputFolder, "*", System.IO.SearchOption.TopDirectoryOnly)
        ' Sort names to ensure deterministic ordering
        System.Array.Sort(inputFiles, System.StringComparer.OrdinalIgnoreCase)

        ' Prepare output directory
        If Not System.IO.Directory.Exists(resolvedOutputFolder) Then
            System.IO.Directory.CreateDirectory(resolvedOutputFolder)
        End If

        Dim copiedCount As Integer = 0
        For Each srcFile As String In inputFiles
            ' Read as UTF8 to count words
            Dim content As String = System.IO.File.ReadAllText(srcFile, System.Text.Encoding.UTF8)

            ' Count words as runs of non-whitespace characters
            Dim wordCount As Integer = 0
            Dim inWord As Boolean = False
            For Each ch As Char In content
                If Char.IsWhiteSpace(ch) Then
                    inWord = False
                Else
                    If Not inWord Then
                        wordCount += 1
                        inWord = True
                    End If
                End If
            Next

            ' Numbers come from copiedCount, so skipped files leave no gap: inputs of 700, 100 and
            ' 650 words become Para-01 and Para-02.
            If wordCount >= 599 Then
                copiedCount += 1

                ' Generate new file name using 1-based paragraph number series
                Dim newFileName As String = GetFileName(copiedCount, filePrefix)
                ' The True passed to File.Copy below overwrites an existing file of the same name.
                Dim destPath As String = System.IO.Path.Combine(resolvedOutputFolder, newFileName)

                ' Copy file to destination preserving original bytes
                System.IO.File.Copy(srcFile, destPath, True)
            End If
        Next

        Return copiedCount
    End Function

    ''' <summary>
    ''' Encrypts all top-level files in the input folder using EncryptionDecrytion.passwordEncrypt
    ''' and writes the results into the output folder (same file names).
    ''' </summary>
    ''' <param name="inputFolder">Folder containing source files to encrypt</param>
    ''' <param name="outputFolder">Folder to write encrypted files into (will be created if missing)</param>
    ''' <param name="key">Key to use for encryption</param>
    ''' <returns>Number of files processed.</returns>
    Public Shared Function EncryptFiles(ByVal inputFolder As String,
                                        ByVal outputFolder As String,
                                        Optional ByVal key As String = "key") As Integer
        ' Files are taken in the order Directory.GetFiles returns them, without sorting. Each
        ' output keeps its source file name, so the order does not change which file gets which
        ' content.
        If String.IsNullOrEmpty(inputFolder) Then
            Throw New ArgumentException("Input folder must be specified.", "inputFolder")
        End If

        If String.IsNullOrEmpty(outputFolder) Then
            Throw New ArgumentException("Output folder must be specified.", "outputFolder")
        End If

        ' Only Nothing is rejected; any other key is passed on unchanged.
        If key Is Nothing Then
            Throw New ArgumentNullException("key")
        End If

        Dim resolvedInputFolder As String = System.IO.Path.GetFullPath(inputFolder)
        Dim resolvedOutputFolder As String = System.IO.Path.GetFullPath(outputFolder)

        If Not System.IO.Directory.Exists(resolvedInputFolder) Then
            Throw New System.IO.DirectoryNotFoundException("Input folder does not exist: " & resolvedInputFolder)
        End If

        Dim normIn As String = resolvedInputFolder.TrimEnd(System.IO.Path.DirectorySeparatorChar, System.IO.Path.AltDirectorySeparatorChar)
        Dim normOut As String = resolvedOutputFolder.TrimEnd(System.IO.Path.DirectorySeparatorChar, System.IO.Path.AltDirectorySeparatorChar)
        If System.String.Equals(normIn, normOut, System.StringComparison.OrdinalIgnoreCase) Then
            Throw New System.ArgumentException("Input and output folders must be different.", "outputFolder")
        End If

        If Not System.IO.Directory.Exists(resolvedOutputFolder) Then
            System.IO.Directory.CreateDirectory(resolvedOutputFolder)
        End If

        Dim files() As String = System.IO.Directory.GetFiles(resolvedInputFolder, "*", System.IO.SearchOption.TopDirectoryOnly)
        Dim processed As Integer = 0

        For Each file As String In files
            Dim content As String = System.IO.File.ReadAllText(file, System.Text.Encoding.UTF8)
            ' The full source path, not just the file name, goes to passwordEncrypt as its first
            ' argument.
            Dim encrypted As String = EncryptionDecrytion.passwordEncrypt(file, content, key)
            Dim outPath As String = System.IO.Path.Combine(resolvedOutputFolder, System.IO.Path.GetFileName(file))
            ' DecryptFiles reads these files back with the same ASCII encoding, so the two
            ' routines must keep their encodings in step.
            System.IO.File.WriteAllText(outPath, encrypted, System.Text.Encoding.ASCII)
            processed += 1
        Next

        Return processed
    End Function

    ''' <summary>
    ''' Decrypts all top-level files in the input folder using EncryptionDecrytion.passwordDecrypt
    ''' and writes the results into the output folder (same file names).
    ''' </summary>
    ''' <param name="inputFolder">Folder containing encrypted files to decrypt</param>
    ''' <param name="outputFolder">Folder to write decrypted files into (will be created if missing)</param>
    ''' <param name="key">Key to use for decryption</param>
    ''' <returns>Number of files processed.</returns>
    Public Shared Function DecryptFiles(ByVal inputFolder As String,
                                        ByVal outputFolder As String,
                                        Optional ByVal key As String = "key") As Integer
        ' Mirrors EncryptFiles with the same folder checks and unsorted order. Each file is read
        ' as ASCII, passed with its full path to passwordDecrypt, and written under its own name.
        If String.IsNullOrEmpty(inputFolder) Then
            Throw New ArgumentException("Input folder must be specified.", "inputFolder")
        End If

        If String.IsNullOrEmpty(outputFolder) Then
            Throw New ArgumentException("Output folder must be specified.", "outputFolder")
        End If

        If key Is Nothing Then
            Throw New ArgumentNullException("key")
        End If

        Dim resolvedInputFolder As String = System.IO.Path.GetFullPath(inputFolder)
        Dim resolvedOutputFolder As String = System.IO.Path.GetFullPath(outputFolder)

        If Not System.IO.Directory.Exists(resolvedInputFolder) Then
            Throw New System.IO.DirectoryNotFoundException("Input folder does not exist: " & resolvedInputFolder)
        End If

        Dim normIn As String = resolvedInputFolder.TrimEnd(System.IO.Path.DirectorySeparatorChar, System.IO.Path.AltDirectorySeparatorChar)
        Dim normOut As String = resolvedOutputFolder.TrimEnd(System.IO.Path.DirectorySeparatorChar, System.IO.Path.AltDirectorySeparatorChar)
        If System.String.Equals(normIn, normOut, System.StringComparison.OrdinalIgnoreCase) Then
            Throw New System.ArgumentException("Input and output folders must be different.", "outputFolder")
        End If

        If Not System.IO.Directory.Exists(resolvedOutputFolder) Then
            System.IO.Directory.CreateDirectory(resolvedOutputFolder)
        End If

        Dim files() As String = System.IO.Directory.GetFiles(resolvedInputFolder, "*", System.IO.SearchOption.TopDirectoryOnly)
        Dim processed As Integer = 0

        For Each file As String In files
            Dim content As String = System.IO.File.ReadAllText(file, System.Text.Encoding.ASCII)
            Dim decrypted As String = EncryptionDecrytion.passwordDecrypt(file, content, key)
            Dim outPath As String = System.IO.Path.Combine(resolvedOutputFolder, System.IO.Path.GetFileName(file))
            ' The decrypted text is written as UTF-8 without a BOM, the same encoding the
            ' normalization routines produce.
            System.IO.File.WriteAllText(outPath, decrypted, New UTF8Encoding(False))
            processed += 1
        Next

        Return processed
    End Function
End Class
