' Models an auto policy on top of InsPolicy: eight coverage limits, each a short text value paired
' with an on/off flag, a non-owner flag, and ordered lists of cars and drivers. Clone first copies
' every field as is, then replaces the insured and both lists with clones, so edits to the copy do
' not reach the source. GetChanges builds one change list in a fixed order. It starts with the
' base class's differences, adds differences in the properties declared here found by reflection,
' then compares drivers and vehicles by list position. The Use flags and name lists are left out
' of XML and JSON. The serialization helpers return new instances rather than filling in the
' current one.
#Region "Imports"
Imports System.Reflection
Imports PRISATRO.Utilities.Database
Imports Newtonsoft.Json
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Xml.Schema

#End Region

''' <summary>
''' XmlRoot sets the root element name AUPolicy, which the XmlSerializer in FromXML expects when
''' reading. XmlType sets the type name and namespace used when this type appears inside other XML.
''' </summary>
<Serializable(), ClassStorage("tblAUPolicy"), XmlType(AnonymousType:=False, Namespace:="http://www.policydata.example/data", TypeName:="AUPolicy"), XmlRoot(ElementName:="AUPolicy")>
Public Class AUPolicy
       Inherits InsPolicy


	#Region "Declarations"

	#Region "Private"

	Private m_bNonOwner As Boolean = False

	' AU Limits
	Private m_UseLiabBILimits As Boolean = True, m_strLiabBILimits As String = "None"			' Liability Bodily Injury Limit
	''' <summary>
	''' Each limit, like the pair above, starts enabled with the text "None". Turning its Use flag
	''' off writes "None" back, and every limit setter refuses text over 10 characters.
	''' </summary>
	Private m_UseLiabPDLimits As Boolean = True, m_strLiabPDLimits As String = "None"			' Liability Property Damage Limit
	Private m_UseMedPayLimit As Boolean = True, m_strMedPayLimit As String = "None"				' Medical Payment Limit
	Private m_UsePIPLimit As Boolean = True, m_strPIPLimit As String = "None"					' Personal Injury Protection Limit
	Private m_UseUninsBILimits As Boolean = True, m_strUninsBILimits As String = "None"			' Uninsured Bodily Injury Limit
	Private m_UseUninsPDLimits As Boolean = True, m_strUninsPDLimits As String = "None"			' Uninsured Property Damage Limit
	Private m_UseUnderinsBILimits As Boolean = True, m_strUnderinsBILimits As String = "None"	' Underinsured Bodily Injury Limit
	Private m_UseUnderinsPDLimits As Boolean = True, m_strUnderinsPDLimits As String = "None"	' Underinsured Property Damage Limit

	''' <summary>
	''' Created here so that a new policy reports zero cars and zero drivers instead of failing.
	''' Clone and the Cars and Drivers setters replace these list objects rather than editing them.
	''' </summary>
	Private m_lstCars As New List(Of AUCar)
	Private m_lstDrivers As New List(Of AUDriver)

	#End Region

	#End Region


	#Region "Helper Functions"

	' Clones this instance
       Public Shadows Function Clone() As AUPolicy
		' Shadows hides the base Clone only for variables typed AUPolicy; through an InsPolicy
		' variable the base method runs instead. MemberwiseClone copies every field: immutable
		' strings and Booleans can be shared, but the Insured and the two lists would still be the
		' source's objects until the steps below replace them. Insured, Cars and Drivers must not
		' be Nothing, or the calls below raise NullReferenceException.
		Dim CopiedClass As AUPolicy = MyBase.MemberwiseClone()

           '' Deep Copy all items here (since they are value objects
           '' and not actual objects (therefore if they are changed they effect the original object as well)


           ' Do the Insured first
           CopiedClass.Insured = Insured.Clone

		' Do the Cars
		CopiedClass.Cars = New List(Of AUCar)
		' Each car is cloned into a new list, so adding, removing or editing cars on the copy
		' leaves the source untouched. List order is kept, which GetChanges relies on when it
		' pairs cars by index.
		For Each objAUCar In Cars
			CopiedClass.Cars.Add(objAUCar.Clone)
		Next

		' Do the Drivers 2nd
		CopiedClass.Drivers = New List(Of AUDriver)
		' Drivers get the same treatment, keeping their order.
		For Each objUpdAUDriver In Drivers
			CopiedClass.Drivers.Add(objUpdAUDriver.Clone)
		Next

		Return CopiedClass
	End Function

	''' <summary>
	''' Clones this instance
	''' </summary>
	''' <returns></returns>
	''' <remarks>Copy and Clone perform the same function (clone was done first and copy was added since it's more intuitive to use
	''' when thinking about the act of copying a class to a new instance. Either way is fine since they both do exactly the same thing</remarks>
	Public Shadows Function Copy() As AUPolicy
		' Just a wrapper for Clone since either syntax 
		' may be used
		Return Clone()
	End Function


       ''' <summary>
       ''' The argument is never reassigned here. The result lists base-class changes first, then AU
       ''' property changes, then driver blocks, then vehicle blocks.
       ''' </summary>
       Public Overrides Function GetChanges(ByRef oPolicy As InsPolicy) As List(Of PropertyValueChange)
           ' A missing comparison policy yields an empty list, without even the base-class
           ' changes.
           If oPolicy Is Nothing Then
               Return New List(Of PropertyValueChange)
           End If

           ' Types must match exactly, so comparing an AUPolicy with a subclass of it throws, even
           ' though the casts below would succeed.
           If Not Me.GetType Is oPolicy.GetType Then
               Throw New InvalidOperationException( _
                           String.Format( _
                   "Unable to obtain changes for this instance. The Policy passed is of a different type ({0}) when a type of {1} was expected.", _
                               oPolicy.GetType.Name, Me.GetType.Name))
           End If

           Dim lstPropValues As List(Of PropertyValueChange)
           ' Changes in inherited properties come from InsPolicy. DeclaredOnly limits the loop
           ' below to properties declared on AUPolicy, so none are reported twice.
           lstPropValues = MyBase.GetChanges(oPolicy)

           'Add on AU specific changes

           Dim arrInsPolicies As PropertyInfo() = GetType(AUPolicy).GetProperties(BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public)
           ' The loop covers the Use flags and the NumOfCars and NumOfDrivers counts. A policy
           ' with 3 cars compared with one with 2 therefore yields a NumOfCars change from 2 to 3,
           ' in addition to the vehicle blocks.
           For Each oPI In arrInsPolicies
               Select Case oPI.Name
                   ' The lists are compared item by item further down, and the name lists are only
                   ' rebuilt from them, so all four are skipped here.
                   Case "Cars", "VehicleNames"
                   ' do not do these
                   Case "Drivers", "DriverNames"
                   ' do not do these
                   Case Else
                       ' Write-only properties are skipped. Both values are compared with VB's
                       ' late-bound <> on Object; the other policy's value is recorded as the
                       ' original and this policy's as the current.
                       If Not oPI.GetGetMethod Is Nothing Then
                           If oPI.GetValue(Me, Nothing) <> oPI.GetValue(oPolicy, Nothing) Then
                               Dim oPVC As New PropertyValueChange

                               oPVC.PropertyName = oPI.Name
                               oPVC.OriginalValue = oPI.GetValue(oPolicy, Nothing)
                               oPVC.CurrentValue = oPI.GetValue(Me, Nothing)

                               lstPropValues.Add(oPVC)
                           End If
                       End If
               End Select
           Next
           arrInsPolicies = Nothing

           ' Entries carrying this text are inserted ahead of driver change blocks, to set them
           ' apart from the property changes in the flat list.
           Dim strHeader As String = "* Driver changes -------------------------------------------"

           Dim oPVC2 As New PropertyValueChange
           oPVC2.PropertyName = strHeader

           Dim lstChanges As New List(Of PropertyValueChange)

           ' Drivers are paired by position, not by identity. With 2 drivers here and 3 on the
           ' other policy, Max(1, 2) = 2, so indexes 0 to 2 are visited and index 2 takes the
           ' removed branch. With no drivers on either side the bound is -1 and the loop does not
           ' run. Inserting a driver at the front shifts every later pair, so each of them shows
           ' as changed.
           Dim intMaxDrivers As Integer = Math.Max(Me.Drivers.Count - 1, CType(oPolicy, AUPolicy).Drivers.Count - 1)
           For intIndex As Integer = 0 To intMaxDrivers
               ' The index is past this policy's list, so the other policy's driver is passed as
               ' the argument to a new AUDriver's GetChanges and its fields are listed against a
               ' blank driver.
               If intIndex > Me.Drivers.Count - 1 Then
                   ' Exists on other and not on this
                   lstPropValues.Add(oPVC2)
                   oPVC2.PropertyName = "* Removed Driver"
                   lstPropValues.Add(oPVC2)
                   oPVC2.PropertyName = strHeader
                   lstPropValues.AddRange(New AUDriver().GetChanges(CType(oPolicy, AUPolicy).Drivers(intIndex)))
               ElseIf intIndex > CType(oPolicy, AUPolicy).Drivers.Count - 1 Then
                   ' Exists on this and not on other
                   lstPropValues.Add(oPVC2)
                   oPVC2.PropertyName = "* Added Driver"
                   lstPropValues.Add(oPVC2)
                   oPVC2.PropertyName = strHeader
                   ' The index is past the other policy's list, so this policy's driver is
                   ' compared with a new AUDriver passed as the argument.
                   lstPropValues.AddRange(Me.Drivers(intIndex).GetChanges(New AUDriver))
               Else
                   ' Clearing the previous result does not lose anything, because AddRange has
                   ' already copied its entries into lstPropValues.
                   lstChanges.Clear()
                   lstChanges = Me.Drivers(intIndex).GetChanges(CType(oPolicy, AUPolicy).Drivers(intIndex))
                   ' Both drivers exist. Their block is added only when the pair differs, so
                   ' unchanged drivers add nothing to the list.
                   If lstChanges.Count > 0 Then
                       lstPropValues.Add(oPVC2)
                       lstPropValues.AddRange(lstChanges)
                   End If
               End If
           Next

           ' Vehicles use the same positional pairing as drivers, with new AUCar objects standing
           ' in for the missing side.
           strHeader = "* Vehicle changes ------------------------------------------"
           oPVC2.PropertyName = strHeader

           ' Now need to get changes to Vehicles
           Dim intMaxVehicles As Integer = Math.Max(Me.Cars.Count - 1, CType(oPolicy, AUPolicy).Cars.Count - 1)
           For intIndex As Integer = 0 To intMaxVehicles
               If intIndex > Me.Cars.Count - 1 Then
                   ' Exists on other and not on this
                   lstPropValues.Add(oPVC2)
                   oPVC2.PropertyName = "* Removed Vehicle"
                   lstPropValues.Add(oPVC2)
                   oPVC2.PropertyName = strHeader
                   lstPropValues.AddRange(New AUCar().GetChanges(CType(oPolicy, AUPolicy).Cars(intIndex)))
               ElseIf intIndex > CType(oPolicy, AUPolicy).Cars.Count - 1 Then
                   ' Exists on this and not on other
                   lstPropValues.Add(oPVC2)
                   oPVC2.PropertyName = "* Added Vehicle"
                   lstPropValues.Add(oPVC2)
                   oPVC2.PropertyName = strHeader
                   lstPropValues.AddRange(Me.Cars(intIndex).GetChanges(New AUCar))
               Else
                   lstChanges.Clear()
                   lstChanges = Me.Cars(intIndex).GetChanges(CType(oPolicy, AUPolicy).Cars(intIndex))
                   If lstChanges.Count > 0 Then
                       lstPropValues.Add(oPVC2)
                       lstPropValues.AddRange(lstChanges)
                   End If
               End If
           Next

           lstChanges.Clear()
           lstChanges = Nothing

           Return lstPropValues
       End Function

#End Region


#Region "Drivers"

#Region "Properties"
	''' <summary>
	''' Gets the Cars object.
	''' Contains Cars
	''' </summary>
	<JsonProperty(PropertyName:="Cars"), PropertyStorage(SqlDbType.Variant)>
       Public Overridable Property Cars() As List(Of AUCar)
           <DebuggerStepThrough()> Get
               ' Returns the live list, so callers that add or remove cars change this policy
               ' directly. NumOfCars and VehicleNames read it on every call.
               Return Me.m_lstCars
		End Get
           <DebuggerStepThrough()> Set(ByVal Value As List(Of AUCar))
               ' Replaces the list object. If it is set to Nothing, NumOfCars, VehicleNames, Clone
               ' and GetChanges raise NullReferenceException when they read it.
               Me.m_lstCars = Value
		End Set
	End Property

	''' <summary>
	''' Gets the Drivers object.
	''' Contains Drivers
	''' </summary>
	<JsonProperty(PropertyName:="Drivers"), PropertyStorage(SqlDbType.Variant)>
       Public Overridable Property Drivers() As List(Of AUDriver)
           <DebuggerStepThrough()> Get
               ' Returns the live list; NumOfDrivers and DriverNames read it on every call.
               Return Me.m_lstDrivers
		End Get
           <DebuggerStepThrough()> Set(ByVal Value As List(Of AUDriver))
               ' The same rule applies here: a Nothing list breaks every member that walks
               ' Drivers.
               Me.m_lstDrivers = Value
		End Set
	End Property


	''' <summary>
	''' Derived from Drivers on every read, so it is left out of JSON and XML and skipped by
	''' GetChanges.
	''' </summary>
	<JsonIgnore(), XmlIgnore()>
       Public Property DriverNames() As System.Collections.Specialized.StringCollection
           <DebuggerStepThrough()> Get
               ' Entries are numbered from 1 in list order. A deleted driver keeps its number with
               ' a placeholder, so entry n always matches Drivers(n - 1); for example, a deleted
               ' second driver gives "2. (Deleted Driver)".
               Dim lstDriversNames As New Specialized.StringCollection

               Dim intIndex As Integer = 1
               For Each Driver In Me.Drivers
                   If Driver.Deleted = True Then
                       lstDriversNames.Add(CType(intIndex, String) & ". " & "(Deleted Driver)")
                   Else
                       lstDriversNames.Add(CType(intIndex, String) & ". " & Driver.FirstName & " " & Driver.LastName)
                   End If
                   intIndex += 1
               Next

               Return lstDriversNames
           End Get
           <DebuggerStepThrough()> Set(ByVal value As System.Collections.Specialized.StringCollection)
               ' Need to do this to make this serializable for Web App
           End Set
       End Property


       <XmlIgnore(), JsonIgnore()>
       Public Property VehicleNames() As System.Collections.Specialized.StringCollection
           <DebuggerStepThrough()> Get
               ' Each entry is the 1-based position, then the year converted to text, the make and
               ' the model, separated by spaces. Deleted vehicles keep their number with a
               ' placeholder.
               Dim lstVehicleNames As New Specialized.StringCollection

               Dim intIndex As Integer = 1
               For Each Veh In Me.Cars
                   If Veh.Deleted = True Then
                       lstVehicleNames.Add(CType(intIndex, String) & ". " & "(Deleted Vehicle)")
                   Else
                       lstVehicleNames.Add(CType(intIndex, String) & ". " & CType(Veh.Year, String) & " " & Veh.Make & " " & Veh.Model)
                   End If
                   intIndex += 1
               Next

               Return lstVehicleNames
           End Get
           <DebuggerStepThrough()> Set(ByVal value As System.Collections.Specialized.StringCollection)
               ' Need to do this to make this serializable for Web App
           End Set
       End Property

#End Region
#End Region


#Region "Local Properties"

#Region "Limits"


       ''' <summary>
       ''' Only this limit has an explicit JsonProperty. The other limit properties are still
       ''' serialized under their own names, because Json.NET includes public properties by default.
       ''' </summary>
       <JsonProperty(PropertyName:="LiabBILimits")>
       Public Property LiabBILimits() As String
           <DebuggerStepThrough()> Get
               Return m_strLiabBILimits
           End Get
           <DebuggerStepThrough()> Set(ByVal value As String)
               ' Text longer than 10 characters is refused and the stored value kept, so 11
               ' characters throws ArgumentException. Nothing raises NullReferenceException from
               ' Length instead, and an empty string is accepted.
               If value.Length > 10 Then
                   Throw New ArgumentException(String.Format("The bodily injury limits of {0} is too long.", value))
               Else
                   m_strLiabBILimits = value
               End If
           End Set
       End Property

       ''' <summary>
       ''' Not serialized, so after a JSON or XML load this flag is at its initial True, whatever it
       ''' was when the policy was saved.
       ''' </summary>
       <XmlIgnore, JsonIgnore()>
       Public Property UseLiabBILimits() As Boolean
           Get
               Return m_UseLiabBILimits
           End Get
           Set(ByVal value As Boolean)
               m_UseLiabBILimits = value
               ' Turning the flag off overwrites the limit with "None"; turning it back on
               ' restores nothing. The limit setter never checks this flag, so a limit can still
               ' be set while the flag is off.
               If Not value = True Then m_strLiabBILimits = "None"
           End Set
       End Property

       ' Liability Property Damage Limit
       Public Property LiabPDLimits() As String
           <DebuggerStepThrough()> Get
               Return m_strLiabPDLimits
           End Get
           <DebuggerStepThrough()> Set(ByVal value As String)
               ' Same 10-character rule as the other limits.
               If value.Length > 10 Then
                   Throw New ArgumentException(String.Format("The property limits of {0} is too long.", value))
               Else
                   m_strLiabPDLimits = value
               End If
           End Set
       End Property

       <XmlIgnore(), JsonIgnore()>
       Public Property UseLiabPDLimits() As Boolean
           Get
               Return m_UseLiabPDLimits
           End Get
           Set(ByVal value As Boolean)
               m_UseLiabPDLimits = value
               ' Same reset to "None" as the other flags.
               If Not value = True Then m_strLiabPDLimits = "None"
           End Set
       End Property

       Public Property MedPayLimit() As String
           <DebuggerStepThrough()> Get
               Return m_strMedPayLimit
           End Get
           <DebuggerStepThrough()> Set(ByVal value As String)
               If value.Length > 10 Then
                   Throw New ArgumentException(String.Format("The medical limits of {0} is too long.", value))
               Else
                   m_strMedPayLimit = value
               End If
           End Set
       End Property

       <XmlIgnore(), JsonIgnore()>
       Public Property UseMedPayLimit() As Boolean
           Get
               Return m_UseMedPayLimit
           End Get
           Set(ByVal value As Boolean)
               m_UseMedPayLimit = value
               If Not value = True Then m_strMedPayLimit = "None"
           End Set
       End Property


       ''' <summary>
       ''' Stored as a plain flag. Nothing here ties it to the car list, so a non-owner policy can
       ''' still hold cars.
       ''' </summary>
       <PropertyStorage(SqlDbType.Bit)>
       Public Overridable Property NonOwner() As Boolean
           <DebuggerStepThrough()> Get
               Return Me.m_bNonOwner
           End Get
           <DebuggerStepThrough()> Set(ByVal Value As Boolean)
               Me.m_bNonOwner = Value
           End Set
       End Property


       ''' <summary>
       ''' Computed from the list rather than stored, so it cannot drift from Cars. As a declared
       ''' property with a getter, it also takes part in the GetChanges comparison.
       ''' </summary>
       <PropertyStorage(SqlDbType.Int)>
       Public Overridable ReadOnly Property NumOfCars() As Integer
           <DebuggerStepThrough()> Get
               Return Me.Cars.Count
           End Get
       End Property


       ''' <summary>
       ''' Follows the driver list the same way NumOfCars follows Cars.
       ''' </summary>
       <PropertyStorage(SqlDbType.Int)>
       Public Overridable ReadOnly Property NumOfDrivers() As Integer
           <DebuggerStepThrough()> Get
               Return Me.Drivers.Count
           End Get
       End Property

       Public Property PIPLimit() As String
           <DebuggerStepThrough()> Get
               Return m_strPIPLimit
           End Get
           <DebuggerStepThrough()> Set(ByVal value As String)
               If value.Length > 10 Then
                   Throw New ArgumentException(String.Format("The pip limits of {0} is too long.", value))
               Else
                   m_strPIPLimit = value
               End If
           End Set
       End Property

       <JsonIgnore(), XmlIgnore()>
       Public Property UsePIPLimit() As Boolean
           Get
               Return m_UsePIPLimit
           End Get
           Set(ByVal value As Boolean)
               m_UsePIPLimit = value
               ' Setting False discards any PIP limit already entered.
               If Not value = True Then m_strPIPLimit = "None"
           End Set
       End Property

       Public Property UninsBILimits() As String
           <DebuggerStepThrough()> Get
               Return m_strUninsBILimits
           End Get
           <DebuggerStepThrough()> Set(ByVal value As String)
               If value.Length > 10 Then
                   Throw New ArgumentException(String.Format("The uninsured bodily injury limits of {0} is too long.", value))
               Else
                   m_strUninsBILimits = value
               End If
           End Set
       End Property

       <XmlIgnore(), JsonIgnore()>
       Public Property UseUninsBILimits() As Boolean
           Get
               Return m_UseUninsBILimits
           End Get
           Set(ByVal value As Boolean)
               m_UseUninsBILimits = value
               If Not value = True Then m_strUninsBILimits = "None"
           End Set
       End Property


       ' Uninsured Property Damage Limit
       Public Property UninsPDLimits() As String
           <DebuggerStepThrough()> Get
               Return m_strUninsPDLimits
           End Get
           <DebuggerStepThrough()> Set(ByVal value As String)
               ' Length is checked before storing, so a refused value leaves the previous limit in
               ' place.
               If value.Length > 10 Then
                   Throw New ArgumentException(String.Format("The uninsured property damage limits of {0} is too long.", value))
               Else
                   m_strUninsPDLimits = value
               End If
           End Set
       End Property

       <XmlIgnore(), JsonIgnore()>
       Public Property UseUninsPDLimits() As Boolean
           Get
               Return m_UseUninsPDLimits
           End Get
           Set(ByVal value As Boolean)
               m_UseUninsPDLimits = value
               If Not value = True Then m_strUninsPDLimits = "None"
           End Set
       End Property


       Public Property UnderinsBILimits() As String
           <DebuggerStepThrough()> Get
               Return m_strUnderinsBILimits
           End Get
           <DebuggerStepThrough()> Set(ByVal value As String)
               If value.Length > 10 Then
                   Throw New ArgumentException(String.Format("The underinsured bodily injury limits of {0} is too long.", value))
               Else
                   m_strUnderinsBILimits = value
               End If
           End Set
       End Property

       <XmlIgnore(), JsonIgnore()>
       Public Property UseUnderinsBILimits() As Boolean
           Get
               Return m_UseUnderinsBILimits
           End Get
           Set(ByVal value As Boolean)
               m_UseUnderinsBILimits = value
               If Not value = True Then m_strUnderinsBILimits = "None"
           End Set
       End Property

       Public Property UnderinsPDLimits() As String
           <DebuggerStepThrough()> Get
               Return m_strUnderinsPDLimits
           End Get
           <DebuggerStepThrough()> Set(ByVal value As String)
               If value.Length > 10 Then
                   Throw New ArgumentException(String.Format("The underinsured property damage limits of {0} is too long.", value))
               Else
                   m_strUnderinsPDLimits = value
               End If
           End Set
       End Property

       <JsonIgnore(), XmlIgnore()>
       Public Property UseUnderinsPDLimits() As Boolean
           Get
               Return m_UseUnderinsPDLimits
           End Get
           Set(ByVal value As Boolean)
               ' The last of the eight flag pairs, with the same reset rule.
               m_UseUnderinsPDLimits = value
               If Not value = True Then m_strUnderinsPDLimits = "None"
           End Set
       End Property


#End Region


#End Region


#Region "XML and JSON serialization"

       ''' <summary>
       ''' Works as a factory: the current instance is neither read nor changed, and the result is a
       ''' new AUPolicy read from the text. The root element must match the class's XmlRoot, and
       ''' malformed XML makes Deserialize throw InvalidOperationException.
       ''' </summary>
       Public Function FromXML(ByVal xml As String) As IManageable

           Dim objStringReader As New IO.StringReader(xml)
           Dim objDeserializer As System.Xml.Serialization.XmlSerializer

           objDeserializer = New System.Xml.Serialization.XmlSerializer(GetType(AUPolicy))

           Dim objClassToReturn As IManageable


           objClassToReturn = CType(objDeserializer.Deserialize(objStringReader), IManageable)

           Return objClassToReturn
       End Function

       ''' <summary>
       ''' Builds XML from the JSON form instead of using XmlSerializer. Which members appear, and
       ''' their names, therefore follow the Json attributes rather than the Xml ones.
       ''' </summary>
       Public Function ToXML() As String

           Dim json = Newtonsoft.Json.JsonConvert.SerializeObject(Me, Newtonsoft.Json.Formatting.Indented)
           Dim doc As Xml.Linq.XNode = Newtonsoft.Json.JsonConvert.DeserializeXNode(json)

           Return doc.ToString

       End Function

       ''' <summary>
       ''' Also a factory returning a new policy. The limit setters run during loading, so a saved
       ''' limit over 10 characters makes deserialization fail, and the Use flags come back as True.
       ''' </summary>
       Public Function FromJSON(ByVal json As String) As AUPolicy
           Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of AUPolicy)(json)
       End Function

       ''' <summary>
       ''' Indented output with the inherited members, the limit strings, NonOwner, the read-only
       ''' counts and the car and driver lists, but without the Use flags or the name lists.
       ''' </summary>
       Public Function ToJSON() As String
           Return Newtonsoft.Json.JsonConvert.SerializeObject(Me, Newtonsoft.Json.Formatting.Indented)
       End Function

#End Region

End Class
