' Routes clicks and combo-box changes on the exam selection form to shared helpers, and keeps each
' group's exam settings saved to file. Exam buttons pass their group's language and time combos,
' plus an exam name and group name, to setSelectedExamSettings. Practice buttons either open a
' keyboard layout form or call setSelectedExamPracticeSettings. Any language or time change
' rebuilds that group's entry in examTypeMap through getExamSelectionBeanObject, then writes the
' whole map with createExamSettingFile. The two bean classes below hold that data: a group entry
' carries a language, a time in minutes and an array of per-exam options.
Imports System.ComponentModel
Imports System.Management

Partial Public Class examSelection
    Inherits System.Windows.Forms.Form

    ' This code is created by selecting the button
    Private Sub englishLearningPracticeBtn_Click(sender As Object, e As EventArgs)
        ' The exam label is written to user settings before the layout form opens, so the stored
        ' label is already in place when that form appears.
        My.Settings.chooseYourExam = "English Learning Practice"
        openForm(EnglishKeyboardLayout)
    End Sub

    ' This code is created by selecting the button
    Private Sub englishTestPracticeBtn_Click(sender As Object, e As EventArgs)
        My.Settings.chooseYourExam = "English Test Practice"
        ' English, Hindi and Krutidev test practice all open typingOptionNormal; what differs
        ' between them here is the label stored in chooseYourExam.
        openForm(typingOptionNormal)
    End Sub

    ' This code is created by selecting the button
    Private Sub hindiMangalLearningPracticeBtn_Click(sender As Object, e As EventArgs)
        My.Settings.chooseYourExam = "Hindi Learning Practice"
        openForm(RemingtonKeyboardLayout)
    End Sub

    ' This code is created by selecting the button
    Private Sub hindiMangalTestPracticeBtn_Click(sender As Object, e As EventArgs)
        My.Settings.chooseYourExam = "Hindi Test Practice"
        openForm(typingOptionNormal)
    End Sub

    ' This code is created by selecting the button
    Private Sub hindiKrutidevLearningPracticeBtn_Click(sender As Object, e As EventArgs)
        ' No label is written here, so chooseYourExam keeps whatever value an earlier selection
        ' left in it.
        openForm(KrutidevKeyboardLayout)
    End Sub

    ' This code is created by selecting the button
    Private Sub hindiKrutidevTestPracticeBtn_Click(sender As Object, e As EventArgs)
        My.Settings.chooseYourExam = "Krutidev Test Practice"
        openForm(typingOptionNormal)
    End Sub

    ' This code is created by selecting the button
    Private Sub mpHighcourtJJABtn_Click(sender As Object, e As EventArgs)
        My.Settings.chooseYourExam = "MP High Court"
        ' The roll number is cleared and the backspace-counting flag is set to True for this exam,
        ' whereas the SSC handler below sets it to False; both values are written before
        ' typingOption opens.
        My.Settings.rollNo = ""
        My.Settings.backspaceTypeCurrentBackspaceNotCount = True
        openForm(typingOption)
    End Sub

    Private Sub sscButton_Click(sender As Object, e As EventArgs)
        My.Settings.chooseYourExam = "SSC"
        My.Settings.rollNo = ""
        My.Settings.backspaceTypeCurrentBackspaceNotCount = False
        openForm(typingOption)
    End Sub

    Private Sub rrbNtpcButton_Click_1(sender As Object, e As EventArgs) Handles rrbNtpcButton.Click
        ' Each All India exam passes the same languageCB_allIndia and timeCB_allIndia pair; only
        ' the ExamName differs between these four handlers.
        setSelectedExamSettings(languageCB_allIndia, timeCB_allIndia, ExamName.RRB, ExamGroupName.AllIndia)
    End Sub

    Private Sub sscButton_Click_1(sender As Object, e As EventArgs) Handles sscButton.Click
        setSelectedExamSettings(languageCB_allIndia, timeCB_allIndia, ExamName.SSC, ExamGroupName.AllIndia)
    End Sub

    Private Sub bsf_Click(sender As Object, e As EventArgs) Handles bsf.Click
        setSelectedExamSettings(languageCB_allIndia, timeCB_allIndia, ExamName.BSF, ExamGroupName.AllIndia)
    End Sub

    Private Sub otherExamButton_Click_1(sender As Object, e As EventArgs) Handles otherExamButton.Click
        setSelectedExamSettings(languageCB_allIndia, timeCB_allIndia, ExamName.AllInOne, ExamGroupName.AllIndia)
    End Sub

    Private Sub mpHighcourtButton_Click(sender As Object, e As EventArgs) Handles mpHighcourtButton.Click
        ' MP exams share the MP combo pair, just as the Bihar, UP and other-exam handlers below
        ' pair their own group's combos with the matching ExamGroupName; keep combo pair and group
        ' name in step when adding a button.
        setSelectedExamSettings(languageCB_MP, timeCB_MP, ExamName.Highcourt_AG3, ExamGroupName.MP)
    End Sub


    Private Sub mpHighcourtJJABtn_Click_1(sender As Object, e As EventArgs) Handles mpHighcourtJJABtn.Click
        setSelectedExamSettings(languageCB_MP, timeCB_MP, ExamName.Highcourt_JJA, ExamGroupName.MP)
    End Sub

    Private Sub cpctButton_Click_1(sender As Object, e As EventArgs) Handles cpctButton.Click
        setSelectedExamSettings(languageCB_MP, timeCB_MP, ExamName.CPCT, ExamGroupName.MP)
    End Sub

    Private Sub mpPoliceBtn_Click(sender As Object, e As EventArgs) Handles mpPoliceBtn.Click
        setSelectedExamSettings(languageCB_MP, timeCB_MP, ExamName.MP_Police, ExamGroupName.MP)
    End Sub

    Private Sub biharBeltronBtn_Click(sender As Object, e As EventArgs) Handles biharBeltronBtn.Click
        setSelectedExamSettings(languageCB_bihar, timeCB_bihar, ExamName.Beltron, ExamGroupName.Bihar)
    End Sub

    Private Sub biharCivilCourtBtn_Click(sender As Object, e As EventArgs) Handles biharCivilCourtBtn.Click
        setSelectedExamSettings(languageCB_bihar, timeCB_bihar, ExamName.CivilCourt, ExamGroupName.Bihar)
    End Sub

    Private Sub upAllahabadHighcourtBtn_Click(sender As Object, e As EventArgs) Handles upAllahabadHighcourtBtn.Click
        setSelectedExamSettings(languageCB_up, timeCB_up, ExamName.Allahabad_Highcourt, ExamGroupName.UP)
    End Sub

    Private Sub upPoliceBtn_Click(sender As Object, e As EventArgs) Handles upPoliceBtn.Click
        setSelectedExamSettings(languageCB_up, timeCB_up, ExamName.UP_Police, ExamGroupName.UP)
    End Sub

    Private Sub upssscBtn_Click(sender As Object, e As EventArgs) Handles upssscBtn.Click
        setSelectedExamSettings(languageCB_up, timeCB_up, ExamName.UPSSSC, ExamGroupName.UP)
    End Sub

    Private Sub uppclBtn_Click(sender As Object, e As EventArgs) Handles uppclBtn.Click
        setSelectedExamSettings(languageCB_up, timeCB_up, ExamName.UPPCL, ExamGroupName.UP)
    End Sub

    Private Sub otherExamPrintModeBtn_Click(sender As Object, e As EventArgs) Handles otherExamPrintModeBtn.Click
        setSelectedExamSettings(languageCB_otherExam, timeCB_otherExam, ExamName.PrintMode, ExamGroupName.OtherExam)
    End Sub

    Private Sub liveTestBtn_Click(sender As Object, e As EventArgs) Handles liveTestBtn.Click
        Try
            ' UseShellExecute must be True so the address is handed to the shell and opens in the
            ' default browser; on .NET Core and later its default is False, and the address could
            ' not be started directly.
            Dim startInfo As New ProcessStartInfo("https://examsite.example/live-typing-test") With {
                .UseShellExecute = True
            }
            Process.Start(startInfo)
        Catch ex As Exception
            ' Any failure to launch is shown to the user instead of propagating out of the click
            ' handler.
            MessageBox.Show("Unable to open live typing test: " & ex.Message)
        End Try
    End Sub

    Private Sub languageCB_allIndia_SelectedIndexChanged(sender As Object, e As EventArgs) Handles languageCB_allIndia.SelectedIndexChanged
        ' The map entry is replaced before the file is written, so createExamSettingFile saves the
        ' map including this change; the time handler for the same group rebuilds the same entry
        ' from both combos.
        examTypeMap(ExamGroupName.AllIndia) = getExamSelectionBeanObject(ExamGroupName.AllIndia, languageCB_allIndia, timeCB_allIndia)
        createExamSettingFile(examTypeMap)
    End Sub

    Private Sub languageCB_MP_SelectedIndexChanged(sender As Object, e As EventArgs) Handles languageCB_MP.SelectedIndexChanged
        examTypeMap(ExamGroupName.MP) = getExamSelectionBeanObject(ExamGroupName.MP, languageCB_MP, timeCB_MP)
        createExamSettingFile(examTypeMap)
    End Sub

    Private Sub languageCB_bihar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles languageCB_bihar.SelectedIndexChanged
        examTypeMap(ExamGroupName.Bihar) = getExamSelectionBeanObject(ExamGroupName.Bihar, languageCB_bihar, timeCB_bihar)
        createExamSettingFile(examTypeMap)
    End Sub

    Private Sub languageCB_up_SelectedIndexChanged(sender As Object, e As EventArgs) Handles languageCB_up.SelectedIndexChanged
        examTypeMap(ExamGroupName.UP) = getExamSelectionBeanObject(ExamGroupName.UP, languageCB_up, timeCB_up)
        createExamSettingFile(examTypeMap)
    End Sub

    Private Sub languageCB_otherExam_SelectedIndexChanged(sender As Object, e As EventArgs) Handles languageCB_otherExam.SelectedIndexChanged
        examTypeMap(ExamGroupName.OtherExam) = getExamSelectionBeanObject(ExamGroupName.OtherExam, languageCB_otherExam, timeCB_otherExam)
        createExamSettingFile(examTypeMap)
    End Sub

    ''' <summary>
    ''' Changing the time combo rebuilds the whole group entry from both combos, so the saved
    ''' language and time come from one read of the pair.
    ''' </summary>
    Private Sub timeCB_allIndia_SelectedIndexChanged(sender As Object, e As EventArgs) Handles timeCB_allIndia.SelectedIndexChanged
        examTypeMap(ExamGroupName.AllIndia) = getExamSelectionBeanObject(ExamGroupName.AllIndia, languageCB_allIndia, timeCB_allIndia)
        createExamSettingFile(examTypeMap)
    End Sub

    Private Sub timeCB_MP_SelectedIndexChanged(sender As Object, e As EventArgs) Handles timeCB_MP.SelectedIndexChanged
        examTypeMap(ExamGroupName.MP) = getExamSelectionBeanObject(ExamGroupName.MP, languageCB_MP, timeCB_MP)
        createExamSettingFile(examTypeMap)
    End Sub

    Private Sub timeCB_bihar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles timeCB_bihar.SelectedIndexChanged
        examTypeMap(ExamGroupName.Bihar) = getExamSelectionBeanObject(ExamGroupName.Bihar, languageCB_bihar, timeCB_bihar)
        createExamSettingFile(examTypeMap)
    End Sub

    Private Sub timeCB_up_SelectedIndexChanged(sender As Object, e As EventArgs) Handles timeCB_up.SelectedIndexChanged
        examTypeMap(ExamGroupName.UP) = getExamSelectionBeanObject(ExamGroupName.UP, languageCB_up, timeCB_up)
        createExamSettingFile(examTypeMap)
    End Sub

    Private Sub timeCB_otherExam_SelectedIndexChanged(sender As Object, e As EventArgs) Handles timeCB_otherExam.SelectedIndexChanged
        examTypeMap(ExamGroupName.OtherExam) = getExamSelectionBeanObject(ExamGroupName.OtherExam, languageCB_otherExam, timeCB_otherExam)
        createExamSettingFile(examTypeMap)
    End Sub

    Private Sub moreSetting_allIndia_Click(sender As Object, e As EventArgs) Handles moreSetting_allIndia.Click
        ' The group is recorded before moreSettingsForm opens, so which group's button was pressed
        ' is already set when that form is shown.
        setWhoPressedMoreSettingButton(ExamGroupName.AllIndia)
        openForm(moreSettingsForm)
    End Sub

    Private Sub moreSetting_MP_Click(sender As Object, e As EventArgs) Handles moreSetting_MP.Click
        setWhoPressedMoreSettingButton(ExamGroupName.MP)
        openForm(moreSettingsForm)
    End Sub

    Private Sub moreSetting_bihar_Click(sender As Object, e As EventArgs) Handles moreSetting_bihar.Click
        setWhoPressedMoreSettingButton(ExamGroupName.Bihar)
        openForm(moreSettingsForm)
    End Sub

    Private Sub moreSetting_up_Click(sender As Object, e As EventArgs) Handles moreSetting_up.Click
        setWhoPressedMoreSettingButton(ExamGroupName.UP)
        openForm(moreSettingsForm)
    End Sub

    Private Sub moreSetting_otherExam_Click(sender As Object, e As EventArgs) Handles moreSetting_otherExam.Click
        setWhoPressedMoreSettingButton(ExamGroupName.OtherExam)
        openForm(moreSettingsForm)
    End Sub

    Private Sub englishLearningPracticeBtn_Click_1(sender As Object, e As EventArgs) Handles englishLearningPracticeBtn.Click
        ' This wired handler opens the layout form without writing chooseYourExam, unlike the
        ' englishLearningPracticeBtn_Click method above.
        openForm(EnglishKeyboardLayout)
    End Sub

    Private Sub englishTestPracticeBtn_Click_1(sender As Object, e As EventArgs) Handles englishTestPracticeBtn.Click
        ' Test practice pairs an ExamName with a ParagraphType: English with English, Hindi with
        ' Hindi, and Krutidev with Hindi_Krutidev.
        setSelectedExamPracticeSettings(ExamName.English_Practice, ParagraphType.English)
    End Sub

    Private Sub hindiMangalLearningPracticeBtn_Click_1(sender As Object, e As EventArgs) Handles hindiMangalLearningPracticeBtn.Click
        openForm(RemingtonKeyboardLayout)
    End Sub

    Private Sub hindiMangalTestPracticeBtn_Click_1(sender As Object, e As EventArgs) Handles hindiMangalTestPracticeBtn.Click
        setSelectedExamPracticeSettings(ExamName.Hindi_Practice, ParagraphType.Hindi)
    End Sub

    Private Sub hindiKrutidevLearningPracticeBtn_Click_1(sender As Object, e As EventArgs) Handles hindiKrutidevLearningPracticeBtn.Click
        openForm(KrutidevKeyboardLayout)
    End Sub

    Private Sub hindiKrutidevTestPracticeBtn_Click_1(sender As Object, e As EventArgs) Handles hindiKrutidevTestPracticeBtn.Click
        setSelectedExamPracticeSettings(ExamName.Krutidev_Practice, ParagraphType.Hindi_Krutidev)
    End Sub

    ''' <summary>
    ''' Builds a replacement entry for one group. Language and time come from the combos, and the
    ''' exams list is carried over from the existing entry unchanged. The map is first refreshed in
    ''' place from the file, so what More... saved there is kept when the caller writes it back.
    ''' </summary>
    Private Function getExamSelectionBeanObject(examType As String, languageCB As ComboBox, timeCB As ComboBox) As ExamSelectionGroupBean
        ' Keys read from the file are added or replaced in examTypeMap, and keys absent from the
        ' file are left as they are, since the loop never removes anything.
        For Each saved In UtilityMethods.createOrReadFileAndSaveExamSetting()
            examTypeMap(saved.Key) = saved.Value
        Next
        ' Get user-selected values from the ComboBoxes
        Dim language As Object = If(languageCB.SelectedItem = Nothing, examTypeMap(examType).language, languageCB.SelectedItem)
        ' Time uses the same fallback; a selected item such as "15 Minutes" goes through getMinute
        ' and becomes 15.
        Dim time As Integer = If(timeCB.SelectedItem = Nothing, examTypeMap(examType).time, getMinute(timeCB.SelectedItem))
        ' Create and return the ExamSelectionBean object
        Return ExamSelectionGroupBean.createObjectByWithKeywordWithoutOptionalValues(language, time, examTypeMap(examType).exams)
    End Function

    Private Function getMinute(minuteInString As String) As Integer
        ' Takes the text before the first space and converts it, so "30 min" gives 30; text with
        ' no space is converted whole, and CInt throws if that part is not numeric.
        Return CInt(minuteInString.Split(" "c)(0))
    End Function

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Or keeps every style bit the base form already set and adds one extended window
            ' style, which takes effect when the window handle is created.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    Private Sub website_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles website.LinkClicked
        Try
            Dim baseUrl = "https://examsite.example"
            ' As in liveTestBtn_Click, the shell opens the address, and any failure ends in a
            ' message box rather than an exception.
            Dim startInfo As New ProcessStartInfo(baseUrl) With {
                .UseShellExecute = True
            }
            Process.Start(startInfo)
        Catch ex As Exception
            MessageBox.Show("Unable to open website: " & ex.Message)
        End Try
    End Sub
End Class

''' <summary>
''' Holds the options for one exam; a group entry keeps an array of these.
''' </summary>
Public Class ExamSelectionBean
    Public Property examType As String
    Public Property examName As String
    Public Property paragraphType As String
    Public Property wordHighlighter As Boolean
    Public Property autoScroll As Boolean
    Public Property backspaceAllowed As Boolean
    Public Property backspaceType As String
    Public Property wordLimit As Integer

    ''' <summary>
    ''' Every argument is optional, so a call with none yields an All India SSC entry with Medium
    ''' Paragraph text, no word highlighter or auto-scroll, backspace allowed with type Normal, and
    ''' a word limit of 300; named arguments can override any subset.
    ''' </summary>
    Public Shared Function createObjectByWithKeyword(Optional ByVal etype As String = "All India", Optional ByVal eName As String = "SSC", Optional ByVal pType As String = "Medium Paragraph", Optional wHighlighter As Boolean = False, Optional aScroll As Boolean = False, Optional bAllowed As Boolean = True, Optional bType As String = "Normal", Optional wLimit As Integer = 300) As ExamSelectionBean
        Dim examSelection As ExamSelectionBean =
            New ExamSelectionBean() With {
                .examType = etype,
                .examName = eName,
                .paragraphType = pType,
                .wordHighlighter = wHighlighter,
                .autoScroll = aScroll,
                .backspaceAllowed = bAllowed,
                .backspaceType = bType,
                .wordLimit = wLimit
                }
        Return examSelection
    End Function
End Class

''' <summary>
''' One group's saved selection: the language from its combo, the time as whole minutes parsed by
''' getMinute, and the exams for that group.
''' </summary>
Public Class ExamSelectionGroupBean
    Public Property language As String
    Public Property time As Integer
    Public Property exams As ExamSelectionBean()


    ''' <summary>
    ''' ParamArray lets callers pass beans one by one or as an existing array; with no beans passed,
    ''' exams becomes an empty array.
    ''' </summary>
    Public Shared Function createObjectByWithKeywordWithoutOptionalValues(ByVal eLanguage As String, ByVal eDuration As Integer, ByVal ParamArray exam As ExamSelectionBean()) As ExamSelectionGroupBean
        Dim examSelection As ExamSelectionGroupBean =
            New ExamSelectionGroupBean() With {
                .language = eLanguage,
                .time = eDuration,
                .exams = exam
                }
        Return examSelection
    End Function

End Class
