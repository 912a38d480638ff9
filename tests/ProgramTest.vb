Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the test classes: the program's settings, its data folder (ProgramData) in a folder of
''' the test run, and a message pump for forms and their timers.
''' </summary>
Public MustInherit Class ProgramTest
    Protected Shared ReadOnly RunFolder As String = Path.Combine(Path.GetTempPath(), "lorbevia-tests")

    Shared Sub New()
        Directory.CreateDirectory(RunFolder)
        Environment.SetEnvironmentVariable("ProgramData", RunFolder)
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

    Protected Shared Sub CloseAllForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Application.DoEvents()
    End Sub
End Class
