Imports System.Net.Mail
Imports System.IO

Public Class userDetailsForm

    Private appName As String = My.Resources.application_name
    Private userIdFromInternetDate As String
    Dim firebaseHelper As New FirebaseHelper()
    Dim utility As New Utility()
    Dim dateUtility As New DateUtility()

    Private Sub userDetailsForm_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.typingtutor.example"

        'addding options
        howDidYouKnow.Items.Add("By my own")
        howDidYouKnow.Items.Add("From friend")
        howDidYouKnow.Items.Add("From Institute")
        howDidYouKnow.Items.Add("From YouTube")
        howDidYouKnow.Items.Add("From Google Search")
        howDidYouKnow.Items.Add("From other source")

        'selecting first item
        howDidYouKnow.SelectedIndex = 0

    End Sub

    Private Sub otherChkBox_CheckedChanged(sender As Object, e As EventArgs) Handles otherChkBox.CheckedChanged
        ' The text box is hidden while Other is unchecked, but whatever was typed in it is kept.
        otherTxtBox.Visible = otherChkBox.Checked
    End Sub

    Private Sub mobileNoTxtBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles mobileNoTxtBox.KeyPress

        ' Control characters are let through so Backspace and the clipboard shortcuts keep
        ' working. Pasted text is not filtered here, which is why the submit handler checks the
        ' digits again.
        If Char.IsControl(e.KeyChar) Or Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub submitButton_Click(sender As Object, e As EventArgs) Handles submitButton.Click

        'setting cursor to showing process is busy
        Cursor.Current = Cursors.WaitCursor

        'validate fields
        Dim anyFieldIsBlank = StringHelper.IsNullOrWhiteSpace(fullNameTxtBox.Text) OrElse StringHelper.IsNullOrWhiteSpace(mobileNoTxtBox.Text) OrElse StringHelper.IsNullOrWhiteSpace(emailIdTxtBox.Text) OrElse StringHelper.IsNullOrWhiteSpace(fullAddressTxtBox.Text)

        If anyFieldIsBlank Then
            ' Each validation failure resets the cursor itself because the Finally block further
            ' down only covers the save step.
            Cursor.Current = Cursors.Default
            MessageBox.Show("Any field can't be left blank.")
            Return
        End If

        'authenticate full name
        If fullNameTxtBox.Text.Trim().Length < 3 Then
            Cursor.Current = Cursors.Default
            MessageBox.Show("Please enter a valid name (must be greater than 2 characters).")
            Return
        End If

        'authenticate mobile number
        Dim mobileNoTrimmed = mobileNoTxtBox.Text.Trim()
        Dim invalidMobileNumber As Boolean
        ' Valid only if exactly 10 characters, all digits and not all the same digit, so
        ' "9999999999" is rejected. A number that passes those tests is still rejected if it
        ' starts with 0, so "0123456789" fails and "9876543210" passes.
        If mobileNoTrimmed.Length = 10 AndAlso mobileNoTrimmed.All(Function(c) Char.IsDigit(c)) AndAlso mobileNoTrimmed.Distinct().Count() <> 1 Then
            invalidMobileNumber = mobileNoTrimmed.StartsWith("0")
        Else
            invalidMobileNumber = True
        End If
        If invalidMobileNumber Then
            Cursor.Current = Cursors.Default
            MessageBox.Show("Please enter a valid mobile number (must be 10 digits and not start with 0).")
            Return
        End If

        'validate e-mail id
        Dim mailAddress = emailIdTxtBox.Text.Trim()
        Try
            ' The MailAddress constructor throws on a malformed address. The object is only built
            ' as a format check and is never used.
            Dim testMail = New MailAddress(mailAddress)
        Catch
            Cursor.Current = Cursors.Default
            MessageBox.Show("Please enter a valid email id.")
            Return
        End Try

        'authenticate full address
        If fullAddressTxtBox.Text.Trim().Length < 3 Then
            Cursor.Current = Cursors.Default
            MessageBox.Show("Please enter a valid address (must be greater than 2 characters).")
            Return
        End If

        ' get internet date-time
        Dim dateWhenUserInstalled = dateUtility.getLiveDateTime()
        ' if internet date-time not found then set with local machine date-time
        If StringHelper.IsNullOrWhiteSpace(dateWhenUserInstalled) Then
            ' When the online date is blank, the local clock is used, and the user id below is
            ' derived from whichever value was chosen.
            dateWhenUserInstalled = dateUtility.getSystemDateTime()
        End If
        Dim userDetailsBean As New UserDetailsBean()
        userDetailsBean.fullName = fullNameTxtBox.Text.Trim()
        userDetailsBean.mobile = mobileNoTrimmed
        userDetailsBean.email = mailAddress
        userDetailsBean.address = fullAddressTxtBox.Text.Trim()
        ' Load selects index 0, so SelectedItem is normally set. The fallback keeps a missing
        ' selection from becoming Nothing.
        userDetailsBean.howDidYouKnow = CStr(If(howDidYouKnow.SelectedItem, ""))
        userDetailsBean.examsYouArePreparing = "" 'will be set later
        userDetailsBean.dateWhenUserInstalled = dateWhenUserInstalled
        userDetailsBean.userSystemId = My.Settings.systemId
        userDetailsBean.activated = CStr(7)
        userDetailsBean.activatedOn = "" ' used when user will be activated for example someone is paying by cash then we are activating with activated date = today
        userDetailsBean.validTill = "" 'used when some one is paying fir 1 month then we are activating with validity date = 1 month from today

        ' setting exams you are preparing
        Dim examsYouArePreparingArray As New List(Of String)
        If mpCpctChkBox.Checked Then
            examsYouArePreparingArray.Add(mpCpctChkBox.Text)
        End If
        If mpHighcourtChkBox.Checked Then
            examsYouArePreparingArray.Add(mpHighcourtChkBox.Text)
        End If
        If railwayChkBox.Checked Then
            examsYouArePreparingArray.Add(railwayChkBox.Text)
        End If
        If sscChkBox.Checked Then
            examsYouArePreparingArray.Add(sscChkBox.Text)
        End If
        ' The Other text counts only when its box is checked and the text is not blank. Hiding the
        ' text box does not clear it.
        If otherChkBox.Checked AndAlso Not StringHelper.IsNullOrWhiteSpace(otherTxtBox.Text) Then
            examsYouArePreparingArray.Add(otherTxtBox.Text.Trim())
        End If
        ' Gives e.g. "MP CPCT, SSC", in checkbox order. It is an empty string when nothing is
        ' checked.
        userDetailsBean.examsYouArePreparing = String.Join(", ", examsYouArePreparingArray.ToArray())

        ' generate useriId by dateTime whenUserInstalled
        Dim userIdFromDateTime = AppHelpers.generateUserIdFromDateTime(dateWhenUserInstalled)

        'try to save user details
        Try

            ' if user is having internet connection then save his details to firebase
            ' else save details to local as encrypted text with password = ""
            If utility.haveInternetConnection() Then

                ' convert user details object to json string
                Dim userDetailsJson = JsonHelper.ToJson(userDetailsBean, False)
                ' send json data to firebase to save details
                Dim response = firebaseHelper.PutDataSync("Users/" + userIdFromDateTime, userDetailsJson)

                ' success here
                ' but we will only know that data was pushed successfully
                ' we could also know if user is activated or not only when application is opened next time
                ' so compulsion to open application after few minutes to get full access

                ' set that details is saved onto firebase
                My.Settings.userDetailsSavedWithUs = True

            Else

                ' convert user details object to json string
                Dim userDetailsJson = JsonHelper.ToJson(userDetailsBean, True)
                Dim encrypted = EncryptionDecrytion.passwordEncrypt("", userDetailsJson, "key")
                ' write user details to file
                Try
                    ' set that details is not saved onto firebase
                    My.Settings.userDetailsSavedWithUs = False
                    ' The relative path resolves against the process's current working directory.
                    File.WriteAllText("userdetails.txt", encrypted)
                Catch ex As Exception
                    MessageBox.Show("Failed to save user details : " + ex.Message)
                End Try

            End If

        Catch ex As Exception
            MessageBox.Show("Failed to save user details: " + ex.Message)
        Finally
            'setting cursor to showing process is finished
            'getting cursor back to default i.e. Arrow
            Cursor.Current = Cursors.Default
        End Try

        ' set user values'
        My.Settings.fullName = fullNameTxtBox.Text
        ' These settings hold the raw, untrimmed box text, unlike the trimmed values in
        ' userDetailsBean. They are written even when the save above failed, because errors are
        ' only shown, not returned.
        My.Settings.mobileNo = mobileNoTxtBox.Text
        My.Settings.email = emailIdTxtBox.Text
        My.Settings.fullAddress = fullAddressTxtBox.Text
        My.Settings.howYouKnowAboutUs = CStr(howDidYouKnow.SelectedItem)
        My.Settings.examYouArePreparing = userDetailsBean.examsYouArePreparing
        My.Settings.userIdFromDateTime = userIdFromDateTime
        My.Settings.dateWhenUserIntsalled = dateWhenUserInstalled

        'showing message
        MessageBox.Show("Thankyou!! Enjoy with exam ready application.")

        'updating form
        'opening examSelection form
        UtilityMethods.openForm(My.Forms.examSelection)

        'closing this form
        Me.Close()

    End Sub
End Class
