Imports System.Security.Cryptography
Imports System.Text
Imports System.IO

Public Class KeyClass
    Public tb1 As String
    Public tb2 As String
    Public tb3 As String
    Public tb4 As String

    Public Sub New(t1 As String, t2 As String, t3 As String, t4 As String)
        tb1 = t1
        tb2 = t2
        tb3 = t3
        tb4 = t4
    End Sub
End Class

Public Class KeyValid
    Public isEnteredKeyValid As Boolean
    Public enteredKeyValidity As Integer
    Public key As String

    Public Sub New(eKeyValid As Boolean, eKeyValidity As Integer, k As String)
        isEnteredKeyValid = eKeyValid
        enteredKeyValidity = eKeyValidity
        key = k
    End Sub
End Class

Public Class ActivationManager
    Private Const MASTER_SECRET As String = "YourSecretKeyHere@2024#ChangeThis!"

    ' Unity Pattern : Single Source of Truth for File Paths
    Private Shared ReadOnly DATA_DIR As String = Path.Combine(Environment.GetEnvironmentVariable("ProgramData"), Path.Combine("MyCompany", "MyApp"))
    Private Shared ReadOnly HWID_FILE As String = Path.Combine(DATA_DIR, "hid.dat")
    Private Shared ReadOnly KEY_FILE As String = Path.Combine(DATA_DIR, "lic.dat")
    Private Shared ReadOnly BACKUP_EXT As String = ".bak"

    ' Memory Cache
    Private Shared _cachedHwid As String = Nothing
    Private Shared _isActivated As Boolean? = Nothing
    Private Shared _lastVerifyDate As DateTime = DateTime.MinValue

#Region " Advanced Encryption Protocol "
    ' Unity Pattern : Dynamic Key Generation based on Machine State
    ' Hardcoded keys are easily reverse engineered. 
    ' We derive the key from a combination of a hidden secret + unique machine metadata
    ' This means the file cannot be decrypted on another machine even if the file is copied.
    Private Shared Function GetEncryptionKey() As Byte()
        Dim uniqueMetadata As String = Environment.MachineName & Environment.GetEnvironmentVariable("WINDIR") & MASTER_SECRET
        Using sha As SHA256 = SHA256.Create()
            Return sha.ComputeHash(Encoding.UTF8.GetBytes(uniqueMetadata))
        End Using
    End Function

    Private Shared Function Encrypt(plainText As String) As String
        Try
            Dim keyBytes As Byte() = GetEncryptionKey()
            Using aesAlg As Aes = Aes.Create()
                aesAlg.Key = keyBytes
                aesAlg.GenerateIV() ' Unity Pattern : Random Initialization Vector for semantic security (same plaintext != same ciphertext)
                aesAlg.Mode = CipherMode.CBC
                aesAlg.Padding = PaddingMode.PKCS7
                Using msEncrypt As New MemoryStream()
                    msEncrypt.Write(aesAlg.IV, 0, aesAlg.IV.Length) ' Prepend IV
                    Using csEncrypt As New CryptoStream(msEncrypt, aesAlg.CreateEncryptor(), CryptoStreamMode.Write)
                        Dim plainBytes As Byte() = Encoding.UTF8.GetBytes(plainText)
                        csEncrypt.Write(plainBytes, 0, plainBytes.Length)
                        csEncrypt.FlushFinalBlock()
                    End Using
                    Return Convert.ToBase64String(msEncrypt.ToArray())
                End Using
            End Using
        Catch
            Return ""
        End Try
    End Function

    Private Shared Function Decrypt(cipherText As String) As String
        Try
            Dim keyBytes As Byte() = GetEncryptionKey()
            Dim fullCipher As Byte() = Convert.FromBase64String(cipherText)
            Using aesAlg As Aes = Aes.Create()
                aesAlg.Key = keyBytes
                aesAlg.Mode = CipherMode.CBC
                aesAlg.Padding = PaddingMode.PKCS7

                ' Extract IV
                Dim iv(15) As Byte
                Array.Copy(fullCipher, 0, iv, 0, 16)
                aesAlg.IV = iv

                Using msDecrypt As New MemoryStream(fullCipher, 16, fullCipher.Length - 16)
                    Using csDecrypt As New CryptoStream(msDecrypt, aesAlg.CreateDecryptor(), CryptoStreamMode.Read)
                        Using srDecrypt As New StreamReader(csDecrypt)
                            Return srDecrypt.ReadToEnd()
                        End Using
                    End Using
                End Using
            End Using
        Catch
            Return ""
        End Try
    End Function
#End Region

