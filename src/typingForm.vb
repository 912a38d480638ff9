' Runs a timed typing test: the reference paragraph sits read-only in whatToType and the user
' types into whereToType. Load precomputes spaceIndex, the start of the countdown, the keyboard
' layout object and the font. Each TextChanged splits the typed text on spaces, moves the
' highlight to the matching paragraph word, and when a space ends a word, colors it through
' checkWord. checkWord records the verdict in booleanArray, reading typedWords that TextChanged
' set just before. Timer1 counts down min/sec and counts up totalSecond; at zero or on Submit the
' response and elapsed time go to My.Settings and a result form is chosen from the exam setting.
Option Explicit On
Imports System.Drawing.Text

Partial Public Class typingForm

    ''' <summary>
    ''' Declared with no type, so it is an Object and every member call on it is resolved at run
    ''' time; Load assigns it before any handler that calls it can run.
    ''' </summary>
    Dim keyboardLayout
    Dim appName As String = My.Resources.application_name

    'Contains the paragraph
    Dim paragraph As String = My.Settings.paragraphContent
    'Contains the time left
    Public sec As Integer = 0
    ''' <summary>
    ''' min and sec hold the time remaining, not time used; elapsed time is kept separately in
    ''' totalSecond.
    ''' </summary>
    Public min As Integer = 0
    Public hour As Integer = 0
    ''' <summary>
    ''' Counts Timer1 ticks from the first keystroke, pauses excluded, and is the only source for
    ''' the elapsed time saved to My.Settings.
    ''' </summary>
    Dim totalSecond As Integer = 0
    Dim firstSpaceIndex As Integer
    Dim secondSpaceIndex As Integer
    Dim thirdSpaceIndex As Integer

    'Contains the words that is written in richtextbox named as whatToType
    Dim whatToTypeArray() As String
    'Contains the word written by user in richtextbox named as whereToType
    Dim whereToTypeArray() As String

    ''' <summary>
    ''' One slot per space-separated word. Slot 0 holds 0 and slot j holds the index of the j-th
    ''' space; for "ab cd ef" it becomes {0, 2, 5}. Field initializers run in declaration order, so
    ''' paragraph is already loaded here.
    ''' </summary>
    Dim spaceIndex((paragraph.Split(New Char() {CChar(" ")})).Length - 1) As Integer

    'Contains the number of word typed by user
    Dim typedWords As Integer

    ''' <summary>
    ''' One flag per paragraph word, True when that word was judged correct. A word retyped after
    ''' backspacing over its space overwrites its flag.
    ''' </summary>
    Dim booleanArray((paragraph.Split(New Char() {CChar(" ")})).Length - 1) As Boolean
    ''' <summary>
    ''' Set from the typed text length, so deleting characters lowers it rather than counting key
    ''' presses.
    ''' </summary>
    Public totalKeystrokeCount As Integer = 0
    Public backspaceCount As Integer = 0
    Public errorWordCount As Integer = 0
    Public correctWordCount As Integer = 0
    Public totalTypedWord As Integer = 0
    Public pendingWord As Integer = 0
    Public totalWord As Integer = 0
    Dim currentLine As Integer = 0
    Public user_name As String
    Public duration As String
    ''' <summary>
    ''' First two characters of the duration setting; Load subtracts 1 from it late-bound. A value
    ''' starting with "10" gives min 9 and sec 59.
    ''' </summary>
    Dim time As Object = My.Settings.duration.Substring(0, 2)
    Dim totalNoOfLinesRTBcanHave As Integer
    Dim totalNoOfLinesPresentInRTB As Integer
    ''' <summary>
    ''' Despite its name this holds a character index, the start of the word being typed;
    ''' setCorrectIncorrectLabel turns it into a line number.
    ''' </summary>
    Dim cursorOnLineNo As Integer = 0

    Private Sub typingForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.typingpractice.example"
        'Initializing time
        min = CInt(time - 1)
        sec = 59

        'Displaying timeleft
        timerText.Text = formatTime(min) & " :  " & formatTime(sec)


        'Displaying username
        userNameText.Text = My.Settings.userName
        rollNoText.Text = My.Settings.rollNo

        ' Stops mouse selection from snapping to whole words in the typing box.
        Me.whereToType.AutoWordSelection = False

        ' Any osName value other than this exact string gets the second layout class.
        If My.Settings.osName = "Windows 7" Then
            keyboardLayout = New RemingtonKeyboard()
        Else
            keyboardLayout = New RemingtonKeyboardWindows10()
        End If

        'setting paragraph
        Me.whatToType.Text = paragraph

        'Store each word from whatToType richtextbox(if it is string separated with space)
        whatToTypeArray = paragraph.Split(New Char() {CChar(" ")})

        'Initilizing an array containing indices of space for writing it later in whatToType richtextbox
        Dim j As Integer = 0

        ' Slot 0 stands for the start of the first word, which has no space before it. The loop
        ' then stores each space position in order, and j cannot pass the array's upper bound,
        ' because the array has one slot more than the paragraph has spaces.
        spaceIndex(0) = 0
        Dim i As Integer = paragraph.IndexOf(" ")
        While i <> -1
            j += 1
            spaceIndex(j) = i

            i = paragraph.IndexOf(" ", i + 1)
        End While

        firstSpaceIndex = 0
        secondSpaceIndex = Me.whatToType.Text.IndexOf(" ")
        thirdSpaceIndex = Me.whatToType.Text.IndexOf(" ", secondSpaceIndex + 1)

        ' Highlights the first word before anything is typed; TextChanged takes over highlighting
        ' from the first keystroke.
        Me.whatToType.Select(0, Me.whatToType.Text.IndexOf(" "))
        If My.Settings.highlighter Then
            Me.whatToType.SelectionBackColor = Color.Yellow
        Else
            Me.whatToType.SelectionBackColor = Color.White
        End If

        cursorOnLineNo = 0

        totalWord = whatToTypeArray.Length
        Me.tw.Text = "Total Words : " & totalWord
        Me.pw.Text = "Pending Words : " & totalWord
        'Initilization of currentLineNo described below;
        currentLine = Me.whatToType.GetLineFromCharIndex(cursorOnLineNo)

        user_name = typingOption.user_name
        duration = typingOption.duration

        whatToType.ReadOnly = True

        ' The font name is written back into My.Settings from the paragraph type. A live test then
        ' overrides it by language, so the second block wins when both apply.
        If My.Settings.ParaType = "English" Or My.Settings.ParaType = "English Court Matter" Then
            My.Settings.fontName = "Calibri"
        ElseIf My.Settings.ParaType = "Hindi Krutidev" Then
            My.Settings.fontName = "Kruti Dev 010"
        Else
            My.Settings.fontName = "Mangal"
        End If

        If My.Settings.chooseYourExam = "Live Test" Then
            If My.Settings.liveTestLanguage = "Hindi" Then
                My.Settings.fontName = "Mangal"
            Else
                My.Settings.fontName = "Calibri"
            End If

        End If

        Dim fonts As InstalledFontCollection = New InstalledFontCollection()
        Dim defaultFontName As String = My.Settings.fontName
        Dim ind As Integer = 0
        Dim defaultFontInstalled As Boolean = False

        ' Setting SelectedIndex raises fontCB_SelectedIndexChanged, which applies the font and
        ' fills the line counts used for auto-scroll.
        For Each fn As FontFamily In fonts.Families
            fontCB.Items.Add(fn.Name)
            If fn.Name = defaultFontName Then
                fontCB.SelectedIndex = ind
                defaultFontInstalled = True
            End If
            ind += 1
        Next

        ' When the wanted font is missing, the user may open a matching font file from the current
        ' directory through the shell. If that file is absent, nothing happens and the form keeps
        ' whatever font the combo box has.
        If Not defaultFontInstalled Then
            Dim installResult As DialogResult = MessageBox.Show(My.Settings.fontName & " Font is not installed in your system. Click Yes to install it.", My.Settings.fontName & " Install", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If installResult = Windows.Forms.DialogResult.Yes Then
                If My.Settings.fontName = "Calibri" Then
                    If My.Computer.FileSystem.FileExists("calibri.ttf") Then
                        Process.Start("calibri.ttf")
                    End If
                ElseIf My.Settings.fontName = "Kruti Dev 010" Then
                    If My.Computer.FileSystem.FileExists("KrutiDev.ttf") Then
                        Process.Start("KrutiDev.ttf")
                    End If
                ElseIf My.Settings.fontName = "Mangal" Then
                    If My.Computer.FileSystem.FileExists("Mangal Regular.ttf") Then
                        Process.Start("Mangal Regular.ttf")
                    End If
                End If
            End If
        End If

        Dim flagIsAbleToChangeEnglishToHindi As Boolean = False

        ' Setting Checked raises remingtonCheckbox_CheckedChanged only when the value actually
        ' changes; that handler calls keyboardLayout, which is why the layout is assigned first.
        If My.Settings.ParaType = "Hindi" Or My.Settings.ParaType = "Hindi Court Matter" Then
            remingtonCheckbox.Visible = True
            remingtonCheckbox.Checked = True
        Else
            remingtonCheckbox.Visible = False
            remingtonCheckbox.Checked = False
        End If

        If My.Settings.chooseYourExam = "Live Test" Then
            If My.Settings.liveTestLanguage = "Hindi" Then
                remingtonCheckbox.Visible = True
                remingtonCheckbox.Checked = True
            Else
                remingtonCheckbox.Visible = False
                remingtonCheckbox.Checked = False
            End If
            ' In a live test, clipboard shortcuts in the typing box are turned off and the user
            ' cannot leave for another paragraph.
            whereToType.ShortcutsEnabled = False
            changeParagraph.Enabled = False
        End If

        Try
            ' Every installed input language whose two-letter code contains "en" is made current
            ' in turn, so the last match wins. Any exception is swallowed so Load still completes.
            For Each lang As InputLanguage In InputLanguage.InstalledInputLanguages
                If lang.Culture.TwoLetterISOLanguageName.Contains("en") Then
                    InputLanguage.CurrentInputLanguage = lang
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    'Important event
    'In this event all major task is done
    Private Sub whereToType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles whereToType.TextChanged
        ' The first change starts the countdown. It also restarts the timer after a declined
        ' submit, because submit_Click leaves it off and sets the button text to "Resume".
        If Not Timer1.Enabled Then
            Timer1.Enabled = True
            submit.Text = "Submit"
        End If

        ' The number of pieces is one more than the number of spaces typed, so the word being
        ' typed has index typedWords - 1.
        whereToTypeArray = whereToType.Text.Split(New Char() {CChar(" ")})
        typedWords = whereToTypeArray.Length
        totalTypedWord = typedWords

        totalKeystrokeCount = Me.whereToType.Text.Length
        Me.tkc.Text = "Keystroke Count : " & totalKeystrokeCount

        'Supressing that huge disaster that if user press space in begining
        If typedWords = 1 Then
            Me.cw.Text = "Correct Words : " & 0
            Me.ewc.Text = "Error Words : " & 0
            Me.ttw.Text = "Total Typed Words : " & 0
            Me.pw.Text = "Pending Words : " & totalWord

        End If

        ' Highlighting is only moved while the current word index still falls inside the
        ' paragraph.
        If typedWords <= whatToTypeArray.Length Then
            'If no spcace is written by user
            If typedWords = 1 Then
                'If given by user no space is written then the SpaceIndex containing first space of string (whatToType) is selected as solution
                Me.whatToType.Select(spaceIndex(typedWords - 1), spaceIndex(typedWords) - spaceIndex(typedWords - 1))
                If My.Settings.highlighter Then
                    Me.whatToType.SelectionBackColor = Color.Yellow
                Else
                    Me.whatToType.SelectionBackColor = Color.White
                End If
                cursorOnLineNo = spaceIndex(typedWords - 1)
                'If given by user, one space is written the SpaceIndex containing second space of string (whatToType) is selected as solution.
            ElseIf typedWords = whatToTypeArray.Length Then
                ' Last word: from just past the final space to the end. For "ab cd ef" with
                ' typedWords 3, this is (6, 8 - 1 - 5) = (6, 2), "ef".
                Me.whatToType.Select(spaceIndex(typedWords - 1) + 1, (whatToType.Text.Length) - 1 - spaceIndex(typedWords - 1))
                If My.Settings.highlighter Then
                    Me.whatToType.SelectionBackColor = Color.Yellow
                Else
                    Me.whatToType.SelectionBackColor = Color.White
                End If
                cursorOnLineNo = spaceIndex(typedWords - 1) + 1
            Else
                ' Middle word, spaces excluded. With typedWords 2 it is (2 + 1, 5 - 2 - 1) = (3,
                ' 2), "cd".
                Me.whatToType.Select(spaceIndex(typedWords - 1) + 1, spaceIndex(typedWords) - spaceIndex(typedWords - 1) - 1)
                If My.Settings.highlighter Then
                    Me.whatToType.SelectionBackColor = Color.Yellow
                Else
                    Me.whatToType.SelectionBackColor = Color.White
                End If
                cursorOnLineNo = spaceIndex(typedWords - 1) + 1
            End If

            'Supressing that huge disaster that if user press space in begining
            If typedWords = 2 Then
                Me.whatToType.Select(spaceIndex(typedWords - 2), spaceIndex(typedWords - 1) - spaceIndex(typedWords - 2))
                Me.whatToType.SelectionBackColor = Color.White

            ElseIf typedWords > 1 Then
                Me.whatToType.Select(spaceIndex(typedWords - 2) + 1, spaceIndex(typedWords - 1) - spaceIndex(typedWords - 2) - 1)
                Me.whatToType.SelectionBackColor = Color.White
            End If


            'The word after the word being currently typed by the user is reset to white (if any)
            If typedWords < whatToTypeArray.Length - 1 Then
                Me.whatToType.Select(spaceIndex(typedWords) + 1, spaceIndex(typedWords + 1) - spaceIndex(typedWords) - 1)
                Me.whatToType.SelectionBackColor = Color.White
            ElseIf typedWords = whatToTypeArray.Length - 1 Then
                Me.whatToType.Select(spaceIndex(typedWords) + 1, whatToType.Text.Length - spaceIndex(typedWords) - 1)
                Me.whatToType.SelectionBackColor = Color.White

            End If
        End If

        'If user press space after writing a word
        If whereToType.Text.EndsWith(" ") Then
            ' Selects the finished word so that the SelectionColor below recolors it. For a middle
            ' word the selection starts at the space before it. When typedWords is length + 1, the
            ' finished word is the last one, so the selection runs to the end of the text.
            If typedWords < whatToTypeArray.Length Then
                Me.whatToType.Select(spaceIndex(typedWords - 2), spaceIndex(typedWords - 1) - spaceIndex(typedWords - 2))
            ElseIf typedWords = whatToTypeArray.Length Then
                Me.whatToType.Select(spaceIndex(typedWords - 2) + 1, spaceIndex(typedWords - 1) - spaceIndex(typedWords - 2) - 1)
            ElseIf typedWords = whatToTypeArray.Length + 1 Then
                Me.whatToType.Select(spaceIndex(typedWords - 2) + 1, (whatToType.Text.Length) - 1 - spaceIndex(typedWords - 2))
            End If


            'wordchecking whereToType words is equal to whatToType words
            If (typedWords - 2 <= whatToTypeArray.Length - 1 And typedWords - 2 <= whereToTypeArray.Length - 1) Then
                ' Besides returning the color, checkWord writes booleanArray and refreshes the
                ' correct and error labels.
                Me.whatToType.SelectionColor = checkWord(whatToTypeArray(typedWords - 2), whereToTypeArray(typedWords - 2))
            End If

            ' The trailing space leaves an empty last piece, so typed words are pieces minus one:
            ' "ab cd " gives 3 pieces, 2 typed, and total - 2 pending. Past length + 1 the labels
            ' stop changing.
            If typedWords > 1 And typedWords <= whatToTypeArray.Length + 1 Then
                Me.ttw.Text = "Total Typed Words : " & (totalTypedWord - 1)
                Me.pw.Text = "Pending Words : " & (totalWord - (totalTypedWord - 1))
            ElseIf typedWords = 1 Then
                Me.ttw.Text = "Total Typed Words : " & 0
                Me.pw.Text = "Pending Words : " & totalWord
            End If
        End If
    End Sub

    'Contains coundown timer
    'The time decreases by this event and when time is over the result form is opened
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Incremented before the end check, so the tick that ends the test is counted as elapsed.
        totalSecond += 1
        If min = 0 And sec = 0 Then
            Timer1.Enabled = False
            MessageBox.Show("!! Time Over !!")
            My.Settings.userResponse = whereToType.Text

            My.Settings.backspaceCount = backspaceCount
            ' Elapsed time is split from totalSecond. For 125 seconds this gives min 2 and sec 5;
            ' min holds every elapsed minute (65 for 3900 seconds), so hour is 0 and not counted twice.
            My.Settings.min = CInt(Int(totalSecond / 60))
            My.Settings.sec = totalSecond Mod 60
            My.Settings.hour = 0
            ' The exam setting picks the result form. Any unmatched value, including an unmatched
            ' live-test exam name, falls back to typingResponse.
            If My.Settings.chooseYourExam = "MP High Court" Then

                UtilityMethods.openForm(My.Forms.mpHighcourtResult)
                Me.Close()
            ElseIf My.Settings.chooseYourExam = "MP CPCT" Then
                UtilityMethods.openForm(My.Forms.typingResponse)


                Me.Close()
            ElseIf My.Settings.chooseYourExam = "Live Test" Then
                If My.Settings.liveTestExamName = "MP Highcourt" Then
                    UtilityMethods.openForm(My.Forms.mpHighcourtResult)
                    Me.Close()
                ElseIf My.Settings.liveTestExamName = "MP CPCT" Then
                    UtilityMethods.openForm(My.Forms.typingResponse)
                    Me.Close()
                Else
                    UtilityMethods.openForm(My.Forms.typingResponse)
                    Me.Close()
                End If
            Else
                UtilityMethods.openForm(My.Forms.typingResponse)
                Me.Close()
            End If
            ' Leaves before the countdown step, so the closing form does not show a negative time.
            Exit Sub
        End If
        ' Borrows a minute when seconds reach zero: 5:00 becomes min 4, sec 60, then 59 after the
        ' decrement below.
        If (sec = 0) Then
            min -= 1
            sec = 60
        End If
        sec -= 1
        timerText.Text = formatTime(min) & " : " & formatTime(sec)
    End Sub

    'Pads a single digit value with a leading zero
    Private Function formatTime(ByVal n As Integer) As String

        If n > 9 Then
            Return n.ToString
        Else
            Return "0" + n.ToString
        End If
    End Function

    'Contains logic for indicating word typed by user(It is called whenever a word is typed by user)
    Private Function checkWord(ByVal given As String, ByVal typed As String) As Color

        If given = typed Then
            booleanArray(typedWords - 2) = True
            setCorrectIncorrectLabel()
            ' Without the highlighter, correct and wrong words both turn black, so the verdict
            ' only shows in the counters.
            If My.Settings.highlighter Then
                Return Color.Green
            Else
                Return Color.Black
            End If
        Else
            If given.Contains(My.Resources.daKeNeecheBindi) Or given.Contains(My.Resources.dhaKeNeecheBindi) Then
                Dim value As Object = keyboardLayout.adjust_Da_Ke_Neeche_Ki_Bindi_Dha_Ke_Neeche_Ki_Bindi(given)
                If value = typed Then
                    booleanArray(typedWords - 2) = True
                    setCorrectIncorrectLabel()
                    If My.Settings.highlighter Then
                        Return Color.Green
                    Else
                        Return Color.Black
                    End If
                Else
                    booleanArray(typedWords - 2) = False
                    setCorrectIncorrectLabel()
                    If My.Settings.highlighter Then
                        Return Color.Red
                    Else
                        Return Color.Black
                    End If
                End If
            Else
                If keyboardLayout.checkWordCharacters(given, typed) Then
                    booleanArray(typedWords - 2) = True
                    setCorrectIncorrectLabel()
                    If My.Settings.highlighter Then
                        Return Color.Green
                    Else
                        Return Color.Black
                    End If
                Else
                    booleanArray(typedWords - 2) = False
                    setCorrectIncorrectLabel()
                    If My.Settings.highlighter Then
                        Return Color.Red
                    Else
                        Return Color.Black
                    End If
                End If

            End If
        End If
    End Function

    ''' <summary>
    ''' Recounts from scratch over flags 0 to the finished word, so flags left past that point by
    ''' backspacing are not counted. Errors are the finished words minus the correct ones: "ab cx "
    ''' gives totalTypedWord 3 and 1 correct, so 3 - 1 - 1 = 1.
    ''' </summary>
    Private Sub setCorrectIncorrectLabel()
        correctWordCount = 0
        Dim currentWordIndex As Integer = typedWords - 2

        For i As Integer = 0 To currentWordIndex
            If booleanArray(i) Then
                correctWordCount += 1
            End If
        Next
        Me.cw.Text = "Correct Words : " & correctWordCount
        errorWordCount = totalTypedWord - correctWordCount - 1
        Me.ewc.Text = "Error Words : " & errorWordCount

        ' Scrolls only when the current word's line differs from the line stored last time and
        ' currentLine stays within the computed range. ScrollToCaret goes to the caret, which the
        ' preceding Select left at the finished word. Both line counts are 0 until a font or size
        ' handler runs.
        If currentLine > 0 And currentLine <= (totalNoOfLinesPresentInRTB - totalNoOfLinesRTBcanHave + 1) + 2 And currentLine <> Me.whatToType.GetLineFromCharIndex(cursorOnLineNo) Then
            If My.Settings.autoScroll Then
                Me.whatToType.ScrollToCaret()
            End If
        End If
        ' Stored after the check so the next finished word is compared against this word's line.
        currentLine = Me.whatToType.GetLineFromCharIndex(cursorOnLineNo)
    End Sub

    'Increase paragraph font size by one point(what to type paragraph)
    Private Sub whatttAplus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles whatttAplus.Click
        'Changing fontsize of what to type rich textbox
        whatToType.Font = New Font(whatToType.Font.FontFamily, whatToType.Font.Size + 1, whatToType.Font.Style)

        'Changing fontsize of whatToType and whereToType rich textbox
        whereToType.Font = New Font(whereToType.Font.FontFamily, whereToType.Font.Size + 1, whereToType.Font.Style)

        ' This height-based estimate is overwritten below by the visible line span measured from
        ' pixel positions.
        totalNoOfLinesRTBcanHave = CInt(whatToType.Height / whatToType.Font.GetHeight())
        ' Selecting the last character gives the zero-based index of the last line; it also moves
        ' the paragraph's selection, which the next TextChanged resets.
        whatToType.Select(whatToType.Text.Length - 1, 1)
        totalNoOfLinesPresentInRTB = whatToType.GetLineFromCharIndex(whatToType.SelectionStart)

        Dim firstCharIndex As Integer = whatToType.GetCharIndexFromPosition(New Point(1, 1))
        Dim lastCharIndex As Integer = whatToType.GetCharIndexFromPosition(New Point(1, whatToType.Height - 1))
        Dim firstLineNo As Integer = whatToType.GetLineFromCharIndex(firstCharIndex)
        Dim lastLineNo As Integer = whatToType.GetLineFromCharIndex(lastCharIndex)
        ' Lines from the top pixel row to the bottom one, minus one: a top line of 4 and a bottom
        ' line of 12 give 8.
        Dim max As Integer = lastLineNo - firstLineNo
        totalNoOfLinesRTBcanHave = max
    End Sub

    'Decrease paragraph font size by one point(what to type paragraph)
    Private Sub whatttAminus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles whatttAminus.Click
        'Setting minimum size to 3
        If whatToType.Font.Size - 2 < 3 Then
            MessageBox.Show("Least Font Size limit is reached.")
        Else
            'Changing fontsize of what to type rich textbox
            whatToType.Font = New Font(whatToType.Font.FontFamily, whatToType.Font.Size - 1, whatToType.Font.Style)
            'Changing fontsize of what to type and where to type rich textbox
            whereToType.Font = New Font(whereToType.Font.FontFamily, whereToType.Font.Size - 1, whereToType.Font.Style)

            ' Same recount as whatttAplus_Click, kept so auto-scroll matches the new font.
            totalNoOfLinesRTBcanHave = CInt(whatToType.Height / whatToType.Font.GetHeight())
            whatToType.Select(whatToType.Text.Length - 1, 1)
            totalNoOfLinesPresentInRTB = whatToType.GetLineFromCharIndex(whatToType.SelectionStart)

            Dim firstCharIndex As Integer = whatToType.GetCharIndexFromPosition(New Point(1, 1))
            Dim lastCharIndex As Integer = whatToType.GetCharIndexFromPosition(New Point(1, whatToType.Height - 1))
            Dim firstLineNo As Integer = whatToType.GetLineFromCharIndex(firstCharIndex)
            Dim lastLineNo As Integer = whatToType.GetLineFromCharIndex(lastCharIndex)
            Dim max As Integer = lastLineNo - firstLineNo
            totalNoOfLinesRTBcanHave = max
        End If
    End Sub

    'Increase textbox(where to type) font size by one point
    Private Sub wherettAplus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wherettAplus.Click
        ' Changes only the typing box, so line counts for the paragraph are left unchanged.
        whereToType.Font = New Font(whereToType.Font.FontFamily, whereToType.Font.Size + 1, whereToType.Font.Style)
    End Sub


    'Decrease textbox(where to type) font size by one point
    Private Sub wherettAminus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wherettAminus.Click
        ' Same limit as the paragraph box: the size cannot be reduced once it is below 5.
        If whereToType.Font.Size - 2 < 3 Then
            MessageBox.Show("Least Font Size limit is reached.")
        Else
            whereToType.Font = New Font(whereToType.Font.FontFamily, whereToType.Font.Size - 1, whereToType.Font.Style)
        End If
    End Sub

    'If user press the submit button before completing time, the result form will open
    Private Sub submit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles submit.Click
        ' Stopped before the dialog so time does not run while the user decides.
        Timer1.Enabled = False
        Dim result As DialogResult = MessageBox.Show("Would You like to Submit the test. Click ""Yes"" for Submit ""No"" for Pause", "Sumbit/Pause", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            My.Settings.userResponse = whereToType.Text

            My.Settings.backspaceCount = backspaceCount
            My.Settings.min = CInt(Int(totalSecond / 60))
            My.Settings.sec = totalSecond Mod 60
            My.Settings.hour = 0
            ' Results are stored and routed as in Timer1_Tick. Here, a live test whose exam name
            ' matches neither branch opens no form, and the test stays open with the timer off.
            If My.Settings.chooseYourExam = "MP High Court" Then

                UtilityMethods.openForm(My.Forms.mpHighcourtResult)
                Me.Close()
            ElseIf My.Settings.chooseYourExam = "MP CPCT" Then
                UtilityMethods.openForm(My.Forms.typingResponse)
                Me.Close()
            ElseIf My.Settings.chooseYourExam = "Live Test" Then
                If My.Settings.liveTestExamName = "MP Highcourt" Then
                    UtilityMethods.openForm(My.Forms.mpHighcourtResult)
                    Me.Close()
                ElseIf My.Settings.liveTestExamName = "MP CPCT" Then
                    UtilityMethods.openForm(My.Forms.typingResponse)
                    Me.Close()
                End If
            Else
                UtilityMethods.openForm(My.Forms.typingResponse)
                Me.Close()
            End If
        Else
            ' The timer stays off until the next TextChanged restarts it.
            submit.Text = "Resume"
        End If
    End Sub


    'when this event occur you get form height and form width
    'change the height
    'with the help of height find out no. of line can textbox contain 
    Private Sub typingForm_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Uses only the rough height-over-font-height estimate, without the pixel-based refinement
        ' the font handlers use.
        If Not whatToType.Text = "" Then
            totalNoOfLinesRTBcanHave = CInt(whatToType.Height / whatToType.Font.GetHeight())
            whatToType.Select(whatToType.Text.Length - 1, 1)
            totalNoOfLinesPresentInRTB = whatToType.GetLineFromCharIndex(whatToType.SelectionStart)
        End If
    End Sub

    Private Sub fontCB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fontCB.SelectedIndexChanged
        Dim fontName As String = CStr(fontCB.SelectedItem)

        If My.Settings.ParaType = "English" Or My.Settings.ParaType = "English Court Matter" Then
            ' Both English types and the Krutidev type use englishFontSize; every other type uses
            ' hindiFontSize, matching how makeDefaultFont_Click saves them.
            whatToType.Font = New Font(fontName & "", My.Settings.englishFontSize, FontStyle.Regular)
            whereToType.Font = New Font(fontName & "", My.Settings.englishFontSize, FontStyle.Regular)
        ElseIf My.Settings.ParaType = "Hindi Krutidev" Then
            whatToType.Font = New Font(fontName & "", My.Settings.englishFontSize, FontStyle.Regular)
            whereToType.Font = New Font(fontName & "", My.Settings.englishFontSize, FontStyle.Regular)
        Else
            whatToType.Font = New Font(fontName & "", My.Settings.hindiFontSize, FontStyle.Regular)
            whereToType.Font = New Font(fontName & "", My.Settings.hindiFontSize, FontStyle.Regular)
        End If

        totalNoOfLinesRTBcanHave = CInt(Math.Floor(whatToType.Height / whatToType.Font.Height))
        whatToType.Select(whatToType.Text.Length - 1, 1)
        totalNoOfLinesPresentInRTB = whatToType.GetLineFromCharIndex(whatToType.SelectionStart)

        Dim firstCharIndex As Integer = whatToType.GetCharIndexFromPosition(New Point(1, 1))
        Dim lastCharIndex As Integer = whatToType.GetCharIndexFromPosition(New Point(1, whatToType.Height - 1))
        Dim firstLineNo As Integer = whatToType.GetLineFromCharIndex(firstCharIndex)
        Dim lastLineNo As Integer = whatToType.GetLineFromCharIndex(lastCharIndex)
        Dim max As Integer = lastLineNo - firstLineNo
        totalNoOfLinesRTBcanHave = max

    End Sub

    'Making current font setting to default
    Private Sub makeDefaultFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles makeDefaultFont.Click
        ' Writes the current font back to My.Settings. CInt rounds a fractional size to the
        ' nearest integer, so 12.5 is stored as 12.
        My.Settings.fontName = CStr(fontCB.SelectedItem)
        If My.Settings.ParaType = "English" Or My.Settings.ParaType = "English Court Matter" Then
            My.Settings.englishFontSize = CInt(whatToType.Font.Size)
        ElseIf My.Settings.ParaType = "Hindi Krutidev" Then
            My.Settings.englishFontSize = CInt(whatToType.Font.Size)
        Else
            My.Settings.hindiFontSize = CInt(whatToType.Font.Size)
        End If
        MessageBox.Show("Font Name = '" & fontCB.SelectedItem & "' and Font Size = '" & whatToType.Font.Size & "'" & " successfully set as your default font. You can change this font later as well.")
    End Sub

    'Contains the code for enter and tab suppression
    Private Sub whereToType_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles whereToType.KeyDown
        ' Enter and Tab are blocked so the typed text holds words separated only by spaces, which
        ' is all TextChanged splits on.
        If (e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab) Then
            e.SuppressKeyPress = True
        End If

        'If backspace is disabled and key press is backspace return
        If Not My.Settings.backspace Then
            If (e.KeyCode = Keys.Back) Then
                e.SuppressKeyPress = True
            End If
        End If

        ' In the special mode, a backspace is blocked when the last character is a space, so a
        ' word already judged cannot be reopened.
        If My.Settings.backspace And My.Settings.backspaceTypeSpecial Then
            'If backspace is enabled and key press is backspace and backspace is type specificand backspace special is enabled and text to be removed is (space)?
            If e.KeyCode = Keys.Back Then
                If whereToType.Text.EndsWith(" ") Then
                    'Then why allow that backspace
                    e.SuppressKeyPress = True
                End If
            End If
        End If

        ' A backspace blocked by the special mode is not counted. When
        ' backspaceTypeCurrentBackspaceNotCount is set, backspaces are only counted once at least
        ' one error word exists.
        If My.Settings.backspace Then
            If e.KeyCode = Keys.Back Then
                'backspace is enabled
                If My.Settings.backspaceTypeSpecial And whereToType.Text.EndsWith(" ") Then
                Else
                    If My.Settings.backspaceTypeCurrentBackspaceNotCount And errorWordCount = 0 Then
                    Else
                        backspaceCount += 1
                        bc.Text = "Backspace Count : " & backspaceCount
                    End If
                End If
            End If
        End If


    End Sub

    Private Sub whereToType_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles whereToType.KeyUp

    End Sub

    'Contains Code for Remington keyboard
    Private Sub whereToType_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles whereToType.KeyPress
        ' Remington mapping applies to Hindi paragraph types, or to any live test, but only while
        ' the checkbox is ticked.
        If (My.Settings.ParaType = "Hindi" Or My.Settings.ParaType = "Hindi Court Matter" Or My.Settings.chooseYourExam = "Live Test") And remingtonCheckbox.Checked Then
            keyboardLayout.convertIntoRemingtonKeyboard(e, whereToType)

            ' Every key is marked handled here, so the box never inserts it by default. A space is
            ' appended explicitly, which raises TextChanged like normal typing; any other
            ' character is left to what convertIntoRemingtonKeyboard did with whereToType.
            If (e.KeyChar <> " " Or e.KeyChar = CChar(vbBack)) Then

                e.Handled = True
            Else
                e.Handled = True
                whereToType.AppendText(" ")
            End If
        End If
    End Sub
    Private Sub remingtonCheckbox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles remingtonCheckbox.CheckedChanged
        ' Passes the checkbox itself so the layout object can read its state.
        keyboardLayout.setRemingtonGailKeyboardValue(remingtonCheckbox)
    End Sub

    Private Sub pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pause.Click
        ' The button text is the toggle state. Disabling the typing box while paused stops any
        ' keystroke from restarting the timer through TextChanged.
        If pause.Text = "Pause" Then
            Timer1.Enabled = False
            pause.Text = "Resume"
            Me.whereToType.Enabled = False
        ElseIf pause.Text = "Resume" Then
            Timer1.Enabled = True
            pause.Text = "Pause"
            Me.whereToType.Enabled = True
            Me.whereToType.Focus()
        End If
    End Sub


    ''' <summary>
    ''' The exam setting picks which options form opens; this form is closed afterward, so the test
    ''' in progress is abandoned.
    ''' </summary>
    Private Sub changeParagraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles changeParagraph.Click
        If My.Settings.chooseYourExam = "MP CPCT" Then
            UtilityMethods.openForm(My.Forms.typingOptionNormal)
        Else
            UtilityMethods.openForm(My.Forms.typingOption)
        End If
        Me.Close()

    End Sub

End Class
