' Extends the grid's image cell with a column span, a row span and an owning cell, so a grid can
' treat it as part of a merged block. The ISpannedCell members and the public properties read the
' same fields. The public setters validate before storing: a negative value always fails, and a
' value below 1 fails once the cell has a grid index. Only code inside this class can set the
' owning cell.
Imports System.Drawing

Namespace SpannedDataGridView
''' <summary>
''' An image cell that supports merged cells
''' </summary>
Public Class DataGridViewImageCellEx : Inherits DataGridViewImageCell : Implements ISpannedCell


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
    Private m_ownerCell As DataGridViewImageCellEx


#Region "Extensibility"

#Region "ISpannedCell"

    ''' <summary>
    ''' Explicit interface implementation, so code holding only an ISpannedCell reads spans from
    ''' either spanning cell type.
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
            ' The value is converted to DataGridViewImageCellEx on assignment, so any other cell
            ' type raises an InvalidCastException.
            m_ownerCell = value
        End Set
    End Property

#End Region

#Region "DataGridViewImageCellEx"

    ''' <summary>
    ''' A new cell starts with a span of 0, because nothing here initialises the field.
    ''' </summary>
    Public Property ColumnSpan As Integer
        Get
            Return m_columnSpan
        End Get
        Set(ByVal value As Integer)
            ' Negative values are rejected whether or not the cell is in a grid.
            If (value < 0) Then
                Throw New ArgumentOutOfRangeException("value", "Invalid 'DataGridViewImageCellEx.ColumnSpan' value.")
            End If
            ' A detached cell has ColumnIndex -1, so it may hold 0. For example, 0 is stored on a
            ' new cell, but 0 at ColumnIndex 2 throws.
            If ((value < 1) AndAlso (Me.ColumnIndex >= 0)) Then
                Throw New InvalidOperationException("Cannot set the 'DataGridViewImageCellEx.ColumnSpan' property below 1 once the cell is added to 'DataGridViewImageCellEx.DataGridView'.")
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
            ' Same rules as ColumnSpan, keyed on RowIndex instead of ColumnIndex.
            If (value < 0) Then
                Throw New ArgumentOutOfRangeException("value", "Invalid 'DataGridViewImageCellEx.RowSpan' value.")
            End If
            ' A value of 0 is accepted only while RowIndex is -1, that is, before the cell belongs
            ' to a row of a grid.
            If ((value < 1) AndAlso (Me.RowIndex >= 0)) Then
                Throw New InvalidOperationException("Cannot set the 'DataGridViewImageCellEx.RowSpan' property below 1 once the cell is added to 'DataGridViewImageCellEx.DataGridView'.")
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
