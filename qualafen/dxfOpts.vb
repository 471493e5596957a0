' Serializable drawing-export settings for units, text sizes, dimension decimals, and
' reinforcement anchor and lap lengths.
<Serializable()> _
Public Class dxfOpts
    Public globalUnits As String
    Public barUnits As String
    Public barTextSize As Decimal
    Public dimUnits As String
    Public dimDecimals As UInteger
    Public dimTextSize As Decimal
    Public bendAnchorLength As Decimal
    Public hoopAnchorLength As Decimal
    Public lapSpliceLength As Decimal
End Class
