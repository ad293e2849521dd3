' Downloads, prefills, opens and uploads a single fillable insurance form. It works out where the
' blank form and its companion .map file live on a server and in a local Acord folder, fetches
' them, and copies the blank into a cloud-storage working file tied to a Supplemental record.
' Prefill runs in two stages: the FillXMLTagList family collects tag-name/value pairs from the
' policy, insurer, producer and agent into TagsandValues, then PrefillXFDL writes those values
' into matching XML elements of an XFDL file. OpenWorkingCopy hashes the file before showing a
' viewer; EditExit compares against that hash to choose between saving and discarding.
' SaveWorkingFile uploads on a BackgroundWorker. Policy, Company, ProducerLocation and ActingAgent
' are read during prefill, so they need to be set before CreateWorkingCopy.
Imports System.Collections.ObjectModel
Imports System.Xml
Imports InsurancePro.CloudStorage

''' <summary>
''' All state lives in instance fields, so one instance follows one form through download, prefill,
''' viewing and upload; TagsandValues is never cleared, so reusing an instance keeps the values from
''' its first prefill.
''' </summary>
Public Class AcordDoc
    ''' <summary>
    ''' Root for the server URLs that CreateURLFromFilename builds from a local file name.
    ''' </summary>
    Private Const BaseURL = "http://forms.example/IPForms/"
    ''' <summary>
    ''' Swapped in for the form's own extension to name the companion mapping file, both locally and
    ''' on the server.
    ''' </summary>
    Private Const MapExtension As String = ".map"
#Region "Variables: _FileHash, TagsandValues, Backgroundworker1"
    ''' <summary>
    ''' MD5 of the working file, taken in OpenWorkingCopy before the viewer opens; EditExit compares
    ''' against it to tell whether the user changed anything.
    ''' </summary>
    Private _FileHash As String = String.Empty
    ''' <summary>
    ''' Lookup from tag name to value, filled by FillXMLTagList and read by PrefillXFDL;
    ''' AddAllTagsAndValues keeps only the first value added for each tag.
    ''' </summary>
    Private TagsandValues As New Dictionary(Of String, String)
    ''' <summary>
    ''' Declared WithEvents so the Handles clauses on BackgroundWorker1_DoWork and
    ''' Backgroundworker1_RunWorkerCompleted attach to it; SaveWorkingFile starts it.
    ''' </summary>
    Private WithEvents Backgroundworker1 As New System.ComponentModel.BackgroundWorker
#End Region
#Region "Properties: tasks, IPFormsID, CachedFilename, URL (IPForms), WorkingFilename, CachedMappingFilename, MappingURL, Mapped, Policy"
    Private tasks As New ObservableCollection(Of Task(Of CSFile))
    Private _IPFormsID As Integer = 0
    Public Property IPFormsID() As Integer
        Get
            Return _IPFormsID
        End Get
        Set(ByVal value As Integer)
            _IPFormsID = value
        End Set
    End Property
    Private _CachedFilename As String = String.Empty
    Public Property CachedFilename() As String
        Get
            Return _CachedFilename

        End Get
        Set(ByVal value As String)

            _CachedFilename = value
        End Set
    End Property
    Private _URL As String = String.Empty
    Public Property URL() As String
        Get
            Return _URL
        End Get
        Set(ByVal value As String)
            _URL = value
        End Set
    End Property
    ''' <summary>
    ''' Computed on every read from the current DataObject, so it changes once CreateWorkingCopy
    ''' assigns DataObject.FileName or DataObject is replaced.
    ''' </summary>
    Public ReadOnly Property WorkingFilename() As String
        Get
            Return CSManager.GetLocalFilePath(_DataObject)
        End Get
    End Property
    Private _CachedMappingFilename As String = String.Empty
    Public Property CachedMappingFilename() As String
        Get
            Return _CachedMappingFilename
        End Get
        Set(ByVal value As String)
            _CachedMappingFilename = value
        End Set
    End Property
    Private _MappingURL As String = String.Empty
    Public Property MappingURL() As String
        Get
            Return _MappingURL
        End Get
        Set(ByVal value As String)
            _MappingURL = value
        End Set
    End Property

    ''' <summary>
    ''' Unknown takes the implicit value 2. Mapped makes PrefillWorkingCopy throw, NotMapped stops
    ''' AcquireFileFromServer from fetching the .map file, and Unknown means try that download and
    ''' settle to NotMapped if it fails.
    ''' </summary>
    Public Enum MappingState
        Mapped = 0
        NotMapped = 1
        Unknown
    End Enum
    Private _Mapped As MappingState
    Public Property Mapped() As MappingState
        Get
            Return _Mapped
        End Get
        Set(ByVal value As MappingState)
            _Mapped = value
        End Set
    End Property
    Private _Policy As PolicyHolder = Nothing
    Public Property Policy() As PolicyHolder
        Get
            Return _Policy
        End Get
        Set(ByVal value As PolicyHolder)
            _Policy = value
            ' The new value's RecordID is read directly, so this setter needs a non-null
            ' PolicyHolder whenever DataObject is set; it keeps the stored form linked to the
            ' policy holder through OwnerID.
            If _DataObject IsNot Nothing Then _DataObject.OwnerID = _Policy.RecordID
        End Set
    End Property
    Private _ProducerLocation As AgencyLocation = Nothing
    Public Property ProducerLocation() As AgencyLocation
        Get
            Return _ProducerLocation
        End Get
        Set(ByVal value As AgencyLocation)
            _ProducerLocation = value
        End Set
    End Property
    Private _Company As Insurer = Nothing
    Public Property Company() As Insurer
        Get
            Return _Company
        End Get
        Set(ByVal value As Insurer)
            _Company = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as a fresh Supplemental; the parameterless and String constructors stamp OwnerType
    ''' and ObjectType on it, while the Supplemental and Integer constructors replace it with a
    ''' saved record.
    ''' </summary>
    Private _DataObject As New BusinessObjects.Supplemental
    Public Property DataObject() As BusinessObjects.Supplemental
        Get
            Return _DataObject
        End Get
        Set(ByVal value As BusinessObjects.Supplemental)
            _DataObject = value
        End Set
    End Property
    Private _ActingAgent As Agent
    Public Property ActingAgent() As Agent
        Get
            Return _ActingAgent
        End Get
        Set(ByVal value As Agent)
            _ActingAgent = value
        End Set
    End Property
