''' <summary>
''' Help window that shows the application name from resources and sends button clicks either to
''' other forms or to external pages. The activation flag in My.Settings decides whether the
''' activate button reports the stored expiry or opens the activation form. Each link handler starts
''' a browser executable with a fixed address as its argument. Nested Try blocks fall back to a
''' second and then a third browser when the previous start throws.
''' </summary>
Public Class helpForm
    ''' <summary>
    ''' Read once when the form instance is created, before Load runs, so the title bar and the name
    ''' label show the same resource string.
    ''' </summary>
    Dim appName As String = My.Resources.application_name
    Private Sub helpForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appName
        applicationName.Text = appName
        ' This caption is display text only; none of the click handlers below read it, and each
        ' carries its own hard-coded address.
        websiteLinkLabel.Text = "www.typingtutor.example"
    End Sub

    Private Sub helpForm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

    End Sub

    Private Sub helpForm_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

    End Sub

    Private Sub settingsButton_Click(sender As Object, e As EventArgs) Handles settingsButton.Click
        openForm(setting)
    End Sub

    Private Sub payNowButton_Click(sender As Object, e As EventArgs) Handles payNowButton.Click
        openForm(activateSoftwareForm)
    End Sub

    Private Sub activateSoftware_Click(sender As Object, e As EventArgs) Handles activateSoftware.Click
        ' When the flag is set, the stored expiry value goes through the decrypting helper before
        ' it is shown; otherwise no message appears and the activation form is opened instead.
        If My.Settings.isSoftwareActivated = True Then
            MessageBox.Show("Already Activated. Valid Till : " & EncryptionDecrytion.decryptValidTill(My.Settings.validTill))
        Else
            openForm(activationForm)
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start throws when the executable cannot be found or started, and that exception
        ' is what moves control on to the next browser.
        Try
            Process.Start("chrome.exe", "https://youtu.be/bIF_a2LPPdI")
        Catch ex As Exception
            ' Runs only if the first launch threw.
            Try
                Process.Start("firefox.exe", "https://youtu.be/bIF_a2LPPdI")
            Catch ex1 As Exception
                Process.Start("iexplore.exe", "https://youtu.be/bIF_a2LPPdI")
            End Try
        End Try
    End Sub

    Private Sub indicIME_Click(sender As Object, e As EventArgs) Handles indicIME.Click
        ' Uses the same three-step browser fallback as the video links, but the address is an
        ' installer download rather than a page.
        Try
            Process.Start("chrome.exe", "https://downloads.typingtutor.example/Indic+Input+Setups/setup.exe")
        Catch ex As Exception
            Try
                Process.Start("firefox.exe", "https://downloads.typingtutor.example/Indic+Input+Setups/setup.exe")
            Catch ex1 As Exception
                Process.Start("iexplore.exe", "https://downloads.typingtutor.example/Indic+Input+Setups/setup.exe")
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' The 64-bit and 32-bit installers have separate handlers that differ only in the file name at
    ''' the end of the address.
    ''' </summary>
    Private Sub indicInput3_64_Click(sender As Object, e As EventArgs) Handles indicInput3_64.Click
        Try
            Process.Start("chrome.exe", "https://downloads.typingtutor.example/Indic+Input+Setups/Hindi+Indic+Input+3+64-Bit.msi")
        Catch ex As Exception
            Try
                Process.Start("firefox.exe", "https://downloads.typingtutor.example/Indic+Input+Setups/Hindi+Indic+Input+3+64-Bit.msi")
            Catch ex1 As Exception
                Process.Start("iexplore.exe", "https://downloads.typingtutor.example/Indic+Input+Setups/Hindi+Indic+Input+3+64-Bit.msi")
            End Try
        End Try
    End Sub

    Private Sub indicInput3_32_Click(sender As Object, e As EventArgs) Handles indicInput3_32.Click
        Try
            Process.Start("chrome.exe", "https://downloads.typingtutor.example/Indic+Input+Setups/Hindi+Indic+Input+3+32-Bit.msi")
        Catch ex As Exception
            Try
                Process.Start("firefox.exe", "https://downloads.typingtutor.example/Indic+Input+Setups/Hindi+Indic+Input+3+32-Bit.msi")
            Catch ex1 As Exception
                Process.Start("iexplore.exe", "https://downloads.typingtutor.example/Indic+Input+Setups/Hindi+Indic+Input+3+32-Bit.msi")
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Opens the same video as LinkLabel1, with an identical fallback chain.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            Process.Start("chrome.exe", "https://youtu.be/bIF_a2LPPdI")
        Catch ex As Exception
            Try
                Process.Start("firefox.exe", "https://youtu.be/bIF_a2LPPdI")
            Catch ex1 As Exception
                Process.Start("iexplore.exe", "https://youtu.be/bIF_a2LPPdI")
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same fallback chain with a different video address.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Try
            Process.Start("chrome.exe", "https://youtu.be/B90m42V2R5E")
        Catch ex As Exception
            Try
                Process.Start("firefox.exe", "https://youtu.be/B90m42V2R5E")
            Catch ex1 As Exception
                Process.Start("iexplore.exe", "https://youtu.be/B90m42V2R5E")
            End Try
        End Try
    End Sub
End Class
