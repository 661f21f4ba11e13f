' Declares the form's state fields, which every partial part of the class can use; this part holds
' no logic.
Imports ZedGraph
Imports OoModel

Partial Public Class SteelSectionForm
    'generali variabili
    Dim _modelOut As modelOut
    Dim _loaded As Boolean
    Dim _tables As Dictionary(Of String, DataTable)
    Public _hasChanges As Boolean
    Dim _plotMaxX As Double
    Dim _plotMaxY As Double
    Private _calcValue1 As Double
    Private _calcValue2 As Double
    Private _calcValue3 As Double
    Private _calcValue4 As Double
    Private _designInput As DesignData.DesignInput
    Private _calculated As Boolean
    Private _calcValue5 As Double
    Private _calcValue6 As Double
    Private _calcValue7 As Double
    Private _currentFile As String
    Private _currentName As String
    Private _selectedIndex As Integer
    Private _tabPages As Dictionary(Of String, TabPage)
    Dim _calcValue8 As Double
    Private _calcValue9 As Double
    Private _calcValue10 As Double
    Dim _calcValue11 As Double
    Private _count As Integer
    Private _calcValue12 As Double
    Private _graphCopy As ZedGraph.ZedGraphControl
    Dim _suspendEvents As Boolean
End Class
