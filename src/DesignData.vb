''' <summary>
''' Pure data with no behaviour: two module-level option arrays, a serializable input record, a
''' serializable results record of numeric fields, and two integer-backed enums. A DesignInput
''' reaches its DesignResults through the Results field, so serializing an input also writes its
''' results.
''' </summary>
Public Module DesignData
    Public ProfileOptions() As String
    Public ConnectionOptions() As String

    ''' <summary>
    ''' Binary serialization needs every field type to be serializable; here all are primitives,
    ''' String, arrays of those, or DesignResults, so a new field of a non-serializable type would
    ''' make it throw.
    ''' </summary>
    <Serializable>
    Public Class DesignInput
#Region "INPUT"
        Public Wpign, Halleg, Balleg, SteelPartialFactor As Double
        Public Pacciaio, Psoletta, Pmassetto, Psottofondo As Double
        Public Pperm, Qvar As Double
        Public theta As Double
        Public puntellato As Boolean
        Public stlClass As String
        Public Iconn As Integer
        Public saldVerticale As Boolean
        Public Irinf As Integer
        Public lecaClass As String
        Public profileName As String
        Public customP As Double()
        Public alleggerito As Boolean
#End Region

#Region "Secondary"
        Public DeflectionLimits As Double()
        Public classeALA As Integer
        Public Imassetto As Integer
        Public SPmassetto As Double
        Public Isottofondo As Integer
        Public SPsottofondo As Double
        Public Ivar As Integer
        Public dpremonta As Double
        Public dtot As Integer
        Public SecondDepth As Integer
        Public dlimSel As String
        Public IspazConn As Integer
        Public dCmax, dCmin, coeffRitiro As Double
        Public calcStaffe As Boolean
        Public StirrupIndexI As Integer
        Public StirrupIndexJ As Integer
        Public freeEnds As Boolean()
        Public Lung As Double
#End Region
        ''' <summary>
        ''' Starts as Nothing; once set, it is serialized along with the input.
        ''' </summary>
        Public Results As DesignResults
    End Class

    <Serializable>
    Public Class DesignResults
        Public ResistingMomentA, MomentRatioA, ResistingShearA, ShearA, ResistingMomentPlastic As Double
        Public ResistingShear, ResistingShearStress As Double
        Public PlasticMoment As Double
        Public Shear As Double
        Public ShearStress As Double
        Public ResistingMomentP, ShearResistance, ShearStressResistance As Double
        Public SpanLength, MomentLength, ShearLength, Sint, NetInertia As Double
        Public Vsle, NeutralAxisDepth, NeutralAxisDepthT0 As Double
        Public hutileV As Double
        Public CompressedWidth, nOmog As Double
        Public Btrav As Double, DesignLoadResistance, CharacteristicResistance As Double, ReductionFactor1, ReductionFactor2 As Double, gmConn As Double
        Public EffectiveWidth, Jomog, Aomog, Aomogt0, AclsOmog, AclsOmog0 As Double
        Public ConcreteInertiaT, ConcreteInertia, SteelInertiaT, ConcreteInertiaT0, ConcreteInertiaAtZero, SteelInertiaT0, ConcreteDepth, ConcreteDepthT0 As Double
        Public Dsoll, D2soll, D1soll As Double, FirstDepthA, FirstDepthB As Double, SecondDepthRatio, MaxDepthRatio As Double, SecondDepthLimit As Double, dmaxLim As Double, Drit As Double
        Public ShearMoment As Double, ShearNormal As Double
        Public ElasticMomentConcrete, ElasticMomentSteel, ElasticMomentResistance As Double
        Public DesignMomentEd, sigmaSup, sigmaInf As Double
        Public ConcreteForceT, ElasticConcreteForce, ThermalConcreteForce, ConcreteForce, n_connElTh, n_connTh As Double
        Public n_connEl, n_conn, n_connTOT As Integer, n_connVAR As Integer()
        Public s_conn As Double, s_connVAR As Double()
        Public AsTrasv, ShearAreaA, ReteEquiv6, ReteEquiv8, AsStaffe, StaffeEquiv6, StaffeEquiv8 As Double
    End Class

    ''' <summary>
    ''' Values follow declaration order from 0 (Sns = 0, Itr = 1), so reordering members changes
    ''' stored numbers.
    ''' </summary>
    Public Enum ConnectionType As Integer
        Sns
        Itr
    End Enum

    ''' <summary>
    ''' Avvitato = 0, Incollato = 1, Saldato = 2, by declaration order.
    ''' </summary>
    Public Enum JointMethod As Integer
        Avvitato
        Incollato
        Saldato
    End Enum

End Module
