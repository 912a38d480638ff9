Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "17.14.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property systemId() As String
            Get
                Return CType(Me("systemId"),String)
            End Get
            Set
                Me("systemId") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property count() As Integer
            Get
                Return CType(Me("count"),Integer)
            End Get
            Set
                Me("count") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Not Activated")>  _
        Public Property activated() As String
            Get
                Return CType(Me("activated"),String)
            End Get
            Set
                Me("activated") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property paraName() As String
            Get
                Return CType(Me("paraName"),String)
            End Get
            Set
                Me("paraName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ParaType() As String
            Get
                Return CType(Me("ParaType"),String)
            End Get
            Set
                Me("ParaType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property userResponse() As String
            Get
                Return CType(Me("userResponse"),String)
            End Get
            Set
                Me("userResponse") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property backspaceCount() As Integer
            Get
                Return CType(Me("backspaceCount"),Integer)
            End Get
            Set
                Me("backspaceCount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property min() As Integer
            Get
                Return CType(Me("min"),Integer)
            End Get
            Set
                Me("min") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property sec() As Integer
            Get
                Return CType(Me("sec"),Integer)
            End Get
            Set
                Me("sec") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10 Minute")>  _
        Public Property duration() As String
            Get
                Return CType(Me("duration"),String)
            End Get
            Set
                Me("duration") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property userName() As String
            Get
                Return CType(Me("userName"),String)
            End Get
            Set
                Me("userName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property hour() As Integer
            Get
                Return CType(Me("hour"),Integer)
            End Get
            Set
                Me("hour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property chooseYourExam() As String
            Get
                Return CType(Me("chooseYourExam"),String)
            End Get
            Set
                Me("chooseYourExam") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property paragraphContent() As String
            Get
                Return CType(Me("paragraphContent"),String)
            End Get
            Set
                Me("paragraphContent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property rollNo() As String
            Get
                Return CType(Me("rollNo"),String)
            End Get
            Set
                Me("rollNo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property userDictationContent() As String
            Get
                Return CType(Me("userDictationContent"),String)
            End Get
            Set
                Me("userDictationContent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Mangal")>  _
        Public Property fontName() As String
            Get
                Return CType(Me("fontName"),String)
            End Get
            Set
                Me("fontName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property highlighter() As Boolean
            Get
                Return CType(Me("highlighter"),Boolean)
            End Get
            Set
                Me("highlighter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property backspace() As Boolean
            Get
                Return CType(Me("backspace"),Boolean)
            End Get
            Set
                Me("backspace") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property autoScroll() As Boolean
            Get
                Return CType(Me("autoScroll"),Boolean)
            End Get
            Set
                Me("autoScroll") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property defaultUserName() As String
            Get
                Return CType(Me("defaultUserName"),String)
            End Get
            Set
                Me("defaultUserName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property nightMode() As Boolean
            Get
                Return CType(Me("nightMode"),Boolean)
            End Get
            Set
                Me("nightMode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mainTypingFormNightMode() As Boolean
            Get
                Return CType(Me("mainTypingFormNightMode"),Boolean)
            End Get
            Set
                Me("mainTypingFormNightMode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property keyboardSoundEnabled() As Boolean
            Get
                Return CType(Me("keyboardSoundEnabled"),Boolean)
            End Get
            Set
                Me("keyboardSoundEnabled") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("14")>  _
        Public Property englishFontSize() As Integer
            Get
                Return CType(Me("englishFontSize"),Integer)
            End Get
            Set
                Me("englishFontSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property inbuiltRemington() As Boolean
            Get
                Return CType(Me("inbuiltRemington"),Boolean)
            End Get
            Set
                Me("inbuiltRemington") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property wordLimit() As Integer
            Get
                Return CType(Me("wordLimit"),Integer)
            End Get
            Set
                Me("wordLimit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fullName() As String
            Get
                Return CType(Me("fullName"),String)
            End Get
            Set
                Me("fullName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mobileNo() As String
            Get
                Return CType(Me("mobileNo"),String)
            End Get
            Set
                Me("mobileNo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property email() As String
            Get
                Return CType(Me("email"),String)
            End Get
            Set
                Me("email") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fullAddress() As String
            Get
                Return CType(Me("fullAddress"),String)
            End Get
            Set
                Me("fullAddress") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property howYouKnowAboutUs() As String
            Get
                Return CType(Me("howYouKnowAboutUs"),String)
            End Get
            Set
                Me("howYouKnowAboutUs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property examYouArePreparing() As String
            Get
                Return CType(Me("examYouArePreparing"),String)
            End Get
            Set
                Me("examYouArePreparing") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property userIdFromDateTime() As String
            Get
                Return CType(Me("userIdFromDateTime"),String)
            End Get
            Set
                Me("userIdFromDateTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property attemptedLiveTestName() As String
            Get
                Return CType(Me("attemptedLiveTestName"),String)
            End Get
            Set
                Me("attemptedLiveTestName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property showResultOfDate() As String
            Get
                Return CType(Me("showResultOfDate"),String)
            End Get
            Set
                Me("showResultOfDate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property userDetailsSavedWithUs() As Boolean
            Get
                Return CType(Me("userDetailsSavedWithUs"),Boolean)
            End Get
            Set
                Me("userDetailsSavedWithUs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property overallRating() As Double
            Get
                Return CType(Me("overallRating"),Double)
            End Get
            Set
                Me("overallRating") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property osName() As String
            Get
                Return CType(Me("osName"),String)
            End Get
            Set
                Me("osName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property activatedOn() As String
            Get
                Return CType(Me("activatedOn"),String)
            End Get
            Set
                Me("activatedOn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property validTill() As String
            Get
                Return CType(Me("validTill"),String)
            End Get
            Set
                Me("validTill") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property messageToUser() As String
            Get
                Return CType(Me("messageToUser"),String)
            End Get
            Set
                Me("messageToUser") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property oldMessageToUser() As String
            Get
                Return CType(Me("oldMessageToUser"),String)
            End Get
            Set
                Me("oldMessageToUser") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property showUserMessageDialog() As Boolean
            Get
                Return CType(Me("showUserMessageDialog"),Boolean)
            End Get
            Set
                Me("showUserMessageDialog") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property dateWhenUserIntsalled() As String
            Get
                Return CType(Me("dateWhenUserIntsalled"),String)
            End Get
            Set
                Me("dateWhenUserIntsalled") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property allowedLiveTest() As Boolean
            Get
                Return CType(Me("allowedLiveTest"),Boolean)
            End Get
            Set
                Me("allowedLiveTest") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property allowedLiveTestResult() As Boolean
            Get
                Return CType(Me("allowedLiveTestResult"),Boolean)
            End Get
            Set
                Me("allowedLiveTestResult") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property backspaceTypeSpecial() As Boolean
            Get
                Return CType(Me("backspaceTypeSpecial"),Boolean)
            End Get
            Set
                Me("backspaceTypeSpecial") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property day() As String
            Get
                Return CType(Me("day"),String)
            End Get
            Set
                Me("day") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property month() As String
            Get
                Return CType(Me("month"),String)
            End Get
            Set
                Me("month") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property year() As String
            Get
                Return CType(Me("year"),String)
            End Get
            Set
                Me("year") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property hourTime() As String
            Get
                Return CType(Me("hourTime"),String)
            End Get
            Set
                Me("hourTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property minuteTime() As String
            Get
                Return CType(Me("minuteTime"),String)
            End Get
            Set
                Me("minuteTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property secondTime() As String
            Get
                Return CType(Me("secondTime"),String)
            End Get
            Set
                Me("secondTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property dictationPath() As String
            Get
                Return CType(Me("dictationPath"),String)
            End Get
            Set
                Me("dictationPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property dictationFileName() As String
            Get
                Return CType(Me("dictationFileName"),String)
            End Get
            Set
                Me("dictationFileName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property dictationGivenContent() As String
            Get
                Return CType(Me("dictationGivenContent"),String)
            End Get
            Set
                Me("dictationGivenContent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property liveTestDictationUrl() As String
            Get
                Return CType(Me("liveTestDictationUrl"),String)
            End Get
            Set
                Me("liveTestDictationUrl") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property liveTestDictationName() As String
            Get
                Return CType(Me("liveTestDictationName"),String)
            End Get
            Set
                Me("liveTestDictationName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property oldSoftwareVersion() As String
            Get
                Return CType(Me("oldSoftwareVersion"),String)
            End Get
            Set
                Me("oldSoftwareVersion") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property newSoftwareVersion() As String
            Get
                Return CType(Me("newSoftwareVersion"),String)
            End Get
            Set
                Me("newSoftwareVersion") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property backspaceTypeCurrentBackspaceNotCount() As Boolean
            Get
                Return CType(Me("backspaceTypeCurrentBackspaceNotCount"),Boolean)
            End Get
            Set
                Me("backspaceTypeCurrentBackspaceNotCount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("14")>  _
        Public Property hindiFontSize() As Integer
            Get
                Return CType(Me("hindiFontSize"),Integer)
            End Get
            Set
                Me("hindiFontSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property hindiLearningUnlockCount() As Integer
            Get
                Return CType(Me("hindiLearningUnlockCount"),Integer)
            End Get
            Set
                Me("hindiLearningUnlockCount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property englishLearningUnlockCount() As Integer
            Get
                Return CType(Me("englishLearningUnlockCount"),Integer)
            End Get
            Set
                Me("englishLearningUnlockCount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property learningLessonMandatory() As Integer
            Get
                Return CType(Me("learningLessonMandatory"),Integer)
            End Get
            Set
                Me("learningLessonMandatory") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property saveHindiLearningUserContent() As String
            Get
                Return CType(Me("saveHindiLearningUserContent"),String)
            End Get
            Set
                Me("saveHindiLearningUserContent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property saveHindiLearningParagraphIndex() As Integer
            Get
                Return CType(Me("saveHindiLearningParagraphIndex"),Integer)
            End Get
            Set
                Me("saveHindiLearningParagraphIndex") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property saveEnglishLearningUserContent() As String
            Get
                Return CType(Me("saveEnglishLearningUserContent"),String)
            End Get
            Set
                Me("saveEnglishLearningUserContent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property saveEnglishLearningParagraphIndex() As Integer
            Get
                Return CType(Me("saveEnglishLearningParagraphIndex"),Integer)
            End Get
            Set
                Me("saveEnglishLearningParagraphIndex") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property krutidevLearningUnlockCount() As Integer
            Get
                Return CType(Me("krutidevLearningUnlockCount"),Integer)
            End Get
            Set
                Me("krutidevLearningUnlockCount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property saveKrutidevLearningUserContent() As String
            Get
                Return CType(Me("saveKrutidevLearningUserContent"),String)
            End Get
            Set
                Me("saveKrutidevLearningUserContent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property saveKrutidevLearningParagraphIndex() As Integer
            Get
                Return CType(Me("saveKrutidevLearningParagraphIndex"),Integer)
            End Get
            Set
                Me("saveKrutidevLearningParagraphIndex") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property liveTestExamName() As String
            Get
                Return CType(Me("liveTestExamName"),String)
            End Get
            Set
                Me("liveTestExamName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property liveTestLanguage() As String
            Get
                Return CType(Me("liveTestLanguage"),String)
            End Get
            Set
                Me("liveTestLanguage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property systemIdIncrement() As Integer
            Get
                Return CType(Me("systemIdIncrement"),Integer)
            End Get
            Set
                Me("systemIdIncrement") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property validTillFetchedFromServer() As Boolean
            Get
                Return CType(Me("validTillFetchedFromServer"),Boolean)
            End Get
            Set
                Me("validTillFetchedFromServer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property haveInternetConnection() As Boolean
            Get
                Return CType(Me("haveInternetConnection"),Boolean)
            End Get
            Set
                Me("haveInternetConnection") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Medium Paragraph")>  _
        Public Property paragraphTypeShortMediumLong() As String
            Get
                Return CType(Me("paragraphTypeShortMediumLong"),String)
            End Get
            Set
                Me("paragraphTypeShortMediumLong") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property lastSelectedParagraphOfHindiIndex() As Integer
            Get
                Return CType(Me("lastSelectedParagraphOfHindiIndex"),Integer)
            End Get
            Set
                Me("lastSelectedParagraphOfHindiIndex") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property lastSelectedParagraphOfEnglishIndex() As Integer
            Get
                Return CType(Me("lastSelectedParagraphOfEnglishIndex"),Integer)
            End Get
            Set
                Me("lastSelectedParagraphOfEnglishIndex") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property lastSelectedParagraphOfHindiKrutidevIndex() As Integer
            Get
                Return CType(Me("lastSelectedParagraphOfHindiKrutidevIndex"),Integer)
            End Get
            Set
                Me("lastSelectedParagraphOfHindiKrutidevIndex") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property setIndentation() As Boolean
            Get
                Return CType(Me("setIndentation"),Boolean)
            End Get
            Set
                Me("setIndentation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("16")>  _
        Public Property krutidevFontSize() As Integer
            Get
                Return CType(Me("krutidevFontSize"),Integer)
            End Get
            Set
                Me("krutidevFontSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property keyDetails() As String
            Get
                Return CType(Me("keyDetails"),String)
            End Get
            Set
                Me("keyDetails") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property isSoftwareActivated() As Boolean
            Get
                Return CType(Me("isSoftwareActivated"),Boolean)
            End Get
            Set
                Me("isSoftwareActivated") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property currentSoftwareVersion() As String
            Get
                Return CType(Me("currentSoftwareVersion"),String)
            End Get
            Set
                Me("currentSoftwareVersion") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property boxBoxFileNameRemoved() As Boolean
            Get
                Return CType(Me("boxBoxFileNameRemoved"),Boolean)
            End Get
            Set
                Me("boxBoxFileNameRemoved") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.LorbeVia.My.MySettings
            Get
                Return Global.LorbeVia.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
