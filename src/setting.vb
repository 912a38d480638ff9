''' <summary>
''' Loads stored user settings into the form's controls on Load and writes them back to My.Settings
''' when the save button is clicked, with night mode always shown unchecked and disabled. The word
''' limit box takes at most three typed digits through a key filter, and the save handler parses the
''' text again so anything outside 0 to 999 is stored as 0. The OS choice is kept as one of two
''' fixed strings.
''' </summary>
Public Class setting
    Dim appName As String = My.Resources.application_name

    Dim highlighterValue As Boolean
    Dim backspaceValue As Boolean
    Dim autoScrollValue As Boolean
    Dim defaultUserNameValue As String

    Dim numericArray() As Integer = {0, 1, 2, 3, 4, 5, 6, 7, 8, 9}
    Private Sub setWordLimit_TextChanged(sender As Object, e As EventArgs) Handles setWordLimit.TextChanged

    End Sub

    Private Sub setting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appName
        applicationName.Text = appName

        websiteLinkLabel.Text = "www.keyboardpractice.example"
        highlighter.Checked = My.Settings.highlighter
        backspace.Checked = My.Settings.backspace
        ' Both backspace options come from one stored flag and get opposite values, so exactly one
        ' starts checked.
        backspaceTypeNormal.Checked = Not My.Settings.backspaceTypeSpecial
        backspaceTypeSpecial.Checked = My.Settings.backspaceTypeSpecial
        autoScroll.Checked = My.Settings.autoScroll
        nightMode.Checked = False

        nightMode.Enabled = False

        defaultUserName.Text = My.Settings.defaultUserName
        setWordLimit.Text = My.Settings.wordLimit

        ' If the stored name matches neither string, neither OS option starts checked.
        If My.Settings.osName = "Windows 7" Then
            windows7.Checked = True
        End If

        If My.Settings.osName = "Windows 7+" Then
            windows7plus.Checked = True
        End If
    End Sub

    Private Sub saveSettings_Click(sender As Object, e As EventArgs) Handles saveSettings.Click
        'Save checkbox values in respective variables
        highlighterValue = highlighter.Checked
        backspaceValue = backspace.Checked
        autoScrollValue = autoScroll.Checked
        defaultUserNameValue = defaultUserName.Text

        'Change the value of saved settings
        My.Settings.highlighter = highlighter.Checked
        My.Settings.backspace = backspace.Checked
        ' Only the special flag is stored; the normal choice is implied by its being False.
        My.Settings.backspaceTypeSpecial = backspaceTypeSpecial.Checked
        My.Settings.autoScroll = autoScroll.Checked
        My.Settings.defaultUserName = defaultUserName.Text

        ' A blank box, or pasted text that is no whole number from 0 to 999 (the key filter's
        ' range), is saved as 0, which means no limit.
        Dim limit As Integer
        If Integer.TryParse(setWordLimit.Text, limit) AndAlso limit >= 0 AndAlso limit <= 999 Then
            My.Settings.wordLimit = limit
        Else
            My.Settings.wordLimit = 0
        End If

        ' With neither option checked, osName keeps its earlier stored value.
        If windows7.Checked Then
            My.Settings.osName = "Windows 7"
        End If

        If windows7plus.Checked Then
            My.Settings.osName = "Windows 7+"
        End If

        MessageBox.Show("Settings saved successfully.")
    End Sub

    Private Sub nightMode_CheckedChanged(sender As Object, e As EventArgs) Handles nightMode.CheckedChanged


    End Sub

    Private Sub setWordLimit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles setWordLimit.KeyPress

        'check for backspace character
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            ' Backspace always passes, even with three digits present, so a full entry can be
            ' shortened.
            Return
        End If

        'if length of text box <3 and (character = backspace or 0,1,2,3,4,5,6,7,8,9) then return
        If (setWordLimit.Text.Length < 3 And (e.KeyChar = Convert.ToChar(Keys.Back) Or e.KeyChar = "0" Or e.KeyChar = "1" Or e.KeyChar = "2" Or e.KeyChar = "3" Or e.KeyChar = "4" Or e.KeyChar = "5" Or e.KeyChar = "6" Or e.KeyChar = "7" Or e.KeyChar = "8" Or e.KeyChar = "9")) Then
            Return
        Else
            ' Handled set to True discards the key, so letters and signs never reach the box,
            ' though pasted text still can.
            e.Handled = True
        End If

    End Sub
End Class
