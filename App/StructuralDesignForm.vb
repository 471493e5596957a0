' Holds the code half of the form class: four enumerations that name reinforcement modes and
' section, geometry and column dimensions, plus the fields that keep model, table, plot and file
' state. The designer half declares the controls. Both halves compile into one
' StructuralDesignForm type, so its event handlers can share these fields.
Imports BriefFiniteElementNet
Imports OoModel
Imports BriefFiniteElementNet.Common
Imports ZedGraph
Imports Verification.Concrete
Imports BriefFiniteElementNet.Sections.SectionTools
Imports Verification


''' <summary>
''' This declaration has no Partial keyword, but Visual Basic merges it with the Partial declaration
''' in the designer file, so the Inherits Form declared there applies here too.
''' </summary>
Public Class StructuralDesignForm
    ''' <summary>
    ''' Members take implicit values starting at 0, so Diameter is 0 and Spacing is 2. Any stored or
    ''' cast integer depends on this order.
    ''' </summary>
    Enum ReinforcementMode
        Diameter
        Distance
        Spacing
    End Enum

    Enum SectionDimension
        Width
        Height
        TransverseSpacing
        LongitudinalSpacing
    End Enum

    Enum GeometryKind
        Slab
        BeamWidth
        BeamHeight
        BeamSpan
        InnerSpacing
        LongitudinalSpacing
    End Enum

    Enum ColumnDimension
        Width
        Height
        TransverseSpacing
        LongitudinalSpacing
        LongitudinalDiameter
    End Enum

#Region "Proprieta"
    Dim _model As OoModel.modelOut
    Dim _userFlag As Boolean
    Dim _tables As Dictionary(Of String, DataTable)
    ''' <summary>
    ''' This field is Public, unlike most state here, so code outside the form can read or set it.
    ''' </summary>
    Public _isDirty As Boolean
    Dim _openedFromLoad As Boolean
    Dim _neutralAxisStep As Double
    Dim _momentStep As Double
    Dim _isCircular As Boolean

    Dim _figure As Extensions.wGraph

#End Region
#Region "Variabili Globali"
    Dim _value1 As Double
    Dim _value2 As Double
    Dim _value3 As Double
    Dim _value4 As Double
    Dim _frameElement As ElementData.FrameElementData
    Dim _stateFlag As Boolean
    Dim _value5 As Double
    Dim _value6 As Double
    Dim _value7 As Double
    Dim _value8 As Double
    Dim _value9 As Double
    Dim _textValue As String
    Dim _index As Integer
    Dim _tabPagesA As Dictionary(Of String, TabPage)
    Dim _tabPagesB As Dictionary(Of String, TabPage)
    ''' <summary>
    ''' ZedGraph point lists. Each holds x/y pairs that can be attached to curves on a graph pane.
    ''' </summary>
    Dim _points1 As PointPairList
    Dim _points2 As PointPairList
    Dim _points3 As PointPairList
    Dim _points4 As PointPairList
    Dim _points5 As PointPairList
    Dim _points6 As PointPairList
    Dim _points7 As PointPairList
    Dim _points8 As PointPairList
    Dim _value10 As Double
    Dim _value11 As Double
    Dim _value12 As Double
    Dim _value13 As Double
    Dim _value14 As Double
    Dim _capacities As List(Of ElementData.SectionCapacity)
    Dim _value15 As Double
    Dim _valuesA As List(Of Double)
    Dim _valuesB As List(Of Double)
    Dim _currentRow As DataRow
    Dim _namedValues As Dictionary(Of String, Double)
#End Region
    Dim _graphControl As ZedGraph.ZedGraphControl
    Dim _flag2 As Boolean
    Dim _flag3 As Boolean
    ''' <summary>
    ''' These Public arrays are Nothing until something assigns them.
    ''' </summary>
    Public _sectionFiles As String()
    Public _reportFiles As String()
    Public _savedFiles As String()
    Public _templateFiles As String()
    Dim _textValue2 As String
    Dim _value16 As Double
    Dim _flag4 As Boolean

    Private Sub TableConn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TableConn.Click
        ConnectionResultsForm.Show()
    End Sub

    Private Sub ShowDomains_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ShowDomains.Click
        InteractionDiagramsForm.Show()
    End Sub

    Private Sub DiagrButt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DiagrButt.Click
        MomentShearPlotsForm.Show()
    End Sub
End Class