#End Region
#Region "Constructors: New() with no params, New(Supplemental), New(Integer), New(String), New(String,String)"
    ''' <summary>
    ''' Blank instance whose URL and filenames are set through the properties afterwards; Mapped
    ''' stays at the Mapped value SetDefaults gives, and OwnerType and ObjectType take the same
    ''' values the String constructors use.
    ''' </summary>
    Public Sub New()
        SetDefaults()
        _DataObject.OwnerType = 1
        _DataObject.ObjectType = 2
    End Sub
    ''' <summary>
    ''' Wraps an already saved form record and leaves every file location empty with Mapped set to
    ''' Unknown, so AcquireFileFromServer would throw until URL and CachedFilename are assigned.
    ''' </summary>
    Public Sub New(ByVal savedForm As BusinessObjects.Supplemental)
        SetDefaults()
        _DataObject = savedForm
        _URL = String.Empty
        _CachedFilename = String.Empty
        _Mapped = MappingState.Unknown
        _MappingURL = String.Empty
        _CachedMappingFilename = String.Empty
    End Sub
    ''' <summary>
    ''' Loads the record by its ID through DataManager before use; afterwards the state matches the
    ''' Supplemental overload, with empty locations and Unknown mapping.
    ''' </summary>
    Public Sub New(ByVal savedRecordID As Integer)
        SetDefaults()
        _DataObject = New BusinessObjects.Supplemental(savedRecordID)
        DataManager.LoadObject(_DataObject)
        _URL = String.Empty
        _CachedFilename = String.Empty
        _Mapped = MappingState.Unknown
        _MappingURL = String.Empty
        _CachedMappingFilename = String.Empty
    End Sub
    ''' <summary>
    ''' Accepts either a server URL or a local path. A URL ending in ab123.xfdl caches to the
    ''' application folder's Acord subfolder as ab123.xfdl; a local path keeps its path and builds
    ''' the URL from its file name. Both routes then derive the .map names, so ab123.xfdl pairs with
    ''' ab123.map.
    ''' </summary>
    Public Sub New(ByVal strURL As String)
        SetDefaults()
        _Mapped = MappingState.Unknown
        Dim strpts() As String
        ' The scheme test is case-insensitive and only checks the first four letters, so both http
        ' and https count as URLs.
        If strURL.ToUpper.StartsWith("HTTP") Then
            strpts = strURL.Split("/")
            _URL = strURL
            _CachedFilename = My.Application.Info.DirectoryPath & "\Acord\" & strpts(strpts.Length - 1)

        Else
            strpts = strURL.Split("\")
            _CachedFilename = strURL
            _URL = CreateURLFromFilename(strpts(strpts.Length - 1))
        End If
        ' String.Replace acts on every occurrence of the extension text in the path, not only on
        ' the final suffix.
        _CachedMappingFilename = _CachedFilename.Replace(System.IO.Path.GetExtension(_CachedFilename), MapExtension)
        _MappingURL = URL.Replace(System.IO.Path.GetExtension(_CachedFilename), MapExtension)


        _DataObject.OwnerType = 1
        _DataObject.ObjectType = 2

    End Sub
    ''' <summary>
    ''' Works like the single-string overload, but the second argument sets the mapping state: an
    ''' empty or Nothing value gives NotMapped with an empty mapping URL, and anything else gives
    ''' Mapped and becomes the mapping URL for server-based forms.
    ''' </summary>
    Public Sub New(ByVal strURL As String, ByVal strMappedURL As String)
        Dim strpts() As String
        Dim mappedURL As String = String.Empty
        SetDefaults()


        If IsDBNull(strMappedURL) OrElse String.IsNullOrEmpty(strMappedURL) Then
            _Mapped = MappingState.NotMapped
            mappedURL = String.Empty
        Else
            _Mapped = MappingState.Mapped
            mappedURL = strMappedURL
        End If

        If strURL.ToUpper.StartsWith("HTTP") Then
            strpts = strURL.Split("/")
            _URL = strURL
            _MappingURL = mappedURL
            _CachedFilename = My.Application.Info.DirectoryPath & "\Acord\" & strpts(strpts.Length - 1)
            _CachedMappingFilename = _CachedFilename.Replace(System.IO.Path.GetExtension(_CachedFilename), MapExtension)
        Else
            ' For a local path, the mapping URL is derived from the generated form URL instead of
            ' being taken from the second argument.
            strpts = strURL.Split("\")
            _CachedFilename = strURL
            _URL = CreateURLFromFilename(strpts(strpts.Length - 1))
            _MappingURL = _URL.Replace(System.IO.Path.GetExtension(_CachedFilename), MapExtension)

            _CachedMappingFilename = mappedURL

        End If
        _DataObject.OwnerType = 1
        _DataObject.ObjectType = 2

    End Sub
#End Region
#Region "Method: SetDefaults, CreateURLFromFilename, AcquireFileFromServer, CreatingWorkingCopy, PrefillWorkingCopy, PrefillXFDL, PrefillMappedDocument, FillXMLTagList, FillXMLTagListForAutoPolicy, FillXMLTagListForVehicles, FillXMLTagListForDrivers, FillXMLTagListForExcludedDrivers, AddAllTagsandValues, FillXMLTagListForDriver, FillXMLTagListForVehicle, FillXMLTagListForEvidence, FillXMLTagListforHome, SetXMLNodeValue, OpenWorkingCopy, BackgroundWorker1_DoWork, EditExit, SaveWorkingFile, BackgroundWorker_RunWorkerCompleted, IncrementLetter, DownloadViewer"
    ''' <summary>
    ''' Every constructor calls this first, so each later assignment in a constructor overrides it;
    ''' Mapped is the value left in place by the parameterless constructor.
    ''' </summary>
    Private Sub SetDefaults()
        _CachedFilename = String.Empty
        _URL = String.Empty
        _MappingURL = String.Empty
        _CachedMappingFilename = String.Empty
        _Mapped = MappingState.Mapped
        _ProducerLocation = Nothing
        _ActingAgent = Nothing
    End Sub
    ''' <summary>
    ''' Builds BaseURL, then each of the first three characters of the name as its own path segment,
    ''' then the full name: ab123.xfdl gives BaseURL followed by /a/b/1/ab123.xfdl. The name needs
    ''' at least three characters, or indexing it throws IndexOutOfRangeException.
    ''' </summary>
    Private Function CreateURLFromFilename(ByVal Filename As String) As String
        Return String.Format("{5}{4}{0}{4}{1}{4}{2}{4}{3}", Filename(0), Filename(1), Filename(2), Filename, "/", BaseURL)
    End Function

    ''' <summary>
    ''' Fills the local cache. Both checks run before any network work, and a form file already on
    ''' disk is kept and not downloaded again.
    ''' </summary>
    Public Sub AcquireFileFromServer()
        If String.IsNullOrEmpty(URL) Then Throw New InvalidOperationException("No URL provided for ACORD Document to be acquired from")
        If String.IsNullOrEmpty(CachedFilename) Then Throw New InvalidOperationException("No local filename provided for ACORD Document to be cached to")
        Dim newClient As New System.Net.WebClient
        ' The folder is created first because WebClient.DownloadFile cannot write into a missing
        ' directory; CreateDirectory does nothing if it already exists.
        System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(CachedFilename))
        If Not System.IO.File.Exists(CachedFilename) Then
            If newClient.IsBusy Then Throw New InvalidOperationException("Unable to download files at this time. Cannot download more than one file at any moment.")
            newClient.DownloadFile(URL, CachedFilename)

        End If
        ' The mapping file is fetched only for Mapped and Unknown forms.
        If _Mapped <> MappingState.NotMapped Then

            If Not System.IO.File.Exists(CachedMappingFilename) Then
                If newClient.IsBusy Then Throw New InvalidOperationException("Unable to download files at this time. Cannot download more than one file at any moment.")
                Try
                    newClient.DownloadFile(MappingURL, CachedMappingFilename)
                Catch
                    ' A failed mapping download is swallowed. It settles an Unknown state to
                    ' NotMapped, while a form already marked Mapped stays Mapped with no .map file
                    ' cached.
                    If _Mapped = MappingState.Unknown Then _Mapped = MappingState.NotMapped
                End Try
            End If
        End If
        ' Reached only when no download threw before it.
        newClient.Dispose()
    End Sub
    ''' <summary>
    ''' Must follow AcquireFileFromServer, since it copies CachedFilename. The cache folder is
    ''' ensured first, then DataObject.FileName is assigned so WorkingFilename resolves to a new
    ''' per-record path before File.Copy, which throws if that path already exists.
    ''' </summary>
    Public Sub CreateWorkingCopy()
        CSManager.EnsureLocalCacheExists()
        DataObject.FileName = CSManager.GetNewFileNameWithRelativePath(CachedFilename)
        System.IO.File.Copy(CachedFilename, WorkingFilename)
        ' Prefill runs for XFDL files or forms marked Mapped, and only when the policy's Integer
        ' RecordID is nonzero, which converts to True.
        If WorkingFilename.ToUpper.Contains(".XFD") OrElse _Mapped = MappingState.Mapped Then
            If _Policy.RecordID Then
                PrefillWorkingCopy()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only the XFDL route does any work: a Mapped form or a non-XFDL file throws
    ''' NotImplementedException, so PrefillXFDL runs only for an XFDL working copy whose state is
    ''' NotMapped or Unknown.
    ''' </summary>
    Public Sub PrefillWorkingCopy()
        If _Mapped = MappingState.Mapped Then
            Throw New NotImplementedException("Cannot perform prefill at this time")
        End If
        If WorkingFilename.ToUpper.Contains(".XFD") Then
            PrefillXFDL()
        Else
            Throw New NotImplementedException("Cannot perform prefill at this time")
        End If
    End Sub
    ''' <summary>
    ''' Loads the working copy, builds TagsandValues, then walks the form's DEFAULT_MAP block and
    ''' writes a value into each element named after a tag. The file is saved only if the walk
    ''' finishes, because the catch rethrows.
    ''' </summary>
    Private Sub PrefillXFDL()
        Dim xmldoc As New XmlDocument
        ' Keeps the original whitespace so that saving does not reflow the form's layout.
        xmldoc.PreserveWhitespace = True
        xmldoc.Load(WorkingFilename)
        ' Must run before the walk so that the lookups below have data.
        FillXMLTagList()
        If _Policy IsNot Nothing Then
            Dim tagValue As String = String.Empty


            Try


                ' Only the first DEFAULT_MAP element is used. Its children are either a COMMON
                ' group, whose nodes are filled directly, or other groups whose own children are
                ' filled using the address fallback rules below.
                Dim Commons As XmlNodeList = xmldoc.DocumentElement.GetElementsByTagName("DEFAULT_MAP")
                Dim CommonNode As XmlNode = Commons.Item(0)
                Dim children As XmlNodeList = CommonNode.ChildNodes

                For Each child As XmlNode In children
                    If child.Name.ToString.ToUpper = "COMMON" Then
                        For Each node As Xml.XmlNode In child.ChildNodes
                            ' TryGetValue sets tagValue to Nothing when the tag is absent, so a
                            ' value never carries over from the previous node.
                            TagsandValues.TryGetValue(node.Name, tagValue)
                            SetXMLNodeValue(node.Name, tagValue, xmldoc)
                        Next
                    ElseIf child.Name.ToString.ToLower <> "#whitespace" Then
                            For Each subchild As XmlNode In child.ChildNodes
                                If subchild.Name.ToLower = "#whitespace" Then Continue For
                                Select Case subchild.Name
                                    ' Each address field falls back to the physical address only
                                    ' when its own mailing field is empty. For example, an empty
                                    ' MailingAddress1 writes Address1 into every LineOne variant
                                    ' from A to D_D, even when MailingCity is set.
                                    Case "NamedInsured_MailingAddress_LineOne_A", "NamedInsured_MailingAddress_LineOne_A_A", "NamedInsured_MailingAddress_LineOne_A_B", "NamedInsured_MailingAddress_LineOne_A_C", "NamedInsured_MailingAddress_LineOne_A_D", "NamedInsured_MailingAddress_LineOne_B", "NamedInsured_MailingAddress_LineOne_B_A", "NamedInsured_MailingAddress_LineOne_B_B", "NamedInsured_MailingAddress_LineOne_B_C", "NamedInsured_MailingAddress_LineOne_B_D", "NamedInsured_MailingAddress_LineOne_C", "NamedInsured_MailingAddress_LineOne_C_A", "NamedInsured_MailingAddress_LineOne_C_B", "NamedInsured_MailingAddress_LineOne_C_C", "NamedInsured_MailingAddress_LineOne_C_D", "NamedInsured_MailingAddress_LineOne_D", "NamedInsured_MailingAddress_LineOne_D_A", "NamedInsured_MailingAddress_LineOne_D_B", "NamedInsured_MailingAddress_LineOne_D_C", "NamedInsured_MailingAddress_LineOne_D_D"
                                        If _Policy.Insured.MailingAddress1 = String.Empty Then
                                            tagValue = _Policy.Insured.Address1

                                        Else
                                            TagsandValues.TryGetValue(subchild.Name, tagValue)

                                        End If
                                    Case "NamedInsured_MailingAddress_LineTwo_A", "NamedInsured_MailingAddress_LineTwo_A_A", "NamedInsured_MailingAddress_LineTwo_A_B", "NamedInsured_MailingAddress_LineTwo_A_C", "NamedInsured_MailingAddress_LineTwo_A_D", "NamedInsured_MailingAddress_LineTwo_B", "NamedInsured_MailingAddress_LineTwo_B_A", "NamedInsured_MailingAddress_LineTwo_B_B", "NamedInsured_MailingAddress_LineTwo_B_C", "NamedInsured_MailingAddress_LineTwo_B_D", "NamedInsured_MailingAddress_LineTwo_C", "NamedInsured_MailingAddress_LineTwo_C_A", "NamedInsured_MailingAddress_LineTwo_C_B", "NamedInsured_MailingAddress_LineTwo_C_C", "NamedInsured_MailingAddress_LineTwo_C_D", "NamedInsured_MailingAddress_LineTwo_D", "NamedInsured_MailingAddress_LineTwo_D_A", "NamedInsured_MailingAddress_LineTwo_D_B", "NamedInsured_MailingAddress_LineTwo_D_C", "NamedInsured_MailingAddress_LineTwo_D_D"
                                        If _Policy.Insured.MailingAddress2 = String.Empty Then
                                            tagValue = _Policy.Insured.Address2

                                        Else
                                            TagsandValues.TryGetValue(subchild.Name, tagValue)

                                        End If
                                    Case "NamedInsured_MailingAddress_CityName_A", "NamedInsured_MailingAddress_CityName_A_A", "NamedInsured_MailingAddress_CityName_A_B", "NamedInsured_MailingAddress_CityName_A_C", "NamedInsured_MailingAddress_CityName_A_D", "NamedInsured_MailingAddress_CityName_B", "NamedInsured_MailingAddress_CityName_B_A", "NamedInsured_MailingAddress_CityName_B_B", "NamedInsured_MailingAddress_CityName_B_C", "NamedInsured_MailingAddress_CityName_B_D", "NamedInsured_MailingAddress_CityName_C", "NamedInsured_MailingAddress_CityName_C_A", "NamedInsured_MailingAddress_CityName_C_B", "NamedInsured_MailingAddress_CityName_C_C", "NamedInsured_MailingAddress_CityName_C_D", "NamedInsured_MailingAddress_CityName_D", "NamedInsured_MailingAddress_CityName_D_A", "NamedInsured_MailingAddress_CityName_D_B", "NamedInsured_MailingAddress_CityName_D_C", "NamedInsured_MailingAddress_CityName_D_D"
                                        If _Policy.Insured.MailingCity = String.Empty Then
                                            tagValue = _Policy.Insured.City

                                        Else
                                            TagsandValues.TryGetValue(subchild.Name, tagValue)

                                        End If
                                    Case "NamedInsured_MailingAddress_StateOrProvinceCode_A", "NamedInsured_MailingAddress_StateOrProvinceCode_A_A", "NamedInsured_MailingAddress_StateOrProvinceCode_A_B", "NamedInsured_MailingAddress_StateOrProvinceCode_A_C", "NamedInsured_MailingAddress_StateOrProvinceCode_A_D", "NamedInsured_MailingAddress_StateOrProvinceCode_B", "NamedInsured_MailingAddress_StateOrProvinceCode_B_A", "NamedInsured_MailingAddress_StateOrProvinceCode_B_B", "NamedInsured_MailingAddress_StateOrProvinceCode_B_C", "NamedInsured_MailingAddress_StateOrProvinceCode_B_D", "NamedInsured_MailingAddress_StateOrProvinceCode_C", "NamedInsured_MailingAddress_StateOrProvinceCode_C_A", "NamedInsured_MailingAddress_StateOrProvinceCode_C_B", "NamedInsured_MailingAddress_StateOrProvinceCode_C_C", "NamedInsured_MailingAddress_StateOrProvinceCode_C_D", "NamedInsured_MailingAddress_StateOrProvinceCode_D", "NamedInsured_MailingAddress_StateOrProvinceCode_D_A", "NamedInsured_MailingAddress_StateOrProvinceCode_D_B", "NamedInsured_MailingAddress_StateOrProvinceCode_D_C", "NamedInsured_MailingAddress_StateOrProvinceCode_D_D"
                                        If _Policy.Insured.MailingState = String.Empty Then
                                            tagValue = _Policy.Insured.State

                                        Else
                                            TagsandValues.TryGetValue(subchild.Name, tagValue)

                                        End If
                                    Case "NamedInsured_MailingAddress_PostalCode_A", "NamedInsured_MailingAddress_PostalCode_A_A", "NamedInsured_MailingAddress_PostalCode_A_B", "NamedInsured_MailingAddress_PostalCode_A_C", "NamedInsured_MailingAddress_PostalCode_A_D", "NamedInsured_MailingAddress_PostalCode_B", "NamedInsured_MailingAddress_PostalCode_B_A", "NamedInsured_MailingAddress_PostalCode_B_B", "NamedInsured_MailingAddress_PostalCode_B_C", "NamedInsured_MailingAddress_PostalCode_B_D", "NamedInsured_MailingAddress_PostalCode_C", "NamedInsured_MailingAddress_PostalCode_C_A", "NamedInsured_MailingAddress_PostalCode_C_B", "NamedInsured_MailingAddress_PostalCode_C_C", "NamedInsured_MailingAddress_PostalCode_C_D", "NamedInsured_MailingAddress_PostalCode_D", "NamedInsured_MailingAddress_PostalCode_D_A", "NamedInsured_MailingAddress_PostalCode_D_B", "NamedInsured_MailingAddress_PostalCode_D_C", "NamedInsured_MailingAddress_PostalCode_D_D"
                                        If _Policy.Insured.MailingZipCode = String.Empty Then
                                            tagValue = _Policy.Insured.ZipCode

                                        Else
                                            TagsandValues.TryGetValue(subchild.Name, tagValue)

                                        End If
                                    ' Any other element takes its dictionary value, or Nothing
                                    ' when no tag was collected for it.
                                    Case Else
                                        TagsandValues.TryGetValue(subchild.Name, tagValue)
                                End Select
                                SetXMLNodeValue(subchild.Name, tagValue, xmldoc)
                            Next
                    End If
                Next

                ' For auto policies, excluded drivers are written again here directly, lettered A,
                ' B, C by their order among the excluded drivers only.
                If _Policy.PolicyType.ToUpper = "AUTO" Then
                    Dim apol = TryCast(_Policy.Policy, AUPolicy)
                    If apol IsNot Nothing Then
                        Dim index As Char = "A"c
                        For Each driver In (From x In apol.Drivers Where x.Excluded)
                            If driver.Excluded Then
                                SetXMLNodeValue("Driver_Excluded_GivenName_" & index, driver.FirstName, xmldoc)
                                SetXMLNodeValue("Driver_Excluded_Surname_" & index, driver.LastName, xmldoc)
                            End If
                            ' The letter advances after each excluded driver and wraps from Z back
                            ' to A.
                            index = IncrementLetter(index)
                        Next
                    End If
                End If
            Catch ex As Exception
                Throw

            End Try
        End If
        ' Saved over the working copy in place.
        xmldoc.Save(WorkingFilename)

    End Sub
    ''' <summary>
    ''' Collects tag values in a fixed order. Because AddAllTagsAndValues keeps the first value for
    ''' each tag, an earlier line wins over any later line that writes the same tag, including those
    ''' in the policy-specific fillers.
    ''' </summary>
    Private Sub FillXMLTagList()
        ' The completion date uses an explicit MM/dd/yyyy pattern, while most other dates below
        ' use ToShortDateString and follow the current culture.
        AddAllTagsAndValues("Form_CompletionDate", String.Format("{0:MM/dd/yyyy}", Today))
        AddAllTagsAndValues("Form_CompletionDate_A", String.Format("{0:MM/dd/yyyy}", Today))
        AddAllTagsAndValues("NamedInsured_FullName_A", _Policy.ApplicantName)
        ' Splitting with a Nothing separator breaks on any whitespace, and RemoveEmptyEntries
        ' drops runs of spaces. Three words First Middle Last give surname Last, given name First
        ' and initial M. Two words give surname and given name. One word, or four or more, puts
        ' only the first word in the surname.
        Dim name() As String = _Policy.ApplicantName.Split(CType(Nothing, String()), StringSplitOptions.RemoveEmptyEntries)
        If name.Count Then
            If UBound(name) = 2 Then
                AddAllTagsAndValues("NamedInsured_Surname_A", name(2))
                AddAllTagsAndValues("NamedInsured_GivenName_A", name(0))
                AddAllTagsAndValues("NamedInsured_OtherGivenNameInitial_A", name(1).Substring(0, 1))
            ElseIf UBound(name) = 1 Then
                AddAllTagsAndValues("NamedInsured_Surname_A", name(1))
                AddAllTagsAndValues("NamedInsured_GivenName_A", name(0))
            Else
                AddAllTagsAndValues("NamedInsured_Surname_A", name(0))
            End If
        End If


        ' The cancellation date is added only for a CANCELLED status, compared case-insensitively.
        If _Policy.Policy.QuoteStatus.ToUpper = "CANCELLED" Then
            AddAllTagsAndValues("CancelNonRenew_CancelNonRenewDate_A", String.Format("{0:MM/dd/yyyy}", _Policy.Policy.DateCancelled))
        End If
        AddAllTagsAndValues("Policy_EffectiveDate_A", _Policy.Policy.EffectiveDate.ToShortDateString)
        AddAllTagsAndValues("Policy_ExpirationDate_A", _Policy.Policy.ExpirationDate.ToShortDateString)
        AddAllTagsAndValues("NamedInsured_Primary_PhoneNumber_A", _Policy.Insured.Phone)

        ' The mailing address is used as a whole set only when MailingAddress1 has non-blank text;
        ' otherwise all five physical fields are used, so the two sources are never mixed in these
        ' tags.
        Dim useMailing As Boolean = _Policy.Insured.MailingAddress1.Trim.Length > 0
        Dim addr1 As String = If(useMailing, _Policy.Insured.MailingAddress1, _Policy.Insured.Address1)
        Dim addr2 As String = If(useMailing, _Policy.Insured.MailingAddress2, _Policy.Insured.Address2)
        Dim city As String = If(useMailing, _Policy.Insured.MailingCity, _Policy.Insured.City)
        Dim state As String = If(useMailing, _Policy.Insured.MailingState, _Policy.Insured.State)
        Dim zipcode As String = If(useMailing, _Policy.Insured.MailingZipCode, _Policy.Insured.ZipCode)


        AddAllTagsAndValues("NamedInsured_MailingAddress_LineOne_A", addr1)
        AddAllTagsAndValues("NamedInsured_MailingAddress_LineTwo_A", addr2)
        AddAllTagsAndValues("NamedInsured_MailingAddress_CityName_A", city)
        AddAllTagsAndValues("NamedInsured_MailingAddress_StateOrProvinceCode_A", state)
        AddAllTagsAndValues("NamedInsured_MailingAddress_PostalCode_A", zipcode)
        AddAllTagsAndValues("NamedInsured_BirthDate_A", _Policy.Insured.DOB)
        AddAllTagsAndValues("NamedInsured_MaritalStatusCode_A", _Policy.Insured.Marital)
        AddAllTagsAndValues("NamedInsured_TaxIdentifier_A", _Policy.Insured.SSN)
        AddAllTagsAndValues("Insurer_LineOfBusiness_A", _Policy.PolicyType)
        ' The signature date comes from modGlobal.LocalTime rather than Today.
        AddAllTagsAndValues("NamedInsured_SignatureDate_A", modGlobal.LocalTime.Date.ToShortDateString)

        ' Select Case True runs only the first check that matches, so a type matching several
        ' checks gets only the earlier filler; home policies get both the home tags and the
        ' evidence tags.
        Select Case True
            Case PolicyTypeCheck.IsAutoPolicy(_Policy.PolicyType)
                FillXMLTagListForAutoPolicy(_Policy)
            Case PolicyTypeCheck.IsGeneralLiability(_Policy.PolicyType)

                FillXMLTagListForGLPolicy(_Policy)
            Case PolicyTypeCheck.IsCommercialOrCommercialAuto(_Policy.PolicyType)

                FillXMLTagListForCommAndCommAutoPolicy(_Policy)
            Case PolicyTypeCheck.IsHomePolicy(_Policy.PolicyType)

                FillXMLTagListforHome(_Policy)
                FillXMLTagListForEvidence(_Policy) ''Add additional fields from home policy

        End Select
        ' The insurer, producer and agent blocks are optional and are skipped when those
        ' properties were never set.
        If Me.Company IsNot Nothing Then
            AddAllTagsAndValues("Insurer_FullName_A", Me.Company.Name)
            AddAllTagsAndValues("Insurer_FullName_B", Me.Company.Name)
            AddAllTagsAndValues("Insurer_MailingAddress_AddressLineOne_A", Me.Company.AddressLine1)
            AddAllTagsAndValues("Insurer_MailingAddress_AddressLineTwo_A", Me.Company.AddressLine2)
            AddAllTagsAndValues("Insurer_MailingAddress_CityName_A", Me.Company.City)
            AddAllTagsAndValues("Insurer_MailingAddress_StateOrProvinceCode_A", Me.Company.State)
            AddAllTagsAndValues("Insurer_MailingAddress_PostalCode_A", Me.Company.Zip)
        End If
        If ProducerLocation IsNot Nothing Then
            AddAllTagsAndValues("Producer_FaxNumber_A", ProducerLocation.Fax)
            AddAllTagsAndValues("Producer_MailingAddress_LineOne_A", ProducerLocation.AddressLine1)
            AddAllTagsAndValues("Producer_MailingAddress_LineTwo_A", ProducerLocation.AddressLine2)
            AddAllTagsAndValues("Producer_MailingAddress_CityName_A", ProducerLocation.City)
            AddAllTagsAndValues("Producer_MailingAddress_StateOrProvinceCode_A", ProducerLocation.State)
            AddAllTagsAndValues("Producer_MailingAddress_PostalCode_A", ProducerLocation.Zip)
            AddAllTagsAndValues("Producer_FullName_A", ProducerLocation.Name)
            AddAllTagsAndValues("Producer_ContactPerson_PhoneNumber_A", ProducerLocation.Phone1)
        End If
        If ActingAgent IsNot Nothing Then
            AddAllTagsAndValues("Producer_ContactPerson_FullName_A", ActingAgent.Name)
        End If
        AddAllTagsAndValues("Binder_EffectiveDate_A", _Policy.Policy.EffectiveDate.ToShortDateString)
        AddAllTagsAndValues("Binder_EffectiveTime_A", "12:00")
        ' The binder runs 30 days from the policy effective date, with a fixed 12:00 effective
        ' time.
        AddAllTagsAndValues("Binder_ExpirationDate_A", _Policy.Policy.EffectiveDate.AddDays(30).ToShortDateString)
    End Sub
    ''' <summary>
    ''' CType throws InvalidCastException unless Policy is a COPolicy. Liability limits are added
    ''' only when HasGenLiab is set, and the building entry only for a positive amount, formatted by
    ''' FormatCurrency.
    ''' </summary>
    Private Sub FillXMLTagListForCommAndCommAutoPolicy(ByVal ph As PolicyHolder)
        '' General Liabilty Coverage
        Dim cpol = CType(ph.Policy, COPolicy)
        If cpol.HasGenLiab Then
            AddAllTagsAndValues("GeneralLiability_GeneralAggregate_LimitAmount_A", cpol.GenAggregateAmount)
            AddAllTagsAndValues("GeneralLiability_ProductsAndCompletedOperations_AggregateLimitAmount_A", cpol.ProductsAggregateAmount)
            AddAllTagsAndValues("GeneralLiability_PersonalAndAdvertisingInjury_LimitAmount_A", cpol.PersonalAdvertisingInjuryLimit)
            AddAllTagsAndValues("GeneralLiability_MedicalExpense_EachPersonLimitAmount_A", cpol.MedPayLimit)
            AddAllTagsAndValues("GeneralLiability_FireDamageRentedPremises_EachOccurrenceLimitAmount_A", cpol.FireDamageLimit)
            AddAllTagsAndValues("GeneralLiability_EachOccurrence_LimitAmount_A", cpol.EachOccurrenceAmount)
        End If
        If cpol.BuildingAmount > 0 Then
            AddAllTagsAndValues("CommercialProperty_Premises_SubjectOfInsuranceCode_A", "Building")
            AddAllTagsAndValues("CommercialProperty_Premises_LimitAmount_A", FormatCurrency(cpol.BuildingAmount))
        End If
        '' MAJOR ASSUMPTION HERE - ASSUMING that the following values are contained in the Check policy tab (or Commercial Policy) and are input by the agent into IP
        AddAllTagsAndValues("Policy_GeneralLiability_PolicyNumberIdentifier_A", ph.PolicyNumber)
        AddAllTagsAndValues("Policy_GeneralLiability_EffectiveDate_A", ph.Policy.EffectiveDate.ToShortDateString)
        AddAllTagsAndValues("Policy_GeneralLiability_ExpirationDate_A", ph.Policy.ExpirationDate.ToShortDateString)

        ''Evidence of property portion of XFDL
        Dim startCharNumber As Integer = 0
        ' Maps a running counter to the row suffix letter; the counter starts at 0, so the first
        ' entry uses A.
        Dim Letters As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Dim Letter As String = String.Empty
        If cpol.BuildingAmount > 0 Then
            Letter = Letters(startCharNumber)
            startCharNumber += 1
            AddAllTagsAndValues("CommercialProperty_Premises_SubjectOfInsuranceCode_" & Letter, "Building")
            AddAllTagsAndValues("CommercialProperty_Premises_LimitAmount_A", FormatCurrency(cpol.BuildingAmount))
        End If

    End Sub

#Region "Filling XML Tag Lists"
    ''' <summary>
    ''' Adds the same general liability tags as the commercial filler, taken from a CGLPolicy with
    ''' no conditions; CType throws if Policy is another type.
    ''' </summary>
    Private Sub FillXMLTagListForGLPolicy(ByVal ph As PolicyHolder)
        Dim cglpol = CType(ph.Policy, CGLPolicy)
        AddAllTagsAndValues("GeneralLiability_GeneralAggregate_LimitAmount_A", cglpol.GenAggregateAmount)
        AddAllTagsAndValues("GeneralLiability_ProductsAndCompletedOperations_AggregateLimitAmount_A", cglpol.ProductsAggregateAmount)
        AddAllTagsAndValues("GeneralLiability_PersonalAndAdvertisingInjury_LimitAmount_A", cglpol.PersonalAdvertisingInjuryLimit)
        AddAllTagsAndValues("GeneralLiability_MedicalExpense_EachPersonLimitAmount_A", cglpol.MedPayLimit)
        AddAllTagsAndValues("GeneralLiability_FireDamageRentedPremises_EachOccurrenceLimitAmount_A", cglpol.FireDamageLimit)
        AddAllTagsAndValues("GeneralLiability_EachOccurrence_LimitAmount_A", cglpol.EachOccurrenceAmount)
        AddAllTagsAndValues("Policy_GeneralLiability_PolicyNumberIdentifier_A", ph.PolicyNumber)
        AddAllTagsAndValues("Policy_GeneralLiability_EffectiveDate_A", ph.Policy.EffectiveDate.ToShortDateString)
        AddAllTagsAndValues("Policy_GeneralLiability_ExpirationDate_A", ph.Policy.ExpirationDate.ToShortDateString)
    End Sub
    ''' <summary>
    ''' Vehicles and drivers are added before the policy-level tags, so for a shared tag such as
    ''' Vehicle_MedicalPayments_PerPersonLimitAmount_A the first vehicle's entry is the one kept.
    ''' </summary>
    Private Sub FillXMLTagListForAutoPolicy(ByVal ph As PolicyHolder)
        Dim autopolicy = CType(ph.Policy, AUPolicy)
        FillXMLTagListForVehicles(autopolicy)
        FillXMLTagListForDrivers(autopolicy)
        FillXMLTagListForExcludedDrivers(autopolicy)
        AddAllTagsAndValues("Policy_AutomobileLiability_PolicyNumberIdentifier_A", ph.PolicyNumber)
        AddAllTagsAndValues("Policy_AutomobileLiability_EffectiveDate_A", autopolicy.EffectiveDate.ToShortDateString)
        AddAllTagsAndValues("Policy_AutomobileLiability_ExpirationDate_A", autopolicy.ExpirationDate.ToShortDateString)

        ' Limits stored in thousands are expanded. 25/50 splits into two parts of at most three
        ' characters and becomes 25,000 and 50,000. 100000/300000 keeps only 100000 as the
        ' per-person value. Text without a slash goes in whole to per-person, and per-accident
        ' stays empty.
        Dim Premiums = Split(autopolicy.LiabBILimits.Trim, "/")
        Dim BIPerPerson As String = String.Empty
        Dim BIPerAccident As String = String.Empty
        If UBound(Premiums) = 1 Then
            If Not Len(Premiums(0)) > 3 Then
                BIPerPerson = Format(CInt(Premiums(0)) * 1000, "###,###")
                BIPerAccident = Format(CInt(Premiums(1)) * 1000, "###,###")
            Else
                BIPerPerson = Premiums(0).Trim
            End If
        Else
            BIPerPerson = autopolicy.LiabBILimits.Trim
        End If

        AddAllTagsAndValues("Vehicle_BodilyInjury_PerPersonLimitAmount_A", BIPerPerson)
        AddAllTagsAndValues("Vehicle_BodilyInjury_PerAccidentLimitAmount_A", BIPerAccident)


        Dim PDLimit As String = String.Empty
        ' A property damage limit of two or three characters is also read as thousands, so 10
        ' becomes 10,000; one character, or more than three, is copied unchanged.
        If Len(autopolicy.LiabPDLimits) > 1 AndAlso Not Len(autopolicy.LiabPDLimits) > 3 Then
            PDLimit = Format(CInt(autopolicy.LiabPDLimits) * 1000, "###,###")
        Else
            PDLimit = autopolicy.LiabPDLimits
        End If
        AddAllTagsAndValues("Vehicle_PropertyDamage_PerAccidentLimitAmount_A", PDLimit)

        Dim MedPayLimit As String = String.Empty
        ' The medical payments tag is added only for a non-blank limit.
        If Not String.IsNullOrEmpty(autopolicy.MedPayLimit.Trim) Then
            MedPayLimit = autopolicy.MedPayLimit

            AddAllTagsAndValues("Vehicle_MedicalPayments_PerPersonLimitAmount_A", MedPayLimit)
        End If
        AddAllTagsAndValues("Vehicle_PIP_LimitAmount_A", autopolicy.PIPLimit)

        ' A limit containing CSL fills only the combined single limit tag; otherwise the same BI
        ' and PD strings go to both the uninsured/underinsured tag set and the uninsured-only tag
        ' set.
        If autopolicy.UninsBILimits.ToUpper.Contains("CSL") Then
            Dim cslAuto As String = autopolicy.UninsBILimits & "/" & autopolicy.UninsPDLimits
            AddAllTagsAndValues("Vehicle_UninsuredMotorists_CombinedSingleLimitPerAccidentAmount_A", autopolicy.UninsBILimits)
        Else
            AddAllTagsAndValues("Vehicle_UninsuredUnderinsuredMotorists_BodilyInjuryPerPersonLimitAmount_A", autopolicy.UninsBILimits)
            AddAllTagsAndValues("Vehicle_UninsuredUnderinsuredMotorists_PropertyDamagePerAccidentLimitAmount_A", autopolicy.UninsPDLimits)
            AddAllTagsAndValues("Vehicle_UninsuredMotorists_BodilyInjuryPerPersonLimitAmount_A", autopolicy.UninsBILimits)
            AddAllTagsAndValues("Vehicle_UninsuredMotorists_BodilyInjuryPerAccidentLimitAmount_A", autopolicy.UninsPDLimits)

        End If

        ' Underinsured limits follow the same CSL rule, using their own tags.
        If autopolicy.UnderinsBILimits.ToUpper.Contains("CSL") Then
            Dim cslAuto As String = autopolicy.UnderinsBILimits & "/" & autopolicy.UnderinsPDLimits
            AddAllTagsAndValues("Vehicle_UnderinsuredMotorists_CombinedSingleLimitPerAccidentAmount_A", autopolicy.UnderinsBILimits)
        Else

            AddAllTagsAndValues("Vehicle_UnderinsuredMotorists_BodilyInjuryPerPersonLimitAmount_A", autopolicy.UnderinsBILimits)
            AddAllTagsAndValues("Vehicle_UnderinsuredMotorists_BodilyInjuryPerAccidentLimitAmount_A", autopolicy.UnderinsPDLimits)
        End If

    End Sub
    ''' <summary>
    ''' Makes one call per car in list order; index 0 maps to suffix A.
    ''' </summary>
    Private Sub FillXMLTagListForVehicles(ByVal autopolicy As AUPolicy)
        For ctr As Integer = 0 To (autopolicy.Cars.Count - 1)
            FillXMLTagListForVehicle(autopolicy, ctr)
        Next
    End Sub
    ''' <summary>
    ''' Makes one call per driver in list order, excluded drivers included.
    ''' </summary>
    Private Sub FillXMLTagListForDrivers(ByVal autopolicy As AUPolicy)
        For ctr As Integer = 0 To (autopolicy.Drivers.Count - 1)
            FillXMLTagListForDriver(autopolicy, ctr)
        Next
    End Sub
    ''' <summary>
    ''' Letters follow a driver's position among excluded drivers only, so the first excluded driver
    ''' is A even when it is third in the full list.
    ''' </summary>
    Private Sub FillXMLTagListForExcludedDrivers(ByVal autopolicy As AUPolicy)
        Dim index As Char = "A"c
        For Each driver In (From x In autopolicy.Drivers Where x.Excluded)
            If driver.Excluded Then
                AddAllTagsAndValues("Driver_Excluded_GivenName_" & index, driver.FirstName)
                AddAllTagsAndValues("Driver_Excluded_Surname_" & index, driver.LastName)
            End If
            index = IncrementLetter(index)
        Next
    End Sub
    ''' <summary>
    ''' First write wins: a tag already present is left as it was, with no error, so a repeated
    ''' prefill or a later filler cannot change it.
    ''' </summary>
    Private Sub AddAllTagsAndValues(ByVal tagName As String, ByVal value As String)
        If Not TagsandValues.ContainsKey(tagName) Then
            TagsandValues.Add(tagName, value)
        End If
    End Sub
    ''' <summary>
    ''' The suffix letter comes from the driver's position: 0 gives A, 1 gives B, and so on up to 25
    ''' for Z, since Letters holds 26 characters.
    ''' </summary>
    Private Sub FillXMLTagListForDriver(ByVal autopolicy As AUPolicy, ByVal driverIndex As Integer)
        Dim Letters As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Dim Letter As String = String.Empty
        Letter = Letters(driverIndex)
        AddAllTagsAndValues("Driver_GivenName_" & Letter, autopolicy.Drivers(driverIndex).FirstName.Trim)
        AddAllTagsAndValues("Driver_Surname_" & Letter, autopolicy.Drivers(driverIndex).LastName.Trim)
        AddAllTagsAndValues("Driver_GenderCode_" & Letter, autopolicy.Drivers(driverIndex).Sex)
        AddAllTagsAndValues("Driver_BirthDate_" & Letter, autopolicy.Drivers(driverIndex).DOB)
        AddAllTagsAndValues("Driver_LicenseNumberIdentifier_" & Letter, autopolicy.Drivers(driverIndex).DrvLicenseNumber)
        AddAllTagsAndValues("Driver_LicensedStateOrProvinceCode_" & Letter, autopolicy.Drivers(driverIndex).StateLicensed)
        AddAllTagsAndValues("Driver_FinancialResponsibilityFiling_CertificationEffectiveDate_" & Letter, autopolicy.Drivers(driverIndex).SR22Date)
        AddAllTagsAndValues("Driver_FinancialResponsibilityFiling_CaseIdentifier_" & Letter, autopolicy.Drivers(driverIndex).SR22CaseNumber)
        AddAllTagsAndValues("Driver_FinancialResponsibilityFiling_StateOrProvinceCode_" & Letter, autopolicy.Drivers(driverIndex).SR22State)
        AddAllTagsAndValues("Driver_TaxIdentifier_" & Letter, autopolicy.Drivers(driverIndex).SSN)


    End Sub
    ''' <summary>
    ''' Uses the same lettering as drivers. The PIP and medical payments limits are policy-wide, so
    ''' each vehicle row gets the same value.
    ''' </summary>
    Private Sub FillXMLTagListForVehicle(ByVal autopolicy As AUPolicy, ByVal vehicleIndex As Integer)
        Dim Letters As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Dim Letter As String = String.Empty
        Letter = Letters(vehicleIndex)
        AddAllTagsAndValues("Vehicle_ManufacturersName_" & Letter, autopolicy.Cars(vehicleIndex).Make)
        AddAllTagsAndValues("Vehicle_ModelName_" & Letter, autopolicy.Cars(vehicleIndex).Model)
        AddAllTagsAndValues("Vehicle_VINIdentifier_" & Letter, autopolicy.Cars(vehicleIndex).VIN)
        AddAllTagsAndValues("Vehicle_ModelYear_" & Letter, autopolicy.Cars(vehicleIndex).Year)
        AddAllTagsAndValues("Vehicle_TowingAndLabour_LimitAmount_" & Letter, autopolicy.Cars(vehicleIndex).TowingLimit)
        AddAllTagsAndValues("Vehicle_Collision_DeductibleAmount_" & Letter, autopolicy.Cars(vehicleIndex).CollDed)
        AddAllTagsAndValues("Vehicle_PIP_PerPersonLimitAmount_" & Letter, autopolicy.PIPLimit)
        AddAllTagsAndValues("Vehicle_MedicalPayments_PerPersonLimitAmount_" & Letter, autopolicy.MedPayLimit)
        AddAllTagsAndValues("Vehicle_Comprehensive_DeductibleAmount_" & Letter, autopolicy.Cars(vehicleIndex).CompDed)
        AddAllTagsAndValues("Vehicle_TransportationExpense_PerDayLimitAmount_" & Letter, autopolicy.Cars(vehicleIndex).RentalLimit)

    End Sub
    ''' <summary>
    ''' Adds the insured's physical address plus a lettered list of coverages. Only positive amounts
    ''' take a row, and rows are lettered in the fixed order dwelling, contents, additional
    ''' structure, loss of use, liability, medical, deductible. With CoverageA 0 and CoverageB
    ''' 50000, contents takes row A.
    ''' </summary>
    Private Sub FillXMLTagListForEvidence(ByVal ph As PolicyHolder)
        Dim hopol As HOPolicy = CType(ph.Policy, HOPolicy)

        Dim startCharNumber As Integer = 0
        Dim Letters As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Dim Letter As String = String.Empty

        AddAllTagsAndValues("EvidenceOfProperty_PhysicalAddress_StreetLineOne_A", hopol.Insured.Address1)
        AddAllTagsAndValues("EvidenceOfProperty_PhysicalAddress_StreetLineTwo_A", hopol.Insured.Address2)
        AddAllTagsAndValues("EvidenceOfProperty_PhysicalAddress_CityName_A", hopol.Insured.City)
        AddAllTagsAndValues("EvidenceOfProperty_PhysicalAddress_StateOrProvinceCode_A", hopol.Insured.State)
        AddAllTagsAndValues("EvidenceOfProperty_PhysicalAddress_PostalCode_A", hopol.Insured.ZipCode)

        If hopol.CoverageA > 0 Then
            Letter = Letters(startCharNumber)
            startCharNumber += 1
            AddAllTagsAndValues("EvidenceOfProperty_CoverageDescription_" & Letter, "Dwelling Amount")
            ' FormatCurrency here groups digits and shows negatives in parentheses; 250000 becomes
            ' $250,000.00 under a US English culture.
            AddAllTagsAndValues("EvidenceOfProperty_LimitAmount_" & Letter, FormatCurrency(hopol.CoverageA, , , TriState.True, TriState.True))
        End If

        If hopol.CoverageB > 0 Then
            Letter = Letters(startCharNumber)
            startCharNumber += 1
            AddAllTagsAndValues("EvidenceOfProperty_CoverageDescription_" & Letter, "Contents Amount")
            AddAllTagsAndValues("EvidenceOfProperty_LimitAmount_" & Letter, FormatCurrency(hopol.CoverageB, , , TriState.True, TriState.True))
        End If

        If hopol.CoverageC > 0 Then
            Letter = Letters(startCharNumber)
            startCharNumber += 1
            AddAllTagsAndValues("EvidenceOfProperty_CoverageDescription_" & Letter, "Additional Structure Amount")
            AddAllTagsAndValues("EvidenceOfProperty_LimitAmount_" & Letter, FormatCurrency(hopol.CoverageC, , , TriState.True, TriState.True))
        End If

        If hopol.CoverageD > 0 Then
            Letter = Letters(startCharNumber)
            startCharNumber += 1
            AddAllTagsAndValues("EvidenceOfProperty_CoverageDescription_" & Letter, "Loss Of Use Amount")
            AddAllTagsAndValues("EvidenceOfProperty_LimitAmount_" & Letter, FormatCurrency(hopol.CoverageD, , , TriState.True, TriState.True))
        End If

        If hopol.LiabLimit > 0 Then
            Letter = Letters(startCharNumber)
            startCharNumber += 1
            AddAllTagsAndValues("EvidenceOfProperty_CoverageDescription_" & Letter, "Personal Liability")
            AddAllTagsAndValues("EvidenceOfProperty_LimitAmount_" & Letter, FormatCurrency(hopol.LiabLimit, , , TriState.True, TriState.True))
        End If

        If hopol.MedPayLimit > 0 Then
            Letter = Letters(startCharNumber)
            startCharNumber += 1
            AddAllTagsAndValues("EvidenceOfProperty_CoverageDescription_" & Letter, "Medical Payments")
            AddAllTagsAndValues("EvidenceOfProperty_LimitAmount_" & Letter, FormatCurrency(hopol.MedPayLimit, , , TriState.True, TriState.True))
        End If

        If hopol.Deductible > 0 Then
            Letter = Letters(startCharNumber)
            startCharNumber += 1
            AddAllTagsAndValues("EvidenceOfProperty_CoverageDescription_" & Letter, "Deductible")
            ' The deductible row writes a DeductibleAmount tag rather than a LimitAmount tag.
            AddAllTagsAndValues("EvidenceOfProperty_DeductibleAmount_" & Letter, FormatCurrency(hopol.Deductible, , , TriState.True, TriState.True))
        End If
    End Sub
    ''' <summary>
    ''' Fills the homeowner coverage section. Each amount is added only when positive, so a zero
    ''' amount leaves its field blank on the form.
    ''' </summary>
    Private Sub FillXMLTagListforHome(ByVal ph As PolicyHolder)

        Dim hopol As HOPolicy = CType(ph.Policy, HOPolicy)
        If hopol.DwellingAmount > 0 Then
            AddAllTagsAndValues("ResidentialCoverage_Dwelling_LimitAmount_A", FormatCurrency(hopol.DwellingAmount, , , TriState.True, TriState.True))
        End If

        If hopol.ContentsAmount > 0 Then
            AddAllTagsAndValues("ResidentialCoverage_PersonalProperty_LimitAmount_A", FormatCurrency(hopol.ContentsAmount, , , TriState.True, TriState.True))
        End If
        If hopol.AddlStructureAmount > 0 Then
            AddAllTagsAndValues("ResidentialCoverage_OtherStructures_LimitAmount_A", FormatCurrency(hopol.AddlStructureAmount, , , TriState.True, TriState.True))
        End If
        If hopol.CoverageD > 0 Then
            ' Loss of use also sets its checkbox indicator to on whenever a limit exists.
            AddAllTagsAndValues("ResidentialCoverage_LossOfUse_IncludedIndicator_A", "on")
            AddAllTagsAndValues("ResidentialCoverage_LossofUse_LimitAmount_A", FormatCurrency(hopol.CoverageD, , , TriState.True, TriState.True))
        End If
        If hopol.LiabLimit > 0 Then
            AddAllTagsAndValues("ResidentialCoverage_PersonalLiability_EachOccurrenceLimitAmount_A", FormatCurrency(hopol.LiabLimit, , , TriState.True, TriState.True))
        End If
        If hopol.MedPayLimit > 0 Then
            AddAllTagsAndValues("ResidentialCoverage_MedicalPayments_EachPersonLimitAmount_A", FormatCurrency(hopol.MedPayLimit, , , TriState.True, TriState.True))
        End If
        If hopol.Deductible > 0 Then
            AddAllTagsAndValues("ResidentialCoverage_Deductible_BaseAmount_A", FormatCurrency(hopol.Deductible, , , TriState.True, TriState.True))
        End If

        ' Form type and construction year are added only when they have text.
        If Not String.IsNullOrEmpty(hopol.Form) Then
            AddAllTagsAndValues("ResidentialStructure_PolicyForm_FormTypeCode_A", hopol.Form)
        End If

        If Not String.IsNullOrEmpty(hopol.YearOfConstruction) Then
            AddAllTagsAndValues("Construction_BuiltYear_A", hopol.YearOfConstruction.ToString)
        End If

    End Sub


    ''' <summary>
    ''' Writes only when exactly one element has that name; zero or several matches leave the
    ''' document unchanged. GetElementsByTagName searches the whole document and compares names
    ''' case-sensitively.
    ''' </summary>
    Private Sub SetXMLNodeValue(ByVal tagName As String, ByVal value As String, ByVal xmldoc As XmlDocument)
        Dim xmlnodes As XmlNodeList = xmldoc.GetElementsByTagName(tagName)
        If xmlnodes.Count = 1 Then
            xmlnodes(0).InnerText = value
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Saved records (RecordID above 0) are pulled from cloud storage first; new ones use the copy
    ''' made by CreateWorkingCopy. The hash is taken before the viewer appears and becomes
    ''' EditExit's baseline. The viewer overload with a policy is used only when Policy is set.
    ''' </summary>
    Public Sub OpenWorkingCopy()
        Try
            If _DataObject.RecordID > 0 Then
                CSManager.DownloadFile(_DataObject)
            End If
            _FileHash = CSManager.GetMd5Hash(WorkingFilename)
            Dim newViewer As frmXFDLViewer
            If _Policy Is Nothing Then
                newViewer = New frmXFDLViewer(WorkingFilename, _DataObject)
            Else
                newViewer = New frmXFDLViewer(WorkingFilename, _Policy, _DataObject)

            End If
            newViewer.BringToFront()
            newViewer.Show()
            newViewer.BringToFront()
        Catch ex As Exception
            ' Failures are logged with their stack trace and then rethrown to the caller.
            Logging.Log("Unable to start ACORD Form Viewer. Error Details: " & ex.Message & vbCrLf & ex.StackTrace)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Compares the current MD5 with the one from OpenWorkingCopy. A changed file goes to
    ''' SaveWorkingFile. An unchanged one shows an info dialog when the Show_AcordFeatureDidntSave
    ''' setting allows it, and is deleted only when no saved record refers to it.
    ''' </summary>
    Private Sub EditExit(ByVal sender As Object, ByVal e As System.EventArgs)
        If _FileHash <> CSManager.GetMd5Hash(WorkingFilename) Then
            SaveWorkingFile()
        Else

            Dim oFrmFeatureInfo As frmFeatureInfo = Nothing
            Try
                If My.Settings.Show_AcordFeatureDidntSave Then
                    oFrmFeatureInfo = New frmFeatureInfo("InsurancePro has detected that there were no changes made to the form you were working on and has discarded the form." & vbCrLf &
                                            vbCrLf &
                                            "Would you like to view more information about the ACORD forms feature and how to use it?", New Uri("http://help.example/support/IP6FAQ/?f=139"), "Show_AcordFeatureDidntSave")
                    oFrmFeatureInfo.Height = 175
                    oFrmFeatureInfo.UseDefaultBrowser = False
                    oFrmFeatureInfo.ShowDialog()
                End If

                ' A RecordID below 1 means the record was never saved, so only unsaved working
                ' copies are removed here.
                If _DataObject.RecordID < 1 Then
                    System.IO.File.Delete(WorkingFilename)
                End If
            Finally
                ' Runs in Finally so the dialog is disposed even if ShowDialog or the delete
                ' throws.
                If oFrmFeatureInfo IsNot Nothing Then oFrmFeatureInfo.Dispose()
                oFrmFeatureInfo = Nothing
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Prompts until a non-empty description is entered. InputBox returns an empty string on
    ''' Cancel, so cancelling also repeats the prompt.
    ''' </summary>
    Public Sub SaveWorkingFile()
        Dim temp As String = String.Empty
        While String.IsNullOrEmpty(temp)
            temp = InputBox("Please enter a description for the form:", "Enter Form Description", _DataObject.Description)
            If String.IsNullOrEmpty(temp) Then MessageBox.Show("Please do not leave the description blank.")
        End While
        ' Slashes become dashes before StripUnsafeValues runs, so Auto 1/2 becomes Auto 1-2.
        temp = temp.Replace("\", "-")
        temp = temp.Replace("/", "-")
        _DataObject.Description = StripUnsafeValues(temp)
        _DataObject.DateModified = DateTime.Now

        ' The upload runs off the UI thread; RunWorkerAsync throws InvalidOperationException if an
        ' earlier save from this instance is still running.
        Backgroundworker1.RunWorkerAsync(_DataObject)
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread. It wraps the record in an upload CSFile and passes the
    ''' transfer result to RunWorkerCompleted through e.Result.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal Sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Backgroundworker1.DoWork
        Dim worker As System.ComponentModel.BackgroundWorker = Sender
        Dim uploadFile = New CSFile(CType(e.Argument, BusinessObjects.Supplemental), CSTransferMode.Upload, Nothing)
        e.Result = CSManager.ExecuteCloudFileUpload2(uploadFile)
    End Sub
    ''' <summary>
    ''' Incomplete uploads are registered with frmUploadIssues under the record's ObjectName, and
    ''' that form is shown. In both branches, CSManager.ExecuteTransferCompleted is called
    ''' afterwards with the same CSFile.
    ''' </summary>
    Private Sub Backgroundworker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Backgroundworker1.RunWorkerCompleted
        Dim uploadFile = CType(e.Result, CSFile)
        If uploadFile.IsCompleted = False Then
            frmUploadIssues.dicCSFiles.Add(uploadFile.DataObject.ObjectName, uploadFile)
            frmUploadIssues.Show()
            CSManager.ExecuteTransferCompleted(uploadFile)
        Else
            CSManager.ExecuteTransferCompleted(uploadFile)
        End If
    End Sub
    ''' <summary>
    ''' Case-insensitive and always returns uppercase: c gives D, Z or z wraps to A, and a
    ''' non-letter gives A because IndexOf returns -1.
    ''' </summary>
    Private Function IncrementLetter(ByVal letter As Char) As Char
        Dim Letters As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        If Char.ToUpper(letter) = "Z" Then
            Return "A"
        Else
            Return Letters(Letters.IndexOf(Char.ToUpper(letter)) + 1)
        End If

    End Function
    ''' <summary>
    ''' Shared, so it needs no form instance. It starts the viewer installer download through
    ''' DownloadFile and then tells the user with a message box.
    ''' </summary>
    Public Shared Sub DownloadViewer()
        DownloadFile("https://downloads.example/downloads/ip/ACORDReader.exe", "acordreader.exe")
        MessageBox.Show("The download for the ACORD Form Viewer has started, will run in the background, and will prompt you when it is ready to install.")
    End Sub
#End Region

End Class
