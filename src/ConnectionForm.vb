''' <summary>
''' Code half of the form whose designer half declares the ResConn grid.
''' </summary>
Public Class ConnectionForm

End Class
