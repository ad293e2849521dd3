' Represents one stored item, such as a file, image, letter or email, together with its owner, its
' dates and its deletion state. Every property setter stores the value and then raises
' PropertyChanged with the property's name. The IManageable members supply the record fields and
' an XML round trip: ToXML writes the public read/write properties, and FromXML builds a new
' instance from that text. Many enum names are aliases sharing one value, so several names can
' stand for the same stored number.
Imports System.ComponentModel
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports System

Namespace BusinessObjects
''' <summary>
''' Serializable concerns the runtime formatters only; the XML methods below use XmlSerializer,
''' which relies on the public parameterless constructor instead.
''' </summary>
<Serializable()> _
Public Class Supplemental
    Implements INotifyPropertyChanged
    Implements IManageable

#Region "Public enumerations"

    ''' <summary>
    ''' Image, Miscellaneous, ScannedDocuments and Image_Scan are all 3, and Document and PDF are
    ''' both 9. Once stored, code cannot tell these apart, and turning a value back into a name may
    ''' yield any of its aliases.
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
        ''' <summary>
        ''' The names the desktop (007) uses: scans are images, signature files signatures, rich
        ''' text letters letters, XFDL pages forms, PDFs documents; policy documents, receipts, letters of authorization and
        ''' letter/fax attachments have their own values.
        ''' </summary>
        ScannedDocuments = 3
        Image_Scan = 3
        SigFile = 6
        RichTextDoc = 4
        Policy = 8
        Document = 9
        LOA = 10
        E_LETTERFAXATTACHMENTS = 11
        XFDLImage = 2
        PDF = 9
    End Enum

    ''' <summary>
    ''' None is -1. Agent and GeneralUser share 0, and Location and Agency share 3. Customer,
    ''' Client, ClientInfo, SCLetter and PolicyHolder all share 4.
    ''' </summary>
    Public Enum OwnerTypes As Integer
        None = -1
        Agent = 0
        Policy = 1
        Company = 2
        Location = 3
        Customer = 4
        ''' <summary>
        ''' The services' names: an agency's items (its logo) belong to a location, a user's (the signature) to an agent.
        ''' </summary>
        Agency = 3
        GeneralUser = 0
        ''' <summary>
        ''' The desktop's names for a client's own items (all Customer), and Any for items of no
        ''' one owner such as letter templates.
        ''' </summary>
        Client = 4
        ClientInfo = 4
        SCLetter = 4
        Any = 5
        PolicyHolder = 4
    End Enum

    ''' <summary>
    ''' The implicit values are Inbox 0, Sent_Items 1 and Deleted_Items 2.
    ''' </summary>
    Public Enum EmailFolders As Integer
        Inbox
        Sent_Items
        Deleted_Items
    End Enum

#End Region

#Region "Private members"

    ''' <summary>
    ''' A new object starts with RecordID and OwnerID at -1, ObjectType Image and OwnerType Customer
    ''' until a constructor or setter changes them.
    ''' </summary>
    Protected _RecordID As Integer = -1
    ''' <summary>
    ''' Now is read as each instance is constructed, so both dates hold the local construction time
    ''' until a setter, the five-argument constructor or deserialization replaces them.
    ''' </summary>
    Protected _DateCreated As Date = Now
    Protected _DateModified As Date = Now
    Private _DeletedBy As Integer = 0
    Private _Deleted As Boolean = False
    Private _Description As String = String.Empty
    Protected _EmailUIDL As String = String.Empty
    Private _EmailFolder As EmailFolders = EmailFolders.Inbox
    Protected _FileName As String = String.Empty
    Private _ObjectName As String = String.Empty
    Protected _ObjectType As ObjectTypes = ObjectTypes.Image
    Protected _OwnerID As Integer = -1
    Protected _OwnerType As OwnerTypes = OwnerTypes.Customer
    Protected _Md5Hash As String = String.Empty
    ''' <summary>
    ''' Stays Nothing until assigned. The property hands out this same array, so a caller who
    ''' changes its contents changes this object without raising PropertyChanged.
    ''' </summary>
    Protected _PrivateKey() As Byte = Nothing
    Protected _UploadComplete As Boolean = False
    Protected _Workstation As String = String.Empty
    Protected _AgentID As Integer = -1
    Protected _IPAddress As String = String.Empty

#End Region

#Region "Constructors"

    ''' <summary>
    ''' XmlSerializer uses this constructor when FromXML builds an instance.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Sub New(ByVal recordID As Integer)
        _RecordID = recordID
    End Sub

    ''' <summary>
    ''' A String argument selects this overload and an Integer the record ID one, so New
    ''' Supplemental(5) sets RecordID, not Description.
    ''' </summary>
    Public Sub New(ByVal description As String)
        _Description = description
    End Sub

    Public Sub New(ByVal recordID As Integer, ByVal description As String)
        _RecordID = recordID
        _Description = description
    End Sub


    ''' <summary>
    ''' Only these five fields are set. DateModified keeps the construction time, so it can differ
    ''' from the supplied dateCreated.
    ''' </summary>
    Public Sub New(ByVal ownerID As Integer, ByVal ownerType As OwnerTypes, ByVal objectType As ObjectTypes, ByVal fileName As String, ByVal dateCreated As DateTime)
        _OwnerID = ownerID
        _OwnerType = ownerType
        _ObjectType = objectType
        _FileName = fileName
        _DateCreated = dateCreated
    End Sub

#End Region

#Region "Public properties"

    ''' <summary>
    ''' Each setter raises PropertyChanged even when the new value equals the old one, so listeners
    ''' see every assignment.
    ''' </summary>
    Public Property RecordID() As Integer Implements IManageable.RecordID
        Get
            Return _RecordID
        End Get
        Set(ByVal value As Integer)
            _RecordID = value
            NotifyPropertyChanged("RecordID")
        End Set
    End Property

    Public Property DateCreated() As Date Implements IManageable.DateCreated
        Get
            Return _DateCreated
        End Get
        Set(ByVal value As Date)
            _DateCreated = value
            NotifyPropertyChanged("DateCreated")
        End Set
    End Property

    Public Property DateModified() As Date Implements IManageable.DateModified
        Get
            Return _DateModified
        End Get
        Set(ByVal value As Date)
            _DateModified = value
            NotifyPropertyChanged("DateModified")
        End Set
    End Property

    Public Property DeletedBy() As Integer Implements IManageable.DeletedBy
        Get
            Return _DeletedBy
        End Get
        Set(ByVal value As Integer)
            _DeletedBy = value
            NotifyPropertyChanged("DeletedBy")
        End Set
    End Property

    Public Property Deleted() As Boolean Implements IManageable.Deleted
        Get
            Return _Deleted
        End Get
        Set(ByVal value As Boolean)
            _Deleted = value
            NotifyPropertyChanged("Deleted")
        End Set
    End Property

    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal value As String)
            _Description = value
            NotifyPropertyChanged("Description")
        End Set
    End Property

    Public Property EmailUIDL() As String
        Get
            Return _EmailUIDL
        End Get
        Set(ByVal value As String)
            _EmailUIDL = value
            NotifyPropertyChanged("EmailUIDL")
        End Set
    End Property

    Public Property EmailFolder() As EmailFolders
        Get
            Return _EmailFolder
        End Get
        Set(ByVal value As EmailFolders)
            _EmailFolder = value
            NotifyPropertyChanged("EmailFolder")
        End Set
    End Property

    Public Property FileName() As String
        Get
            Return _FileName
        End Get
        Set(ByVal value As String)
            _FileName = value
            NotifyPropertyChanged("FileName")
        End Set
    End Property

    Public Property ObjectName() As String
        Get
            Return _ObjectName
        End Get
        Set(ByVal value As String)
            _ObjectName = value
            NotifyPropertyChanged("ObjectName")
        End Set
    End Property

    Public Property ObjectType() As ObjectTypes
        Get
            Return _ObjectType
        End Get
        Set(ByVal value As ObjectTypes)
            _ObjectType = value
            NotifyPropertyChanged("ObjectType")
        End Set
    End Property

    Public Property OwnerID() As Integer
        Get
            Return _OwnerID
        End Get
        Set(ByVal value As Integer)
            _OwnerID = value
            NotifyPropertyChanged("OwnerID")
        End Set
    End Property

    Public Property OwnerType() As OwnerTypes
        Get
            Return _OwnerType
        End Get
        Set(ByVal value As OwnerTypes)
            _OwnerType = value
            NotifyPropertyChanged("OwnerType")
        End Set
    End Property

    Public Property Md5Hash() As String
        Get
            Return _Md5Hash
        End Get
        Set(ByVal value As String)
            _Md5Hash = value
            NotifyPropertyChanged("Md5Hash")
        End Set
    End Property

    Public Property PrivateKey() As Byte()
        Get
            Return _PrivateKey
        End Get
        Set(ByVal value As Byte())
            _PrivateKey = value
            NotifyPropertyChanged("PrivateKey")
        End Set
    End Property

    Public Property UpLoadComplete() As Boolean
        Get
            Return _UploadComplete
        End Get
        Set(ByVal value As Boolean)
            _UploadComplete = value
            NotifyPropertyChanged("UpLoadComplete")
        End Set
    End Property

    Public Property Workstation() As String
        Get
            Return _Workstation
        End Get
        Set(ByVal value As String)
            _Workstation = value
            NotifyPropertyChanged("Workstation")
        End Set
    End Property

    ''' <summary>
    ''' The raised name uses this property's own spelling, "Agentid", so anything comparing names
    ''' must match that exact string.
    ''' </summary>
    Public Property Agentid() As Integer
        Get
            Return _AgentID
        End Get
        Set(ByVal value As Integer)
            _AgentID = value
            NotifyPropertyChanged("Agentid")
        End Set
    End Property

    Public Property IPAddress() As String
        Get
            Return _IPAddress
        End Get
        Set(ByVal value As String)
            _IPAddress = value
            NotifyPropertyChanged("IPAddress")
        End Set
    End Property

#End Region

#Region "Public methods"

    ''' <summary>
    ''' Lists that display items through ToString show the description rather than the type name.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return _Description
    End Function

#End Region

#Region "PropertyChanged implementation"

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' This method is public, so other code can raise the event for any name. With no subscribers,
    ''' RaiseEvent does nothing.
    ''' </summary>
    Public Sub NotifyPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

#End Region

#Region "Public methods"

    ''' <summary>
    ''' Returns a new object and leaves Me unchanged. The serializer is built for Me.GetType(), so
    ''' calling it on a derived instance expects XML for that derived type. DTDs are prohibited and
    ''' no resolver is set.
    ''' </summary>
    Public Function FromXML(ByVal xml As String) As IManageable Implements IManageable.FromXML
        Dim settings As New XmlReaderSettings()
        settings.DtdProcessing = DtdProcessing.Prohibit
        settings.XmlResolver = Nothing
        Dim s As New XmlSerializer(Me.GetType())
        Return CType(s.Deserialize(XmlReader.Create(New StringReader(xml), settings)), Supplemental)
    End Function

    ''' <summary>
    ''' Writes every public read/write property, with PrivateKey as base64 text; the PropertyChanged
    ''' event is not written.
    ''' </summary>
    Public Function ToXML() As String Implements IManageable.ToXML
        Dim myWriter As New StringWriter()
        Dim s As New XmlSerializer(Me.GetType())
        s.Serialize(myWriter, Me)
        Return myWriter.ToString()
    End Function

#End Region

End Class
End Namespace
