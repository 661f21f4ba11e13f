''' <summary>
''' Code half of the form holding the PlotM and PlotV graph tabs.
''' </summary>
Public Class PlotForm

End Class
