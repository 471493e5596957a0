' Shared data model for frame members, kept in a module so its label arrays and nested types are
' reachable across the project without the module name. FrameElementData is the per-member record:
' it holds a list of SpanDetail spans, RebarGroup bar groups and four SectionCapacity blocks. Each
' class is only public fields with no constructor or logic, so arrays, lists and nested objects
' start as Nothing and numbers at zero until calling code fills them. The enums pick element kind,
' section shapes and verification type.
Imports BriefFiniteElementNet

Module ElementData
    'internal variable for user interfaces
    Public SectionLabels(2) As String
    ''' <summary>
    ''' Each label array, SectionLabels included, has upper bound 2, so it holds three strings at
    ''' indices 0 to 2, all Nothing until assigned.
    ''' </summary>
    Public BarLabels(2) As String
    Public StirrupLabels(2) As String
    Public SteelGradeLabels(2) As String
    Public ConcreteGradeLabels(2) As String
    Public DefaultUnit As String


    ''' <summary>
    ''' Binary serialization of this record also needs SectionCapacity, RebarGroup and SpanDetail to
    ''' stay Serializable, since it reaches them through its fields.
    ''' </summary>
    <Serializable>
    Public Class FrameElementData
        Public isDuctile As Boolean 'Added for Xrcd calculation 14/09
        Public isRebElastic As Boolean 'Parameter for Smm/PI/fyd calculation 10/11/17
        Public Wpign As Double
        Public _columnPartialFactor As Double
        Public _rebarPartialFactor As Double
        ''' <summary>
        ''' These P-prefixed doubles and Qvar are stored independently; the class neither sums nor
        ''' checks them.
        ''' </summary>
        Public Psolaio As Double
        Public PsolIrr As Double
        Public Psoletta As Double
        Public Pmassetto As Double
        Public Psottofondo As Double
        Public Pperm As Double
        Public Qvar As Double
        Public theta As Double
        Public Icls As Integer 'indica la classe di resistenza selezionata nella combo box
        ''' <summary>
        ''' Kept beside the index Icls, but nothing here keeps the two in step; Ireb with rebClass
        ''' and Irinf with lecaClass are alike.
        ''' </summary>
        Public clsClass As String
        Public _columnConcreteStrength As Double
        Public Ireb As Integer 'indica la classe di resistenza selezionata nella combo box
        Public rebClass As String
        Public _rebarStrength As Double
        Public Irinf As Integer 'indica la classe dei laterizi selezionata nella combo box
        Public lecaClass As String 'indica la classe dei laterizi
        Public Iconn As Integer 'indica il tipo di connessione
        ''' <summary>
        ''' Nothing until allocated, with no length fixed here; the column and beam deformation
        ''' arrays below behave the same.
        ''' </summary>
        Public _deformations As Double()
        Public Imassetto As Integer
        Public SPmassetto As Double
        Public Isottofondo As Integer
        Public SPsottofondo As Double
        Public Ivar As Integer
        ''' <summary>
        ''' Plain integer with no check against the number of items in spans, so the two can
        ''' disagree.
        ''' </summary>
        Public bays As Integer

        ''' <summary>
        ''' Held as plain integers rather than Node objects, so the serialized record carries no
        ''' finite element model objects through these fields.
        ''' </summary>
        Public _nodeI As Integer 'index of departure node
        Public _nodeJ As Integer 'index of end node

        ''' <summary>
        ''' Both end arrays start as Nothing, and nothing here stops one end from being flagged in
        ''' both freeEnds and fixedEnds.
        ''' </summary>
        Public freeEnds As Boolean()
        Public fixedEnds As Boolean()

        ''' <summary>
        ''' Must be created with New before Add; a List(Of SpanDetail) serializes only because
        ''' SpanDetail is Serializable.
        ''' </summary>
        Public spans As List(Of SpanDetail)

        ''' <summary>
        ''' Top, bottom and the two seismic blocks below all reuse SectionCapacity, so each carries
        ''' every field whether its role uses it or not.
        ''' </summary>
        Public _topReinforcement As SectionCapacity
        Public _bottomReinforcement As SectionCapacity

        ''' <summary>
        ''' A new record starts with Pilastro, the zero member of ElementKind.
        ''' </summary>
        Public elemType As ElementKind

        ''' <summary>
        ''' Starts as Rett, the zero member. This p-side set is mirrored by tShape, tBarsE, tBarsN
        ''' and tStirr, and every record holds both sets whatever elemType says; only the p-side has
        ''' a legs count.
        ''' </summary>
        Public pShape As ColumnSectionShape

        Public _columnDeformations1 As Double()
        Public _columnDeformations2 As Double()

        ''' <summary>
        ''' Allocating either array leaves each slot Nothing; every slot needs its own New
        ''' RebarGroup before its fields can be set.
        ''' </summary>
        Public pBarsE As RebarGroup()
        Public pBarsN As RebarGroup()

        Public pStirr As RebarGroup
        Public pLegs2 As Integer

        Public tShape As TeeSectionShape

        Public _beamDeformations1 As Double()
        Public _beamDeformations2 As Double()

        Public tBarsE As RebarGroup()
        Public tBarsN As RebarGroup()

        Public tStirr As RebarGroup

        Public _seismicEnergy As SectionCapacity 'struttura ausiliaria in cui sono definite le sollecitazioni allo SLE
        Public _seismicResistance As SectionCapacity 'struttura ausiliaria in cui sono definite le sollecitazioni allo SLU

        Public _pointCount As Integer ' number of points for spring

    End Class

    ''' <summary>
    ''' Members take 0, 1 and 2 in declaration order, so reordering them changes what stored numeric
    ''' values mean.
    ''' </summary>
    Public Enum ElementKind
        Pilastro
        Trave
        Solaio
    End Enum

    ''' <summary>
    ''' Its Rett is a different type from ColumnSectionShape.Rett, so the two cannot be assigned to
    ''' each other without conversion.
    ''' </summary>
    Public Enum TeeSectionShape
        Rett
        Tee
    End Enum

    ''' <summary>
    ''' A field container with no logic; FrameElementData uses one instance for each of its four
    ''' roles.
    ''' </summary>
    <Serializable>
    Public Class SectionCapacity 'Struttura ausiliaria per gestire i valori della sollecitazione
        Public camp As Integer 'indice del campione di analisi(0: campione iniziale; 1: campione 1, 2: campione 2, 3: campione iniziale riferito all'altra sezione)
        ''' <summary>
        ''' Like camp, these sample indices start at 0 in a new instance.
        ''' </summary>
        Public campMp As Integer 'indice del campione per Mp
        Public campMn As Integer 'indice del campione per Mn
        Public campV As Integer 'indice del campione per V
        'rispetto al campione iniziale(rID, Sign(ID))
        Public _ratioMp As Double
        Public _ratioMn As Double
        Public _ratioV As Double
        Public _ratioTau As Double
        'sollecitazioni 
        Public _momentPositive As Double
        Public _momentNegative As Double
        Public _shear As Double
        Public _shearStress As Double
        Public _shearStressV As Double
        'sollecitazioni adimensionalizzate
        Public _demandMp As Double
        Public _demandMn As Double
        Public _demandV As Double
        Public _demandTau As Double
        'Momento resistente per precompresso
        Public _resistanceMp As Double
        Public _resistanceMn As Double
        'Taglio resistente
        Public _resistanceV As Double
        Public _resistanceTau As Double 'Aggiunto per la torsione 
        'Vettore indicante le ascisse (locali) in cui è stata calcolata la sollecitazione
        Public _span As Double
        'Indicano dove sono stati calcolati i momenti e i tagli limiti
        Public _spanMp As Double
        Public _spanMn As Double
        Public _spanV As Double
        'Coefficienti per il progetto delle armature
        Public Sint As Double
        Public _inertia As Double
        Public _elasticDepth As Double 'Excursion for elastic phase
        Public _plasticDepthPositive As Double 'Excursion for inelastic phase (positive bending)
        Public _plasticDepthNegative As Double 'Excursion for inelastic phase (negative bending)
        'Per il controllo del taglio
        Public hutileV As Double 'Altezza minima di passaggio per il calcolo di Asl per la verifica a taglio
        Public _compressedWidth As Double 'Ridotto su Bw in modo da tener conto della presenza dei ferri longitudinali
        Public _neutralAxisShear1 As Double 'valore della componente del taglio di competenza del nocciolo in c.a. prima della cracking
        Public _neutralAxisShear2 As Double 'valore della componente del taglio di competenza del nocciolo in c.a. dopo la cracking
        'Coefficiente di omogenizzazione
        Public nOmog As Double
        'Deformazioni e tensioni
        'sup. calcestruzzo (+ compressione):
        Public epsClsMaxP As Double
        Public epsClsMaxN As Double
        'inf. calcestruzzo (+ compressione)
        Public epsClsMinP As Double
        Public epsClsMinN As Double
        'armature tese, compresse, di pelle e raffittimenti:
        Public _steelStrainPositive As Double()
        ''' <summary>
        ''' Both strain arrays start as Nothing with no length fixed here, as does epsSgen further
        ''' down.
        ''' </summary>
        Public _steelStrainNegative As Double()
        'Per Duttile-Geo
        Public _lowerBars As Double 'Indica il numero di barre dell'armatura teso inferiore(N24)
        Public _lowerCover As Double 'Profondità X24
        Public _upperBars As Double 'Indica il numero di barre dell'armatura teso superiore(N12)
        Public _upperCover As Double 'Profondità X12
        Public Btrav As Double 'Ala della trave inserita quando si progetta un pilastro
        Public _slabBars As Double 'Indica il numero di barre dell'armatura teso del solaio
        Public _slabCover As Double 'Profondità del solaio (Xs)
        'Per Duttile-Flex
        Public _zoneShear1 As Double
        Public _zoneShear2 As Double
        Public _zoneResistanceV As Double
        Public _zoneRatioV As Double
        Public Asleq As Double
        ''' <summary>
        ''' These Y and Z values, like _effectiveDepth with _effectiveDepth2 and hutileV with
        ''' hutileVz, are separate pairs with nothing relating them.
        ''' </summary>
        Public _shearResistanceY As Double
        Public _shearResistanceZ As Double
        Public _compressedWidth2 As Double
        Public _effectiveDepth As Double
        Public _effectiveDepth2 As Double
        Public Asleq2 As Double
        Public hutileVz As Double
        Public _creepCoefficient As Double 'per la resistenza della connessione delle nervature
        Public _axialForceDesign As Double
        Public alpha As Double
        Public epsSgen As Double()
        Public betaAN As Double
        Public theta1 As Double
        Public theta2 As Double
        Public _stirrupArea1 As Double
        Public _stirrupArea2 As Double
        Public _stirrupSpacing As Double
        Public _crackAlpha As Double
        Public _crackSpacing As Double
        Public passoCalc As Double
        Public passoCalcCorr As Double
        'Per lo scorrimento all'interfaccia con incremento di engineering
        Public _designLoad As Double 'capacità (di resistenza) della connessione all'interfaccia
        Public _bondStress As Double 'forza di scorrimento per barra alle estremità
    End Class

    <Serializable>
    Public Class RebarGroup
        Public _count As Integer 'number of bars
        ''' <summary>
        ''' Integer, so fractional diameters cannot be stored; SpanDetail.stDiam is an Integer too.
        ''' </summary>
        Public _diameter As Integer 'diameter
        Public _cover As Double 'clear spacing
    End Class

    Public Enum ColumnSectionShape
        Rett
        Circ
    End Enum

    <Serializable>
    Public Class SpanDetail
        Public Lung As Double
        ''' <summary>
        ''' Two-dimensional PointF array whose coordinates are Single, less precise than the
        ''' surrounding Doubles; Nothing until allocated.
        ''' </summary>
        Public bars As Drawing.PointF(,)
        Public enableEst As Boolean
        Public fasciaPienaI As Double
        Public _stirrupsI As Double
        Public fasciaPienaJ As Double
        Public _stirrupsJ As Double
        Public stSpacing As Double
        Public stDiam As Integer
        Public stNbars As Integer
        ''' <summary>
        ''' Each _thresholdPercent field pairs by suffix with a _percent field below, and each
        ''' NconnTh field with an Nconn field; nothing here compares them.
        ''' </summary>
        Public _thresholdPercent4I As Double 'passo teorico
        Public _thresholdPercent4J As Double 'passo teorico
        Public _thresholdPercent2 As Double 'passo teorico
        Public _thresholdPercent As Double 'passo teorico
        Public NconnTh As Double
        Public NconnTh4i As Double
        Public NconnTh4j As Double
        Public NconnTh2 As Double
        Public Nconn As Double
        Public Nconn4i As Double
        Public Nconn4j As Double
        Public Nconn2 As Double
        Public _percent4I As Double 'passo 
        Public _percent4J As Double 'passo 
        Public _percent2 As Double 'passo 
        Public _percent As Double 'passo 
    End Class

    ''' <summary>
    ''' A new variable of this type starts at NoSeismic, the zero member; no field of
    ''' FrameElementData holds one.
    ''' </summary>
    Public Enum VerificationType
        NoSeismic
        SeismicElastic
        BeamTransverse
        HeightTransverse
        InterTransverse
    End Enum
End Module
