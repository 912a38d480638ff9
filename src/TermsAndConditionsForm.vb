''' <summary>
''' Terms-and-conditions window that fills in all of its visible text at load time. The application
''' name from resources goes into the window caption, a title label and the numbered terms. A
''' website link label is also set. Until Load runs, the controls show only whatever the designer
''' gave them, so any change to wording belongs in the Load handler.
''' </summary>
Public Class TermsAndConditionsForm

    ''' <summary>
    ''' The field initializer runs when the form is constructed, so the resource is read once per
    ''' form instance, before Load uses it in four places.
    ''' </summary>
    Dim appName As String = My.Resources.application_name

    Private Sub TermsAndConditionsForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The caption and the title label both show the same resource name, so changing the
        ' resource renames both.
        Me.Text = appName
        applicationName.Text = appName
        ' Assigning the label text here replaces any text the designer set on the link label.
        websiteLinkLabel.Text = "www.typingtutor.example"
        ' The terms are one string joined with vbCrLf at fixed points, so the line wrapping is
        ' manual and edits must re-balance the breaks by hand. The application name is spliced
        ' into items 1, 6, 7 and 9, so a long name widens those lines. The last item has no
        ' trailing break.
        Label2.Text = "1. " + appName + " application is free to download and use for trial. Trial means you will" + vbCrLf +
            "have limited access of application i.e. only one paragraph will open." + vbCrLf +
            "2. Paying for the full version of application means you have read all the terms & conditions," + vbCrLf +
            "understood all the features of this application and you are satisfied with our trial version." + vbCrLf +
            "3. After purchasing this application you will get activation key based on your system id " + vbCrLf +
            "showing in this application or it will be activated through backend process. After activation all" + vbCrLf +
            "the features of this application will be available for use." + vbCrLf +
            "4. For future reference you must contact us via the same medium you have used" + vbCrLf +
            "first time. WhatsApp chat/Facebook chat/E-Mail chat/SMS chat or any medium user have" + vbCrLf +
            "used to get activation key from us will be considered a basis if the user is really our customer" + vbCrLf +
            "or not. We are not obliged to entertain any communication other than the medium user has" + vbCrLf +
            "used to get the activation key very first time. For WhatsApp and SMS your phone number is" + vbCrLf +
            "the communication ID." + vbCrLf +
            "5. Once the software has been reported successfully activated by the user we do not guarantee" + vbCrLf +
            "to send activation code or backend activation process." + vbCrLf +
            "6. We are not providing any warranty to user. if user's machine has uninstalled the " + vbCrLf +
            appName + " by accident or by any other malware, antivirus or data corruption" + vbCrLf +
            "or disk/system crashes." + vbCrLf +
            "7. Data corruption/deletion warranties are not secured by us. It is user's responsibility" + vbCrLf +
            "to keep all the files and folders of " + appName + " secure from any kind of data" + vbCrLf +
            "corruption or deletion." + vbCrLf +
            "8. User must not use any typing paragraphs, exercises, images, notes for any other" + vbCrLf +
            "purpose without our permission." + vbCrLf +
            "9. " + appName + " paragraphs are based on the questions asked in the examination of the" + vbCrLf +
            "past, it may vary the level of questions asked by the recruiting authority." + vbCrLf +
            "10. Our purpose is to improve your preparation only. Users should prepare themselves" + vbCrLf +
            "according to the rules and curriculum of the respective department, commission" + vbCrLf +
            "or recruitment organization." + vbCrLf +
            "11. We do not gurantee that we will upload live test and dictation daily." + vbCrLf +
            "12. We are not authorized by any recruitment agency, organization, commission etc."
    End Sub
End Class
