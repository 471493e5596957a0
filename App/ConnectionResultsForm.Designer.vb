<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ConnectionResultsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ResultsGrid As Extensions.FixedDataGridView

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.ResultsGrid = New Extensions.FixedDataGridView() With {.Name = "ResultsGrid", .Dock = DockStyle.Fill}
        Me.Controls.Add(Me.ResultsGrid)
        Me.ClientSize = New Size(640, 400)
        Me.Name = "ConnectionResultsForm"
        Me.Text = "ConnectionResultsForm"
    End Sub
End Class
