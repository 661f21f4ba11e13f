<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SteelSectionForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SaveSect = New SaveFileDialog()
        Me.OpenSect = New OpenFileDialog()
        Me.SaveReport = New SaveFileDialog()
        Me.SceltaRinfCls = New ComboBox With {.Name = "SceltaRinfCls", .Left = 125, .Top = 226}
        Me.Label4 = New Label With {.Name = "Label4", .Top = 226}
        Me.Zgc = New ZedGraph.ZedGraphControl With {.Name = "Zgc", .Dock = DockStyle.Fill}
        Me.LinkLabel1 = New LinkLabel With {.Name = "LinkLabel1", .Dock = DockStyle.Right}
        Me.VerificaButt = New Button With {.Name = "VerificaButt", .Text = "Verifica", .Dock = DockStyle.Top}
        Me.Panel1 = New Panel With {.Name = "Panel1", .Dock = DockStyle.Fill}
        Me.Panel2 = New Panel With {.Name = "Panel2", .Dock = DockStyle.Right, .Width = 300}
        Me.RelButt = New Button With {.Name = "RelButt", .Text = "Rel", .Dock = DockStyle.Top}
        Me.LoadsButt = New Button With {.Name = "LoadsButt", .Text = "Loads", .Dock = DockStyle.Top}
        Me.GeomButt = New Button With {.Name = "GeomButt", .Text = "Geom", .Dock = DockStyle.Top}
        Me.MatButt = New Button With {.Name = "MatButt", .Text = "Mat", .Dock = DockStyle.Top}
        Me.CommandBar = New Panel With {.Name = "CommandBar", .Dock = DockStyle.Top, .Height = 30}
        Me.SiteButt = New Button With {.Name = "SiteButt", .Text = "Site", .Dock = DockStyle.Left}
        Me.OpenSectsFile = New Button With {.Name = "OpenSectsFile", .Text = "Open", .Dock = DockStyle.Left}
        Me.Parameters = New Button With {.Name = "Parameters", .Text = "Parameters", .Dock = DockStyle.Left}
        Me.GuidaButt = New Button With {.Name = "GuidaButt", .Text = "Guida", .Dock = DockStyle.Left}
        Me.SaveSects = New Button With {.Name = "SaveSects", .Text = "Save", .Dock = DockStyle.Left}
        Me.NewFile = New Button With {.Name = "NewFile", .Text = "New", .Dock = DockStyle.Left}
        Me.LatTabs = New TabControl With {.Name = "LatTabs", .Dock = DockStyle.Left, .Width = 400}
        Me.MatTab = New TabPage With {.Name = "MatTab", .Text = "Mat", .AutoScroll = True}
        Me.GeomTab = New TabPage With {.Name = "GeomTab", .Text = "Geom", .AutoScroll = True}
        Me.LoadTab = New TabPage With {.Name = "LoadTab", .Text = "Load", .AutoScroll = True}
        Me.ApplyGeom = New Button With {.Name = "ApplyGeom", .Text = "Apply", .Left = 250, .Top = 116}
        Me.Label14 = New Label With {.Name = "Label14", .Left = 250, .Top = 90}
        Me.RisTab = New TabPage With {.Name = "RisTab", .Text = "Ris", .AutoScroll = True}
        Me.GroupBox3 = New GroupBox With {.Name = "GroupBox3", .Top = 6, .Size = New Size(385, 234)}
        Me.Label27 = New Label With {.Name = "Label27", .Top = 20}
        Me.Vsd = New Label With {.Name = "Vsd", .Left = 125, .Top = 20}
        Me.Label34 = New Label With {.Name = "Label34", .Left = 250, .Top = 20}
        Me.Label30 = New Label With {.Name = "Label30", .Top = 46}
        Me.Msdp = New Label With {.Name = "Msdp", .Left = 125, .Top = 46}
        Me.Label28 = New Label With {.Name = "Label28", .Left = 250, .Top = 46}
        Me.PanelButts = New Panel With {.Name = "PanelButts", .Dock = DockStyle.Left, .Width = 90}
        Me.GroupBox1 = New GroupBox With {.Name = "GroupBox1", .Top = 6, .Size = New Size(385, 104)}
        Me.ClasseSTEEL = New ComboBox With {.Name = "ClasseSTEEL", .Left = 125, .Top = 20}
        Me.Label3 = New Label With {.Name = "Label3", .Top = 20}
        Me.Fcls = New Label With {.Name = "Fcls", .Left = 250, .Top = 20}
        Me.GroupBox2 = New GroupBox With {.Name = "GroupBox2", .Top = 116, .Size = New Size(385, 104)}
        Me.ClasseCONN = New ComboBox With {.Name = "ClasseCONN", .Left = 125, .Top = 20}
        Me.Label17 = New Label With {.Name = "Label17", .Top = 20}
        Me.Label37 = New Label With {.Name = "Label37", .Top = 72}
        Me.Vrd = New Label With {.Name = "Vrd", .Left = 125, .Top = 72}
        Me.Label39 = New Label With {.Name = "Label39", .Left = 250, .Top = 72}
        Me.Label15 = New Label With {.Name = "Label15", .Top = 98}
        Me.Mrdp = New Label With {.Name = "Mrdp", .Left = 125, .Top = 98}
        Me.Label19 = New Label With {.Name = "Label19", .Left = 250, .Top = 98}
        Me.Label40 = New Label With {.Name = "Label40", .Top = 124}
        Me.Taurd = New Label With {.Name = "Taurd", .Left = 125, .Top = 124}
        Me.Label42 = New Label With {.Name = "Label42", .Left = 250, .Top = 124}
        Me.Label43 = New Label With {.Name = "Label43", .Top = 150}
        Me.Tausd = New Label With {.Name = "Tausd", .Left = 125, .Top = 150}
        Me.Label45 = New Label With {.Name = "Label45", .Left = 250, .Top = 150}
        Me.GData = New DataGridView With {.Name = "GData", .Dock = DockStyle.Fill}
        Me.DataGridViewTextBoxColumn1 = New DataGridViewTextBoxColumn With {.Name = "DataGridViewTextBoxColumn1"}
        Me.DataGridViewTextBoxColumn2 = New DataGridViewTextBoxColumn With {.Name = "DataGridViewTextBoxColumn2"}
        Me.Unitd = New DataGridViewTextBoxColumn With {.Name = "Unitd"}
        Me.Label25 = New Label With {.Name = "Label25", .Top = 6}
        Me.Label24 = New Label With {.Name = "Label24", .Left = 125, .Top = 6}
        Me.SottofondoTp = New ComboBox With {.Name = "SottofondoTp", .Top = 32}
        Me.Label50 = New Label With {.Name = "Label50", .Left = 250, .Top = 6}
        Me.MassettoTp = New ComboBox With {.Name = "MassettoTp", .Left = 250, .Top = 32}
        Me.Label49 = New Label With {.Name = "Label49", .Left = 125, .Top = 32}
        Me.Label47 = New Label With {.Name = "Label47", .Top = 58}
        Me.G1n = New Label With {.Name = "G1n", .Left = 125, .Top = 58}
        Me.Label46 = New Label With {.Name = "Label46", .Left = 250, .Top = 58}
        Me.Label44 = New Label With {.Name = "Label44", .Top = 84}
        Me.G1 = New Label With {.Name = "G1", .Left = 125, .Top = 84}
        Me.Label38 = New Label With {.Name = "Label38", .Left = 250, .Top = 84}
        Me.Qdist = New Label With {.Name = "Qdist", .Left = 125, .Top = 110}
        Me.Qvar = New NumericUpDown With {.Name = "Qvar", .Left = 125, .Top = 136}
        Me.Label54 = New Label With {.Name = "Label54", .Top = 136}
        Me.Label53 = New Label With {.Name = "Label53", .Left = 250, .Top = 136}
        Me.Gother = New NumericUpDown With {.Name = "Gother", .Left = 125, .Top = 162}
        Me.Label52 = New Label With {.Name = "Label52", .Top = 162}
        Me.Label51 = New Label With {.Name = "Label51", .Left = 250, .Top = 162}
        Me.ApplicaCarichi = New Button With {.Name = "ApplicaCarichi", .Text = "Applica carichi", .Top = 292}
        Me.Label58 = New Label With {.Name = "Label58", .Top = 188}
        Me.Gsott = New Label With {.Name = "Gsott", .Left = 125, .Top = 188}
        Me.SottofondoUD = New NumericUpDown With {.Name = "SottofondoUD", .Left = 125, .Top = 214}
        Me.Label60 = New Label With {.Name = "Label60", .Top = 214}
        Me.Label56 = New Label With {.Name = "Label56", .Left = 250, .Top = 214}
        Me.Gmass = New Label With {.Name = "Gmass", .Top = 240}
        Me.MassettoUD = New NumericUpDown With {.Name = "MassettoUD", .Top = 266}
        Me.Label55 = New Label With {.Name = "Label55", .Left = 250, .Top = 240}
        Me.LoadParam = New LinkLabel With {.Name = "LoadParam", .Text = "Load param", .Left = 250, .Top = 266}
        Me.Label48 = New Label With {.Name = "Label48", .Left = 250, .Top = 110}
        Me.Label41 = New Label With {.Name = "Label41", .Top = 110}
        Me.CalcolaButt = New Button With {.Name = "CalcolaButt", .Text = "Calcola", .Dock = DockStyle.Top}
        Me.VarTypes = New ComboBox With {.Name = "VarTypes", .Left = 125, .Top = 266}
        Me.ChTau = New Label With {.Name = "ChTau", .Top = 176}
        Me.ChV = New Label With {.Name = "ChV", .Left = 125, .Top = 176}
        Me.ChMp = New Label With {.Name = "ChMp", .Left = 250, .Top = 176}
        Me.InfoButt = New Button With {.Name = "InfoButt", .Text = "Info", .Dock = DockStyle.Left}
        Me.GroupBox8 = New GroupBox With {.Name = "GroupBox8", .Dock = DockStyle.Bottom, .Height = 50}
        Me.CenterPlot = New Button With {.Name = "CenterPlot", .Text = "Center", .Dock = DockStyle.Left}
        Me.CopyPlot = New Button With {.Name = "CopyPlot", .Text = "Copy", .Dock = DockStyle.Left}
        Me.SoloStr = New CheckBox With {.Name = "SoloStr", .Text = "Solo str", .Dock = DockStyle.Left}
        Me.Vwarn = New PictureBox With {.Name = "Vwarn", .Top = 202, .Size = New Size(23, 23)}
        Me.MpWarn = New PictureBox With {.Name = "MpWarn", .Left = 125, .Top = 202, .Size = New Size(23, 23)}
        Me.ToolTipMp = New ToolTip(Me.components)
        Me.Rsteel = New Extensions.NumericUpDownText With {.Name = "Rsteel", .Left = 125, .Top = 46}
        Me.Wsott = New Label With {.Name = "Wsott", .Left = 250, .Top = 188}
        Me.Wmass = New Label With {.Name = "Wmass", .Left = 125, .Top = 240}
        Me.ApplyAlleg = New CheckBox With {.Name = "ApplyAlleg", .Text = "Alleg", .Top = 116}
        Me.MatApplyButt = New Button With {.Name = "MatApplyButt", .Text = "Apply", .Top = 252}
        Me.Profilo = New ComboBox With {.Name = "Profilo", .Left = 125, .Top = 90}
        Me.Label8 = New Label With {.Name = "Label8", .Top = 90}
        Me.DataGridViewTextBoxColumn3 = New DataGridViewTextBoxColumn With {.Name = "DataGridViewTextBoxColumn3"}
        Me.DataGridViewTextBoxColumn4 = New DataGridViewTextBoxColumn With {.Name = "DataGridViewTextBoxColumn4"}
        Me.DataGridViewTextBoxColumn5 = New DataGridViewTextBoxColumn With {.Name = "DataGridViewTextBoxColumn5"}
        Me.Priemp = New NumericUpDown With {.Name = "Priemp", .Top = 72}
        Me.Label2 = New Label With {.Name = "Label2", .Left = 250, .Top = 46}
        Me.Label5 = New Label With {.Name = "Label5", .Left = 250, .Top = 20}
        Me.ConnSpac = New ComboBox With {.Name = "ConnSpac", .Left = 125, .Top = 46}
        Me.Label6 = New Label With {.Name = "Label6", .Top = 46}
        Me.GroupBox4 = New GroupBox With {.Name = "GroupBox4", .Top = 6, .Size = New Size(385, 78)}
        Me.D2 = New Extensions.NumericUpDownText With {.Name = "D2", .Left = 125, .Top = 20}
        Me.Dmax = New Extensions.NumericUpDownText With {.Name = "Dmax", .Top = 46}
        Me.Label9 = New Label With {.Name = "Label9", .Top = 20}
        Me.Label7 = New Label With {.Name = "Label7", .Left = 250, .Top = 20}
        Me.DefLimit = New ComboBox With {.Name = "DefLimit", .Left = 125, .Top = 46}
        Me.Punt = New CheckBox With {.Name = "Punt", .Text = "Puntellato", .Left = 125, .Top = 116}
        Me.Label16 = New Label With {.Name = "Label16", .Top = 408}
        Me.FmaxL = New Label With {.Name = "FmaxL", .Left = 125, .Top = 408}
        Me.Label20 = New Label With {.Name = "Label20", .Left = 250, .Top = 408}
        Me.Esteel = New Extensions.NumericUpDownText With {.Name = "Esteel", .Left = 125, .Top = 72}
        Me.Label1 = New Label With {.Name = "Label1", .Top = 46}
        Me.Label11 = New Label With {.Name = "Label11", .Left = 250, .Top = 46}
        Me.Label10 = New Label With {.Name = "Label10", .Top = 72}
        Me.ChFreccia = New Label With {.Name = "ChFreccia", .Left = 250, .Top = 434}
        Me.Label21 = New Label With {.Name = "Label21", .Top = 434}
        Me.FlimL = New Label With {.Name = "FlimL", .Left = 125, .Top = 434}
        Me.Label13 = New Label With {.Name = "Label13", .Top = 460}
        Me.Ch2Freccia = New Label With {.Name = "Ch2Freccia", .Left = 250, .Top = 460}
        Me.Label18 = New Label With {.Name = "Label18", .Top = 486}
        Me.F2limL = New Label With {.Name = "F2limL", .Left = 125, .Top = 460}
        Me.Label23 = New Label With {.Name = "Label23", .Left = 250, .Top = 486}
        Me.Label26 = New Label With {.Name = "Label26", .Top = 512}
        Me.F2L = New Label With {.Name = "F2L", .Left = 125, .Top = 486}
        Me.Label31 = New Label With {.Name = "Label31", .Left = 125, .Top = 512}
        Me.OpenTabConn = New Button With {.Name = "OpenTabConn", .Text = "Conn", .Left = 250, .Top = 512}
        Me.Fase1 = New GroupBox With {.Name = "Fase1", .Text = "Fase 1", .Top = 246, .Size = New Size(385, 156)}
        Me.ChV1 = New Label With {.Name = "ChV1", .Top = 20}
        Me.ChM1 = New Label With {.Name = "ChM1", .Left = 125, .Top = 20}
        Me.Label29 = New Label With {.Name = "Label29", .Left = 250, .Top = 20}
        Me.Vrd1 = New Label With {.Name = "Vrd1", .Top = 46}
        Me.Label33 = New Label With {.Name = "Label33", .Left = 125, .Top = 46}
        Me.Label35 = New Label With {.Name = "Label35", .Left = 250, .Top = 46}
        Me.Mrd1 = New Label With {.Name = "Mrd1", .Top = 72}
        Me.Label57 = New Label With {.Name = "Label57", .Left = 125, .Top = 72}
        Me.Label59 = New Label With {.Name = "Label59", .Left = 250, .Top = 72}
        Me.Vsd1 = New Label With {.Name = "Vsd1", .Top = 98}
        Me.Label62 = New Label With {.Name = "Label62", .Left = 125, .Top = 98}
        Me.Label63 = New Label With {.Name = "Label63", .Left = 250, .Top = 98}
        Me.Msd1 = New Label With {.Name = "Msd1", .Top = 124}
        Me.Label65 = New Label With {.Name = "Label65", .Left = 125, .Top = 124}
        Me.LecaPic = New PictureBox With {.Name = "LecaPic", .Left = 250, .Top = 226, .Size = New Size(23, 23)}
        Me.SuspendLayout()
        Me.GData.Columns.AddRange(Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Unitd, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5)
        Me.Panel1.Controls.AddRange({Me.Zgc, Me.GroupBox8})
        Me.Panel2.Controls.AddRange({Me.GData})
        Me.GroupBox8.Controls.AddRange({Me.CenterPlot, Me.CopyPlot, Me.SoloStr})
        Me.CommandBar.Controls.AddRange({Me.LinkLabel1, Me.InfoButt, Me.GuidaButt, Me.SiteButt, Me.Parameters,
            Me.SaveSects, Me.OpenSectsFile, Me.NewFile})
        Me.PanelButts.Controls.AddRange({Me.CalcolaButt, Me.VerificaButt, Me.RelButt, Me.LoadsButt, Me.GeomButt,
            Me.MatButt})
        Me.LatTabs.Controls.AddRange({Me.MatTab, Me.GeomTab, Me.LoadTab, Me.RisTab})
        Me.MatTab.Controls.AddRange({Me.GroupBox1, Me.GroupBox2, Me.Label4, Me.SceltaRinfCls, Me.LecaPic,
            Me.MatApplyButt})
        Me.GroupBox1.Controls.AddRange({Me.Label3, Me.ClasseSTEEL, Me.Fcls, Me.Label1, Me.Rsteel, Me.Label11,
            Me.Label10, Me.Esteel})
        Me.GroupBox2.Controls.AddRange({Me.Label17, Me.ClasseCONN, Me.Label5, Me.Label6, Me.ConnSpac, Me.Label2,
            Me.Priemp})
        Me.GeomTab.Controls.AddRange({Me.GroupBox4, Me.Label8, Me.Profilo, Me.Label14, Me.ApplyAlleg, Me.Punt,
            Me.ApplyGeom})
        Me.GroupBox4.Controls.AddRange({Me.Label9, Me.D2, Me.Label7, Me.Dmax, Me.DefLimit})
        Me.LoadTab.Controls.AddRange({Me.Label25, Me.Label24, Me.Label50, Me.SottofondoTp, Me.Label49, Me.MassettoTp,
            Me.Label47, Me.G1n, Me.Label46, Me.Label44, Me.G1, Me.Label38, Me.Label41, Me.Qdist, Me.Label48,
            Me.Label54, Me.Qvar, Me.Label53, Me.Label52, Me.Gother, Me.Label51, Me.Label58, Me.Gsott, Me.Wsott,
            Me.Label60, Me.SottofondoUD, Me.Label56, Me.Gmass, Me.Wmass, Me.Label55, Me.MassettoUD, Me.VarTypes,
            Me.LoadParam, Me.ApplicaCarichi})
        Me.RisTab.Controls.AddRange({Me.GroupBox3, Me.Fase1, Me.Label16, Me.FmaxL, Me.Label20, Me.Label21, Me.FlimL,
            Me.ChFreccia, Me.Label13, Me.F2limL, Me.Ch2Freccia, Me.Label18, Me.F2L, Me.Label23, Me.Label26,
            Me.Label31, Me.OpenTabConn})
        Me.GroupBox3.Controls.AddRange({Me.Label27, Me.Vsd, Me.Label34, Me.Label30, Me.Msdp, Me.Label28, Me.Label37,
            Me.Vrd, Me.Label39, Me.Label15, Me.Mrdp, Me.Label19, Me.Label40, Me.Taurd, Me.Label42, Me.Label43,
            Me.Tausd, Me.Label45, Me.ChTau, Me.ChV, Me.ChMp, Me.Vwarn, Me.MpWarn})
        Me.Fase1.Controls.AddRange({Me.ChV1, Me.ChM1, Me.Label29, Me.Vrd1, Me.Label33, Me.Label35, Me.Mrd1,
            Me.Label57, Me.Label59, Me.Vsd1, Me.Label62, Me.Label63, Me.Msd1, Me.Label65})
        Me.ClientSize = New Size(1200, 700)
        Me.Controls.AddRange({Me.Panel1, Me.Panel2, Me.LatTabs, Me.PanelButts, Me.CommandBar})
        Me.Name = "SteelSectionForm"
        Me.Text = "Steel section"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents SaveSect As SaveFileDialog
    Friend WithEvents OpenSect As OpenFileDialog
    Friend WithEvents SaveReport As SaveFileDialog
    Friend WithEvents SceltaRinfCls As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Zgc As ZedGraph.ZedGraphControl
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents VerificaButt As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents RelButt As Button
    Friend WithEvents LoadsButt As Button
    Friend WithEvents GeomButt As Button
    Friend WithEvents MatButt As Button
    Friend WithEvents CommandBar As Panel
    Friend WithEvents SiteButt As Button
    Friend WithEvents OpenSectsFile As Button
    Friend WithEvents Parameters As Button
    Friend WithEvents GuidaButt As Button
    Friend WithEvents SaveSects As Button
    Friend WithEvents NewFile As Button
    Friend WithEvents LatTabs As TabControl
    Friend WithEvents MatTab As TabPage
    Friend WithEvents GeomTab As TabPage
    Friend WithEvents LoadTab As TabPage
    Friend WithEvents ApplyGeom As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents RisTab As TabPage
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label27 As Label
    Friend WithEvents Vsd As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Msdp As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents PanelButts As Panel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ClasseSTEEL As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Fcls As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ClasseCONN As ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Vrd As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Mrdp As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Taurd As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Tausd As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents GData As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents Unitd As DataGridViewTextBoxColumn
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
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
    Friend WithEvents ChMp As Label
    Friend WithEvents InfoButt As Button
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents CenterPlot As Button
    Friend WithEvents CopyPlot As Button
    Friend WithEvents SoloStr As CheckBox
    Friend WithEvents Vwarn As PictureBox
    Friend WithEvents MpWarn As PictureBox
    Friend WithEvents ToolTipMp As ToolTip
    Friend WithEvents Rsteel As Extensions.NumericUpDownText
    Friend WithEvents Wsott As Label
    Friend WithEvents Wmass As Label
    Friend WithEvents ApplyAlleg As CheckBox
    Friend WithEvents MatApplyButt As Button
    Friend WithEvents Profilo As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents Priemp As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents ConnSpac As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents D2 As Extensions.NumericUpDownText
    Friend WithEvents Dmax As Extensions.NumericUpDownText
    Friend WithEvents Label9 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents DefLimit As ComboBox
    Friend WithEvents Punt As CheckBox
    Friend WithEvents Label16 As Label
    Friend WithEvents FmaxL As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Esteel As Extensions.NumericUpDownText
    Friend WithEvents Label1 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents ChFreccia As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents FlimL As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Ch2Freccia As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents F2limL As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents F2L As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents OpenTabConn As Button
    Friend WithEvents Fase1 As GroupBox
    Friend WithEvents ChV1 As Label
    Friend WithEvents ChM1 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Vrd1 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Mrd1 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Vsd1 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Msd1 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents LecaPic As PictureBox
End Class
