<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PlotForm
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Plots = New TabControl With {.Name = "Plots", .Dock = DockStyle.Fill}
        Me.TabPage1Page = New TabPage With {.Name = "TabPage1Page", .Text = "M"}
        Me.PlotM = New ZedGraph.ZedGraphControl With {.Name = "PlotM", .Dock = DockStyle.Fill}
        Me.TabPage2Page = New TabPage With {.Name = "TabPage2Page", .Text = "V"}
        Me.PlotV = New ZedGraph.ZedGraphControl With {.Name = "PlotV", .Dock = DockStyle.Fill}
        Me.SuspendLayout()
        Me.TabPage1Page.Controls.Add(Me.PlotM)
        Me.TabPage2Page.Controls.Add(Me.PlotV)
        Me.Plots.Controls.AddRange({Me.TabPage1Page, Me.TabPage2Page})
        Me.Controls.Add(Me.Plots)
        Me.Name = "PlotForm"
        Me.Text = "Plot"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents Plots As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1Page As System.Windows.Forms.TabPage
    Friend WithEvents PlotM As ZedGraph.ZedGraphControl
    Friend WithEvents TabPage2Page As System.Windows.Forms.TabPage
    Friend WithEvents PlotV As ZedGraph.ZedGraphControl
End Class
