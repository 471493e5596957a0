<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class InteractionDiagramsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PlotTabs As System.Windows.Forms.TabControl
    Friend WithEvents NmyTabPage As System.Windows.Forms.TabPage
    Friend WithEvents NmyPlot As ZedGraph.ZedGraphControl
    Friend WithEvents NmzTabPage As System.Windows.Forms.TabPage
    Friend WithEvents NmzPlot As ZedGraph.ZedGraphControl
    Friend WithEvents MyMzTabPage As System.Windows.Forms.TabPage
    Friend WithEvents MyMzPlot As ZedGraph.ZedGraphControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PlotTabs = New System.Windows.Forms.TabControl() With {.Name = "PlotTabs", .Dock = DockStyle.Fill}
        Me.NmyTabPage = New System.Windows.Forms.TabPage() With {.Name = "NmyTabPage", .Text = "Nmy"}
        Me.NmyPlot = New ZedGraph.ZedGraphControl() With {.Name = "NmyPlot", .Dock = DockStyle.Fill}
        Me.NmzTabPage = New System.Windows.Forms.TabPage() With {.Name = "NmzTabPage", .Text = "Nmz"}
        Me.NmzPlot = New ZedGraph.ZedGraphControl() With {.Name = "NmzPlot", .Dock = DockStyle.Fill}
        Me.MyMzTabPage = New System.Windows.Forms.TabPage() With {.Name = "MyMzTabPage", .Text = "MyMz"}
        Me.MyMzPlot = New ZedGraph.ZedGraphControl() With {.Name = "MyMzPlot", .Dock = DockStyle.Fill}
        Me.SuspendLayout()
        Me.NmyTabPage.Controls.Add(Me.NmyPlot)
        Me.NmzTabPage.Controls.Add(Me.NmzPlot)
        Me.MyMzTabPage.Controls.Add(Me.MyMzPlot)
        Me.PlotTabs.Controls.AddRange(New Control() {Me.NmyTabPage, Me.NmzTabPage, Me.MyMzTabPage})
        Me.Controls.Add(Me.PlotTabs)
        Me.ClientSize = New Size(800, 600)
        Me.Name = "InteractionDiagramsForm"
        Me.Text = "InteractionDiagramsForm"
        Me.ResumeLayout(False)
    End Sub
End Class
