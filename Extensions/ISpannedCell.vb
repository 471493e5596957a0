''' <summary>
''' Lets code read the column span, row span and owning cell of any merged grid cell.
''' </summary>
Friend Interface ISpannedCell
    ReadOnly Property ColumnSpan As Integer
    ReadOnly Property RowSpan As Integer
    ReadOnly Property OwnerCell As DataGridViewCell
End Interface
