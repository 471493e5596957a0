''' <summary>
''' Sealed, empty code half of a form that declares only a components container.
''' </summary>
Public NotInheritable Class EmptyDesignerForm

End Class
