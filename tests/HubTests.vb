Imports System.Reflection

''' <summary>
''' The hub (examSelection) and the jobs it starts: its buttons and links, settings, the exam
''' settings file and its More... form, the message dialog, and activation.
''' </summary>
Public Class HubTests
    Inherits ProgramTest

    ''' <summary>
    ''' Runs the action while every message box it shows is answered, and gives their texts.
    ''' </summary>
    Private Shared Function Answered(action As Action) As List(Of String)
        Using boxes As New MessageBoxes()
            action()
            Return boxes.Texts
        End Using
    End Function

    Private Shared Function OpenHub() As examSelection
        Dim hub As New examSelection()
        hub.Show()
        Application.DoEvents()
        Return hub
    End Function

    ''' <summary>
    ''' Clicks a button, or raises a link label's LinkClicked as a click on its link does.
    ''' </summary>
    Private Shared Sub ClickOn(control As Control)
        If TypeOf control Is LinkLabel Then
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {New LinkLabelLinkClickedEventArgs(CType(control, LinkLabel).Links(0))})
        Else
            CType(control, Button).PerformClick()
        End If
    End Sub

    Private Shared Sub CloseForms()
        Answered(AddressOf CloseAllForms)
    End Sub

    <Theory>
    <InlineData("settingsButton", "setting")>
    <InlineData("helpButton", "helpForm")>
    <InlineData("payNowButton", "activateSoftwareForm")>
    <InlineData("activateSoftware", "activationForm")>
    <InlineData("otherExamDictationBtn", "dictationOption")>
    <InlineData("moreSetting_up", "moreSettingsForm")>
    <InlineData("englishLearningPracticeBtn", "EnglishKeyboardLayout")>
    <InlineData("hindiMangalLearningPracticeBtn", "RemingtonKeyboardLayout")>
    <InlineData("hindiKrutidevLearningPracticeBtn", "KrutidevKeyboardLayout")>
    <InlineData("englishTestPracticeBtn", "mainTypingForm")>
    <InlineData("mpHighcourtJJABtn", "mainTypingForm")>
    <InlineData("LinkLabel1", "allFeedback")>
    <InlineData("termsAndConditions", "TermsAndConditionsForm")>
    <InlineData("disclamer", "DisclaimerForm")>
    Public Sub HubButtonOpensItsScreen(control As String, screen As String)
        StartFirebaseStandIn()
        Dim hub = OpenHub()
        Dim target = CType(GetType(examSelection).GetProperty(control, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(hub), Control)
        Answered(Sub()
                     ClickOn(target)
                     Assert.True(PumpUntil(Function() Application.OpenForms(screen) IsNot Nothing))
                 End Sub)
    End Sub

    <Fact>
    Public Sub LiveTestButtonOpensTheLiveTestListEvenWhenTheBrowserFails()
        StartFirebaseStandIn()
        Dim hub = OpenHub()
        Dim messages = Answered(Sub()
                                    hub.liveTestBtn.PerformClick()
                                    Assert.True(PumpUntil(Function() Application.OpenForms("liveTestAvailable") IsNot Nothing))
                                End Sub)
        Assert.NotEmpty(CType(Application.OpenForms("liveTestAvailable"), liveTestAvailable).DataGridView1.Rows)
        Assert.All(messages, Sub(m) Assert.StartsWith("Unable to open live typing test", m))
    End Sub

    <Fact>
    Public Sub HubShowsTheMessageToUserOnlyWhenItsDialogIsSet()
        Settings.messageToUser = "Live test on Sunday at 10"
        Settings.showUserMessageDialog = True
        Dim hub = OpenHub()
        Assert.True(PumpUntil(Function() Application.OpenForms("MessageToUserForm") IsNot Nothing))
        Assert.Equal("Live test on Sunday at 10", CType(Application.OpenForms("MessageToUserForm"), MessageToUserForm).messageLabel.Text)
        Assert.Equal("Live test on Sunday at 10", hub.marqueeLbl.Text)
        CloseForms()

        Settings.showUserMessageDialog = False
        OpenHub()
        Assert.False(PumpUntil(Function() Application.OpenForms("MessageToUserForm") IsNot Nothing, 1000))
    End Sub

    <Fact>
    Public Sub SavedSettingsAreReadBackAfterARestart()
        Try
            OpenHub().settingsButton.PerformClick()
            Dim form = CType(Application.OpenForms("setting"), setting)
            form.highlighter.Checked = Not Settings.highlighter
            form.backspace.Checked = Not Settings.backspace
            form.autoScroll.Checked = Not Settings.autoScroll
            form.defaultUserName.Text = "Ravi Kumar"
            form.setWordLimit.Text = "250"
            Dim expected = {form.highlighter.Checked, form.backspace.Checked, form.autoScroll.Checked}
            Assert.Equal({"Settings saved successfully."}, Answered(AddressOf form.saveSettings.PerformClick))
            CloseForms()
            ' The program saves its settings when it exits; Reload reads them back as a new start does.
            Settings.Save()
            Settings.Reload()
            Assert.Equal(expected, {Settings.highlighter, Settings.backspace, Settings.autoScroll})
            Assert.Equal("Ravi Kumar", Settings.defaultUserName)
            Assert.Equal(250, Settings.wordLimit)

            OpenHub().settingsButton.PerformClick()
            form = CType(Application.OpenForms("setting"), setting)
            Assert.Equal(expected, {form.highlighter.Checked, form.backspace.Checked, form.autoScroll.Checked})
            Assert.Equal("Ravi Kumar", form.defaultUserName.Text)
            Assert.Equal("250", form.setWordLimit.Text)
            ' A blank word limit means no limit.
            form.setWordLimit.Text = " "
            Answered(AddressOf form.saveSettings.PerformClick)
            Assert.Equal(0, Settings.wordLimit)
            ' So does pasted text that is no limit from 0 to 999.
            For Each pasted As String In {"25O", "-5"}
                Settings.wordLimit = 250
                form.setWordLimit.Text = pasted
                Assert.Equal({"Settings saved successfully."}, Answered(AddressOf form.saveSettings.PerformClick))
                Assert.Equal(0, Settings.wordLimit)
            Next
        Finally
            CloseForms()
            Settings.Save()
        End Try
    End Sub

    ''' <summary>
    ''' The settings grid of one exam in the More... form, by exam name.
    ''' </summary>
    Private Shared Function ExamGrid(form As moreSettingsForm, exam As String) As TableLayoutPanel
        Return form.dynamicControlSection_TLP.Controls.OfType(Of TableLayoutPanel)().Single(Function(p) p.Tag IsNot Nothing).Controls.OfType(Of TableLayoutPanel)().Single(Function(p) CStr(p.Tag) = exam)
    End Function

    ''' <summary>
    ''' Runs the action, then closes its forms and puts the exam settings file back as it was.
    ''' </summary>
    Private Shared Sub KeepingExamSettings(action As Action)
        Dim file As Byte() = If(IO.File.Exists("examSettings.txt"), IO.File.ReadAllBytes("examSettings.txt"), Nothing)
        Try
            action()
        Finally
            CloseForms()
            If file Is Nothing Then IO.File.Delete("examSettings.txt") Else IO.File.WriteAllBytes("examSettings.txt", file)
            UtilityMethods.setExamSelectionGroupBeanObject(Nothing)
        End Try
    End Sub

    Private Shared Function SavedExam(group As String, exam As String) As ExamSelectionBean
        Return UtilityMethods.createOrReadFileAndSaveExamSetting()(group).exams.Single(Function(x) x.examName = exam)
    End Function

    <Fact>
    Public Sub MoreSettingsSavesAnExamToTheSettingsFileAndResetRestoresTheGroup()
        KeepingExamSettings(Sub()
                                OpenHub().moreSetting_allIndia.PerformClick()
                                Dim form = CType(Application.OpenForms("moreSettingsForm"), moreSettingsForm)
                                Dim groupGrid = ExamGrid(form, ExamName.RRB).Parent
                                Assert.Equal(ExamGroupName.AllIndia, groupGrid.Tag)
                                Assert.Equal(1, form.dynamicControlSection_TLP.GetPositionFromControl(groupGrid).Row)
                                Assert.Equal(New String() {ExamName.RRB, ExamName.SSC, ExamName.BSF, ExamName.AllInOne}, groupGrid.Controls.OfType(Of TableLayoutPanel)().Select(Function(p) CStr(p.Tag)).ToArray())

                                Dim rrb = ExamGrid(form, ExamName.RRB)
                                rrb.Controls("wordLimit").Text = "250"
                                CType(rrb.Controls("wordHighlighter"), CheckBox).Checked = True
                                Assert.Equal({"Setting saved successfully"}, Answered(AddressOf CType(rrb.Controls(ExamName.RRB), Button).PerformClick))
                                Assert.Equal(250, SavedExam(ExamGroupName.AllIndia, ExamName.RRB).wordLimit)
                                Assert.True(SavedExam(ExamGroupName.AllIndia, ExamName.RRB).wordHighlighter)

                                Dim reset = form.dynamicControlSection_TLP.Controls.OfType(Of Button)().Single()
                                Assert.Equal({"Exam Settings Reset Successfully."}, Answered(AddressOf reset.PerformClick))
                                Assert.Equal(300, SavedExam(ExamGroupName.AllIndia, ExamName.RRB).wordLimit)
                                Assert.Equal("300", rrb.Controls("wordLimit").Text)
                            End Sub)
    End Sub

    <Fact>
    Public Sub HubCombosAreSavedShownNextTimeAndKeepWhatMoreSettingsSaved()
        KeepingExamSettings(Sub()
                                Dim hub = OpenHub()
                                hub.moreSetting_allIndia.PerformClick()
                                Dim rrb = ExamGrid(CType(Application.OpenForms("moreSettingsForm"), moreSettingsForm), ExamName.RRB)
                                rrb.Controls("wordLimit").Text = "250"
                                Answered(AddressOf CType(rrb.Controls(ExamName.RRB), Button).PerformClick)

                                hub.languageCB_allIndia.SelectedItem = ParagraphType.Hindi
                                hub.timeCB_allIndia.SelectedItem = "15 Minute"
                                Assert.Equal(ParagraphType.Hindi, UtilityMethods.createOrReadFileAndSaveExamSetting()(ExamGroupName.AllIndia).language)
                                Assert.Equal(15, UtilityMethods.createOrReadFileAndSaveExamSetting()(ExamGroupName.AllIndia).time)
                                Assert.Equal(250, SavedExam(ExamGroupName.AllIndia, ExamName.RRB).wordLimit)
                                CloseForms()

                                hub = OpenHub()
                                Assert.Equal(ParagraphType.Hindi, hub.languageCB_allIndia.SelectedItem)
                                Assert.Equal("15 Minute", hub.timeCB_allIndia.SelectedItem)
                            End Sub)
    End Sub

    <Fact>
    Public Sub ActivateRefusesAnEmptyAndAMadeUpKeyAndTheHubStaysNotActivated()
        If Settings.systemId = "" Then Settings.systemId = "70E4A7BF8F2B"
        Dim activated = Settings.activated
        Dim hub = OpenHub()
        hub.activateSoftware.PerformClick()
        Dim form = CType(Application.OpenForms("activationForm"), activationForm)
        Assert.Equal({"Please enter complete key. Key length should be 16 characters."}, Answered(AddressOf form.activateButton.PerformClick))

        form.TextBox1.Text = "1234"
        form.TextBox2.Text = "5678"
        form.TextBox3.Text = "9012"
        form.TextBox4.Text = "3456"
        Assert.Equal({"Incorrect Key."}, Answered(AddressOf form.activateButton.PerformClick))
        Assert.False(Settings.isSoftwareActivated)
        Assert.Equal(activated, Settings.activated)
        Assert.False(form.IsDisposed)
        Assert.Equal(Drawing.Color.Red, hub.systemIdLbl.ForeColor)
        Assert.Contains(Settings.systemId, hub.systemIdLbl.Text)
    End Sub

    <Fact>
    Public Sub HowToActivateShowsThePlansAndAQrCodeAndBuyNowDoesNotCrash()
        OpenHub().payNowButton.PerformClick()
        Dim form = CType(Application.OpenForms("activateSoftwareForm"), activateSoftwareForm)
        Assert.Equal(6, form.DataGridView1.Rows.Count)
        Assert.NotNull(form.PictureBox1.Image)
        Dim messages = Answered(Sub() GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.DataGridView1, {New DataGridViewCellEventArgs(3, 0)}))
        Assert.All(messages, Sub(m) Assert.StartsWith("Unable to open payment page", m))
        Assert.False(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub MoreSettingsButtonsOpenTheirScreensAsTheHubsDo()
        OpenHub().moreSetting_MP.PerformClick()
        Dim form = CType(Application.OpenForms("moreSettingsForm"), moreSettingsForm)
        Answered(Sub()
                     form.helpButton.PerformClick()
                     form.settingsButton.PerformClick()
                     form.payNowButton.PerformClick()
                     form.activateSoftware.PerformClick()
                 End Sub)
        For Each screen In {"helpForm", "setting", "activateSoftwareForm", "activationForm"}
            Assert.NotNull(Application.OpenForms(screen))
        Next
    End Sub
End Class
