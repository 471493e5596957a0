<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class waitWindow
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MessageBox As TextBox
End Class
