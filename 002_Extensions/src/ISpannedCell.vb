''' <summary>
''' Lets code read the column span, row span and owning cell of any merged grid cell.
''' </summary>
Friend Interface ISpannedCell
    ReadOnly Property ColumnSpan2 As Integer
    ReadOnly Property RowSpan2 As Integer
    ReadOnly Property OwnerCell2 As DataGridViewCell
End Interface
