<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class textInput
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents InputTextBox As TextBox
    Friend WithEvents OkButton As Button
    Friend Shadows WithEvents CancelButton As Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.InputTextBox = New TextBox() With {.Name = "InputTextBox", .Location = New Point(12, 12), .Size = New Size(296, 20)}
        Me.OkButton = New Button() With {.Name = "OkButton", .Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(152, 44)}
        Me.CancelButton = New Button() With {.Name = "CancelButton", .Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(233, 44)}
        Me.SuspendLayout()
        Me.Controls.AddRange(New Control() {Me.InputTextBox, Me.OkButton, Me.CancelButton})
        Me.AcceptButton = Me.OkButton
        MyBase.CancelButton = Me.CancelButton
        Me.ClientSize = New Size(320, 80)
        Me.Name = "textInput"
        Me.Text = "textInput"
        Me.ResumeLayout(False)
    End Sub
End Class