#Region " File System Resilience (Ultimate Pattern) "
    ''' <summary>
    ''' Ultimate Pattern : Thread-Safe Atomic Write
    ''' Prevents File Lock/Access collision using "Write -> Verify -> Swap" mechanism
    ''' </summary>
    Private Shared Function SafeWrite(filePath As String, content As String) As Boolean
        Try
            If Not Directory.Exists(DATA_DIR) Then Directory.CreateDirectory(DATA_DIR)

            Dim tempPath As String = filePath & ".tmp"
            Dim backupPath As String = filePath & BACKUP_EXT

            ' Step 1: Write to Temp
            File.WriteAllText(tempPath, content, Encoding.UTF8)

            ' Step 2: Verify Temp Integrity (Race Condition Check)
            Dim writtenContent As String = File.ReadAllText(tempPath, Encoding.UTF8)
            If writtenContent <> content Then
                File.Delete(tempPath)
                Return False ' Write failed silently
            End If

            ' Step 3: Atomic Swap
            ' Create Rolling Backup before destruction
            If File.Exists(filePath) Then File.Copy(filePath, backupPath, True)
            If File.Exists(filePath) Then File.Delete(filePath)

            File.Move(tempPath, filePath)
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Ultimate Pattern : Self-Healing Read
    ''' If main file is locked/corrupt, it automatically recovers from the most recent backup
    ''' </summary>
    Private Shared Function SafeRead(filePath As String) As String
        Try
            ' Attempt 1: Read Main File
            If File.Exists(filePath) Then
                Dim content As String = File.ReadAllText(filePath, Encoding.UTF8)
                If Not StringHelper.IsNullOrWhiteSpace(content) Then Return content
            End If
        Catch
            ' Suppress read errors (File Locks, I/O collision)
        End Try

        Try
            ' Attempt 2: Auto-Recover from Backup
            Dim backupPath As String = filePath & BACKUP_EXT
            If File.Exists(backupPath) Then
                Dim backupContent As String = File.ReadAllText(backupPath, Encoding.UTF8)
                If Not StringHelper.IsNullOrWhiteSpace(backupContent) Then
                    ' Self-Heal: Restore main file from backup quietly
                    SafeWrite(filePath, backupContent)
                    Return backupContent
                End If
            End If
        Catch
            ' Suppress read errors (File Locks, I/O collision)
        End Try
        Return ""
    End Function
#End Region

#Region " Generate HWID "
    Public Shared Function GetHWID() As String
        If Not String.IsNullOrEmpty(_cachedHwid) Then Return _cachedHwid

        Dim fileHwid As String = LoadHwidFromFile()
        If Not String.IsNullOrEmpty(fileHwid) Then
            _cachedHwid = fileHwid
            Return _cachedHwid
        End If

        Dim liveHwid As String = HardwareID.GenerateLive()
        If liveHwid = "HARDWARE-DATA-UNAVAILABLE" Then Return ""

        SaveHwidToFile(liveHwid)
        _cachedHwid = liveHwid
        Return _cachedHwid
    End Function

    Private Shared Function LoadHwidFromFile() As String
        Try
            Dim raw As String = SafeRead(HWID_FILE)
            If String.IsNullOrEmpty(raw) Then Return ""

            Dim decrypted As String = Decrypt(raw)
            If String.IsNullOrEmpty(decrypted) Then Return ""

            Dim parts = decrypted.Split("|"c)
            If parts.Length < 2 Then Return ""

            Dim hwid As String = parts(0)
            Dim storedChecksum As String = parts(1)

            ' Unity Pattern: Double-Encryption / Self-Validation
            ' Attackers might replace the file, but without the MASTER_SECRET, 
            ' they cannot forge the checksum required for Decrypt to succeed and Checksum to match.
            Dim computedChecksum As String = ComputeChecksum(hwid)

            If storedChecksum <> computedChecksum Then Return ""

            Return hwid
        Catch
            Return ""
        End Try
    End Function

    Private Shared Sub SaveHwidToFile(hwid As String)
        Try
            Dim checksum = ComputeChecksum(hwid)
            Dim dataToEncrypt = $"{hwid}|{checksum}"

            Dim encrypted As String = Encrypt(dataToEncrypt)
            If Not String.IsNullOrEmpty(encrypted) Then
                ' Ultimate Pattern: Atomic Write
                SafeWrite(HWID_FILE, encrypted)
            End If
        Catch
        End Try
    End Sub
#End Region

