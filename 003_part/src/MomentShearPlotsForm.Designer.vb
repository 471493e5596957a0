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
End Class
