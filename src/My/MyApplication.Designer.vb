Option Explicit On


Namespace My

    Partial Friend Class MyApplication

        Inherits Global.Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase

        Private mainConfig As System.Configuration.Configuration
        Private userConfig As System.Configuration.Configuration
        Private userLocalConfig As System.Configuration.Configuration
        Private settingsFilePath As String
        Private backupFolderPath As String
        Private backupManager As SimpleBackupManager
        Private mutex As System.Threading.Mutex
        Private utility As New Utility
        Private dateUtility As New DateUtility
        ' Indicates background startup tasks completion
        Public Property StartupTasksCompleted As Boolean = False

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.ApplicationDefined)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = My.Forms.splashScreen
        End Sub

        ' Helper for App1 logging
        Private Sub LogApiResponseApp1(ByVal endpoint As String, ByVal requestBody As String, ByVal response As String, Optional ByVal ex As Exception = Nothing)
            Try
                Dim logFilePath As String = System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "startup_firebase_responses.log")
                Dim logEntry As New System.Text.StringBuilder()

                logEntry.AppendLine("---")
                logEntry.AppendLine("Timestamp: " & System.DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"))
                logEntry.AppendLine("Endpoint: " & endpoint)
                If Not StringHelper.IsNullOrWhiteSpace(requestBody) Then logEntry.AppendLine("Request: " & requestBody)

                If ex IsNot Nothing Then
                    logEntry.AppendLine("Error: " & ex.Message)
                    If Not ex.StackTrace Is Nothing Then logEntry.AppendLine(ex.StackTrace)
                Else
                    logEntry.AppendLine("Response: " & response)
                End If
                logEntry.AppendLine("---")

                System.IO.File.AppendAllText(logFilePath, logEntry.ToString())
            Catch
                ' Ignore logging errors
            End Try
        End Sub

        Private Sub ReadSystemIdAndKey()
            Try
                ' If legacy file exists, rebuild settings from it
                If System.IO.File.Exists("systemid.txt") Then
                    Using reader = New System.IO.StreamReader("systemid.txt")
                        My.Settings.systemId = reader.ReadLine()
                    End Using
                End If

                If System.IO.File.Exists("key.txt") Then
                    Using reader = New System.IO.StreamReader("key.txt")
                        My.Settings.activated = reader.ReadLine()
                    End Using
                End If

                If System.IO.File.Exists("currentversion.txt") Then
                    Using reader = New System.IO.StreamReader("currentversion.txt")
                        My.Settings.oldSoftwareVersion = reader.ReadLine()
                    End Using
                End If

                ' Delete legacy files to prevent duplication
                Try
                    If System.IO.File.Exists("systemid.txt") Then System.IO.File.Delete("systemid.txt")
                    If System.IO.File.Exists("key.txt") Then System.IO.File.Delete("key.txt")
                    If System.IO.File.Exists("currentversion.txt") Then System.IO.File.Delete("currentversion.txt")
                Catch
                End Try

                Try
                    If My.Computer.FileSystem.FileExists("checkUpdates7+1.exe") Then
                        My.Computer.FileSystem.RenameFile("checkUpdates7+1.exe", "checkUpdates7+.exe")
                    End If
                Catch
                End Try

                ' Ensure systemId exists before any other initialization code runs
                If StringHelper.IsNullOrWhiteSpace(My.Settings.systemId) Then
                    Try
                        Dim generatedHwid As String = ActivationManager.GetHWID()
                        If StringHelper.IsNullOrWhiteSpace(generatedHwid) Then
                            generatedHwid = HardwareID.GenerateLive()
                        End If
                        If Not StringHelper.IsNullOrWhiteSpace(generatedHwid) AndAlso generatedHwid <> "HARDWARE-DATA-UNAVAILABLE" Then
                            My.Settings.systemId = generatedHwid
                        Else
                            ' Fallback to GUID-based ID only if hardware ID generation failed
                            My.Settings.systemId = "SYS-" & System.Guid.NewGuid().ToString("N").ToUpper()
                        End If

                        ' Create hash of hardware ID to handle any length variation
                        Dim hwHash = System.Security.Cryptography.MD5.Create()
                        Dim hashBytes = hwHash.ComputeHash(System.Text.Encoding.UTF8.GetBytes(My.Settings.systemId))
                        Dim hashString = System.BitConverter.ToString(hashBytes).Replace("-", "").Substring(0, 12) ' 12 chars, remove dashes
                        My.Settings.systemId = hashString.Replace("-", "")
                    Catch
                        ' Only use GUID as last resort
                        My.Settings.systemId = "SYS-" & System.Guid.NewGuid().ToString("N").ToUpper()
                    End Try
                End If

                If StringHelper.IsNullOrWhiteSpace(My.Settings.osName) Then
                    Dim osVersion As System.Version = System.Environment.OSVersion.Version
                    If osVersion.Major = 6 And osVersion.Minor = 1 Then
                        My.Settings.osName = "Windows 7"
                    Else
                        My.Settings.osName = "Windows 7+"
                    End If
                End If
            Catch ex As System.Exception
                System.Diagnostics.Debug.WriteLine("ReadSystemIdAndKey error: " & ex.Message)
            End Try
        End Sub

        Private Sub EnsureApplicationFolders()
            Try
                Dim uip As String = "User Input Paragraph"
                If Not System.IO.Directory.Exists(uip) Then
                    System.IO.Directory.CreateDirectory(uip)
                    System.IO.Directory.CreateDirectory(System.IO.Path.Combine(uip, "Hindi"))
                    System.IO.Directory.CreateDirectory(System.IO.Path.Combine(uip, "English"))
                    System.IO.Directory.CreateDirectory(System.IO.Path.Combine(uip, "Hindi Krutidev"))
                End If

                If Not System.IO.Directory.Exists("Live_Test_Paragraphs") Then
                    System.IO.Directory.CreateDirectory("Live_Test_Paragraphs")
                End If
                If Not System.IO.Directory.Exists("Live_Test_Result") Then
                    System.IO.Directory.CreateDirectory("Live_Test_Result")
                End If
                If Not System.IO.Directory.Exists("Live_Test_Attempt") Then
                    System.IO.Directory.CreateDirectory("Live_Test_Attempt")
                End If
            Catch ex As System.Exception
                System.Diagnostics.Debug.WriteLine("EnsureApplicationFolders error: " & ex.Message)
            End Try
        End Sub

        Private Sub UploadPendingUserDetails()
            Try
                Dim firebaseHelper As New FirebaseHelper()

                If My.Settings.userDetailsSavedWithUs = False AndAlso My.Settings.haveInternetConnection = True Then
                    Dim path As String = System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "userdetails.txt")
                    If System.IO.File.Exists(path) Then
                        Try
                            Dim encryptedRead = System.IO.File.ReadAllText(path)
                            Dim objectRead = EncryptionDecrytion.passwordDecrypt("", encryptedRead, "key")
                            Dim userDetailsRead As UserDetailsBean = JsonHelper.FromJson(Of UserDetailsBean)(objectRead)
                            If Not StringHelper.IsNullOrWhiteSpace(My.Settings.userIdFromDateTime) Then
                                Dim serializedObject = JsonHelper.ToJson(userDetailsRead, False)
                                Dim response = firebaseHelper.PutDataSync("Users/" & My.Settings.userIdFromDateTime, serializedObject)
                                My.Settings.userDetailsSavedWithUs = True
                            End If
                        Catch ex As System.Exception
                        End Try
                    End If
                End If
            Catch ex As System.Exception
            End Try
        End Sub

        Private Sub FetchUserDataAndApplySettings()
            Try
                Dim firebaseHelper As New FirebaseHelper()

                If My.Settings.haveInternetConnection = True Then
                    ' Existing userdetails fetching logic
                    If StringHelper.IsNullOrWhiteSpace(My.Settings.userIdFromDateTime) = False Then
                        Try
                            Dim responseString = firebaseHelper.GetDataSync("Users/" & My.Settings.userIdFromDateTime)

                            If Not StringHelper.IsNullOrWhiteSpace(responseString) Then
                                Dim user As UserDetailsBean = JsonHelper.FromJson(Of UserDetailsBean)(responseString)

                                If Not user Is Nothing Then
                                    If user.activated = My.Resources.allowedLiveTest Or user.activated = 1 Then
                                        My.Settings.allowedLiveTest = True
                                    ElseIf user.activated = My.Resources.blockLiveTest Or user.activated = 2 Then
                                        My.Settings.allowedLiveTest = False
                                    ElseIf user.activated = My.Resources.allowedLiveTestResult Or user.activated = 3 Then
                                        My.Settings.allowedLiveTestResult = True
                                    ElseIf user.activated = My.Resources.blockLiveTestResult Or user.activated = 4 Then
                                        My.Settings.allowedLiveTestResult = False
                                    ElseIf user.activated = My.Resources.allowedLiveTestAndResult Or user.activated = 5 Then
                                        My.Settings.allowedLiveTest = True
                                        My.Settings.allowedLiveTestResult = True
                                    ElseIf user.activated = My.Resources.blockLiveTestAndResult Or user.activated = 6 Then
                                        My.Settings.allowedLiveTest = False
                                        My.Settings.allowedLiveTestResult = False
                                    Else
                                        ' Default behaviors
                                        My.Settings.allowedLiveTest = True
                                        My.Settings.allowedLiveTestResult = False
                                    End If

                                    Dim validity As String = user.validTill
                                    Dim currentDate As String() = dateUtility.liveDateIfNetIsOnOtherwiseSystemDate().Split("-"c)

                                    If StringHelper.IsNullOrWhiteSpace(validity) OrElse validity.Length < 2 Then
                                        If My.Settings.activatedOn <> "" AndAlso EncryptionDecrytion.decryptValidTill(My.Settings.validTill) <> "" Then
                                            Dim userDetailsBean As New UserDetailsBean With {
                                                .fullName = My.Settings.fullName,
                                                .mobile = My.Settings.mobileNo,
                                                .email = My.Settings.email,
                                                .address = My.Settings.fullAddress,
                                                .howDidYouKnow = My.Settings.howYouKnowAboutUs,
                                                .examsYouArePreparing = My.Settings.examYouArePreparing,
                                                .dateWhenUserInstalled = My.Settings.dateWhenUserIntsalled,
                                                .activated = 5,
                                                .activatedOn = My.Settings.activatedOn,
                                                .validTill = EncryptionDecrytion.decryptValidTill(My.Settings.validTill)
                                            }

                                            Try
                                                Dim requestBody As String = JsonHelper.ToJson(userDetailsBean, False)
                                                Dim response As String = firebaseHelper.PutDataSync("Users/" & My.Settings.userIdFromDateTime, requestBody)

                                            Catch ex As System.Exception

                                            End Try

                                            Dim b As Boolean = utility.checkValidityExpiredOrNot(EncryptionDecrytion.decryptValidTill(My.Settings.validTill).Split("-"c), currentDate)
                                            If Not b Then
                                                utility.softwareValidityExpired()
                                            End If
                                        End If
                                    Else
                                        ' Update offline validity
                                        My.Settings.validTillFetchedFromServer = True
                                        Dim d As Boolean = utility.checkValidityExpiredOrNot(validity.Split("-"c), currentDate)
                                        If Not d Then
                                            utility.softwareValidityExpired()
                                        Else
                                            If My.Resources.isOnlineValidationAllowed = "True" Then
                                                My.Settings.validTill = EncryptionDecrytion.encryptValidTill(validity)
                                            Else
                                                Dim b As Boolean = utility.checkValidityExpiredOrNot(EncryptionDecrytion.decryptValidTill(My.Settings.validTill).Split("-"c), currentDate)
                                                If Not b Then
                                                    utility.softwareValidityExpired()
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        Catch ex As System.Exception
                        End Try
                    End If

                    ' Fetch offlineSoftwareVersion and populate settings
                    Try
                        Dim versionStr As String = firebaseHelper.GetDataSync("offlineSoftwareVersion")
                        If Not StringHelper.IsNullOrWhiteSpace(versionStr) Then
                            ' Firebase returns a JSON-encoded string like "2.0.0"
                            Dim parsedVersion As String = versionStr
                            Try
                                ' Strip the JSON quotes
                                parsedVersion = versionStr.Replace("""", "").Trim()
                            Catch
                                parsedVersion = versionStr.Replace("""", "").Trim()
                            End Try
                            My.Settings.newSoftwareVersion = parsedVersion
                            If StringHelper.IsNullOrWhiteSpace(My.Settings.currentSoftwareVersion) Then
                                My.Settings.currentSoftwareVersion = parsedVersion
                            End If
                            If Not StringHelper.IsNullOrWhiteSpace(My.Settings.currentSoftwareVersion) Then
                                If compareNewVersionAndCurrentVersion(My.Settings.newSoftwareVersion.Trim(), My.Settings.currentSoftwareVersion.Trim()) Then
                                    ' This runs on the start-up thread: the form is opened on the UI thread, through the splash screen.
                                    System.Threading.SpinWait.SpinUntil(Function() MainForm IsNot Nothing AndAlso MainForm.IsHandleCreated, 10000)
                                    MainForm.BeginInvoke(Sub() openForm(UpdateApplicationProgressBarForm))
                                End If
                            End If
                        End If
                    Catch ex As System.Exception
                    End Try
                End If
            Catch ex As System.Exception
            End Try
        End Sub

        Public Function compareNewVersionAndCurrentVersion(ByVal newVersion As String, ByVal currentVersion As String) As Boolean
            Try
                Dim versionANumbers As String() = newVersion.Split("."c)
                Dim versionBNumbers As String() = currentVersion.Split("."c)
                Dim minLen As Integer = Math.Min(versionANumbers.Length, versionBNumbers.Length)
                For i As Integer = 0 To minLen - 1
                    Dim a As Integer = Integer.Parse(versionANumbers(i))
                    Dim b As Integer = Integer.Parse(versionBNumbers(i))
                    If a > b Then
                        Return True
                    ElseIf a < b Then
                        Return False
                    End If
                Next
                Return versionANumbers.Length > versionBNumbers.Length
            Catch ex As System.Exception
                System.Diagnostics.Debug.WriteLine("compareNewVersionAndCurrentVersion error: " & ex.Message)
                Return False
            End Try
        End Function

        Private Sub InitializeStartupTasks()
            Try
                Try
                    ' Start with a fresh log file on each app start-up
                    Dim logFilePath As String = System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "startup_firebase_responses.log")
                    If System.IO.File.Exists(logFilePath) Then
                        System.IO.File.SetAttributes(logFilePath, System.IO.FileAttributes.Normal)
                        System.IO.File.Delete(logFilePath)
                    End If

                    Dim currentSoftwareVersion As String = UpdateApplicationProgressBarForm.readVersionFile()
                    If currentSoftwareVersion <> String.Empty Then
                        My.Settings.currentSoftwareVersion = currentSoftwareVersion
                        My.Settings.Save()
                    End If
                    UpdateApplicationProgressBarForm.deleteVersionFile()

                    isUpdatedVersionPresent()
                    My.Settings.haveInternetConnection = utility.haveInternetConnection()
                    ReadSystemIdAndKey()
                    EnsureApplicationFolders()
                    UploadPendingUserDetails()
                    FetchUserDataAndApplySettings()
                    My.Settings.isSoftwareActivated = utility.isSoftwareActivated()
                Catch ex As System.Exception
                    System.Diagnostics.Debug.WriteLine("InitializeStartupTasks error: " & ex.Message)
                End Try
            Finally
                StartupTasksCompleted = True
            End Try
        End Sub

        Private Shared Function GetComputerID() As Long
            Dim processSearcher As New System.Management.ManagementObjectSearcher("Select * From Win32_Processor")
            Dim totalHashcode As Long = 0
            For Each info As System.Management.ManagementObject In processSearcher.Get()
                Try
                    totalHashcode += CLng(info("ProcessorID").GetHashCode())
                Catch
                End Try
            Next
            totalHashcode += CLng(My.Computer.Name.GetHashCode())
            Return totalHashcode
        End Function

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Startup
            Try
                ' Initialize configuration paths
                Dim configPath As String = ""
                Try
                    ' Get the actual path where settings will be saved
                    configPath = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.PerUserRoamingAndLocal).FilePath
                Catch ex As System.Configuration.ConfigurationErrorsException
                    configPath = ex.Filename ' Get attempted path even when corrupt
                End Try

                settingsFilePath = configPath
                backupFolderPath = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(configPath), "backup")

                ' Initialize backup manager
                backupManager = New SimpleBackupManager(settingsFilePath, backupFolderPath)

                ' Load settings from latest backup if current settings are default/fresh
                backupManager.LoadSettingsAtStartup()

                ' Try to open all configurations
                Try
                    mainConfig = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.None)
                    userConfig = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.PerUserRoaming)
                    userLocalConfig = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.PerUserRoamingAndLocal)
                Catch configEx As System.Configuration.ConfigurationErrorsException
                    ' Detected configuration error (likely XML corruption)
                    System.Diagnostics.Debug.WriteLine("Config error detected: " & configEx.Message)

                    ' Attempt recovery via backup
                    If backupManager IsNot Nothing AndAlso backupManager.RestoreFromBackup() Then
                        ' Successfully restored from backup
                        ' Reload configuration manager
                        userLocalConfig = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.PerUserRoamingAndLocal)
                    Else
                        ' Failed to restore, allow app to start with defaults
                        ' The .Default property will return default values
                        backupManager.CreateDefaultSettingsFile()
                    End If

                End Try

                ' Mono saves a setting never assigned as an empty value, so each setting is given its own value once
                For Each setting As System.Configuration.SettingsProperty In My.Settings.Properties
                    My.Settings(setting.Name) = My.Settings(setting.Name)
                Next

            Catch ex As System.Exception
                System.Diagnostics.Debug.WriteLine("Startup error: " & ex.Message)
            End Try

            ' Prevent multiple/Ensure instances for app
            Try
                mutex = New System.Threading.Mutex(True, "sampleapp_instance")
            Catch
            End Try

            Try
                Dim startupThread As New System.Threading.Thread(AddressOf InitializeStartupTasks)
                startupThread.IsBackground = True
                startupThread.Start()
            Catch ex As System.Exception
                System.Diagnostics.Debug.WriteLine("Failed to start startup tasks: " & ex.Message)
            End Try
        End Sub

        Private Sub generateUserIdFromDateTimeAndSaveToSettings()
            Try
                If StringHelper.IsNullOrWhiteSpace(My.Settings.userIdFromDateTime) Then
                    Dim endUserDateTime As String = dateUtility.getLiveDateTime()
                    If StringHelper.IsNullOrWhiteSpace(endUserDateTime) Then
                        endUserDateTime = dateUtility.getSystemDateTime()
                    End If
                    My.Settings.userIdFromDateTime = AppHelpers.generateUserIdFromDateTime(endUserDateTime)
                    Try
                        My.Settings.Save()
                    Catch
                    End Try
                End If
            Catch ex As System.Exception
                System.Diagnostics.Debug.WriteLine("Failed to generate userid: " & ex.Message)
            End Try
        End Sub

        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
            Try
                My.Settings.Save()
                If userLocalConfig IsNot Nothing Then
                    userLocalConfig.Save(System.Configuration.ConfigurationSaveMode.Modified)
                End If
            Catch ex As System.Exception
                System.Diagnostics.Debug.WriteLine("Error saving settings: " & ex.Message)
            End Try

            Try
                If backupManager IsNot Nothing Then
                    backupManager.BackupOnShutdown()
                End If
            Catch ex As System.Exception
                System.Diagnostics.Debug.WriteLine("Backup error on shutdown: " & ex.Message)
            End Try

            If mutex IsNot Nothing Then
                Try
                    mutex.ReleaseMutex()
                    mutex.Close()
                Catch
                End Try
            End If
        End Sub

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.UnhandledException
            Try
                If backupManager IsNot Nothing Then
                    backupManager.BackupOnShutdown()
                End If
            Catch
            End Try

            MessageBox.Show("An error occurred. Please restart the application.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub

        Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.StartupNextInstance
        End Sub

        Private Sub MyApplication_NetworkAvailabilityChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NetworkAvailabilityChanged
        End Sub

        Public Shared Sub isUpdatedVersionPresent()
            Dim appPath As String = My.Application.Info.DirectoryPath
            Dim updateExePath As String = System.IO.Path.Combine(appPath, "LorbeVia1.exe")
            Dim updateBatPath As String = System.IO.Path.Combine(appPath, "updater.bat")

            If System.IO.File.Exists(updateExePath) Then
                If UpdateApplicationProgressBarForm.readVersionFile() <> String.Empty Then
                    Try
                        If System.IO.File.Exists(updateBatPath) Then
                            Dim psi As New System.Diagnostics.ProcessStartInfo()
                            psi.FileName = updateBatPath
                            psi.UseShellExecute = False
                            psi.CreateNoWindow = True
                            psi.WindowStyle = System.Diagnostics.ProcessWindowStyle.Hidden

                            System.Diagnostics.Process.Start(psi)
                        Else
                            MessageBox.Show("Updater.bat not found in folder.")
                        End If

                    Catch ex As System.Exception
                        MessageBox.Show("Error starting updater: " & ex.Message)
                    End Try

                    System.Environment.Exit(0)
                End If
            End If
        End Sub
    End Class
End Namespace
