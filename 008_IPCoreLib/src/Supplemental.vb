' Describes one stored file or object: its file name, description, object and owner types, owner
' ID, MD5 hash, key bytes, upload and cloud flags, and the workstation, agent and IP address
' recorded with it. Most property setters store the value and then raise PropertyChanged through
' NotifyPropertyChanged, so listeners are told after each assignment. The class implements
' IManageable for the record ID, the dates, the deletion fields, the upload and cloud flags, and
' XML conversion. That conversion round-trips through XmlSerializer on the runtime type. Each
' constructor presets only some fields, and the rest keep the initializers in the variables
' region.
Imports Newtonsoft.Json
Imports System.ComponentModel

<Serializable()>
Public Class Supplemental
    Implements IManageable
    Implements INotifyPropertyChanged

#Region "Variables (PERSISTED)"

    ''' <summary>
    ''' Starts at -1 unless the setter or a constructor taking recordID replaces it.
    ''' </summary>
    Protected _RecordID As Integer = -1    'Used as FK from Tbl_Supplemental
    ''' <summary>
    ''' IPTime.Now is read for each new instance. The five-argument constructor then overwrites
    ''' DateCreated with its own argument.
    ''' </summary>
    Protected _DateCreated As Date = IPTime.Now
    Protected _DateModified As Date = IPTime.Now
    'Implements IManageable.DeletedBy
    Private _DeletedBy As Integer = 0
    'Implements IManageable.Deleted
    Private _Deleted As Boolean = False
    Private _Description As String = String.Empty
    Protected _EmailUIDL As String = String.Empty
    ''' <summary>
    ''' With these defaults, a parameterless instance describes an Image owned by a Customer, in the
    ''' Inbox folder, with OwnerID -1.
    ''' </summary>
    Private _EmailFolder As Supplemental.EmailFolders = Supplemental.EmailFolders.Inbox
    Protected _FileName As String = String.Empty
    Private _ObjectName As String = String.Empty
    Protected _ObjectType As Supplemental.ObjectTypes = Supplemental.ObjectTypes.Image
    Protected _OwnerID As Integer = -1
    Protected _OwnerType As Supplemental.OwnerTypes = Supplemental.OwnerTypes.Customer
    Protected _Md5Hash As String = String.Empty             'used to check duplicates
    ''' <summary>
    ''' Nothing until assigned. The getter hands out this same array, so changing its bytes alters
    ''' the object without raising PropertyChanged.
    ''' </summary>
    Protected _PrivateKey As Byte() = Nothing
    Private _UploadComplete As Boolean = False        'owner created and file uploaded
    Private _Workstation As String = String.Empty
    Private _AgentID As Integer = -1
    Private _IPAddress As String = String.Empty
    ''' <summary>
    ''' Has no initializer, so it starts as False.
    ''' </summary>
    Private _UploadCompleteNull As Boolean
    Protected _FileInCloud As Boolean = False
#End Region

#Region "Constructors"

    ''' <summary>
    ''' XmlSerializer in FromXML needs this constructor. It leaves every field at its initializer.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Sub New(ByVal recordID As Integer)
        Me._RecordID = recordID
    End Sub
    Public Sub New(ByVal description As String)
        Me._Description = description
    End Sub
    Public Sub New(ByVal recordID As Integer, ByVal description As String)
        Me._RecordID = recordID
        Me._Description = description
    End Sub
    ''' <summary>
    ''' Sets the owner, both types, the file name and the creation date. RecordID stays -1 and
    ''' Description stays empty.
    ''' </summary>
    Public Sub New(ByVal ownerID As Integer, ByVal ownerType As OwnerTypes, ByVal objectType As ObjectTypes, ByVal fileName As String, ByVal dateCreated As Date)
        Me._OwnerID = ownerID
        Me._OwnerType = ownerType
        Me._ObjectType = objectType
        Me._FileName = fileName
        Me._DateCreated = dateCreated
    End Sub
#End Region

