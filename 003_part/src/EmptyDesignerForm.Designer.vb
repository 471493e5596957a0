<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EmptyDesignerForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
End Class
