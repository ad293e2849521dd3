' A motorcycle policy type built on the auto policy base, with copy helpers and conversion to and
' from XML and JSON. BridgeDataStorage is re-declared only to add ignore attributes, so ToJSON,
' ToXML and the XmlSerializer in FromXML all leave it out. CreateFrom, FromXML and FromJSON are
' instance methods that ignore the instance they are called on and return a new object.
Option Explicit On

Imports System
Imports System.Xml.Linq
Imports System.Xml.Serialization
Imports Newtonsoft.Json
Imports System.IO

Imports PRISATRO.Utilities.Database

<ClassStorageAttribute("tblMotoPolicy")> _
<Serializable()> _
<XmlType(Namespace:="http://www.coverdesk.example/data", TypeName:="MotorcyclePolicy")> _
<XmlRoot(ElementName:="MotorcyclePolicy")> _
Public Class MotorcyclePolicy
   Inherits AUPolicy

   <Xml.Serialization.XmlIgnore()> _
   <JsonIgnore()> _
   Public Overrides Property BridgeDataStorage As String
      Get
         Return MyBase.BridgeDataStorage
      End Get
      Set(value As String)
         MyBase.BridgeDataStorage = value
      End Set
   End Property

   ''' <summary>
   ''' Builds a new policy by assigning the listed properties one by one from source; anything not
   ''' listed keeps the value a new MotorcyclePolicy starts with. No Clone calls are made, so
   ''' objects held by source properties are assigned as they are.
   ''' </summary>
   Function CreateFrom(source As MotorcyclePolicy) As MotorcyclePolicy
      Dim m As New MotorcyclePolicy
      m.AgencyBuzzPolicyID = source.AgencyBuzzPolicyID
      m.AgencyCommissionRate = source.AgencyCommissionRate
      m.BridgeDataStorage = source.BridgeDataStorage
      m.Cars = source.Cars
      m.ClientID = source.ClientID
      m.CompanyDataStorage = source.CompanyDataStorage
      m.CompanyModuleContentsDataStorage = source.CompanyModuleContentsDataStorage
      m.DateCancelled = source.DateCancelled
      m.DateCreated = source.DateCreated
      m.Deleted = source.Deleted
      m.DriverNames = source.DriverNames
      m.Drivers = source.Drivers
      m.EffectiveDate = source.EffectiveDate
      m.Endorsements = source.Endorsements
      m.ExpirationDate = source.ExpirationDate
      m.HasSecondaryData = source.HasSecondaryData
      m.InitialPremium = source.InitialPremium
      m.Insured = source.Insured
      m.InsuredLinkID = source.InsuredLinkID
      m.isBridged = source.isBridged
      m.LiabBILimits = source.LiabBILimits
      m.LiabPDLimits = source.LiabPDLimits
      m.Locked = source.Locked
      m.LockedBy = source.LockedBy
      m.LockedByUserName = source.LockedByUserName
      m.LockedDateTime = source.LockedDateTime
      m.MedPayLimit = source.MedPayLimit
      m.NonOwner = source.NonOwner
      m.NonStoredDataStorage = source.NonStoredDataStorage
      m.OriginalSaveDate = source.OriginalSaveDate
      m.OverrideTableName = source.OverrideTableName
      m.PIPLimit = source.PIPLimit
      m.PolicyTerm = source.PolicyTerm
      m.QuoteStatus = source.QuoteStatus
      m.RecordID = source.RecordID
      m.Remarks = source.Remarks
      m.Term = source.Term
      m.TermDuration = source.TermDuration
      m.UnderinsBILimits = source.UnderinsBILimits
      m.UnderinsPDLimits = source.UnderinsPDLimits
      m.UninsBILimits = source.UninsBILimits
      m.UninsPDLimits = source.UninsPDLimits
      m.UseLiabBILimits = source.UseLiabBILimits
      m.UseLiabPDLimits = source.UseLiabPDLimits
      m.UseMedPayLimit = source.UseMedPayLimit
      m.UsePIPLimit = source.UsePIPLimit
      m.UseSecondaryData = source.UseSecondaryData
      m.UseUnderinsBILimits = source.UseUnderinsBILimits
      m.UseUnderinsPDLimits = source.UseUnderinsPDLimits
      m.UseUninsBILimits = source.UseUninsBILimits
      m.UseUninsPDLimits = source.UseUninsPDLimits
      m.VehicleNames = source.VehicleNames
      m.WebAppStorage = source.WebAppStorage

      Return m
   End Function

   Public Function Clone() As MotorcyclePolicy
      ' MemberwiseClone is a shallow copy, so the clone shares every reference-typed field with
      ' this instance.
      Dim ret As MotorcyclePolicy = MemberwiseClone()

      Return ret
   End Function

   ''' <summary>
   ''' Reads with XmlSerializer, so the input needs a MotorcyclePolicy root element, and XmlIgnore
   ''' members such as BridgeDataStorage keep their defaults.
   ''' </summary>
   Public Function FromXML(xml As String) As IManageable
      Dim reader As StringReader = New StringReader(xml)
      Dim s As XmlSerializer = New XmlSerializer(GetType(MotorcyclePolicy))
      Return DirectCast(s.Deserialize(reader), IManageable)
   End Function

   Public Function ToXML() As String
      ' The XML comes from the Json.NET serialization converted to an XNode, so its layout follows
      ' JSON property names and JsonIgnore rather than the XmlSerializer attributes FromXML reads
      ' with.
      Dim xmlDoc As XNode = JsonConvert.DeserializeXNode(JsonConvert.SerializeObject(Me, Newtonsoft.Json.Formatting.Indented))

      Return xmlDoc.ToString
   End Function

   Public Function FromJSON(json As String) As MotorcyclePolicy
      ' Json.NET creates and fills a new instance; the current one is left unchanged.
      Return JsonConvert.DeserializeObject(Of MotorcyclePolicy)(json)
   End Function

   Public Function ToJSON() As String
      Return JsonConvert.SerializeObject(Me, Formatting.Indented)
   End Function

End Class
