' Holds one published form's record and derives its storage locations from the bare file name.
' Setting Filename or Mapped fills the relative, UNC and URL paths by putting the IPFormsURL or
' IPFormsUNCPath setting in front of a three-level folder path built from the name's first three
' characters. A form can be built empty, from a database reader row, from explicit values, or as a
' copy of another form. The Mapped setter reads the current file name and the Filename setter
' reads the current mapped flag, so the mapping paths exist only once both are set, with whichever
' is set last doing the work. The constructors assign Filename before any mapping values.
Imports System.Web
Imports System.Data.SqlClient

Public Class IPForm
    ''' <summary>
    ''' Extension given to the companion map file, which shares the form file's name up to its first
    ''' dot.
    ''' </summary>
    Const MapExtension As String = "map"
    ''' <summary>
    ''' Stays -1 unless assigned, as the reader constructor does from the id column.
    ''' </summary>
    Private _id As Integer = -1
    Private _Mapped As Boolean
    Private _Name As String = String.Empty
	Private _Filename As String = String.Empty
	Private _RelativeFilename As String = String.Empty
	Private _RelativeMapping As String = String.Empty
	Private _UNCFilename As String = String.Empty
    Private _URLFilename As String = String.Empty
    Private _UNCMapping As String = String.Empty
    Private _Description As String = String.Empty
    ''' <summary>
    ''' _Created and _LastModified default to the moment the object is constructed.
    ''' </summary>
    Private _Created As Date = Now
    Private _Active As Boolean = False
    Private _LastModified As DateTime = Now
    Private _ApplicationID As Guid = Guid.Empty
    Private _FromType As String = String.Empty
    Private _Misc1 As String = String.Empty
    Private _Misc2 As String = String.Empty
    Private _Misc3 As String = String.Empty
    ''' <summary>
    ''' _FormURL has no initializer, so it is Nothing until set, unlike the other string fields.
    ''' </summary>
    Private _FormURL As String

    Property id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal Value As Integer)
            _id = Value
        End Set
    End Property

    ' whether the published form is mapped or not
    Property Mapped() As Boolean
        Get
            Return _Mapped
        End Get
        Set(ByVal Value As Boolean)
            _Mapped = Value
            ' create relative path and UNC path and URL
            If _Mapped AndAlso _Filename.Length > 3 Then
                ' Split keeps the text before the first dot, so "my.form.pdf" maps to "my.map".
                Dim strs() As String = _Filename.Split(".")
                RelativeMapping = CreateRelativePathFilename(strs(0) & "." & MapExtension, "/")
                UNCMapping = CreateFormUNCFromFilename(strs(0) & "." & MapExtension)
                FormURL = CreateFormURLFromFilename(strs(0) & "." & MapExtension)
            Else
                RelativeMapping = String.Empty
                UNCMapping = String.Empty
                FormURL = String.Empty
            End If
        End Set
    End Property

    Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal Value As String)
            _Name = Value
        End Set
    End Property

	''' <summary>
	''' Name of file on server.
	''' </summary>
	Property Filename() As String
		Get
			Return _Filename
		End Get
		Set(ByVal Value As String)
			_Filename = Value
			' create relative path and UNC path and URL
			RelativeFilename = CreateRelativePathFilename(_Filename, "/")
			' The Replace calls run over the whole result, settings prefix included, so
			' UNCFilename holds only backslashes and URLFilename only forward slashes.
			UNCFilename = Replace(CreateFormUNCFromFilename(_Filename), "/", "\")
			URLFilename = Replace(CreateFormURLFromFilename(_Filename), "\", "/")
			' also create mapping filename if applicable
			If _Mapped AndAlso _Filename.Length > 3 Then
				Dim strs() As String = _Filename.Split(".")
				RelativeMapping = CreateRelativePathFilename(strs(0) & "." & MapExtension, "/")
				UNCMapping = CreateFormUNCFromFilename(strs(0) & "." & MapExtension)
				FormURL = CreateFormURLFromFilename(strs(0) & "." & MapExtension)
			End If
		End Set
	End Property

	''' <summary>
	''' Relative path to file on server.
	''' </summary>
	Property RelativeFilename() As String
		Get
			Return _RelativeFilename
		End Get
		Set(ByVal Value As String)
			_RelativeFilename = Value
		End Set
	End Property


	''' <summary>
	''' Relative path to the MAP file associated with this form.
	''' </summary>
	Property RelativeMapping() As String
		Get
			Return _RelativeMapping
		End Get
		Set(ByVal Value As String)
			_RelativeMapping = Value
		End Set
	End Property

	Property UNCFilename() As String
		Get
			Return _UNCFilename
		End Get
		Set(Value As String)
			_UNCFilename = Value
		End Set
	End Property

    Property URLFilename() As String
        Get
            Return _URLFilename
        End Get
        Set(ByVal Value As String)
            _URLFilename = Value
        End Set
    End Property

    ' UNC path of the optional map file
    Property UNCMapping() As String
        Get
            Return _UNCMapping
        End Get
        Set(ByVal Value As String)
            _UNCMapping = Value
        End Set
    End Property

    Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal Value As String)
            _Description = Value
        End Set
    End Property

    Property Created() As Date
        Get
            Return _Created
        End Get
        Set(ByVal Value As Date)
            _Created = Value
        End Set
    End Property

    Property Active() As Boolean
        Get
            Return _Active
        End Get
        Set(ByVal Value As Boolean)
            _Active = Value
        End Set
    End Property

    Property LastModified() As DateTime
        Get
            Return _LastModified
        End Get
        Set(ByVal Value As DateTime)
            _LastModified = Value
        End Set
    End Property


    Property ApplicationID() As Guid
        Get
            Return _ApplicationID
        End Get
        Set(ByVal Value As Guid)
            _ApplicationID = Value
        End Set
    End Property

    ''' <summary>
    ''' Type reads and writes _FromType. The explicit-value and copy constructors take it from the
    ''' file name's extension rather than from a stored value.
    ''' </summary>
    Property Type() As String
        Get
            Return _FromType
        End Get
        Set(ByVal Value As String)
            _FromType = Value
        End Set
    End Property

    Property Misc1() As String
        Get
            Return _Misc1
        End Get
        Set(ByVal Value As String)
            _Misc1 = Value
        End Set
    End Property

    Property Misc2() As String
        Get
            Return _Misc2
        End Get
        Set(ByVal Value As String)
            _Misc2 = Value
        End Set
    End Property

    Property Misc3() As String
        Get
            Return _Misc3
        End Get
        Set(ByVal Value As String)
            _Misc3 = Value
        End Set
    End Property

    Public Property FormURL() As String
        Get
            Return _FormURL
        End Get
        Set(ByVal value As String)
            _FormURL = value
        End Set
    End Property

    Sub New()
        ' create a blank form
    End Sub

    ''' <summary>
    ''' Reads the current row of a reader that has already been advanced. Every column except
    ''' FormDescription is converted directly, so those columns must hold non-null values.
    ''' </summary>
    Sub New(ByRef dbrdr As SqlDataReader)
        ' get info about the form
        Active = CBool(dbrdr("Active"))
        id = CInt(dbrdr("id"))
        Name = CStr(dbrdr("FormName"))
        ' make path
        Dim strs() As String = CStr(dbrdr("FormFilename")).Split(New [Char]() {"/", "\"})
        Filename = strs(strs.Length - 1)
        ' Mapped is assigned after Filename because its setter builds the mapping paths from
        ' _Filename.
        Mapped = CBool(dbrdr("Mapped"))
        ' A null or empty description leaves Description at String.Empty.
        If Not IsDBNull(dbrdr("FormDescription")) AndAlso Not String.IsNullOrEmpty(CStr(dbrdr("FormDescription"))) Then
            Description = CStr(dbrdr("FormDescription"))
        End If
        Type = CStr(dbrdr("FormType"))
        Created = CDate(dbrdr("CreationDate"))
        ApplicationID = CType(dbrdr("ApplicationID"), Guid)
        LastModified = CDate(dbrdr("LastModifiedDate"))
        Misc1 = CStr(dbrdr("Misc1"))
        Misc2 = CStr(dbrdr("Misc2"))
        Misc3 = CStr(dbrdr("Misc3"))
        ' This replaces the map-file URL that the Mapped setter may have just written with the
        ' stored FormURL value.
        FormURL = CStr(dbrdr("FormURL"))
    End Sub

    ''' <summary>
    ''' Builds a form from explicit values. FormFilename must contain a dot, because Type is taken
    ''' from the segment after the first dot ("abcform.pdf" gives "pdf"). It also needs at least
    ''' three characters for the path builders.
    ''' </summary>
    Sub New(ByVal FormName As String, ByVal FormFilename As String, _
            ByVal isMapped As Boolean, ByVal Desc As String, ByVal AppID As Guid, ByVal Miscellaneous1 As String, ByVal Miscellaneous2 As String, ByVal Miscellaneous3 As String, ByVal url As String)
        ' look for file extension
        Dim strs() As String = FormFilename.Split(".")
        Name = FormName
        Filename = FormFilename
        ' These repeat the Filename setter's work without its separator Replace calls, so the
        ' stored URL and UNC values are the plain joins of the settings prefix and the relative
        ' path.
        URLFilename = CStr(CreateFormURLFromFilename(Filename))
        UNCFilename = CStr(CreateFormUNCFromFilename(Filename))
        RelativeFilename = CreateRelativePathFilename(Filename, "/")
        ' isMapped only fills the mapping paths; it does not set the Mapped flag, which stays
        ' False.
        If isMapped Then
            UNCMapping = CStr(CreateFormUNCFromFilename(strs(0) & "." & MapExtension))
            FormURL = CStr(CreateFormURLFromFilename(strs(0) & "." & MapExtension))
            RelativeMapping = CreateRelativePathFilename(strs(0) & "." & MapExtension, "/")
        End If
        Description = Desc
        ApplicationID = AppID
        Type = CStr(strs(1))
        Misc1 = Miscellaneous1
        Misc2 = Miscellaneous2
        Misc3 = Miscellaneous3
        ' The url argument overwrites the map URL computed above whenever the form is mapped.
        FormURL = url
    End Sub

    ''' <summary>
    ''' Copy constructor
    ''' </summary>
    ''' <param name="frm"></param>
    Sub New(ByRef frm As IPForm)
        ' The copy rebuilds paths from frm.Filename instead of copying them and takes Type from
        ' the extension after the first dot. It does not copy Created, LastModified or the Mapped
        ' flag, so those keep this object's defaults.
        Dim strs() As String = frm.Filename.Split(".")
        id = frm.id
        Name = frm.Name
        Filename = frm.Filename
        Active = frm.Active
        URLFilename = CreateFormURLFromFilename(frm.Filename)
        UNCFilename = CreateFormUNCFromFilename(frm.Filename)
        If frm.Mapped Then
            UNCMapping = CreateFormUNCFromFilename(strs(0) & "." & MapExtension)
            FormURL = CreateFormURLFromFilename(strs(0) & "." & MapExtension)
            RelativeMapping = CreateRelativePathFilename(strs(0) & "." & MapExtension, "/")
        End If
        Description = frm.Description
        ApplicationID = frm.ApplicationID
        Type = strs(1)
        Misc1 = frm.Misc1
        Misc2 = frm.Misc2
        Misc3 = frm.Misc3
        ' FormURL from the source replaces any map URL built above.
        FormURL = frm.FormURL
    End Sub


	''' <summary>
	''' Example: "abcform.pdf" yields the IPFormsURL setting followed directly by
	''' "a/b/c/abcform.pdf". No separator is inserted between the two parts, so any divider must
	''' come from the setting itself.
	''' </summary>
	Private Function CreateFormURLFromFilename(Filename As String) As String
		Return String.Format("{0}{1}", My.Settings.IPFormsURL, CreateRelativePathFilename(Filename, "/"))
	End Function

	Private Function CreateFormURLFromRelativePath(path As String) As String
		Return String.Format("{0}{1}", My.Settings.IPFormsURL, path)
	End Function


	''' <summary>
	''' Same layout as the URL builder, but with backslashes and the IPFormsUNCPath setting in
	''' front.
	''' </summary>
	Private Function CreateFormUNCFromFilename(Filename As String) As String
        Return String.Format("{0}{1}", My.Settings.IPFormsUNCPath, CreateRelativePathFilename(Filename, "\"))
	End Function

	Private Function CreateFormUNCFromRelativePath(path As String) As String
		Return String.Format("{0}{1}", My.Settings.IPFormsUNCPath, path)
	End Function


	''' <summary>
	''' Spreads files over nested folders named by the first three characters: ("abcform.pdf", "/")
	''' gives "a/b/c/abcform.pdf". Filename must hold at least three characters, or the indexing
	''' throws IndexOutOfRangeException.
	''' </summary>
	Private Function CreateRelativePathFilename(Filename As String, sep As String) As String
		Return String.Format("{0}{4}{1}{4}{2}{4}{3}", Filename(0), Filename(1), Filename(2), Filename, sep)
	End Function

	' extract from a full path the filename. depending on the path type, sep should be
	' either a "\" for normal full path or UNC path, or "/" for URL.
	' General note: this routine assumes that the last value after the seperator is the filename
	Private Shared Function ExtractFilenameFromPath(FullPath As String, Seperator As String) As String
		' String.Split returns at least one element, so the last element is the text after the
		' final separator, or the whole string if there is none: "x\y\a.pdf" with "\" gives
		' "a.pdf".
		Dim strs() As String = FullPath.Split(Seperator)
		If strs.Length > 0 Then
			Return strs(strs.Length - 1)
		End If
		Return String.Empty
	End Function

	Private Function GetFilenameFromUNC(FullPath As String) As String
		Return ExtractFilenameFromPath(FullPath, "\")
	End Function

	Private Function GetFilenameFromURL(FullURL As String) As String
		Return ExtractFilenameFromPath(FullURL, "/")
	End Function
End Class
