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
End Class
