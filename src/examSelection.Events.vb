' Handles the events of the main exam-selection window. On load it fills labels from saved
' settings and sets up tooltips. It then fills each exam group's language and time combo boxes and
' selects entries from a settings map that UtilityMethods reads or creates. Button and link
' handlers store the chosen exam in My.Settings and open the matching form. Timer1 fires once to
' show an optional message form, and Timer2 scrolls and recolours the marquee label. The combo
' boxes must be filled before setExamSelectionSettings runs, because it sets SelectedIndex
' positions within those lists.
Imports System
Imports System.Management
Imports System.Text
Imports System.IO
Imports System.Security.Cryptography
Imports LorbeVia.GenericUtility
Partial Public Class examSelection
    Inherits System.Windows.Forms.Form

    Private Sub examSelection_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The window title and the header label both show appName.
        Me.Text = appName
        Me.applicationName.Text = appName
        overallSoftwareRatingLbl.Text = "Rating " & My.Settings.overallRating & " / 5"

        ' get user System Id
        machineId = My.Settings.systemId
        ' The label joins the stored system id and userIdFromDateTime with a hyphen, while
        ' machineId keeps the system id alone.
        systemIdLbl.Text = "System Id : " + My.Settings.systemId + "-" & My.Settings.userIdFromDateTime

        ' Green means activated and red means not activated.
        systemIdLbl.ForeColor = If(My.Settings.isSoftwareActivated = True, Color.Green, Color.Red)

        ' Tooltips configurarions

        tip.InitialDelay = 0
        tip.ReshowDelay = 0
        ' Setting AutomaticDelay in WinForms resets InitialDelay, ReshowDelay and AutoPopDelay
        ' from its value, so AutoPopDelay has to be assigned after this line or it would be reset
        ' to zero.
        tip.AutomaticDelay = 0
        ' A zero pop-up delay stops the tip's timer with an error under Mono; it stays up as long as the update tips.
        tip.AutoPopDelay = 32767

        tip.SetToolTip(Me.bsf, "Use this for HCM/BSF/CRPF/SSB/ITBP/CISF exam.")

        BackColor = Color.WhiteSmoke
        ForeColor = Color.Black

        activateSoftware.ForeColor = Color.Black
        settingsButton.ForeColor = Color.Black

        Me.versionLbl.Text = "Version : " & My.Settings.currentSoftwareVersion

        If (My.Settings.oldSoftwareVersion = My.Settings.newSoftwareVersion) Then
            Dim t As New ToolTip
            t.ToolTipTitle = ":: Software Update Information ::"
            t.ToolTipIcon = ToolTipIcon.Info
            t.AutomaticDelay = 1
            t.AutoPopDelay = 32767
        Else
            Dim t As New ToolTip
            t.ToolTipTitle = ":: Software Update Information ::"
            t.ToolTipIcon = ToolTipIcon.Info
            t.AutomaticDelay = 1
            t.AutoPopDelay = 32767
        End If

        ' Timer1_Tick disables the timer on its first tick, so this starts a single delayed check
        ' rather than a repeating one.
        Timer1.Enabled = True

        marqueeLbl.Text = My.Settings.messageToUser

        ' Every exam group gets the same language and time lists. These fills must come before
        ' setExamSelectionSettings, or the indexes it sets would fall outside empty lists.
        UtilityMethods.fillLanguageCB(languageCB_allIndia)
        UtilityMethods.fillTimeCB(timeCB_allIndia)

        UtilityMethods.fillLanguageCB(languageCB_MP)
        UtilityMethods.fillTimeCB(timeCB_MP)

        UtilityMethods.fillLanguageCB(languageCB_bihar)
        UtilityMethods.fillTimeCB(timeCB_bihar)

        UtilityMethods.fillLanguageCB(languageCB_up)
        UtilityMethods.fillTimeCB(timeCB_up)

        UtilityMethods.fillLanguageCB(languageCB_otherExam)
        UtilityMethods.fillTimeCB(timeCB_otherExam)

        ' The map is keyed by ExamGroupName values, each holding a stored time and language for
        ' one group.
        examTypeMap = UtilityMethods.createOrReadFileAndSaveExamSetting()

        setExamSelectionSettings(examTypeMap)

    End Sub

    ''' <summary>
    ''' For each of the five groups, it turns the stored time and language into list positions
    ''' through the find helpers. Any exception, such as a missing group key or an index outside the
    ''' list, is swallowed. When that happens, the groups after the failing line keep their current
    ''' selection.
    ''' </summary>
    Private Sub setExamSelectionSettings(ByVal exmTypeMap As Dictionary(Of String, ExamSelectionGroupBean))
        Try
            timeCB_allIndia.SelectedIndex = UtilityMethods.findTimeIndex(exmTypeMap(ExamGroupName.AllIndia).time)
            languageCB_allIndia.SelectedIndex = UtilityMethods.findLanguageIndex(exmTypeMap(ExamGroupName.AllIndia).language)

            timeCB_MP.SelectedIndex = UtilityMethods.findTimeIndex(exmTypeMap(ExamGroupName.MP).time)
            languageCB_MP.SelectedIndex = UtilityMethods.findLanguageIndex(exmTypeMap(ExamGroupName.MP).language)

            timeCB_bihar.SelectedIndex = UtilityMethods.findTimeIndex(exmTypeMap(ExamGroupName.Bihar).time)
            languageCB_bihar.SelectedIndex = UtilityMethods.findLanguageIndex(exmTypeMap(ExamGroupName.Bihar).language)

            timeCB_up.SelectedIndex = UtilityMethods.findTimeIndex(exmTypeMap(ExamGroupName.UP).time)
            languageCB_up.SelectedIndex = UtilityMethods.findLanguageIndex(exmTypeMap(ExamGroupName.UP).language)

            timeCB_otherExam.SelectedIndex = UtilityMethods.findTimeIndex(exmTypeMap(ExamGroupName.OtherExam).time)
            languageCB_otherExam.SelectedIndex = UtilityMethods.findLanguageIndex(exmTypeMap(ExamGroupName.OtherExam).language)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Stores the exam name, clears the roll number and resets the backspace flag in My.Settings
    ''' before opening typingOption.
    ''' </summary>
    Private Sub mpHighcourtButton_Click_1(ByVal sender As Object, ByVal e As System.EventArgs)
        My.Settings.chooseYourExam = "MP High Court"
        My.Settings.rollNo = ""
        My.Settings.backspaceTypeCurrentBackspaceNotCount = False
        UtilityMethods.openForm(typingOption)
    End Sub

    ''' <summary>
    ''' Unlike the other exam buttons, CPCT opens typingOptionNormal.
    ''' </summary>
    Private Sub cpctButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        My.Settings.chooseYourExam = "MP CPCT"
        My.Settings.rollNo = ""
        My.Settings.backspaceTypeCurrentBackspaceNotCount = False
        UtilityMethods.openForm(typingOptionNormal)
    End Sub

    Private Sub otherExamButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        My.Settings.chooseYourExam = "Other Exams"
        My.Settings.rollNo = ""
        My.Settings.backspaceTypeCurrentBackspaceNotCount = False
        UtilityMethods.openForm(typingOption)
    End Sub

    Private Sub rrbNtpcButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        My.Settings.chooseYourExam = "RRB NTPC"
        My.Settings.rollNo = ""
        My.Settings.backspaceTypeCurrentBackspaceNotCount = False
        UtilityMethods.openForm(typingOption)
    End Sub

    ''' <summary>
    ''' Unlike the exam buttons, dictation leaves rollNo unchanged.
    ''' </summary>
    Private Sub dictationButton_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles otherExamDictationBtn.Click
        My.Settings.chooseYourExam = "Dictation"
        My.Settings.backspaceTypeCurrentBackspaceNotCount = False
        UtilityMethods.openForm(dictationOption)
    End Sub

    Private Sub settingsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles settingsButton.Click
        UtilityMethods.openForm(setting)
    End Sub

    ''' <summary>
    ''' Keeps the last two digits and pads them to two characters. For example, 2024 gives "24" and
    ''' 105 gives "05".
    ''' </summary>
    Private Function findMod(ByVal val As Integer) As String
        Dim val1 As Integer = val Mod 100
        If val1 < 10 Then
            Return "0" & val1
        Else
            Return val1.ToString
        End If
    End Function

    ''' <summary>
    ''' When activated, the stored validTill value is decrypted only for display. Otherwise the
    ''' activation form opens.
    ''' </summary>
    Private Sub activateSoftware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles activateSoftware.Click
        If My.Settings.isSoftwareActivated = True Then
            MessageBox.Show("Already Activated. Valid Till : " + EncryptionDecrytion.decryptValidTill(My.Settings.validTill))
        Else
            UtilityMethods.openForm(activationForm)
        End If
    End Sub

    ''' <summary>
    ''' Adds the hash code of each processor's ProcessorID and then the computer name's hash into a
    ''' Long, so the result depends on both the processors and the machine name.
    ''' </summary>
    Public Shared Function GetComputerID() As Long
        Dim cpu As ManagementObjectSearcher
        cpu = New ManagementObjectSearcher("Select * From Win32_Processor")


        Dim id As Long
        Dim moReturn As ManagementObject

        For Each moReturn In cpu.Get
            id += moReturn("ProcessorID").GetHashCode()
        Next

        id += My.Computer.Name.GetHashCode

        Return id
    End Function

    Private Sub payNowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles payNowButton.Click

        ' open new window
        UtilityMethods.openForm(activateSoftwareForm)
    End Sub


    Private Sub helpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpButton.Click
        UtilityMethods.openForm(helpForm)
    End Sub


    ''' <summary>
    ''' The update runs only when there is a connection and the stored old and new versions differ.
    ''' The system id and activation value go to text files first. Setting old equal to new makes
    ''' later clicks report "already up to date". The existence check uses a relative path, resolved
    ''' against the current working directory, while the launch path is built from the application
    ''' directory.
    ''' </summary>
    Private Sub updateSoftware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (utility.haveInternetConnection = True) Then

            If Not (My.Settings.oldSoftwareVersion = My.Settings.newSoftwareVersion) Then
                System.IO.File.WriteAllText("systemid.txt", My.Settings.systemId, System.Text.Encoding.ASCII)
                System.IO.File.WriteAllText("key.txt", My.Settings.activated, System.Text.Encoding.ASCII)
                My.Settings.oldSoftwareVersion = My.Settings.newSoftwareVersion
                UtilityMethods.openForm(UpdateApplicationProgressBarForm)
                If My.Computer.FileSystem.FileExists("checkUpdates7+.exe") = True Then
                    Dim aass As String = My.Application.Info.DirectoryPath & "/checkUpdates7+.exe"
                    System.Diagnostics.Process.Start(aass)
                End If
            Else
                MessageBox.Show("Software already up to date.")
            End If
        Else
            MessageBox.Show("Either Slow Internet Connection or No Internet Connection.")
        End If
    End Sub

    Private Sub liveTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles liveTestBtn.Click
        UtilityMethods.openForm(liveTestAvailable)
    End Sub

    Private Sub giveFeedback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UtilityMethods.openForm(allFeedback)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        UtilityMethods.openForm(allFeedback)
    End Sub

    ''' <summary>
    ''' The message form is shown only if showUserMessageDialog is set. Disabling the timer
    ''' afterwards makes this run once per load.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If (My.Settings.showUserMessageDialog) Then
            UtilityMethods.openForm(MessageToUserForm)
        End If
        Timer1.Enabled = False
    End Sub

    Private Sub termsAndConditions_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles termsAndConditions.LinkClicked
        UtilityMethods.openForm(TermsAndConditionsForm)
    End Sub

    Private Sub disclamer_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles disclamer.LinkClicked
        UtilityMethods.openForm(DisclaimerForm)
    End Sub


    ''' <summary>
    ''' Each tick moves the marquee one pixel left. When its right edge passes the form's left edge
    ''' (X + Width &lt; 0), it jumps back to Width - 450. The colour changes every ten ticks:
    ''' DarkGreen at count 10, DarkCyan at 20, DarkGreen at 30, and so on.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        timer2Count += 1
        If (Me.marqueeLbl.Location.X + Me.marqueeLbl.Width < 0) Then
            Me.marqueeLbl.Location = New Point(Me.Width - 450, Me.marqueeLbl.Location.Y)
        Else
            Me.marqueeLbl.Location = New Point(Me.marqueeLbl.Location.X - 1, Me.marqueeLbl.Location.Y)
        End If

        If (timer2Count Mod 20 = 0) Then
            Me.marqueeLbl.ForeColor = Color.DarkCyan
        ElseIf (timer2Count Mod 20 = 10) Then
            Me.marqueeLbl.ForeColor = Color.DarkGreen
        End If

    End Sub

    ''' <summary>
    ''' Hovering stops Timer2, which freezes both the scrolling and the colour changes until the
    ''' mouse leaves.
    ''' </summary>
    Private Sub marqueeLbl_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles marqueeLbl.MouseHover
        Me.Timer2.Enabled = False
    End Sub

    Private Sub marqueeLbl_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles marqueeLbl.MouseLeave
        Me.Timer2.Enabled = True
    End Sub
End Class
