' Serializable container for every saved user option. It covers display colours stored as
' integers, view and rendering switches, solver choice and program paths, and export settings for
' drawing, IFC and other tools. It also holds licence data as character arrays, recent files,
' macro types and REST settings. Nested dxfOpts and OOFEMopts objects are saved with it, so binary
' serialization needs both types serializable whenever those fields are set.
Imports OoModel

<Serializable()> _
Public Class opts
    Public backC As Integer
    Public nodeC As Integer
    Public selNodeC As Integer
    Public nodeLink As Integer
    Public lineC As Integer
    Public selLineC As Integer
    Public quadC As Integer
    Public selQuadC As Integer
    Public solidC As Integer
    Public selSolidC As Integer
    Public elemBorderC As Integer
    Public viewTextC As Integer
    Public nodeTextC As Integer
    Public elemTextC As Integer
    Public panRotate As Integer
    Public springC As Integer
    Public selSpringC As Integer
    Public massesC As Integer
    Public hingesC As Integer
    Public restraintsC As Integer
    Public releasesC As Integer
    Public constraintsC As Integer
    Public highelemC As Integer
    ''' <summary>
    ''' Excluded from binary and XML serialization alike, so a freshly loaded options object always
    ''' has read set to False.
    ''' </summary>
    <NonSerialized()> _
    <System.Xml.Serialization.XmlIgnore()> _
    Public read As Boolean
    Public origin As Boolean
    Public axes As Boolean
    Public fillDiag As Boolean
    Public font As String
    Public ftSize As Integer
    Public nodesize As Integer
    Public anim As Integer
    ''' <summary>
    ''' Unsigned, so a negative accuracy cannot be stored; dimDecimals in dxfOpts follows the same
    ''' rule.
    ''' </summary>
    Public geomAccuracy As UInteger
    Public perspective As Boolean
    Public transparency As Boolean
    Public oldSelection As Boolean
    Public aliasing As Integer
    Public lastAct As Char()
    Public solverTag As Integer
    Public saveRes As Boolean
    Public OsFullPath As String
    Public CxFullPath As String
    Public OOFEMop As OoModel.OOFEMopts
    Public readVA As Boolean
    Public username As String
    Public recentFs As List(Of String)
    Public localeL As String
    Public lic As Char()
    Public pKey As Char()
    Public eDt As Char()
    Public ooTemp As String
    Public UpdStart As Boolean
    Public autosave As Integer
    ''' <summary>
    ''' Decimal keeps mesh sizes exact when written and read back, where a Double could drift in the
    ''' last digit.
    ''' </summary>
    Public wallMesh As Decimal
    Public IfcWallMesh As Decimal
    Public writeTemp As Boolean
    Public useThreads As Boolean
    Public openSafeMode As Boolean
    Public wallPre As String
    Public keepCols As Boolean
    ''' <summary>
    ''' Field shares its name with its type; it holds the drawing-export settings saved inside this
    ''' object.
    ''' </summary>
    Public dxfOpts As dxfOpts
    Public IOMpath As String
    Public IOMwizard As Boolean
    Public IOMextWizard As Boolean
    Public IOMcombos As Boolean
    Public IOMis20_1 As Boolean
    Public IOMcode As String
    Public NAccuracy As Integer
    Public fiberSect As Boolean
    Public nIntPts As Integer
    Public tensileRC As Boolean
    Public OSGaussPts As Boolean
    Public OSsect3D As Boolean
    Public OSuseHinges As Boolean
    Public OSwriteSvars As Boolean
    Public OSdiagrams As Boolean
    Public macroTypes As List(Of String)
    Public macroChildRes As Boolean
    Public sofistikPath As String
    Public createGENsc As Boolean
    Public saveOpt As Boolean
    Public zoomCurs As Double
    Public outputStations As Integer
    Public IFCformat As Integer
    Public includeIfcStr As Boolean
    Public useIfcWallMesh As Boolean
    Public IfcBeamOffset As Boolean
    Public activeDef As Boolean
    Public floorTol As Integer
    Public restAPI As Boolean
    Public restMidas As String
    Public restMidasPrg As String
End Class
