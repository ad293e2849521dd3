' Holds one person's or business's record in memory: names, addresses, phones, identity numbers,
' licensing and occupation details, and a link to an insurance policy. The class attributes and
' each PropertyStorage attribute tie the record and its properties to the tblPerson table with a
' SQL type and size, and RecordID is the key field. Clone and Copy produce a copy whose Policy is
' cloned separately. GetChanges compares two Person objects property by property through
' reflection. Age is computed on read, from DOB and, when a policy is attached, that policy's
' effective date.
Imports System.Reflection
Imports PRISATRO.Utilities
Imports PRISATRO.Utilities.Database
Imports System.Xml.Serialization
Imports Newtonsoft.Json

''' <summary>
''' ClassStorage names the tblPerson table, and DebuggerDisplay shows each instance in the debugger
''' as its RecordID and FullName joined by a colon.
''' </summary>
<Serializable(), XmlRoot(ElementName:="Person"), ClassStorage("tblPerson"), DebuggerDisplay("{RecordID}:{FullName}")>
<XmlType(Namespace:="http://www.records-hub.example/data", TypeName:="Person", AnonymousType:=False)>
Public Class Person
    Inherits BaseStoredRecord

    ''' <summary>
    ''' Backing field for AgencyBuzzID, initialised from Guid.Empty converted to text.
    ''' </summary>
    Private m_AgencyBuzzID As String = Guid.Empty.ToString

    ''' <summary>
    ''' Builds the copy in two steps, so it shares no InsPolicy instance with the source while every
    ''' other field keeps its copied value.
    ''' </summary>
    Public Overloads Function Clone() As Person

        ' MemberwiseClone copies every field as it stands, including RecordID and the deleted
        ' flag, so the clone keeps the same key value and would address the same row. Reference
        ' fields would still point at the source's objects.
        Dim clonedPerson As Person = MyBase.MemberwiseClone()
        
        ' Policy is the only reference field replaced here; a Nothing policy stays Nothing in the
        ' clone.
        If (Not Me.Policy Is Nothing) Then
            clonedPerson.Policy = Me.Policy.Clone
        End If

        Return clonedPerson
        
    End Function
    
    ''' <summary>
    ''' Gives exactly the result of Clone, with the same separately cloned Policy.
    ''' </summary>
    Public Function Copy () As Person
    
        Return Me.Clone
        
    End Function
    
    ''' <summary>
    ''' Only sets the flag that Deleted reads back. Nothing is removed from the object or from
    ''' storage by this call itself.
    ''' </summary>
    <DebuggerStepThrough()>
    Public Overloads Sub Delete()

        Me.m_bDeleted = True

    End Sub
    
    ''' <summary>
    ''' Returns one entry for each readable property whose value differs between the two objects,
    ''' with oPerson treated as the original and this instance as the current state. A Nothing
    ''' argument gives an empty list rather than an error.
    ''' </summary>
    Public Function GetChanges(ByRef oPerson As Person) As List(Of PropertyValueChange)
    
        If (oPerson Is Nothing) Then Return New List(Of PropertyValueChange)
        
        Dim changes As New List(Of PropertyValueChange)
        
        ' GetProperties returns the public properties, inherited ones included. The computed Age
        ' property is readable, so it is compared as well.
        For Each propInfo As PropertyInfo In GetType(Person).GetProperties()
		        	
            Dim propertyName As String = propInfo.Name
            
            Select Case propertyName
            
              ' FullName is skipped because it is built from FirstName and LastName, which are
              ' compared on their own. Policy is an object reference and is also left out, so a
              ' changed policy never appears in the list.
              Case "FullName", "Policy"
              
              Case Else
            
                ' Properties without a getter cannot be read through GetValue, so they are passed
                ' over.
                If Not propInfo.GetGetMethod() Is Nothing Then
                
                    ' Both values are boxed as Object, so the <> test follows VB's late-bound
                    ' comparison rules for their runtime types.
                    If propInfo.GetValue(Me, Nothing) <> propInfo.GetValue(oPerson, Nothing) Then
                        
                        Dim changeValue As PropertyValueChange = Nothing
                        
                        ' For example, if oPerson.City is "A" and this City is "B", the entry gets
                        ' PropertyName "City", OriginalValue "A" and CurrentValue "B".
                        changeValue.PropertyName = propInfo.Name
                        changeValue.OriginalValue = propInfo.GetValue(oPerson, Nothing)
                        changeValue.CurrentValue = propInfo.GetValue(Me, Nothing)
                          
                        changes.Add(changeValue)
                        
                    End If
                    
                End If
		            
            End Select
            
        Next

        ' Entries come out in the order GetProperties returns the properties, which is not
        ' guaranteed to match the declaration order.
        Return changes

    End Function
    
    ''' <summary>
    ''' Left out of XML and JSON serialization and carries no PropertyStorage attribute, unlike the
    ''' stored properties below.
    ''' </summary>
    <XmlIgnore(), JsonIgnore()> _
    Public Overridable Property AgencyBuzzID As String
    	<DebuggerStepThrough()> Get
            Return Me.m_AgencyBuzzID
        End Get
        Set(value As String)
            Me.m_AgencyBuzzID = value
        End Set
    End Property
        
    Private m_bDeleted As Boolean = False
    Public Overridable Property Deleted() As Boolean
        <DebuggerStepThrough()> Get
            Return Me.m_bDeleted
        End Get
        <DebuggerStepThrough()> Set(value As Boolean)
            ' Unlike Delete, the setter can also clear the flag.
            Me.m_bDeleted = value
        End Set
    End Property

    Private m_strBusinessName As String = String.Empty
    ''' <summary>
    ''' For Businesses: the Business name 
    ''' MaxLength 75
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=75)> _
    Public Overridable Property BusinessName As String
        <DebuggerStepThrough()> Get
            Return Me.m_strBusinessName
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strBusinessName = value
        End Set
    End Property
    
    ''' <summary>
    ''' Joins FirstName and LastName with one space, even when either part is empty. No trimming is
    ''' done.
    ''' </summary>
    Public Overridable ReadOnly Property FullName As String
    	<DebuggerStepThrough()> Get
            Return $"{FirstName} {LastName}"
        End Get
    End Property

    Private m_strDriverLicenseNumber As String = String.Empty
    ''' <summary>
    ''' Stored with room for 256 characters, the same size as SSN.
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=256)>
    Public Overridable Property DrvLicenseNumber() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strDriverLicenseNumber
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strDriverLicenseNumber = value
        End Set
    End Property

    Private m_strSex As String = "Male"
    Public Overridable Property Sex As String
        <DebuggerStepThrough()> Get
            Return Me.m_strSex
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strSex = value
        End Set
    End Property


    Private m_strAddress1 As String = String.Empty
    ''' <summary>
    ''' Address of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=100)> _
    Public Overridable Property Address1() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strAddress1
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strAddress1 = value
        End Set
    End Property

    Private m_strAddress2 As String = String.Empty
    ''' <summary>
    ''' Address 2 of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=100)> _
    Public Overridable Property Address2() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strAddress2
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strAddress2 = value
        End Set
    End Property

    Private m_strCity As String = String.Empty
    ''' <summary>
    ''' City of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=75)> _
    Public Overridable Property City() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strCity
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strCity = value
        End Set
    End Property

    Private m_strState As String = String.Empty
    ''' <summary>
    ''' State of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=50)> _
    Public Overridable Property State() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strState
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strState = value
        End Set
    End Property

    Private m_strZipCode As String = String.Empty
    ''' <summary>
    ''' Zipcode of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=10)> _
    Public Overridable Property ZipCode() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strZipCode
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strZipCode = value
        End Set
    End Property

    Private m_strMailingAddress1 As String = String.Empty
    ''' <summary>
    ''' Mailing address of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=100)> _
    Public Overridable Property MailingAddress1() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strMailingAddress1
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strMailingAddress1 = value
        End Set
    End Property

    Private m_strMailingAddress2 As String = String.Empty
    ''' <summary>
    ''' Mailing address 2 of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=100)> _
    Public Overridable Property MailingAddress2() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strMailingAddress2
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strMailingAddress2 = value
        End Set
    End Property

    Private m_strMailingCity As String = String.Empty
    ''' <summary>
    ''' Mailing city of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=75)> _
    Public Overridable Property MailingCity() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strMailingCity
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strMailingCity = value
        End Set
    End Property

    Private m_strMailingState As String = String.Empty
    ''' <summary>
    ''' Mailing state of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=50)> _
    Public Overridable Property MailingState() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strMailingState
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strMailingState = value
        End Set
    End Property

    Private m_strMailingZipCode As String = String.Empty
    ''' <summary>
    ''' Mailing zipcode of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=10)> _
    Public Overridable Property MailingZipCode() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strMailingZipCode
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strMailingZipCode = value
        End Set
    End Property


    ''' <summary>
    ''' Stays separate from Policy: assigning a Policy does not change this value, and changing this
    ''' value does not load a Policy.
    ''' </summary>
    Private m_iPolicyLinkID As Integer = PRISATROConstants.InvalidNum
    ''' <summary>
    ''' Holds the RecordID of the linked InsPolicy. It stays at PRISATROConstants.InvalidNum until a link
    ''' is set and is independent of the Policy object held in memory.
    ''' </summary>
    <PropertyStorage(SqlDbType.Int, ForeignKeyClassType:=GetType(InsPolicy))> _
    Public Overridable Property PolicyLinkID As Integer
        <DebuggerStepThrough()> Get
            Return Me.m_iPolicyLinkID
        End Get
        <DebuggerStepThrough()> Set(value As Integer)
            Me.m_iPolicyLinkID = value
        End Set
    End Property

    Private m_strFirstName As String = String.Empty
    ''' <summary>
    ''' First name of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=50)> _
    Public Overridable Property FirstName() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strFirstName
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strFirstName = value
        End Set
    End Property


    Private m_strLastName As String = String.Empty
    ''' <summary>
    ''' Last name of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=50)> _
    Public Overridable Property LastName() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strLastName
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strLastName = value
        End Set
    End Property

    Private m_strLicensePeriod As String = String.Empty
    Public Overridable Property LicensePeriod As String
        <DebuggerStepThrough()> Get
            Return Me.m_strLicensePeriod
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strLicensePeriod = value
        End Set
    End Property

    Private m_strPhone As String = String.Empty
    ''' <summary>
    ''' Phone number of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=25)> _
    Public Overridable Property Phone() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strPhone
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strPhone = value
        End Set
    End Property

    Private m_strWorkPhone As String = String.Empty
    ''' <summary>
    ''' Work phone number of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=25)> _
    Public Overridable Property WorkPhone() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strWorkPhone
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strWorkPhone = value
        End Set
    End Property

    Private m_strWorkPhoneExt As String = String.Empty
    ''' <summary>
    ''' Work phone extension of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=15)> _
    Public Overridable Property WorkPhoneExt() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strWorkPhoneExt
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strWorkPhoneExt = value
        End Set
    End Property

    Private m_strCellPhone As String = String.Empty
    ''' <summary>
    ''' Cell phone of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=25)> _
    Public Overridable Property CellPhone() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strCellPhone
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strCellPhone = value
        End Set
    End Property

    ''' <summary>
    ''' Declared with a 256-character size, well above the other text fields.
    ''' </summary>
    Private m_strSSN As String = String.Empty
    ''' <summary>
    ''' Social security number of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=256)> _
    Public Overridable Property SSN() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strSSN
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strSSN = value
        End Set
    End Property

    Private m_strFaxNumber As String = String.Empty
    ''' <summary>
    ''' Fax number of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=25)> _
    Public Overridable Property FaxNumber() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strFaxNumber
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strFaxNumber = value
        End Set
    End Property

    Private m_strEmailAddress As String = String.Empty
    ''' <summary>
    ''' Email Address of person
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=75)> _
    Public Overridable Property EmailAddress() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strEmailAddress
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strEmailAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as a SQL bit column.
    ''' </summary>
    Private m_bIsACompany As Boolean = False
    <PropertyStorage(SqlDbType.Bit)> _
    Public Overridable Property IsACompany() As Boolean
        <DebuggerStepThrough()> Get
            Return Me.m_bIsACompany
        End Get
        <DebuggerStepThrough()> Set(value As Boolean)
            Me.m_bIsACompany = value
        End Set
    End Property

    ''' <summary>
    ''' Each new instance starts with the date part of IPTime.LocalTime moved back thirty years, so
    ''' a record whose DOB is never set reports an age of about 30.
    ''' </summary>
    Private m_dtDOB As DateTime = IPTime.LocalTime.Date.AddYears(-30)
    <PropertyStorage(SqlDbType.DateTime)> _
    Public Overridable Property DOB() As DateTime
        <DebuggerStepThrough()> Get
            Return Me.m_dtDOB
        End Get
        <DebuggerStepThrough()> Set(value As DateTime)
            Me.m_dtDOB = value
        End Set
    End Property

    ''' <summary>
    ''' Declared with a SqlDbType.Variant storage attribute. Clone replaces it with its own clone,
    ''' Age reads its EffectiveDate, and GetChanges skips it.
    ''' </summary>
    Private m_Policy As InsPolicy = Nothing
    <PropertyStorage(SqlDbType.Variant)> _
    Public Overridable Property Policy() As InsPolicy
        <DebuggerStepThrough()> Get
            Return Me.m_Policy
        End Get
        <DebuggerStepThrough()> Set(value As InsPolicy)
            Me.m_Policy = value
        End Set
    End Property
    
    ''' <summary>
    ''' Whole years between DOB and a reference date. The reference date is the policy's effective
    ''' date when one is attached and valid, otherwise the current local time.
    ''' </summary>
    Public Overridable ReadOnly Property Age As Integer
        <DebuggerStepThrough()> Get
            
            Dim dateToCheck As DateTime = IPTime.LocalTime
            
            ' An invalid DOB, as judged by PRISATROConstants.IsValidDate, yields 0 instead of a
            ' computed age.
            If Not PRISATROConstants.IsValidDate(Me.DOB) Then Return 0
            
            ' A policy whose EffectiveDate fails IsValidDate is ignored, and the current time is
            ' used instead.
            If (Not Me.Policy Is Nothing AndAlso PRISATROConstants.IsValidDate(Me.Policy.EffectiveDate)) Then
                dateToCheck = Me.Policy.EffectiveDate
            End If
            
            ' Subtracting years alone overcounts by one when the birthday has not yet come in the
            ' reference year. The next test corrects that.
            Dim dtAge As Integer = dateToCheck.Year - Me.DOB.Year
            
            ' Example: born in June and checked in March thirty-four years later. dtAge starts at
            ' 34, DOB plus 34 years falls in June, after the March check date, so the result is
            ' 33. A 29 February DOB moves to 28 February in a non-leap year, so the birthday
            ' counts as reached on that day.
            If Me.DOB.AddYears(dtAge) > dateToCheck Then
                dtAge = dtAge - 1
            End If
            
            Return dtAge
            
        End Get
    End Property

    ''' <summary>
    ''' Field initializers run right after MyBase.New returns. A new Person therefore starts with
    ''' Sex "Male", Marital "Single", Relation "Insured", the derived DOB default, and both RecordID
    ''' and PolicyLinkID at PRISATROConstants.InvalidNum.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    Private m_strMarital As String = "Single"
    ''' <summary>
    ''' Storage for this property is declared one character wide.
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=1)> _
    Public Overridable Property Marital As String
        <DebuggerStepThrough()> Get
            Return Me.m_strMarital
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            Me.m_strMarital = value
        End Set
    End Property

    Private m_strRelation As String = "Insured"
    ''' <summary>
    ''' Storage for this property is declared one character wide, like Marital.
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=1)> _
    Public Overridable Property Relation As String
        <DebuggerStepThrough()> Get
            Return Me.m_strRelation
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            Me.m_strRelation = value
        End Set
    End Property

    Private m_strStateLicensed As String = String.Empty
    ''' <summary>
    ''' Storage for this property is declared two characters wide.
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=2)> _
    Public Overridable Property StateLicensed As String
        <DebuggerStepThrough()> Get
            Return Me.m_strStateLicensed
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_strStateLicensed = value
        End Set
    End Property

    Private m_Occupation As String = String.Empty
    ''' <summary>
    ''' Storage for this property is declared fifteen characters wide.
    ''' </summary>
    <PropertyStorage(SqlDbType.VarChar, Size:=15)> _
    Public Overridable Property Occupation As String
        <DebuggerStepThrough()> Get
            Return Me.m_Occupation
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_Occupation = value
        End Set
    End Property

    Private m_IndustryDesc As String = String.Empty
    <PropertyStorage(SqlDbType.VarChar, Size:=50)> _
    Public Overridable Property IndustryDesc As String
        <DebuggerStepThrough()> Get
            Return Me.m_IndustryDesc
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_IndustryDesc = value
        End Set
    End Property

    Private m_EducationLevel As String = String.Empty
    <PropertyStorage(SqlDbType.VarChar, Size:=40)>
    Public Overridable Property EducationLevel As String
        <DebuggerStepThrough()> Get
            Return Me.m_EducationLevel
        End Get
        <DebuggerStepThrough()> Set(value As String)
            Me.m_EducationLevel = value
        End Set
    End Property
    
	''' <summary>
	''' Kept in the same way as CellPhone, with the same 25-character storage size.
	''' </summary>
	Private m_strOtherCellPhone As String = String.Empty
	<PropertyStorage(SqlDbType.VarChar, Size:=25)> _
	Public Overridable Property OtherCellPhone() As String
		<DebuggerStepThrough()> Get
			Return Me.m_strOtherCellPhone
		End Get
		<DebuggerStepThrough()> Set(ByVal value As String)
			Me.m_strOtherCellPhone = value
		End Set
	End Property

    ''' <summary>
    ''' Overrides the base class's RecordID with its own backing field and storage attribute, so the
    ''' key value lives in this field rather than in the base class.
    ''' </summary>
    Private m_recordID As Integer = PRISATROConstants.InvalidNum
    ''' <summary>
    ''' Marked as the key field, so storage identifies the row in tblPerson by this value. It starts
    ''' at PRISATROConstants.InvalidNum.
    ''' </summary>
    <PropertyStorage(SqlDbType.Int, IsKeyField:=True)>
    Public Overrides Property RecordID As Integer
        <DebuggerStepThrough()> Get
            Return Me.m_recordID
        End Get
        <DebuggerStepThrough()> Set(value As Integer)
            Me.m_recordID = value
        End Set
    End Property

End Class
