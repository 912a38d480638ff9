' Shows the global practice preferences held in My.Settings, then builds an editor for each exam
' of the group reported by UtilityMethods.getWhoPressedMoreSettingButton. The
' examSelectionGroupBean dictionary is the shared state: addDynamicControls creates one picture
' and one settings grid per exam from it, and populateValues fills those grids by matching control
' Tag and Name strings. Save and reset handlers write changes into the same dictionary, and
' updateExamSelectionGroupSetting passes it to UtilityMethods and the settings file. The controls
' must be built before they are filled, because values are placed by searching the control tree
' that addDynamicControls created.
Imports System.Xml.Serialization
Public Class moreSettingsForm
    Dim appName As String = My.Resources.application_name
    Dim language As String
    Dim testLanguage As String
    Public selectedParagraph As String
    Public paragraphContent As String
    Public user_name As String
    Public duration As String
    Dim machineId As String
    Dim paraName As String
    Dim remingtonKeyboard
    Dim paragraphFormatting As New ParagraphFormatting
    ''' <summary>
    ''' Read once when the form instance is created and keyed by exam group name. It has no declared
    ''' type, so indexing it is resolved at run time, and it is cast to Dictionary(Of String,
    ''' ExamSelectionGroupBean) wherever a typed value is needed.
    ''' </summary>
    Dim examSelectionGroupBean = UtilityMethods.createOrReadFileAndSaveExamSetting()


    Private Sub moreSettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = appName

        'setting the title 
        Me.applicationName.Text = appName

        'setting the website
        Me.websiteLinkLabel.Text = "www.keyboardpractice.example"

        'reading machine id
        machineId = My.Settings.systemId
        ' The notice is only ever hidden here. When the software is not activated, it keeps
        ' whatever visibility the designer gave it.
        If My.Settings.isSoftwareActivated Then
            notActivatedMessage.Visible = False
        End If

        UtilityMethods.fillTimeCB(durationCB)
        UtilityMethods.fillParagraphSizeCB(paragraphTypeShortLong)
        ' Index 1 is the entry that paraTypeShortMediumLong turns into "Medium Paragraph".
        paragraphTypeShortLong.SelectedIndex = 1

        highlighterCB.Checked = My.Settings.highlighter
        autoscrollCB.Checked = My.Settings.autoScroll
        backspaceCB.Checked = My.Settings.backspace
        wordLimitTB.Text = My.Settings.wordLimit

        Me.BackColor = Color.WhiteSmoke
        Me.ForeColor = Color.Black
        Me.activateSoftware.ForeColor = Color.Black
        Me.settingsButton.ForeColor = Color.Black

        ' addDynamicControls must run first. readExamSelectionGroup finds its targets only among
        ' the controls created there, so swapping the two calls would leave every exam row blank.
        addDynamicControls()
        readExamSelectionGroup()
    End Sub

    Private Sub readExamSelectionGroup()
        ' Each exam triggers a full walk of the control tree in populateValues. That walk fills
        ' only the grid whose Tag equals that exam's name.
        For Each exam As ExamSelectionBean In examSelectionGroupBean(UtilityMethods.getWhoPressedMoreSettingButton).exams
            populateValues(exam)
        Next
    End Sub

    ''' <summary>
    ''' Walks three levels to find an exam's grid: the group grid tagged with the group name, then
    ''' the exam grid tagged with examName, then its children matched by Name. The backspace flag
    ''' relies on add order. The backspace check box is added to the grid before the radio button
    ''' panel, so when the panel is reached the flag already holds exam.backspaceAllowed. If no
    ''' backspace box is found, the flag stays True.
    ''' </summary>
    Private Sub populateValues(ByVal exam As ExamSelectionBean)
        Dim setBackspaceCBValueToTrue As Boolean = True
        For Each cont As Control In dynamicControlSection_TLP.Controls
            If TypeOf cont Is TableLayoutPanel Then
                If cont.Tag = UtilityMethods.getWhoPressedMoreSettingButton() Then
                    For Each tblPnl As Control In CType(cont, TableLayoutPanel).Controls
                        If TypeOf tblPnl Is TableLayoutPanel Then
                            Dim chldTblPnl As TableLayoutPanel = CType(tblPnl, TableLayoutPanel)
                            If tblPnl.Tag = exam.examName Then
                                For Each chldCont As Control In chldTblPnl.Controls
                                    If chldCont.Name.Equals("wordHighlighter") Then
                                        CType(chldCont, CheckBox).Checked = exam.wordHighlighter
                                    ElseIf chldCont.Name.Equals("autoScroll") Then
                                        CType(chldCont, CheckBox).Checked = exam.autoScroll

                                    ElseIf chldCont.Name.Equals("backspace") Then

                                        CType(chldCont, CheckBox).Checked = exam.backspaceAllowed
                                        setBackspaceCBValueToTrue = exam.backspaceAllowed

                                    ElseIf chldCont.Name.Equals("wordLimit") Then
                                        CType(chldCont, TextBox).Text = exam.wordLimit
                                    ElseIf chldCont.Name.Equals("radioButtonPanel") Then
                                        ' Set directly because assigning Checked raises
                                        ' CheckedChanged only when the value changes. If the box
                                        ' is already in the right state, backspaceCheckBoxChanged
                                        ' would never enable or disable the panel.
                                        chldCont.Enabled = setBackspaceCBValueToTrue
                                        For Each rBP As Control In chldCont.Controls
                                            If rBP.Name.Equals("normal_RB") Then
                                                ' Each button is checked only when backspaceType
                                                ' exactly matches its string. For example,
                                                ' "NotAllowedAfterSpace" checks only the middle
                                                ' button, while any other text leaves all three
                                                ' unchecked.
                                                DirectCast(rBP, RadioButton).Checked = If(exam.backspaceType = "Normal", True, False)

                                            ElseIf rBP.Name.Equals("notAllowedAfterSpace_RB") Then
                                                DirectCast(rBP, RadioButton).Checked = If(exam.backspaceType = "NotAllowedAfterSpace", True, False)
                                            ElseIf rBP.Name.Equals("currentWordBackspaceNotCount_RB") Then
                                                DirectCast(rBP, RadioButton).Checked = If(exam.backspaceType = "CurrentWordBackspaceNotCount", True, False)
                                            End If
                                        Next
                                    End If
                                Next
                            End If
                        End If
                    Next
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Builds a two-column grid with one row per exam: an exam picture in column 0 and a 4x4
    ''' settings grid in column 1. A reset button is placed above it. The Names and Tags given here
    ''' are the keys that populateValues, saveButtonClick and the reset handler later search for.
    ''' </summary>
    Private Sub addDynamicControls()
        Dim COL_HEADINGS As New List(Of String) From {"Word Highlighter", "Auto Scroll", "Backspace", "Word Limit",
               "Backspace Type"}
        Dim RB_HEADINGS As New List(Of String) From {"Normal", "Not Allowed After Space", "Current Word Backspace Not Count"}

        Dim selectExamTLP As TableLayoutPanel = New TableLayoutPanel()
        selectExamTLP.CellBorderStyle = TableLayoutPanelCellBorderStyle.Single
        selectExamTLP.Dock = DockStyle.Fill
        ' populateValues matches this Tag against the group name to find the grid again.
        selectExamTLP.Tag = UtilityMethods.getWhoPressedMoreSettingButton()

        'padding on right to incorporate vertical scollar so that all the textboxes align vertically
        selectExamTLP.Padding = New Padding(0, 0, 8, 0)
        selectExamTLP.AutoScroll = True
        selectExamTLP.HorizontalScroll.Visible = False
        ' Row index in selectExamTLP. It advances once per exam, so picture and settings for exam
        ' n share row n.
        Dim ro As Integer = 0

        For Each exam As ExamSelectionBean In examSelectionGroupBean(UtilityMethods.getWhoPressedMoreSettingButton).exams

            Dim mapLB As New Label
            Dim autoScrollLB As New Label
            Dim backspaceLB As New Label
            Dim wordLimitLB As New Label
            Dim backspaceTypeLB As New Label

            Dim mapCB As New CheckBox
            Dim autoScrollCheckBox As New CheckBox
            Dim backspaceCB As New CheckBox
            Dim wordLimitTB As New TextBox

            Dim normalRB As New RadioButton
            Dim notAllowedAfterSpaceRB As New RadioButton
            Dim currentWordBackspaceNotCount As New RadioButton

            Dim saveBT As New Button


            setDockAndMargin(mapLB)
            setDockAndMargin(autoScrollLB)
            setDockAndMargin(backspaceLB)
            setDockAndMargin(wordLimitLB)
            setDockAndMargin(backspaceTypeLB)


            mapLB.Text = COL_HEADINGS(0)
            autoScrollLB.Text = COL_HEADINGS(1)
            backspaceLB.Text = COL_HEADINGS(2)
            wordLimitLB.Text = COL_HEADINGS(3)
            backspaceTypeLB.Text = COL_HEADINGS(4)

            mapCB.Text = "On / Off"
            mapCB.Name = "wordHighlighter"

            autoScrollCheckBox.Text = "On / Off"
            autoScrollCheckBox.Name = "autoScroll"

            backspaceCB.Text = "On / Off"
            backspaceCB.Name = "backspace"
            AddHandler backspaceCB.CheckedChanged, AddressOf backspaceCheckBoxChanged
            wordLimitTB.Name = "wordLimit"

            normalRB.Text = RB_HEADINGS(0)
            normalRB.Name = "normal_RB"

            notAllowedAfterSpaceRB.Text = RB_HEADINGS(1)
            notAllowedAfterSpaceRB.Name = "notAllowedAfterSpace_RB"

            currentWordBackspaceNotCount.Text = RB_HEADINGS(2)
            currentWordBackspaceNotCount.Name = "currentWordBackspaceNotCount_RB"

            saveBT.Width = 110
            saveBT.Height = 30
            saveBT.Text = "Save Settings"
            saveBT.Tag = "Button" & ro
            ' saveButtonClick uses this Name to pick the exam to update.
            saveBT.Name = exam.examName

            Dim examNameTLP As New TableLayoutPanel()
            ' populateValues matches this Tag against examName.
            examNameTLP.Tag = exam.examName

            ' Four rows of 28 pixels take 112 pixels, so this height leaves 6 pixels spare.
            examNameTLP.Height = 118

            examNameTLP.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 110))
            examNameTLP.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 100))
            examNameTLP.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 100))
            examNameTLP.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 100))

            examNameTLP.RowStyles.Add(New RowStyle(SizeType.Absolute, 28))
            examNameTLP.RowStyles.Add(New RowStyle(SizeType.Absolute, 28))
            examNameTLP.RowStyles.Add(New RowStyle(SizeType.Absolute, 28))
            examNameTLP.RowStyles.Add(New RowStyle(SizeType.Absolute, 28))

            examNameTLP.Dock = DockStyle.Top

            ' The layout is: row 0 holds the highlighter and auto scroll, row 1 holds backspace
            ' and word limit, row 2 holds the backspace type label and radio panel, and row 3
            ' holds the save button. All of them share one parent, which the sibling searches in
            ' the handlers rely on.
            examNameTLP.Controls.Add(mapLB, 0, 0)
            examNameTLP.Controls.Add(mapCB, 1, 0)
            examNameTLP.Controls.Add(autoScrollLB, 2, 0)
            examNameTLP.Controls.Add(autoScrollCheckBox, 3, 0)

            examNameTLP.Controls.Add(backspaceLB, 0, 1)
            examNameTLP.Controls.Add(backspaceCB, 1, 1)
            examNameTLP.Controls.Add(wordLimitLB, 2, 1)
            examNameTLP.Controls.Add(wordLimitTB, 3, 1)

            examNameTLP.Controls.Add(backspaceTypeLB, 0, 2)

            Dim rbPanel As New Panel
            rbPanel.Margin = New Padding(0)
            rbPanel.Padding = New Padding(3)
            rbPanel.Height = 30
            rbPanel.Dock = DockStyle.Fill
            rbPanel.Name = "radioButtonPanel"

            normalRB.Width = 70
            notAllowedAfterSpaceRB.Width = 155
            currentWordBackspaceNotCount.Width = 220

            ' Buttons are laid out left to right at x = 2, x = 75 (70 + 5) and x = 233 (70 + 155 +
            ' 8). Because they share one container, checking one unchecks the others.
            normalRB.Location = New Point(2, 2)
            notAllowedAfterSpaceRB.Location = New Point(normalRB.Width + 5, 2)
            currentWordBackspaceNotCount.Location = New Point(normalRB.Width + notAllowedAfterSpaceRB.Width + 8, 2)

            rbPanel.Controls.Add(normalRB)
            rbPanel.Controls.Add(notAllowedAfterSpaceRB)
            rbPanel.Controls.Add(currentWordBackspaceNotCount)

            ' Spanning columns 1 to 3 gives the radio panel 300 pixels of width.
            examNameTLP.Controls.Add(rbPanel, 1, 2)
            examNameTLP.SetRowSpan(rbPanel, 1)
            examNameTLP.SetColumnSpan(rbPanel, 3)
            examNameTLP.Controls.Add(saveBT, 0, 3)
            examNameTLP.SetRowSpan(saveBT, 1)
            examNameTLP.SetColumnSpan(saveBT, 3)

            AddHandler saveBT.Click, AddressOf saveButtonClick

            Dim pictureBox1 As New PictureBox
            pictureBox1.BackgroundImage = UtilityMethods.getImageResource(exam.examName)
            pictureBox1.BackgroundImageLayout = ImageLayout.Stretch
            pictureBox1.Dock = DockStyle.Fill
            selectExamTLP.Controls.Add(pictureBox1, 0, ro)
            selectExamTLP.Controls.Add(examNameTLP, 1, ro)

            ro += 1
        Next

        Dim resetSetting_BT As Button = New Button
        resetSetting_BT.Text = "Reset Setting"
        resetSetting_BT.Anchor = AnchorStyles.Right
        resetSetting_BT.Height = 30
        resetSetting_BT.Width = 100
        resetSetting_BT.TabStop = False

        ' The group name travels in the button's Name, so resetSettingsButtonClick knows which
        ' group to reset.
        resetSetting_BT.Name = UtilityMethods.getWhoPressedMoreSettingButton()
        AddHandler resetSetting_BT.Click, AddressOf resetSettingsButtonClick

        ' The hidden designer panel would keep cell (0, 1) where Mono lays out invisible controls.
        dynamicControlSection_TLP.Controls.Remove(TableLayoutPanel4)
        ' Row 0 is a fixed 32 pixels for the reset button, and row 1 takes all the remaining
        ' height for the exam grid.
        dynamicControlSection_TLP.RowStyles.Add(New RowStyle(SizeType.Absolute, 32))
        dynamicControlSection_TLP.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        dynamicControlSection_TLP.Controls.Add(resetSetting_BT, 0, 0)
        dynamicControlSection_TLP.Controls.Add(selectExamTLP, 0, 1)

    End Sub


    ''' <summary>
    ''' The check box's Parent is its exam's settings grid. The search therefore enables or disables
    ''' only that exam's radio panel, and other exams are unaffected.
    ''' </summary>
    Private Sub backspaceCheckBoxChanged(sender As Object, e As EventArgs)
        Dim backspaceCB As CheckBox = DirectCast(sender, CheckBox)
        For Each cont2 As Control In backspaceCB.Parent.Controls
            If TypeOf cont2 Is Panel Then
                If cont2.Name.Equals("radioButtonPanel") Then
                    cont2.Enabled = If(backspaceCB.Checked, True, False)
                End If
            End If
        Next


    End Sub

    ''' <summary>
    ''' The group name comes from the button's Name. Whether or not the reset succeeds, the
    ''' dictionary is then reread from the settings file and the existing controls are refilled. A
    ''' failed write therefore shows what the file still holds. No controls are rebuilt, so
    ''' refilling depends on the exam names still matching the grids' Tags.
    ''' </summary>
    Private Sub resetSettingsButtonClick(sender As Object, e As EventArgs)
        Dim resetSettingBT As Button = CType(sender, Button)
        Try
            updateExamSelectionGroupSetting(resetSettingBT.Name, UtilityMethods.getDefaultSettingOfExamGroup(resetSettingBT.Name))
            MessageBox.Show("Exam Settings Reset Successfully.")
        Catch ex As Exception
            MessageBox.Show("Exam settings could not be reset: " & ex.Message)
        End Try
        examSelectionGroupBean = UtilityMethods.createOrReadFileAndSaveExamSetting()
        readExamSelectionGroup()

    End Sub

    Private Sub updateExamSelectionGroupSetting(ByVal examGpName As String, ByVal examGpData As ExamSelectionGroupBean)
        ' The whole group entry is replaced, then the shared copy and the settings file are both
        ' updated from the same dictionary. Any exception in these steps is passed on to the
        ' caller.
        examSelectionGroupBean(examGpName) = examGpData
        UtilityMethods.setExamSelectionGroupBeanObject(CType(examSelectionGroupBean, Dictionary(Of String, ExamSelectionGroupBean)))
        UtilityMethods.createExamSettingFile(CType(examSelectionGroupBean, Dictionary(Of String, ExamSelectionGroupBean)))

    End Sub

    ''' <summary>
    ''' Any exception from the lookup, such as the group key being absent, is turned into a Nothing
    ''' result.
    ''' </summary>
    Private Function getExamSelectionGroupSettingObject() As ExamSelectionGroupBean
        Try
            Return examSelectionGroupBean(UtilityMethods.getWhoPressedMoreSettingButton)
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    ''' <summary>
    ''' Turns a radio button Name into the value stored in exam.backspaceType. An empty string,
    ''' which means no button was checked, and any unknown name both fall back to
    ''' BackspaceType.Normal.
    ''' </summary>
    Private Function getBackspaceTypeString(ByVal type As String) As String
        If type = "normal_RB" Then
            Return BackspaceType.Normal
        ElseIf type = "notAllowedAfterSpace_RB" Then
            Return BackspaceType.NotAllowedAfterSpace
        ElseIf type = "currentWordBackspaceNotCount_RB" Then
            Return BackspaceType.CurrentWordBackspaceNotCount
        End If
        Return BackspaceType.Normal

    End Function
    ''' <summary>
    ''' The save button's Parent is the exam's own settings grid, so only that exam's controls are
    ''' read. Each value is then written into the matching exam of the current group, and the whole
    ''' group is persisted.
    ''' </summary>
    Private Sub saveButtonClick(sender As Object, e As EventArgs)
        Dim saveBT As Button = CType(sender, Button)

        Dim mapCB As Boolean = False
        Dim autoScrollChecked As Boolean = False
        Dim backspaceCB As Boolean = False
        Dim wordLimitTB As String = ""
        Dim backspaceTypeRB As String = ""
        For Each cont As Control In saveBT.Parent.Controls
            If TypeOf cont Is CheckBox Then
                If cont.Name.Equals("wordHighlighter") Then
                    If CType(cont, CheckBox).Checked Then
                        mapCB = True
                    End If
                ElseIf cont.Name.Equals("autoScroll") Then
                    If CType(cont, CheckBox).Checked Then
                        autoScrollChecked = True
                    End If
                ElseIf cont.Name.Equals("backspace") Then
                    If CType(cont, CheckBox).Checked Then
                        backspaceCB = True
                    End If
                End If
            ElseIf TypeOf cont Is TextBox Then
                ' The word limit box is the only TextBox in the grid, so any TextBox found is
                ' taken as the word limit.
                wordLimitTB = cont.Text
            ElseIf TypeOf cont Is Panel Then
                For Each tmpCont As Control In cont.Controls
                    If TypeOf tmpCont Is RadioButton Then
                        If tmpCont.Name.Equals("normal_RB") Then
                            If DirectCast(tmpCont, RadioButton).Checked Then
                                backspaceTypeRB = tmpCont.Name
                            End If
                        ElseIf tmpCont.Name.Equals("notAllowedAfterSpace_RB") Then
                            If DirectCast(tmpCont, RadioButton).Checked Then
                                backspaceTypeRB = tmpCont.Name
                            End If
                        ElseIf tmpCont.Name.Equals("currentWordBackspaceNotCount_RB") Then
                            If DirectCast(tmpCont, RadioButton).Checked Then
                                backspaceTypeRB = tmpCont.Name
                            End If
                        End If
                    End If
                Next
            End If
        Next

        ' CInt accepts numeric text and rounds it, so "12.6" is saved as 13.
        Dim wordLimitValue As Integer = 0
        Try
            wordLimitValue = If(wordLimitTB.Trim() = "", 0, CInt(wordLimitTB))
        Catch ex As Exception
            MessageBox.Show("Word limit must be a number.")
            Return
        End Try

        Dim examSetting As ExamSelectionGroupBean = getExamSelectionGroupSettingObject()
        ' Only exams whose examName equals the button's Name are changed. The other exams in the
        ' group keep their stored values.
        For Each exam As ExamSelectionBean In examSetting.exams
            If exam.examName = saveBT.Name Then
                exam.wordHighlighter = mapCB
                exam.autoScroll = autoScrollChecked
                exam.backspaceAllowed = backspaceCB
                ' Blank or whitespace input is stored as 0, which the designer label describes as
                ' no limit. For example, "250" becomes 250, and text that is not a number is
                ' rejected before any exam is changed.
                exam.wordLimit = wordLimitValue
                exam.backspaceType = getBackspaceTypeString(backspaceTypeRB)

            End If
        Next

        Try
            updateExamSelectionGroupSetting(UtilityMethods.getWhoPressedMoreSettingButton, examSetting)
            MessageBox.Show("Setting saved successfully")
        Catch ex As Exception
            MessageBox.Show("Settings could not be saved: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The 5 pixel top margin moves each label's text down inside its 28 pixel row.
    ''' </summary>
    Private Sub setDockAndMargin(ByVal label As Label)
        label.Margin = New Padding(0, 5, 0, 0)
        label.Dock = DockStyle.Fill
    End Sub
    ''' <summary>
    ''' Uses findTimeIndex to turn the group's stored time into a position in durationCB and selects
    ''' that entry.
    ''' </summary>
    Private Sub setExamSelectionSettings(ByVal exmTypeMap As Dictionary(Of String, ExamSelectionGroupBean))
        Me.durationCB.SelectedIndex = UtilityMethods.findTimeIndex(exmTypeMap.Item(UtilityMethods.getWhoPressedMoreSettingButton).time)
    End Sub

    ''' <summary>
    ''' Copies the fixed controls into My.Settings, and a blank or whitespace word limit is stored
    ''' as 0. Non-numeric word limit text makes CInt throw. The exception text is shown, the form
    ''' stays open, and every setting assigned before the failure keeps its new value.
    ''' </summary>
    Private Sub startTest_Click(sender As System.Object, e As System.EventArgs)
        Try
            duration = durationCB.SelectedItem
            My.Settings.ParaType = testLanguage
            My.Settings.duration = duration
            My.Settings.highlighter = highlighterCB.Checked
            My.Settings.autoScroll = autoscrollCB.Checked
            My.Settings.backspace = backspaceCB.Checked
            My.Settings.backspaceTypeSpecial = backspaceTypeSpecial.Checked
            My.Settings.backspaceTypeCurrentBackspaceNotCount = backspaceTypeCurrentBkSpcNotCount.Checked
            If Not wordLimitTB.Text.Trim().Equals("") Then
                My.Settings.wordLimit = CInt(wordLimitTB.Text)
            Else
                My.Settings.wordLimit = 0
            End If

            MessageBox.Show("Settings saved successfully.")
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.ToString())
        End Try

    End Sub




    ''' <summary>
    ''' Builds a folder-style key from the language and the paragraph size. For example, "Hindi
    ''' Remington Gail" with index 1 gives "Hindi/Medium Paragraph", while testLanguage keeps the
    ''' full selected name.
    ''' </summary>
    Private Sub fetchParagraphs()
        language = testLanguageCB.SelectedItem
        testLanguage = language
        If language = "Hindi Remington Gail" Then
            language = "Hindi"
        End If
        language = language & "/" & paraTypeShortMediumLong()
    End Sub

    ''' <summary>
    ''' With no selection (index -1) or any index above 2, the result is an empty string.
    ''' </summary>
    Private Function paraTypeShortMediumLong() As String
        If paragraphTypeShortLong.SelectedIndex = 0 Then
            Return "Short Paragraph"
        ElseIf paragraphTypeShortLong.SelectedIndex = 1 Then
            Return "Medium Paragraph"
        ElseIf paragraphTypeShortLong.SelectedIndex = 2 Then
            Return "Long Paragraph"
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Stores the raw selected item in both fields, without the Hindi mapping or the size suffix
    ''' that fetchParagraphs adds.
    ''' </summary>
    Private Sub testLanguageCB_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        language = testLanguageCB.SelectedItem
        testLanguage = language

    End Sub

    ''' <summary>
    ''' Appends the size suffix to the current language value. For example, "English" with index 2
    ''' becomes "English/Long Paragraph".
    ''' </summary>
    Private Sub paragraphTypeShortLong_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        language = language & "/" & paraTypeShortMediumLong()
    End Sub

    Private Sub durationCB_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub highlighterCB_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles highlighterCB.CheckedChanged

    End Sub

    Private Sub settingsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles settingsButton.Click
        UtilityMethods.openForm(setting)
    End Sub

    ''' <summary>
    ''' When activated, the stored validTill value is decrypted and shown. Otherwise, the activation
    ''' form opens.
    ''' </summary>
    Private Sub activateSoftware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles activateSoftware.Click
        If My.Settings.isSoftwareActivated = True Then
            MessageBox.Show("Already Activated. Valid Till : " + EncryptionDecrytion.decryptValidTill(My.Settings.validTill))
        Else
            UtilityMethods.openForm(activationForm)
        End If
    End Sub

    Private Sub payNowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles payNowButton.Click
        UtilityMethods.openForm(activateSoftwareForm)
    End Sub

    Private Sub helpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpButton.Click
        UtilityMethods.openForm(helpForm)
    End Sub
End Class
