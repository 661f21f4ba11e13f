''' <summary>
''' The model's output, held by SteelSectionForm in _modelOut; no line reads a member yet.
''' </summary>
Namespace OoModel
    Public Class modelOut
    End Class
End Namespace
