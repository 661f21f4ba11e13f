''' <summary>
''' Sealed form whose designer half declares only its components container.
''' </summary>
Public NotInheritable Class DetailForm

End Class
