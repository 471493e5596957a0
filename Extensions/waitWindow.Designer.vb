<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class waitWindow
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MessageBox As TextBox

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.MessageBox = New TextBox() With {.Name = "MessageBox", .Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True}
        Me.Controls.Add(Me.MessageBox)
        Me.ClientSize = New Size(320, 80)
        Me.Name = "waitWindow"
        Me.Text = "waitWindow"
    End Sub
End Class
