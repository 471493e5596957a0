<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MomentShearPlotsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PlotTabs As System.Windows.Forms.TabControl
    Friend WithEvents MomentTabPage As System.Windows.Forms.TabPage
    Friend WithEvents MomentPlot As ZedGraph.ZedGraphControl
    Friend WithEvents ShearTabPage As System.Windows.Forms.TabPage
    Friend WithEvents ShearPlot As ZedGraph.ZedGraphControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PlotTabs = New System.Windows.Forms.TabControl() With {.Name = "PlotTabs", .Dock = DockStyle.Fill}
        Me.MomentTabPage = New System.Windows.Forms.TabPage() With {.Name = "MomentTabPage", .Text = "Moment"}
        Me.MomentPlot = New ZedGraph.ZedGraphControl() With {.Name = "MomentPlot", .Dock = DockStyle.Fill}
        Me.ShearTabPage = New System.Windows.Forms.TabPage() With {.Name = "ShearTabPage", .Text = "Shear"}
        Me.ShearPlot = New ZedGraph.ZedGraphControl() With {.Name = "ShearPlot", .Dock = DockStyle.Fill}
        Me.SuspendLayout()
        Me.MomentTabPage.Controls.Add(Me.MomentPlot)
        Me.ShearTabPage.Controls.Add(Me.ShearPlot)
        Me.PlotTabs.Controls.AddRange(New Control() {Me.MomentTabPage, Me.ShearTabPage})
        Me.Controls.Add(Me.PlotTabs)
        Me.ClientSize = New Size(800, 600)
        Me.Name = "MomentShearPlotsForm"
        Me.Text = "MomentShearPlotsForm"
        Me.ResumeLayout(False)
    End Sub
End Class
