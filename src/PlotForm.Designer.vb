<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PlotForm
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Plots As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1Page As System.Windows.Forms.TabPage
    Friend WithEvents PlotM As ZedGraph.ZedGraphControl
    Friend WithEvents TabPage2Page As System.Windows.Forms.TabPage
    Friend WithEvents PlotV As ZedGraph.ZedGraphControl
End Class
