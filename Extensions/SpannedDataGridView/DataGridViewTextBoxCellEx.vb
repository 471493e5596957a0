' Gives the grid's text box cell a column span, a row span and an owning cell, exposed both
' publicly and through ISpannedCell from the same fields. Span setters reject negatives, and they
' reject values below 1 once the cell has a grid index; assigning the current value leaves it
' unchanged. The owning cell has a private setter, so only this class can assign it.
Namespace SpannedDataGridView
''' <summary>
''' A TextBoxCell that supports merged cells
''' </summary>
Public Class DataGridViewTextBoxCellEx
    Inherits DataGridViewTextBoxCell
    Implements ISpannedCell

    ''' <summary>
    ''' The number of columns the cell spans.
    ''' </summary>
    Private m_columnSpan As Integer

    ''' <summary>
    ''' The number of rows the cell spans.
    ''' </summary>
    Private m_rowSpan As Integer

    ''' <summary>
    ''' The cell which spans this one.
    ''' </summary>
    ''' <remarks>May be Nothing.</remarks>
    Private m_ownerCell As DataGridViewTextBoxCellEx

#Region "Extensibility"

#Region "ISpannedCell"

    ''' <summary>
    ''' Explicit implementation, so merge code can read spans without knowing the concrete cell
    ''' type.
    ''' </summary>
    Private ReadOnly Property ColumnSpanInternal As Integer Implements ISpannedCell.ColumnSpan
        Get
            Return m_columnSpan
        End Get
    End Property

    Private ReadOnly Property RowSpanInternal As Integer Implements ISpannedCell.RowSpan
        Get
            Return m_rowSpan
        End Get
    End Property

    ''' <remarks>May be Nothing.</remarks>
    Private ReadOnly Property OwnerCellInternal As DataGridViewCell Implements ISpannedCell.OwnerCell
        Get
            Return m_ownerCell
        End Get
    End Property

#End Region
#End Region

#Region "DataGridViewCell"

    ''' <remarks>May be Nothing.</remarks>
    Public Property OwnerCell As DataGridViewCell
        Get
            Return m_ownerCell
        End Get
        Private Set(ByVal value As DataGridViewCell)
            ' The narrowing conversion to DataGridViewTextBoxCellEx throws InvalidCastException
            ' for any other cell type.
            m_ownerCell = value
        End Set
    End Property

#End Region

#Region "DataGridViewTextBoxCellEx"

    ''' <summary>
    ''' Starts at 0 on a new cell, because the field has no initialiser.
    ''' </summary>
    Public Property ColumnSpan As Integer
        Get
            Return m_columnSpan
        End Get
        Set(ByVal value As Integer)
            ' A negative value fails even on a cell that is not in a grid.
            If (value < 0) Then
                Throw New ArgumentOutOfRangeException("value", "Invalid 'DataGridViewTextBoxCellEx.ColumnSpan' value.")
            End If
            ' For example, setting 0 before the cell is placed (ColumnIndex -1) succeeds, while
            ' setting 0 at ColumnIndex 3 throws.
            If ((value < 1) AndAlso (Me.ColumnIndex >= 0)) Then
                Throw New InvalidOperationException("Cannot set the 'DataGridViewTextBoxCellEx.ColumnSpan' property below 1 once the cell is added to 'DataGridViewTextBoxCellEx.DataGridView'.")
            End If
            If (value = m_columnSpan) Then
                Return
            End If
            m_columnSpan = value
        End Set
    End Property

    Public Property RowSpan As Integer
        Get
            Return m_rowSpan
        End Get
        Set(ByVal value As Integer)
            ' Mirrors ColumnSpan, with RowIndex deciding whether 0 is still allowed.
            If (value < 0) Then
                Throw New ArgumentOutOfRangeException("value", "Invalid 'DataGridViewTextBoxCellEx.RowSpan' value.")
            End If
            ' A detached cell reports RowIndex -1, which is the only state that keeps a span of 0.
            If ((value < 1) AndAlso (Me.RowIndex >= 0)) Then
                Throw New InvalidOperationException("Cannot set the 'DataGridViewTextBoxCellEx.RowSpan' property below 1 once the cell is added to 'DataGridViewTextBoxCellEx.DataGridView'.")
            End If
            If (value = m_rowSpan) Then
                Return
            End If
            m_rowSpan = value
        End Set
    End Property
#End Region

End Class
End Namespace