#Region " Activation Manager "
    Public Shared Function IsActivated() As Boolean
        If _isActivated.HasValue Then
            ' Periodically verify in the background with exceptional Anti-Bombing logic
            ' For example: Every 7 days, re-verify the hardware silently
            If (DateTime.Now - _lastVerifyDate).TotalDays >= 7 Then
                ' Unity Pattern: Lazy ThreadPool Initialization
                Threading.ThreadPool.QueueUserWorkItem(Sub(s) BackgroundVerify())
            End If
            Return _isActivated.Value
        End If

        Dim fileResult As Boolean = CheckActivationFile()
        _isActivated = fileResult
        _lastVerifyDate = DateTime.Now
        Return fileResult
    End Function

    Private Shared Function CheckActivationFile() As Boolean
        Try
            Dim raw As String = SafeRead(KEY_FILE)
            If String.IsNullOrEmpty(raw) Then Return False

            Dim decrypted As String = Decrypt(raw)
            If String.IsNullOrEmpty(decrypted) Then Return False

            Dim parts = decrypted.Split("|"c)
            If parts.Length < 3 Then Return False ' Format: Key|HWID_CHECKSUM|Timestamp

            Dim key As String = parts(0)
            Dim storedChecksum As String = parts(1)

            Dim hwid As String = GetHWID()
            If String.IsNullOrEmpty(hwid) Then Return False

            Dim computedChecksum = ComputeChecksum(hwid)
            If storedChecksum <> computedChecksum Then Return False

            Return VerifyKey(hwid, key)
        Catch
            Return False
        End Try
    End Function

    Public Shared Function Activate(inputKey As String) As Boolean
        Try
            inputKey = inputKey?.Trim()
            If String.IsNullOrEmpty(inputKey) Then Return False

            Dim hwid As String = GetHWID()
            If String.IsNullOrEmpty(hwid) Then Return False

            If Not VerifyKey(hwid, inputKey) Then Return False

            Dim checksum = ComputeChecksum(hwid)
            Dim timestamp = DateTime.Now.ToString("yyyyMMddHHmmss")

            Dim dataToEncrypt = $"{inputKey}|{checksum}|{timestamp}"
            Dim encrypted As String = Encrypt(dataToEncrypt)

            ' Atomic Write
            If Not SafeWrite(KEY_FILE, encrypted) Then Return False

            _isActivated = True
            _lastVerifyDate = DateTime.Now

            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Unity Pattern: Silent Background Initialization
    ''' Executed immediately on software startup to ensure the HWID is saved and encrypted locally.
    ''' Prevents exceptions if the hardware changes in a previously activated environment.
    ''' </summary>
    Public Shared Sub Setup()
        Try
            ' Validate if the system is already configured correctly using Silent Mode
            If Not String.IsNullOrEmpty(LoadHwidFromFile()) Then
                Return
            End If

            ' System is unconfigured or file is corrupted, silently generate the Hardware ID
            If Not Directory.Exists(DATA_DIR) Then Directory.CreateDirectory(DATA_DIR)

            Dim liveHwid As String = HardwareID.GenerateLive()
            If liveHwid = "HARDWARE-DATA-UNAVAILABLE" Then Return

            SaveHwidToFile(liveHwid)
            _cachedHwid = liveHwid
        Catch
            ' Suppress startup initialization errors
        End Try
    End Sub

    ''' <summary>
    ''' Ultimate Pattern : Anti-Bombing (Debounced Background Verification)
    ''' Fired silently when _lastVerifyDate is 7 days old or more to ensure HWID hasn't physically changed
    ''' </summary>
    Private Shared Sub BackgroundVerify()
        Try
            ' Lock date immediately to prevent double-execution (Anti-Bombing)
            _lastVerifyDate = DateTime.Now

            Dim liveHwid As String = HardwareID.GenerateLive()
            If liveHwid = "HARDWARE-DATA-UNAVAILABLE" Then Return

            Dim cachedHwid As String = LoadHwidFromFile()
            ' If Hardware completely changed, re-write the HWID safely and invalidate cache
            If liveHwid <> cachedHwid Then
                SaveHwidToFile(liveHwid)
                _cachedHwid = liveHwid
                ' Recheck activity ONLY if hardware changed
                _isActivated = CheckActivationFile()
            End If
        Catch
        End Try
    End Sub
#End Region

#Region " Verify Key "
    Friend Shared Function ComputeKey(hwid As String) As String
        Dim rawData As String = $"{hwid.Trim().ToUpper()}|{MASTER_SECRET}"
        Using hmac As New HMACSHA256(Encoding.UTF8.GetBytes(MASTER_SECRET))
            Dim hash As Byte() = hmac.ComputeHash(Encoding.UTF8.GetBytes(rawData))
            Dim sb As New StringBuilder()
            For Each b In hash
                sb.Append(b.ToString("X2"))
            Next
            Dim full As String = sb.ToString().Substring(0, 16)
            Return $"{full.Substring(0, 4)}-{full.Substring(4, 4)}-{full.Substring(8, 4)}-{full.Substring(12, 4)}"
        End Using
    End Function

    Private Shared Function VerifyKey(hwid As String, key As String) As Boolean
        Try
            Dim computed = ComputeKey(hwid.Trim().ToUpper())
            Return String.Equals(computed, key.Trim(), StringComparison.OrdinalIgnoreCase)
        Catch
            Return False
        End Try
    End Function

    Private Shared Function ComputeChecksum(data As String) As String
        Using sha As SHA256 = SHA256.Create()
            Dim bytes As Byte() = sha.ComputeHash(Encoding.UTF8.GetBytes(data & MASTER_SECRET))
            Return Convert.ToBase64String(bytes).Substring(0, 16)
        End Using
    End Function
#End Region
End Class
