<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wGraph
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents GraphControl As ZedGraph.ZedGraphControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.GraphControl = New ZedGraph.ZedGraphControl() With {.Name = "GraphControl", .Dock = DockStyle.Fill}
        Me.Controls.Add(Me.GraphControl)
        Me.ClientSize = New Size(640, 480)
        Me.Name = "wGraph"
        Me.Text = "wGraph"
    End Sub
End Class
