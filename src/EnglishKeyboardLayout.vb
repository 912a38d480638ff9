' Declares fields for one part of a partial Windows Forms class: the combo boxes, labels, buttons,
' panels, check boxes and timer it holds, plus private arrays and a character. Because the class
' is Partial, every field here is visible to the class's other parts under the same names.
Imports System.IO.BinaryWriter
Imports System.IO.BinaryReader
Imports System.Media
Imports System.Runtime.Serialization.Formatters.Binary

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EnglishKeyboardLayout
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods anywhere in this class handle these controls' events with Handles
    ''' clauses, and Friend lets other code in the same assembly reach the controls directly.
    ''' </summary>
    Friend WithEvents lessonCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents highlighterCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents backspaceCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents aMinus As System.Windows.Forms.Button
    Friend WithEvents aPlus As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents timerLbl As System.Windows.Forms.Label
    Friend WithEvents mistakesCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents keyboardHighlightOnOff As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents showKeyboard As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents downArrowBtn As System.Windows.Forms.Button
    Friend WithEvents upArrowBtn As System.Windows.Forms.Button
    Friend WithEvents rightArrowBtn As System.Windows.Forms.Button
    Friend WithEvents leftArrowBtn As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so a Tick handler can update labels
    ''' directly without marshalling.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents speedCPMLbl As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents speedWPMLbl As System.Windows.Forms.Label
    Friend WithEvents ksphLbl As System.Windows.Forms.Label
    Friend WithEvents pausePlayBtn As System.Windows.Forms.Button
    Friend WithEvents soundOnOff As System.Windows.Forms.CheckBox
    Friend WithEvents fontSizeLbl As System.Windows.Forms.Label
    Friend WithEvents totalTypedWordLbl As System.Windows.Forms.Label

#Region "Private Variable Declarations"
    ''' <summary>
    ''' Declared without a size, this array is Nothing until assigned, so it must be set before any
    ''' code indexes it.
    ''' </summary>
    Private buttonControls() As Control

    ''' <summary>
    ''' Both string arrays start as Nothing, so code must assign them before reading their length or
    ''' elements.
    ''' </summary>
    Private userContentStringArray() As String
    Private paraContentStringArray() As String

    Private targetCharacter As Char

#End Region

End Class
