<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class StructuralDesignForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents SaveSect As SaveFileDialog
    Friend WithEvents OpenSect As OpenFileDialog
    Friend WithEvents SaveReport As SaveFileDialog
    Friend WithEvents SceltaCls As ComboBox
    Friend WithEvents SceltaRinfCls As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents SceltaAccArm As ComboBox
    Friend WithEvents SceltaLcCls As ComboBox
    Friend WithEvents Zgc As ZedGraph.ZedGraphControl
    Friend WithEvents Label5 As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Camps As DataGridView
    Friend WithEvents Camp As NumericUpDown
    Friend WithEvents Label22 As Label
    Friend WithEvents MfV As NumericUpDown
    Friend WithEvents MiV As NumericUpDown
    Friend WithEvents Label35 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents VerificaButt As Button
    Friend WithEvents Num As DataGridViewTextBoxColumn
    Friend WithEvents Luce As DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents RelButt As Button
    Friend WithEvents LoadsButt As Button
    Friend WithEvents RebarButt As Button
    Friend WithEvents GeomButt As Button
    Friend WithEvents MatButt As Button
    Friend WithEvents CommandBar As Panel
    Friend WithEvents SiteButt As Button
    Friend WithEvents OpenSectsFileButt As Button
    Friend WithEvents ParametersButt As Button
    Friend WithEvents GuidaButt As Button
    Friend WithEvents SaveSectsButt As Button
    Friend WithEvents NewFileButt As Button
    Friend WithEvents PImage As TabControl
    Friend WithEvents MatTab As TabPage
    Friend WithEvents GeomTab As TabPage
    Friend WithEvents ArmTab As TabPage
    Friend WithEvents LoadTab As TabPage
    Friend WithEvents PilTab As TabPage
    Friend WithEvents ApplyGeomButt As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents RisTab As TabPage
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label27 As Label
    Friend WithEvents Vsd As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Msdn As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Msdp As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents PanelButts As Panel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ClasseCLS As ComboBox
    Friend WithEvents ClsFC As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Fcls As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ClasseACC As ComboBox
    Friend WithEvents AccFC As GroupBox
    Friend WithEvents SceltaLCacc As ComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Facc As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Vrd As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Mrdn As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Mrdp As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Taurd As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Tausd As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents DiagrButt As Button
    Friend WithEvents GData As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents Unitd As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents RigJ As ComboBox
    Friend WithEvents RigI As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents DiffArm As CheckBox
    Friend WithEvents CurrCamp As NumericUpDown
    Friend WithEvents Label9 As Label
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Bar1 As NumericUpDown
    Friend WithEvents Diam1 As ComboBox
    Friend WithEvents AddBars As Button
    Friend WithEvents Label21 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Diam2 As ComboBox
    Friend WithEvents Bar2 As NumericUpDown
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents SottofondoTp As ComboBox
    Friend WithEvents Label50 As Label
    Friend WithEvents MassettoTp As ComboBox
    Friend WithEvents Label49 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents G1n As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents G1 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Qdist As Label
    Friend WithEvents Qvar As NumericUpDown
    Friend WithEvents Label54 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Gother As NumericUpDown
    Friend WithEvents Label52 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents ApplicaArm As Button
    Friend WithEvents ApplicaCarichi As Button
    Friend WithEvents Label58 As Label
    Friend WithEvents Gsott As Label
    Friend WithEvents SottofondoUD As NumericUpDown
    Friend WithEvents Label60 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Gmass As Label
    Friend WithEvents MassettoUD As NumericUpDown
    Friend WithEvents Label55 As Label
    Friend WithEvents LoadParam As LinkLabel
    Friend WithEvents Label48 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents CalcolaButt As Button
    Friend WithEvents VarTypes As ComboBox
    Friend WithEvents ChTau As Label
    Friend WithEvents ChV As Label
    Friend WithEvents ChMn As Label
    Friend WithEvents ChMp As Label
    Friend WithEvents TrTab As TabPage
    Friend WithEvents InfoButt As Button
    Friend WithEvents Label67 As Label
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents CenterPlot As Button
    Friend WithEvents CopyPlot As Button
    Friend WithEvents SoloStr As CheckBox
    Friend WithEvents MpWarn As PictureBox
    Friend WithEvents Rcls As Extensions.NumericUpDownText
    Friend WithEvents Racc As Extensions.NumericUpDownText
    Friend WithEvents FCcls As Extensions.NumericUpDownText
    Friend WithEvents FCacc As Extensions.NumericUpDownText
    Friend WithEvents AreaB As Extensions.NumericUpDownText
    Friend WithEvents Wsott As Label
    Friend WithEvents Wmass As Label
    Friend WithEvents MatApplyButt As Button
    Friend WithEvents EBars As Extensions.FixedDataGridView
    Friend WithEvents NConcio As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents SelElemSplit As Extensions.SplitControl.SplitButton
    Friend WithEvents SelElem As ContextMenuStrip
    Friend WithEvents PilastroToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TraveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TravettoDiSolaioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PilShape As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents PilGeom As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents TrShape As ComboBox
    Friend WithEvents Label23 As Label
    Friend WithEvents PilApply As Button
    Friend WithEvents TrGeom As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents TrApply As Button
    Friend WithEvents ArmPil As TabPage
    Friend WithEvents ArmTrave As TabPage
    Friend WithEvents Label70 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents TCop As NumericUpDown
    Friend WithEvents Label69 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents TNewN As NumericUpDown
    Friend WithEvents TNewD As ComboBox
    Friend WithEvents Label29 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents TNewCop As NumericUpDown
    Friend WithEvents Label59 As Label
    Friend WithEvents TSupN As NumericUpDown
    Friend WithEvents Label66 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents TSupD As ComboBox
    Friend WithEvents TInfN As NumericUpDown
    Friend WithEvents TInfD As ComboBox
    Friend WithEvents ApplyArmPil As Button
    Friend WithEvents ApplyArmTr As Button
    Friend WithEvents Label101 As Label
    Friend WithEvents TPstaffe As Extensions.NumericUpDownText
    Friend WithEvents TNstaffe As NumericUpDown
    Friend WithEvents Label97 As Label
    Friend WithEvents Label99 As Label
    Friend WithEvents TDstaffe As ComboBox
    Friend WithEvents PilPict As PictureBox
    Friend WithEvents TrvPict As PictureBox
    Friend WithEvents LoadTr As TabPage
    Friend WithEvents Label74 As Label
    Friend WithEvents IVsdz As Extensions.NumericUpDownText
    Friend WithEvents Label73 As Label
    Friend WithEvents IVsdy As Extensions.NumericUpDownText
    Friend WithEvents Label72 As Label
    Friend WithEvents IMsdzz As Extensions.NumericUpDownText
    Friend WithEvents Label68 As Label
    Friend WithEvents IMsdyy As Extensions.NumericUpDownText
    Friend WithEvents Label64 As Label
    Friend WithEvents INsd As Extensions.NumericUpDownText
    Friend WithEvents ApplySectLoads As Button
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents ResSection As TabPage
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents RSezVz As Label
    Friend WithEvents RSezVy As Label
    Friend WithEvents RSezMy As Label
    Friend WithEvents CalcolaSect As Button
    Friend WithEvents ShowDomains As Button
    Friend WithEvents Label79 As Label
    Friend WithEvents SVrdz As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents Label82 As Label
    Friend WithEvents SVsdz As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents SVrdy As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents SMrdy As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents SVsdy As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents SMsdy As Label
    Friend WithEvents Label105 As Label
    Friend WithEvents Label116 As Label
    Friend WithEvents PPstaffe As Extensions.NumericUpDownText
    Friend WithEvents PNstaffe As NumericUpDown
    Friend WithEvents Label117 As Label
    Friend WithEvents Label118 As Label
    Friend WithEvents PDstaffe As ComboBox
    Friend WithEvents Label111 As Label
    Friend WithEvents PNewSupCop As NumericUpDown
    Friend WithEvents Label112 As Label
    Friend WithEvents Label113 As Label
    Friend WithEvents PNewSupN As NumericUpDown
    Friend WithEvents Label114 As Label
    Friend WithEvents Label115 As Label
    Friend WithEvents PNewSupD As ComboBox
    Friend WithEvents PNewLatN As NumericUpDown
    Friend WithEvents Label109 As Label
    Friend WithEvents PSupCop As NumericUpDown
    Friend WithEvents Label106 As Label
    Friend WithEvents Label107 As Label
    Friend WithEvents PSupN As NumericUpDown
    Friend WithEvents Label108 As Label
    Friend WithEvents Label110 As Label
    Friend WithEvents PSupD As ComboBox
    Friend WithEvents PLatN As NumericUpDown
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents ArmPilCirc As TabPage
    Friend WithEvents Label119 As Label
    Friend WithEvents Label121 As Label
    Friend WithEvents PCircDstaffe As ComboBox
    Friend WithEvents Label122 As Label
    Friend WithEvents PNewCircCop As NumericUpDown
    Friend WithEvents Label123 As Label
    Friend WithEvents PNewCircN As NumericUpDown
    Friend WithEvents Label124 As Label
    Friend WithEvents Label125 As Label
    Friend WithEvents PNewCircD As ComboBox
    Friend WithEvents Label126 As Label
    Friend WithEvents PCircCop As NumericUpDown
    Friend WithEvents Label127 As Label
    Friend WithEvents PCircN As NumericUpDown
    Friend WithEvents Label128 As Label
    Friend WithEvents Label129 As Label
    Friend WithEvents PCircD As ComboBox
    Friend WithEvents PilCirc As PictureBox
    Friend WithEvents PCircPstaffe As Extensions.NumericUpDownText
    Friend WithEvents ApplyArmPilCirc As Button
    Friend WithEvents Label131 As Label
    Friend WithEvents Label130 As Label
    Friend WithEvents PNstaffe2 As NumericUpDown
    Friend WithEvents Label132 As Label
    Friend WithEvents Label133 As Label
    Friend WithEvents TSolN As NumericUpDown
    Friend WithEvents TSolD As ComboBox
    Friend WithEvents ArmTtrv As Panel
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents RSezMz As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents SMrdz As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents SMsdz As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents PanelMz As Panel
    Friend WithEvents PanelVy As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents CircRebInt As Panel
    Friend WithEvents PCircIntCop As NumericUpDown
    Friend WithEvents Label76 As Label
    Friend WithEvents PCircIntN As NumericUpDown
    Friend WithEvents PCircIntD As ComboBox
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents SceltaConn As ComboBox
    Friend WithEvents Label77 As Label
    Friend WithEvents ConnPanel As Panel
    Friend WithEvents Label78 As Label
    Friend WithEvents TInfN2 As NumericUpDown
    Friend WithEvents TInfD2 As ComboBox
    Friend WithEvents TSupN2 As NumericUpDown
    Friend WithEvents Label75 As Label
    Friend WithEvents TSupD2 As ComboBox
    Friend WithEvents ScorrPanel As Panel
    Friend WithEvents PressDevLabel As Label
    Friend WithEvents RSezC As Label
    Friend WithEvents SSezC As Label
    Friend WithEvents ToolTipC As ToolTip
    Friend WithEvents PNewLatCop As NumericUpDown
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label80 As Label
    Friend WithEvents TableConn As Button
    Friend WithEvents LecaPic As PictureBox

    'Required by the Windows Form Designer
    'Each control is made, named and captioned, then added to its parent; Arrange places them.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SaveSect = New SaveFileDialog()
        Me.OpenSect = New OpenFileDialog()
        Me.SaveReport = New SaveFileDialog()
        Me.ToolTipC = New ToolTip(Me.components)
        Me.SelElem = New ContextMenuStrip(Me.components) With {.Name = "SelElem"}
        Me.PilastroToolStripMenuItem = New ToolStripMenuItem() With {.Name = "PilastroToolStripMenuItem", .Text = "Pilastro"}
        Me.TraveToolStripMenuItem = New ToolStripMenuItem() With {.Name = "TraveToolStripMenuItem", .Text = "Trave"}
        Me.TravettoDiSolaioToolStripMenuItem = New ToolStripMenuItem() With {.Name = "TravettoDiSolaioToolStripMenuItem", .Text = "TravettoDiSolaio"}
        Me.Num = New DataGridViewTextBoxColumn() With {.Name = "Num", .HeaderText = "Num"}
        Me.Luce = New DataGridViewTextBoxColumn() With {.Name = "Luce", .HeaderText = "Luce"}
        Me.DataGridViewTextBoxColumn1 = New DataGridViewTextBoxColumn() With {.Name = "DataGridViewTextBoxColumn1", .HeaderText = "DataGridViewTextBoxColumn1"}
        Me.DataGridViewTextBoxColumn2 = New DataGridViewTextBoxColumn() With {.Name = "DataGridViewTextBoxColumn2", .HeaderText = "DataGridViewTextBoxColumn2"}
        Me.Unitd = New DataGridViewTextBoxColumn() With {.Name = "Unitd", .HeaderText = "Unitd"}
        Me.DataGridViewTextBoxColumn3 = New DataGridViewTextBoxColumn() With {.Name = "DataGridViewTextBoxColumn3", .HeaderText = "DataGridViewTextBoxColumn3"}
        Me.DataGridViewTextBoxColumn4 = New DataGridViewTextBoxColumn() With {.Name = "DataGridViewTextBoxColumn4", .HeaderText = "DataGridViewTextBoxColumn4"}
        Me.DataGridViewTextBoxColumn5 = New DataGridViewTextBoxColumn() With {.Name = "DataGridViewTextBoxColumn5", .HeaderText = "DataGridViewTextBoxColumn5"}
        Me.DataGridViewTextBoxColumn6 = New DataGridViewTextBoxColumn() With {.Name = "DataGridViewTextBoxColumn6", .HeaderText = "DataGridViewTextBoxColumn6"}
        Me.DataGridViewTextBoxColumn7 = New DataGridViewTextBoxColumn() With {.Name = "DataGridViewTextBoxColumn7", .HeaderText = "DataGridViewTextBoxColumn7"}
        Me.DataGridViewTextBoxColumn8 = New DataGridViewTextBoxColumn() With {.Name = "DataGridViewTextBoxColumn8", .HeaderText = "DataGridViewTextBoxColumn8"}
        Me.DataGridViewTextBoxColumn9 = New DataGridViewTextBoxColumn() With {.Name = "DataGridViewTextBoxColumn9", .HeaderText = "DataGridViewTextBoxColumn9"}
        Me.DataGridViewTextBoxColumn10 = New DataGridViewTextBoxColumn() With {.Name = "DataGridViewTextBoxColumn10", .HeaderText = "DataGridViewTextBoxColumn10"}
        Me.DataGridViewTextBoxColumn11 = New DataGridViewTextBoxColumn() With {.Name = "DataGridViewTextBoxColumn11", .HeaderText = "DataGridViewTextBoxColumn11"}
        Me.Panel1 = New Panel() With {.Name = "Panel1", .Dock = DockStyle.Fill}
        Me.Panel2 = New Panel() With {.Name = "Panel2", .Dock = DockStyle.Right, .Width = 440}
        Me.PanelButts = New Panel() With {.Name = "PanelButts", .Dock = DockStyle.Left, .Width = 140}
        Me.CommandBar = New Panel() With {.Name = "CommandBar", .Dock = DockStyle.Top}
        Me.NewFileButt = New Button() With {.Name = "NewFileButt", .Text = "NewFile"}
        Me.OpenSectsFileButt = New Button() With {.Name = "OpenSectsFileButt", .Text = "OpenSectsFile"}
        Me.SaveSectsButt = New Button() With {.Name = "SaveSectsButt", .Text = "SaveSects"}
        Me.ParametersButt = New Button() With {.Name = "ParametersButt", .Text = "Parameters"}
        Me.SiteButt = New Button() With {.Name = "SiteButt", .Text = "Site"}
        Me.GuidaButt = New Button() With {.Name = "GuidaButt", .Text = "Guida"}
        Me.InfoButt = New Button() With {.Name = "InfoButt", .Text = "Info"}
        Me.Label7 = New Label() With {.Name = "Label7", .Text = "Label7"}
        Me.NConcio = New ComboBox() With {.Name = "NConcio"}
        Me.SelElemSplit = New Extensions.SplitControl.SplitButton() With {.Name = "SelElemSplit", .Text = "SelElemSplit"}
        Me.Label5 = New Label() With {.Name = "Label5", .Text = "Label5"}
        Me.LinkLabel1 = New LinkLabel() With {.Name = "LinkLabel1", .Text = "LinkLabel1"}
        Me.MatButt = New Button() With {.Name = "MatButt", .Text = "Mat"}
        Me.GeomButt = New Button() With {.Name = "GeomButt", .Text = "Geom"}
        Me.RebarButt = New Button() With {.Name = "RebarButt", .Text = "Rebar"}
        Me.LoadsButt = New Button() With {.Name = "LoadsButt", .Text = "Loads"}
        Me.VerificaButt = New Button() With {.Name = "VerificaButt", .Text = "Verifica"}
        Me.RelButt = New Button() With {.Name = "RelButt", .Text = "Rel"}
        Me.PImage = New TabControl() With {.Name = "PImage", .Dock = DockStyle.Fill}
        Me.Zgc = New ZedGraph.ZedGraphControl() With {.Name = "Zgc", .Dock = DockStyle.Fill}
        Me.GroupBox8 = New GroupBox() With {.Name = "GroupBox8", .Text = "GroupBox8", .Dock = DockStyle.Bottom}
        Me.CenterPlot = New Button() With {.Name = "CenterPlot", .Text = "CenterPlot"}
        Me.CopyPlot = New Button() With {.Name = "CopyPlot", .Text = "CopyPlot"}
        Me.SoloStr = New CheckBox() With {.Name = "SoloStr", .Text = "SoloStr"}
        Me.MatTab = New TabPage() With {.Name = "MatTab", .Text = "MatTab", .AutoScroll = True}
        Me.GeomTab = New TabPage() With {.Name = "GeomTab", .Text = "GeomTab", .AutoScroll = True}
        Me.ArmTab = New TabPage() With {.Name = "ArmTab", .Text = "ArmTab", .AutoScroll = True}
        Me.LoadTab = New TabPage() With {.Name = "LoadTab", .Text = "LoadTab", .AutoScroll = True}
        Me.PilTab = New TabPage() With {.Name = "PilTab", .Text = "PilTab", .AutoScroll = True}
        Me.RisTab = New TabPage() With {.Name = "RisTab", .Text = "RisTab", .AutoScroll = True}
        Me.TrTab = New TabPage() With {.Name = "TrTab", .Text = "TrTab", .AutoScroll = True}
        Me.ArmPil = New TabPage() With {.Name = "ArmPil", .Text = "ArmPil", .AutoScroll = True}
        Me.ArmTrave = New TabPage() With {.Name = "ArmTrave", .Text = "ArmTrave", .AutoScroll = True}
        Me.LoadTr = New TabPage() With {.Name = "LoadTr", .Text = "LoadTr", .AutoScroll = True}
        Me.ResSection = New TabPage() With {.Name = "ResSection", .Text = "ResSection", .AutoScroll = True}
        Me.ArmPilCirc = New TabPage() With {.Name = "ArmPilCirc", .Text = "ArmPilCirc", .AutoScroll = True}
        Me.Label4 = New Label() With {.Name = "Label4", .Text = "Label4"}
        Me.SceltaCls = New ComboBox() With {.Name = "SceltaCls"}
        Me.SceltaRinfCls = New ComboBox() With {.Name = "SceltaRinfCls"}
        Me.SceltaAccArm = New ComboBox() With {.Name = "SceltaAccArm"}
        Me.SceltaLcCls = New ComboBox() With {.Name = "SceltaLcCls"}
        Me.LecaPic = New PictureBox() With {.Name = "LecaPic"}
        Me.GroupBox1 = New GroupBox() With {.Name = "GroupBox1", .Text = "GroupBox1"}
        Me.GroupBox2 = New GroupBox() With {.Name = "GroupBox2", .Text = "GroupBox2"}
        Me.ConnPanel = New Panel() With {.Name = "ConnPanel"}
        Me.MatApplyButt = New Button() With {.Name = "MatApplyButt", .Text = "MatApply"}
        Me.ClasseCLS = New ComboBox() With {.Name = "ClasseCLS"}
        Me.ClsFC = New GroupBox() With {.Name = "ClsFC", .Text = "ClsFC"}
        Me.Label3 = New Label() With {.Name = "Label3", .Text = "Label3"}
        Me.Rcls = New Extensions.NumericUpDownText() With {.Name = "Rcls"}
        Me.Label1 = New Label() With {.Name = "Label1", .Text = "Label1"}
        Me.FCcls = New Extensions.NumericUpDownText() With {.Name = "FCcls"}
        Me.Fcls = New Label() With {.Name = "Fcls", .Text = "Fcls"}
        Me.Label2 = New Label() With {.Name = "Label2", .Text = "Label2"}
        Me.ClasseACC = New ComboBox() With {.Name = "ClasseACC"}
        Me.AccFC = New GroupBox() With {.Name = "AccFC", .Text = "AccFC"}
        Me.SceltaLCacc = New ComboBox() With {.Name = "SceltaLCacc"}
        Me.Label16 = New Label() With {.Name = "Label16", .Text = "Label16"}
        Me.Racc = New Extensions.NumericUpDownText() With {.Name = "Racc"}
        Me.Label17 = New Label() With {.Name = "Label17", .Text = "Label17"}
        Me.FCacc = New Extensions.NumericUpDownText() With {.Name = "FCacc"}
        Me.Facc = New Label() With {.Name = "Facc", .Text = "Facc"}
        Me.Label77 = New Label() With {.Name = "Label77", .Text = "Label77"}
        Me.SceltaConn = New ComboBox() With {.Name = "SceltaConn"}
        Me.LinkLabel2 = New LinkLabel() With {.Name = "LinkLabel2", .Text = "LinkLabel2"}
        Me.Label22 = New Label() With {.Name = "Label22", .Text = "Label22"}
        Me.Camp = New NumericUpDown() With {.Name = "Camp"}
        Me.Camps = New DataGridView() With {.Name = "Camps"}
        Me.Label35 = New Label() With {.Name = "Label35", .Text = "Label35"}
        Me.MiV = New NumericUpDown() With {.Name = "MiV"}
        Me.Label32 = New Label() With {.Name = "Label32", .Text = "Label32"}
        Me.MfV = New NumericUpDown() With {.Name = "MfV"}
        Me.GroupBox6 = New GroupBox() With {.Name = "GroupBox6", .Text = "GroupBox6"}
        Me.Label14 = New Label() With {.Name = "Label14", .Text = "Label14"}
        Me.GData = New DataGridView() With {.Name = "GData"}
        Me.ApplyGeomButt = New Button() With {.Name = "ApplyGeomButt", .Text = "ApplyGeom"}
        Me.Label24 = New Label() With {.Name = "Label24", .Text = "Label24"}
        Me.RigI = New ComboBox() With {.Name = "RigI"}
        Me.Label25 = New Label() With {.Name = "Label25", .Text = "Label25"}
        Me.RigJ = New ComboBox() With {.Name = "RigJ"}
        Me.Label6 = New Label() With {.Name = "Label6", .Text = "Label6"}
        Me.Label9 = New Label() With {.Name = "Label9", .Text = "Label9"}
        Me.CurrCamp = New NumericUpDown() With {.Name = "CurrCamp"}
        Me.DiffArm = New CheckBox() With {.Name = "DiffArm", .Text = "DiffArm"}
        Me.GroupBox7 = New GroupBox() With {.Name = "GroupBox7", .Text = "GroupBox7"}
        Me.EBars = New Extensions.FixedDataGridView() With {.Name = "EBars"}
        Me.AreaB = New Extensions.NumericUpDownText() With {.Name = "AreaB"}
        Me.MpWarn = New PictureBox() With {.Name = "MpWarn"}
        Me.PictureBox2 = New PictureBox() With {.Name = "PictureBox2"}
        Me.ApplicaArm = New Button() With {.Name = "ApplicaArm", .Text = "ApplicaArm"}
        Me.Label10 = New Label() With {.Name = "Label10", .Text = "Label10"}
        Me.Bar1 = New NumericUpDown() With {.Name = "Bar1"}
        Me.Label11 = New Label() With {.Name = "Label11", .Text = "Label11"}
        Me.Diam1 = New ComboBox() With {.Name = "Diam1"}
        Me.Label12 = New Label() With {.Name = "Label12", .Text = "Label12"}
        Me.Bar2 = New NumericUpDown() With {.Name = "Bar2"}
        Me.Label13 = New Label() With {.Name = "Label13", .Text = "Label13"}
        Me.Diam2 = New ComboBox() With {.Name = "Diam2"}
        Me.Label18 = New Label() With {.Name = "Label18", .Text = "Label18"}
        Me.Label21 = New Label() With {.Name = "Label21", .Text = "Label21"}
        Me.AddBars = New Button() With {.Name = "AddBars", .Text = "AddBars"}
        Me.Label50 = New Label() With {.Name = "Label50", .Text = "Label50"}
        Me.SottofondoTp = New ComboBox() With {.Name = "SottofondoTp"}
        Me.Label58 = New Label() With {.Name = "Label58", .Text = "Label58"}
        Me.SottofondoUD = New NumericUpDown() With {.Name = "SottofondoUD"}
        Me.Label60 = New Label() With {.Name = "Label60", .Text = "Label60"}
        Me.Gsott = New Label() With {.Name = "Gsott", .Text = "Gsott"}
        Me.Wsott = New Label() With {.Name = "Wsott", .Text = "Wsott"}
        Me.Label49 = New Label() With {.Name = "Label49", .Text = "Label49"}
        Me.MassettoTp = New ComboBox() With {.Name = "MassettoTp"}
        Me.Label55 = New Label() With {.Name = "Label55", .Text = "Label55"}
        Me.MassettoUD = New NumericUpDown() With {.Name = "MassettoUD"}
        Me.Label56 = New Label() With {.Name = "Label56", .Text = "Label56"}
        Me.Gmass = New Label() With {.Name = "Gmass", .Text = "Gmass"}
        Me.Wmass = New Label() With {.Name = "Wmass", .Text = "Wmass"}
        Me.Label44 = New Label() With {.Name = "Label44", .Text = "Label44"}
        Me.G1 = New Label() With {.Name = "G1", .Text = "G1"}
        Me.Label46 = New Label() With {.Name = "Label46", .Text = "Label46"}
        Me.G1n = New Label() With {.Name = "G1n", .Text = "G1n"}
        Me.Label47 = New Label() With {.Name = "Label47", .Text = "Label47"}
        Me.Label51 = New Label() With {.Name = "Label51", .Text = "Label51"}
        Me.Gother = New NumericUpDown() With {.Name = "Gother"}
        Me.Label52 = New Label() With {.Name = "Label52", .Text = "Label52"}
        Me.Label53 = New Label() With {.Name = "Label53", .Text = "Label53"}
        Me.Qvar = New NumericUpDown() With {.Name = "Qvar"}
        Me.Label54 = New Label() With {.Name = "Label54", .Text = "Label54"}
        Me.Label38 = New Label() With {.Name = "Label38", .Text = "Label38"}
        Me.Qdist = New Label() With {.Name = "Qdist", .Text = "Qdist"}
        Me.Label41 = New Label() With {.Name = "Label41", .Text = "Label41"}
        Me.VarTypes = New ComboBox() With {.Name = "VarTypes"}
        Me.Label48 = New Label() With {.Name = "Label48", .Text = "Label48"}
        Me.LoadParam = New LinkLabel() With {.Name = "LoadParam", .Text = "LoadParam"}
        Me.ApplicaCarichi = New Button() With {.Name = "ApplicaCarichi", .Text = "ApplicaCarichi"}
        Me.Label8 = New Label() With {.Name = "Label8", .Text = "Label8"}
        Me.PilShape = New ComboBox() With {.Name = "PilShape"}
        Me.PilGeom = New DataGridView() With {.Name = "PilGeom"}
        Me.PilApply = New Button() With {.Name = "PilApply", .Text = "PilApply"}
        Me.GroupBox3 = New GroupBox() With {.Name = "GroupBox3", .Text = "GroupBox3"}
        Me.Label37 = New Label() With {.Name = "Label37", .Text = "Label37"}
        Me.Vrd = New Label() With {.Name = "Vrd", .Text = "Vrd"}
        Me.Label39 = New Label() With {.Name = "Label39", .Text = "Label39"}
        Me.Label20 = New Label() With {.Name = "Label20", .Text = "Label20"}
        Me.Mrdn = New Label() With {.Name = "Mrdn", .Text = "Mrdn"}
        Me.Label36 = New Label() With {.Name = "Label36", .Text = "Label36"}
        Me.Label15 = New Label() With {.Name = "Label15", .Text = "Label15"}
        Me.Mrdp = New Label() With {.Name = "Mrdp", .Text = "Mrdp"}
        Me.Label19 = New Label() With {.Name = "Label19", .Text = "Label19"}
        Me.Label40 = New Label() With {.Name = "Label40", .Text = "Label40"}
        Me.Taurd = New Label() With {.Name = "Taurd", .Text = "Taurd"}
        Me.Label42 = New Label() With {.Name = "Label42", .Text = "Label42"}
        Me.Label43 = New Label() With {.Name = "Label43", .Text = "Label43"}
        Me.Tausd = New Label() With {.Name = "Tausd", .Text = "Tausd"}
        Me.Label45 = New Label() With {.Name = "Label45", .Text = "Label45"}
        Me.ChMp = New Label() With {.Name = "ChMp", .Text = "ChMp"}
        Me.ChMn = New Label() With {.Name = "ChMn", .Text = "ChMn"}
        Me.ChV = New Label() With {.Name = "ChV", .Text = "ChV"}
        Me.ChTau = New Label() With {.Name = "ChTau", .Text = "ChTau"}
        Me.Label67 = New Label() With {.Name = "Label67", .Text = "Label67"}
        Me.ScorrPanel = New Panel() With {.Name = "ScorrPanel"}
        Me.CalcolaButt = New Button() With {.Name = "CalcolaButt", .Text = "Calcola"}
        Me.DiagrButt = New Button() With {.Name = "DiagrButt", .Text = "Diagr"}
        Me.Label27 = New Label() With {.Name = "Label27", .Text = "Label27"}
        Me.Vsd = New Label() With {.Name = "Vsd", .Text = "Vsd"}
        Me.Label34 = New Label() With {.Name = "Label34", .Text = "Label34"}
        Me.Label31 = New Label() With {.Name = "Label31", .Text = "Label31"}
        Me.Msdn = New Label() With {.Name = "Msdn", .Text = "Msdn"}
        Me.Label33 = New Label() With {.Name = "Label33", .Text = "Label33"}
        Me.Label30 = New Label() With {.Name = "Label30", .Text = "Label30"}
        Me.Msdp = New Label() With {.Name = "Msdp", .Text = "Msdp"}
        Me.Label28 = New Label() With {.Name = "Label28", .Text = "Label28"}
        Me.Label80 = New Label() With {.Name = "Label80", .Text = "Label80"}
        Me.PictureBox1 = New PictureBox() With {.Name = "PictureBox1"}
        Me.TableConn = New Button() With {.Name = "TableConn", .Text = "TableConn"}
        Me.Label23 = New Label() With {.Name = "Label23", .Text = "Label23"}
        Me.TrShape = New ComboBox() With {.Name = "TrShape"}
        Me.TrGeom = New DataGridView() With {.Name = "TrGeom"}
        Me.TrApply = New Button() With {.Name = "TrApply", .Text = "TrApply"}
        Me.Label106 = New Label() With {.Name = "Label106", .Text = "Label106"}
        Me.PSupN = New NumericUpDown() With {.Name = "PSupN"}
        Me.Label107 = New Label() With {.Name = "Label107", .Text = "Label107"}
        Me.PSupD = New ComboBox() With {.Name = "PSupD"}
        Me.Label108 = New Label() With {.Name = "Label108", .Text = "Label108"}
        Me.PSupCop = New NumericUpDown() With {.Name = "PSupCop"}
        Me.Label109 = New Label() With {.Name = "Label109", .Text = "Label109"}
        Me.PLatN = New NumericUpDown() With {.Name = "PLatN"}
        Me.Label110 = New Label() With {.Name = "Label110", .Text = "Label110"}
        Me.Label111 = New Label() With {.Name = "Label111", .Text = "Label111"}
        Me.PNewSupN = New NumericUpDown() With {.Name = "PNewSupN"}
        Me.Label112 = New Label() With {.Name = "Label112", .Text = "Label112"}
        Me.PNewSupD = New ComboBox() With {.Name = "PNewSupD"}
        Me.Label113 = New Label() With {.Name = "Label113", .Text = "Label113"}
        Me.PNewSupCop = New NumericUpDown() With {.Name = "PNewSupCop"}
        Me.Label114 = New Label() With {.Name = "Label114", .Text = "Label114"}
        Me.PNewLatN = New NumericUpDown() With {.Name = "PNewLatN"}
        Me.Label115 = New Label() With {.Name = "Label115", .Text = "Label115"}
        Me.PNewLatCop = New NumericUpDown() With {.Name = "PNewLatCop"}
        Me.Label116 = New Label() With {.Name = "Label116", .Text = "Label116"}
        Me.PNstaffe = New NumericUpDown() With {.Name = "PNstaffe"}
        Me.Label117 = New Label() With {.Name = "Label117", .Text = "Label117"}
        Me.PDstaffe = New ComboBox() With {.Name = "PDstaffe"}
        Me.Label118 = New Label() With {.Name = "Label118", .Text = "Label118"}
        Me.PPstaffe = New Extensions.NumericUpDownText() With {.Name = "PPstaffe"}
        Me.Label130 = New Label() With {.Name = "Label130", .Text = "Label130"}
        Me.PNstaffe2 = New NumericUpDown() With {.Name = "PNstaffe2"}
        Me.Label131 = New Label() With {.Name = "Label131", .Text = "Label131"}
        Me.PilPict = New PictureBox() With {.Name = "PilPict"}
        Me.ApplyArmPil = New Button() With {.Name = "ApplyArmPil", .Text = "ApplyArmPil"}
        Me.Label57 = New Label() With {.Name = "Label57", .Text = "Label57"}
        Me.TSupN = New NumericUpDown() With {.Name = "TSupN"}
        Me.Label59 = New Label() With {.Name = "Label59", .Text = "Label59"}
        Me.TSupD = New ComboBox() With {.Name = "TSupD"}
        Me.Label61 = New Label() With {.Name = "Label61", .Text = "Label61"}
        Me.TInfN = New NumericUpDown() With {.Name = "TInfN"}
        Me.Label62 = New Label() With {.Name = "Label62", .Text = "Label62"}
        Me.TInfD = New ComboBox() With {.Name = "TInfD"}
        Me.Label63 = New Label() With {.Name = "Label63", .Text = "Label63"}
        Me.TCop = New NumericUpDown() With {.Name = "TCop"}
        Me.Label75 = New Label() With {.Name = "Label75", .Text = "Label75"}
        Me.TSupN2 = New NumericUpDown() With {.Name = "TSupN2"}
        Me.TSupD2 = New ComboBox() With {.Name = "TSupD2"}
        Me.Label78 = New Label() With {.Name = "Label78", .Text = "Label78"}
        Me.TInfN2 = New NumericUpDown() With {.Name = "TInfN2"}
        Me.TInfD2 = New ComboBox() With {.Name = "TInfD2"}
        Me.Label65 = New Label() With {.Name = "Label65", .Text = "Label65"}
        Me.TNewN = New NumericUpDown() With {.Name = "TNewN"}
        Me.Label66 = New Label() With {.Name = "Label66", .Text = "Label66"}
        Me.TNewD = New ComboBox() With {.Name = "TNewD"}
        Me.Label69 = New Label() With {.Name = "Label69", .Text = "Label69"}
        Me.TNewCop = New NumericUpDown() With {.Name = "TNewCop"}
        Me.Label70 = New Label() With {.Name = "Label70", .Text = "Label70"}
        Me.Label71 = New Label() With {.Name = "Label71", .Text = "Label71"}
        Me.Label132 = New Label() With {.Name = "Label132", .Text = "Label132"}
        Me.TSolN = New NumericUpDown() With {.Name = "TSolN"}
        Me.Label133 = New Label() With {.Name = "Label133", .Text = "Label133"}
        Me.TSolD = New ComboBox() With {.Name = "TSolD"}
        Me.Label26 = New Label() With {.Name = "Label26", .Text = "Label26"}
        Me.Label29 = New Label() With {.Name = "Label29", .Text = "Label29"}
        Me.ArmTtrv = New Panel() With {.Name = "ArmTtrv"}
        Me.TrvPict = New PictureBox() With {.Name = "TrvPict"}
        Me.ApplyArmTr = New Button() With {.Name = "ApplyArmTr", .Text = "ApplyArmTr"}
        Me.Label97 = New Label() With {.Name = "Label97", .Text = "Label97"}
        Me.TNstaffe = New NumericUpDown() With {.Name = "TNstaffe"}
        Me.Label99 = New Label() With {.Name = "Label99", .Text = "Label99"}
        Me.TDstaffe = New ComboBox() With {.Name = "TDstaffe"}
        Me.Label101 = New Label() With {.Name = "Label101", .Text = "Label101"}
        Me.TPstaffe = New Extensions.NumericUpDownText() With {.Name = "TPstaffe"}
        Me.Label64 = New Label() With {.Name = "Label64", .Text = "Label64"}
        Me.INsd = New Extensions.NumericUpDownText() With {.Name = "INsd"}
        Me.Label68 = New Label() With {.Name = "Label68", .Text = "Label68"}
        Me.IMsdyy = New Extensions.NumericUpDownText() With {.Name = "IMsdyy"}
        Me.Label72 = New Label() With {.Name = "Label72", .Text = "Label72"}
        Me.IMsdzz = New Extensions.NumericUpDownText() With {.Name = "IMsdzz"}
        Me.Label73 = New Label() With {.Name = "Label73", .Text = "Label73"}
        Me.IVsdy = New Extensions.NumericUpDownText() With {.Name = "IVsdy"}
        Me.Label74 = New Label() With {.Name = "Label74", .Text = "Label74"}
        Me.IVsdz = New Extensions.NumericUpDownText() With {.Name = "IVsdz"}
        Me.PictureBox6 = New PictureBox() With {.Name = "PictureBox6"}
        Me.ApplySectLoads = New Button() With {.Name = "ApplySectLoads", .Text = "ApplySectLoads"}
        Me.GroupBox4 = New GroupBox() With {.Name = "GroupBox4", .Text = "GroupBox4"}
        Me.CalcolaSect = New Button() With {.Name = "CalcolaSect", .Text = "CalcolaSect"}
        Me.ShowDomains = New Button() With {.Name = "ShowDomains", .Text = "ShowDomains"}
        Me.Label91 = New Label() With {.Name = "Label91", .Text = "Label91"}
        Me.SMrdy = New Label() With {.Name = "SMrdy", .Text = "SMrdy"}
        Me.Label93 = New Label() With {.Name = "Label93", .Text = "Label93"}
        Me.Label103 = New Label() With {.Name = "Label103", .Text = "Label103"}
        Me.SMsdy = New Label() With {.Name = "SMsdy", .Text = "SMsdy"}
        Me.Label105 = New Label() With {.Name = "Label105", .Text = "Label105"}
        Me.RSezMy = New Label() With {.Name = "RSezMy", .Text = "RSezMy"}
        Me.PanelMz = New Panel() With {.Name = "PanelMz"}
        Me.PanelVy = New Panel() With {.Name = "PanelVy"}
        Me.Panel3 = New Panel() With {.Name = "Panel3"}
        Me.PressDevLabel = New Label() With {.Name = "PressDevLabel", .Text = "PressDevLabel"}
        Me.RSezC = New Label() With {.Name = "RSezC", .Text = "RSezC"}
        Me.SSezC = New Label() With {.Name = "SSezC", .Text = "SSezC"}
        Me.Label88 = New Label() With {.Name = "Label88", .Text = "Label88"}
        Me.SMrdz = New Label() With {.Name = "SMrdz", .Text = "SMrdz"}
        Me.Label90 = New Label() With {.Name = "Label90", .Text = "Label90"}
        Me.Label98 = New Label() With {.Name = "Label98", .Text = "Label98"}
        Me.SMsdz = New Label() With {.Name = "SMsdz", .Text = "SMsdz"}
        Me.Label102 = New Label() With {.Name = "Label102", .Text = "Label102"}
        Me.RSezMz = New Label() With {.Name = "RSezMz", .Text = "RSezMz"}
        Me.PictureBox8 = New PictureBox() With {.Name = "PictureBox8"}
        Me.Label85 = New Label() With {.Name = "Label85", .Text = "Label85"}
        Me.SVrdy = New Label() With {.Name = "SVrdy", .Text = "SVrdy"}
        Me.Label87 = New Label() With {.Name = "Label87", .Text = "Label87"}
        Me.Label94 = New Label() With {.Name = "Label94", .Text = "Label94"}
        Me.SVsdy = New Label() With {.Name = "SVsdy", .Text = "SVsdy"}
        Me.Label96 = New Label() With {.Name = "Label96", .Text = "Label96"}
        Me.RSezVy = New Label() With {.Name = "RSezVy", .Text = "RSezVy"}
        Me.PictureBox9 = New PictureBox() With {.Name = "PictureBox9"}
        Me.Label79 = New Label() With {.Name = "Label79", .Text = "Label79"}
        Me.SVrdz = New Label() With {.Name = "SVrdz", .Text = "SVrdz"}
        Me.Label81 = New Label() With {.Name = "Label81", .Text = "Label81"}
        Me.Label82 = New Label() With {.Name = "Label82", .Text = "Label82"}
        Me.SVsdz = New Label() With {.Name = "SVsdz", .Text = "SVsdz"}
        Me.Label84 = New Label() With {.Name = "Label84", .Text = "Label84"}
        Me.RSezVz = New Label() With {.Name = "RSezVz", .Text = "RSezVz"}
        Me.PictureBox7 = New PictureBox() With {.Name = "PictureBox7"}
        Me.Label126 = New Label() With {.Name = "Label126", .Text = "Label126"}
        Me.PCircN = New NumericUpDown() With {.Name = "PCircN"}
        Me.Label127 = New Label() With {.Name = "Label127", .Text = "Label127"}
        Me.PCircD = New ComboBox() With {.Name = "PCircD"}
        Me.Label128 = New Label() With {.Name = "Label128", .Text = "Label128"}
        Me.PCircCop = New NumericUpDown() With {.Name = "PCircCop"}
        Me.Label129 = New Label() With {.Name = "Label129", .Text = "Label129"}
        Me.Label122 = New Label() With {.Name = "Label122", .Text = "Label122"}
        Me.PNewCircN = New NumericUpDown() With {.Name = "PNewCircN"}
        Me.Label123 = New Label() With {.Name = "Label123", .Text = "Label123"}
        Me.PNewCircD = New ComboBox() With {.Name = "PNewCircD"}
        Me.Label124 = New Label() With {.Name = "Label124", .Text = "Label124"}
        Me.PNewCircCop = New NumericUpDown() With {.Name = "PNewCircCop"}
        Me.Label125 = New Label() With {.Name = "Label125", .Text = "Label125"}
        Me.CircRebInt = New Panel() With {.Name = "CircRebInt"}
        Me.Label119 = New Label() With {.Name = "Label119", .Text = "Label119"}
        Me.PCircDstaffe = New ComboBox() With {.Name = "PCircDstaffe"}
        Me.Label121 = New Label() With {.Name = "Label121", .Text = "Label121"}
        Me.PCircPstaffe = New Extensions.NumericUpDownText() With {.Name = "PCircPstaffe"}
        Me.PilCirc = New PictureBox() With {.Name = "PilCirc"}
        Me.ApplyArmPilCirc = New Button() With {.Name = "ApplyArmPilCirc", .Text = "ApplyArmPilCirc"}
        Me.Label76 = New Label() With {.Name = "Label76", .Text = "Label76"}
        Me.PCircIntN = New NumericUpDown() With {.Name = "PCircIntN"}
        Me.PCircIntD = New ComboBox() With {.Name = "PCircIntD"}
        Me.PCircIntCop = New NumericUpDown() With {.Name = "PCircIntCop"}
        Me.SuspendLayout()
        Me.SelElem.Items.AddRange(New ToolStripItem() {Me.PilastroToolStripMenuItem, Me.TraveToolStripMenuItem, Me.TravettoDiSolaioToolStripMenuItem})
        Me.SelElemSplit.ContextMenuStrip = Me.SelElem
        Me.Camps.Columns.AddRange(New DataGridViewColumn() {Me.Num, Me.Luce})
        Me.GData.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Unitd})
        Me.PilGeom.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.TrGeom.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.EBars.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.CircRebInt.Controls.AddRange(New Control() {Me.Label76, Me.PCircIntN, Me.PCircIntD, Me.PCircIntCop})
        Me.ArmPilCirc.Controls.AddRange(New Control() {Me.Label126, Me.PCircN, Me.Label127, Me.PCircD, Me.Label128, Me.PCircCop, Me.Label129, Me.Label122, Me.PNewCircN, Me.Label123, Me.PNewCircD, Me.Label124, Me.PNewCircCop, Me.Label125, Me.CircRebInt, Me.Label119, Me.PCircDstaffe, Me.Label121, Me.PCircPstaffe, Me.PilCirc, Me.ApplyArmPilCirc})
        Me.Panel3.Controls.AddRange(New Control() {Me.Label79, Me.SVrdz, Me.Label81, Me.Label82, Me.SVsdz, Me.Label84, Me.RSezVz, Me.PictureBox7})
        Me.PanelVy.Controls.AddRange(New Control() {Me.Label85, Me.SVrdy, Me.Label87, Me.Label94, Me.SVsdy, Me.Label96, Me.RSezVy, Me.PictureBox9})
        Me.PanelMz.Controls.AddRange(New Control() {Me.Label88, Me.SMrdz, Me.Label90, Me.Label98, Me.SMsdz, Me.Label102, Me.RSezMz, Me.PictureBox8})
        Me.GroupBox4.Controls.AddRange(New Control() {Me.Label91, Me.SMrdy, Me.Label93, Me.Label103, Me.SMsdy, Me.Label105, Me.RSezMy, Me.PanelMz, Me.PanelVy, Me.Panel3, Me.PressDevLabel, Me.RSezC, Me.SSezC})
        Me.ResSection.Controls.AddRange(New Control() {Me.GroupBox4, Me.CalcolaSect, Me.ShowDomains})
        Me.LoadTr.Controls.AddRange(New Control() {Me.Label64, Me.INsd, Me.Label68, Me.IMsdyy, Me.Label72, Me.IMsdzz, Me.Label73, Me.IVsdy, Me.Label74, Me.IVsdz, Me.PictureBox6, Me.ApplySectLoads})
        Me.ArmTtrv.Controls.AddRange(New Control() {Me.Label97, Me.TNstaffe, Me.Label99, Me.TDstaffe, Me.Label101, Me.TPstaffe})
        Me.ArmTrave.Controls.AddRange(New Control() {Me.Label57, Me.TSupN, Me.Label59, Me.TSupD, Me.Label61, Me.TInfN, Me.Label62, Me.TInfD, Me.Label63, Me.TCop, Me.Label75, Me.TSupN2, Me.TSupD2, Me.Label78, Me.TInfN2, Me.TInfD2, Me.Label65, Me.TNewN, Me.Label66, Me.TNewD, Me.Label69, Me.TNewCop, Me.Label70, Me.Label71, Me.Label132, Me.TSolN, Me.Label133, Me.TSolD, Me.Label26, Me.Label29, Me.ArmTtrv, Me.TrvPict, Me.ApplyArmTr})
        Me.ArmPil.Controls.AddRange(New Control() {Me.Label106, Me.PSupN, Me.Label107, Me.PSupD, Me.Label108, Me.PSupCop, Me.Label109, Me.PLatN, Me.Label110, Me.Label111, Me.PNewSupN, Me.Label112, Me.PNewSupD, Me.Label113, Me.PNewSupCop, Me.Label114, Me.PNewLatN, Me.Label115, Me.PNewLatCop, Me.Label116, Me.PNstaffe, Me.Label117, Me.PDstaffe, Me.Label118, Me.PPstaffe, Me.Label130, Me.PNstaffe2, Me.Label131, Me.PilPict, Me.ApplyArmPil})
        Me.TrTab.Controls.AddRange(New Control() {Me.Label23, Me.TrShape, Me.TrGeom, Me.TrApply})
        Me.ScorrPanel.Controls.AddRange(New Control() {Me.Label80, Me.PictureBox1, Me.TableConn})
        Me.GroupBox3.Controls.AddRange(New Control() {Me.Label27, Me.Vsd, Me.Label34, Me.Label31, Me.Msdn, Me.Label33, Me.Label30, Me.Msdp, Me.Label28})
        Me.RisTab.Controls.AddRange(New Control() {Me.GroupBox3, Me.Label37, Me.Vrd, Me.Label39, Me.Label20, Me.Mrdn, Me.Label36, Me.Label15, Me.Mrdp, Me.Label19, Me.Label40, Me.Taurd, Me.Label42, Me.Label43, Me.Tausd, Me.Label45, Me.ChMp, Me.ChMn, Me.ChV, Me.ChTau, Me.Label67, Me.ScorrPanel, Me.CalcolaButt, Me.DiagrButt})
        Me.PilTab.Controls.AddRange(New Control() {Me.Label8, Me.PilShape, Me.PilGeom, Me.PilApply})
        Me.LoadTab.Controls.AddRange(New Control() {Me.Label50, Me.SottofondoTp, Me.Label58, Me.SottofondoUD, Me.Label60, Me.Gsott, Me.Wsott, Me.Label49, Me.MassettoTp, Me.Label55, Me.MassettoUD, Me.Label56, Me.Gmass, Me.Wmass, Me.Label44, Me.G1, Me.Label46, Me.G1n, Me.Label47, Me.Label51, Me.Gother, Me.Label52, Me.Label53, Me.Qvar, Me.Label54, Me.Label38, Me.Qdist, Me.Label41, Me.VarTypes, Me.Label48, Me.LoadParam, Me.ApplicaCarichi})
        Me.GroupBox7.Controls.AddRange(New Control() {Me.Label10, Me.Bar1, Me.Label11, Me.Diam1, Me.Label12, Me.Bar2, Me.Label13, Me.Diam2, Me.Label18, Me.Label21, Me.AddBars})
        Me.ArmTab.Controls.AddRange(New Control() {Me.Label9, Me.CurrCamp, Me.DiffArm, Me.GroupBox7, Me.EBars, Me.AreaB, Me.MpWarn, Me.PictureBox2, Me.ApplicaArm})
        Me.GroupBox6.Controls.AddRange(New Control() {Me.Label24, Me.RigI, Me.Label25, Me.RigJ, Me.Label6})
        Me.GeomTab.Controls.AddRange(New Control() {Me.Label22, Me.Camp, Me.Camps, Me.Label35, Me.MiV, Me.Label32, Me.MfV, Me.GroupBox6, Me.Label14, Me.GData, Me.ApplyGeomButt})
        Me.ConnPanel.Controls.AddRange(New Control() {Me.Label77, Me.SceltaConn, Me.LinkLabel2})
        Me.AccFC.Controls.AddRange(New Control() {Me.SceltaLCacc, Me.Label16, Me.Racc, Me.Label17, Me.FCacc, Me.Facc})
        Me.GroupBox2.Controls.AddRange(New Control() {Me.Label2, Me.ClasseACC, Me.AccFC})
        Me.ClsFC.Controls.AddRange(New Control() {Me.Label3, Me.Rcls, Me.Label1, Me.FCcls, Me.Fcls})
        Me.GroupBox1.Controls.AddRange(New Control() {Me.ClasseCLS, Me.ClsFC})
        Me.MatTab.Controls.AddRange(New Control() {Me.Label4, Me.SceltaCls, Me.SceltaRinfCls, Me.SceltaAccArm, Me.SceltaLcCls, Me.LecaPic, Me.GroupBox1, Me.GroupBox2, Me.ConnPanel, Me.MatApplyButt})
        Me.PImage.Controls.AddRange(New Control() {Me.MatTab, Me.GeomTab, Me.ArmTab, Me.LoadTab, Me.PilTab, Me.RisTab, Me.TrTab, Me.ArmPil, Me.ArmTrave, Me.LoadTr, Me.ResSection, Me.ArmPilCirc})
        Me.GroupBox8.Controls.AddRange(New Control() {Me.CenterPlot, Me.CopyPlot, Me.SoloStr})
        Me.Panel2.Controls.AddRange(New Control() {Me.Zgc, Me.GroupBox8})
        Me.Panel1.Controls.AddRange(New Control() {Me.PImage})
        Me.PanelButts.Controls.AddRange(New Control() {Me.MatButt, Me.GeomButt, Me.RebarButt, Me.LoadsButt, Me.VerificaButt, Me.RelButt})
        Me.CommandBar.Controls.AddRange(New Control() {Me.NewFileButt, Me.OpenSectsFileButt, Me.SaveSectsButt, Me.ParametersButt, Me.SiteButt, Me.GuidaButt, Me.InfoButt, Me.Label7, Me.NConcio, Me.SelElemSplit, Me.Label5, Me.LinkLabel1})
        Me.Controls.AddRange(New Control() {Me.Panel1, Me.Panel2, Me.PanelButts, Me.CommandBar})
        Me.ClientSize = New Size(1280, 800)
        Me.Name = "StructuralDesignForm"
        Me.Text = "StructuralDesignForm"
        Arrange(Me.CommandBar, 1280)
        Arrange(Me.PanelButts, 140)
        Arrange(Me.GroupBox8, 440)
        For Each page As TabPage In Me.PImage.TabPages
            Arrange(page, 680)
        Next
        Me.ResumeLayout(False)
    End Sub

    'Places the undocked children of parent in rows, left to right, wrapping at width; a group box
    'or panel among them is arranged first, at most 330 wide, and a group box or panel parent fits its rows.
    Private Sub Arrange(ByVal parent As Control, ByVal width As Integer)
        Dim x As Integer = 8, y As Integer = If(TypeOf parent Is GroupBox, 20, 8), rowHeight As Integer = 0
        For Each c As Control In parent.Controls
            If c.Dock <> DockStyle.None Then Continue For
            If TypeOf c Is Label OrElse TypeOf c Is ButtonBase Then c.AutoSize = True
            If TypeOf c Is GroupBox OrElse TypeOf c Is Panel Then Arrange(c, Math.Min(330, width - 16))
            If x + c.Width > width AndAlso x > 8 Then
                x = 8
                y += rowHeight + 6
                rowHeight = 0
            End If
            c.Location = New Point(x, y)
            x += c.Width + 6
            rowHeight = Math.Max(rowHeight, c.Height)
        Next
        If TypeOf parent Is GroupBox OrElse TypeOf parent Is Panel Then parent.Size = New Size(width, y + rowHeight + 8)
    End Sub
End Class
