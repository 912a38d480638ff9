Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the test classes: the program's settings, its data folder (ProgramData) in a folder of
''' the test run, and a message pump for forms and their timers.
''' </summary>
<Collection("program")>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected Shared ReadOnly RunFolder As String = Path.Combine(Path.GetTempPath(), "lorbevia-tests")

    Shared Sub New()
        Directory.CreateDirectory(RunFolder)
        Environment.SetEnvironmentVariable("ProgramData", RunFolder)
    End Sub

    Private ReadOnly settingsBefore As Dictionary(Of String, Object) = Settings.Properties.Cast(Of Configuration.SettingsProperty)().ToDictionary(Function(p) p.Name, Function(p) Settings(p.Name))

    ''' <summary>
    ''' After each test: closes the forms it left open and puts back every setting it changed.
    ''' </summary>
    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Using boxes As New MessageBoxes()
            CloseAllForms()
        End Using
        For Each value In settingsBefore
            If Not Equals(Settings(value.Key), value.Value) Then Settings(value.Key) = value.Value
        Next
    End Sub

    Friend Shared ReadOnly Property Settings As LorbeVia.My.MySettings
        Get
            Return LorbeVia.My.MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' Runs the message loop until the condition holds or the time is up; returns the condition.
    ''' </summary>
    Protected Shared Function PumpUntil(condition As Func(Of Boolean), Optional milliseconds As Integer = 5000) As Boolean
        Dim deadline As DateTime = DateTime.Now.AddMilliseconds(milliseconds)
        While Not condition() AndAlso DateTime.Now < deadline
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        Return condition()
    End Function

    ''' <summary>
    ''' The repository's root folder (the tests run from tests/bin/Debug/net48).
    ''' </summary>
    Protected Shared ReadOnly Property RepoFolder As String
        Get
            Return Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
        End Get
    End Property

    ''' <summary>
    ''' Starts the Firebase stand-in (stubs/) on the port of the program's firebaseBasePath with a
    ''' fresh copy of the sample data, unless one already answers there, and makes it the proxy
    ''' for the program's connection check and time service, as the README's start command does.
    ''' </summary>
    Protected Shared Sub StartFirebaseStandIn()
        Dim port As Integer = New Uri(LorbeVia.My.Resources.firebaseBasePath).Port
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & port, True, New String() {"127\.0\.0\.1"})
        Try
            Using probe As New Net.Sockets.TcpClient("127.0.0.1", port)
                Return
            End Using
        Catch ex As Net.Sockets.SocketException
        End Try
        Dim dataFile As String = Path.Combine(RunFolder, "firebase.json")
        File.WriteAllText(dataFile, File.ReadAllText(Path.Combine(RepoFolder, "stubs", "sample-data.json")).Replace("{repo}", RepoFolder))
        standIn = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(RepoFolder, "stubs", "bin", "Debug", "net48", "FirebaseStandIn.exe") & """ " & port & " """ & dataFile & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        standIn.StandardOutput.ReadLine()
    End Sub

    ''' <summary>
    ''' Stops the stand-in this test run started (one started elsewhere keeps running).
    ''' </summary>
    Protected Shared Sub StopFirebaseStandIn()
        If standIn IsNot Nothing AndAlso Not standIn.HasExited Then standIn.Kill()
        If standIn IsNot Nothing Then standIn.WaitForExit()
        standIn = Nothing
    End Sub

    Private Shared standIn As Process

    ''' <summary>
    ''' Clicks a cell of a grid as the user does, through the grid's CellContentClick.
    ''' </summary>
    Protected Shared Sub ClickCell(grid As DataGridView, column As String, row As Integer)
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, New Object() {New DataGridViewCellEventArgs(grid.Columns(column).Index, row)})
    End Sub

    Protected Shared Sub CloseAllForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Application.DoEvents()
    End Sub
End Class

''' <summary>
''' One collection for every test, so that the stand-in a test run started stops when the run ends.
''' </summary>
<CollectionDefinition("program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramRunEnd)
End Class

Public Class ProgramRunEnd
    Inherits ProgramTest

    Public Overrides Sub Dispose()
        StopFirebaseStandIn()
    End Sub
End Class

''' <summary>
''' While it is in use, answers every message box the program shows (OK, or Answer) and keeps its
''' text, so that a test can run paths that show one.
''' </summary>
Public Class MessageBoxes
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Private ReadOnly ticker As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Sub New()
        AddHandler ticker.Tick, AddressOf answerOpenBoxes
        ticker.Start()
    End Sub

    Private Sub answerOpenBoxes(sender As Object, e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
            box.DialogResult = Answer
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Stop()
        ticker.Dispose()
    End Sub
End Class
