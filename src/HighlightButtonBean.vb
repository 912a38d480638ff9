''' <summary>
''' Pairs a form button with info text and left-hand and right-hand strings. The two shift arguments
''' arrive as strings and are converted to Boolean on assignment, so they must read as Boolean
''' values such as "True".
''' </summary>
Public Class HighlightButtonBean

    Public btnName As Windows.Forms.Button
    Public infoText As String
    Public leftHand As String
    Public rightHand As String
    Public leftShift As Boolean
    Public rightShift As Boolean

    Public Sub New(ByVal bN As Windows.Forms.Button, ByVal iT As String, ByVal lH As String, ByVal rH As String, ByVal lS As String, ByVal rS As String)

        Me.btnName = bN
        Me.infoText = iT
        Me.leftHand = lH
        Me.rightHand = rH
        Me.leftShift = lS
        Me.rightShift = rS
    End Sub

End Class
