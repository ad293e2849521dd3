''' <summary>
''' Describes a policy deductible, made of an amount plus optional type and applies-to codes, and
''' writes it out as an ACORD XML Deductible element. The enum member names are themselves the
''' codes: ToACORDXML emits them through ToString, and NotSet in either enum leaves the matching
''' element out.
''' </summary>
Public Class Deductible : Implements iACORDXMLEntity

#Region "Enums"

    ''' <summary>
    ''' NotSet is both the default and the value that suppresses DeductibleTypeCd. Every other name
    ''' is written into the XML verbatim, so renaming a member changes the output.
    ''' </summary>
    Public Enum DeductibleType
        NotSet
        ACC
        Aggregate
        CL
        COPC
        DAY
        DI
        FL
        FRA
        FT
        GR
        HR
        IND
        M
        MDV
        MED
        MEDIND
        OC
        OT
        PC
        RE
        SH
        TADV
        WD
        WV
        X
    End Enum

    ''' <summary>
    ''' Follows the same rules as DeductibleType: NotSet omits DeductibleAppliesToCd, and every
    ''' other member name goes into the XML as written.
    ''' </summary>
    Public Enum DeductibleAppliesTo
        NotSet
        AA
        ACC
        Aggregate
        Airline
        AllOth
        AllOthClaim
        AllPeril
        AN
        BagEaEv
        BIPD
        BodInj
        CargoEaEv
        CL
        Coll
        Comp
        COPC
        Coverage
        CY
        DAY
        EaAircraft
        EaEng
        EaEvLoss
        EmplTool
        EQK
        Fire
        GrndEq
        HkEaEv
        HR
        HURR
        ID
        IND
        InMot
        L
        LA
        LandGear
        MED
        MedExp
        MEDIND
        MedRehab
        NonSchEq
        NotFlight
        NotMot
        NotMotHang
        O
        P
        PerOcc
        PerVehicle
        PropDam
        RotorMot
        RotorNotMot
        S
        SchedEq
        SparEaEv
        Theft
        Tool
        Trees
        TurbAircraft
        Wind
        WindHail
        WorkDays
    End Enum

#End Region

#Region "Constructors"

    Public Sub New()

    End Sub

#End Region

#Region "Private Variables"

    Private _Amount As Integer
    Private _Type As DeductibleType = DeductibleType.NotSet
    Private _AppliesTo As DeductibleAppliesTo = DeductibleAppliesTo.NotSet

#End Region

#Region "Public Properties"

    Public Property Amount() As Integer
        Get
            Return _Amount
        End Get
        Set(ByVal value As Integer)
            _Amount = value
        End Set
    End Property

    Public Property Type() As DeductibleType
        Get
            Return _Type
        End Get
        Set(ByVal value As DeductibleType)
            _Type = value
        End Set
    End Property

    Public Property AppliesTo() As DeductibleAppliesTo
        Get
            Return _AppliesTo
        End Get
        Set(ByVal value As DeductibleAppliesTo)
            _AppliesTo = value
        End Set
    End Property

#End Region

#Region "Public Functions"

    ''' <summary>
    ''' Creates the element from xmldoc without attaching it, so the caller must append it. The
    ''' amount is always written, even when zero, and the two codes follow in fixed order only when
    ''' set. Example: Amount 500, Type NotSet and AppliesTo Wind give FormatInteger 500 and
    ''' DeductibleAppliesToCd Wind, with no type code.
    ''' </summary>
    Public Function ToACORDXML(xmldoc As Xml.XmlDocument) As Xml.XmlElement Implements iACORDXMLEntity.ToACORDXML

        Dim xn As Xml.XmlElement = xmldoc.CreateElement("Deductible")
        xn.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "FormatInteger", CStr(Amount)))
        If Type <> DeductibleType.NotSet Then xn.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "DeductibleTypeCd", Type.ToString))
        If AppliesTo <> DeductibleAppliesTo.NotSet Then xn.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "DeductibleAppliesToCd", AppliesTo.ToString))

        Return xn

    End Function

#End Region

End Class
