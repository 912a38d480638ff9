' Declares the controls and state of a Windows Forms form laid out as a typing screen: buttons
' named after keyboard keys, two hand pictures, a rich text box for a paragraph, font-size and
' pause/play buttons, and labels for speed, time and typed-word counts driven by a Timer. Friend
' WithEvents lets Handles clauses bind to each control's events and follow the field if it is
' reassigned. Alongside the controls it keeps a Control array, two String arrays and one Char.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class KrutidevKeyboardLayout
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Key buttons run home row a to h with Caps, then top row q to u with Tab.
    ''' </summary>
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
    ''' A RichTextBox, unlike a TextBox, can give a selected range its own colour or font.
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
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can set these labels
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents totalTypedWordLbl As System.Windows.Forms.Label

    ''' <summary>
    ''' Typed as Control, not Button, so it can hold any kind of control.
    ''' </summary>
    Private buttonControls() As Control

    Private userContentStringArray() As String
    Private paraContentStringArray() As String
    ''' <summary>
    ''' A Char holds one UTF-16 code unit, which may be only part of a visible character.
    ''' </summary>
    Private targetCharacter As Char

End Class
