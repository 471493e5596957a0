Namespace My
    ' Starts the application on the main window.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.StructuralDesignForm
        End Sub
    End Class
End Namespace
