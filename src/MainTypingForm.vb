' Runs a timed typing test: a paragraph is loaded from disk or from resources, shown read-only in
' whatToType, and compared word by word with what the user types in whereToType. Load sets up the
' font, keyboard converter and theme, then calls fetchParagraphs, which fills selectedParagraphCB;
' choosing an item reads, decrypts, normalises and trims the paragraph, and loadContent builds the
' spaceIndex table of word boundaries. Each whereToType.TextChanged recounts the typed words,
' moves the highlight using spaceIndex, and on a trailing space scores the finished word through
' checkWord into booleanArray. Timer1 counts down from the configured duration and, like the
' submit buttons, ends in submitExamAndSetData, which stores the response and elapsed time in
' settings and opens a result form chosen by exam. Keyboard sound, night mode and the full-screen
' layout are kept in step with the timer and with saved settings.
Imports System.Drawing.Text
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.RegularExpressions

Public Class mainTypingForm
    '---------------------------------------------------Declarations of variables------------------------------------------------------
    Private Declare Auto Function mciSendString Lib "winmm.dll" (ByVal command As String, ByVal returnValue As System.Text.StringBuilder, ByVal returnLength As Integer, ByVal callback As IntPtr) As Integer
    ''' <summary>
    ''' One alias names the single MCI device this form opens, so the later stop and close commands
    ''' can address it without a device id.
    ''' </summary>
    Private Const keyboardSoundAlias As String = "MainTypingFormKeyboardSound"
    ''' <summary>
    ''' True only between a successful play command and StopKeyboardSound; StartKeyboardSound
    ''' returns early while it is set, so the alias is never opened twice.
    ''' </summary>
    Private keyboardSoundPlaying As Boolean = False
    Private keyboardSoundEnabled As Boolean = True
    ''' <summary>
    ''' Declared without a type, so every call on it is late-bound and resolved at run time against
    ''' whichever converter class Load assigned.
    ''' </summary>
    Dim remingtonKeyboardConverter
    Dim appName As String = My.Resources.application_name
    ''' <summary>
    ''' sec, min and hour hold the time still left, not the time used; Timer1_Tick counts min and
    ''' sec down, and hour is only ever reset.
    ''' </summary>
    Public sec As Integer = 0
    Public min As Integer = 0
    Public hour As Integer = 0
    ''' <summary>
    ''' Elapsed seconds, raised once per Timer1 tick and used as the source of the time stored on
    ''' submit.
    ''' </summary>
    Private totalSecond As Integer = 0

    ''' <summary>
    ''' Set by loadContent to 0 and to the positions of the paragraph's first two spaces.
    ''' </summary>
    Private firstSpaceIndex As Integer
    Private secondSpaceIndex As Integer
    Private thirdSpaceIndex As Integer

    ''' <summary>
    ''' Paragraph words split on single spaces; whereToTypeArray is the typed text split the same
    ''' way, so index i of both arrays refers to the i-th word.
    ''' </summary>
    Private whatToTypeArray() As String
    Private whereToTypeArray() As String

    Private paragraph As String
    ''' <summary>
    ''' Entry 0 is 0 and entry k (k &gt;= 1) is the position of the k-th space, so word k starts at
    ''' spaceIndex(k) + 1 and word 0 at 0; for "ab cd ef" it is {0, 2, 5}.
    ''' </summary>
    Private spaceIndex() As Integer
    ''' <summary>
    ''' One flag per paragraph word, written by checkWord when a word is finished and counted by
    ''' setCorrectIncorrectLabel.
    ''' </summary>
    Private booleanArray() As Boolean
    ''' <summary>
    ''' Number of space-separated pieces in whereToType, which is one more than the number of
    ''' finished words once the text ends in a space.
    ''' </summary>
    Private typedWords As Integer
    Public totalKeystrokeCount As Integer = 0
    Public backspaceCount As Integer = 0
    Public errorWordCount As Integer = 0
    Public correctWordCount As Integer = 0
    Public totalTypedWord As Integer = 0
    Public pendingWord As Integer = 0
    Public totalWord As Integer = 0

    ''' <summary>
    ''' Line of whatToType that held the current word at the last check; setCorrectIncorrectLabel
    ''' compares it with the new line to decide whether to scroll.
    ''' </summary>
    Private currentLine As Integer = 0

    Public user_name As String
    Public duration As String
    ''' <summary>
    ''' Late-bound first two characters of the duration setting; loadContent assigns it to min, so
    ''' the setting must start with a two-digit minute count such as "10".
    ''' </summary>
    Dim time = My.MySettings.Default.duration.Substring(0, 2)

    ''' <summary>
    ''' Both line counts feed the auto-scroll window test in setCorrectIncorrectLabel and are
    ''' recomputed on load, font change and resize.
    ''' </summary>
    Private totalNoOfLinesRTBcanHave As Integer
    Private totalNoOfLinesPresentInRTB As Integer

    ''' <summary>
    ''' Holds a character index into whatToType (the start of the current word), which is turned
    ''' into a line with GetLineFromCharIndex.
    ''' </summary>
    Private cursorOnLineNo As Integer = 0
    ''' <summary>
    ''' Folder-facing language: fetchParagraphs maps "Hindi Remington Gail" to "Hindi" here, while
    ''' testLanguage keeps the raw ParaType for choosing defaults and the saved index.
    ''' </summary>
    Private language As String = ""
    Private testLanguage As String ' this will be used to check last selected paragraph of that particular exam in which letter hi will be added. 
    Public selectedParagraph As String
    Public paragraphContent As String

    Private machineId As String

    Private paraName As String

    Private paragraphFormatter As New ParagraphFormatting

    ''' <summary>
    ''' The last accepted index, which a cancelled paragraph change restores;
    ''' skipSelectedParagraphIndexChange swallows the SelectedIndexChanged that this restore raises
    ''' again.
    ''' </summary>
    Private lastSelectedIndex As Integer = 0
    Private skipSelectedParagraphIndexChange As Boolean = False
    ''' <summary>
    ''' Indent in pixels on both sides used when the setIndentation setting is off; 40 is used when
    ''' it is on.
    ''' </summary>
    Dim defaultIndentation = 2 'individual point

    ''' <summary>
    ''' Starts false, so the first setFullScreenMode call enters full screen.
    ''' </summary>
    Private fullScreenMode As Boolean = False
    Private tip As New ToolTip
    ''' <summary>
    ''' These dictionaries snapshot each control's designer colours, keyed by control instance,
    ''' before night mode changes them, so RestoreOriginalTheme can put them back.
    ''' </summary>
    Private originalForeColors As New Dictionary(Of Control, Color)
    Private originalBackColors As New Dictionary(Of Control, Color)
    Private originalButtonVisualStyles As New Dictionary(Of Button, Boolean)
    Private originalThemeCaptured As Boolean = False
    Private nightModeEnabled As Boolean = False

    'MP POLICE 
    Dim mpPoliceBackspaceRestrictionCount = -1


    '-----------------------------------------------------------------------------------------------------------------------------------------------------------

    Private Sub mainTypingForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.ixraliatyping.com"
        ' The preference is read first; the button icon and tooltip are only refreshed when the
        ' sound file exists.
        keyboardSoundEnabled = My.MySettings.Default.keyboardSoundEnabled
        If IO.File.Exists(Path.Combine(Application.StartupPath, Path.Combine("Other Files", "keyboardSound.mp3"))) Then
            UpdateKeyboardSoundButton()
        End If

        ' The original colours must be captured before any theme is applied, or the snapshot would
        ' hold night colours and day mode could not restore the designer look.
        nightModeEnabled = My.MySettings.Default.mainTypingFormNightMode
        UpdateDayNightModeToolTip()
        CaptureOriginalTheme(Me)
        ApplyMainFormTheme()
        machineId = My.MySettings.Default.systemId
        ' Adding and editing paragraphs stay disabled until the software is activated.
        addParagraph.Enabled = My.MySettings.Default.isSoftwareActivated
        editParagraphBtn.Enabled = My.MySettings.Default.isSoftwareActivated
        ' setFullScreenMode toggles from the initial False, so one call enters full screen;
        ' MP_Police can leave it again, while BSF and PrintMode are locked in by disabling the
        ' button.
        If My.MySettings.Default.chooseYourExam = ExamName.MP_Police Then
            setFullScreenMode()
        ElseIf My.MySettings.Default.chooseYourExam = ExamName.BSF Or My.MySettings.Default.chooseYourExam = ExamName.PrintMode Then
            setFullScreenMode()
            fullScreenBtn.Enabled = False
        End If
        tip.SetToolTip(createPdf, "Export to PDF")
        tip.SetToolTip(createMultiplePdf, "Export to PDF Multiple Matters")

        ' The converter class is chosen from the stored osName setting, and every later converter
        ' call goes to that instance.
        If My.MySettings.Default.osName = "Windows 7" Then
            remingtonKeyboardConverter = New RemingtonKeyboard
        Else
            remingtonKeyboardConverter = New RemingtonKeyboardWindows10
        End If

        ' The font name is written back to settings because setFontName, JustifyText and the
        ' install prompt below all read it from there.
        If My.MySettings.Default.ParaType = ParagraphType.English Then
            My.MySettings.Default.fontName = "Calibri"
        ElseIf My.MySettings.Default.ParaType = ParagraphType.Hindi_Krutidev Then
            My.MySettings.Default.fontName = "Kruti Dev 010"
        Else
            My.MySettings.Default.fontName = "Mangal"
        End If

        ' Fills fontCB with every installed family in enumeration order; foundFontIndex tracks
        ' each item's position so the matching family can be selected.
        Dim fff As New InstalledFontCollection
        Dim foundFont As String = My.MySettings.Default.fontName
        Dim foundFontIndex As Integer = 0
        Dim fontInstalled As Boolean = False

        For Each ff As FontFamily In fff.Families
            fontCB.Items.Add(ff.Name)

            If ff.Name = foundFont Then
                ' Setting SelectedIndex raises fontCB_SelectedIndexChanged, which applies this
                ' family with the saved size to both text boxes.
                fontCB.SelectedIndex = foundFontIndex
                fontInstalled = True
            End If

            foundFontIndex = foundFontIndex + 1
        Next

        ' When the chosen font is missing, the user may open the bundled font file through the
        ' shell; the names are relative, so they resolve against the working directory.
        If Not fontInstalled Then
            Dim res As DialogResult = MessageBox.Show(My.MySettings.Default.fontName & " Font is not installed in your system. Click Yes to install it.", My.MySettings.Default.fontName & " Install", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If res = DialogResult.Yes Then
                If My.MySettings.Default.fontName = "Calibri" Then
                    System.Diagnostics.Process.Start("calibri.ttf")
                ElseIf My.MySettings.Default.fontName = "Kruti Dev 010" Then
                    System.Diagnostics.Process.Start("KrutiDev.ttf")
                ElseIf My.MySettings.Default.fontName = "Mangal" Then
                    System.Diagnostics.Process.Start("Mangal Regular.ttf")

                End If
            End If
        End If

        ' The Remington checkbox is shown and ticked only for the three Hindi paragraph types;
        ' changing Checked raises remingtonCheckbox_CheckedChanged, which passes it to the
        ' converter.
        If My.MySettings.Default.ParaType = "Hindi" Or My.MySettings.Default.ParaType = "Hindi Court Matter" Or My.MySettings.Default.ParaType = "Hindi Remington Gail" Then
            remingtonCheckbox.Visible = True
            remingtonCheckbox.Checked = True
        Else
            remingtonCheckbox.Visible = False
            remingtonCheckbox.Checked = False
        End If


        'The below code will set language as English. In some systems if own keyboard layout is set in English then on mouse hover, the language changes and as the language changes the on keypress event of whereToType
        ' Remington Keyboard Converter class does not works. To keep keyboard set in the system as English, following code is written  
        Try
            ' Switches input to an installed language whose two-letter code contains "en"; the
            ' loop does not stop at the first match, so the last match wins, and any failure is
            ' ignored.
            For Each lang As InputLanguage In InputLanguage.InstalledInputLanguages
                If lang.Culture.TwoLetterISOLanguageName.Contains("en") Then InputLanguage.CurrentInputLanguage = lang
            Next
        Catch ex As Exception

        End Try

        ' Order matters: fetchParagraphs selects an item, which loads the paragraph through
        ' SelectedIndexChanged, and only then can calculateLineHeightAndLines measure the lines of
        ' that text.
        fetchParagraphs()
        calculateLineHeightAndLines()
        whereToType.Focus()
        fontSizeLabel.Text = whatToType.Font.Size
        ' The handler shows the score panel; it runs only if the box was unchecked before this
        ' assignment.
        showHideScoreContainerPanel_CB.Checked = True
    End Sub

    ''' <summary>
    ''' For the two high court exams the mouse pointer is hidden over the typing box and shown again
    ''' on MouseLeave, so Hide and Show stay paired.
    ''' </summary>
    Private Sub whereToType_MouseEnter(sender As Object, e As EventArgs) Handles whereToType.MouseEnter
        If My.MySettings.Default.chooseYourExam = ExamName.Highcourt_AG3 Or My.MySettings.Default.chooseYourExam = ExamName.Highcourt_JJA Then
            Cursor.Hide()
        End If

    End Sub

    Private Sub whereToType_MouseLeave(sender As Object, e As EventArgs) Handles whereToType.MouseLeave
        If My.MySettings.Default.chooseYourExam = ExamName.Highcourt_AG3 Or My.MySettings.Default.chooseYourExam = ExamName.Highcourt_JJA Then
            Cursor.Show()
        End If
    End Sub

    Private Sub addParagraph_Click(sender As Object, e As EventArgs) Handles addParagraph.Click
        openForm(inputParagraph)
    End Sub

    Private Sub editParagraph_Click(sender As Object, e As EventArgs) Handles editParagraphBtn.Click
        openForm(editParagraph)
    End Sub


    ''' <summary>
    ''' The timer stops before the dialog so the clock does not run while it is open; choosing No
    ''' leaves the test paused, and the next key in whereToType_KeyDown restarts the timer and
    ''' relabels the button.
    ''' </summary>
    Private Sub submit_Click(sender As Object, e As EventArgs) Handles submit.Click
        Timer1.Enabled = False
        SyncKeyboardSoundWithTimer()
        Dim result1 As DialogResult = MessageBox.Show("Would You like to Submit the test. Click ""Yes"" for Submit ""No"" for Pause", "Sumbit/Pause", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result1 = DialogResult.Yes Then
            submitExamAndSetData()
        Else
            submit.Text = "Resume"
        End If
    End Sub

    ''' <summary>
    ''' Timer1 is tested before it is flipped at the end, so the first branch handles leaving the
    ''' running state; disabling whereToType blocks typing while paused, and a missing icon file is
    ''' ignored.
    ''' </summary>
    Private Sub pause_Click(sender As Object, e As EventArgs) Handles pause.Click
        If Timer1.Enabled = True Then
            whereToType.Enabled = False
            Try
                pause.Image = Image.FromFile("Other Files/play.png")
            Catch ex As Exception

            End Try
        Else
            whereToType.Enabled = True
            whereToType.Focus()
            Try
                pause.Image = Image.FromFile("Other Files/pause.png")
            Catch ex As Exception

            End Try
        End If

        Timer1.Enabled = Not Timer1.Enabled
        SyncKeyboardSoundWithTimer()
    End Sub


    ''' <summary>
    ''' Raised by the user, by previous/next, by fetchParagraphs and by its own reverts; it resets
    ''' the clock and reloads the whole paragraph through loadContent.
    ''' </summary>
    Private Sub selectedParagraphCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles selectedParagraphCB.SelectedIndexChanged
        If whereToType.Text.Length > 0 Then

            ' Entered only because the Cancel branch below set the index back; clearing the flag
            ' here lets the next real change prompt again.
            If skipSelectedParagraphIndexChange Then
                skipSelectedParagraphIndexChange = False
                Return
            End If

            Dim result1 As DialogResult = MessageBox.Show("Your Typed Data will be lost.", "Paragraph Change", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
            If result1 = DialogResult.Cancel Then
                skipSelectedParagraphIndexChange = True
                selectedParagraphCB.SelectedIndex = lastSelectedIndex
                Return
            End If
        End If

        ' Clock and elapsed time are reset and the timer stopped; loadContent later sets min from
        ' the configured duration.
        min = 0 : sec = 0 : hour = 0 : totalSecond = 0
        Timer1.Enabled = False
        SyncKeyboardSoundWithTimer()

        ' Without activation only the first item may load; assigning index 0 raises this handler
        ' again, which then takes the Else path.
        If My.MySettings.Default.isSoftwareActivated = False And selectedParagraphCB.SelectedIndex > 0 Then
            selectedParagraphCB.SelectedIndex = 0
        Else

            Dim chooseParagraph = selectedParagraphCB.SelectedItem
            ' High court exams read from the "<language> Court Matter" folder, other exams from
            ' the plain language folder.
            Dim courtMatter = If(My.MySettings.Default.chooseYourExam = ExamName.Highcourt_AG3 Or My.MySettings.Default.chooseYourExam = ExamName.Highcourt_JJA, " Court Matter", "")

            If My.MySettings.Default.isSoftwareActivated Then
                Dim chosenParagraph As StreamReader = Nothing
                Try
                    ' Only the first line of the file is read, so a paragraph file holds its whole
                    ' text on one line; decryption failure keeps the raw line, which lets
                    ' plain-text user paragraphs load too.
                    chosenParagraph = New StreamReader(Path.Combine(language & courtMatter, $"{chooseParagraph}.txt"))
                    paragraphContent = chosenParagraph.ReadLine()
                    chosenParagraph.Close()
                    Try
                        paragraphContent = passwordDecrypt(language & courtMatter & "/" & chooseParagraph & ".txt", paragraphContent, "key")
                    Catch ex As Exception

                    End Try
                    'If open this IO means the case is not court matter that means we are opening first one.
                Catch ex As Exception
                    ' When the first folder has no such file, the court matter folder is tried and
                    ' then the "User Input Paragraph/<language>" folder, whose files are not
                    ' decrypted; a failure there leaves paragraphContent unchanged.
                    Try
                        chosenParagraph = New StreamReader(Path.Combine(language & " Court Matter", $"{chooseParagraph}.txt"))
                        paragraphContent = chosenParagraph.ReadLine()
                        chosenParagraph.Close()
                        Try
                            paragraphContent = passwordDecrypt(language & courtMatter & "/" & chooseParagraph & ".txt", paragraphContent, "key")
                        Catch ex2 As Exception

                        End Try
                    Catch ex2 As Exception
                        Try
                            chosenParagraph = New StreamReader(Path.Combine("User Input Paragraph" & "/" & language, $"{chooseParagraph}.txt"))
                            paragraphContent = chosenParagraph.ReadLine()
                            chosenParagraph.Close()
                        Catch ex3 As Exception

                        End Try
                    End Try

                End Try

            Else
                MessageBox.Show("Software not activated. only one paragraph will open.")

                ' Without activation the built-in resource for testLanguage is used, with the
                ' court version for the two high court exams.
                If testLanguage = "English" Then
                    paragraphContent = If(My.MySettings.Default.chooseYourExam = ExamName.Highcourt_AG3 Or My.MySettings.Default.chooseYourExam = ExamName.Highcourt_JJA, My.Resources.englishCourtDefaultParagraph, My.Resources.englishDefaultParagraph)
                ElseIf testLanguage = "English Court Matter" Then
                    paragraphContent = My.Resources.englishCourtDefaultParagraph
                ElseIf testLanguage = "Hindi" Then
                    paragraphContent = If(My.MySettings.Default.chooseYourExam = ExamName.Highcourt_AG3 Or My.MySettings.Default.chooseYourExam = ExamName.Highcourt_JJA, My.Resources.hindiCourtDefaultParagraph, My.Resources.remingtonDefaultParagraph)
                ElseIf testLanguage = "Hindi Court Matter" Then
                    paragraphContent = My.Resources.hindiCourtDefaultParagraph
                ElseIf testLanguage = "Hindi Krutidev" Then
                    paragraphContent = My.Resources.krutidevDefaultParagraph
                ElseIf testLanguage = "Hindi Remington Gail" Then
                    paragraphContent = My.Resources.remingtonDefaultParagraph
                End If
            End If

            ' Split on a space returns one element when there is no space, so empty text or a
            ' single word falls back to the default paragraph.
            If StringHelper.IsNullOrWhiteSpace(paragraphContent) OrElse paragraphContent.Split(" ").Length <= 1 Then
                paragraphContent = GetDefaultParagraphContent()
            End If

            paragraphContent = paragraphFormatter.removeSpecialCharacters(paragraphContent)

            Dim spacedRemovedParagraphContent As String = paragraphContent
            ' Line breaks become spaces, then runs of 10 down to 2 spaces are collapsed in turn; a
            ' run of 13 spaces becomes 4 after the 10-step and 1 after the 4-step.
            spacedRemovedParagraphContent = Regex.Replace(spacedRemovedParagraphContent, "[\r\n]+", " ")
            spacedRemovedParagraphContent = Replace(spacedRemovedParagraphContent, Space(10), Space(1))
            spacedRemovedParagraphContent = Replace(spacedRemovedParagraphContent, Space(9), Space(1))
            spacedRemovedParagraphContent = Replace(spacedRemovedParagraphContent, Space(8), Space(1))
            spacedRemovedParagraphContent = Replace(spacedRemovedParagraphContent, Space(7), Space(1))
            spacedRemovedParagraphContent = Replace(spacedRemovedParagraphContent, Space(6), Space(1))
            spacedRemovedParagraphContent = Replace(spacedRemovedParagraphContent, Space(5), Space(1))
            spacedRemovedParagraphContent = Replace(spacedRemovedParagraphContent, Space(4), Space(1))
            spacedRemovedParagraphContent = Replace(spacedRemovedParagraphContent, Space(3), Space(1))
            spacedRemovedParagraphContent = Replace(spacedRemovedParagraphContent, Space(2), Space(1))

            ' With a non-zero limit lower than the word count, the text is cut at the limit-th
            ' space; for limit 3, "a b c d e" has its third space at 5 and becomes "a b c". More
            ' words than the limit guarantees that space exists.
            If My.MySettings.Default.wordLimit <> 0 And My.MySettings.Default.wordLimit < spacedRemovedParagraphContent.Split(" ").Length Then
                Dim limitWordIndex As Integer = getNthIndexStringFunc(spacedRemovedParagraphContent, " ", My.MySettings.Default.wordLimit)
                spacedRemovedParagraphContent = spacedRemovedParagraphContent.Substring(0, limitWordIndex)
            End If

            paragraphContent = spacedRemovedParagraphContent


            ' loadContent reads the paragraph back from settings, so it must be stored before
            ' loadContent runs.
            My.MySettings.Default.paragraphContent = paragraphContent
            loadContent()
            lastSelectedIndex = selectedParagraphCB.SelectedIndex
            ' The index is remembered per language group so fetchParagraphs can reselect it next
            ' time.
            If testLanguage = "Hindi" Or testLanguage = "Hindi Court Matter" Then
                My.MySettings.Default.lastSelectedParagraphOfHindiIndex = selectedParagraphCB.SelectedIndex
            ElseIf testLanguage = "English" Or testLanguage = "English Court Matter" Then
                My.MySettings.Default.lastSelectedParagraphOfEnglishIndex = selectedParagraphCB.SelectedIndex
            Else
                My.MySettings.Default.lastSelectedParagraphOfHindiKrutidevIndex = selectedParagraphCB.SelectedIndex
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the non-activated choice in SelectedIndexChanged; an unknown testLanguage still gets
    ''' the English default, so the fallback never returns empty.
    ''' </summary>
    Private Function GetDefaultParagraphContent() As String
        Dim isCourtMatterSelected As Boolean = (My.MySettings.Default.chooseYourExam = ExamName.Highcourt_AG3 OrElse My.MySettings.Default.chooseYourExam = ExamName.Highcourt_JJA)

        Select Case testLanguage
            Case "English"
                Return If(isCourtMatterSelected, My.Resources.englishCourtDefaultParagraph, My.Resources.englishDefaultParagraph)
            Case "English Court Matter"
                Return My.Resources.englishCourtDefaultParagraph
            Case "Hindi"
                Return If(isCourtMatterSelected, My.Resources.hindiCourtDefaultParagraph, My.Resources.remingtonDefaultParagraph)
            Case "Hindi Court Matter"
                Return My.Resources.hindiCourtDefaultParagraph
            Case "Hindi Krutidev"
                Return My.Resources.krutidevDefaultParagraph
            Case "Hindi Remington Gail"
                Return My.Resources.remingtonDefaultParagraph
            Case Else
                Return My.Resources.englishDefaultParagraph
        End Select
    End Function

    ''' <summary>
    ''' Returns the position of the n-th occurrence of key, or -1 when there are fewer than n; each
    ''' search starts one past the previous hit, and n &lt;= 0 returns -1. For "a b c" and n = 2 it
    ''' finds 1, then 3.
    ''' </summary>
    Public Function getNthIndexStringFunc(ByVal realString As String, ByVal key As String, ByVal n As Integer) As Integer
        Dim nthIndex As Integer = -1
        For index As Integer = 1 To n
            nthIndex = realString.IndexOf(key, nthIndex + 1)
            If nthIndex = -1 Then Return nthIndex
        Next
        Return nthIndex
    End Function


    Private Sub remingtonCheckbox_CheckedChanged(sender As Object, e As EventArgs) Handles remingtonCheckbox.CheckedChanged
        remingtonKeyboardConverter.setRemingtonGailKeyboardValue(remingtonCheckbox)
    End Sub


    ''' <summary>
    ''' Changing the index raises SelectedIndexChanged, so stepping between paragraphs goes through
    ''' the same data-loss prompt and reload.
    ''' </summary>
    Private Sub previousButton_Click(sender As Object, e As EventArgs) Handles previousButton.Click
        If selectedParagraphCB.SelectedIndex > 0 Then
            selectedParagraphCB.SelectedIndex = selectedParagraphCB.SelectedIndex - 1
        End If
    End Sub

    Private Sub nextButton_Click(sender As Object, e As EventArgs) Handles nextButton.Click
        If selectedParagraphCB.SelectedIndex < selectedParagraphCB.Items.Count - 1 Then
            selectedParagraphCB.SelectedIndex = selectedParagraphCB.SelectedIndex + 1
        End If
    End Sub

    ''' <summary>
    ''' Resets the per-paragraph state: clock, counters, the word arrays, the spaceIndex table and
    ''' the first-word highlight.
    ''' </summary>
    Private Sub loadContent()
        setIndentationOfWhatToType()
        ' Implicit conversion of the two-character duration text to minutes; sec starts at 0, so a
        ' duration of 10 shows 10 : 00.
        min = time
        sec = 0
        timerText.Text = "Time Left : " & formatTime(min) & " : " & formatTime(sec)
        backspaceCount = 0
        bc.Text = "Backspace Count : " & backspaceCount
        userNameText.Text = My.MySettings.Default.defaultUserName
        rollNoText.Text = My.MySettings.Default.rollNo

        ' Off, so selections in whereToType grow by character instead of snapping to whole words.
        whereToType.AutoWordSelection = False
        whatToType.ReadOnly = True

        paragraph = My.MySettings.Default.paragraphContent

        ' Both arrays get one slot per word; since a paragraph with k spaces splits into k + 1
        ' words, spaceIndex has room for its leading 0 plus one entry per space.
        Dim spaceIndexArray(paragraph.Split(" ").Length - 1) As Integer
        Dim booleanArrayOfCorrectIncorrectWords(paragraph.Split(" ").Length - 1) As Boolean


        spaceIndex = spaceIndexArray
        booleanArray = booleanArrayOfCorrectIncorrectWords


        whatToType.Text = paragraph
        whatToTypeArray = paragraph.Split(" ")

        ' Walks each space in order and stores its position after the leading 0; "ab cd ef" yields
        ' {0, 2, 5}.
        Dim index As Integer = 0
        spaceIndex(0) = 0
        Dim anotherIndex As Integer = paragraph.IndexOf(" ")
        While anotherIndex <> -1
            index = index + 1
            spaceIndex(index) = anotherIndex
            anotherIndex = paragraph.IndexOf(" ", anotherIndex + 1)
        End While
        whereToType.Text = "" ' after spaceIndex is filled: its TextChanged selects words by it

        ' Repaints all of whatToType in the current theme's colours before the first word is
        ' highlighted, so colours from the previous paragraph do not remain.
        ApplyTypingAreaTheme(True)

        firstSpaceIndex = 0
        secondSpaceIndex = whatToType.Text.IndexOf(" ")
        thirdSpaceIndex = whatToType.Text.IndexOf(" ", secondSpaceIndex + 1)


        ' Selects the first word, or the whole text when there is no space, and paints it yellow
        ' on blue with the highlighter on, or in the box's own colours otherwise.
        whatToType.Select(0, If(whatToType.Text.IndexOf(" ") = -1, whatToType.Text.Length, whatToType.Text.IndexOf(" ")))
        whatToType.SelectionBackColor = If(My.MySettings.Default.highlighter, Color.Yellow, whatToType.BackColor)
        whatToType.SelectionColor = If(My.MySettings.Default.highlighter, Color.Blue, whatToType.ForeColor)
        cursorOnLineNo = 0

        totalWord = whatToTypeArray.Length
        tw.Text = "Total Words : " & totalWord
        pw.Text = "Pending Words : " & totalWord
        ' cursorOnLineNo is 0 here, so the current line starts as the line of the first character.
        currentLine = whatToType.GetLineFromCharIndex(cursorOnLineNo)
        setIndentationOfWhereToType()
    End Sub

    ''' <summary>
    ''' SelectionIndent and SelectionRightIndent act on the current selection or caret paragraph, in
    ''' pixels.
    ''' </summary>
    Private Sub setIndentationOfWhatToType()
        whatToType.SelectionIndent = If(My.MySettings.Default.setIndentation, 40, defaultIndentation)
        whatToType.SelectionRightIndent = If(My.MySettings.Default.setIndentation, 40, defaultIndentation)
    End Sub

    Private Sub setIndentationOfWhereToType()
        whereToType.SelectionIndent = If(My.MySettings.Default.setIndentation, 40, defaultIndentation)
        whereToType.SelectionRightIndent = If(My.MySettings.Default.setIndentation, 40, defaultIndentation)
    End Sub

    ''' <summary>
    ''' Pads to two digits for the clock: 5 becomes "05" and 12 stays "12".
    ''' </summary>
    Private Function formatTime(ByVal n As Integer) As String
        If n > 9 Then
            Return n.ToString
        End If
        Return "0" & n.ToString
    End Function

    ''' <summary>
    ''' Decodes Base64 text and decrypts it with AES; key and IV come from one PBKDF2
    ''' (Rfc2898DeriveBytes) stream over the key string and a fixed ASCII salt, the first 32 bytes
    ''' as an AES-256 key and the next 16 as the IV. The plain text is read as UTF-16. Bad Base64 or
    ''' padding throws, and callers catch that and keep the raw text.
    ''' </summary>
    Public Shared Function passwordDecrypt(ByVal fileName As String, ByVal cryptTxt As String, ByVal key As String) As String
        ' Base64 '+' characters may arrive as spaces, so they are turned back before decoding.
        cryptTxt = cryptTxt.Replace(" ", "+")
        Dim cryptTxtBytes = Convert.FromBase64String(cryptTxt)

        Using aesAlgorithm = Aes.Create
            Dim pdd = New Rfc2898DeriveBytes(key, Encoding.ASCII.GetBytes("SALT_PLACEHOLDER"))
            aesAlgorithm.Key = pdd.GetBytes(32)
            aesAlgorithm.IV = pdd.GetBytes(16)
            Using ms As New MemoryStream()
                Using cs As New CryptoStream(ms, aesAlgorithm.CreateDecryptor, CryptoStreamMode.Write)
                    cs.Write(cryptTxtBytes, 0, cryptTxtBytes.Length)
                    ' Closing the CryptoStream flushes the final padded block into ms; reading ms
                    ' before this would lose the last block.
                    cs.Close()
                End Using
                cryptTxt = Encoding.Unicode.GetString(ms.ToArray)
            End Using
        End Using
        Return cryptTxt
    End Function

    ''' <summary>
    ''' Each tick adds one elapsed second and then counts the remaining time down, borrowing a
    ''' minute when sec is 0.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        totalSecond = totalSecond + 1
        If min <= 0 And sec <= 0 Then
            Timer1.Enabled = False
            SyncKeyboardSoundWithTimer()
            MessageBox.Show("!! Time Over !!")
            ' The tick that finds 0:00 is not counted: from 10:00 the 600th tick shows 0:00 with
            ' totalSecond 600, and the 601st tick brings it back to 600 before submitting.
            totalSecond = totalSecond - 1
            submitExamAndSetData()
        ElseIf sec = 0 Then
            min = min - 1
            sec = 59
        Else
            sec = sec - 1
        End If
        timerText.Text = "Time Left : " & formatTime(min) & " : " & formatTime(sec)
    End Sub

    ''' <summary>
    ''' Rebuilds selectedParagraphCB from the paragraph folders in a fixed order, then reselects the
    ''' saved index, which loads that paragraph through SelectedIndexChanged.
    ''' </summary>
    Private Sub fetchParagraphs()
        language = My.MySettings.Default.ParaType
        testLanguage = language
        ' Remington Gail paragraphs are read from the Hindi folders, while testLanguage keeps the
        ' original type for the choices below.
        If language = "Hindi Remington Gail" Then
            language = "Hindi"
        End If
        selectedParagraphCB.Items.Clear()
        Dim englishCount As Integer = 0
        Dim hindiCount As Integer = 0
        ' High court exams list only the court matter folder; other exams list the plain folder
        ' first and then the court matter folder, so items keep that folder order.
        If My.MySettings.Default.chooseYourExam = ExamName.Highcourt_AG3 Or My.MySettings.Default.chooseYourExam = ExamName.Highcourt_JJA Then
            hindiCount = addFilesInSelectedParagraphCombobox(language & " Court Matter")
        Else
            englishCount = addFilesInSelectedParagraphCombobox(language)
            hindiCount = addFilesInSelectedParagraphCombobox(language & " Court Matter")
        End If
        ' The per-language subfolder is used when it exists; otherwise files directly in "User
        ' Input Paragraph" are listed.
        Dim Path As String = "User Input Paragraph"
        Try
            If testLanguage = "Hindi" Or testLanguage = "Hindi Court Matter" Then
                If My.Computer.FileSystem.DirectoryExists(Path & "/Hindi") Then
                    Path &= "/Hindi"
                End If
            ElseIf testLanguage = "English" Or testLanguage = "English Court Matter" Then
                If My.Computer.FileSystem.DirectoryExists(Path & "/English") Then
                    Path &= "/English"
                End If
            Else
                If My.Computer.FileSystem.DirectoryExists(Path & "/Hindi Krutidev") Then
                    Path &= "/Hindi Krutidev"
                End If
            End If

        Catch ex As Exception

        End Try


        Dim InputParagraphFileCount As Integer = addFilesInSelectedParagraphCombobox(Path)
        ' When no folder yields a file, nothing is selected and no paragraph is loaded; a saved
        ' index beyond the list falls back to 0.
        If englishCount > 0 Or InputParagraphFileCount > 0 Or hindiCount > 0 Then
            If testLanguage = "Hindi" Or testLanguage = "Hindi Court Matter" Then
                selectedParagraphCB.SelectedIndex = If(selectedParagraphCB.Items.Count - 1 >= My.Settings.lastSelectedParagraphOfHindiIndex, My.Settings.lastSelectedParagraphOfHindiIndex, 0)
            ElseIf testLanguage = "English" Or testLanguage = "English Court Matter" Then
                selectedParagraphCB.SelectedIndex = If(selectedParagraphCB.Items.Count - 1 >= My.Settings.lastSelectedParagraphOfEnglishIndex, My.Settings.lastSelectedParagraphOfEnglishIndex, 0)
            Else
                selectedParagraphCB.SelectedIndex = If(selectedParagraphCB.Items.Count - 1 >= My.Settings.lastSelectedParagraphOfHindiKrutidevIndex, My.Settings.lastSelectedParagraphOfHindiKrutidevIndex, 0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The dialog gets the current item names and a delegate, so it can fetch each paragraph's text
    ''' by name only when needed; Using disposes it after the modal dialog closes.
    ''' </summary>
    Private Sub createMultiplePdf_Click(sender As Object, e As EventArgs) Handles createMultiplePdf.Click
        Using dialog As New CreateMultiplePdf()
            dialog.LoadParagraphs(selectedParagraphCB.Items)
            dialog.ParagraphContentProvider = AddressOf getParagraphContentForPdf
            dialog.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Looks up a paragraph by name in the same folder order the combo was filled from and returns
    ''' the first matching file's first line, decrypted when possible. It throws
    ''' FileNotFoundException when no folder has the file. Unlike SelectedIndexChanged, the text is
    ''' not passed through removeSpecialCharacters, space collapsing or the word limit.
    ''' </summary>
    Public Function getParagraphContentForPdf(ByVal paragraphName As String) As String
        Dim sourceFolders As New List(Of String)
        Dim isCourtMatterSelected As Boolean = (My.MySettings.Default.chooseYourExam = ExamName.Highcourt_AG3 Or
                                               My.MySettings.Default.chooseYourExam = ExamName.Highcourt_JJA)

        If isCourtMatterSelected Then
            sourceFolders.Add(language & " Court Matter")
        Else
            sourceFolders.Add(language)
            sourceFolders.Add(language & " Court Matter")
        End If

        Dim inputParagraphFolder As String = "User Input Paragraph"
        ' Uses the folder-facing language, so a Remington Gail paragraph is looked up under the
        ' Hindi subfolder.
        If language = "Hindi" Or language = "Hindi Court Matter" Then
            If Directory.Exists(Path.Combine(inputParagraphFolder, "Hindi")) Then
                inputParagraphFolder = Path.Combine(inputParagraphFolder, "Hindi")
            End If
        ElseIf language = "English" Or language = "English Court Matter" Then
            If Directory.Exists(Path.Combine(inputParagraphFolder, "English")) Then
                inputParagraphFolder = Path.Combine(inputParagraphFolder, "English")
            End If
        Else
            If Directory.Exists(Path.Combine(inputParagraphFolder, "Hindi Krutidev")) Then
                inputParagraphFolder = Path.Combine(inputParagraphFolder, "Hindi Krutidev")
            End If
        End If

        sourceFolders.Add(inputParagraphFolder)

        For Each folderPath As String In sourceFolders
            Dim paragraphFilePath As String = Path.Combine(folderPath, paragraphName & ".txt")
            If Not File.Exists(paragraphFilePath) Then
                Continue For
            End If

            Dim encryptedParagraphContent As String
            Using paragraphReader As New StreamReader(paragraphFilePath)
                encryptedParagraphContent = paragraphReader.ReadLine()
            End Using

            ' An empty file gives Nothing from ReadLine, which becomes an empty string before
            ' decryption.
            If encryptedParagraphContent Is Nothing Then
                encryptedParagraphContent = String.Empty
            End If

            ' Text that fails to decrypt is returned as read, which covers plain-text user
            ' paragraphs.
            Try
                encryptedParagraphContent = passwordDecrypt(paragraphFilePath, encryptedParagraphContent, "key")
            Catch
            End Try

            Return encryptedParagraphContent
        Next

        Throw New FileNotFoundException("Could not find the selected paragraph file.", paragraphName)
    End Function

    ''' <summary>
    ''' Adds the name of each .txt file in the folder, without folder prefix or extension, to
    ''' selectedParagraphCB in sorted order and returns how many it added. A missing or unreadable
    ''' folder adds nothing and returns 0; names found in several folders are added once per folder.
    ''' </summary>
    Public Function addFilesInSelectedParagraphCombobox(ByVal readFilesFromGivenFolderName As String) As Integer
        Dim index As Integer = 0
        Dim filterIndex As Integer = readFilesFromGivenFolderName.Length + 1 'index + count of character of Folder Name , +1 to avoid the \ before paragraph name.
        Dim filename As String
        Dim files() As String
        Try
            ' GetFiles returns paths that start with the given folder string and a separator,
            ' which is what filterIndex strips; for folder "Hindi", "Hindi\Para 1.txt" gives "Para
            ' 1".
            files = Directory.GetFiles(readFilesFromGivenFolderName)
        Catch ex As Exception
            files = {}
        End Try
        ' The paths share the same folder prefix, so sorting them orders the items by file name.
        Array.Sort(files)

        While index < files.Length
            ' The ".txt" test is case-sensitive, so other extensions, including ".TXT", are
            ' skipped here and in the returned count.
            If Not files(index).EndsWith(".txt") Then
                index = index + 1
                Continue While
            End If
            filename = files(index).Substring(filterIndex, files(index).Length - filterIndex - 4) 'filterIndex +1 will remove the \ which comes in filename whereas -4 is removing the extension. 
            selectedParagraphCB.Items.Add(filename) ' to select all .txt file from Input_Paragraph folder.
            index = index + 1
        End While
        Return files.Count(Function(f) f.EndsWith(".txt"))
    End Function

    ''' <summary>
    ''' Works out how many lines whatToType shows and the index of its last text line; the
    ''' auto-scroll test in setCorrectIncorrectLabel uses both.
    ''' </summary>
    Private Sub calculateLineHeightAndLines()
        ' First a rough estimate from box height over font height; it is replaced below by a
        ' measurement from visible characters.
        totalNoOfLinesRTBcanHave = Math.Floor(whatToType.Height / whatToType.Font.Height)

        ' Putting the caret after the last character gives the zero-based line index of the last
        ' line, so 40 lines of text store 39.
        whatToType.Select(whatToType.Text.Length, 0)
        totalNoOfLinesPresentInRTB = whatToType.GetLineFromCharIndex(whatToType.SelectionStart)

        whatToType.Select(0, 0)
        ' The characters under the top-left and bottom-left points give the first and last visible
        ' lines, and their difference is the number of lines the box shows.
        Dim getCharIndexFromPositionOfRtbStart As Integer = whatToType.GetCharIndexFromPosition(New Point(1, 1))
        Dim getCharIndexFromPositionOfRtbEnd As Integer = whatToType.GetCharIndexFromPosition(New Point(1, whatToType.Height - 1))
        Dim getLineFromCharIndexOfRtbStart As Integer = whatToType.GetLineFromCharIndex(getCharIndexFromPositionOfRtbStart)
        Dim getLineFromCharIndexOfRtbEnd As Integer = whatToType.GetLineFromCharIndex(getCharIndexFromPositionOfRtbEnd)
        Dim totalNoOfLinesOfRtbBox As Integer = getLineFromCharIndexOfRtbEnd - getLineFromCharIndexOfRtbStart
        totalNoOfLinesRTBcanHave = totalNoOfLinesOfRtbBox
    End Sub


    ''' <summary>
    ''' Recomputes everything from the full typed text on each change, so typing, backspace and
    ''' programmatic changes (AppendText, clearing in loadContent) all keep the counts and highlight
    ''' consistent.
    ''' </summary>
    Private Sub whereToType_TextChanged(sender As Object, e As EventArgs) Handles whereToType.TextChanged
        whereToTypeArray = whereToType.Text.Split(" ")
        typedWords = whereToTypeArray.Length
        totalTypedWord = typedWords
        ' The keystroke count is the current text length, so deleted characters do not count.
        totalKeystrokeCount = whereToType.Text.Length
        tkc.Text = "Keystroke Count : " & totalKeystrokeCount
        ' One piece means no space has been typed yet, so every word counter shows its starting
        ' value.
        If typedWords = 1 Then
            cw.Text = "Correct Words : " & 0
            ewc.Text = "Error Words : " & 0
            ttw.Text = "Total Typed Words : " & 0
            pw.Text = "Pending Words : " & totalWord
        End If

        ' Before loadContent has built the arrays there is nothing to highlight or score.
        If whatToTypeArray Is Nothing OrElse whatToTypeArray.Length = 0 OrElse spaceIndex Is Nothing Then Return

        If typedWords <= whatToTypeArray.Length Then
            If typedWords = 1 Then
                ' First word: selects from 0 up to the first space; for "ab cd ef" with spaceIndex
                ' {0, 2, 5} that is (0, 2), "ab".
                whatToType.Select(spaceIndex(typedWords - 1), spaceIndex(typedWords) - spaceIndex(typedWords - 1))
                whatToType.SelectionBackColor = If(My.MySettings.Default.highlighter, Color.Yellow, whatToType.BackColor)
                whatToType.SelectionColor = If(My.MySettings.Default.highlighter, Color.Blue, whatToType.ForeColor)
                cursorOnLineNo = spaceIndex(typedWords - 1)
            ElseIf typedWords = whatToTypeArray.Length Then
                whatToType.Select(spaceIndex(typedWords - 1) + 1, whatToType.Text.Length - 1 - (spaceIndex(typedWords - 1)))
                whatToType.SelectionBackColor = If(My.MySettings.Default.highlighter, Color.Yellow, whatToType.BackColor)
                whatToType.SelectionColor = If(My.MySettings.Default.highlighter, Color.Blue, whatToType.ForeColor)
                cursorOnLineNo = spaceIndex(typedWords - 1) + 1

            Else
                ' Middle word: typedWords 2 selects start 3, length (5 - 2) - 1 = 2, "cd".
                whatToType.Select(spaceIndex(typedWords - 1) + 1, (spaceIndex(typedWords) - spaceIndex(typedWords - 1)) - 1)
                whatToType.SelectionBackColor = If(My.MySettings.Default.highlighter, Color.Yellow, whatToType.BackColor)
                whatToType.SelectionColor = If(My.MySettings.Default.highlighter, Color.Blue, whatToType.ForeColor)
                cursorOnLineNo = spaceIndex(typedWords - 1) + 1
            End If


            ' The previous word loses its highlight background, which matters both after a space
            ' and after backspacing back into it.
            If typedWords = 2 Then
                whatToType.Select(spaceIndex(typedWords - 2), spaceIndex(typedWords - 1) - spaceIndex(typedWords - 2))
                whatToType.SelectionBackColor = whatToType.BackColor
            ElseIf typedWords > 1 Then
                whatToType.Select(spaceIndex(typedWords - 2) + 1, (spaceIndex(typedWords - 1) - spaceIndex(typedWords - 2)) - 1)
                whatToType.SelectionBackColor = whatToType.BackColor
            End If

            ' The next word also loses its highlight background, which clears the old mark when
            ' the user backspaces over a space; typedWords 1 clears (3, 2), "cd".
            If typedWords < whatToTypeArray.Length - 1 Then
                whatToType.Select(spaceIndex(typedWords) + 1, spaceIndex(typedWords + 1) - spaceIndex(typedWords) - 1)
                whatToType.SelectionBackColor = whatToType.BackColor
            ElseIf typedWords = whatToTypeArray.Length - 1 Then
                whatToType.Select(spaceIndex(typedWords) + 1, whatToType.Text.Length - spaceIndex(typedWords) - 1)
                whatToType.SelectionBackColor = whatToType.BackColor
            End If


        End If

        ' A trailing space means word typedWords - 2 has just been finished; it is selected here
        ' so checkWord's returned colour lands on it.
        If whereToType.Text.EndsWith(" ") Then
            If (typedWords < whatToTypeArray.Length) Then
                ' Typing "ab " gives typedWords 2 and selects (0, 2), "ab"; for later words this
                ' branch starts at the preceding space.
                whatToType.Select(spaceIndex(typedWords - 2), spaceIndex(typedWords - 1) - spaceIndex(typedWords - 2))
            ElseIf typedWords = whatToTypeArray.Length Then
                whatToType.Select(spaceIndex(typedWords - 2) + 1, (spaceIndex(typedWords - 1) - spaceIndex(typedWords - 2)) - 1)
            ElseIf typedWords = whatToTypeArray.Length + 1 Then
                whatToType.Select(spaceIndex(typedWords - 2) + 1, whatToType.Text.Length - 1 - (spaceIndex(typedWords - 2)))
            End If

            If typedWords - 2 <= whatToTypeArray.Length - 1 And (typedWords - 2) <= whereToTypeArray.Length - 1 Then 'Extended this condition because it was giving error of index outside of the range when we deleted all content in Where to type and typed again
                ' The word is compared with the same-index typed piece, and checkWord records the
                ' result in booleanArray before returning the colour.
                whatToType.SelectionColor = checkWord(whatToTypeArray(typedWords - 2), whereToTypeArray(typedWords - 2))
            End If

            ' The empty piece after the trailing space is not a typed word: "ab cd " has 3 pieces,
            ' shows 2 typed and totalWord - 2 pending.
            If typedWords > 1 And typedWords <= whatToTypeArray.Length + 1 Then
                ttw.Text = "Total Typed Words : " & totalTypedWord - 1
                pw.Text = "Pending Words : " & (totalWord - (totalTypedWord - 1))
            ElseIf typedWords = 1 Then
                ttw.Text = "Total Typed Words : " & 0
                pw.Text = "Pending Words : " & totalWord
            End If
            ' Without the highlighter checkWord returns black, which would vanish on the
            ' night-mode background, so the word is reset to the box's foreground colour.
            If My.MySettings.Default.highlighter = False And nightModeEnabled Then
                whatToType.SelectionColor = whatToType.ForeColor
            End If
        End If
    End Sub

    ''' <summary>
    ''' High court exams and CPCT stop accepting keys once the paragraph has been fully typed.
    ''' </summary>
    Private Function IsExamWithTypingWordLimit() As Boolean
        Return My.MySettings.Default.chooseYourExam = ExamName.Highcourt_AG3 Or My.MySettings.Default.chooseYourExam = ExamName.Highcourt_JJA Or My.MySettings.Default.chooseYourExam = ExamName.CPCT
    End Function

    ''' <summary>
    ''' The limit is reached when the typed pieces outnumber the paragraph words, that is after a
    ''' space following the last word: a 3-word paragraph and "a b c " give 4 pieces.
    ''' </summary>
    Private Function IsWhatToTypeWordLimitReached() As Boolean
        Dim whatToTypeWordCount As Integer = whatToType.Text.Split(" ").Length
        Dim whereToTypeWordCount As Integer = whereToType.Text.Split(" ").Length

        Return whatToTypeWordCount > 0 AndAlso whereToTypeWordCount > whatToTypeWordCount
    End Function

    ''' <summary>
    ''' Enforces the backspace and navigation rules of the settings and exam, counts backspaces, and
    ''' starts the timer on any key.
    ''' </summary>
    Private Sub whereToType_KeyDown(sender As Object, e As KeyEventArgs) Handles whereToType.KeyDown
        ' A space resets the MP_Police counter to -1, so after the latest space the user may
        ' backspace across one space into the previous word but is stopped at the next space
        ' before it.
        If My.MySettings.Default.chooseYourExam = ExamName.MP_Police Then
            If e.KeyCode = Keys.Space Then
                mpPoliceBackspaceRestrictionCount = -1
            End If
        End If

        ' Enter and Tab are suppressed so the typed text holds no line breaks or tabs, which would
        ' break the space-based word matching.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
            e.SuppressKeyPress = True
        End If

        If Not My.MySettings.Default.backspace Then  ' If Backspace is not enabled
            If e.KeyCode = Keys.Back Then
                e.SuppressKeyPress = True
            End If
        End If

        ' With the special backspace mode the key is blocked right after a space, so a finished
        ' word cannot be reopened.
        If My.MySettings.Default.backspace And My.MySettings.Default.backspaceTypeSpecial Then ' Backspace is enable but can do backspace on current word only.
            If e.KeyCode = Keys.Back Then
                If whereToType.Text.EndsWith(" ") Then
                    e.SuppressKeyPress = True
                End If
            End If
        End If


        ' Backspaces blocked by the special mode are not counted, and in the not-count mode they
        ' are counted only once there is an error word.
        If My.MySettings.Default.backspace Then
            If e.KeyCode = Keys.Back Then
                If My.MySettings.Default.backspaceTypeSpecial And whereToType.Text.EndsWith(" ") Then
                ElseIf My.MySettings.Default.backspaceTypeCurrentBackspaceNotCount And errorWordCount = 0 Then

                Else
                    backspaceCount = backspaceCount + 1
                    bc.Text = "Backspace Count : " & backspaceCount
                End If

            End If
        End If


        Try
            ' For high court exams the arrow keys and Delete are blocked, so text can change only
            ' at the end by typing and backspace.
            If My.MySettings.Default.chooseYourExam = ExamName.Highcourt_AG3 Or My.MySettings.Default.chooseYourExam = ExamName.Highcourt_JJA Then

                If (e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down) Or e.KeyCode = Keys.Delete Then
                    e.SuppressKeyPress = True
                    e.Handled = True

                End If
            End If
        Catch ex As Exception

        End Try

        ' Backspace when the text ends in a space is allowed once while the counter is -1 and
        ' suppressed afterwards; each such press raises the counter.
        If My.MySettings.Default.chooseYourExam = ExamName.MP_Police Then
            If e.KeyCode = Keys.Back Then
                If whereToType.Text.EndsWith(" ") Then
                    If mpPoliceBackspaceRestrictionCount >= 0 Then
                        e.SuppressKeyPress = True
                        e.Handled = True
                    End If
                    mpPoliceBackspaceRestrictionCount = mpPoliceBackspaceRestrictionCount + 1
                End If
            End If
        End If

        ' Any key, even one suppressed above, starts a stopped timer; this begins the test on the
        ' first key and resumes it after a Submit dialog answered with No.
        If Not Timer1.Enabled Then
            Timer1.Enabled = True
            SyncKeyboardSoundWithTimer()
            submit.Text = "Submit"
        End If
    End Sub

    Private Sub whereToType_KeyUp(sender As Object, e As KeyEventArgs) Handles whereToType.KeyUp

    End Sub

    ''' <summary>
    ''' Blocks keys after the word limit, and for the Hindi types with Remington on, routes each key
    ''' through the converter instead of letting the box insert it.
    ''' </summary>
    Private Sub whereToType_KeyPress(sender As Object, e As KeyPressEventArgs) Handles whereToType.KeyPress
        If IsExamWithTypingWordLimit() AndAlso IsWhatToTypeWordLimitReached() Then
            e.Handled = True
            Return
        End If

        If (My.MySettings.Default.ParaType = "Hindi" Or My.MySettings.Default.ParaType = "Hindi Court Matter" Or My.MySettings.Default.ParaType = "Hindi Remington Gail") And remingtonCheckbox.Checked Then
            remingtonKeyboardConverter.convertIntoRemingtonKeyboard(e, whereToType)
            ' Both branches mark the key handled so the raw character is never inserted; a space
            ' is appended directly, and its TextChanged then scores the finished word.
            If e.KeyChar <> " " Or e.KeyChar = Convert.ToChar(Keys.Back) Then
                e.Handled = True

            Else
                e.Handled = True
                whereToType.AppendText(" ")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scores the just-finished word at index typedWords - 2, stores the result in booleanArray,
    ''' refreshes the counters and returns its colour: green or red with the highlighter on, black
    ''' otherwise.
    ''' </summary>
    Private Function checkWord(given As String, typed As String) As Color
        If given = typed Then
            booleanArray(typedWords - 2) = True
            setCorrectIncorrectLabel()
            Return If(My.MySettings.Default.highlighter, Color.Green, Color.Black)

        Else
            Dim solution
            ' Paragraph words containing either of the resource strings daKeNeecheBindi or
            ' dhaKeNeecheBindi are compared with the converter's adjusted form of the word instead
            ' of the raw text.
            If given.Contains(My.Resources.daKeNeecheBindi) Or given.Contains(My.Resources.dhaKeNeecheBindi) Then
                solution = remingtonKeyboardConverter.adjust_Da_Ke_Neeche_Ki_Bindi_Dha_Ke_Neeche_Ki_Bindi(given)
                If solution = typed Then
                    booleanArray(typedWords - 2) = True
                    setCorrectIncorrectLabel()
                    Return If(My.MySettings.Default.highlighter, Color.Green, Color.Black)
                Else
                    booleanArray(typedWords - 2) = False
                    setCorrectIncorrectLabel()
                    Return If(My.MySettings.Default.highlighter, Color.Red, Color.Black)
                End If
            Else
                ' Any other mismatch is decided by the converter's character-level comparison, so
                ' a word can count as correct without being identical.
                Dim checkRemingtonWord = remingtonKeyboardConverter.checkWordCharacters(given, typed)
                If checkRemingtonWord Then
                    booleanArray(typedWords - 2) = True
                    setCorrectIncorrectLabel()
                    Return If(My.MySettings.Default.highlighter, Color.Green, Color.Black)
                Else
                    booleanArray(typedWords - 2) = False
                    setCorrectIncorrectLabel()
                    Return If(My.MySettings.Default.highlighter, Color.Red, Color.Black)
                End If
            End If

        End If

    End Function

    ''' <summary>
    ''' Recounts correct words from booleanArray up to the last finished word on every call, so
    ''' changes after backspacing are reflected; flags beyond that index are ignored.
    ''' </summary>
    Private Sub setCorrectIncorrectLabel()
        correctWordCount = 0
        For i As Integer = 0 To typedWords - 2
            If booleanArray(i) = True Then
                correctWordCount = correctWordCount + 1
            End If
        Next
        cw.Text = "Correct Words : " & correctWordCount

        ' Typed pieces minus correct minus the empty piece after the space: "ab cx " against "ab
        ' cd" gives 3 - 1 - 1 = 1 error.
        errorWordCount = totalTypedWord - correctWordCount - 1
        ewc.Text = "Error Words : " & errorWordCount
        ' Scrolls only when the current word moved to another line and currentLine lies between 1
        ' and a bound near the end; with last line index 39 and 10 visible lines the bound is 39 -
        ' 10 + 1 + 2 = 32.
        If currentLine > 0 And currentLine <= totalNoOfLinesPresentInRTB - totalNoOfLinesRTBcanHave + 1 + 2 Then
            If currentLine <> whatToType.GetLineFromCharIndex(cursorOnLineNo) Then
                ' ScrollToCaret follows whatToType's caret, which sits at the word selected in
                ' whereToType_TextChanged just before checkWord.
                If My.MySettings.Default.autoScroll Then whatToType.ScrollToCaret()
            End If

        End If
        currentLine = whatToType.GetLineFromCharIndex(cursorOnLineNo)
    End Sub

    '------------------------------------------------------------------------------------------------------------------------
    Private Sub aPlus_Click(sender As Object, e As EventArgs) Handles aPlus.Click
        ' Both boxes grow by one point together so source and typed text stay the same size, then
        ' the visible-line counts are remeasured as in calculateLineHeightAndLines.
        whatToType.Font = New Font(whatToType.Font.FontFamily, whatToType.Font.Size + 1, whatToType.Font.Style)
        whereToType.Font = New Font(whereToType.Font.FontFamily, whereToType.Font.Size + 1, whereToType.Font.Style)
        totalNoOfLinesRTBcanHave = CInt(whatToType.Height / whatToType.Font.GetHeight())

        whatToType.Select(whatToType.Text.Length - 1, 1)
        totalNoOfLinesPresentInRTB = whatToType.GetLineFromCharIndex(whatToType.SelectionStart)

        Dim getCharIndexFromPositionOfRtbStart As Integer = whatToType.GetCharIndexFromPosition(New Point(1, 1))
        Dim getCharIndexFromPositionOfRtbEnd As Integer = whatToType.GetCharIndexFromPosition(New Point(1, whatToType.Height - 1))
        Dim getLineFromCharIndexOfRtbStart As Integer = whatToType.GetLineFromCharIndex(getCharIndexFromPositionOfRtbStart)
        Dim getLineFromCharIndexOfRtbEnd As Integer = whatToType.GetLineFromCharIndex(getCharIndexFromPositionOfRtbEnd)
        Dim totalNoOfLinesOfRtbBox As Integer = getLineFromCharIndexOfRtbEnd - getLineFromCharIndexOfRtbStart
        totalNoOfLinesRTBcanHave = totalNoOfLinesOfRtbBox


        fontSizeLabel.Text = whatToType.Font.Size
        ' The new size is saved under the current paragraph type's font-size setting.
        setFontSizeOnMySetting()
    End Sub

    Private Sub aMinus_Click(sender As Object, e As EventArgs) Handles aMinus.Click
        ' Refuses when the size minus 2 would drop below 3: at 5 the size still falls to 4, at 4
        ' the message shows, so 4 is the smallest reachable size.
        If (whatToType.Font.Size - 2) < 3 Then
            MessageBox.Show("Least Font Size limit is reached.")
        Else
            whatToType.Font = New Font(whatToType.Font.FontFamily, whatToType.Font.Size - 1, whatToType.Font.Style)
            whereToType.Font = New Font(whereToType.Font.FontFamily, whereToType.Font.Size - 1, whereToType.Font.Style)
            totalNoOfLinesRTBcanHave = CInt(whatToType.Height / whatToType.Font.GetHeight())


            whatToType.Select(whatToType.Text.Length - 1, 1)
            totalNoOfLinesPresentInRTB = whatToType.GetLineFromCharIndex(whatToType.SelectionStart)

            Dim getCharIndexFromPositionOfRtbStart As Integer = whatToType.GetCharIndexFromPosition(New Point(1, 1))
            Dim getCharIndexFromPositionOfRtbEnd As Integer = whatToType.GetCharIndexFromPosition(New Point(1, whatToType.Height - 1))
            Dim getLineFromCharIndexOfRtbStart As Integer = whatToType.GetLineFromCharIndex(getCharIndexFromPositionOfRtbStart)
            Dim getLineFromCharIndexOfRtbEnd As Integer = whatToType.GetLineFromCharIndex(getCharIndexFromPositionOfRtbEnd)

            Dim totalNoOfLinesOfRtbBox As Integer = getLineFromCharIndexOfRtbEnd - getLineFromCharIndexOfRtbStart
            totalNoOfLinesRTBcanHave = totalNoOfLinesOfRtbBox
        End If

        fontSizeLabel.Text = whatToType.Font.Size
        setFontSizeOnMySetting()
    End Sub

    ''' <summary>
    ''' Three separate size settings are kept, one each for English, Krutidev and the other Hindi
    ''' types; setFontName and getFontSize read the same one back.
    ''' </summary>
    Private Sub setFontSizeOnMySetting()
        If My.MySettings.Default.ParaType = ParagraphType.English Then
            My.MySettings.Default.englishFontSize = CInt(whatToType.Font.Size)
        ElseIf My.MySettings.Default.ParaType = ParagraphType.Hindi_Krutidev Then
            My.MySettings.Default.krutidevFontSize = CInt(whatToType.Font.Size)
        Else
            My.MySettings.Default.hindiFontSize = CInt(whatToType.Font.Size)
        End If
    End Sub


    ''' <summary>
    ''' A newly picked family is applied at the saved size for the current paragraph type.
    ''' </summary>
    Private Sub fontCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles fontCB.SelectedIndexChanged
        Dim index As String = fontCB.SelectedItem
        setFontName(index)
    End Sub

    ''' <summary>
    ''' Both boxes get the same family, size and Regular style; If(fontFamilyName, "") turns Nothing
    ''' into an empty name.
    ''' </summary>
    Private Sub setFontName(fontFamilyName As String)
        If My.MySettings.Default.ParaType = "English" Or My.MySettings.Default.ParaType = "English Court Matter" Then
            whatToType.Font = New Font(If(fontFamilyName, ""), My.MySettings.Default.englishFontSize, FontStyle.Regular)
            whereToType.Font = New Font(If(fontFamilyName, ""), My.MySettings.Default.englishFontSize, FontStyle.Regular)
        ElseIf My.MySettings.Default.ParaType = "Hindi Krutidev" Then
            whatToType.Font = New Font(If(fontFamilyName, ""), My.MySettings.Default.krutidevFontSize, FontStyle.Regular)
            whereToType.Font = New Font(If(fontFamilyName, ""), My.MySettings.Default.krutidevFontSize, FontStyle.Regular)
        Else
            whatToType.Font = New Font(If(fontFamilyName, ""), My.MySettings.Default.hindiFontSize, FontStyle.Regular)
            whereToType.Font = New Font(If(fontFamilyName, ""), My.MySettings.Default.hindiFontSize, FontStyle.Regular)
        End If
    End Sub

    ''' <summary>
    ''' Same three-way choice of size setting as setFontName, returned in points.
    ''' </summary>
    Private Function getFontSize() As Integer
        If My.MySettings.Default.ParaType = "English" Or My.MySettings.Default.ParaType = "English Court Matter" Then
            Return My.MySettings.Default.englishFontSize
        ElseIf My.MySettings.Default.ParaType = "Hindi Krutidev" Then
            Return My.MySettings.Default.krutidevFontSize
        Else
            Return My.MySettings.Default.hindiFontSize
        End If

    End Function


    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub mainTypingForm_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        ' On resize only the rough height-based line count and the last-line index are refreshed;
        ' an empty box is skipped.
        If whatToType.Text = "" Then Return
        totalNoOfLinesRTBcanHave = CInt(whatToType.Height / whatToType.Font.GetHeight())
        whatToType.Select(whatToType.Text.Length - 1, 1)
        totalNoOfLinesPresentInRTB = whatToType.GetLineFromCharIndex(whatToType.SelectionStart)
    End Sub

    ''' <summary>
    ''' Stops and closes the MCI device so the sound does not go on after the form is gone.
    ''' </summary>
    Private Sub mainTypingForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        StopKeyboardSound()
    End Sub


    ''' <summary>
    ''' Replaces a box's content with justified RTF in the saved font; \fs takes half-points, so 16
    ''' pt becomes \fs32, and line breaks become \par.
    ''' </summary>
    Private Sub JustifyText1(rtb As RichTextBox)
        Dim plainText As String = rtb.Text

        ' Set font size in RTF
        Dim rtfContent As String = "{\rtf1\ansi\deff0{\fonttbl{\f0 " & My.MySettings.Default.fontName & ";}}\viewkind4\uc1\pard\qj" &
                "\f0\fs" & getFontSize() * 2 & " " & plainText.Replace(vbCrLf, "\par ") & "\par}"

        ' The box is identified by its Name; any other box is left untouched.
        If rtb.Name = "whatToType" Then
            rtb.Rtf = rtfContent ' to apply justified rtf
            setIndentationOfWhatToType()
        ElseIf rtb.Name = "whereToType" Then
            ' TextChanged is detached while the RTF is replaced so the rewrite is not scored as
            ' typing, then reattached.
            RemoveHandler rtb.TextChanged, AddressOf whereToType_TextChanged
            rtb.Rtf = rtfContent
            setIndentationOfWhereToType()
            rtb.SelectionStart = rtb.Text.Length
            rtb.ScrollToCaret()
            AddHandler rtb.TextChanged, AddressOf whereToType_TextChanged
        End If
        ' Reapplies the saved family and size after the RTF, because the RTF's own font table
        ' replaced the box font.
        setFontName(My.MySettings.Default.fontName)

    End Sub

    '-------------------------------Justify Text---------------------------------

    Private Sub submitExamAndSetData()
        ' The response text, backspace count and elapsed time are stored in settings, where the
        ' result forms can read them.
        My.MySettings.Default.userResponse = whereToType.Text
        My.MySettings.Default.backspaceCount = backspaceCount
        ' min holds every elapsed minute (65 for 3900 seconds) and the result forms add hour * 60 to it, so hour is 0.
        My.MySettings.Default.min = Int(totalSecond / 60)
        My.MySettings.Default.sec = totalSecond Mod 60
        My.MySettings.Default.hour = 0
        ' Each exam group opens its own result form, then this form closes, which also stops the
        ' keyboard sound through FormClosed; exams not listed use the same form as RRB and SSC.
        If My.MySettings.Default.chooseYourExam = ExamName.Highcourt_AG3 Or My.MySettings.Default.chooseYourExam = ExamName.Highcourt_JJA Then
            openForm(mpHighcourtResult)
            Me.Close()
        ElseIf My.MySettings.Default.chooseYourExam = ExamName.CPCT Or My.MySettings.Default.chooseYourExam = ExamName.Beltron Then
            openForm(typingResponse)
            Me.Close()

        ElseIf My.MySettings.Default.chooseYourExam = ExamName.UP_Police Or My.MySettings.Default.chooseYourExam = ExamName.UPPCL Or My.MySettings.Default.chooseYourExam = ExamName.UPSSSC Then
            openForm(upResults)
            Me.Close()

        ElseIf My.MySettings.Default.chooseYourExam = ExamName.RRB Or My.MySettings.Default.chooseYourExam = ExamName.SSC Then
            openForm(allInOneResult)
            Me.Close()

        Else
            openForm(allInOneResult)
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Like JustifyText1, but every character is written as an RTF Unicode escape and the caret
    ''' position is put back in whereToType.
    ''' </summary>
    Private Sub JustifyText(rtb As RichTextBox)
        rtb.SuspendLayout() ' Prevent flickering during RTF update

        ' Save caret position
        Dim selectionStart As Integer = rtb.SelectionStart

        ' Get plain text
        Dim plainText As String = rtb.Text

        ' Construct RTF content
        Dim rtfContent As String = "{\rtf1\ansi\deff0{\fonttbl{\f0 " & My.MySettings.Default.fontName & ";}}\viewkind4\uc1\pard\qj" &
                               "\f0\fs" & getFontSize() * 2 & " " & ConvertToRtfUnicode(plainText) & "\par}"

        ' Apply RTF content based on RichTextBox name
        If rtb.Name = "whatToType" Then
            rtb.Rtf = rtfContent ' Apply justified RTF
            setIndentationOfWhatToType()
        ElseIf rtb.Name = "whereToType" Then

            ' Set the caret position back to its original position
            RemoveHandler rtb.TextChanged, AddressOf whereToType_TextChanged
            ' Detaching TextChanged keeps the RTF replacement from being scored as typing.
            rtb.Rtf = rtfContent
            rtb.SelectionStart = selectionStart ' this line is causing cursor to go at start. 
            rtb.AppendText("") ' Trigger TextChanged event handler to apply text color
            AddHandler rtb.TextChanged, AddressOf whereToType_TextChanged
        End If

        ' Set font name
        setFontName(My.MySettings.Default.fontName)
    End Sub

    ' Function to convert a string to RTF Unicode format
    Private Function ConvertToRtfUnicode(input As String) As String
        Dim result As String = ""

        For Each ch As Char In input
            result &= "\u" & AscW(ch) & "?" ' Convert each character to Unicode character code and escape it
        Next

        Return result
    End Function
    '----------------------------------------------------------------------------

    Private Sub showHideScoreContainerPanel_CB_CheckedChanged(sender As Object, e As EventArgs) Handles showHideScoreContainerPanel_CB.CheckedChanged
        ' The score panel's visibility simply follows the checkbox.
        scoreContainerPanel.Visible = showHideScoreContainerPanel_CB.Checked
    End Sub

    Private Sub fullScreenBtn_Click(sender As Object, e As EventArgs) Handles fullScreenBtn.Click
        setFullScreenMode()
    End Sub

    ''' <summary>
    ''' Toggles the mode and the buttons' labels and visibility; Load calls it once to start some
    ''' exams in full screen.
    ''' </summary>
    Private Sub setFullScreenMode()
        fullScreenMode = Not fullScreenMode
        If fullScreenMode Then
            fullScreenBtn.Text = "Exit Full Screen"
            submitBtnOnFullScreen.Visible = True
        Else
            fullScreenBtn.Text = "Full Screen"
            submitBtnOnFullScreen.Visible = False
        End If
        enableDisableFullScreenMode(fullScreenMode)
    End Sub

    ''' <summary>
    ''' Switches the layout between normal and full screen by rewriting the first few row and column
    ''' styles of four table panels; styles past the indices handled here stay as they are.
    ''' </summary>
    Private Sub enableDisableFullScreenMode(fsm As Boolean)
        Dim rowStyleCollectionOfTLP1 As TableLayoutRowStyleCollection = TableLayoutPanel1.RowStyles
        Dim rowStyleCollectionCounter As Integer = 0
        For Each rowStyle As RowStyle In rowStyleCollectionOfTLP1
            If rowStyleCollectionCounter = 0 Then
                rowStyle.SizeType = SizeType.Percent
                ' TableLayoutPanel1: rows 0 and 2 collapse to 0 and row 1 takes 100 percent in
                ' full screen; otherwise 15 percent, 85 percent and 25 pixels.
                rowStyle.Height = If(fsm, 0, 15)

            ElseIf rowStyleCollectionCounter = 1 Then
                rowStyle.SizeType = SizeType.Percent
                rowStyle.Height = If(fsm, 100, 85)
            ElseIf rowStyleCollectionCounter = 2 Then
                rowStyle.SizeType = SizeType.Absolute
                rowStyle.Height = If(fsm, 0, 25)

            End If
            rowStyleCollectionCounter = rowStyleCollectionCounter + 1

        Next

        ' TableLayoutPanel2 and TableLayoutPanel5 give the first column 100 percent and the second
        ' 0 in full screen, instead of 80 and 20.
        Dim columnStyleCollectionOfTLP2 As TableLayoutColumnStyleCollection = TableLayoutPanel2.ColumnStyles
        Dim columnStyleCollectionCounter As Integer = 0

        For Each columnStyle As ColumnStyle In columnStyleCollectionOfTLP2
            If columnStyleCollectionCounter = 0 Then
                columnStyle.SizeType = SizeType.Percent
                columnStyle.Width = If(fsm, 100, 80)

            ElseIf columnStyleCollectionCounter = 1 Then
                columnStyle.SizeType = SizeType.Percent
                columnStyle.Width = If(fsm, 0, 20)
            End If
            columnStyleCollectionCounter = columnStyleCollectionCounter + 1
        Next


        Dim columnStyleCollectionOfTLP5 As TableLayoutColumnStyleCollection = TableLayoutPanel5.ColumnStyles
        columnStyleCollectionCounter = 0

        For Each columnStyle As ColumnStyle In columnStyleCollectionOfTLP5
            If columnStyleCollectionCounter = 0 Then
                columnStyle.SizeType = SizeType.Percent
                columnStyle.Width = If(fsm, 100, 80)

            ElseIf columnStyleCollectionCounter = 1 Then
                columnStyle.SizeType = SizeType.Percent
                columnStyle.Width = If(fsm, 0, 20)
            End If
            columnStyleCollectionCounter = columnStyleCollectionCounter + 1
        Next

        ' Paragraph rows are 37/37/26 percent normally; in full screen BSF and PrintMode use
        ' 0/95/5, other exams 47.5/47.5/5.
        Dim rowStyleCollectionOfParagraphTLP As TableLayoutRowStyleCollection = paragraphTableLayoutPanel.RowStyles
        Dim rowStyleCollectionCounterOfParagraphTLP As Integer = 0
        For Each rowStyle As RowStyle In rowStyleCollectionOfParagraphTLP
            If rowStyleCollectionCounterOfParagraphTLP = 0 Then
                rowStyle.SizeType = SizeType.Percent
                rowStyle.Height = If(fsm, If(My.MySettings.Default.chooseYourExam = ExamName.BSF Or My.MySettings.Default.chooseYourExam = ExamName.PrintMode, 0, 47.5), 37)
            ElseIf rowStyleCollectionCounterOfParagraphTLP = 1 Then
                rowStyle.SizeType = SizeType.Percent
                rowStyle.Height = If(fsm, If(My.MySettings.Default.chooseYourExam = ExamName.BSF Or My.MySettings.Default.chooseYourExam = ExamName.PrintMode, 95, 47.5), 37)
            ElseIf rowStyleCollectionCounterOfParagraphTLP = 2 Then
                rowStyle.SizeType = SizeType.Percent
                rowStyle.Height = If(fsm, 5, 26)
            End If
            rowStyleCollectionCounterOfParagraphTLP = rowStyleCollectionCounterOfParagraphTLP + 1
        Next
    End Sub

    ''' <summary>
    ''' Same submit-or-pause flow as submit_Click, reached from the button shown only in full
    ''' screen.
    ''' </summary>
    Private Sub submitBtnOnFullScreen_Click(sender As Object, e As EventArgs) Handles submitBtnOnFullScreen.Click
        Timer1.Enabled = False
        SyncKeyboardSoundWithTimer()
        Dim result1 As DialogResult = MessageBox.Show("Would You like to Submit the test. Click ""Yes"" for Submit ""No"" for Pause", "Sumbit/Pause", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result1 = DialogResult.Yes Then
            submitExamAndSetData()
        Else
            submit.Text = "Resume"
        End If
    End Sub

    ''' <summary>
    ''' Exports the paragraph currently loaded, after special-character removal, space collapsing
    ''' and the word limit, to a one-paragraph PDF; any failure is reported in a message box.
    ''' </summary>
    Private Sub createPdf_Click(sender As Object, e As EventArgs) Handles createPdf.Click
        Try
            ' The default name joins the paragraph type and the selected item name, for example
            ' "English_Para 1".
            Dim defaultFileName As String = My.MySettings.Default.ParaType & "_" & selectedParagraphCB.SelectedItem
            Dim pdfSaveDialog As New SaveFileDialog
            pdfSaveDialog.Title = "Save PDF"
            pdfSaveDialog.Filter = "PDF Files (*.pdf)|*.pdf"
            pdfSaveDialog.DefaultExt = "pdf"
            pdfSaveDialog.AddExtension = True
            pdfSaveDialog.FileName = defaultFileName & ".pdf"
            pdfSaveDialog.OverwritePrompt = True

            If pdfSaveDialog.ShowDialog() <> DialogResult.OK Then
                Return
            End If

            Dim outputPath As String = pdfSaveDialog.FileName
            Dim pdfWriter As SimplePdfWriter = newParagraphPdfWriter()

            Dim sourceParagraphContent As String = paragraphContent
            pdfWriter.AddParagraph(defaultFileName, sourceParagraphContent)
            pdfWriter.Save(outputPath)

            MessageBox.Show("PDF successfully created." & vbCrLf & vbCrLf & "Saved at:" & vbCrLf & outputPath,
                    "PDF Created", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Unable to create PDF." & vbCrLf & vbCrLf & ex.Message,
                    "PDF Error", MessageBoxButtons.OK, MessageBoxIcon.[Error])
        End Try
    End Sub

    ''' <summary>
    ''' A PDF writer set up as every paragraph PDF is written (createPdf and CreateMultiplePdf).
    ''' </summary>
    Public Shared Function newParagraphPdfWriter() As SimplePdfWriter
        Dim pdfWriter As New SimplePdfWriter()
            pdfWriter.SetShowCumulativeWordCount(True)
            pdfWriter.SetFont("Nirmala UI", 14)
            pdfWriter.SetWatermark("www.ixraliatyping.com", 14)
            pdfWriter.SetMargins(50, 50, 50, 55)
            pdfWriter.SetLineSpacing(1.15)
            pdfWriter.SetDisclaimer(
                "This PDF was generated using the Ixralia Typing Application from content supplied or selected by the user. " &
                "The user is solely responsible for reviewing and verifying the accuracy, completeness, spelling, and suitability " &
                "of the content before relying on, distributing, or publishing this document. " &
                "Ixralia Typing Application and www.ixraliatyping.com make no representation or warranty regarding the content " &
                "and disclaim responsibility for errors or omissions in material.")
        Return pdfWriter
    End Function

    ''' <summary>
    ''' Does nothing when the sound file is missing; otherwise flips and saves the preference at
    ''' once, then stops the sound or starts it if the timer is running.
    ''' </summary>
    Private Sub keyboardSound_Click(sender As Object, e As EventArgs) Handles keyboardSound.Click
        Dim keyboardSoundPath As String = Path.Combine(Application.StartupPath, Path.Combine("Other Files", "keyboardSound.mp3"))
        If Not IO.File.Exists(keyboardSoundPath) Then
            Return
        End If

        keyboardSoundEnabled = Not keyboardSoundEnabled
        My.MySettings.Default.keyboardSoundEnabled = keyboardSoundEnabled
        My.MySettings.Default.Save()
        UpdateKeyboardSoundButton()

        If Not keyboardSoundEnabled Then
            StopKeyboardSound()
        Else
            SyncKeyboardSoundWithTimer()
        End If
    End Sub

    ''' <summary>
    ''' The sound plays only while it is enabled and Timer1 runs; every change to Timer1.Enabled is
    ''' followed by this call.
    ''' </summary>
    Private Sub SyncKeyboardSoundWithTimer()
        If keyboardSoundEnabled AndAlso Timer1.Enabled Then
            StartKeyboardSound()
        Else
            StopKeyboardSound()
        End If
    End Sub

    ''' <summary>
    ''' Opens the MP3 as an "mpegvideo" MCI device under the alias and plays it on repeat; the
    ''' playing flag is set only after play succeeds.
    ''' </summary>
    Private Sub StartKeyboardSound()
        If keyboardSoundPlaying Then
            Return
        End If

        Dim keyboardSoundPath As String = Path.Combine(Application.StartupPath, Path.Combine("Other Files", "keyboardSound.mp3"))
        If Not IO.File.Exists(keyboardSoundPath) Then
            Return
        End If

        ' The path is quoted so spaces in the install folder do not split the MCI command.
        Dim openResult As Integer = mciSendString($"open ""{keyboardSoundPath}"" type mpegvideo alias {keyboardSoundAlias}", Nothing, 0, IntPtr.Zero)
        If openResult <> 0 Then
            Return
        End If

        Dim playResult As Integer = mciSendString($"play {keyboardSoundAlias} repeat", Nothing, 0, IntPtr.Zero)
        If playResult <> 0 Then
            ' When play fails the alias is closed again so a later open can reuse it; when open
            ' fails there is nothing to close.
            mciSendString($"close {keyboardSoundAlias}", Nothing, 0, IntPtr.Zero)
        Else
            keyboardSoundPlaying = True
            UpdateKeyboardSoundButton()
        End If
    End Sub

    ''' <summary>
    ''' Stop and close are sent only while playing, but the flag and button are refreshed on every
    ''' call, so it can be called at any time.
    ''' </summary>
    Private Sub StopKeyboardSound()
        If keyboardSoundPlaying Then
            mciSendString($"stop {keyboardSoundAlias}", Nothing, 0, IntPtr.Zero)
            mciSendString($"close {keyboardSoundAlias}", Nothing, 0, IntPtr.Zero)
        End If

        keyboardSoundPlaying = False
        UpdateKeyboardSoundButton()
    End Sub

    ''' <summary>
    ''' The icon and tooltip follow the enabled preference, not whether the sound is playing at that
    ''' moment.
    ''' </summary>
    Private Sub UpdateKeyboardSoundButton()
        keyboardSound.BackgroundImage = If(keyboardSoundEnabled, My.Resources.volume_up, My.Resources.mute)
        tip.SetToolTip(keyboardSound, If(keyboardSoundEnabled, "Exam hall keyboard sound is enabled. It plays while the timer runs. Click to turn it off.", "Exam hall keyboard sound is off. Click to turn it on."))
    End Sub

    ''' <summary>
    ''' Night mode is saved immediately and applied to the whole form.
    ''' </summary>
    Private Sub dayNightMode_Click(sender As Object, e As EventArgs) Handles dayNightMode.Click
        nightModeEnabled = Not nightModeEnabled
        My.MySettings.Default.mainTypingFormNightMode = nightModeEnabled
        My.MySettings.Default.Save()
        ApplyMainFormTheme()
        UpdateDayNightModeToolTip()
    End Sub

    Private Sub UpdateDayNightModeToolTip()
        tip.SetToolTip(dayNightMode, If(nightModeEnabled, "Dark mode is on. Click to switch to light mode.", "Light mode is on. Click to switch to dark mode."))
    End Sub

    ''' <summary>
    ''' Night mode recolours the whole control tree and then whereToType; day mode restores the
    ''' captured colours. Either way whatToType is repainted and its current word highlighted again.
    ''' </summary>
    Private Sub ApplyMainFormTheme()
        Dim isNightModeSelected As Boolean = nightModeEnabled

        If Not originalThemeCaptured Then
            CaptureOriginalTheme(Me)
        End If

        If isNightModeSelected Then
            ApplyNightThemeToControl(Me)
            whereToType.BackColor = Color.Black
            whereToType.ForeColor = Color.White
        Else
            RestoreOriginalTheme(Me)
        End If

        ApplyTypingAreaTheme(True)

        ' The button shows the mode a click switches to: the day icon while night mode is on.
        dayNightMode.BackgroundImage = If(isNightModeSelected, My.Resources.day_mode, My.Resources.night_mode)
        dayNightMode.BackgroundImageLayout = ImageLayout.Stretch
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Sets whatToType's colours for the current mode, optionally resets the text colour of every
    ''' character, restores the selection, and highlights the current word when the highlighter is
    ''' on.
    ''' </summary>
    Private Sub ApplyTypingAreaTheme(Optional resetTextColor As Boolean = False)
        ' Returns until CaptureOriginalTheme has recorded whatToType, because the day colours come
        ' from that snapshot.
        If Not originalThemeCaptured OrElse Not originalBackColors.ContainsKey(whatToType) Then
            Return
        End If

        Dim typingAreaBackColor As Color = If(nightModeEnabled, Color.Black, originalBackColors(whatToType))
        Dim typingAreaForeColor As Color = If(nightModeEnabled, Color.White, originalForeColors(whatToType))
        ' The selection is saved because SelectAll is needed to recolour every character; it is
        ' restored afterwards, clamped to the text length.
        Dim selectionStartIndex As Integer = whatToType.SelectionStart
        Dim selectionLengthValue As Integer = whatToType.SelectionLength

        whatToType.BackColor = typingAreaBackColor
        whatToType.ForeColor = typingAreaForeColor

        If whatToType.TextLength > 0 Then
            whatToType.SelectAll()
            whatToType.SelectionBackColor = typingAreaBackColor

            If resetTextColor Then
                whatToType.SelectionColor = typingAreaForeColor
            End If

            whatToType.SelectionLength = 0
            whatToType.Select(Math.Min(selectionStartIndex, whatToType.TextLength), Math.Min(selectionLengthValue, whatToType.TextLength - Math.Min(selectionStartIndex, whatToType.TextLength)))
        End If

        If My.MySettings.Default.highlighter AndAlso whatToTypeArray IsNot Nothing AndAlso spaceIndex IsNot Nothing AndAlso whatToTypeArray.Length > 0 Then
            ' The current word index is clamped to the paragraph, and its span is worked out from
            ' spaceIndex: for "ab cd ef" and typedWords 2 the index is 1, start 3, end 5, "cd".
            Dim currentWordIndex As Integer = Math.Max(0, Math.Min(typedWords - 1, whatToTypeArray.Length - 1))
            Dim currentWordStartIndex As Integer = If(currentWordIndex = 0, 0, spaceIndex(currentWordIndex) + 1)
            Dim currentWordEndIndex As Integer = If(currentWordIndex < whatToTypeArray.Length - 1, spaceIndex(currentWordIndex + 1), whatToType.TextLength)

            If currentWordEndIndex > currentWordStartIndex Then
                whatToType.Select(currentWordStartIndex, currentWordEndIndex - currentWordStartIndex)
                whatToType.SelectionBackColor = Color.Yellow
                whatToType.SelectionColor = Color.Blue
                ' Collapsing the selection leaves the caret at the word start, with no visible
                ' selection over the highlight.
                whatToType.SelectionLength = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records each control's colours depth-first, and for buttons whether visual-style back colour
    ''' is used. The pause and dayNightMode buttons and their children are skipped, and a control
    ''' already recorded keeps its first snapshot, so a later call cannot overwrite day colours with
    ''' night ones.
    ''' </summary>
    Private Sub CaptureOriginalTheme(targetControl As Control)
        If targetControl Is pause OrElse targetControl Is dayNightMode Then Return

        If Not originalForeColors.ContainsKey(targetControl) Then
            originalForeColors.Add(targetControl, targetControl.ForeColor)
            originalBackColors.Add(targetControl, targetControl.BackColor)

            If TypeOf targetControl Is Button Then
                Dim currentButton As Button = DirectCast(targetControl, Button)
                originalButtonVisualStyles.Add(currentButton, currentButton.UseVisualStyleBackColor)
            End If
        End If

        For Each childControl As Control In targetControl.Controls
            CaptureOriginalTheme(childControl)
        Next

        originalThemeCaptured = True
    End Sub

    ''' <summary>
    ''' Puts back the recorded colours with the same exclusions; controls that were not recorded
    ''' keep their current colours.
    ''' </summary>
    Private Sub RestoreOriginalTheme(targetControl As Control)
        If targetControl Is pause OrElse targetControl Is dayNightMode Then Return

        If originalForeColors.ContainsKey(targetControl) Then
            targetControl.ForeColor = originalForeColors(targetControl)
            targetControl.BackColor = originalBackColors(targetControl)

            If TypeOf targetControl Is Button Then
                Dim currentButton As Button = DirectCast(targetControl, Button)
                currentButton.UseVisualStyleBackColor = originalButtonVisualStyles(currentButton)
            End If
        End If

        For Each childControl As Control In targetControl.Controls
            RestoreOriginalTheme(childControl)
        Next
    End Sub

    ''' <summary>
    ''' Gives every control white text and picks a background by type, skipping pause, dayNightMode
    ''' and their children.
    ''' </summary>
    Private Sub ApplyNightThemeToControl(targetControl As Control)
        If targetControl Is pause OrElse targetControl Is dayNightMode Then Return

        targetControl.ForeColor = Color.White

        ' Visual-style back colour is turned off, or the button would ignore the dim gray
        ' BackColor.
        If TypeOf targetControl Is Button Then
            targetControl.BackColor = Color.DimGray
            DirectCast(targetControl, Button).UseVisualStyleBackColor = False
        ElseIf TypeOf targetControl Is Label Then
            ' Labels become transparent so they show the black parent behind them; applicationName
            ' keeps its own background.
            If targetControl.Name <> "applicationName" Then
                targetControl.BackColor = Color.Transparent
            End If
        Else
            targetControl.BackColor = Color.Black
        End If

        For Each childControl As Control In targetControl.Controls
            ApplyNightThemeToControl(childControl)
        Next
    End Sub

End Class
