' Turns a short UTF-8 text, usually an activation URL built by the helpers at the top, into a
' version 5 QR code rendered as a black-and-white bitmap or saved as a PNG. GenerateQrCode encodes
' the bytes into 108 data codewords and appends 26 Reed-Solomon codewords. It then fills a 37×37
' grid in a fixed order: function patterns, data bits, mask 0, then format bits. Two parallel
' arrays, modules (dark or light) and isFunction (reserved cell), are shared by every drawing step
' and indexed (y, x).
Imports System.Drawing.Imaging
Imports System.Text

''' <summary>
''' Generates a compact QR code locally.
''' The implementation is intentionally limited to URL payloads that fit in QR Version 5 with byte mode,
''' ECC level L and mask 0. That keeps generation simple, fast and offline.
''' </summary>
Public NotInheritable Class QrCodeHelper
    ''' <summary>
    ''' The private constructor means the type is only a holder for shared members and is never
    ''' instantiated.
    ''' </summary>
    Private Sub New()
    End Sub

    Private Const QR_VERSION As Integer = 5
    ''' <summary>
    ''' Derived from the version as 17 + 4 × 5. Every grid size, loop bound and fixed coordinate
    ''' below (3, 33, 30, 29) assumes this size.
    ''' </summary>
    Private Const QR_SIZE As Integer = 37
    Private Const DATA_CODEWORDS As Integer = 108
    Private Const ECC_CODEWORDS As Integer = 26
    ''' <summary>
    ''' Largest payload that fits in byte mode: 4 mode bits + 8 count bits + 106 × 8 = 860 bits,
    ''' within 108 × 8 = 864.
    ''' </summary>
    Private Const MAX_UTF8_BYTES As Integer = 106

    Public Shared Function BuildActivationUrl(baseUrl As String, systemId As String) As String
        If String.IsNullOrEmpty(baseUrl) Then
            Throw New ArgumentException("Base URL is required.", NameOf(baseUrl))
        End If
        If String.IsNullOrEmpty(systemId) Then
            Throw New ArgumentException("System ID is required.", NameOf(systemId))
        End If

        Dim separator As String
        If baseUrl.IndexOf("?"c) >= 0 Then
            separator = If(baseUrl.EndsWith("?"c.ToString()) OrElse baseUrl.EndsWith("&"c.ToString()), "", "&")
        Else
            separator = "?"
        End If

        Return baseUrl & separator & "systemId=" & Uri.EscapeDataString(systemId)
    End Function

    ''' <summary>
    ''' Adds name, mobile and email in that order, each only if the whole URL still fits
    ''' MAX_UTF8_BYTES.
    ''' </summary>
    Public Shared Function BuildActivationUrl(baseUrl As String, systemId As String, name As String, mobile As String, email As String) As String
        Dim activationUrl = BuildActivationUrl(baseUrl, systemId)
        Dim candidateUrl As String

        If Not String.IsNullOrEmpty(name) Then
            candidateUrl = AppendQueryParameter(activationUrl, "name", name)
            ' The full candidate is measured, so a long name can be skipped while a shorter mobile
            ' or email still fits. The base URL itself is not checked here, so GenerateQrCode may
            ' still reject it.
            If Encoding.UTF8.GetByteCount(candidateUrl) <= MAX_UTF8_BYTES Then
                activationUrl = candidateUrl
            End If
        End If

        If Not String.IsNullOrEmpty(mobile) Then
            candidateUrl = AppendQueryParameter(activationUrl, "mobile", mobile)
            If Encoding.UTF8.GetByteCount(candidateUrl) <= MAX_UTF8_BYTES Then
                activationUrl = candidateUrl
            End If
        End If

        If Not String.IsNullOrEmpty(email) Then
            candidateUrl = AppendQueryParameter(activationUrl, "email", email)
            If Encoding.UTF8.GetByteCount(candidateUrl) <= MAX_UTF8_BYTES Then
                activationUrl = candidateUrl
            End If
        End If

        Return activationUrl
    End Function

    Private Shared Function AppendQueryParameter(url As String, name As String, value As String) As String
        Return url & "&" & Uri.EscapeDataString(name) & "=" & Uri.EscapeDataString(value)
    End Function

    Public Shared Function GenerateQrCode(text As String) As Bitmap
        Return GenerateQrCode(text, 5)
    End Function

    Public Shared Function GenerateQrCode(text As String, pixelsPerModule As Integer) As Bitmap
        If String.IsNullOrEmpty(text) Then
            Throw New ArgumentException("Text or URL is required.", NameOf(text))
        End If
        If pixelsPerModule < 1 OrElse pixelsPerModule > 20 Then
            Throw New ArgumentOutOfRangeException(NameOf(pixelsPerModule))
        End If

        Dim payloadBytes = Encoding.UTF8.GetBytes(text)
        ' The byte count is what limits the payload, not the character count. Non-ASCII characters
        ' take two to four bytes each.
        If payloadBytes.Length > MAX_UTF8_BYTES Then
            Throw New ArgumentException("URL is too long for this QR generator. The complete URL must be 106 UTF-8 bytes or fewer.", NameOf(text))
        End If

        Dim dataCodewords = MakeDataCodewords(payloadBytes)
        Dim ecc = MakeErrorCorrection(dataCodewords)
        ' Data codewords fill indexes 0 to 107 and error correction fills 108 to 133. This layout
        ' is valid because version 5-L uses a single block, so no interleaving is needed.
        Dim codewords(DATA_CODEWORDS + ECC_CODEWORDS - 1) As Byte
        Array.Copy(dataCodewords, 0, codewords, 0, dataCodewords.Length)
        Array.Copy(ecc, 0, codewords, DATA_CODEWORDS, ecc.Length)

        Dim modules(QR_SIZE - 1, QR_SIZE - 1) As Boolean
        Dim isFunction(QR_SIZE - 1, QR_SIZE - 1) As Boolean
        ' The order of these calls is required. Function patterns must set isFunction before data
        ' placement so those cells are skipped. The mask must come after the data and leave
        ' function cells alone. Format bits go last, into the cells reserved earlier.
        DrawFunctionPatterns(modules, isFunction)
        DrawCodewords(modules, isFunction, codewords)
        ApplyMask0(modules, isFunction)
        DrawFormatBits(modules, isFunction)

        ' The quiet zone is 4 light modules on each side, so the default 5 pixels per module gives
        ' a 45 × 5 = 225 pixel square.
        Dim quietZone = 4
        Dim qrWidth = QR_SIZE + quietZone * 2
        Dim bitmapSize = qrWidth * pixelsPerModule
        Dim qrBitmap = New Bitmap(bitmapSize, bitmapSize, PixelFormat.Format24bppRgb)

        Using g = Graphics.FromImage(qrBitmap)
            g.Clear(Color.White)
            Using blackBrush = New SolidBrush(Color.Black)
                For y = 0 To QR_SIZE - 1
                    For x = 0 To QR_SIZE - 1
                        If modules(y, x) Then
                            g.FillRectangle(blackBrush, (x + quietZone) * pixelsPerModule, (y + quietZone) * pixelsPerModule, pixelsPerModule, pixelsPerModule)
                        End If
                    Next
                Next
            End Using
        End Using

        Return qrBitmap
    End Function

    Public Shared Sub SaveQrCodePng(text As String, filePath As String)
        If String.IsNullOrEmpty(filePath) Then
            Throw New ArgumentException("File path is required.", NameOf(filePath))
        End If

        Using qrBitmap = GenerateQrCode(text)
            qrBitmap.Save(filePath, ImageFormat.Png)
        End Using
    End Sub

    Private Shared Function MakeDataCodewords(payload As Byte()) As Byte()
        Dim bits = New List(Of Integer)

        AppendBits(bits, 4, 4) ' Byte mode
        AppendBits(bits, payload.Length, 8) ' Character count indicator
        For i = 0 To payload.Length - 1
            AppendBits(bits, payload(i), 8)
        Next

        Dim maxBits = DATA_CODEWORDS * 8
        ' Up to four zero bits. A 106-byte payload leaves exactly 4 bits of room (860 of 864), so
        ' this never overflows.
        Dim terminator = Math.Min(4, maxBits - bits.Count)
        For i = 1 To terminator
            bits.Add(0)
        Next

        ' Pads with zeros to a byte boundary so the next loop can read whole bytes.
        While bits.Count Mod 8 <> 0
            bits.Add(0)
        End While

        Dim codewordData(DATA_CODEWORDS - 1) As Byte
        Dim index As Integer
        For i = 0 To bits.Count - 1 Step 8
            Dim value As Integer = 0
            For j = 0 To 7
                value = (value << 1) Or bits(i + j)
            Next
            codewordData(index) = CByte(value)
            index += 1
        Next

        ' Pad with the standard QR pad codewords.
        Dim pad As Integer = &HEC
        ' Example: a 20-byte payload gives 12 + 160 + 4 = 176 bits, which is 22 codewords. Indexes
        ' 22 to 107 then alternate EC, 11, EC and so on.
        While index < DATA_CODEWORDS
            codewordData(index) = CByte(pad)
            index += 1
            pad = If(pad = &HEC, &H11, &HEC)
        End While

        Return codewordData
    End Function

    ''' <summary>
    ''' Appends the lowest length bits of value, most significant first. Higher bits are ignored.
    ''' </summary>
    Private Shared Sub AppendBits(bits As List(Of Integer), value As Integer, length As Integer)
        For i = length - 1 To 0 Step -1
            bits.Add((value >> i) And 1)
        Next
    End Sub

    ''' <summary>
    ''' Polynomial long division of the data, shifted up by 26 zero bytes, by the generator. The
    ''' remainder left in the last 26 bytes is the error correction.
    ''' </summary>
    Private Shared Function MakeErrorCorrection(dataBytes As Byte()) As Byte()
        Dim generator = MakeGeneratorPolynomial(ECC_CODEWORDS)
        Dim message = New Byte(DATA_CODEWORDS + ECC_CODEWORDS - 1) {}
        Array.Copy(dataBytes, message, dataBytes.Length)

        For i = 0 To DATA_CODEWORDS - 1
            Dim factor As Integer = message(i)
            If factor <> 0 Then
                For j = 0 To generator.Length - 1
                    ' generator(0) is 1, so this clears message(i). Indexes reach at most 107 + 26
                    ' = 133, the last slot of the array.
                    message(i + j) = CByte(message(i + j) Xor GfMultiply(factor, generator(j)))
                Next
            End If
        Next

        Dim ecc = New Byte(ECC_CODEWORDS - 1) {}
        Array.Copy(message, DATA_CODEWORDS, ecc, 0, ECC_CODEWORDS)
        Return ecc
    End Function

    ''' <summary>
    ''' Multiplies (x − 2^i) for i from 0 to degree − 1 in GF(256), where minus equals XOR.
    ''' Coefficients are stored highest degree first, so the result has degree + 1 entries with a
    ''' leading 1.
    ''' </summary>
    Private Shared Function MakeGeneratorPolynomial(degree As Integer) As Byte()
        Dim result = New Byte() {&H1}
        Dim root As Integer = 1
        For i = 0 To degree - 1
            Dim newResult = New Byte(result.Length) {}
            For j = 0 To result.Length - 1
                newResult(j) = CByte(newResult(j) Xor result(j))
                newResult(j + 1) = CByte(newResult(j + 1) Xor GfMultiply(result(j), root))
            Next
            result = newResult
            root = GfMultiply(root, 2)
        Next
        Return result
    End Function

    ''' <summary>
    ''' Shift-and-add multiplication in GF(256), taking the bits of y from most to least
    ''' significant.
    ''' </summary>
    Private Shared Function GfMultiply(x As Integer, y As Integer) As Integer
        Dim z As Integer = 0
        For i = 7 To 0 Step -1
            ' Doubling z. When bit 7 was set, XOR with the QR reduction polynomial &H11D brings it
            ' back to eight bits.
            z = (z << 1) Xor ((z >> 7) * &H11D)
            z = z And &HFF
            If ((y >> i) And 1) <> 0 Then
                z = z Xor x
            End If
        Next
        Return z And &HFF
    End Function

    Private Shared Sub DrawFunctionPatterns(modules(,) As Boolean, isFunction(,) As Boolean)
        DrawFinder(modules, isFunction, 3, 3)
        DrawFinder(modules, isFunction, 33, 3)
        DrawFinder(modules, isFunction, 3, 33)

        ' Timing rows and columns run from 8 to 28, between the finders' separators, and are dark
        ' on even indexes.
        For i = 8 To QR_SIZE - 9
            SetFunctionModule(modules, isFunction, 6, i, i Mod 2 = 0)
            SetFunctionModule(modules, isFunction, i, 6, i Mod 2 = 0)
        Next

        ' Version 5 has one alignment pattern at (30, 30).
        DrawAlignment(modules, isFunction, 30, 30)

        ' Reserve format information areas.
        For i = 0 To 8
            ' Index 6 is skipped because that cell belongs to the timing pattern.
            If i <> 6 Then
                SetFunctionModule(modules, isFunction, 8, i, False)
                SetFunctionModule(modules, isFunction, i, 8, False)
            End If
        Next
        For i = 0 To 7
            SetFunctionModule(modules, isFunction, QR_SIZE - 1 - i, 8, False)
        Next
        For i = 0 To 6
            SetFunctionModule(modules, isFunction, 8, QR_SIZE - 1 - i, False)
        Next

        ' The fixed dark module at (8, 4 × version + 9), here 29.
        SetFunctionModule(modules, isFunction, 8, 29, True) ' Dark module.
    End Sub

    ''' <summary>
    ''' Draws a 7×7 finder plus its light separator. Chebyshev distances 0, 1 and 3 are dark, and 2
    ''' and 4 are light. Cells outside the grid are skipped, since the separator overhangs the edge.
    ''' </summary>
    Private Shared Sub DrawFinder(modules(,) As Boolean, isFunction(,) As Boolean, centerX As Integer, centerY As Integer)
        For dy = -4 To 4
            For dx = -4 To 4
                Dim x = centerX + dx
                Dim y = centerY + dy
                If x >= 0 AndAlso x < QR_SIZE AndAlso y >= 0 AndAlso y < QR_SIZE Then
                    Dim distance = Math.Max(Math.Abs(dx), Math.Abs(dy))
                    Dim black = distance <> 2 AndAlso distance <> 4
                    SetFunctionModule(modules, isFunction, x, y, black)
                End If
            Next
        Next
    End Sub

    Private Shared Sub DrawAlignment(modules(,) As Boolean, isFunction(,) As Boolean, centerX As Integer, centerY As Integer)
        For dy = -2 To 2
            For dx = -2 To 2
                ' The 5×5 alignment pattern: dark centre, light ring at distance 1, dark border.
                Dim black = Math.Max(Math.Abs(dx), Math.Abs(dy)) <> 1
                SetFunctionModule(modules, isFunction, centerX + dx, centerY + dy, black)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Takes (x, y) but stores at (y, x), matching the row-major arrays.
    ''' </summary>
    Private Shared Sub SetFunctionModule(modules(,) As Boolean, isFunction(,) As Boolean, x As Integer, y As Integer, black As Boolean)
        modules(y, x) = black
        isFunction(y, x) = True
    End Sub

    ''' <summary>
    ''' Fills non-function cells in the standard zigzag. Column pairs run from the right edge
    ''' leftward, alternating upward and downward. Inside each pair the right column is filled
    ''' before the left.
    ''' </summary>
    Private Shared Sub DrawCodewords(modules(,) As Boolean, isFunction(,) As Boolean, codewords As Byte())
        Dim bitIndex As Integer
        Dim totalBits = codewords.Length * 8
        Dim rightColumn = QR_SIZE - 1
        Dim upward = True

        While rightColumn >= 1
            ' Column 6 is the vertical timing line, so the pairs shift left by one from here:
            ' 36/35 … 8/7, then 5/4, 3/2, 1/0.
            If rightColumn = 6 Then rightColumn -= 1
            For vert = 0 To QR_SIZE - 1
                Dim y = If(upward, QR_SIZE - 1 - vert, vert)
                For x = rightColumn To rightColumn - 1 Step -1
                    If Not isFunction(y, x) Then
                        Dim black = False
                        ' Cells left after all 1072 bits stay light. Bits are read most
                        ' significant first within each codeword.
                        If bitIndex < totalBits Then
                            black = ((codewords(bitIndex >> 3) >> (7 - (bitIndex And 7))) And 1) <> 0
                        End If
                        modules(y, x) = black
                        bitIndex += 1
                    End If
                Next
            Next
            upward = Not upward
            rightColumn -= 2
        End While
    End Sub

    Private Shared Sub ApplyMask0(modules(,) As Boolean, isFunction(,) As Boolean)
        For y = 0 To QR_SIZE - 1
            For x = 0 To QR_SIZE - 1
                ' Mask 0 inverts data cells where x + y is even. It is applied before the format
                ' bits, so those are never inverted.
                If Not isFunction(y, x) AndAlso (x + y) Mod 2 = 0 Then
                    modules(y, x) = Not modules(y, x)
                End If
            Next
        Next
    End Sub

    Private Shared Sub DrawFormatBits(modules(,) As Boolean, isFunction(,) As Boolean)
        ' Format data 01 000: the ECC L indicator followed by mask 000, which gives 8.
        Dim formatData As Integer = ((1 << 3) Or 0) ' ECC L + mask 0
        Dim remainder As Integer = formatData
        For i = 0 To 9
            ' Computes the 10-bit remainder of formatData × x^10 divided by the format generator
            ' &H537.
            remainder = (remainder << 1) Xor (((remainder >> 9) And 1) * &H537)
        Next
        ' The 15 format bits are the 5 data bits followed by the remainder, XORed with the
        ' standard mask &H5412.
        Dim bits = ((formatData << 10) Or remainder) Xor &H5412

        ' First copy, around the top-left finder. Bits 0–5 go down column 8, with row 6 skipped
        ' for timing. Bits 6–8 wrap around the corner, and bits 9–14 run leftward along row 8.
        For i = 0 To 5
            SetFunctionModule(modules, isFunction, 8, i, GetBit(bits, i))
        Next
        SetFunctionModule(modules, isFunction, 8, 7, GetBit(bits, 6))
        SetFunctionModule(modules, isFunction, 8, 8, GetBit(bits, 7))
        SetFunctionModule(modules, isFunction, 7, 8, GetBit(bits, 8))
        For i = 9 To 14
            SetFunctionModule(modules, isFunction, 14 - i, 8, GetBit(bits, i))
        Next

        ' Second copy, split in two. Bits 0–7 go along row 8 under the top-right finder, from x =
        ' 36 down to 29.
        For i = 0 To 7
            SetFunctionModule(modules, isFunction, QR_SIZE - 1 - i, 8, GetBit(bits, i))
        Next
        ' Bits 8–14 go down column 8 beside the bottom-left finder, at y = 30 to 36.
        For i = 8 To 14
            SetFunctionModule(modules, isFunction, 8, QR_SIZE - 15 + i, GetBit(bits, i))
        Next
        ' The dark module is set again after the format cells, so it stays dark.
        SetFunctionModule(modules, isFunction, 8, 29, True) ' Dark module.
    End Sub

    Private Shared Function GetBit(value As Integer, index As Integer) As Boolean
        Return ((value >> index) And 1) <> 0
    End Function
End Class
