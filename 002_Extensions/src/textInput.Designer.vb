<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class textInput
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents InputTextBox As TextBox
    Friend WithEvents OkButton As Button
    Friend Shadows WithEvents CancelButton As Button
End Class
