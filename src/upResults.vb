<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class upResults
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This also has no As clause, so it is Object. A number stored here is boxed and keeps its own
    ''' run-time type, and any use of it is late-bound.
    ''' </summary>
    Dim remingtonKeyboard

End Class
