' Declares the fields of a Windows Forms window built as a partial class: buttons for the A–K and
' Q–U letter keys plus Caps and Tab, two hand pictures, a rich text box, font-size and pause/play
' buttons, labels for speeds, timer and counts, and a Timer. It also declares private state for an
' array of controls, two string arrays and a target character. The members here are only
' declarations, so every array and object field stays Nothing until it is assigned.
Imports System.Security.AccessControl
Imports System.Threading
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RemingtonKeyboardLayout
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets procedures handle these controls' events with Handles clauses.
    ''' </summary>
    Friend WithEvents kBtn As System.Windows.Forms.Button
    Friend WithEvents jBtn As System.Windows.Forms.Button
    Friend WithEvents hBtn As System.Windows.Forms.Button
    Friend WithEvents gBtn As System.Windows.Forms.Button
    Friend WithEvents fBtn As System.Windows.Forms.Button
    Friend WithEvents dBtn As System.Windows.Forms.Button
    Friend WithEvents sBtn As System.Windows.Forms.Button
    Friend WithEvents aBtn As System.Windows.Forms.Button
    Friend WithEvents capsBtn As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents uBtn As System.Windows.Forms.Button
    Friend WithEvents yBtn As System.Windows.Forms.Button
    Friend WithEvents tBtn As System.Windows.Forms.Button
    Friend WithEvents rBtn As System.Windows.Forms.Button
    Friend WithEvents eBtn As System.Windows.Forms.Button
    Friend WithEvents wBtn As System.Windows.Forms.Button
    Friend WithEvents qBtn As System.Windows.Forms.Button
    Friend WithEvents tabBtn As System.Windows.Forms.Button
    Friend WithEvents leftHand As System.Windows.Forms.PictureBox
    Friend WithEvents rightHand As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' A RichTextBox can format ranges of its text separately.
    ''' </summary>
    Friend WithEvents paraContent As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents fontSizeLbl As System.Windows.Forms.Label
    Friend WithEvents aMinus As System.Windows.Forms.Button
    Friend WithEvents aPlus As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents pausePlayBtn As System.Windows.Forms.Button
    Friend WithEvents speedCPMLbl As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents speedWPMLbl As System.Windows.Forms.Label
    Friend WithEvents ksphLbl As System.Windows.Forms.Label
    Friend WithEvents timerLbl As System.Windows.Forms.Label
    Friend WithEvents infoLbl As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can update these labels
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents characterArrayLbl As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents twkpLbl As System.Windows.Forms.Label
    Friend WithEvents lessonTypedCounterLbl As System.Windows.Forms.Label
    Friend WithEvents totalTypedWordLbl As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes this field and those below Private, unlike the Friend controls
    ''' above.
    ''' </summary>
    Dim buttonControls() As Control
    Dim userContentStringArray As String()
    Dim paraContentStringArray As String()
    ''' <summary>
    ''' Until assigned, this holds the Char default, the null character.
    ''' </summary>
    Dim targetCharacter As Char
    ''' <summary>
    ''' This field has no As clause, so it is typed Object and calls on it are late-bound; Option
    ''' Strict On rejects this declaration.
    ''' </summary>
    Dim remingtonKeyboard
End Class
