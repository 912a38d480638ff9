' Handles licence validity, key selection, machine identity and user-record syncing, all kept in
' My.Settings. The validity checks take dates as day-month-year strings split on "-", so index 0
' is the day, 1 the month and 2 the year. Licence keys are derived through activationForm from
' systemId plus systemIdIncrement, and each candidate is the concatenation of the four parts tb1
' to tb4. When validity runs out, softwareValidityExpired records the key as used through
' KeyDetailsManager so activateApplicationMonthWiseAsValidTillIsInRange will skip it later. The
' network helpers set or read haveInternetConnection, which gates the user-record upload.
Imports System.Management
Imports System.Net
Imports System.IO
Public Class Utility
    Private request As WebRequest
    ''' <summary>
    ''' These fields are untyped and start at 0; the date and id methods below only concatenate
    ''' them.
    ''' </summary>
    Private day = 0, month = 0, year = 0, hour = 0, minute = 0, second = 0
    Private dateUtility As New DateUtility
    Public Function currentDateAndTime() As String
        Try
            Return day & "-" & month & "-" & year & " " & hour & ":" & minute & ":" & second
        Catch ex As Exception
            Return "01-01-2022 00:00:00"
        End Try
    End Function
    Public Function currentDate() As String
        Try
            Return day & "-" & month & "-" & year
        Catch ex As Exception
            Return "01012022"
        End Try
    End Function
    Public Function userId() As String
        Try
            ' Takes the two characters from position 2 of year's text. If that late-bound
            ' Substring call or the concatenation throws, the fixed fallback is returned.
            Return day & month & year.subString(2, 2) & hour & minute & second
        Catch ex As Exception
            Return "010122000000"
        End Try
    End Function
    Public Function haveInternetConnection() As Boolean
        ' Success only means a response stream could be opened from the fixed address; nothing is
        ' read from it. The outcome is also cached in My.Settings, which updateUserDetails checks
        ' later.
        Try
            Using client = New WebClient()
                Using stream = client.OpenRead("http://www.google.com")
                    My.Settings.haveInternetConnection = True
                    Return True
                End Using
            End Using
        Catch ex As Exception
            My.Settings.haveInternetConnection = False
            Return False
        End Try
    End Function
    Public Function dateTimeFormatMethod(ByVal number As Integer) As String
        ' Pads single digits, so 7 becomes "07" while 12 stays "12"; the Else branch converts the
        ' Integer to String implicitly.
        If number < 10 Then
            Return "0" & number
        Else
            Return number
        End If
    End Function
    Public Sub checkValidTillAndCurrentDate(ByVal validDate() As String, ByVal currentDate() As String)
        findMonthsFromTwoDate(validDate, currentDate)
    End Sub
    ''' <summary>
    ''' Converts the gap between the validity date and the current date into whole months, then
    ''' reactivates with the largest tier it reaches: 60, 48, 36, 24, 12, or any whole count from 11
    ''' down to 1. Days count only in the one-month case. Example: valid 15-3-2025, current
    ''' 20-1-2024 gives (2025-2024)*12 + (3-1) = 14, which selects the 12 tier. If either array does
    ''' not have three parts, nothing happens.
    ''' </summary>
    Public Sub findMonthsFromTwoDate(ByVal validDate() As String, ByVal currentDate() As String)
        If currentDate.Length = 3 AndAlso validDate.Length = 3 Then
            ' Note parentheses.
            Dim numberOfMonthsAppY As Double = (CDbl(validDate(2)) - CDbl(currentDate(2))) * 12
            Dim numberOfMonthsAppM As Double = CDbl(validDate(1)) - CDbl(currentDate(1))
            Dim numberOfMonthsApp As Double = numberOfMonthsAppY + numberOfMonthsAppM ' this is the total number of Months
            Select Case numberOfMonthsApp
                Case Is >= 60
                    activateApplicationMonthWiseAsValidTillIsInRange(60)
                Case Is >= 48
                    activateApplicationMonthWiseAsValidTillIsInRange(48)
                Case Is >= 36
                    activateApplicationMonthWiseAsValidTillIsInRange(36)
                Case Is >= 24
                    activateApplicationMonthWiseAsValidTillIsInRange(24)
                Case Is >= 12
                    activateApplicationMonthWiseAsValidTillIsInRange(12)
                Case Is >= 11
                    activateApplicationMonthWiseAsValidTillIsInRange(11)
                Case Is >= 10
                    activateApplicationMonthWiseAsValidTillIsInRange(10)
                Case Is >= 9
                    activateApplicationMonthWiseAsValidTillIsInRange(9)
                Case Is >= 8
                    activateApplicationMonthWiseAsValidTillIsInRange(8)
                Case Is >= 7
                    activateApplicationMonthWiseAsValidTillIsInRange(7)
                Case Is >= 6
                    activateApplicationMonthWiseAsValidTillIsInRange(6)
                Case Is >= 5
                    activateApplicationMonthWiseAsValidTillIsInRange(5)
                Case Is >= 4
                    activateApplicationMonthWiseAsValidTillIsInRange(4)
                Case Is >= 3
                    activateApplicationMonthWiseAsValidTillIsInRange(3)
                Case Is >= 2
                    activateApplicationMonthWiseAsValidTillIsInRange(2)
                Case Is >= 1
                    ' With a one-month gap, the day decides. Valid 10-5 against current 20-4 gives
                    ' -10, so validity expires.
                    If CDbl(validDate(0)) - CDbl(currentDate(0)) >= 0 Then
                        activateApplicationMonthWiseAsValidTillIsInRange(1)
                    Else
                        softwareValidityExpired()
                    End If
                ' A gap of zero or fewer months always expires, even when the valid day is still
                ' ahead in the same month.
                Case Else
                    softwareValidityExpired()
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Compares year, then month, then day. It returns True while the validity date is today or
    ''' later and False for anything malformed. Years are taken Mod 2000, so 2025 and 25 compare
    ''' equal.
    ''' </summary>
    Public Function checkValidityExpiredOrNot(ByVal validDate() As String, ByVal currentDate() As String) As Boolean
        If currentDate.Length = 3 And validDate.Length = 3 Then
            If CDbl(validDate(2)) Mod 2000 - CDbl(currentDate(2)) Mod 2000 > 0 Then
                ' valid
                Return True
            ElseIf CDbl(validDate(2)) Mod 2000 - CDbl(currentDate(2)) Mod 2000 = 0 Then
                If CDbl(validDate(1)) - CDbl(currentDate(1)) > 0 Then
                    ' valid
                    Return True
                ElseIf CDbl(validDate(1)) - CDbl(currentDate(1)) = 0 Then
                    If CDbl(validDate(0)) - CDbl(currentDate(0)) >= 0 Then
                        ' valid
                        Return True
                    Else
                        ' invalid
                        Return False
                    End If
                Else
                    ' invalid
                    Return False
                End If
            Else
                ' invalid
                Return False
            End If
        Else
            ' invalid
            Return False
        End If
    End Function
    Public Function isSoftwareActivatedThroughValidTill() As Boolean
        ' The current date comes from dateUtility, and the stored validTill is decrypted before
        ' both are split into day, month and year parts.
        Dim currentDateGot As String = dateUtility.liveDateIfNetIsOnOtherwiseSystemDate()
        Dim currentDateFromSystem As String() = currentDateGot.Split("-")
        Dim encryptedValidTill As String = EncryptionDecrytion.decryptValidTill(My.Settings.validTill)
        Dim validDate As String() = encryptedValidTill.Split("-")
        Dim validateExpiredOrNotVar As Boolean = checkValidityExpiredOrNot(validDate, currentDateFromSystem)
        If validateExpiredOrNotVar = True Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function isSoftwareActivated() As Boolean
        ' Only the validTill date decides activation here; isSoftwareActivatedThroughKey is not
        ' consulted.
        If isSoftwareActivatedThroughValidTill() Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function isSoftwareActivatedThroughKey() As Boolean
        ' "Not Activated" is the marker that softwareValidityExpired writes.
        If My.Settings.activated = "Not Activated" Then
            Return False
        ElseIf My.Settings.activated = getKey(My.Settings.systemId) Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function getKey(ByVal machineId As String) As String
        Dim sysId As String = activationForm.incrementInLetter(My.Settings.systemIdIncrement, machineId)
        Dim generatedKey As KeyClass = activationForm.generateKey(sysId)
        ' These 16 month counts are the same tiers that findMonthsFromTwoDate can activate with.
        Dim arrayMonthNo As Integer() = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 24, 36, 48, 60}
        For i As Integer = 0 To arrayMonthNo.Length - 1
            Dim monthKey As KeyClass = activationForm.getKeyOfMonthWise(arrayMonthNo(i), generatedKey)
            Dim listOfKey As List(Of KeyClass) = activationForm.getListOfKeysOfMonthWise(My.Resources.noOfKeyPattern, monthKey)
            For j As Integer = 0 To listOfKey.Count - 1
                Dim keyActivationKey As String = listOfKey.Item(j).tb1 & listOfKey.Item(j).tb2 & listOfKey.Item(j).tb3 & listOfKey.Item(j).tb4
                If My.Settings.activated = keyActivationKey Then
                    Return keyActivationKey
                End If
            Next
        Next
        Return "No_Key_Present-Key-nahi-hai"
    End Function
    Public Sub softwareValidityExpired()
        ' With no validTill stored there is nothing to expire. The method returns without
        ' resetting anything or showing the message.
        If My.Settings.validTill = "" Then
            Exit Sub
        ElseIf My.Settings.activated.Length = 16 Then
            Dim keyDetail As KeyDetails = New KeyDetails With {
                .Key = My.Settings.activated,
                .Used = True,
                .activatedOn = My.Settings.activatedOn,
                .ValidTill = My.Settings.validTill
                }
            KeyDetailsManager.AddKeyDetail(keyDetail)
        End If
        My.Settings.activated = "Not Activated"
        My.Settings.validTill = ""
        My.Settings.activatedOn = ""
        updateUserDetails()
        MessageBox.Show("Software Validity Expired.")
    End Sub
    ''' <summary>
    ''' Rebuilds the candidate keys for the given month tier, the same way getKey does, and stores
    ''' the first one not marked used. The key file is written only when every candidate is already
    ''' used.
    ''' </summary>
    Public Sub activateApplicationMonthWiseAsValidTillIsInRange(ByVal month As Integer)
        Dim sysId As String = activationForm.incrementInLetter(My.Settings.systemIdIncrement, My.Settings.systemId)
        Dim generatedKey As KeyClass = activationForm.generateKey(sysId)
        Dim monthKey As KeyClass = activationForm.getKeyOfMonthWise(month, generatedKey)
        Dim listOfKey As List(Of KeyClass) = activationForm.getListOfKeysOfMonthWise(My.Resources.noOfKeyPattern, monthKey)
        For j As Integer = 0 To listOfKey.Count - 1
            Dim keyActivationKey As String = listOfKey.Item(j).tb1 & listOfKey.Item(j).tb2 & listOfKey.Item(j).tb3 & listOfKey.Item(j).tb4
            If Not isKeyAlreadyUsed(keyActivationKey) Then
                My.Settings.activated = keyActivationKey
                Exit Sub
            End If
        Next
        ' The record is the user id, the decrypted validity date and the current key, joined by
        ' "/". It is encrypted and written as UTF-16 to a relative path in the working directory.
        Dim dataGetting As String = My.Settings.userIdFromDateTime & "/" & EncryptionDecrytion.decryptValidTill(My.Settings.validTill) & "/" & My.Settings.activated
        Dim myNewPassword As String = EncryptionDecrytion.passwordEncrypt("", dataGetting, "key")
        File.WriteAllText("applicationInfo.txt", myNewPassword, Text.Encoding.Unicode)
    End Sub
    ''' <summary>
    ''' The first record whose key matches decides, through its Used flag; later duplicates are
    ''' ignored. An unknown key counts as unused.
    ''' </summary>
    Public Function isKeyAlreadyUsed(ByVal enteredKey As String) As Boolean
        Dim keyList As List(Of KeyDetails) = KeyDetailsManager.LoadKeyDetailsList()
        For Each keyDetail As KeyDetails In keyList
            If enteredKey = keyDetail.Key Then
                Return keyDetail.Used
            End If
        Next
        Return False
    End Function
    Private Function findMod(ByVal val As Integer) As String
        ' Keeps the last two digits and pads them, so 2025 gives "25" and 2007 gives "07".
        Dim reminder As Integer = val Mod 100
        If reminder < 10 Then
            Return "0" & reminder
        Else
            Return reminder.ToString()
        End If
    End Function
    ''' <summary>
    ''' Shifts a d-m-y date one month ahead and one day back, with day 1 staying 1. Examples:
    ''' 15-6-2024 becomes 14-7-2024, 10-12-2024 becomes 9-1-2025, and January days above 29 become
    ''' 28, so 31-1-2024 becomes 28-2-2024. Input without three parts returns "0-0-0".
    ''' </summary>
    Public Function nextMonth(ByVal datee As String) As String
        Dim dd As Integer = 0, mm As Integer = 0, yy As Integer = 0
        Dim dateArr As String() = datee.Split("-")
        If dateArr.Length = 3 Then
            If dateArr(1) = 12 Then
                dd = If(dateArr(0) = 1, 1, CInt(dateArr(0) - 1))
                mm = 1
                yy = CInt(dateArr(2) + 1)
            Else
                dd = If(dateArr(0) = 1, 1, If(dateArr(1) = 1 And dateArr(0) > 29, 28, dateArr(0) - 1))
                mm = CInt(dateArr(1) + 1)
                yy = CInt(dateArr(2))
            End If
        End If
        Return dd & "-" & mm & "-" & yy
    End Function
    Public Sub generateSystemId()
        ' The id is generated only once; key derivation depends on it staying fixed afterwards.
        If My.Settings.systemId = "" Then
            Dim source As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ123456789"
            Dim random As New Random
            Dim myKey As New Text.StringBuilder
            For i As Integer = 1 To 12
                ' The upper bound is exclusive, so indices 0 to 34 cover all 35 characters of
                ' source.
                Dim index As Integer = random.Next(0, 35)
                myKey.Append(source.Substring(index, 1))
            Next
            Try
                ' If the hardware query fails, the id is just the 12 random characters, with no
                ' suffix.
                My.Settings.systemId = myKey.ToString() & "-" & GetComputerID()
            Catch ex As Exception
                My.Settings.systemId = myKey.ToString()
            End Try
        End If
    End Sub
    Public Shared Function GetComputerID() As Long
        Dim mBoardID As Long
        Dim mos As New ManagementObjectSearcher("Select * From Win32_Processor")
        ' Adds the hash code of each processor's ProcessorID, then the machine name's hash. The
        ' sum is held in a Long.
        For Each mo As ManagementObject In mos.Get
            mBoardID += mo.Item("ProcessorID").GetHashCode
        Next
        mBoardID += My.Computer.Name.GetHashCode
        Return mBoardID
    End Function
    Public Sub updateUserDetails()
        ' Relies on the flag cached by haveInternetConnection; without it, nothing is uploaded.
        If My.Settings.haveInternetConnection Then
            Cursor.Current = Cursors.WaitCursor
            Dim userD As UserDetailsBean = New UserDetailsBean With {
                .fullName = My.Settings.fullName,
                .mobile = My.Settings.mobileNo,
                .email = My.Settings.email,
                .address = My.Settings.fullAddress,
                .howDidYouKnow = My.Settings.howYouKnowAboutUs,
                .userSystemId = My.Settings.systemId,
                .examsYouArePreparing = My.Settings.examYouArePreparing,
                .dateWhenUserInstalled = My.Settings.dateWhenUserIntsalled,
                .activated = 7,
                .activatedOn = My.Settings.activatedOn,
                .validTill = EncryptionDecrytion.decryptValidTill(My.Settings.validTill)
            }
            ' Upload failures are swallowed so the cursor is always restored.
            Try
                Dim f As New FirebaseHelper
                Dim _user = JsonHelper.ToJson(userD, False)
                f.PutDataSync("Users/" & My.Settings.userIdFromDateTime, _user)
            Catch ex As Exception

            End Try
            Cursor.Current = Cursors.Default
        End If
    End Sub
    Public Sub getUserDetailsFromIxraliaTyping1()
        ' Fetches the whole user record stored under userIdFromDateTime and shows its fullName.
        ' Network or parse errors are not caught here.
        request = WebRequest.Create("https://userdata.example/Users/" & My.Settings.userIdFromDateTime & ".json")
        Dim json As String
        Using response As WebResponse = request.GetResponse()
            Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                json = reader.ReadToEnd()
            End Using
        End Using
        Dim person As UserDetailsBean = JsonHelper.FromJson(Of UserDetailsBean)(json)
        Dim x As String = person.fullName
        MessageBox.Show(x)
    End Sub
    Public Sub getUserDetailsFromIxraliaTyping()
        ' Reads only the validTill node of the user record, as a JSON string.
        request = WebRequest.Create("https://userdata.example/Users/" & My.Settings.userIdFromDateTime & "/validTill.json")
        Dim json As String
        Using response As WebResponse = request.GetResponse()
            Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                json = reader.ReadToEnd()
            End Using
        End Using
        Dim person As String = JsonHelper.FromJson(Of String)(json)
        Dim x As String = person
        MessageBox.Show(x)
    End Sub
    Public Sub liveTestDataSubmit()
        ' The query values are fixed and the response is discarded.
        Dim request1 As String = "https://testsubmit.example/?operation=1&date=01-09-2022&userId=xyz&correctWord=10&incorrectWord=11&fullName=Jane%20Doe&totalTimeTaken=10min"
        Dim response As String = New WebClient().DownloadString(request1)
    End Sub
End Class
