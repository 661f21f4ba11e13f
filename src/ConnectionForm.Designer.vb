<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ConnectionForm
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ResConn = New Extensions.FixedDataGridView With {.Name = "ResConn", .Dock = DockStyle.Fill}
        Me.SuspendLayout()
        Me.Controls.Add(Me.ResConn)
        Me.Name = "ConnectionForm"
        Me.Text = "Connection"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents ResConn As Extensions.FixedDataGridView

End Class