#Region "Public Properties (PERSISTED)"


    ''' <summary>Implements IManageable.RecordID</summary>
    Public Property RecordID() As Integer Implements IManageable.RecordID
        Get
            Return Me._RecordID
        End Get
        Set(ByVal value As Integer)
            ' The value is stored before the event is raised, so a handler that reads RecordID
            ' sees the new value. The event fires even when the value is unchanged.
            Me._RecordID = value
            Me.NotifyPropertyChanged("RecordID")
        End Set
    End Property
    ''' <summary>Implements IManageable.DateCreated</summary>
    Public Property DateCreated() As Date Implements IManageable.DateCreated
        Get
            Return Me._DateCreated
        End Get
        Set(ByVal value As Date)
            Me._DateCreated = value
            Me.NotifyPropertyChanged("DateCreated")
        End Set
    End Property
    ''' <summary>Implements IManageable.DateModified</summary>
    Public Property DateModified() As Date Implements IManageable.DateModified
        Get
            Return Me._DateModified
        End Get
        Set(ByVal value As Date)
            Me._DateModified = value
            Me.NotifyPropertyChanged("DateModified")
        End Set
    End Property
    ''' <summary>Implements IManageable.DeletedBy</summary>
    Public Property DeletedBy() As Integer Implements IManageable.DeletedBy
        'This is always saved, even for non deleted records
        Get
            Return Me._DeletedBy
        End Get
        Set(ByVal value As Integer)
            Me._DeletedBy = value
            Me.NotifyPropertyChanged("DeletedBy")
        End Set
    End Property
    ''' <summary>Implements IManageable.Deleted</summary>
    Public Property Deleted() As Boolean Implements IManageable.Deleted
        'This value is always saved, event for non deleted records
        Get
            Return Me._Deleted
        End Get
        Set(ByVal value As Boolean)
            Me._Deleted = value
            Me.NotifyPropertyChanged("Deleted")
        End Set
    End Property
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            Me._Description = value
            Me.NotifyPropertyChanged("Description")
        End Set
    End Property

    Public Property EmailUIDL() As String
        Get
            Return Me._EmailUIDL
        End Get
        Set(ByVal value As String)
            Me._EmailUIDL = value
            Me.NotifyPropertyChanged("EmailUIDL")
        End Set
    End Property
    Public Property EmailFolder() As Supplemental.EmailFolders
        Get
            Return Me._EmailFolder
        End Get
        Set(ByVal value As Supplemental.EmailFolders)
            Me._EmailFolder = value
            Me.NotifyPropertyChanged("EmailFolder")
        End Set
    End Property
    Public Property FileName() As String
        Get
            Return Me._FileName
        End Get
        Set(ByVal value As String)
            Me._FileName = value
            Me.NotifyPropertyChanged("FileName")
        End Set
    End Property
    Public Property ObjectName() As String
        Get
            Return Me._ObjectName
        End Get
        Set(ByVal value As String)
            Me._ObjectName = value
            Me.NotifyPropertyChanged("ObjectName")
        End Set
    End Property
    Public Property ObjectType() As Supplemental.ObjectTypes
        Get
            Return Me._ObjectType
        End Get
        Set(ByVal value As Supplemental.ObjectTypes)
            Me._ObjectType = value
            Me.NotifyPropertyChanged("ObjectType")
        End Set
    End Property
    Public Property OwnerID() As Integer
        Get
            Return Me._OwnerID
        End Get
        Set(ByVal value As Integer)
            Me._OwnerID = value
            Me.NotifyPropertyChanged("OwnerID")
        End Set
    End Property
    Public Property OwnerType() As Supplemental.OwnerTypes
        Get
            Return Me._OwnerType
        End Get
        Set(ByVal value As Supplemental.OwnerTypes)
            Me._OwnerType = value
            Me.NotifyPropertyChanged("OwnerType")
        End Set
    End Property
    Public Property Md5Hash() As String
        Get
            Return Me._Md5Hash
        End Get
        Set(ByVal value As String)
            Me._Md5Hash = value
            Me.NotifyPropertyChanged("Md5Hash")
        End Set
    End Property
    Public Property PrivateKey() As Byte()
        Get
            Return Me._PrivateKey
        End Get
        Set(ByVal value As Byte())
            Me._PrivateKey = value
            Me.NotifyPropertyChanged("PrivateKey")
        End Set
    End Property
    ''' <summary>
    ''' Backs IManageable.UpLoadComplete. The field's casing differs from the property's, but the
    ''' event carries the property's name.
    ''' </summary>
    Public Property UpLoadComplete() As Boolean Implements IManageable.UpLoadComplete
        Get
            Return Me._UploadComplete
        End Get
        Set(ByVal value As Boolean)
            Me._UploadComplete = value
            Me.NotifyPropertyChanged("UpLoadComplete")
        End Set
    End Property
    Public Property Workstation() As String
        Get
            Return Me._Workstation
        End Get
        Set(ByVal value As String)
            Me._Workstation = value
            Me.NotifyPropertyChanged("Workstation")
        End Set
    End Property
    ''' <summary>
    ''' The event name is Agentid in exactly this casing, so handlers that compare property names
    ''' must use it as written.
    ''' </summary>
    Public Property Agentid() As Integer
        Get
            Return Me._AgentID
        End Get
        Set(ByVal value As Integer)
            Me._AgentID = value
            Me.NotifyPropertyChanged("Agentid")
        End Set
    End Property
    Public Property IPAddress() As String
        Get
            Return Me._IPAddress
        End Get
        Set(ByVal value As String)
            Me._IPAddress = value
            Me.NotifyPropertyChanged("IPAddress")
        End Set
    End Property
    ''' <summary>
    ''' The only setter here that raises no PropertyChanged, so listeners are not told when this
    ''' flag changes.
    ''' </summary>
    Public Property UploadCompleteNull() As Boolean
        Get
            Return Me._UploadCompleteNull
        End Get
        Set(ByVal value As Boolean)
            Me._UploadCompleteNull = value
        End Set
    End Property
    Public Property FileInCloud() As Boolean Implements IManageable.FileInCloud
        Get
            Return Me._FileInCloud
        End Get
        Set(ByVal value As Boolean)
            Me._FileInCloud = value
            Me.NotifyPropertyChanged("uploadedInCloud")
        End Set
    End Property


#End Region

#Region "Public Functions"

#Region "Enumerations"

    ''' <summary>
    ''' Every member is given an explicit number, so a member's value does not depend on where it
    ''' sits in the list.
    ''' </summary>
    Public Enum ObjectTypes As Integer
        DownloadSummary = 0
        Email = 1
        Form = 2
        Image = 3
        Letter = 4
        Logo = 5
        Miscellaneous = 3
        Signature = 6
        LetterTemplate = 7
    End Enum

    ''' <summary>
    ''' None is -1, so OwnerTypes(-1) is a named value, though new instances still default to
    ''' Customer.
    ''' </summary>
    Public Enum OwnerTypes As Integer
        None = -1
        Agent = 0
        Policy = 1
        Company = 2
        Location = 3
        Customer = 4
    End Enum

    ''' <summary>
    ''' No explicit values are given: Inbox is 0, Sent_Items 1 and Deleted_Items 2, and inserting a
    ''' member would renumber every member after it.
    ''' </summary>
    Public Enum EmailFolders
        Inbox
        Sent_Items
        Deleted_Items
    End Enum
#End Region

#Region "Overrides"

    ''' <summary>
    ''' Returns String.Empty unless a constructor or the setter supplied a description, and Nothing
    ''' if Nothing was assigned.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me._Description
    End Function


