' Holds the per-instance state of a Windows Forms typing screen. This includes lookup tables that
' pair Hindi glyph strings with the English keystroke sequences that produce them, tables that tie
' each key to a finger and a button name, and indexes and counters for spaces, lines, seconds and
' wrong keys. The tables are parallel arrays, so a string found at index i in one array is
' translated by reading index i of its partner. All fields are initialized before the constructor
' body runs. Dispose releases the component container before handing off to the base form.
Partial Public Class RemingtonKeyboardLayout
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private appName As String = My.Resources.application_name

    Dim oldBtn As New Button
    Dim newBtn As New Button

    Dim correctCharacterTyped As Boolean = False

    ''' <summary>
    ''' The upper bound of 5000 gives 5001 slots, indices 0 to 5000. Writing to a higher index
    ''' throws IndexOutOfRangeException, so a paragraph with more spaces than that cannot be
    ''' recorded.
    ''' </summary>
    Dim paraContentSpaceIndexArray(5000) As Integer

    ''' <summary>
    ''' These fields are typed Object, so they hold boxed integers and any arithmetic on them is
    ''' resolved late, at run time.
    ''' </summary>
    Dim firstSpaceIndex As Object = 0
    Dim secondSpaceIndex As Object = 0
    Dim tempSpaceIndex As Object = 0

    Dim totalSecond As Object = 0

    Dim mm As Object = 0
    Dim ss As Object = 0

    Dim scrollingStartLineNumber As Object = 0
    Dim currentLineNumber As Object = 0
    Dim oldLineNumber As Object = 0

    ''' <summary>
    ''' Parallel with englishCharacterArray; both have 48 entries and share "1" at index 0. Index 1
    ''' pairs "क" with the key "d", and entries from index 35 onward come from resource strings.
    ''' </summary>
    Dim hindiCharacterArray() As String = {"1", "क", "ख", "ग", "घ", "च", "छ", "ज", "झ", "ट", "ठ", "ड", "ढ", "ण", "त", "थ", "द", "ध", "न", "प", "फ", "ब", "भ", "म", "य", "र", "ल", "व", "श", "ष", "स", "ह", "क्ष", "त्र", "ज्ञ", My.Resources.q, My.Resources.w, My.Resources.wC, My.Resources.rightSquare, My.Resources.rightCurly, My.Resources.forwardSlash, My.Resources.verticalLine, My.Resources.a, My.Resources.s, My.Resources.sC, My.Resources.f, My.Resources.h, My.Resources.k}

    Dim englishCharacterArray() As String = {"1", "d", "[", "x", "?", "p", "N", "t", ">", "V", "B", "M", "<", ".", "r", "F", "n", "/", "u", "i", "Q", "c", "H", "e", ";", "j", "y", "o", "'", """", "l", "g", "{", "(", "K", "q", "w", "W", "]", "}", "\", "|", "a", "s", "S", "f", "h", "k"}

    Dim hindiCharacterArray1() As String = {"क", "ख", "ग", "घ", "च", "छ", "ज", "झ", "ट", "ठ", "ड", "ढ", "ण", "त", "थ", "द", "ध", "न", "प", "फ", "ब", "भ", "म", "य", "र", "ल", "व", "श", "ष", "स", "ह", "क्ष", "त्र", "ज्ञ"}

    ''' <summary>
    ''' Paired by index with hindiCharacterArray1, 34 entries each. Some glyphs here take two keys:
    ''' "ख" at index 1 maps to "[k", whereas englishCharacterArray maps the same glyph to "[" alone.
    ''' </summary>
    Dim englishCharacterArray1() As String = {"d", "[k", "x", "?k", "p", "N", "t", ">", "V", "B", "M", "<", ".k", "r", "Fk", "n", "/k", "u", "i", "Q", "c", "Hk", "e", ";", "j", "y", "o", "'k", """k", "l", "g", "{", "(", "K"}


    ''' <summary>
    ''' Pairs 21 resource glyphs with the 21 keystroke strings in the next array. The last two
    ''' entries correspond to the two-key sequences "kW" and "Wa".
    ''' </summary>
    Dim hindiMiscellaneousCharacterArray1() As String = {My.Resources.q, My.Resources.w, My.Resources.wC, My.Resources.rightSquare, My.Resources.a, My.Resources.s, My.Resources.sC, My.Resources.h, My.Resources.k, My.Resources.v, My.Resources.b, My.Resources.m, My.Resources.comma, My.Resources.hash, My.Resources.percentage, My.Resources.plus, My.Resources.equalsTo, My.Resources.rightParenthesis, My.Resources.exclamation, My.Resources.badaAaMeChand, My.Resources.chandBindu}

    Dim englishMiscellaneousCharacterArray1() As String = {"q", "w", "W", "]", "a", "s", "S", "h", "k", "v", "b", "m", ",", "#", "%", "+", "=", ")", "!", "kW", "Wa"}

    ''' <summary>
    ''' This group and the next pair resources with longer key runs: two keys each here, and three
    ''' keys each ("vks", "vkS") in group 3.
    ''' </summary>
    Dim hindiMiscellaneousCharacterArray2() As String = {My.Resources.ooMatra, My.Resources.auoMatra, My.Resources.badaAaa, My.Resources.aisaWalaA, My.Resources.badiE, My.Resources.badaOu}
    Dim englishMiscellaneousCharacterArray2() As String = {"ks", "kS", "vk", ",s", "bZ", "mQ"}

    Dim hindiMiscellaneousCharacterArray3() As String = {My.Resources.ooo, My.Resources.auo}
    Dim englishMiscellaneousCharacterArray3() As String = {"vks", "vkS"}

    ''' <summary>
    ''' Only the first character of the f resource is kept, so this single-entry table pairs that
    ''' one character with the key "f".
    ''' </summary>
    Dim hindiMiscellaneousCharacterArray4() As String = {My.Resources.f.Substring(0, 1)}
    Dim englishMiscellaneousCharacterArray4() As String = {"f"}

    ''' <summary>
    ''' Several entries are built by concatenating resources, so one Hindi string corresponds to a
    ''' multi-key sequence such as "(+" or "K+".
    ''' </summary>
    Dim hindiMiscellaneousCharacterArray5() As String = {My.Resources.leftCurly, My.Resources.leftParenthesis + My.Resources.plus, My.Resources.kC + My.Resources.plus, My.Resources.star, My.Resources.rightCurly, My.Resources.jC}
    Dim englishMiscellaneousCharacterArray5() As String = {"{", "(+", "K+", "*", "}", "J"}

    Dim hindiMiscellaneousCharacterArray6() As String = {My.Resources.n + My.Resources.plus + My.Resources.semicolon}
    Dim englishMiscellaneousCharacterArray6() As String = {"~"}

    Dim hindiMiscellaneousCharacterArray7() As String = {My.Resources.leftParenthesis, My.Resources.kC, My.Resources.r + My.Resources.z}
    Dim englishMiscellaneousCharacterArray7() As String = {"(", "K", "("}

    Dim hindiMiscellaneousCharacterArray8() As String = {My.Resources.ksha}
    Dim englishMiscellaneousCharacterArray8() As String = {"{k"}

    Dim hindiMiscellaneousCharacterArray9() As String = {My.Resources.z, My.Resources.zC}
    Dim englishMiscellaneousCharacterArray9() As String = {"z", "Z"}

    Dim hindiMiscellaneousCharacterArray10() As String = {My.Resources.zC}
    Dim englishMiscellaneousCharacterArray10() As String = {"Z"}

    Dim hindiMiscellaneousCharacterArray11() As String = {My.Resources.daKeNeecheBindiEkWordMe, My.Resources.dhaKeNeecheBindiEkWordMe}
    Dim englishMiscellaneousCharacterArray11() As String = {"M`", "<`"}

    ''' <summary>
    ''' Half-form consonants, 33 entries, paired by index with the next array. For example "क्"
    ''' pairs with "D" and "छ्" with the two-key "N+".
    ''' </summary>
    Dim hindiAadhaWordCharacterArray() As String = {"क्", "ख्", "ग्", "घ्", "च्", "छ्", "ज्", "झ्", "ट्", "ठ्", "ड्", "ढ्", "ण्", "त्", "थ्", "द्", "ध्", "न्", "प्", "फ्", "ब्", "भ्", "म्", "य्", "ल्", "व्", "श्", "ष्", "स्", "ह्", "क्ष्", "त्र्", "ज्ञ्"}

    Dim englishAadhaWordCharacterArray() As String = {"D", "[", "x", "?", "P", "N+", "T", ">+", "V+", "B+", "M+", "<+", ".", "R", "F", "n+", "/", "U", "I", "Q+", "C", "H", "E", ";+", "Y", "O", "'", """", "L", "g+", "{", "(+", "K+"}

    Dim hindiSpecialCase() As String = {My.Resources.forwardSlash, My.Resources.verticalLine}
    Dim englishSpecialCase() As String = {"\", "|"}

    Dim charCanBeUpperCaseArray() As String = {"e", "r", "t", "y", "u", "i", "o", "p", "d", "l", "x", "c"}

    Dim aadhaSabdWaleWord() As String = {"ख", "घ", "ण", "थ", "ध", "भ", "श", "ष", "क्ष"}

    Dim allCharsInOneWord As String = ""
    Dim remingtonToKrutidev As String = ""
    Dim actualHighlightedWord As String = ""
    Dim englishConvertedHighlightedWord As String = ""
    Dim allTypedEnglishCharacters As String = ""

    Dim backspaceFlagUsedToHighlightCorrectWord As Boolean = False

    Dim totalWrongKeyPressed As Object = 0

    Dim userTypedLessonCount As Integer = 0

    Dim lastLessonSelectedIndex As Object = 0

    Dim userSelectedUnlockedParagraphIndex As Object = False

    ''' <summary>
    ''' Each finger is described by three aligned pieces: the unshifted keys, the shifted keys at
    ''' the same positions, and the button names in the same order. For example, "q" is index 2 of
    ''' leftHandLittleFinger, "Q" is index 2 of its caps string, and "q" is index 2 of its button
    ''' list.
    ''' </summary>
    Dim leftHandLittleFinger As String = "`1qaz2ws"
    Dim leftHandLittleFingerCaps As String = "~!QAZ@WS"
    Dim leftHandLittleFingerBtn() As String = {"tilde", "one", "q", "a", "z", "two", "w", "s"}
    Dim leftHandRingFinger As String = "3edx"
    Dim leftHandRingFingerCaps As String = "#EDX"
    Dim leftHandRingFingerBtn() As String = {"three", "e", "d", "x"}
    Dim leftHandMiddleFinger As String = "4rfc"
    Dim leftHandMiddleFingerCaps As String = "$RFC"
    Dim leftHandMiddleFingerBtn() As String = {"four", "r", "f", "c"}
    Dim leftHandIndexFinger As String = "5tgv6yhb"
    Dim leftHandIndexFingerCaps As String = "%TGV^YHB"
    Dim leftHandIndexFingerBtn() As String = {"five", "t", "g", "v", "six", "y", "h", "b"}

    Dim rightHandLittleFinger As String = "-['/=]\"
    ''' <summary>
    ''' The doubled quote is VB escaping for one quote character, so this string has 7 characters,
    ''' matching the 7 unshifted keys and 7 button names.
    ''' </summary>
    Dim rightHandLittleFingerCaps As String = "_{""?+}|"
    Dim rightHandLittleFingerBtn() As String = {"hyphen", "leftCurly", "doubleQuote", "questionMark", "plus", "rightCurly", "verticalLine"}
    Dim rightHandRingFinger As String = "0p;."
    Dim rightHandRingFingerCaps As String = ")P:>"
    Dim rightHandRingFingerBtn() As String = {"zero", "p", "semicolon", "rightAngular"}
    Dim rightHandMiddleFinger As String = "9ol,"
    Dim rightHandMiddleFingerCaps As String = "(OL<"
    Dim rightHandMiddleFingerBtn() As String = {"nine", "o", "l", "leftAngular"}
    Dim rightHandIndexFinger As String = "8ikm7ujn"
    Dim rightHandIndexFingerCaps As String = "*IKM&UJN"
    Dim rightHandIndexFingerBtn() As String = {"eight", "i", "k", "m", "seven", "u", "j", "n"}

    ''' <summary>
    ''' Field initializers run before InitializeComponent, so the tables and resource lookups
    ''' already exist when the controls are built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the component container
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
