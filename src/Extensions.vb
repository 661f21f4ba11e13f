''' <summary>
''' The project's own controls that the designer files use; each adds nothing yet to its base.
''' </summary>
Namespace Extensions
    Public Class FixedDataGridView
        Inherits DataGridView
    End Class

    Public Class NumericUpDownText
        Inherits NumericUpDown
    End Class
End Namespace
