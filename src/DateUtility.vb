' Produces date-time strings from an online time service or the local clock, and does calendar
' arithmetic on "day-month-year" strings. getLiveDateTime and getSystemDateTime both write the
' padded day, month, year, hour, minute and second into My.Settings. currentDate and userId read
' those settings back, so one of the two must have run first. liveDateIfNetIsOnOtherwiseSystemDate
' and userId prefer the live time and fall back to the system clock. nextMonth and
' addMonthsInCurrentDate work only on strings and never touch the settings.
Imports System.Net
Imports System.IO

Public Class DateUtility
    ''' <summary>
    ''' Reused by both service attempts in getLiveDateTime; each attempt replaces it.
    ''' </summary>
    Dim request As WebRequest
    ''' <summary>
    ''' These have no declared type, so they hold whatever string piece is assigned.
    ''' dateTimeFormatMethod converts them to Integer when it is called.
    ''' </summary>
    Private day = 0
    Private month = 0
    Private year = 0
    Private hour = 0
    Private minute = 0
    Private second = 0
    Private milliSecond = 0
    Function getLiveDateTime() As String
        ' Without connectivity, no request is made and the empty string at the end is returned.
        If haveInternetConnection() Then
            Try
                request = WebRequest.Create("https://timeapi.io/api/Time/current/zone?timeZone=asia/kolkata")
                ' GetResponse gives up after 3000 ms, which sends control to the fallback service.
                request.Timeout = 3000
                Dim onlineTimestring As String
                Using response As WebResponse = request.GetResponse()
                    Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                        onlineTimestring = reader.ReadToEnd()
                    End Using
                End Using
                Dim data__1 = JsonHelper.FromJson(Of OnlineDateBean)(onlineTimestring)
                Dim dat = data__1.datetime
                ' Splits an ISO-like value such as "2024-03-07T09:05:02.123": the date part gives
                ' day 07, month 03 and year 2024. The time part before "." gives 09, 05 and 02.
                day = (dat.Split("T")(0)).Split("-")(2)
                month = (dat.Split("T")(0)).Split("-")(1)
                year = (dat.Split("T")(0)).Split("-")(0)
                hour = ((dat.Split("T")(1)).Split(".")(0)).Split(":")(0)
                minute = ((dat.Split("T")(1)).Split(".")(0)).Split(":")(1)
                second = ((dat.Split("T")(1)).Split(".")(0)).Split(":")(2)
                ' Keeps only the first two fractional digits, so ".123" becomes 12.
                milliSecond = ((dat.Split("T")(1)).Split(".")(1)).Substring(0, 2)
                My.Settings.day = dateTimeFormatMethod(day)
                My.Settings.month = dateTimeFormatMethod(month)
                My.Settings.year = dateTimeFormatMethod(year)
                My.Settings.hourTime = dateTimeFormatMethod(hour)
                My.Settings.minuteTime = dateTimeFormatMethod(minute)
                My.Settings.secondTime = dateTimeFormatMethod(second)
                ' Builds "dd-MM-yy HH:mm:ss:ff"; the example above gives "07-03-24 09:05:02:12".
                Return My.Settings.day & "-" & My.Settings.month & "-" & My.Settings.year.Substring(2, 2) & " " & My.Settings.hourTime & ":" & My.Settings.minuteTime & ":" & My.Settings.secondTime & ":" & dateTimeFormatMethod(milliSecond)
            Catch ex As Exception
                ' Runs on any failure of the first attempt, including network errors, JSON parsing
                ' and splitting. If this attempt also fails, the method falls through and returns
                ' "".
                Try
                    request = WebRequest.Create("http://worldtimeapi.org/api/timezone/Asia/Kolkata")
                    request.Timeout = 3000
                    Dim onlineTimestring As String
                    Using response As WebResponse = request.GetResponse()
                        Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                            onlineTimestring = reader.ReadToEnd()
                        End Using
                    End Using
                    Dim data__1 = JsonHelper.FromJson(Of OnlineDateBean)(onlineTimestring)
                    Dim dat = data__1.datetime
                    day = (dat.Split("T")(0)).Split("-")(2)
                    month = (dat.Split("T")(0)).Split("-")(1)
                    year = (dat.Split("T")(0)).Split("-")(0)
                    hour = ((dat.Split("T")(1)).Split(".")(0)).Split(":")(0)
                    minute = ((dat.Split("T")(1)).Split(".")(0)).Split(":")(1)
                    second = ((dat.Split("T")(1)).Split(".")(0)).Split(":")(2)
                    milliSecond = ((dat.Split("T")(1)).Split(".")(1)).Substring(0, 2)
                    My.Settings.day = dateTimeFormatMethod(day)
                    My.Settings.month = dateTimeFormatMethod(month)
                    My.Settings.year = dateTimeFormatMethod(year)
                    My.Settings.hourTime = dateTimeFormatMethod(hour)
                    My.Settings.minuteTime = dateTimeFormatMethod(minute)
                    My.Settings.secondTime = dateTimeFormatMethod(second)
                    Return My.Settings.day & "-" & My.Settings.month & "-" & My.Settings.year.Substring(2, 2) & " " & My.Settings.hourTime & ":" & My.Settings.minuteTime & ":" & My.Settings.secondTime & ":" & dateTimeFormatMethod(milliSecond)
                Catch ex1 As Exception
                End Try
            End Try
        End If
        Return ""
    End Function

    Function getSystemDateTime() As String
        ' Fills the same settings as the live path, so later readers cannot tell which source was
        ' used.
        My.Settings.day = dateTimeFormatMethod(Now.Day)
        My.Settings.month = dateTimeFormatMethod(Now.Month)
        My.Settings.year = dateTimeFormatMethod(Now.Year)
        My.Settings.hourTime = dateTimeFormatMethod(Now.Hour)
        My.Settings.minuteTime = dateTimeFormatMethod(Now.Minute)
        My.Settings.secondTime = dateTimeFormatMethod(Now.Second)
        ' Uses the full millisecond count, so 7 ms gives "07" and 345 ms gives "345".
        Return My.Settings.day & "-" & My.Settings.month & "-" & My.Settings.year.Substring(2, 2) & " " & My.Settings.hourTime & ":" & My.Settings.minuteTime & ":" & My.Settings.secondTime & ":" & dateTimeFormatMethod(Now.Millisecond)
    End Function

    Function haveInternetConnection() As Boolean
        Try
            Using client = New WebClient()
                Using stream = client.OpenRead("http://www.google.com")
                    ' Stores the result in My.Settings as well as returning it. Any exception
                    ' while opening the stream counts as offline.
                    My.Settings.haveInternetConnection = True
                    Return True
                End Using
            End Using
        Catch
            My.Settings.haveInternetConnection = False
            Return False
        End Try
    End Function

    Function dateTimeFormatMethod(ByVal number As Integer) As String
        ' Pads single digits with a zero, so 7 becomes "07" and 0 becomes "00". Values of 10 or
        ' more are returned unchanged.
        If (number < 10) Then
            Return "0" & number
        End If
        Return number
    End Function

    Function currentDate() As String
        Try
            ' Reads whatever the last live or system call stored, in the form "dd-MM-yyyy".
            Return My.Settings.day & "-" & My.Settings.month & "-" & My.Settings.year
        Catch
            Return "01-01-2022"
        End Try
    End Function

    Function liveDateIfNetIsOnOtherwiseSystemDate() As String
        Try
            Dim liveDate = getLiveDateTime()
            If liveDate = "" Then
                ' Splits on the space so that only the "dd-MM-yy" date part is returned.
                Return getSystemDateTime().Split(" ")(0)
            Else
                Return liveDate.Split(" ")(0)
            End If
        Catch
        End Try
        Return getSystemDateTime().Split(" ")(0)
    End Function

    Function nextMonth(datee As String) As String
        Dim d As Integer = 0
        Dim m As Integer = 0
        Dim y As Integer = 0
        Dim dateString As String() = datee.Split("-")
        If (dateString.Length = 3) Then
            ' For December, the result rolls to January of the next year and the day drops by one
            ' unless it is 1. For example, "15-12-2023" gives "14-1-2024".
            If (dateString(1) = 12) Then
                d = If(dateString(0) = 1, 1, dateString(0) - 1)
                m = 1
                y = dateString(2) + 1
            Else
                ' For other months, day 1 stays 1, January days above 29 become 28, and other days
                ' drop by one. For example, "31-1-2024" gives "28-2-2024" and "10-5-2024" gives
                ' "9-6-2024". Parts are not zero-padded, and input without exactly three parts
                ' gives "0-0-0".
                d = If(dateString(0) = 1, 1, If(dateString(1) = 1 And dateString(0) > 29, 28, dateString(0) - 1))
                m = dateString(1) + 1
                y = dateString(2)
            End If
        End If
        Return d & "-" & m & "-" & y
    End Function

    Function addMonthsInCurrentDate(datee As String, addMonth As Integer) As String
        Dim d As Integer = 0
        Dim m As Integer = 0
        Dim y As Integer = 0
        Dim dateString As String() = datee.Split("-")
        If (dateString.Length = 3) Then
            d = dateString(0)
            ' Adds to the month number and leaves the day unchanged.
            m = dateString(1) + addMonth
            Dim divisor As Double = Int(m / 12)
            If (m Mod 60 = 0) Then
                m = 12
                y = dateString(2) + 4
            ElseIf (m Mod 48 = 0) Then
                m = 12
                y = dateString(2) + 3
            ElseIf (m Mod 36 = 0) Then
                m = 12
                y = dateString(2) + 2
            ElseIf (m Mod 24 = 0) Then
                m = 12
                y = dateString(2) + 1
            ElseIf (m Mod 12 = 0) Then
                m = 12
                y = dateString(2)
            Else
                ' For a total that is not a multiple of 12, the whole years are added and the
                ' month becomes the remainder. For example, month 5 plus 10 gives 15, which
                ' becomes month 3 of the next year.
                m = m Mod 12
                y = dateString(2) + divisor
            End If
        End If
        Return twoDigitFormat(d) & "-" & twoDigitFormat(m) & "-" & twoDigitFormat(y)
    End Function

    Private Function twoDigitFormat(s As Integer) As String
        ' Pads only the values 1 to 9, so a four-digit year stays as it is.
        If (s > 0 And s < 10) Then Return "0" & s
        Return s
    End Function

    Function userId() As String
        Try
            Dim liveDate = getLiveDateTime()
            If liveDate = "" Then
                ' Called only for its side effect of filling the settings read on the next line.
                getSystemDateTime()
            End If
            ' Concatenates the parts with no separators into "ddMMyyHHmmss", which is 12
            ' characters.
            Return My.Settings.day & My.Settings.month & My.Settings.year.Substring(2, 2) & My.Settings.hourTime & My.Settings.minuteTime & My.Settings.secondTime
        Catch ex As Exception
        End Try
        Return "010122000000"
    End Function
End Class
