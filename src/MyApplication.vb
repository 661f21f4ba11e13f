' Makes the default SteelSectionForm instance the window shown at startup.
Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SteelSectionForm
        End Sub
    End Class
End Namespace
