' Defines a grid column whose cell template is the spanning image cell. Image layout and the icon
' flag are read from and written to that template only. A default icon and a bitmap made from it
' are shared by all instances and created on first read, then reused.
Imports System.ComponentModel
Imports System.Drawing

Namespace SpannedDataGridView
Public NotInheritable Class DataGridViewImageColumnEx
    Inherits DataGridViewColumn

    Public Sub New()
        MyBase.New(New DataGridViewImageCellEx())
    End Sub

    ''' <summary>
    ''' Filled on first read of defaultImage and kept for the process.
    ''' </summary>
    Shared m_defaultImage As Bitmap

    ''' <summary>
    ''' The default image used for new cells.
    ''' </summary>
    Private Shared ReadOnly Property defaultImage As Bitmap
        Get
            If (m_defaultImage Is Nothing) Then
                ' Converts the shared default icon into a bitmap once. Later reads return this
                ' cached bitmap.
                m_defaultImage = Bitmap.FromHicon(defaultIcon.Handle)
            End If
            Return m_defaultImage
        End Get
    End Property

    Shared m_defaultIcon As Icon

    ''' <summary>
    ''' The default icon used for new cells.
    ''' </summary>
    Private Shared ReadOnly Property defaultIcon As Icon
        Get
            If (m_defaultIcon Is Nothing) Then
                ' Defaults to the system application icon.
                m_defaultIcon = SystemIcons.Application
            End If
            Return m_defaultIcon
        End Get
    End Property

    ''' <summary>
    ''' The source of the cells this column is consisted of.
    ''' </summary>
    Private ReadOnly Property cellEx As DataGridViewImageCellEx
        Get
            ' The template is converted to the spanning cell type, so a template of any other type
            ' throws InvalidCastException before the null check.
            Dim imageCellEx As DataGridViewImageCellEx = MyBase.CellTemplate

            ' Reports a missing template with a clear message instead of a null reference later.
            If (imageCellEx Is Nothing) Then
                Throw New InvalidOperationException("Cannot execute operation: this 'DataGridViewImageColumnEx' has no associated 'CellTemplate'.")
            End If

            Return imageCellEx
        End Get
    End Property

    ''' <inheritdoc cref="DataGridViewImageCell.ImageLayout"/>
    <DefaultValue(DataGridViewImageCellLayout.Normal)>
    Public Property ImageLayout As DataGridViewImageCellLayout
        Get
            ' Reads straight from the template, so the column's layout is whatever the template
            ' currently holds.
            Return DirectCast(MyBase.CellTemplate, DataGridViewImageCell).ImageLayout
        End Get

        Set(ByVal value As DataGridViewImageCellLayout)
            DirectCast(MyBase.CellTemplate, DataGridViewImageCell).ImageLayout = value
        End Set
    End Property

    ''' <inheritdoc cref="DataGridViewImageCell.ValuesAreIcons"/>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
    Public Property ValuesAreIcons As Boolean
        Get
            ' Maps to ValueIsIcon on the template. It is hidden from the designer and not
            ' serialized, so it must be set in code.
            Return DirectCast(MyBase.CellTemplate, DataGridViewImageCell).ValueIsIcon
        End Get

        Set(ByVal value As Boolean)
            DirectCast(MyBase.CellTemplate, DataGridViewImageCell).ValueIsIcon = value
        End Set
    End Property

End Class
End Namespace
