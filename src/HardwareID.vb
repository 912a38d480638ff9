''' <summary>
''' Reads an id of this machine's hardware (processor ids and computer name, as
''' Utility.GetComputerID sums them). Where the hardware cannot be read (no WMI), the callers
''' get "HARDWARE-DATA-UNAVAILABLE".
''' </summary>
Public Class HardwareID
    Public Shared Function GenerateLive() As String
        Try
            Return "HW-" & Utility.GetComputerID().ToString("X")
        Catch
            Return "HARDWARE-DATA-UNAVAILABLE"
        End Try
    End Function
End Class
