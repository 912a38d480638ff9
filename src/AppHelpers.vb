Public Module AppHelpers
    ''' <summary>
    ''' Generates a userId of up to 14 digits from a date/time string (or arbitrary string).
    ''' Format: yyMMddHHmmssff
    ''' If the input is not a date but contains digits, they are used, truncated to 14 digits.
    ''' </summary>
    ''' <param name="str">Input string that may contain a date/time or digits</param>
    ''' <returns>userId string of up to 14 digits</returns>
    Public Function generateUserIdFromDateTime(ByVal str As String) As String
        ' Any exception, such as a Nothing input reaching the digit loop, falls back to the
        ' current UTC time.
        Try
            Dim d As DateTime
            ' A parsed date keeps its own clock, while both fallbacks use UTC.
            If DateTime.TryParse(str, d) Then
                ' include 2-digit centiseconds to keep it less likely to collide
                Return d.ToString("yyMMddHHmmssff")
            End If
            ' Fallback: extract digits from the string and truncate to 14
            Dim sb As New System.Text.StringBuilder()
            For Each c As Char In str
                If Char.IsDigit(c) Then sb.Append(c)
            Next
            Dim digits = sb.ToString()
            ' Example: "ab12-34" gives "1234". Longer digit runs keep only their first 14 digits.
            If digits.Length >= 14 Then
                Return digits.Substring(0, 14)
            ElseIf digits.Length > 0 Then
                Return digits
            End If
            ' Last resort: use current time
            Return DateTime.UtcNow.ToString("yyMMddHHmmssff")
        Catch
            Return DateTime.UtcNow.ToString("yyMMddHHmmssff")
        End Try
    End Function
End Module