#End Region

#Region "IManageable Methods"


    ''' <summary>
    ''' Builds a new object from the XML without changing this one. The serializer runs the setters,
    ''' so the new object raises PropertyChanged as each property is set, before any handler can be
    ''' attached.
    ''' </summary>
    Public Function FromXML(ByVal xml As String) As IManageable Implements IManageable.FromXML
        Return DirectCast(New Xml.Serialization.XmlSerializer(Me.GetType).Deserialize(New IO.StringReader(xml)), Supplemental)
    End Function

    Public Function ToXML() As String Implements IManageable.ToXML
        ' StringWriter reports UTF-16, so the XML declaration in the result says utf-16, however
        ' the text is saved later.
        Dim stringWriter As New IO.StringWriter
        ' Uses the runtime type, so a subclass's own public properties are written too, and
        ' FromXML on that same type reads them back.
        Dim xmlizer As New Xml.Serialization.XmlSerializer(Me.GetType)
        xmlizer.Serialize(stringWriter, Me)
        Return stringWriter.ToString()
    End Function

#End Region

#End Region

#Region "Property Changed"

    ''' <summary>
    ''' The event carries only the changed property's name, so handlers must read the new value from
    ''' the sender.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Sub NotifyPropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so calling this on a fresh object
        ' has no effect.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

#End Region

End Class
