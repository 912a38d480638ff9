' Activation form that takes a 16-character key typed across four 4-character boxes and checks it
' against keys derived from the stored system id. Validation runs incrementInLetter, then
' generateKey, then getKeyOfMonthWise for each validity length, then getListOfKeysOfMonthWise, and
' a match yields the key's month count. On a match, activate_Click works out the activation and
' expiry dates, uploads user details when online, and saves settings. It then writes two encrypted
' files, updates the stored key list and closes the other forms. The stored key list is checked
' first, to reject used keys and to carry over an expiry already recorded for the same key.
Imports System.Configuration
Public Class activationForm
    Dim appName As String = My.Resources.application_name
    Dim machineId As String
    Dim dateUtility As New DateUtility
    Dim utility As New Utility
    Dim sameKeyHasValidityLeft As Boolean = False
    ''' <summary>
    ''' Set in activate_Click when the entered key matches an unused stored entry; it is not cleared
    ''' at the start of a click, so a value found on an earlier click is still seen by later ones.
    ''' </summary>
    Dim validTillOfAlreadyEnteredKey As String = ""
    Dim firebaseHelper As New FirebaseHelper

    ''' <summary>
    ''' Shows both system ids and the user id, and copies My.Settings.systemId into machineId.
    ''' </summary>
    Private Sub activationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.keyboardskills.example"
        ActivationManager.Setup()
        Dim hwid As String = ActivationManager.GetHWID()
        systemIdPermanent.Text = "Your System Id1 : " + hwid
        userId.Text = "Your User Id : " + My.Settings.userIdFromDateTime
        systemId.Text = "Your System Id2 : " + My.Settings.systemId
        machineId = My.Settings.systemId
        TextBox1.Focus()
        Me.BackColor = Color.WhiteSmoke
        Me.ForeColor = Color.Black
        activateButton.ForeColor = Color.Black
        ''APP LANGUAGE CODE TO MAKE LANGUAGE DEFAULT LANGUAGE
        Try
            ' Every installed language whose ISO code contains "en" is made current in turn, so
            ' the last such match wins; any exception is swallowed and the current input language
            ' is kept.
            For Each lang As InputLanguage In InputLanguage.InstalledInputLanguages
                ' LOOK FOR ENGLISH LANGUAGE BY CULTURE 
                If lang.Culture.TwoLetterISOLanguageName.Contains("en") Then
                    ' SET FOUND CULTURE AS CURRENT INPUT CULTURE IN THIS FORM 
                    InputLanguage.CurrentInputLanguage = lang
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds every day of 2024 as dd-MM-2024 with a 28-day February, then prints the computed
    ''' expiry for each day under six key durations.
    ''' </summary>
    Private Sub validTillDataTesting()
        Dim allDates As New ArrayList
        Dim validTillIn As Integer() = {1, 2, 3, 6, 12, 24}
        Dim totalDaysInMonth As Integer() = {31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
        Dim monthCnt As Integer = 1

        ' monthCnt moves in step with totalDaysInMonth, giving month numbers 1 to 12.
        For Each daysCount As Integer In totalDaysInMonth
            For i As Integer = 1 To daysCount
                allDates.Add(twoDigitFormat(i) + "-" + twoDigitFormat(monthCnt) + "-2024")
            Next
            monthCnt += 1
        Next

        For Each validIn As Integer In validTillIn
            Console.WriteLine("Key of " & validIn & " month : ")
            For Each item As Object In allDates
                Console.WriteLine("Valid From : " & item & " -> " & dateUtility.addMonthsInCurrentDate(item, validIn))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Callers pass integers that are converted to String; the comparisons convert them back, so 7
    ''' gives "07" and 12 stays "12", while zero or negative values are returned without padding.
    ''' </summary>
    Private Function twoDigitFormat(s As String) As String
        If s > 0 And s < 10 Then
            Return "0" + s
        Else
            Return s
        End If
    End Function

    Private Sub activate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles activateButton.Click
        ' Only the combined character count is checked here; content is checked later by
        ' isUserEnteredKeyValid.
        Dim userEnteredKey As String = TextBox1.Text + TextBox2.Text + TextBox3.Text + TextBox4.Text
        If userEnteredKey.Length = 16 Then
            ' A used match stops activation. An unused match keeps its decrypted expiry so a
            ' re-entered key keeps its original end date, and the loop continues through the rest
            ' of the list.
            Dim keyDetailList As List(Of KeyDetails) = KeyDetailsManager.LoadKeyDetailsList()
            For Each obj In keyDetailList
                If userEnteredKey = obj.Key Then
                    If obj.Used Then
                        MessageBox.Show("This key has already been used. Please enter different key.")
                        Exit Sub
                    Else
                        validTillOfAlreadyEnteredKey = EncryptionDecrytion.decryptValidTill(obj.ValidTill)
                    End If
                End If
            Next
            ''CODE TO VALIDATE USER ENTERED KEY
            Dim keyValidityStatus As KeyValid = isUserEnteredKeyValid(userEnteredKey)
            If (keyValidityStatus.isEnteredKeyValid) Then
                ' The month count from the table that produced the matching key, such as 3 for a
                ' three-month key.
                Dim validity = keyValidityStatus.enteredKeyValidity
                Dim activatedOn = dateUtility.liveDateIfNetIsOnOtherwiseSystemDate()
                Dim validTill As String = ""
                If StringHelper.IsNullOrWhiteSpace(validTillOfAlreadyEnteredKey) Then
                    ' A fresh key expires the given number of months after activatedOn, as
                    ' computed by dateUtility.
                    validTill = dateUtility.addMonthsInCurrentDate(activatedOn, validity)
                Else
                    validTill = validTillOfAlreadyEnteredKey
                End If
                Cursor.Current = Cursors.WaitCursor
                Dim userDetailsBean As New UserDetailsBean With {
                    .fullName = My.Settings.fullName,
                    .mobile = My.Settings.mobileNo,
                    .email = My.Settings.email,
                    .address = My.Settings.fullAddress,
                    .howDidYouKnow = My.Settings.howYouKnowAboutUs,
                    .examsYouArePreparing = My.Settings.examYouArePreparing,
                    .dateWhenUserInstalled = My.Settings.dateWhenUserIntsalled,
                    .userSystemId = My.Settings.systemId,
                    .activatedOn = activatedOn,
                    .validTill = validTill,
                    .activated = 5
                }
                ' The upload is tried only when a connection is found, and userDetailsSavedWithUs
                ' records the outcome; any exception during serialisation or upload counts as not
                ' saved.
                If utility.haveInternetConnection() Then

                    Try
                        Dim json As String = JsonHelper.ToJson(userDetailsBean, False)
                        firebaseHelper.PutDataSync("Users/" + My.Settings.userIdFromDateTime, json)
                        My.Settings.userDetailsSavedWithUs = True
                    Catch ex As Exception
                        My.Settings.userDetailsSavedWithUs = False
                    End Try
                Else
                    My.Settings.userDetailsSavedWithUs = False
                End If

                My.Settings.activatedOn = activatedOn
                ' validTill is stored encrypted in settings and decrypted again when line1 is
                ' built below.
                My.Settings.validTill = EncryptionDecrytion.encryptValidTill(validTill)
                ''WRITE USER DETAILS FILE
                Dim userdetailJson As String = JsonHelper.ToJson(userDetailsBean, True)

                Dim encryptedUserDetailsText As String = (EncryptionDecrytion.passwordEncrypt("", userdetailJson, "key"))
                ' Written relative to the current working directory, replacing any existing file.
                System.IO.File.WriteAllText("userdetails.txt", encryptedUserDetailsText)

                ' WriteAllText creates a file, writes the specified string to the file,
                ' and then closes the file.    You do NOT need to call Flush() or Close().

                Dim line1 As String = My.Settings.userIdFromDateTime + "/" + EncryptionDecrytion.decryptValidTill(My.Settings.validTill) + "/" + My.Settings.activated
                ' My.Settings.activated is not given the new key until after the success message,
                ' so line1 carries its earlier value in the third field.
                Dim encryptedLine1 As String = (EncryptionDecrytion.passwordEncrypt("", line1, "key"))

                ' Written as UTF-16, unlike userdetails.txt, which uses the default encoding.
                System.IO.File.WriteAllText("applicationInfo.txt", encryptedLine1, System.Text.Encoding.Unicode)
                Cursor.Current = Cursors.Default
                MessageBox.Show("Congratulations!! Your Software has been activated successfully.")
                My.Settings.activated = TextBox1.Text + TextBox2.Text + TextBox3.Text + TextBox4.Text

                ''BELOW CODE IS TO STORE USER ENTERED KEY WHICH ARE ACTIVATED
                Dim existingKeyDetailList As List(Of KeyDetails) = KeyDetailsManager.LoadKeyDetailsList()
                ' keyCnt is the position of k in the loaded list and is passed to
                ' RemoveKeyDetailByIndex. Each stored entry whose key differs adds one new entry
                ' for the entered key, so three other stored keys add three entries and an empty
                ' list adds none. A matching unused entry is removed and replaced with one
                ' carrying the new dates, and every added entry has Used set to False.
                Dim keyCnt As Integer = 0
                For Each k As KeyDetails In existingKeyDetailList
                    If userEnteredKey <> k.Key Then
                        Dim keyDetail = New KeyDetails With {
                         .Key = My.Settings.activated,
                         .Used = False,
                         .activatedOn = My.Settings.activatedOn,
                         .ValidTill = My.Settings.validTill
                               }
                        KeyDetailsManager.AddKeyDetail(keyDetail)
                    Else
                        If k.Used = False Then
                            KeyDetailsManager.RemoveKeyDetailByIndex(keyCnt)
                            Dim keyDetail = New KeyDetails With {
                         .Key = My.Settings.activated,
                         .Used = False,
                         .activatedOn = My.Settings.activatedOn,
                         .ValidTill = My.Settings.validTill
                               }
                            KeyDetailsManager.AddKeyDetail(keyDetail)
                        End If
                    End If
                    keyCnt += 1
                Next
                ' Other forms are closed first, then this one.
                closeAllForms()
                Me.Close()
            Else
                MessageBox.Show("Incorrect Key.")
            End If
        Else
            MessageBox.Show("Please enter complete key. Key length should be 16 characters.")
        End If
    End Sub

    ''' <summary>
    ''' Closes each listed form by its default instance.
    ''' </summary>
    Public Shared Sub closeAllForms()
        examSelection.Close()
        typingOption.Close()
        typingResponse.Close()
        mpHighcourtResult.Close()
        dictationOption.Close()
        dictationRecheck.Close()
        dictationResult.Close()
        editParagraph.Close()
        inputParagraph.Close()
        helpForm.Close()
        rrbNtpcTypingResponse.Close()
        setting.Close()
    End Sub

    ''' <summary>
    ''' Tries 16 month lengths, each with Val(noOfKeyPattern) variants, and returns the first exact
    ''' match with its month count. A non-numeric resource value gives 0 variants, so no key can
    ''' match.
    ''' </summary>
    Public Shared Function isUserEnteredKeyValid(userEnteredKey As String) As KeyValid
        Dim incrementedMachineId As String = incrementInLetter(My.Settings.systemIdIncrement, My.Settings.systemId)
        Dim keyClass As KeyClass = generateKey(incrementedMachineId)
        Dim keyValidityMonthsList As Integer() = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 24, 36, 48, 60}
        For i As Integer = 0 To keyValidityMonthsList.Length - 1
            Dim keyClassMonthWise As KeyClass = getKeyOfMonthWise(keyValidityMonthsList(i), keyClass)
            ' Each variant is derived from the month key for that length, so the candidates differ
            ' both by month and by variant index.
            Dim keyClassListOfMonthWise As List(Of KeyClass) = getListOfKeysOfMonthWise(Val(My.Resources.noOfKeyPattern), keyClassMonthWise)
            For j As Integer = 0 To keyClassListOfMonthWise.Count - 1
                Dim kk As String = keyClassListOfMonthWise(j).tb1 + keyClassListOfMonthWise(j).tb2 + keyClassListOfMonthWise(j).tb3 + keyClassListOfMonthWise(j).tb4
                If userEnteredKey = kk Then
                    Return New KeyValid(True, keyValidityMonthsList(i), kk)
                End If
            Next
        Next
        Return New KeyValid(False, 0, "")
    End Function

    ''' <summary>
    ''' Keeps the last two decimal digits, padded to two: 65 + 71 = 136 gives "36", and 105 gives
    ''' "05".
    ''' </summary>
    Private Shared Function findMod(val As Integer) As String
        Dim aa As Integer = val Mod 100
        If aa < 10 Then
            Return "0" & aa
        Else
            Return aa.ToString()
        End If
    End Function

    ''' <summary>
    ''' The four boxes advance focus on reaching four characters, and the last one moves focus to
    ''' the activate button.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        If (TextBox1.TextLength = 4) Then
            TextBox2.Focus()
        End If
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        If (TextBox2.TextLength = 4) Then
            TextBox3.Focus()
        End If
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        If (TextBox3.TextLength = 4) Then
            TextBox4.Focus()
        End If
    End Sub

    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        If (TextBox4.TextLength = 4) Then
            activateButton.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Shifts uppercase A to Z by incrementBy modulo 26 and digits modulo 10; every other character
    ''' is dropped, so the result can be shorter. With incrementBy 3, "Y7" gives Y (24) plus 3 = 27
    ''' mod 26 = 1, "B", and 7 plus 3 = 10 mod 10 = 0, giving "B0".
    ''' </summary>
    Public Shared Function incrementInLetter(incrementBy As Integer, machineIdd As String) As String
        Dim incremetedFinalValue As String = ""
        For i As Integer = 0 To machineIdd.Length - 1
            Dim incrementedChar As Integer = -1
            ''IF LETTER CHAR
            If Asc(machineIdd.Chars(i)) >= 65 And Asc(machineIdd.Chars(i)) <= 90 Then
                ' For codes 65 to 90, Mod 65 gives the 0 to 25 position.
                incrementedChar = Asc(machineIdd.Chars(i)) Mod 65
                incrementedChar = incrementedChar + incrementBy
                incrementedChar = incrementedChar Mod 26
                incremetedFinalValue += returnLetter(incrementedChar)
            ElseIf Asc(machineIdd.Chars(i)) >= 48 And Asc(machineIdd.Chars(i)) <= 57 Then
                incrementedChar = Asc(machineIdd.Chars(i)) Mod 48
                incrementedChar = incrementedChar + incrementBy
                incrementedChar = incrementedChar Mod 10
                incremetedFinalValue += returnNumber(incrementedChar)
            End If
        Next

        Return incremetedFinalValue
    End Function
    Private Shared Function returnLetter(modValue As Integer) As String

        Return Chr(modValue + 65).ToString()
    End Function

    Private Shared Function returnNumber(modValue As Integer) As String
        Return Chr(modValue + 48).ToString()
    End Function

    ''' <summary>
    ''' Needs at least 12 characters and pairs character i with character i+6 for i from 0 to 5.
    ''' Each pair sum is cut to two digits by findMod, and each sum string joins two such pairs. The
    ''' first group is the total of the three sums modulo 5000, padded to four digits.
    ''' </summary>
    Public Shared Function generateKey(mId As String) As KeyClass
        Dim sum1 As String = findMod(Asc(mId.Chars(0)) + Asc(mId.Chars(6))) + findMod(Asc(mId.Chars(1)) + Asc(mId.Chars(7)))
        Dim sum2 As String = findMod(Asc(mId.Chars(2)) + Asc(mId.Chars(8))) + findMod(Asc(mId.Chars(3)) + Asc(mId.Chars(9)))
        Dim sum3 As String = findMod(Asc(mId.Chars(4)) + Asc(mId.Chars(10))) + findMod(Asc(mId.Chars(5)) + Asc(mId.Chars(11)))
        ' For example, sums "3612", "0547" and "9901" total 14060, and 14060 Mod 5000 gives 4060.
        Dim sumOfTotalValue = (Int(sum1) + Int(sum2) + Int(sum3)) Mod 5000
        sumOfTotalValue = returnFourDigitValue(sumOfTotalValue)
        Return New KeyClass(sumOfTotalValue, sum1, sum2, sum3)
    End Function

    ''RETURNS KEY CLASS OF A PARTICULAR MONTH
    Public Shared Function getKeyOfMonthWise(month As Integer, keyClass As KeyClass) As KeyClass
        ' Each group is multiplied by the month plus a fixed offset and cut to four digits: tb1
        ' 3612 with month 1 gives 3612 * 5 = 18060, which becomes "8060".
        Dim k1 As String = returnFourDigitValue((Int(keyClass.tb1) * (month + 4)) Mod 10000)
        Dim k2 As String = returnFourDigitValue((Int(keyClass.tb2) * (month + 7)) Mod 10000)
        Dim k3 As String = returnFourDigitValue((Int(keyClass.tb3) * (month + 17)) Mod 10000)
        Dim k4 As String = returnFourDigitValue((Int(keyClass.tb4) * (month + 23)) Mod 10000)
        Return New KeyClass(k1, k2, k3, k4)
    End Function

    ''' <summary>
    ''' Each variant is built from a fresh copy of the month key, so multipliers do not build on
    ''' each other: tb1 8060 with i = 1 gives 8060 * 44 = 354640, which becomes "4640".
    ''' </summary>
    Public Shared Function getListOfKeysOfMonthWise(noOfKeys As Integer, keyClass As KeyClass) As List(Of KeyClass)
        Dim listOfKeysClass As New List(Of KeyClass)
        For i = 1 To noOfKeys
            Dim cloneOfKeyClass As New KeyClass(keyClass.tb1, keyClass.tb2, keyClass.tb3, keyClass.tb4)
            cloneOfKeyClass.tb1 = returnFourDigitValue((Int(cloneOfKeyClass.tb1) * (i + 43)) Mod 10000)
            cloneOfKeyClass.tb2 = returnFourDigitValue((Int(cloneOfKeyClass.tb2) * (i + 59)) Mod 10000)
            cloneOfKeyClass.tb3 = returnFourDigitValue((Int(cloneOfKeyClass.tb3) * (i + 73)) Mod 10000)
            cloneOfKeyClass.tb4 = returnFourDigitValue((Int(cloneOfKeyClass.tb4) * (i + 89)) Mod 10000)
            listOfKeysClass.Add(cloneOfKeyClass)
        Next
        Return listOfKeysClass
    End Function

    ''' <summary>
    ''' Pads 0 to 9999 to four characters, so 7 gives "0007"; negative values and values of 10000 or
    ''' more are returned unpadded.
    ''' </summary>
    Public Shared Function returnFourDigitValue(ByVal tb1 As Integer) As String
        If tb1 >= 0 And tb1 <= 9 Then
            Return "000" & tb1
        ElseIf tb1 >= 10 And tb1 <= 99 Then
            Return "00" & tb1
        ElseIf tb1 >= 100 And tb1 <= 999 Then
            Return "0" & tb1
        Else
            Return tb1 & ""
        End If
    End Function
End Class
