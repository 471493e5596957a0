' Extends the standard ToolTip with fields for a bitmap and a zoom factor.
Imports System.Drawing

Public Class CustomToolTip
    Inherits ToolTip

    Private m_bmp As Bitmap
    Private m_zoom As Double
End Class
