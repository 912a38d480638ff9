' Declares a Windows Forms designer form that holds labels and a panel, grouped by the ag3 and jja
' prefixes, for counts such as wrong typed words, extra spaces, omitted words, extra typed words
' and total mistakes, plus a string-keyed dictionary of LiveTestDateBean values.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mpHighcourtResult
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses, and Friend
    ''' makes them reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents ag3WrongTyped As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents ag3ExtraSpace As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents jjaExtraSpace As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents jjaTotalMistakes As System.Windows.Forms.Label
    Friend WithEvents jjaExtraTypedWord As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents jjaOmmitedWord As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents jjaWrongTyped As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level is Private; with no New it stays Nothing until assigned, so any lookup
    ''' before then throws NullReferenceException.
    ''' </summary>
    Dim data As Dictionary(Of String, LiveTestDateBean)

End Class
