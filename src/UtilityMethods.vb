' Builds the default exam settings, saves them to an encrypted file, and copies a chosen exam's
' options into the application settings before opening the typing form. Default exam beans are
' bundled per exam group. createOrReadFileAndSaveExamSetting loads the file or falls back to those
' defaults, and in every path it caches the resulting map in a shared field.
' setSelectedExamSettings reads that cache, loading it first if it is still Nothing, then writes
' the matching exam's flags into My.Settings. The remaining helpers fill combo boxes and map their
' text back to indices, so list order and lookup order must stay in step.
Imports System.Configuration
Imports System.IO
Imports System.Runtime.Serialization

Public Class UtilityMethods

    ''' <summary>
    ''' Shared cache of the group-name-to-settings map. It is declared without a type, so it holds
    ''' an Object, and it stays Nothing until a load or a default creation calls
    ''' setExamSelectionGroupBeanObject.
    ''' </summary>
    Public Shared examSelectionGrpBean

    '////////////////////////// Default creation of object ''example created for SSC long para, ssc, allin one
    Private Shared allIndia_SSC = ExamSelectionBean.createObjectByWithKeyword(ExamGroupName.AllIndia, ExamName.SSC, "Long Paragraph", False, False, True, BackspaceType.Normal, 400)
    ''' <summary>
    ''' Shared field initializers run in textual order. Every exam bean of a group must therefore be
    ''' declared above the group line that uses it; otherwise that bean would still be Nothing when
    ''' the group is built.
    ''' </summary>
    Private Shared allIndia_RRB = ExamSelectionBean.createObjectByWithKeyword(ExamGroupName.AllIndia, ExamName.RRB, "Medium Paragraph", False, False, True, BackspaceType.Normal, 300)
    ''' <summary>
    ''' This entry and the UP police entry are the only defaults using NotAllowedAfterSpace, which
    ''' setSelectedExamSettings turns into backspaceTypeSpecial.
    ''' </summary>
    Private Shared allIndia_BSF = ExamSelectionBean.createObjectByWithKeyword(ExamGroupName.AllIndia, ExamName.BSF, "Medium Paragraph", False, False, True, BackspaceType.NotAllowedAfterSpace, 300)
    Private Shared allIndia_AllInOne = ExamSelectionBean.createObjectByWithKeyword(ExamGroupName.AllIndia, ExamName.AllInOne, "Long Paragraph", False, False, True, BackspaceType.Normal, 400)
    ''' <summary>
    ''' Bundles the four all-India exam beans with the English language and the value 10. The same
    ''' object is handed out by getDefaultSettingOfExamGroup and placed into the default map written
    ''' to disk.
    ''' </summary>
    Public Shared allIndia = ExamSelectionGroupBean.createObjectByWithKeywordWithoutOptionalValues("English", 10, allIndia_RRB, allIndia_SSC, allIndia_BSF, allIndia_AllInOne)

    'new pattern, example for a exam group =MP
    Private Shared mp_CPCT = ExamSelectionBean.createObjectByWithKeyword(ExamGroupName.MP, ExamName.CPCT, "Long Paragraph", True, True, True, BackspaceType.Normal, 450)
    Private Shared mp_Highcourt_ag3 = ExamSelectionBean.createObjectByWithKeyword(ExamGroupName.MP, ExamName.Highcourt_AG3, "Medium Paragraph", True, True, True, BackspaceType.Normal, 350)
    ''' <summary>
    ''' This is the only default exam with the current-word backspace rule, which sets
    ''' backspaceTypeCurrentBackspaceNotCount when the exam is chosen.
    ''' </summary>
    Private Shared mp_Highcourt_jja = ExamSelectionBean.createObjectByWithKeyword(ExamGroupName.MP, ExamName.Highcourt_JJA, "Medium Paragraph", True, True, True, BackspaceType.CurrentWordBackspaceNotCount, 350)
    Private Shared mp_police = ExamSelectionBean.createObjectByWithKeyword(ExamGroupName.MP, ExamName.MP_Police, "Long Paragraph", False, False, True, BackspaceType.Normal, 600)
    ''' <summary>
    ''' The MP group lists its beans in a different order from their declarations above; only the
    ''' group's own list is searched later.
    ''' </summary>
    Public Shared mp = ExamSelectionGroupBean.createObjectByWithKeywordWithoutOptionalValues("English", 10, mp_Highcourt_ag3, mp_Highcourt_jja, mp_CPCT, mp_police)

    Private Shared bihar_Beltron = ExamSelectionBean.createObjectByWithKeyword(ExamGroupName.Bihar, ExamName.Beltron, "Long Paragraph", True, True, True, BackspaceType.Normal, 450)
    Private Shared bihar_CivilCourt = ExamSelectionBean.createObjectByWithKeyword(ExamGroupName.Bihar, ExamName.CivilCourt, "Medium Paragraph", True, True, True, BackspaceType.Normal, 350)
    Public Shared bihar = ExamSelectionGroupBean.createObjectByWithKeywordWithoutOptionalValues("English", 10, bihar_Beltron, bihar_CivilCourt)

    Private Shared up_Highcourt = ExamSelectionBean.createObjectByWithKeyword(ExamGroupName.UP, ExamName.Allahabad_Highcourt, "Long Paragraph", True, True, True, BackspaceType.Normal, 450)
    Private Shared up_Police = ExamSelectionBean.createObjectByWithKeyword(ExamGroupName.UP, ExamName.UP_Police, "Medium Paragraph", True, True, True, BackspaceType.NotAllowedAfterSpace, 350)
    Private Shared up_PCL = ExamSelectionBean.createObjectByWithKeyword(ExamGroupName.UP, ExamName.UPPCL, "Medium Paragraph", True, True, True, BackspaceType.Normal, 350)
    Private Shared up_sssc = ExamSelectionBean.createObjectByWithKeyword(ExamGroupName.UP, ExamName.UPSSSC, "Medium Paragraph", True, True, True, BackspaceType.Normal, 350)
    Public Shared up = ExamSelectionGroupBean.createObjectByWithKeywordWithoutOptionalValues("English", 10, up_Highcourt, up_Police, up_sssc, up_PCL)

    Private Shared otherExam_PrintMode = ExamSelectionBean.createObjectByWithKeyword(ExamGroupName.OtherExam, ExamName.PrintMode, "Long Paragraph", True, True, True, BackspaceType.Normal, 450)
    Private Shared otherExam_Dictation = ExamSelectionBean.createObjectByWithKeyword(ExamGroupName.OtherExam, ExamName.Dictation, "Medium Paragraph", True, True, True, BackspaceType.Normal, 350)
    ''' <summary>
    ''' The Practice group name gets no default group here. It is therefore absent from the default
    ''' map, and getDefaultSettingOfExamGroup returns Nothing for it.
    ''' </summary>
    Public Shared otherExam = ExamSelectionGroupBean.createObjectByWithKeywordWithoutOptionalValues("English", 10, otherExam_PrintMode, otherExam_Dictation)

    ''' <summary>
    ''' Written through setWhoPressedMoreSettingButton and read back through
    ''' getWhoPressedMoreSettingButton, so one form can tell another which button opened the window.
    ''' Nothing checks the value stored.
    ''' </summary>
    Private Shared whoPressedMoreSettingButton = "" 'it is used to check ,which button pressed from the window 'setting of practice and setting of exams' 'moreSetting button'

    ''' <summary>
    ''' Looks up an open form by the passed form's Name, not by instance. If one with that name is
    ''' already open, the existing window is restored and raised, and the passed instance is not
    ''' shown.
    ''' </summary>
    Public Shared Sub openForm(ByVal formName As Form)
        If (Application.OpenForms(formName.Name) Is Nothing) Then
            formName.Show()
        Else
            Dim localForm As Form
            localForm = Application.OpenForms(formName.Name)
            ' A minimized window comes back maximized rather than at its previous size, then
            ' BringToFront puts it on top.
            If localForm.WindowState = FormWindowState.Minimized Then
                localForm.WindowState = FormWindowState.Maximized
            End If
            localForm.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Advances the saved paragraph position for the current language only. Any ParaType other than
    ''' the two Hindi values counts as English. There is no wrap-around here, so whoever reads the
    ''' index must handle running past the last paragraph.
    ''' </summary>
    Public Shared Sub setNextParagraph()
        If My.Settings.ParaType = ParagraphType.Hindi Then
            My.Settings.lastSelectedParagraphOfHindiIndex += 1
        ElseIf My.Settings.ParaType = ParagraphType.Hindi_Krutidev Then
            My.Settings.lastSelectedParagraphOfHindiKrutidevIndex += 1
        Else
            My.Settings.lastSelectedParagraphOfEnglishIndex += 1
        End If
    End Sub

    ''' <summary>
    ''' Returns the exam-settings map and always caches it through setExamSelectionGroupBeanObject.
    ''' The file is decrypted and deserialized when present. A missing file, or any exception while
    ''' reading it, leads to the five default groups being written to a fresh file.
    ''' </summary>
    Public Shared Function createOrReadFileAndSaveExamSetting() As Dictionary(Of String, ExamSelectionGroupBean)
        Dim examTypeMap = New Dictionary(Of String, ExamSelectionGroupBean)
        If My.Computer.FileSystem.FileExists("examSettings.txt") Then
            Dim serData = My.Computer.FileSystem.ReadAllText("examSettings.txt")
            Dim txt = ""
            Try
                ' Decryption and deserialization share one Try. Failure in either step, such as
                ' corrupt text or XML that no longer matches the bean types, ends in the Catch
                ' instead of reaching the caller.
                txt = EncryptionDecrytion.passwordDecrypt("", serData, "key")
                ' Create a data contract serializer.
                Dim serializer = New DataContractSerializer(GetType(Dictionary(Of String, ExamSelectionGroupBean)))
                ' Deserialize object data from a memory stream.
                Dim mapObject As Dictionary(Of String, ExamSelectionGroupBean)
                Using mStream = New MemoryStream(System.Text.Encoding.UTF8.GetBytes(txt))
                    mapObject = serializer.ReadObject(mStream)
                End Using
                ' Copies the loaded pairs into examTypeMap, although the success path returns
                ' mapObject itself; both hold the same pairs afterwards.
                For Each keyValuePair In mapObject
                    examTypeMap.Add(keyValuePair.Key, keyValuePair.Value)
                Next
                ' Caching before the return lets setSelectedExamSettings read the map later
                ' without touching the file again.
                setExamSelectionGroupBeanObject(mapObject)
                Return mapObject
            Catch ex As Exception
                ' On any read failure the defaults replace the unreadable file, so the next start
                ' loads cleanly.
                setExamSelectionGroupBeanObject(createExamSettingFileWithDefaultValues(examTypeMap))
                Return examTypeMap
            End Try
        Else
            ' No file yet: the defaults are created, written to disk and cached, exactly as in the
            ' failure path.
            setExamSelectionGroupBeanObject(createExamSettingFileWithDefaultValues(examTypeMap))
            Return examTypeMap
        End If
    End Function

    ''' <summary>
    ''' Adds the five default groups keyed by group name, writes the map to disk, and returns the
    ''' same map. Dictionary.Add throws on a key that is already present, so callers must pass a map
    ''' holding none of these group names.
    ''' </summary>
    Public Shared Function createExamSettingFileWithDefaultValues(ByVal examTypeMap As Dictionary(Of String, ExamSelectionGroupBean)) As Dictionary(Of String, ExamSelectionGroupBean)
        examTypeMap.Add(ExamGroupName.AllIndia, allIndia)
        examTypeMap.Add(ExamGroupName.MP, mp)
        examTypeMap.Add(ExamGroupName.Bihar, bihar)
        examTypeMap.Add(ExamGroupName.UP, up)
        examTypeMap.Add(ExamGroupName.OtherExam, otherExam)
        createExamSettingFile(examTypeMap)
        Return examTypeMap
    End Function

    Public Shared Sub setExamSelectionGroupBeanObject(ByVal examSelectionGB As Dictionary(Of String, ExamSelectionGroupBean))
        examSelectionGrpBean = examSelectionGB
    End Sub

    ''' <summary>
    ''' Returns Nothing until one of the load or default paths has run; callers check for that
    ''' before use.
    ''' </summary>
    Public Shared Function getExamSelectionGroupBeanObject() As Dictionary(Of String, ExamSelectionGroupBean)
        Return examSelectionGrpBean
    End Function

    ''' <summary>
    ''' Serializes the map to XML with DataContractSerializer, decodes the bytes as UTF-8 text,
    ''' encrypts that text, and overwrites examSettings.txt. The relative name resolves against the
    ''' process's current directory, as it does on the read path.
    ''' </summary>
    Public Shared Sub createExamSettingFile(ByVal examTypeMap As Dictionary(Of String, ExamSelectionGroupBean))
        Dim txt As String = ""
        ' Create a data contract serializer.
        Dim serializer As New DataContractSerializer(GetType(Dictionary(Of String, ExamSelectionGroupBean)))
        ' Serialize to a memory stream.
        Using mStream = New MemoryStream()
            serializer.WriteObject(mStream, examTypeMap)
            ' Bytes are turned into a string because the encryption helper is given text; the
            ' reader reverses this with Encoding.UTF8.GetBytes before deserializing.
            txt = System.Text.Encoding.UTF8.GetString(mStream.ToArray())
        End Using
        ' save object to fileFolder
        IO.File.WriteAllText("examSettings.txt", EncryptionDecrytion.passwordEncrypt("", txt, "key"), System.Text.Encoding.ASCII)
    End Sub

    ''' <summary>
    ''' Applies one exam's settings: it ensures the cached map is loaded, writes the exam name,
    ''' language and duration from the combo boxes, copies that exam's flags from its group, and
    ''' finally opens the typing form.
    ''' </summary>
    Public Shared Sub setSelectedExamSettings(ByVal languageCB As ComboBox, ByVal timeCB As ComboBox, ByVal examNamee As String, ByVal examGpName As String)
        Dim settingMap = getExamSelectionGroupBeanObject()
        ' Lazy load on first use; the loader fills the cache in every path, even when it falls
        ' back to defaults.
        If settingMap Is Nothing Then
            createOrReadFileAndSaveExamSetting()
            settingMap = getExamSelectionGroupBeanObject()
        End If
        ' Stops before any setting is written when the group is unknown, for example the Practice
        ' group, which has no entry in the default map.
        If settingMap Is Nothing OrElse Not settingMap.ContainsKey(examGpName) Then
            MessageBox.Show("Exam settings not loaded properly. Please try again.")
            Return
        End If
        My.Settings.chooseYourExam = examNamee
        ' SelectedItem is stored unchanged, so the combo boxes must hold the exact strings added
        ' by fillLanguageCB and fillTimeCB, such as "10 Minute".
        My.Settings.ParaType = languageCB.SelectedItem
        My.Settings.duration = timeCB.SelectedItem
        ' Indentation is turned on only for the SSC and RRB exam names, in whichever group they
        ' appear.
        My.Settings.setIndentation = (examNamee = ExamName.SSC Or examNamee = ExamName.RRB) '21.03.2020
        ' Reads the same cached map that was checked above. If no exam matches the name, the flags
        ' below keep their earlier values, while the exam name, language and duration have already
        ' been overwritten.
        For Each exam As ExamSelectionBean In getExamSelectionGroupBeanObject.Item(examGpName).exams
            If exam.examName = examNamee Then
                My.Settings.highlighter = exam.wordHighlighter
                My.Settings.autoScroll = exam.autoScroll
                My.Settings.backspace = exam.backspaceAllowed
                My.Settings.wordLimit = exam.wordLimit
                ' The two backspace flags never both become True. A Normal type clears both, and
                ' each special type sets exactly one of them.
                My.Settings.backspaceTypeSpecial = (exam.backspaceType = BackspaceType.NotAllowedAfterSpace) '(7.6.2016
                My.Settings.backspaceTypeCurrentBackspaceNotCount = (exam.backspaceType = BackspaceType.CurrentWordBackspaceNotCount) '6.7.2016
            End If
        Next
        ' Opens the typing form only after every setting for the chosen exam has been written.
        openForm(mainTypingForm)
    End Sub

    ''' <summary>
    ''' Practice mode skips the saved map and writes fixed values: a 10-minute duration,
    ''' highlighter, auto-scroll and backspace on, indentation and both special backspace rules off,
    ''' and a word limit of zero.
    ''' </summary>
    Public Shared Sub setSelectedExamPracticeSettings(ByVal examNamee As String, ByVal paraType As String)
        My.Settings.chooseYourExam = examNamee
        My.Settings.ParaType = paraType
        My.Settings.duration = "10 Minute"
        My.Settings.setIndentation = False
        My.Settings.highlighter = True
        My.Settings.autoScroll = True
        My.Settings.backspace = True
        My.Settings.wordLimit = 0
        My.Settings.backspaceTypeSpecial = False 'by default
        My.Settings.backspaceTypeCurrentBackspaceNotCount = False 'by default :: it is done on 6.7.2016
        openForm(mainTypingForm)
    End Sub

    ''' <summary>
    ''' Maps an exam name to its icon by exact string match. The practice names and any unknown name
    ''' return Nothing, so callers must handle a missing image.
    ''' </summary>
    Public Shared Function getImageResource(ByVal exName As String) As Bitmap
        If exName = ExamName.SSC Then
            Return My.Resources.SSC_icon
        ElseIf exName = ExamName.RRB Then
            Return My.Resources.RRB_NTPC
        ElseIf exName = ExamName.BSF Then
            Return My.Resources.bsf
        ElseIf exName = ExamName.AllInOne Then
            Return My.Resources.allInOne
        ElseIf exName = ExamName.CPCT Then
            Return My.Resources.CPCT_logo
        ElseIf exName = ExamName.Highcourt_AG3 Then
            Return My.Resources.MP_Highcourt_logo1
        ElseIf exName = ExamName.Highcourt_JJA Then
            Return My.Resources.MP_Highcourt_JJA
        ElseIf exName = ExamName.MP_Police Then
            Return My.Resources.mpPolice
        ElseIf exName = ExamName.Beltron Then
            Return My.Resources.biharBeltron
        ElseIf exName = ExamName.CivilCourt Then
            Return My.Resources.biharCivilCourt
        ElseIf exName = ExamName.Allahabad_Highcourt Then
            Return My.Resources.allahabadHighcourt
        ElseIf exName = ExamName.UP_Police Then
            Return My.Resources.uppolice
        ElseIf exName = ExamName.UPPCL Then
            Return My.Resources.uppcl
        ElseIf exName = ExamName.UPSSSC Then
            Return My.Resources.upsssc
        ElseIf exName = ExamName.PrintMode Then
            Return My.Resources.printMode
        ElseIf exName = ExamName.Dictation Then
            Return My.Resources.dictation
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns the shared default group object for a group name, or Nothing for Practice or an
    ''' unknown name.
    ''' </summary>
    Public Shared Function getDefaultSettingOfExamGroup(ByVal examGpName As String) As ExamSelectionGroupBean
        If examGpName = ExamGroupName.AllIndia Then
            Return allIndia
        ElseIf examGpName = ExamGroupName.MP Then
            Return mp
        ElseIf examGpName = ExamGroupName.Bihar Then
            Return bihar
        ElseIf examGpName = ExamGroupName.UP Then
            Return up
        ElseIf examGpName = ExamGroupName.OtherExam Then
            Return otherExam
        Else
            Return Nothing
        End If
    End Function

    Public Shared Function getWhoPressedMoreSettingButton() As String
        Return whoPressedMoreSettingButton
    End Function

    Public Shared Sub setWhoPressedMoreSettingButton(ByVal who As String)
        whoPressedMoreSettingButton = who
    End Sub

    ''' <summary>
    ''' The item order here fixes the indices that findParagraphSizeIndex returns. Items.Add
    ''' appends, so filling the same box twice duplicates every entry.
    ''' </summary>
    Public Shared Sub fillParagraphSizeCB(ByVal comboboxName As ComboBox)
        comboboxName.Items.Add("Short (100-300 words).")
        comboboxName.Items.Add("Medium (300-450 words).")
        comboboxName.Items.Add("Long (450+ words).")
    End Sub

    ''' <summary>
    ''' Matches the exact item text. Any other text, including Nothing, falls through to 2, the Long
    ''' entry.
    ''' </summary>
    Public Shared Function findParagraphSizeIndex(ByVal lang As String) As Integer
        If lang = "Short (100-300 words)." Then
            Return 0
        ElseIf lang = "Medium (300-450 words)." Then
            Return 1
        Else
            Return 2
        End If
    End Function

    ''' <summary>
    ''' Order is English, Hindi, Hindi Krutidev, which is what findLanguageIndex assumes when it
    ''' returns 0, 1 and 2.
    ''' </summary>
    Public Shared Sub fillLanguageCB(ByVal comboboxName As ComboBox)
        comboboxName.Items.Add(ParagraphType.English)
        comboboxName.Items.Add(ParagraphType.Hindi)
        comboboxName.Items.Add(ParagraphType.Hindi_Krutidev)
    End Sub

    ''' <summary>
    ''' Builds duration text in the same "N Minute" form used by fillTimeCB and the saved duration;
    ''' for example, 15 becomes "15 Minute".
    ''' </summary>
    Public Shared Function concatMinute(ByVal minute As Integer) As String
        Return minute & " Minute"
    End Function

    ''' <summary>
    ''' Eighteen choices with gaps at 3, 4 and above 15. The position of each item is what
    ''' findTimeIndex returns for its minute value.
    ''' </summary>
    Public Shared Sub fillTimeCB(ByVal comboboxName As ComboBox)
        comboboxName.Items.Add("1 Minute")
        comboboxName.Items.Add("2 Minute")
        comboboxName.Items.Add("5 Minute")
        comboboxName.Items.Add("6 Minute")
        comboboxName.Items.Add("7 Minute")
        comboboxName.Items.Add("8 Minute")
        comboboxName.Items.Add("9 Minute")
        comboboxName.Items.Add("10 Minute")
        comboboxName.Items.Add("11 Minute")
        comboboxName.Items.Add("12 Minute")
        comboboxName.Items.Add("13 Minute")
        comboboxName.Items.Add("14 Minute")
        comboboxName.Items.Add("15 Minute")

        comboboxName.Items.Add("20 Minute")
        comboboxName.Items.Add("25 Minute")
        comboboxName.Items.Add("30 Minute")
        comboboxName.Items.Add("45 Minute")
        comboboxName.Items.Add("60 Minute")
    End Sub

    ''' <summary>
    ''' Any value other than English or Hindi, Nothing included, maps to 2, the Hindi Krutidev
    ''' entry.
    ''' </summary>
    Public Shared Function findLanguageIndex(ByVal lang As String) As Integer
        If lang = ParagraphType.English Then
            Return 0
        ElseIf lang = ParagraphType.Hindi Then
            Return 1
        Else
            Return 2
        End If
    End Function

    ''' <summary>
    ''' Converts a minute count to its position in fillTimeCB's list; for example, 20 gives 13, the
    ''' fourteenth item. Values not in the list, such as 3 or 90, return 7, the "10 Minute" entry.
    ''' </summary>
    Public Shared Function findTimeIndex(ByVal time As Integer) As Integer
        If time = 1 Then
            Return 0
        ElseIf time = 2 Then
            Return 1
        ElseIf time = 5 Then
            Return 2
        ElseIf time = 6 Then
            Return 3
        ElseIf time = 7 Then
            Return 4
        ElseIf time = 8 Then
            Return 5
        ElseIf time = 9 Then
            Return 6
        ElseIf time = 10 Then
            Return 7
        ElseIf time = 11 Then
            Return 8
        ElseIf time = 12 Then
            Return 9
        ElseIf time = 13 Then
            Return 10
        ElseIf time = 14 Then
            Return 11
        ElseIf time = 15 Then
            Return 12
        ElseIf time = 20 Then
            Return 13
        ElseIf time = 25 Then
            Return 14
        ElseIf time = 30 Then
            Return 15
        ElseIf time = 45 Then
            Return 16
        ElseIf time = 60 Then
            Return 17
        Else
            Return 7
        End If
    End Function

End Class
