' Data grid used for the application's fixed tables of bars and results.
Public Class FixedDataGridView
    Inherits DataGridView
End Class
