' Holds one coverage limit (an integer amount, what it applies to, and how the amount is
' formatted) and turns it into an ACORD-style XML element. ToACORDXML creates the Limit element
' and gets the amount child from AmountToXML, which picks the element shape from AmountFormat. It
' then adds the applies-to code only when one was set. The caller supplies the XmlDocument that
' creates every element, so the result belongs to that document.
Imports System.Net.Mail
Imports PRISATRO.Utilities
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports Newtonsoft.Json.Linq

#Region "   Rating Classes  "


''' <summary>
''' Implementing iACORDXMLEntity lets callers serialize a Limit through the interface's ToACORDXML
''' together with other entities.
''' </summary>
Public Class Limit
    Implements iACORDXMLEntity
    ''' <summary>
    ''' Chooses the XML shape of Amount in AmountToXML. Only FormatCurrencyAmt gets its own shape;
    ''' FormatInteger, FormatModFactor, FormatPct and FormatText are all written the same way.
    ''' </summary>
    Enum PCLIMITFormatType
        FormatInteger
        FormatCurrencyAmt
        FormatModFactor
        FormatPct
        FormatText
    End Enum
    ''' <summary>
    ''' ToACORDXML writes member names verbatim as LimitAppliesToCd text via ToString, so renaming a
    ''' member changes the XML output. NotSet = 0 is the default and suppresses that element.
    ''' </summary>
    Public Enum LimitAppliesTo
        NotSet = 0
        AccDeath
        ACFloats
        ACSkis
        Aggregate
        AllCoveredProperty
        AnnualAgg
        AnyAirCarrier
        AnyLocationOtherThanJobSite
        AnyMessenger
        AnyNewlyAcquiredTerminals
        AnyNewlyAcquiredVehicles
        AnyOneJobSite
        AnyOneShippingPackage
        AnyOneTerminal
        AnyOneUnnamedPremises
        AnyRail
        AnyTerminal
        AnyVehicle
        AutoDeath
        AV1Aircraft
        AVMaxAV1Aircraft
        AwayFromPremises
        BeginVal
        BIEachOcc
        BIEachPers
        BIEachPerson
        Bldg
        Cleanup
        ComCarrier
        CommCause
        Contents
        ContractCarrier
        Coverage
        CSL
        CustStatedAmt
        DisEachEmpl
        DisPol
        EaAircraft
        EaAuto
        EachClaim
        EachEmployee
        EachPed
        EachWorkDay
        EaDoc
        EaEng
        EaEvLossExStAmt
        EaItem
        EaMember
        EaOccAnAggProd
        EmplTools
        EndVal
        Excl
        Floats
        FuneralAg
        FuneralExp
        GroundUp
        IncEconLoss
        Incl
        IncomeBen
        Increased
        IncrWorkWk
        InsuredVal
        Liability
        Limit9010
        LossOfUse
        MaxAmount
        Medical
        Monthly
        Nincl
        OneFire
        Other
        OtherStructures
        OwnVehicle
        PDEachOcc
        PerAcc
        PerAddresseePerDay
        PerAircraft
        PerDay
        PerItem
        PerLoc
        PerLoss
        PerOcc
        PerPackage
        PerPass
        PerPers
        PerPerson
        PerPolicy
        PerProject
        PerRailCar
        PerTerminal
        PerVehicle
        PerVehicleCommonCarrier
        PerVehicleContractCarrier
        PerVehicleNotScheduled
        PerVehiclePrivateCarrier
        PerWeek
        PI1Off
        PicTapes
        PolicyLimit
        PrincipalSum
        PrivateCarrier
        Prop
        PropDam
        PropertyInTemporaryStorage
        PropertyInTransit
        Records
        RedInd
        Shipment
        ShipperOwnedProperty
        SIR
        Skis
        Sound
        Space
        StatedAmt
        Statutory
        Structures
        SurvLossBen
        Theft
        TotalAircraft
        TotalBen
        TotalCov
        TotalDays
        TotalOcc
        TransitOffPremises
        WeekBenAmt
        WorkLoss
        WorkLossWk
        WrAct
        WrongfulOcc
        YourPremises


    End Enum
    ''' <summary>
    ''' With these defaults, a new Limit serializes as a FormatInteger element holding 0, with no
    ''' applies-to code.
    ''' </summary>
    Private _Amount As Integer = 0
    Private _AppliesTo As LimitAppliesTo = LimitAppliesTo.NotSet
    Private _AmountFormat As PCLIMITFormatType = PCLIMITFormatType.FormatInteger

    Property Amount() As Integer
        Get
            Return _Amount
        End Get
        Set(ByVal value As Integer)
            _Amount = value
        End Set
    End Property

    Property AppliesTo() As LimitAppliesTo
        Get
            Return _AppliesTo
        End Get
        Set(ByVal value As LimitAppliesTo)
            _AppliesTo = value
        End Set
    End Property

    Property AmountFormat() As PCLIMITFormatType
        Get
            Return _AmountFormat
        End Get
        Set(ByVal value As PCLIMITFormatType)
            _AmountFormat = value
        End Set
    End Property

#Region "    Methods "

    ''' <summary>
    ''' The amount child always comes first, and LimitAppliesToCd follows only when AppliesTo is not
    ''' NotSet. For example, AppliesTo = PerOcc adds LimitAppliesToCd with the value PerOcc.
    ''' </summary>
    Public Function ToACORDXML(xmldoc As System.Xml.XmlDocument) As System.Xml.XmlElement Implements iACORDXMLEntity.ToACORDXML
        Dim e As System.Xml.XmlElement = xmldoc.CreateElement("Limit")
        e.AppendChild(Me.AmountToXML(xmldoc))
        If Me.AppliesTo <> LimitAppliesTo.NotSet Then
            e.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "LimitAppliesToCd", Me.AppliesTo.ToString))
        End If
        Return e
    End Function

    ''' <summary>
    ''' With FormatCurrencyAmt and Amount 250000, the result is a FormatCurrencyAmt element wrapping
    ''' an Amt child that holds 250000. Any other format gives a single FormatInteger element that
    ''' holds 250000.
    ''' </summary>
    Private Function AmountToXML(xmldoc As System.Xml.XmlDocument) As System.Xml.XmlElement
        Select Case Me.AmountFormat
            Case PCLIMITFormatType.FormatCurrencyAmt
                Dim el As System.Xml.XmlElement = xmldoc.CreateElement("FormatCurrencyAmt")
                el.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "Amt", Me.Amount))
                Return el
            Case Else
                Return XMLHelper.CreateSimpleElement(xmldoc, "FormatInteger", Me.Amount)
        End Select
    End Function

#End Region

End Class 'of class Limit
#End Region
