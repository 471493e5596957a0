' Round-trip and behaviour tests for the library types. Options are serialized with
' BinaryFormatter, through BinaryCopy, and with XmlSerializer, and both copies are checked field
' by field. Frame-element data makes the binary round trip only. Further tests check RSAResult's
' three views of one byte array, the span limits of the spanned grid cells, and the shared
' settings and localized-resource objects. The culture test resets the static culture when it
' finishes.
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization
Imports OoModel
Imports qualafen
Imports Extensions.SpannedDataGridView

Public Class LibraryTests

    ''' <summary>
    ''' Makes a deep copy through a MemoryStream. Every type in the value's object graph must be
    ''' serializable, or Serialize throws.
    ''' </summary>
    Private Shared Function BinaryCopy(Of T)(ByVal value As T) As T
        Using stream As New MemoryStream()
            Dim formatter As New BinaryFormatter()
            formatter.Serialize(stream, value)
            ' Serialize leaves the position at the end of the stream, and Deserialize reads from
            ' the current position, so the stream is rewound first.
            stream.Position = 0
            Return DirectCast(formatter.Deserialize(stream), T)
        End Using
    End Function

    <Fact>
    Public Sub OptionsComeBackFromBinaryAndXml()
        Dim o As New opts With {.backC = 7, .read = True, .font = "Arial", .geomAccuracy = 3, .wallMesh = 0.35D,
            .lic = "abc".ToCharArray(), .recentFs = New List(Of String) From {"a.sez"}, .OOFEMop = New OOFEMopts(),
            .dxfOpts = New dxfOpts With {.globalUnits = "cm", .dimDecimals = 2, .lapSpliceLength = 1.25D}}
        Dim xml As New XmlSerializer(GetType(opts))
        Dim text As New StringWriter()
        xml.Serialize(text, o)
        Dim fromXml = DirectCast(xml.Deserialize(New StringReader(text.ToString())), opts)
        ' The same assertions run over both copies, so each checked field must survive both
        ' serializers.
        For Each loaded In {BinaryCopy(o), fromXml}
            Assert.Equal(7, loaded.backC)
            Assert.Equal("Arial", loaded.font)
            Assert.Equal(3UI, loaded.geomAccuracy)
            Assert.Equal(0.35D, loaded.wallMesh)
            Assert.Equal("abc", New String(loaded.lic))
            Assert.Equal({"a.sez"}, loaded.recentFs)
            Assert.NotNull(loaded.OOFEMop)
            Assert.Equal("cm", loaded.dxfOpts.globalUnits)
            Assert.Equal(2UI, loaded.dxfOpts.dimDecimals)
            Assert.Equal(1.25D, loaded.dxfOpts.lapSpliceLength)
            ' read was set to True, yet both copies must give False. This field is expected not to
            ' survive either serializer, unlike the other checked fields.
            Assert.False(loaded.read)
        Next
    End Sub

    <Fact>
    Public Sub FrameElementDataComesBackFromBinary()
        ' bars is a two-dimensional PointF array with bounds 0 to 0 and 0 to 1. Reading element
        ' (0,1) later checks that its layout is restored.
        Dim span As New ElementData.SpanDetail With {.Lung = 4.5, .stDiam = 8, .bars = New PointF(0, 1) {{New PointF(1, 2), New PointF(3, 4)}}}
        Dim data As New ElementData.FrameElementData With {.bays = 1, .elemType = ElementData.ElementKind.Trave,
            .spans = New List(Of ElementData.SpanDetail) From {span},
            .pBarsE = {New ElementData.RebarGroup With {._count = 4, ._diameter = 16, ._cover = 3.5}},
            ._topReinforcement = New ElementData.SectionCapacity With {._resistanceMp = 120.5, ._steelStrainPositive = {0.001, 0.002}},
            ._seismicResistance = New ElementData.SectionCapacity With {.campV = 2}}
        Dim loaded = BinaryCopy(data)
        Assert.Equal(ElementData.ElementKind.Trave, loaded.elemType)
        Assert.Equal(4.5, loaded.spans.Single().Lung)
        Assert.Equal(New PointF(3, 4), loaded.spans.Single().bars(0, 1))
        Assert.Equal(16, loaded.pBarsE(0)._diameter)
        Assert.Equal(3.5, loaded.pBarsE(0)._cover)
        Assert.Equal(120.5, loaded._topReinforcement._resistanceMp)
        Assert.Equal({0.001, 0.002}, loaded._topReinforcement._steelStrainPositive)
        Assert.Equal(2, loaded._seismicResistance.campV)
        ' _bottomReinforcement is never assigned, so it must come back as Nothing rather than as
        ' an empty instance.
        Assert.Null(loaded._bottomReinforcement)
    End Sub

    <Fact>
    Public Sub RSAResultGivesItsBytesInThreeForms()
        ' One byte array is read back as raw bytes, as text and as Base64, against fixed expected
        ' literals. A change in the text encoding behind AsString would break the second check.
        Dim result As New RSAResult({72, 105, 200})
        Assert.Equal(New Byte() {72, 105, 200}, result.AsBytes)
        Assert.Equal("Hi?", result.AsString)
        Assert.Equal("SGnI", result.AsBase64String)
    End Sub

    <Fact>
    Public Sub SpannedCellsFollowTheirSpanRules()
        Dim grid As New DataGridView()
        Dim imageColumn As New DataGridViewImageColumnEx()
        grid.Columns.Add(New DataGridViewTextBoxColumn With {.CellTemplate = New DataGridViewTextBoxCellEx()})
        grid.Columns.Add(imageColumn)
        grid.Rows.Add()
        ' The column properties are set after the row exists and then read back. The test also
        ' checks that the column's cell template is the extended image cell.
        imageColumn.ImageLayout = DataGridViewImageCellLayout.Zoom
        imageColumn.ValuesAreIcons = True
        Assert.Equal(DataGridViewImageCellLayout.Zoom, imageColumn.ImageLayout)
        Assert.True(imageColumn.ValuesAreIcons)
        Assert.IsType(Of DataGridViewImageCellEx)(imageColumn.CellTemplate)

        ' Cells that are not in a grid accept spans of 0 but throw ArgumentOutOfRangeException on
        ' negative values, so the range check runs without a grid.
        Dim detachedText As New DataGridViewTextBoxCellEx With {.ColumnSpan = 0, .RowSpan = 0}
        Dim detachedImage As New DataGridViewImageCellEx With {.ColumnSpan = 0, .RowSpan = 0}
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() detachedText.ColumnSpan = -1)
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() detachedImage.RowSpan = -1)

        Dim text = DirectCast(grid.Rows(0).Cells(0), DataGridViewTextBoxCellEx)
        Dim image = DirectCast(grid.Rows(0).Cells(1), DataGridViewImageCellEx)
        ' In this one-row, two-column grid, a column span of 2 and a row span of 1 fit and are
        ' kept. Setting a span to 0 on a cell inside a grid throws InvalidOperationException,
        ' unlike on a detached cell.
        text.ColumnSpan = 2
        image.RowSpan = 1
        Assert.Equal(2, text.ColumnSpan)
        Assert.Equal(1, image.RowSpan)
        Assert.Throws(Of InvalidOperationException)(Sub() text.RowSpan = 0)
        Assert.Throws(Of InvalidOperationException)(Sub() image.ColumnSpan = 0)
    End Sub

    <Fact>
    Public Sub UserSettingsIsTheOneSynchronizedInstance()
        ' UserSettings must be the same instance as My.MySettings.Default and must report itself
        ' as synchronized. Save writes back the values unchanged.
        Assert.Same(Global.qualafen.My.MySettings.Default, AppSettings.UserSettings)
        Assert.True(AppSettings.UserSettings.IsSynchronized)
        AppSettings.UserSettings.Save()
    End Sub

    <Fact>
    Public Sub LocalizedTextFindsItsResourceSet()
        ' With tryParents set to False, a resource set must exist for the invariant culture
        ' itself. Reading ResourceManager twice must give the same object.
        Assert.NotNull(LocalizedText.ResourceManager.GetResourceSet(Globalization.CultureInfo.InvariantCulture, True, False))
        Assert.Same(LocalizedText.ResourceManager, LocalizedText.ResourceManager)
        LocalizedText.Culture = New Globalization.CultureInfo("it-IT")
        Assert.Equal("it-IT", LocalizedText.Culture.Name)
        ' Culture is shared static state, so it is reset to Nothing so that other tests are not
        ' affected.
        LocalizedText.Culture = Nothing
    End Sub
End Class
