' Loads an XFDL form, which is XML, into Page objects, shows one page at a time inside this
' control, keeps field and check values in sync, and writes the values back into a copy of the
' source XML. LoadForm drives loading: it clears old state with UnloadForm, fills the ValueBank,
' and builds each PAGE element into a Page holding labels, lines, fields, checks, help text and
' images. It then applies DEFAULT_MAP values with GetMapValues and shows page 1. Pages are stored
' in _Pages and looked up as PAGE1, PAGE2 and so on by ShowPage, SavePage, SaveAllPages and
' GetMapValues, so those calls expect pages to be numbered without gaps. Edits move from rendered
' controls into the elements and the ValueBank through the change handlers and SavePage. SaveForm
' then reloads the original file, writes the bank into it and saves it under a new name.
Imports System.IO
Imports System.Xml
Imports System.Drawing.Drawing2D
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports SD = System.Drawing
Imports doc = PdfSharp.Pdf
Imports gfx = PdfSharp.Drawing
Imports pg = PdfSharp.Pdf.PdfPage
Imports fmt = PdfSharp.Drawing.XStringFormat
Imports PdfSharp.Pdf.Printing
Imports XFontStyle = PdfSharp.Drawing.XFontStyleEx ' PDFsharp 6 names the style enum XFontStyleEx

Public Class AVC

#Region "Private Member Definitions"
    ''' <summary>
    ''' Page read by pd_PrintPage; it is a separate variable from the l_page locals and parameters
    ''' used by the other methods.
    ''' </summary>
    Private l_page As Page = Nothing
    ''' <summary>
    ''' Working copy of the source XML built by SavetoXML; SaveXMLPages edits this instance before
    ''' it is written out, and UnloadForm drops it.
    ''' </summary>
    Private savDoc As XmlDocument

#End Region
#Region "Protected Member Definitions"
    ''' <summary>
    ''' Uppercase sids of page elements whose sid does not start with PAGE. LoadPage and SaveXMLPage
    ''' both add to this list and skip those pages, so loading and saving leave the same pages
    ''' alone.
    ''' </summary>
    Protected Friend _OmittedPages As New List(Of String)
    ''' <summary>
    ''' Replaced on every LoadForm; GetMapValues reads its DEFAULT_MAP element after all pages are
    ''' built.
    ''' </summary>
    Protected Friend _XML As New XmlDocument
    ''' <summary>
    ''' Backs the default indexer Elements, which throws KeyNotFoundException for a name that is not
    ''' present.
    ''' </summary>
    Protected Friend _Elements As New Dictionary(Of String, IElement)
    ''' <summary>
    ''' Set only when the first child of GLOBALPAGE has a FORMID child.
    ''' </summary>
    Protected Friend _FormID As FormID
    Protected Friend _FontInfo As Drawing.Font


#End Region
#Region "Public Member Definitions"
    ''' <summary>
    ''' Filled from the document before any page is built, because LoadPage reads bound values from
    ''' it; UnloadForm swaps in an empty bank.
    ''' </summary>
    Public _ValueBank As New ValueBank
    ''' <summary>
    ''' Set by ValueChanged whenever a rendered control reports a change; nothing in this class
    ''' clears it.
    ''' </summary>
    Public boolValChanged As Boolean = False

    ''' <summary>
    ''' Each entry becomes a menu item on text boxes whose name starts with one of its AcordTags
    ''' keys, and choosing it pushes every tag value into the matching fields (see
    ''' FieldGotFocusMethod and ContextmenuClick).
    ''' </summary>
    Public PreFillObjects As New List(Of PrefillObject)
    Public m_AutoScaleMode As AutoScaleMode

    Public m_AutoScaleDimensions As SizeF
    ''' <summary>
    ''' Re-entry guard shared by FieldValueChanged and CheckValueChanged. Copying a value into other
    ''' bound controls raises their change events again, and this flag makes those nested calls
    ''' return at once.
    ''' </summary>
    Private PerformingFieldValueChanged As Boolean = False

    Public _Fields As Dictionary(Of String, FieldElement)
    ''' <summary>
    ''' Pages keyed by page name. Most lookups build the key as PAGE plus a number, so each page's
    ''' name must follow that pattern to be reachable.
    ''' </summary>
    Public _Pages As New Dictionary(Of String, Page)

#End Region

    ''' <summary>
    ''' Holds the Graphics most recently created for a label in DetermineRelationPos; SetLocation
    ''' uses its own local Graphics instead.
    ''' </summary>
    Private graphics As Graphics


    Private Property AutoScaleMode As AutoScaleMode
        Get
            Return m_AutoScaleMode
        End Get
        Set(value As AutoScaleMode)
            m_AutoScaleMode = value
        End Set
    End Property
    Private Property AutoScaleDimensions As SizeF
        Get
            Return m_AutoScaleDimensions
        End Get
        Set(value As SizeF)
            m_AutoScaleDimensions = value
        End Set
    End Property

#Region "Public Property Definitions"

    ''' <summary>
    ''' Dictionary lookups; an unknown name throws KeyNotFoundException rather than returning
    ''' Nothing.
    ''' </summary>
    Default Public ReadOnly Property Elements(name As String) As IElement
        Get
            Return _Elements(name)
        End Get
    End Property
    Public ReadOnly Property Fields(name As String) As FieldElement
        Get
            Return _Fields(name)
        End Get
    End Property
    Public ReadOnly Property Pages(name As String) As Page
        Get
            Return _Pages(name)
        End Get
    End Property


    Public ReadOnly Property Form() As FormID
        Get
            Return _FormID
        End Get
    End Property
    Public ReadOnly Property XML() As XmlDocument
        Get
            Return _XML
        End Get
    End Property
    Public ReadOnly Property FontInfo() As Drawing.Font
        Get
            Return _FontInfo
        End Get
    End Property

#End Region
#Region "Private Property Definitions"
    Private m_Filename As String
    ''' <summary>
    ''' Full path of the loaded form. SavetoXML reloads the original from this path, CreatePdf
    ''' derives the PDF name from it, and UnloadForm sets it to an empty string.
    ''' </summary>
    Public Property Filename As String
        Get
            Return m_Filename
        End Get
        Set(value As String)
            m_Filename = value
        End Set
    End Property
    Private m_CurPage As Integer
    ''' <summary>
    ''' ShowPage sets CurPage, PrevPage and NextPage together: showing page 3 gives PrevPage 2 and
    ''' NextPage 4. No bounds are applied, so PrevPage can be 0 and NextPage can point past the last
    ''' page.
    ''' </summary>
    Public Property CurPage As Integer
        Get
            Return m_CurPage
        End Get
        Set(value As Integer)
            m_CurPage = value
        End Set
    End Property
    Private m_PrevPage As Integer
    Public Property PrevPage As Integer
        Get
            Return m_PrevPage
        End Get
        Set(value As Integer)
            m_PrevPage = value
        End Set
    End Property

    Private m_NextPage As Integer
    Public Property NextPage As Integer
        Get
            Return m_NextPage
        End Get
        Set(value As Integer)
            m_NextPage = value
        End Set
    End Property
    Private _PageCurrentlyDisplaying As Page
    ''' <summary>
    ''' The change handlers find the element behind a sender by name on this page, so ShowPage must
    ''' set it before any rendered control raises an event.
    ''' </summary>
    Public Property PageCurrentlyDisplaying As Page
        Get
            Return _PageCurrentlyDisplaying
        End Get
        Set(value As Page)
            _PageCurrentlyDisplaying = value
        End Set
    End Property

#End Region

#Region "Central Portion of Code "


    ''' <summary>
    ''' Both checks run before UnloadForm, so a wrong extension or a missing file throws and leaves
    ''' the form already loaded intact.
    ''' </summary>
    Public Sub LoadForm(infileName As String)
        ' The comparison is case-insensitive and accepts .xfdl and .xfd: form.XFDL passes, while
        ' form.xml throws ArgumentException.
        If Not Path.GetExtension(infileName).ToUpper = ".XFDL" AndAlso Not Path.GetExtension(infileName).ToUpper = ".XFD" Then
            Throw New ArgumentException("Invalid file type. Only files of type XFDL can be viewed.", "fileName")
        End If

        ' A relative name such as forms\a.xfdl is resolved against the application's directory,
        ' not the process working directory.
        If Not Path.IsPathRooted(infileName) Then
            infileName = Path.Combine(My.Application.Info.DirectoryPath, infileName)
        End If
        If Not File.Exists(infileName) Then
            Throw New FileNotFoundException
        End If


        Call UnloadForm()

        Me.Filename = infileName
        Me._XML = New XmlDocument
        ' With no resolver set, external DTDs and entities named in the file are not fetched
        ' during Load.
        Me._XML.XmlResolver = Nothing
        Me._XML.Load(infileName)
        ' The bank is loaded before LoadXFDL because LoadPage reads bound field and check values
        ' from it while it builds each element.
        Me._ValueBank.Load(Me._XML)

        ' Only a top-level XFDL element, matched case-insensitively, is processed. A document with
        ' a different root builds no pages, and ShowPage(1) then finds no PAGE1 to show.
        For Each xn As XmlNode In Me._XML.ChildNodes
            If xn.Name.ToUpper = "XFDL" Then
                Call LoadXFDL(xn)
            End If

        Next


        Call ShowPage(1)

    End Sub
    ''' <summary>
    ''' Disposes every Page before clearing the dictionary so the previous form's controls are
    ''' released. Setting the Integer page counters to Nothing makes them 0.
    ''' </summary>
    Public Sub UnloadForm()
        Me.PageCurrentlyDisplaying = Nothing
        For Each pg As Page In Me._Pages.Values()
            pg.Dispose()
        Next
        Me._Pages.Clear()
        Me._ValueBank = New ValueBank
        Me._OmittedPages.Clear()
        Me.savDoc = Nothing
        Me.CurPage = Nothing
        Me.Filename = String.Empty
        Me.NextPage = Nothing
        Me.PrevPage = Nothing

    End Sub
    ''' <summary>
    ''' Global settings and pages are read in document order. GetMapValues runs only after every
    ''' page exists, because COMMON values are spread across PAGE1 to PAGEn.
    ''' </summary>
    Private Sub LoadXFDL(ByVal rootNode As XmlNode)
        Debug.Print("Loading XFDL document..")
        For Each xn As XmlNode In rootNode.ChildNodes
            Select Case xn.Name.ToUpper
                Case "GLOBALPAGE"
                    Call LoadGlobalPageSettings(xn)
                Case "PAGE"
                    Call LoadPage(xn)
            End Select
        Next
        Call GetMapValues()
        Me.Visible = True
        Me.Show()

    End Sub

    ''' <summary>
    ''' Reads only the children of the first child of GLOBALPAGE. That first child must exist, or
    ''' Item(0) returns Nothing and the loop throws NullReferenceException.
    ''' </summary>
    Private Sub LoadGlobalPageSettings(ByVal settingsNode As XmlNode)
        Debug.Print("Loading Global Page Settings..")
        For Each xn As XmlNode In settingsNode.ChildNodes.Item(0).ChildNodes
            Select Case xn.Name.ToUpper
                Case "FORMID"
                    Me._FormID = XFDL.LoadFormID(xn)
                Case "FONTINFO"
                    Me._FontInfo = CreateFont(xn)
                Case "PRINTSETTINGS"
                    Call LoadPrintSettings(xn)
                ' XMLMODEL is matched and ignored, as is any name not listed.
                Case "XMLMODEL"

            End Select
        Next
    End Sub

    ''' <summary>
    ''' Only logs a message; print settings found in the form are not applied.
    ''' </summary>
    Private Sub LoadPrintSettings(ByVal printSettingsNode As XmlNode)

        Debug.Print("Loading Print Settings..")

    End Sub

    ''' <summary>
    ''' Builds one Page from a PAGE element. Each child item (global, help, label, line, check,
    ''' field, data) becomes a page setting or an element in the page's dictionaries.
    ''' DetermineRelationPos then places the labels that are positioned relative to another item,
    ''' and the page is added to _Pages.
    ''' </summary>
    Private Sub LoadPage(ByVal pageNode As XmlNode)
        Dim strArray As String()

        Dim sb_bgColors As New System.Text.StringBuilder

        Dim current_xml_id As String = String.Empty

        ' The omitted list is checked against the element's own name. A page that has attributes
        ' but whose sid does not start with PAGE is recorded in uppercase and skipped here;
        ' SaveXMLPage uses the same test. With no attributes the id stays empty.
        If _OmittedPages.Contains(pageNode.Name.ToUpper) Then
            Debug.Print("Skipping Omitted Page.." & pageNode.Name)
            Exit Sub

        Else
            If pageNode.Attributes.Count > 0 Then
                current_xml_id = pageNode.Attributes.GetNamedItem("sid").Value
                If Not current_xml_id.StartsWith("PAGE") Then
                    _OmittedPages.Add(current_xml_id.ToUpper)
                    Exit Sub
                End If
            End If

        End If

        ' The page is created from its sid, so a sid such as PAGE2 is what lets ShowPage and
        ' GetMapValues reach it.
        Dim l_Page As New Page(current_xml_id)
        Debug.Print("Loading Page..")
        ' Reset for each item; inside one label it stays set once a within or toolbar location has
        ' been seen.
        Dim bContainLogoData As Boolean = False
        For Each xmlForm As XmlNode In pageNode.ChildNodes
            bContainLogoData = False
            Dim strParentNode As String = xmlForm.Name.ToLower
            Select Case strParentNode
                Case "global"
                    For Each glbl As XmlNode In xmlForm
                        Select Case glbl.Name.ToUpper

                            Case "VFD_PAGESIZE"
                                l_Page.PageSize = glbl.InnerXml
                            ' Parsed with CInt, so a value that is not numeric throws
                            ' InvalidCastException; pd_PrintPage divides by this value when it
                            ' scales positions.
                            Case "VFD_PAGEDPI"
                                l_Page.PageDPI = CInt(glbl.InnerXml)
                            Case "VFD_PRINTSIZE"
                                ' Expects two parts separated by a semicolon: "8.5;11" gives
                                ' PageWidth 8.5 and PageLength 11. A value with no semicolon
                                ' throws IndexOutOfRangeException.
                                strArray = Split(glbl.InnerXml, ";")
                                l_Page.PageWidth = CDbl(strArray(0).Trim)
                                l_Page.PageLength = CDbl(strArray(1).Trim)
                            Case "BGCOLOR"

                                ' Child values are joined with commas; children 255, 255, 240 give
                                ' "255,255,240" once the trailing comma is removed.
                                For Each xbg As XmlNode In glbl
                                    sb_bgColors.Append(xbg.InnerXml & ",")
                                Next
                                sb_bgColors.Remove(sb_bgColors.Length - 1, 1)
                                l_Page.bgColor = sb_bgColors.ToString

                            Case "PRINTBGCOLOR"
                                For Each xbg As XmlNode In glbl
                                    sb_bgColors.Append(xbg.InnerXml & ",")
                                Next
                                sb_bgColors.Remove(sb_bgColors.Length - 1, 1)
                                l_Page.bgColor = sb_bgColors.ToString

                            ' First item in the page's tab chain; CreateTabOrder starts walking
                            ' the "next" links from here.
                            Case "NEXT"
                                l_Page.initTabControl = glbl.InnerXml.Trim
                        End Select
                    Next

                Case "help"

                    Dim helpTag As String = String.Empty
                    Dim helpText As String = String.Empty
                    ' The help item's sid is the key and the content of its first child is the
                    ' text.
                    helpTag = xmlForm.Attributes.GetNamedItem("sid").Value.Trim
                    helpText = xmlForm.FirstChild.InnerXml.Trim
                    l_Page._HelpTags.Add(helpTag, helpText)

                Case "label"

                    ' SizeSet records whether a linespacing child exists. pd_PrintPage combines it
                    ' with AutoSize to decide whether to word-wrap the label.
                    Dim lbl As New LabelElement
                    lbl.SizeSet = False
                    lbl.BackColor = SystemColors.Control
                    lbl.AutoSize = False
                    ' For a label with sid L1 on page PAGE1 this gives PAGE1.L1.value, the same
                    ' page.sid.value form used by fields and checks.
                    lbl.BindingName = l_Page.Name & "." & xmlForm.Attributes.GetNamedItem("sid").Value & ".value"
                    ' Children are handled in document order, so a later child overrides what an
                    ' earlier one set, for example a later image child resets Location and Size.
                    For Each xnode As XmlNode In xmlForm

                        lbl._Name = xnode.ParentNode.Attributes.GetNamedItem("sid").Value
                        Dim _val As String = String.Empty

                        ' An itemlocation child holds one entry per rule, each with a keyword and
                        ' arguments. For example an entry with children absolute, 10, 20 places
                        ' the label at (10, 21).
                        For Each x As XmlNode In xnode.ChildNodes
                            If x.ParentNode.Name.ToLower = "itemlocation" Then
                                ' An itemlocation with fewer than two entries, such as a single
                                ' absolute entry with no extent, leaves the label auto-sized.
                                If x.ParentNode.ChildNodes.Count < 2 Then lbl.AutoSize = True
                                ' Any child of an entry can match a keyword, but the arguments are
                                ' always read from children 1 and 2 of that entry, whatever
                                ' position matched.
                                For i As Integer = 0 To CInt((x.ChildNodes.Count - 1))

                                    ' A within or toolbar entry stops scanning the entry and flags
                                    ' the label, so its image name is cleared at the end of each
                                    ' child processed after this point.
                                    If x.ChildNodes.Item(i).InnerXml.ToLower = "within" Or x.ChildNodes.Item(i).InnerXml.ToLower = "toolbar" Then
                                        bContainLogoData = True
                                        Exit For
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "absolute" Then
                                        ' Labels are moved down 1 pixel from the given
                                        ' coordinates; lines and checks move up 1, and fields
                                        ' shift right 3 and down 1.
                                        lbl.Location = New Point(CInt(x.ChildNodes.Item(1).InnerXml), CInt(x.ChildNodes.Item(2).InnerXml) + 1)
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "above" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "after" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "before" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "below" Then
                                        ' Records the relation and the name of the item it refers
                                        ' to; DetermineRelationPos later turns this into a
                                        ' location with SetLocation.
                                        Dim c As New ControlModifiers.PositionalMod
                                        c.PositionName = x.ChildNodes.Item(i).InnerXml.ToLower
                                        c.refControlName = x.ChildNodes.Item(1).InnerXml
                                        lbl.PosModifier = c
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "extent" Then
                                        ' Extent sets the width and height from the two arguments,
                                        ' for example extent 120 14 gives a 120 by 14 label.
                                        lbl.Size = New Size(CInt(x.ChildNodes.Item(1).InnerXml), CInt(x.ChildNodes.Item(2).InnerXml))
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "alignb2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignb2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignb2t" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2l" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2t" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2l" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2t" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignhorizbetween" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignhorizc2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignl2c" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignl2l" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignl2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignr2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignr2l" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignr2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignt2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignt2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignt2t" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignvertbetween" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignvertc2c" Then
                                        ' Only the most recent alignment entry is kept, because
                                        ' each match replaces AlignMod.
                                        Dim ca As New ControlModifiers.AlignmentMod
                                        ca.AlignName = x.ChildNodes.Item(i).InnerXml.ToLower
                                        ca.refControlName = x.ChildNodes.Item(1).InnerXml
                                        lbl.AlignMod = ca
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "expandb2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandb2t" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandl2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandl2l" OrElse _
                                         x.ChildNodes.Item(i).InnerXml.ToLower = "expandl2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandr2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandr2l" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandr2r" OrElse _
                                         x.ChildNodes.Item(i).InnerXml.ToLower = "expandt2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandt2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandt2t" Then
                                        ' As with alignment, the last expansion entry replaces any
                                        ' earlier one.
                                        Dim ca As New ControlModifiers.ExpansionMod
                                        ca.ExpName = x.ChildNodes.Item(i).InnerXml.ToLower
                                        ca.refControlName = x.ChildNodes.Item(1).InnerXml
                                        lbl.ExpanMod = ca
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "offset" Then
                                        ' Offsets feed DetermineRelationPos, which uses them to
                                        ' shift the related position.
                                        Dim co As New ControlModifiers.ControlOffset
                                        co.offsetx = CInt(x.ChildNodes.Item(1).InnerXml)
                                        co.offsetY = CInt(x.ChildNodes.Item(2).InnerXml)
                                        lbl.CtrlOffset = co
                                    End If
                                Next
                            End If

                            ' Only the exact trimmed text off hides the label; any other value,
                            ' including OFF, makes it visible.
                            If xnode.Name.ToLower = "visible" Then
                                If xnode.InnerXml.Trim = "off" Then
                                    lbl.Visible = False
                                Else
                                    lbl.Visible = True
                                End If

                            End If
                            ' Only the presence of linespacing matters for labels; its value is
                            ' not read.
                            If xnode.Name.ToLower = "linespacing" Then
                                lbl.SizeSet = True
                            End If
                            ' Tabs become spaces and only the amp and gt entities are decoded, so
                            ' "A &amp; B" becomes "A & B".
                            If xnode.Name.ToLower = "value" Then
                                _val = xnode.InnerXml.Trim.Replace(vbTab, " ")
                                _val = _val.Replace("&amp;", "&")
                                _val = _val.Replace("&gt;", ">")
                                lbl.Value = _val
                            End If

                            If xnode.Name.ToLower = "fontinfo" Then
                                lbl.Font = CreateFont(xnode)
                            End If
                            ' Unknown justify values fall back to MiddleLeft, the same as left.
                            If xnode.Name.ToLower = "justify" Then
                                Dim just As String = xnode.InnerXml.Trim.ToLower()
                                If just = "right" Then
                                    lbl._Justify = ContentAlignment.MiddleRight
                                ElseIf just = "left" Then
                                    lbl._Justify = ContentAlignment.MiddleLeft
                                ElseIf just = "center" Then
                                    lbl._Justify = ContentAlignment.MiddleCenter
                                Else
                                    lbl._Justify = ContentAlignment.MiddleLeft
                                End If


                            End If
                            ' ContentAlignment has no member with value 0, so a label that has not
                            ' yet had a justify child still holds 0 here and is given MiddleLeft.
                            If lbl._Justify = Nothing Then
                                lbl._Justify = ContentAlignment.MiddleLeft
                            End If

                            ' Image names are built as page name plus "." plus the referenced sid,
                            ' the same form used as keys for data items, so printing can find the
                            ' bitmap in _Images.
                            If xnode.Name.ToLower = "image" Then
                                If xnode.InnerXml.Trim = "LOGODATA" Then
                                    lbl.imageName = l_Page._Name & "." & "LOGODATA"
                                    lbl.Location = New Point(10, 5)
                                    lbl.Size = New Size(130, 54)
                                    lbl.Value = String.Empty
                                Else
                                    lbl.imageName = l_Page._Name & "." & xnode.InnerXml.Trim
                                    lbl.Location = New Point(10, 5)
                                    lbl.Size = New Size(130, 44)
                                    lbl.Value = String.Empty
                                End If

                                ' The compute text after the last "?" is split on ":" into a true
                                ' branch and a false branch, with brackets and quotes removed. For
                                ' "x == '1' ? 'IMG_A' : 'IMG_B'" on PAGE1 this gives imageName
                                ' PAGE1.IMG_A and AltimageName PAGE1.IMG_B.
                                If xnode.OuterXml.Contains("compute") Then
                                    Dim xmlatt As XmlAttributeCollection = xnode.Attributes
                                    If xmlatt.Count > 0 Then
                                        Dim compute As String = xmlatt.GetNamedItem("compute").Value
                                        Dim computesplit() As String = compute.Split("?"c)
                                        Dim ifelsestmt As String() = computesplit(computesplit.Length - 1).Split(":"c)
                                        Dim boolstmt As String = ifelsestmt(0).Replace("(", "")
                                        boolstmt = boolstmt.Replace(")", "")
                                        boolstmt = boolstmt.Replace("'", "")
                                        lbl.imageName = l_Page._Name & "." & boolstmt.Trim

                                        Dim altImg = ifelsestmt(ifelsestmt.Length - 1).Replace("'", "")
                                        lbl.AltimageName = l_Page._Name & "." & altImg.Trim

                                        lbl.Location = New Point(10, 5)
                                        lbl.Size = New Size(130, 34)
                                        lbl.Value = String.Empty

                                    End If
                                End If

                            End If
                            ' Same split as the image compute, but fixed character counts are
                            ' removed from the front of each branch. A branch shorter than that
                            ' count throws ArgumentOutOfRangeException from Remove.
                            If xnode.Name.ToLower = "setimage" Then
                                If xnode.OuterXml.Contains("compute") Then

                                    Dim xmlatt As XmlAttributeCollection = xnode.Attributes
                                    If xmlatt.Count > 0 Then
                                        Dim compute As String = xmlatt.GetNamedItem("compute").Value
                                        Dim computesplit() As String = compute.Split("?"c)
                                        Dim ifelsestmt As String() = computesplit(computesplit.Length - 1).Split(":"c)
                                        Dim boolstmt As String = ifelsestmt(0).Replace("(", "")
                                        boolstmt = boolstmt.Remove(0, 13)
                                        boolstmt = boolstmt.Replace(")", "")
                                        boolstmt = boolstmt.Replace("'", "")
                                        lbl.imageName = l_Page._Name & "." & boolstmt.Trim

                                        Dim altImg = ifelsestmt(ifelsestmt.Length - 1).Replace("'", "")
                                        altImg = altImg.Remove(0, 12)
                                        altImg = altImg.Replace(")", "")
                                        lbl.AltimageName = l_Page._Name & "." & altImg.Trim
                                        lbl.Location = New Point(10, 5)
                                        lbl.Size = New Size(130, 54)
                                        lbl.Value = String.Empty
                                    End If
                                End If

                            End If
                            ' Takes the text after the last ":" of xfdl:compute and keeps only its
                            ' last comma-separated part, with quotes and ")" removed, as the
                            ' alternate image.
                            If xnode.Name.ToLower = "custom:set_image" Then
                                If xnode.OuterXml.Contains("compute") Then
                                    Dim xmlatt As XmlAttributeCollection = xnode.Attributes
                                    If xmlatt.Count > 0 Then
                                        Dim compute As String = xmlatt.GetNamedItem("xfdl:compute").Value
                                        Dim computesplit() As String = compute.Split(":"c)
                                        Dim ifelsestmt As String() = computesplit(computesplit.Length - 1).Split(","c)
                                        Dim altImg = ifelsestmt(ifelsestmt.Length - 1).Replace("'", "")
                                        altImg = altImg.Replace(")", "")
                                        lbl.AltimageName = l_Page._Name & "." & altImg.Trim
                                    End If
                                End If
                            End If

                        Next
                        ' Applied after every child, so an image name set by any child after a
                        ' within or toolbar entry is cleared again.
                        If bContainLogoData Then
                            lbl.imageName = String.Empty
                        End If

                    Next

                    ' Only elements that have a positional relation are queued in _Elements, which
                    ' is the only collection DetermineRelationPos walks.
                    Dim ctrlPosMod As ControlModifiers.PositionalMod = lbl.PosModifier
                    If ctrlPosMod.PositionName <> String.Empty Then
                        If Not l_Page._Elements.ContainsKey(lbl._Name) Then
                            l_Page._Elements.Add(CType(lbl._Name, String), lbl)
                        End If
                    End If


                    ' If two labels on a page share a name, the first is kept and later ones are
                    ' not registered.
                    If Not l_Page._Labels.ContainsKey(lbl.Name) Then
                        l_Page._Labels.Add(lbl.Name, lbl)
                    End If

                Case "line"
                    ' Lines are drawn as solid black controls with no border.
                    Dim ln As New LineElement
                    ln.BackColor = Drawing.Color.Black
                    ln.BorderStyle = BorderStyle.None
                    ln._Name = xmlForm.Attributes.GetNamedItem("sid").Value

                    ln.BindingName = l_Page.Name & "." & ln.Name & ".value"
                    For Each xnode As XmlNode In xmlForm
                        ln._Name = xnode.ParentNode.Attributes.GetNamedItem("sid").Value
                        For Each x As XmlNode In xnode.ChildNodes
                            If x.ParentNode.Name.ToLower = "itemlocation" Then
                                For i As Integer = 0 To CInt((x.ChildNodes.Count - 1))

                                    If x.ChildNodes.Item(i).InnerXml.ToLower = "absolute" Then
                                        ' Lines use the same entry rules as labels but have no
                                        ' offset or within handling.
                                        ln.Location = New Point(CInt(x.ChildNodes.Item(1).InnerXml), CInt(x.ChildNodes.Item(2).InnerXml) - 1)
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "above" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "after" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "before" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "below" Then
                                        Dim c As New ControlModifiers.PositionalMod
                                        c.PositionName = x.ChildNodes.Item(i).InnerXml.ToLower
                                        c.refControlName = x.ChildNodes.Item(1).InnerXml
                                        ln.PosModifier = c
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "extent" Then
                                        ln.Size = New Size(CInt(x.ChildNodes.Item(1).InnerXml), CInt(x.ChildNodes.Item(2).InnerXml))
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "alignb2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignb2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignb2t" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2l" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2t" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2l" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2t" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignhorizbetween" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignhorizc2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignl2c" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignl2l" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignl2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignr2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignr2l" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignr2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignt2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignt2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignt2t" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignvertbetween" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignvertc2c" Then
                                        Dim ca As New ControlModifiers.AlignmentMod
                                        ca.AlignName = x.ChildNodes.Item(i).InnerXml.ToLower
                                        ca.refControlName = x.ChildNodes.Item(1).InnerXml
                                        ln.AlignMod = ca
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "expandb2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandb2t" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandl2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandl2l" OrElse _
                                         x.ChildNodes.Item(i).InnerXml.ToLower = "expandl2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandr2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandr2l" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandr2r" OrElse _
                                         x.ChildNodes.Item(i).InnerXml.ToLower = "expandt2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandt2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandt2t" Then
                                        Dim ca As New ControlModifiers.ExpansionMod
                                        ca.ExpName = x.ChildNodes.Item(i).InnerXml.ToLower
                                        ca.refControlName = x.ChildNodes.Item(1).InnerXml
                                        ln.ExpanMod = ca

                                    End If
                                Next
                            End If

                        Next

                    Next

                    ' As with labels, only lines with a positional relation are queued for
                    ' DetermineRelationPos.
                    Dim ctrlPosMod As ControlModifiers.PositionalMod = ln.PosModifier
                    If ctrlPosMod.PositionName <> String.Empty Then
                        If Not l_Page._Elements.ContainsKey(ln._Name) Then
                            l_Page._Elements.Add(CType(ln._Name, String), ln)
                        End If
                    End If



                    If Not l_Page._Lines.ContainsKey(ln.Name) Then
                        l_Page._Lines.Add(ln.Name, ln)

                    End If


                ' The bound value from the bank is read first and turned into Checked with CBool,
                ' so "True", "False" or a numeric string work and other text throws
                ' InvalidCastException.
                Case "check"
                    Dim chk As New CheckElement

                    chk._Name = xmlForm.Attributes.GetNamedItem("sid").Value

                    chk.BindingName = l_Page.Name & "." & chk.Name & ".value"
                    If _ValueBank.BindingExists(chk.BindingName) Then
                        chk.Value = _ValueBank.GetValue(chk.BindingName)
                        chk.Checked = CBool(chk.Value)

                    End If
                    For Each xnode As XmlNode In xmlForm

                        For Each x As XmlNode In xnode.ChildNodes


                            If x.ParentNode.Name.ToLower = "itemlocation" Then
                                For i As Integer = 0 To CInt((x.ChildNodes.Count - 1))

                                    If x.ChildNodes.Item(i).InnerXml.ToLower = "absolute" Then
                                        chk.Location = New Point(CInt(x.ChildNodes.Item(1).InnerXml), CInt(x.ChildNodes.Item(2).InnerXml) - 1)
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "above" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "after" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "before" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "below" Then
                                        Dim c As New ControlModifiers.PositionalMod
                                        c.PositionName = x.ChildNodes.Item(i).InnerXml.ToLower
                                        c.refControlName = x.ChildNodes.Item(1).InnerXml
                                        chk.PosModifier = c
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "extent" Then
                                        chk.Size = New Size(CInt(x.ChildNodes.Item(1).InnerXml), CInt(x.ChildNodes.Item(2).InnerXml))
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "alignb2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignb2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignb2t" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2l" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2t" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2l" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2t" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignhorizbetween" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignhorizc2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignl2c" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignl2l" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignl2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignr2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignr2l" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignr2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignt2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignt2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignt2t" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignvertbetween" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignvertc2c" Then
                                        Dim ca As New ControlModifiers.AlignmentMod
                                        ca.AlignName = x.ChildNodes.Item(i).InnerXml.ToLower
                                        ca.refControlName = x.ChildNodes.Item(1).InnerXml
                                        chk.AlignMod = ca
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "expandb2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandb2t" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandl2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandl2l" OrElse _
                                         x.ChildNodes.Item(i).InnerXml.ToLower = "expandl2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandr2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandr2l" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandr2r" OrElse _
                                         x.ChildNodes.Item(i).InnerXml.ToLower = "expandt2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandt2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandt2t" Then
                                        Dim ca As New ControlModifiers.ExpansionMod
                                        ca.ExpName = x.ChildNodes.Item(i).InnerXml.ToLower
                                        ca.refControlName = x.ChildNodes.Item(1).InnerXml
                                        chk.ExpanMod = ca


                                    End If
                                Next
                            End If
                        Next
                        If xnode.Name.ToLower = "fontinfo" Then
                            chk.Font = CreateFont(xnode)
                        End If


                        ' Adds the linespacing value to the current Y, for example Y 20 with
                        ' linespacing 4 gives 24. This works only when itemlocation comes earlier
                        ' in the XML, because a later absolute entry replaces the location.
                        If xnode.Name.ToLower = "linespacing" Then
                            Dim nuY As Integer = CInt(xnode.InnerXml.Trim)

                            chk.Location = New Point(chk.Location.X, chk.Location.Y + nuY)
                        End If

                        ' The XML value replaces chk.Value but not Checked, which keeps the state
                        ' taken from the bank; an empty value is stored as the text False.
                        If xnode.Name.ToLower = "value" Then
                            If xnode.InnerXml.Trim.Length > 0 Then
                                chk.Value = xnode.InnerXml.Trim
                            Else
                                chk.Value = CStr(False)
                            End If


                        End If
                        ' Records the next-item link for the tab chain; the first link for a given
                        ' name is kept.
                        If xnode.Name.ToLower = "next" Then
                            If Not l_Page._TabControl.ContainsKey(chk._Name) Then
                                l_Page._TabControl.Add(CType(chk._Name, String), xnode.InnerXml.Trim)
                            End If

                        End If
                        ' Derives the paired control name by removing a fixed number of leading
                        ' characters from the text after the last "?", then removing the last six
                        ' characters of its first comma part; shorter text throws
                        ' ArgumentOutOfRangeException.
                        If xnode.Name.ToLower = "custom:mec_compute" Then
                            If xnode.OuterXml.Contains("compute") Then

                                Dim xmlatt As XmlAttributeCollection = xnode.Attributes
                                If xmlatt.Count > 0 Then
                                    Dim compute As String = xmlatt.GetNamedItem("xfdl:compute").Value
                                    Dim computesplit() As String = compute.Split("?"c)
                                    Dim pairCtrl As String = computesplit(computesplit.Length - 1).Remove(0, 6)
                                    Dim pairCtrlSplit() As String = pairCtrl.Split(","c)
                                    Dim strPairedCtrlName As String = pairCtrlSplit(0).Replace("'", "")
                                    strPairedCtrlName = strPairedCtrlName.Remove(strPairedCtrlName.Length - 6, 6)

                                    chk.PairedCtrl = strPairedCtrlName
                                End If
                            End If
                        End If


                    Next

                    Dim ctrlPosMod As ControlModifiers.PositionalMod = chk.PosModifier
                    If ctrlPosMod.PositionName <> String.Empty Then
                        If Not l_Page._Elements.ContainsKey(chk._Name) Then
                            l_Page._Elements.Add(CType(chk._Name, String), chk)
                        End If
                    End If


                    If Not l_Page._Checks.ContainsKey(chk.Name) Then
                        l_Page._Checks.Add(CType(chk.Name, String), chk)

                    End If

                Case "field"
                    Dim fld As New FieldElement
                    Dim _val As String = String.Empty

                    fld.BackColor = Drawing.Color.White
                    fld._Name = xmlForm.Attributes.GetNamedItem("sid").Value

                    fld.BindingName = l_Page.Name & "." & fld.Name & ".value"
                    ' Bank values go through several decoding steps: a stored "A &amp;amp; B"
                    ' becomes "A &amp; B" after the replaces and then "A & B" after HtmlDecode.
                    ' Both Value and Text are set so the box shows it.
                    If _ValueBank.BindingExists(fld.BindingName) Then
                        _val = _ValueBank.GetValue(fld.BindingName)


                        _val = _val.Trim.Replace(vbTab, " ")
                        _val = _val.Replace("&amp;", "&")
                        _val = _val.Replace("&gt;", ">")
                        _val = _val.Replace("&#39;", "'")
                        _val = Net.WebUtility.HtmlDecode(_val)
                        fld.Value = _val
                        fld.Text = fld.Value

                    End If

                    For Each xnode As XmlNode In xmlForm

                        For Each x As XmlNode In xnode.ChildNodes


                            If x.ParentNode.Name.ToLower = "itemlocation" Then
                                For i As Integer = 0 To CInt((x.ChildNodes.Count - 1))

                                    If x.ChildNodes.Item(i).InnerXml.ToLower = "absolute" Then
                                        ' Field entries follow the same rules as labels; an
                                        ' absolute entry with 10, 20 places the box at (13, 21).
                                        fld.Location = New Point(CInt(x.ChildNodes.Item(1).InnerXml) + 3, CInt(x.ChildNodes.Item(2).InnerXml) + 1)
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "above" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "after" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "before" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "below" Then
                                        Dim c As New ControlModifiers.PositionalMod
                                        c.PositionName = x.ChildNodes.Item(i).InnerXml.ToLower
                                        c.refControlName = x.ChildNodes.Item(1).InnerXml
                                        fld.PosModifier = c
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "extent" Then
                                        fld.Size = New Size(CInt(x.ChildNodes.Item(1).InnerXml), CInt(x.ChildNodes.Item(2).InnerXml))
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "alignb2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignb2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignb2t" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2l" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2t" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2l" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignc2t" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignhorizbetween" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignhorizc2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignl2c" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignl2l" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignl2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignr2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignr2l" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignr2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignt2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignt2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignt2t" OrElse _
                                        x.ChildNodes.Item(i).InnerXml.ToLower = "alignvertbetween" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "alignvertc2c" Then
                                        Dim ca As New ControlModifiers.AlignmentMod
                                        ca.AlignName = x.ChildNodes.Item(i).InnerXml.ToLower
                                        ca.refControlName = x.ChildNodes.Item(1).InnerXml
                                        fld.AlignMod = ca
                                    ElseIf x.ChildNodes.Item(i).InnerXml.ToLower = "expandb2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandb2t" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandl2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandl2l" OrElse _
                                         x.ChildNodes.Item(i).InnerXml.ToLower = "expandl2r" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandr2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandr2l" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandr2r" OrElse _
                                         x.ChildNodes.Item(i).InnerXml.ToLower = "expandt2b" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandt2c" OrElse x.ChildNodes.Item(i).InnerXml.ToLower = "expandt2t" Then
                                        Dim ca As New ControlModifiers.ExpansionMod
                                        ca.ExpName = x.ChildNodes.Item(i).InnerXml.ToLower
                                        ca.refControlName = x.ChildNodes.Item(1).InnerXml
                                        fld.ExpanMod = ca


                                    End If
                                Next
                            End If
                        Next

                        ' A value child replaces Value but leaves Text, so the displayed text
                        ' still comes from the bank when a binding exists.
                        If xnode.Name.ToLower = "value" Then fld.Value = xnode.InnerXml.Trim

                        If xnode.Name.ToLower = "visible" Then
                            If xnode.InnerXml.Trim = "off" Then
                                fld.Visible = False
                            Else
                                fld.Visible = True
                            End If

                        End If


                        ' Same linespacing shift as checks, and it also relies on itemlocation
                        ' coming first.
                        If xnode.Name.ToLower = "linespacing" Then
                            Dim nuY As Integer = CInt(xnode.InnerXml.Trim)

                            fld.Location = New Point(fld.Location.X, fld.Location.Y + nuY)
                        End If
                        If xnode.Name.ToLower = "fontinfo" Then
                            fld.Font = CreateFont(xnode)

                        End If
                        ' Only scrollhoriz set to wordwrap makes the box multiline; other values
                        ' leave it single-line.
                        If xnode.Name.ToLower = "scrollhoriz" AndAlso xnode.InnerXml.Trim.ToLower = "wordwrap" Then
                            fld.Multiline = True

                        End If
                        If xnode.Name.ToLower = "next" Then
                            If Not l_Page._TabControl.ContainsKey(fld._Name) Then
                                l_Page._TabControl.Add(CType(fld._Name, String), xnode.InnerXml.Trim)
                            End If

                        End If
                        If xnode.Name.ToLower = "justify" Then
                            Dim just As String = xnode.InnerXml.Trim.ToLower()
                            If just = "center" Then
                                fld.TextAlign = HorizontalAlignment.Center
                            ElseIf just = "left" Then
                                fld.TextAlign = HorizontalAlignment.Left
                            ElseIf just = "right" Then
                                fld.TextAlign = HorizontalAlignment.Right
                                ' Right-justified fields move 3.8 left, and the Double is rounded
                                ' when converted to a Point coordinate: X 13 becomes 9.2, stored
                                ' as 9.
                                Dim textBoxAdjustmenT As Point = New Point((fld.Location.X - 3.8), fld.Location.Y)
                                fld.Location = textBoxAdjustmenT
                            Else
                                fld.TextAlign = HorizontalAlignment.Left
                            End If


                        End If
                    Next


                    Dim ctrlPosMod As ControlModifiers.PositionalMod = fld.PosModifier
                    If ctrlPosMod.PositionName <> String.Empty Then
                        If Not l_Page._Elements.ContainsKey(fld._Name) Then
                            l_Page._Elements.Add(CType(fld._Name, String), fld)
                        End If
                    End If


                    If Not l_Page._Fields.ContainsKey(fld.Name) Then
                        l_Page._Fields.Add(fld.Name, fld)

                    End If
                ' The mimedata text has tabs and line breaks removed before decoding. The encoded
                ' text is kept in _StrImages and the decoded bitmap in _Images, both keyed as page
                ' name plus "." plus sid.
                Case "data"

                    Dim imgName As String = l_Page._Name & "." & xmlForm.Attributes.GetNamedItem("sid").Value
                    Dim imgmimeData As String = xmlForm.Item("mimedata").InnerXml
                    Dim imgPattern As New System.Text.RegularExpressions.Regex("[\t\r\n]")
                    Dim imgBase64 As String = imgPattern.Replace(imgmimeData, "")

                    If imgBase64 <> String.Empty Then
                        If Not l_Page._StrImages.ContainsKey(imgName) Then
                            l_Page._StrImages.Add(imgName, imgBase64)
                        End If
                    End If

                    ' UnZiptoImage returns Nothing when the decompressed bytes are not a valid
                    ' image; that bitmap is then not added, though its text stays in _StrImages.
                    Dim itemImg As System.Drawing.Bitmap = UnZiptoImage(imgBase64)

                    If Not itemImg Is Nothing Then
                        If Not l_Page._Images.ContainsKey(imgName) Then
                            l_Page._Images.Add(imgName, itemImg)
                        End If
                    End If



            End Select


        Next

        ' Runs after every item on the page exists, so a relation can refer to an item that
        ' appears later in the XML.
        Call DetermineRelationPos(l_Page)

        ' A second page with the same name is dropped, and the first keeps its place.
        If Not _Pages.ContainsKey(l_Page.Name) Then _Pages.Add(l_Page.Name, l_Page)

    End Sub
    ''' <summary>
    ''' Applies the DEFAULT_MAP values over what LoadPage set. The document must contain a
    ''' DEFAULT_MAP element, or Item(0) returns Nothing and reading ChildNodes throws
    ''' NullReferenceException.
    ''' </summary>
    Private Sub GetMapValues()
        Dim xlist As XmlNodeList = Me._XML.DocumentElement().GetElementsByTagName("DEFAULT_MAP")
        Dim xn As XmlNode = xlist.Item(0)
        Dim xnlist As XmlNodeList = xn.ChildNodes
        Dim l_page As Page

        For Each xnde As XmlNode In xnlist
            Dim xpnode As XmlNode = xnde
            l_page = Nothing
            If xpnode.Name.ToString.ToUpper = "COMMON" Then
                ' COMMON children are applied to every page from PAGE1 to PAGE plus the page
                ' count; if one of those numbers is not a key, the lookup throws
                ' KeyNotFoundException.
                For i As Int16 = 1 To CType(_Pages.Count, Int16)
                    l_page = _Pages(CStr("PAGE" & i.ToString))
                    For Each xno As XmlNode In xpnode.ChildNodes
                        If l_page._Fields.ContainsKey(xno.Name) Then
                            Dim fld As FieldElement = l_page._Fields(xno.Name)
                            Dim _val As String = String.Empty
                            ' InnerXml returns markup, so entities arrive still encoded. The
                            ' decode, replace and decode steps peel off up to two layers: A
                            ' &amp;amp; B becomes A &amp; B, then A & B.
                            _val = System.Web.HttpUtility.HtmlDecode(xno.InnerXml.Trim)
                            _val = _val.Trim.Replace(vbTab, " ")
                            _val = _val.Replace("&amp;", "&")
                            _val = _val.Replace("&gt;", ">")
                            _val = Net.WebUtility.HtmlDecode(_val)
                            fld.Value = _val
                        End If

                        ' Only the check's Value text is updated here; an empty map entry becomes
                        ' the text False.
                        If l_page._Checks.ContainsKey(xno.Name) Then
                            Dim chk As CheckElement = l_page._Checks(xno.Name)
                            If xno.InnerXml.Trim.Length > 0 Then
                                chk.Value = xno.InnerXml.Trim
                            Else
                                chk.Value = CStr(False)
                            End If
                        End If
                    Next
                Next

            Else
                ' Any other child is read as a page name, and its children update only that page;
                ' names that are not pages are ignored.
                If _Pages.ContainsKey(xpnode.Name) Then
                    l_page = _Pages(xpnode.Name)
                    For Each xno As XmlNode In xpnode.ChildNodes
                        If l_page._Fields.ContainsKey(xno.Name) Then
                            Dim fld As FieldElement = l_page._Fields(xno.Name)
                            Dim _val As String = String.Empty
                            _val = System.Web.HttpUtility.HtmlDecode(xno.InnerXml.Trim)
                            _val = _val.Trim.Replace(vbTab, " ")
                            _val = _val.Replace("&amp;", "&")
                            _val = _val.Replace("&gt;", ">")
                            _val = Net.WebUtility.HtmlDecode(_val)
                            fld.Value = _val
                        End If

                        If l_page._Checks.ContainsKey(xno.Name) Then
                            Dim chk As CheckElement = l_page._Checks(xno.Name)
                            If xno.InnerXml.Trim.Length > 0 Then
                                chk.Value = xno.InnerXml.Trim
                            Else
                                chk.Value = CStr(False)
                            End If
                        End If
                    Next
                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Only labels are repositioned. For each queued label it measures the text, asks SetLocation
    ''' for the point next to its reference item, and subtracts a correction built from the label's
    ''' offset. Queued lines, fields and checks are cast but left where LoadPage put them.
    ''' </summary>
    Private Sub DetermineRelationPos(ByVal l_Page As Page)
        Dim positionName As String = String.Empty
        Dim refCtrlName As String = String.Empty
        Dim leftval As String = String.Empty
        Dim bottomval As String = String.Empty
        Dim offx As Int16 = 0
        Dim offy As Int16 = 0

        For Each ctrl As IElement In l_Page._Elements.Values()

            Dim ctrlOffset As ControlModifiers.ControlOffset
            Dim ctrlPosMod As ControlModifiers.PositionalMod
            Dim ctrlAlignMod As ControlModifiers.AlignmentMod

            positionName = String.Empty
            refCtrlName = String.Empty
            leftval = String.Empty
            bottomval = String.Empty
            Dim lp As Point

            Dim margin As Padding
            Select Case ctrl.Type
                Case IElement.ElementType.Label
                    Dim lbl As LabelElement
                    lbl = CType(ctrl, LabelElement)
                    ' The label is fetched again from _Labels by name, so the instance in _Labels
                    ' is the one that gets moved.
                    lbl = l_Page._Labels(lbl.Name)
                    ctrlPosMod = lbl.PosModifier
                    positionName = ctrlPosMod.PositionName
                    ctrlPosMod = lbl.PosModifier
                    ' bottomval holds the name of the item this label is positioned against, and
                    ' it is passed to SetLocation as the reference.
                    bottomval = ctrlPosMod.refControlName
                    ctrlAlignMod = lbl.AlignMod
                    refCtrlName = ctrlAlignMod.refControlName
                    ctrlAlignMod = lbl.AlignMod
                    leftval = ctrlAlignMod.AlignName
                    ctrlOffset = lbl.CtrlOffset
                    offx = ctrlOffset.offsetx
                    ctrlOffset = lbl.CtrlOffset
                    offy = ctrlOffset.offsetY
                    lp = New Point(offx, offy)
                    Dim lblTxt As String
                    graphics = lbl.CreateGraphics()
                    If Not graphics Is Nothing Then
                        lblTxt = lbl.Value.Trim()

                        ' An empty value is measured as "/" so the label still gets a text height.
                        If lblTxt.Trim = String.Empty Then lblTxt = "/"
                        ' ToSize truncates, then Width is rounded by CInt: a measured width of
                        ' 52.7 first gives 52 and then 53.
                        lbl.Size = graphics.MeasureString(lblTxt, lbl.Font).ToSize()
                        lbl.Width = CInt(graphics.MeasureString(lblTxt, lbl.Font).Width)
                        lbl.Height = lbl.Size.Height
                        If lbl.Size.IsEmpty Then lbl.Size = New Size(2, 14)
                        margin = New Padding(-4, 1, 1, -4)
                        lbl.Margin = margin
                        lbl.AutoSize = True
                        ' The correction is (offx / 10 - 6, offy). With offx 40 and offy 3 it is
                        ' (-2, 3), so a point of (150, 20) from SetLocation becomes (152, 17).
                        lbl.Location = SetLocation(l_Page, lbl, bottomval, positionName, lp) - CType(New Point(CInt(offx / 10 - 6), CInt(offy)), Size)


                    End If

                ' Lines, fields and checks in the queue need no placement here.
                Case IElement.ElementType.Line
                    Dim ln As LineElement
                    ln = CType(ctrl, LineElement)

                Case IElement.ElementType.Field
                    Dim fld As FieldElement
                    fld = CType(ctrl, FieldElement)

                Case IElement.ElementType.Check

                    Dim chk As CheckElement
                    chk = CType(ctrl, CheckElement)
            End Select
        Next

    End Sub


    ''' <summary>
    ''' Returns a point based on the reference item's location and size, looking first in the page's
    ''' labels and then in its lines. A reference at (0,0) or with zero size counts as not placed.
    ''' Relations other than after and before, or an unknown name, give (0,0).
    ''' </summary>
    Private Function SetLocation(ByRef l_Page As Page, ByVal elem As IElement,
                                 ByVal RefCtrlName As String,
                                 ByVal strPosMod As String,
                                 ByVal offset As Point) As Point

        Dim lp As Point
        Dim graphics As Graphics = Me.CreateGraphics()

        If l_Page._Labels.ContainsKey(CType(RefCtrlName, String)) Then
            Dim lbl As LabelElement
            lbl = l_Page._Labels(CType(RefCtrlName, String))
            If Not lbl.Location.IsEmpty AndAlso Not lbl.Size.IsEmpty Then
                Select Case strPosMod.ToLower
                    Case "after"
                        ' A label at (100, 20) with width 50 gives (150, 20) for after.
                        Dim point2 As New Point(lbl.Location.X + lbl.Width, lbl.Location.Y)
                        lp = point2

                        Return lp

                    Case "before"

                        Dim point2 As New Point(lbl.Location.X + lbl.Size.Width, _
                                                lbl.Location.Y)
                        lp = point2

                        Return lp

                End Select
            End If


        End If
        If l_Page._Lines.ContainsKey(CType(RefCtrlName, String)) Then
            Dim ln As LineElement
            ln = l_Page._Lines(CType(RefCtrlName, String))
            If Not ln.Location.IsEmpty AndAlso Not ln.Size.IsEmpty Then
                Select Case strPosMod.ToLower
                    Case "after"

                        Dim widthin As Double = CDbl(ln.Size.Width / l_Page.PageDPI * 96)


                        ' After a line, the point is 4 left of its right end and 10 above it: a
                        ' line at (100, 40), width 200, gives (296, 30).
                        Dim point2 As New Point(ln.Location.X + ln.Width - 4, ln.Location.Y - 10)
                        lp = point2
                        Return lp

                    Case "before"
                        ' Only the before case on a line adds the caller's Y offset.
                        Dim point2 As New Point(ln.Location.X + ln.Size.Width, _
                                                ln.Location.Y + offset.Y - 10)
                        lp = point2
                        Return lp

                End Select
            End If
        End If
        Return lp


    End Function

    ''' <summary>
    ''' Walks the page's next links from initTabControl and numbers each item in order, taking at
    ''' most as many steps as there are links. With init F1, F1 to F2 and F2 to C1, two steps give
    ''' F1 0 and F2 1. A chain that revisits an item keeps its first index.
    ''' </summary>
    Private Sub CreateTabOrder(ByVal l_page As Page)
        Dim tabcount As Integer = 0
        Dim tab As String = l_page.initTabControl
        If Not tab Is Nothing Then
            l_page._TabIndexes.Clear()
            For i As Integer = 0 To l_page._TabControl.Count - 1
                If Not l_page._TabIndexes.ContainsKey(tab) Then
                    l_page._TabIndexes.Add(tab, tabcount)
                End If
                If l_page._TabControl.ContainsKey(tab) Then
                    tab = l_page._TabControl.Item(tab)
                End If
                tabcount += 1
            Next


        End If

    End Sub
#End Region

    ''' <summary>
    ''' Copies what the user typed in page N's rendered controls back into the elements, matching
    ''' controls by name. The bank is updated only for bindings it already holds. A page number of 0
    ''' or below, or one with no PAGE key, does nothing.
    ''' </summary>
    Public Sub SavePage(ByVal pageno As Integer)
        Dim l_page As Page = Nothing
        If pageno > 0 Then
            If _Pages.ContainsKey(CStr("PAGE" & pageno.ToString)) Then
                l_page = _Pages(CStr("PAGE" & pageno.ToString))
                For Each ctrl As Control In l_page.Controls
                    If l_page._Fields.ContainsKey(ctrl.Name) Then
                        Dim fld As FieldElement = l_page._Fields(ctrl.Name)
                        fld.Value = ctrl.Text
                        If _ValueBank.BindingExists(fld.BindingName) Then
                            _ValueBank.SetValue(fld.BindingName, ctrl.Text)
                        End If
                    ElseIf l_page._Checks.ContainsKey(ctrl.Name) Then
                        If TypeOf ctrl Is CheckBox Then
                            Dim chkBox As CheckBox = CType(ctrl, CheckBox)
                            Dim chk As CheckElement = l_page._Checks(chkBox.Name)
                            chk.Value = CStr(chkBox.Checked)


                            If _ValueBank.BindingExists(chk.BindingName) Then
                                _ValueBank.SetValue(chk.BindingName, CStr(chkBox.Checked))
                            End If

                        End If
                    End If

                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves PAGE1 to PAGE plus the page count; pages whose names are not numbered that way are not
    ''' saved.
    ''' </summary>
    Public Sub SaveAllPages()
        For i As Integer = 1 To Me._Pages.Count
            SavePage(i)
        Next
    End Sub
    ''' <summary>
    ''' Controls must be copied into the elements first, because SavetoXML reads element values and
    ''' the bank.
    ''' </summary>
    Public Sub SaveForm(newFormName As String)
        Call SaveAllPages()
        Call SavetoXML(newFormName)
    End Sub
    ''' <summary>
    ''' Starts from the original file on disk, not from _XML. Element values go into the bank first,
    ''' so the bank's Save and the per-page writes both see the latest values before the document is
    ''' written to newFormName.
    ''' </summary>
    Private Sub SavetoXML(newFormName As String)
        savDoc = New XmlDocument
        savDoc.XmlResolver = Nothing

        savDoc.Load(Me.Filename)
        Call SetValueBankValuesFromControlValues()

        Call _ValueBank.Save(savDoc)
        Call SaveXMLPages()

        savDoc.Save(newFormName)
    End Sub
    ''' <summary>
    ''' Uses each element's plain Name as the bank key, not its binding name, and updates only names
    ''' the bank already holds.
    ''' </summary>
    Private Sub SetValueBankValuesFromControlValues()
        For Each pg As Page In Me._Pages.Values()
            For Each fld As FieldElement In pg.FieldList
                If _ValueBank.ValueExists(fld.Name) Then
                    _ValueBank.SetValue(fld.Name, fld.Value)
                End If
            Next
            For Each chk As CheckElement In pg.CheckboxList
                If _ValueBank.ValueExists(chk.Name) Then
                    _ValueBank.SetValue(chk.Name, chk.Value)
                End If
            Next
        Next
    End Sub

    Private Sub SaveXMLPages()
        ' GetElementsByTagName matches names exactly, so only elements named PAGE in uppercase are
        ' visited.
        Dim pagelist As XmlNodeList = savDoc.GetElementsByTagName("PAGE")
        For Each pg As XmlNode In pagelist
            Call SaveXMLPage(pg)
        Next
    End Sub

    ''' <summary>
    ''' Uses the same skip rules as LoadPage, then writes bank values into every field and check
    ''' item on the page.
    ''' </summary>
    Private Sub SaveXMLPage(ByRef saveNode As XmlNode)
        Dim ctrl_id As String = String.Empty
        If _OmittedPages.Contains(saveNode.Name.ToUpper) Then
            Debug.Print("Skipping Omitted Page.." & saveNode.Name)
            Exit Sub

        Else
            Dim xa As XmlAttributeCollection = saveNode.Attributes
            If xa.Count > 0 Then
                ctrl_id = xa.GetNamedItem("sid").Value
                If Not ctrl_id.StartsWith("PAGE") Then
                    _OmittedPages.Add(ctrl_id.ToUpper)
                    Exit Sub
                End If
            End If

        End If
        Dim l_page As Page = Nothing
        If _Pages.ContainsKey(ctrl_id) Then l_page = _Pages(ctrl_id)

        Dim tagType As String
        For Each node As XmlNode In saveNode.ChildNodes
            tagType = node.Name.ToLower
            Select Case tagType
                Case "field"
                    SetFieldValueInnerText(l_page, node)
                Case "check"
                    SetCheckValueInnerText(l_page, node)
            End Select
        Next

    End Sub

    ''' <summary>
    ''' Writes the bank value into the first value child only, and without encoding, so it must
    ''' already be valid XML content such as True or False.
    ''' </summary>
    Private Sub SetCheckValueInnerText(ByVal l_page As Page, ByVal iNode As XmlNode)
        Dim bindingName As String = iNode.Attributes.GetNamedItem("sid").Value

        If _ValueBank.ValueExists(bindingName) Then
            For Each node As XmlNode In iNode
                If node.Name.ToLower = "value" Then
                    node.InnerXml = _ValueBank.GetValue(bindingName)
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub SetFieldValueInnerText(ByVal l_page As Page, ByVal iNode As XmlNode)
        Dim bindingName As String = iNode.Attributes.GetNamedItem("sid").Value
        If _ValueBank.ValueExists(bindingName) Then
            For Each node As XmlNode In iNode
                If node.Name.ToLower = "value" Then
                    ' The value is HtmlEncoded because InnerXml parses markup. A & B goes in as A
                    ' &amp; B and is stored as the text A & B. On the next load GetMapValues
                    ' decodes it back to A & B. A raw < or & here would throw XmlException.
                    node.InnerXml = System.Web.HttpUtility.HtmlEncode(_ValueBank.GetValue(bindingName))
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Hides the current page, wires the six handlers into the controls of page N as they are
    ''' rendered, and shows it filling this control. For a page number with no PAGE key, the current
    ''' page is still hidden and nothing replaces it, while the counters move anyway.
    ''' </summary>
    Public Sub ShowPage(ByVal pageno As Integer)

        If pageno > 0 Then

            If Not PageCurrentlyDisplaying Is Nothing Then PageCurrentlyDisplaying.Hide()
            If _Pages.ContainsKey(CStr("PAGE" & pageno.ToString)) Then
                Dim l_page As Page = _Pages(CStr("PAGE" & pageno.ToString))
                l_page.RenderPageControls(AddressOf ValueChanged,
                    AddressOf CheckValueChanged,
                    AddressOf FieldValueChanged,
                    AddressOf Fieldrightclick,
                    AddressOf FieldGotFocusMethod,
                    AddressOf ContextMenuHandler)
                Me.PageCurrentlyDisplaying = l_page
                PageCurrentlyDisplaying.Show()
                PageCurrentlyDisplaying.Dock = DockStyle.Fill


                ' The page is added to Controls only once, so showing it again just re-renders and
                ' re-shows the same instance.
                If Not Me.Controls.Contains(PageCurrentlyDisplaying) Then
                    Me.Controls.Add(PageCurrentlyDisplaying)
                End If
                Me.Padding = New Padding(6)
            End If
        End If
        Me.CurPage = pageno
        Me.PrevPage = pageno - 1
        Me.NextPage = pageno + 1
    End Sub

    ''' <summary>
    ''' Reads the children by position: name, size in whole points, then up to three style words.
    ''' For example Arial, 8, bold, italics gives an 8 point bold italic Arial; plain and unknown
    ''' words add nothing.
    ''' </summary>
    Private Function CreateFont(ByVal xmlFrag As System.Xml.XmlElement) As System.Drawing.Font
        Dim fontStyleval1 As FontStyle
        Dim fontStyleval2 As FontStyle
        Dim fontStyleval3 As FontStyle

        Dim myFont As System.Drawing.Font = Nothing
        Dim xn As XmlNode
        Dim SizeInPoints As Int32
        Dim textstyle As Int16
        Dim fontName As String = String.Empty
        SizeInPoints = 0
        Dim cust1 As String = String.Empty
        Dim cust2 As String = String.Empty
        Dim cust3 As String = String.Empty
        fontStyleval1 = FontStyle.Regular
        fontStyleval2 = FontStyle.Regular
        fontStyleval3 = FontStyle.Regular

        For i As Int32 = 0 To CInt(xmlFrag.ChildNodes.Count - 1)
            xn = xmlFrag.ChildNodes.Item(i)
            Select Case i
                Case 0
                    fontName = xn.InnerXml.Trim
                Case 1
                    ' CInt rounds a size such as 8.5 to 8 under banker's rounding and throws on
                    ' text that is not numeric.
                    SizeInPoints = CInt(xn.InnerXml)
                Case 2
                    cust1 = xn.InnerXml.Trim
                Case 3
                    cust2 = xn.InnerXml.Trim
                Case 4
                    cust3 = xn.InnerXml.Trim
            End Select
        Next i
        textstyle = 0

        If cust1 <> String.Empty Then
            Select Case cust1.ToLower
                Case "bold"
                    fontStyleval1 = fontStyleval1 Or FontStyle.Bold
                Case "plain"
                Case "underline"
                    fontStyleval1 = fontStyleval1 Or FontStyle.Underline
                Case "italics"
                    fontStyleval1 = fontStyleval1 Or FontStyle.Italic
            End Select
            If fontStyleval1 <> FontStyle.Regular Then textstyle += 1

        End If
        If cust2 <> String.Empty Then

            Select Case cust2.ToLower
                Case "bold"
                    fontStyleval2 = fontStyleval2 Or FontStyle.Bold
                Case "plain"
                Case "underline"
                    fontStyleval2 = fontStyleval2 Or FontStyle.Underline
                Case "italics"
                    fontStyleval2 = fontStyleval2 Or FontStyle.Italic

            End Select
            If fontStyleval2 <> FontStyle.Regular Then textstyle += 1

        End If

        If cust3 <> String.Empty Then


            Select Case cust3.ToLower
                Case "bold"
                    fontStyleval3 = fontStyleval3 Or FontStyle.Bold
                Case "plain"
                Case "underline"
                    fontStyleval3 = fontStyleval3 Or FontStyle.Underline
                Case "italics"
                    fontStyleval3 = fontStyleval3 Or FontStyle.Italic
            End Select
            If fontStyleval3 <> FontStyle.Regular Then textstyle += 1

        End If

        ' Each style is added by building a new Font from the previous one, so styles combine:
        ' bold then italics gives Bold Or Italic.
        myFont = New System.Drawing.Font(fontName, SizeInPoints)
        If fontStyleval1 <> FontStyle.Regular Then
            myFont = New Font(myFont, myFont.Style Or fontStyleval1)
        End If
        If fontStyleval2 <> FontStyle.Regular Then
            myFont = New Font(myFont, myFont.Style Or fontStyleval2)
        End If
        If fontStyleval3 <> FontStyle.Regular Then
            myFont = New Font(myFont, myFont.Style Or fontStyleval3)
        End If

        Return myFont
    End Function
    ''' <summary>
    ''' Turns the text of a data item into a bitmap: base64 decoding, gzip decompression into memory
    ''' in chunks of the array size (New Byte(4096) has 4097 elements), then a Bitmap from the
    ''' stream. Only the Bitmap step is inside the Try; bad base64 or gzip data throws to the
    ''' caller.
    ''' </summary>
    Public Shared Function UnZiptoImage(ByVal Base64ZipString As String) As System.Drawing.Bitmap

        Dim byteArr As Byte() = Convert.FromBase64String(Base64ZipString)
        Dim zip As New System.IO.Compression.GZipStream(New MemoryStream(byteArr),
        System.IO.Compression.CompressionMode.Decompress)
        Dim count As Integer
        Dim buffer() As Byte
        Dim memStream As New System.IO.MemoryStream
        buffer = New Byte(4096) {}
        count = zip.Read(buffer, 0, buffer.Length)
        Do While count <> 0
            memStream.Write(buffer, 0, count)
            count = zip.Read(buffer, 0, buffer.Length)
        Loop

        Try
            Dim bmp As Bitmap = New Bitmap(memStream)
            Return bmp

        Catch ex As Exception
            Dim err = ex.Message
            Return Nothing
        Finally
            zip.Dispose()
            memStream.Dispose()

        End Try
    End Function
    ''' <summary>
    ''' Scales an image to fit the destination with its aspect ratio kept. Both orientations use the
    ''' same rule: a destination taller than wide scales by width, otherwise by height. A 200 by 100
    ''' image into 130 by 54 scales by 0.54 to 108 by 54.
    ''' </summary>
    Public Shared Function GenerateImageDimensions(ByVal currW As Integer, ByVal currH As Integer, ByVal destW As Integer, ByVal destH As Integer) As Size
        Dim maxImageDim As String
        Dim tempMultiple As Double = 0

        If currH > currW Then

            maxImageDim = "portrait"
        Else
            maxImageDim = "landscape"
        End If

        Select Case maxImageDim.ToLower
            Case "portrait"
                If destH > destW Then
                    tempMultiple = CDbl(destW / currW)
                Else
                    tempMultiple = CDbl(destH / currH)
                End If
            Case "landscape"
                If destH > destW Then
                    tempMultiple = CDbl(destW / currW)

                Else
                    tempMultiple = CDbl(destH / currH)
                End If

        End Select
        Dim newdm As New Size(CInt(currW * tempMultiple), CInt(currH * tempMultiple))
        Return newdm

    End Function
    ''' <summary>
    ''' Replaces the label's image with a copy scaled by GenerateImageDimensions, using two pixels
    ''' less of the source height. Any error is shown in a message box.
    ''' </summary>
    Private Sub SetImage(ByVal lbl As System.Windows.Forms.Label)
        Try
            Dim img As New Bitmap(lbl.Image)
            Dim newdm As Size = GenerateImageDimensions(img.Width, img.Height - 2, lbl.Width, lbl.Height)
            Dim bmp As New Bitmap(newdm.Width, newdm.Height)
            Dim g As Graphics = Graphics.FromImage(bmp)
            g.DrawImage(img, 0, 0, bmp.Width, bmp.Height)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            lbl.Image = bmp

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#Region "Public Methods"

    ''' <summary>
    ''' Updates the rendered control with that name on every page that has one. Only controls whose
    ''' exact type is TextBox or CheckBox are changed. A check value must be True or False in any
    ''' case, or Boolean.Parse throws FormatException.
    ''' </summary>
    Public Sub SetFriendlyFieldValue(fieldName As String, value As String)
        For Each pg As Page In Me._Pages.Values

            If pg.Controls.ContainsKey(fieldName) Then
                Dim ctrl As Control = pg.Controls(fieldName)

                If ctrl.GetType Is GetType(System.Windows.Forms.TextBox) Then
                    Dim txtBox As TextBox = CType(ctrl, TextBox)
                    txtBox.Text = value
                ElseIf ctrl.GetType Is GetType(System.Windows.Forms.CheckBox) Then
                    Dim checkBox As CheckBox = CType(ctrl, CheckBox)
                    checkBox.Checked = Boolean.Parse(value)
                End If

            End If


        Next
    End Sub

    ''' <summary>
    ''' Delegates the whole lookup to the bank.
    ''' </summary>
    Public Function GetFriendlyFieldValue(fieldname As String) As String
        Return Me._ValueBank.GetFriendlyFieldValue(fieldname)
    End Function

#End Region

    ''' <summary>
    ''' Handler for general change events; it only raises the flag.
    ''' </summary>
    Private Sub ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        boolValChanged = True

    End Sub

    ''' <summary>
    ''' Copies the sender's text to every field bound to the same bank value, across all pages, and
    ''' into the bank. It finds the sender by name on the page being shown, so a text box from
    ''' another page, or a disabled one, changes nothing.
    ''' </summary>
    Private Sub FieldValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim fldTxt As TextBox = CType(sender, System.Windows.Forms.TextBox)
        If Not fldTxt.Enabled Then Return

        If PerformingFieldValueChanged Then Return
        PerformingFieldValueChanged = True

        Dim fieldElementBeingChanged As IElement = Nothing

        If PageCurrentlyDisplaying._Fields.ContainsKey(fldTxt.Name) Then
            fieldElementBeingChanged = PageCurrentlyDisplaying._Fields(fldTxt.Name)

            Dim allFieldsBound As System.Collections.Generic.IList(Of String) = Me._ValueBank.GetAllFieldNamesBoundToSameValue(fieldElementBeingChanged.BindingName)
            Dim fieldname As String
            Dim pg As Page
            Dim currField As FieldElement
            For Each fieldname In allFieldsBound
                Me._ValueBank.SetValue(fieldname, fldTxt.Text)
                pg = Me._Pages(Me._ValueBank.GetPageTextFromBindingFieldName(fieldname))
                currField = pg._Fields(Me._ValueBank.GetFieldNameFromBindingFieldName(fieldname))
                ' The element is updated as a TextBox, and its rendered Control too when one
                ' exists, so pages not yet shown already hold the new text.
                CType(currField, TextBox).Text = fldTxt.Text
                If Not (currField.Control Is Nothing) Then
                    currField.Control.Text = fldTxt.Text
                End If
            Next
        End If

        ' The guard is cleared only on this normal exit; an exception inside the loop leaves it
        ' set, and both handlers then return early.
        PerformingFieldValueChanged = False
    End Sub

    ''' <summary>
    ''' Same propagation as FieldValueChanged for checks. The bank stores the state as the text True
    ''' or False.
    ''' </summary>
    Private Sub CheckValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim chkbx As CheckBox = CType(sender, System.Windows.Forms.CheckBox)
        If Not chkbx.Enabled Then Return

        If PerformingFieldValueChanged Then Return
        PerformingFieldValueChanged = True

        Dim fieldElementBeingChanged As IElement = Nothing

        If PageCurrentlyDisplaying._Checks.ContainsKey(chkbx.Name) Then
            fieldElementBeingChanged = PageCurrentlyDisplaying._Checks(chkbx.Name)

            Dim allFieldsBound As System.Collections.Generic.IList(Of String) = Me._ValueBank.GetAllFieldNamesBoundToSameValue(fieldElementBeingChanged.BindingName)
            Dim fieldname As String
            Dim pg As Page
            Dim currField As CheckElement
            For Each fieldname In allFieldsBound
                Me._ValueBank.SetValue(fieldname, CStr(chkbx.Checked))
                pg = Me._Pages(Me._ValueBank.GetPageTextFromBindingFieldName(fieldname))
                currField = pg._Checks(Me._ValueBank.GetFieldNameFromBindingFieldName(fieldname))
                currField.Checked = chkbx.Checked
                ' A bound check that has no rendered control takes the sender as its Control, and
                ' the next line sets that control's state.
                If currField.Control Is Nothing Then currField.Control = CType(sender, Control)
                CType(currField.Control, CheckBox).Checked = chkbx.Checked

            Next
        End If

        PerformingFieldValueChanged = False
    End Sub

    ''' <summary>
    ''' On focus, selects all text and, when prefill objects exist, shows a menu below the box
    ''' listing every object with an AcordTags key that the box name starts with, ignoring case. The
    ''' menu is set and shown even when no object matched.
    ''' </summary>
    Private Sub FieldGotFocusMethod(ByVal sender As System.Object, ByVal e As EventArgs)
        Dim cms As New ContextMenuStrip
        Dim EventHandler As New EventHandler(AddressOf ContextmenuClick)
        If TypeOf (sender) IsNot TextBox Then
            Exit Sub
        End If
        Dim txtBox As TextBox = CType(sender, TextBox)
        txtBox.SelectAll()
        If PreFillObjects.Count > 0 Then

            For Each pfObj As PrefillObject In PreFillObjects
                ' The match is a case-insensitive prefix test: key INSURED matches a box named
                ' Insured_Name_A.
                Dim res As Integer = pfObj.AcordTags.Keys.Where(Function(x) txtBox.Name.ToLower.StartsWith(x.ToLower)).Count
                If res > 0 Then
                    Dim cmObj As New ContextMenuObj
                    cmObj.cmPrefillObj = pfObj
                    cmObj.cmTextbox = txtBox
                    Dim itemmenu As New System.Windows.Forms.ToolStripMenuItem
                    itemmenu.Name = pfObj.ID
                    itemmenu.Tag = cmObj
                    itemmenu.Text = pfObj.Name
                    itemmenu.BackColor = Color.LightGoldenrodYellow
                    AddHandler itemmenu.Click, EventHandler
                    cms.Items.Add(itemmenu)

                End If

            Next

            txtBox.ContextMenuStrip = cms
            Dim p As New Point(0, txtBox.Height)
            txtBox.ContextMenuStrip.Show(txtBox, p, ToolStripDropDownDirection.Right)
        End If
    End Sub

    ''' <summary>
    ''' Builds the PDF next to the form and opens it. a.xfdl becomes a.pdf and a.xfd becomes a.pdf;
    ''' the test is case-sensitive, so only lowercase extensions are replaced.
    ''' </summary>
    Public Sub CreatePdf()
        Dim pdf As New PdfViewer()
        Dim newPdfName As String = Me.Filename
        If newPdfName.EndsWith("xfdl") Then
            newPdfName = newPdfName.Remove(newPdfName.Length - 4, 4)
            newPdfName += "pdf"
        ElseIf newPdfName.EndsWith("xfd") Then
            newPdfName = newPdfName.Remove(newPdfName.Length - 3, 3)
            newPdfName += "pdf"
        End If

        pdf.CreatePdf(Me._Pages, newPdfName)

        Process.Start(newPdfName)

    End Sub

    ''' <summary>
    ''' Same output as CreatePdf(), but the file is not opened afterwards; flag is not read.
    ''' </summary>
    Public Sub CreatePdf(ByVal flag As String)
        Dim pdf As New PdfViewer()
        Dim newPdfName As String = Me.Filename

        If newPdfName.EndsWith("xfdl") Then
            newPdfName = newPdfName.Remove(newPdfName.Length - 4, 4)
            newPdfName += "pdf"
        ElseIf newPdfName.EndsWith("xfd") Then
            newPdfName = newPdfName.Remove(newPdfName.Length - 3, 3)
            newPdfName += "pdf"
        End If

        pdf.CreatePdf(Me._Pages, newPdfName)

    End Sub

    ''' <summary>
    ''' Print handler for the page in l_page. It converts form coordinates by PageDPI with fixed
    ''' factors, then draws lines, labels (text or image), field text and check boxes. Label, line
    ''' and field positions use this scaling; check boxes use a fixed 120.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        For Each ln As LineElement In l_page._Lines.Values

            If ln.Visible Then
                Dim drawLine As Pen = New Pen(Color.FromKnownColor(KnownColor.Black))
                drawLine.Width = 0.5
                ' With PageDPI 120, a line at (120, 240) of size 300 by 1 starts at (120, 240) and
                ' ends at (345, 240), since it is wider than tall and is drawn horizontally.
                Dim lineWidth As Double = CDbl(ln.Size.Width / l_page.PageDPI * 90)
                Dim lineHeight As Double = CDbl(ln.Size.Height / l_page.PageDPI * 90)
                Dim lineX As Double = CDbl(ln.Location.X / l_page.PageDPI * 120)
                Dim lineY As Double = CDbl(ln.Location.Y / l_page.PageDPI * 120)
                Dim startPoint As New Point(CInt(lineX), CInt(lineY))
                Dim endPoint As Point
                If ln.Size.Width > ln.Size.Height Then
                    endPoint = New Point(CInt(startPoint.X + lineWidth), startPoint.Y)
                Else
                    endPoint = New Point(startPoint.X, CInt(startPoint.Y + lineHeight))
                End If
                ev.Graphics.DrawLine(drawLine, New Point(CType(startPoint, Size)), New Point(CType(endPoint, Size)))
            End If
        Next
        For Each lbl As LabelElement In l_page._Labels.Values

            If lbl.Visible Then
                Dim lblFont = lbl.Font
                Dim pdfFontStyle As System.Drawing.FontStyle = FontStyle.Regular
                ' Only exactly Regular, Bold or Italic carry over; combined styles such as bold
                ' italic fall back to Regular for the measurement font.
                Select Case lblFont.Style
                    Case FontStyle.Regular
                        pdfFontStyle = FontStyle.Regular
                    Case FontStyle.Bold
                        pdfFontStyle = FontStyle.Bold
                    Case FontStyle.Italic
                        pdfFontStyle = FontStyle.Italic
                End Select

                Dim pdfFont As New gfx.XFont(lbl.Font.FontFamily.Name, lbl.Font.Size, pdfFontStyle)
                Dim drawRectangle As Pen = New Pen(Color.FromKnownColor(KnownColor.Transparent))
                Dim lineDrawBrush As Brush = Brushes.Black
                Dim sf As New StringFormat

                ' Image names containing LOGODATA or MS_ are redirected to fixed PAGE1 image keys
                ' and the label is resized to 114 by 30 before scaling.
                If Not lbl.imageName = String.Empty Then
                    If lbl.imageName.Contains("LOGODATA") Then
                        lbl.imageName = "PAGE1.WHITELOGOLABEL"
                        lbl.Width = 114
                        lbl.Height = 30
                    ElseIf lbl.imageName.Contains("MS_") Then
                        lbl.imageName = "PAGE1.MR_"
                        lbl.Width = 114
                        lbl.Height = 30
                    End If
                    If l_page._Images.ContainsKey(lbl.imageName) Then
                        Dim img As New Bitmap(l_page._Images(lbl.imageName))

                        Dim newdm As Size = GenerateImageDimensions(img.Width, img.Height - 2, lbl.Width, lbl.Height)
                        Dim bmp As New Bitmap(newdm.Width, newdm.Height)
                        Dim g As Graphics = Graphics.FromImage(bmp)
                        g.DrawImage(img, 0, 0, newdm.Width, newdm.Height)

                        g.InterpolationMode = InterpolationMode.HighQualityBicubic
                        ev.Graphics.InterpolationMode = InterpolationMode.HighQualityBicubic
                        ev.Graphics.SmoothingMode = SmoothingMode.HighQuality

                        ' The scaled image is drawn at the page origin, not at the label's
                        ' position.
                        ev.Graphics.DrawImage(bmp, 0, 0, bmp.Width, bmp.Height)
                    End If

                End If
                ' With PageDPI 120, a label at (240, 120) of size 200 by 20 maps to X 240, Y 100,
                ' width 150 and height 15.
                Dim lblWidth As Double = CDbl(lbl.Size.Width / l_page.PageDPI * 90)
                Dim lblHeight As Double = CDbl(lbl.Size.Height / l_page.PageDPI * 90)
                Dim lblX As Double = CDbl(lbl.Location.X / l_page.PageDPI * 120)
                Dim lblY As Double = CDbl(lbl.Location.Y / l_page.PageDPI * 100)
                Dim labelRectangle As New Rectangle(CInt(lblX), CInt(lblY), CInt(lblWidth), CInt(lblHeight))
                ev.Graphics.DrawRectangle(drawRectangle, labelRectangle)
                sf.Alignment = System.Drawing.StringAlignment.Near

                Dim gLblSize As SizeF = ev.Graphics.MeasureString(lbl.Value.Trim, lblFont)
                Dim nuTextLen As Double = CDbl(gLblSize.Width / l_page.PageDPI * 100)
                Dim wncl As wordwrapper = Nothing
                Dim lblLines() As String = Nothing

                ' Text with line breaks is split on CR if it has one, otherwise on LF, and each
                ' part is drawn on its own line.
                If lbl.Value.Contains(vbCr) OrElse lbl.Value.Contains(vbLf) OrElse lbl.Value.Contains(vbCrLf) Then
                    If lbl.Value.Contains(vbCr) Then
                        lblLines = Split(lbl.Value, vbCr)
                    ElseIf lbl.Value.Contains(vbLf) Then
                        lblLines = Split(lbl.Value, vbLf)
                    ElseIf lbl.Value.Contains(vbCrLf) Then
                        lblLines = Split(lbl.Value, vbCrLf)
                    End If
                End If
                If Not lblLines Is Nothing Then
                    Dim linemargin As Double = 0
                    Dim textLeading As Double = pdfFont.GetHeight()
                    ' Each later line moves down by this descent-based step plus half the font
                    ' height.
                    Dim lineS As Double = -(textLeading * lblFont.FontFamily.GetCellDescent(pdfFontStyle) / lblFont.FontFamily.GetEmHeight(pdfFontStyle)) + 10
                    For k As Int16 = 0 To CType(lblLines.Length - 1, Int16)
                        ev.Graphics.DrawString(lblLines(k), lblFont, lineDrawBrush, CSng(lblX), CSng(lblY + linemargin), sf)
                        linemargin = linemargin + (lineS + (textLeading / 2))
                    Next
                Else
                    ' Wraps only when the measured text is wider than the scaled box, and the
                    ' label is not an auto-sized one without linespacing.
                    If gLblSize.Width > lblWidth And Not (lbl.AutoSize AndAlso Not lbl.SizeSet) Then
                        wncl = New wordwrapper(ev.Graphics, lblWidth)
                        Dim pdfmediumFont As New gfx.XFont(lbl.Font.FontFamily.Name, CType(lbl.Font.Size - 0.5, Double), pdfFontStyle)
                        wncl.Add(lbl.Value.Trim, lblFont, lineDrawBrush, lbl.SizeSet)

                        wncl.Process()

                        ' Center, left and right alignments of any vertical position map to the
                        ' wrapper's matching mode; any other value is justified.
                        Select Case lbl._Justify
                            Case System.Drawing.ContentAlignment.BottomCenter, System.Drawing.ContentAlignment.MiddleCenter, System.Drawing.ContentAlignment.TopCenter
                                wncl.Draw(ev.Graphics, gfx.XUnit.FromPoint(lblX), gfx.XUnit.FromPoint(lblY), wordwrapper.Alignment.Center)

                            Case System.Drawing.ContentAlignment.BottomLeft, System.Drawing.ContentAlignment.MiddleLeft, System.Drawing.ContentAlignment.TopLeft
                                wncl.Draw(ev.Graphics, gfx.XUnit.FromPoint(lblX), gfx.XUnit.FromPoint(lblY), wordwrapper.Alignment.Left)

                            Case System.Drawing.ContentAlignment.BottomRight, System.Drawing.ContentAlignment.MiddleRight, System.Drawing.ContentAlignment.TopRight
                                wncl.Draw(ev.Graphics, gfx.XUnit.FromPoint(lblX), gfx.XUnit.FromPoint(lblY), wordwrapper.Alignment.Right)

                            Case Else
                                wncl.Draw(ev.Graphics, gfx.XUnit.FromPoint(lblX), gfx.XUnit.FromPoint(lblY), wordwrapper.Alignment.Justify)

                        End Select

                    Else
                        ' Short labels draw Text, not Value, at the label's scaled position.
                        ev.Graphics.DrawString(lbl.Text, lblFont, lineDrawBrush, CSng(lblX), CSng(lblY), sf)


                    End If
                End If
            End If

        Next

        For Each fld As FieldElement In l_page._Fields.Values

            If fld.Visible Then


                Dim fldFont = fld.Font

                Dim pdfFontStyle As XFontStyle = XFontStyle.Regular

                Select Case fldFont.Style
                    Case FontStyle.Regular
                        pdfFontStyle = XFontStyle.Regular
                    Case FontStyle.Bold
                        pdfFontStyle = XFontStyle.Bold
                    Case FontStyle.Italic
                        pdfFontStyle = XFontStyle.Italic

                End Select
                Dim pdfFont As New gfx.XFont(fld.Font.FontFamily.Name, fld.Font.Size, pdfFontStyle)
                Dim lineDrawPen As XPen = New XPen(XColor.FromKnownColor(XKnownColor.Black))
                lineDrawPen.Width = 0.5
                Dim lineDrawBrush As Brush = Brushes.Black
                Dim sf As New StringFormat

                sf.Alignment = System.Drawing.StringAlignment.Near

                ' Fields use the same scaling as labels, and only their text is drawn.
                Dim fldWidth As Double = CDbl(fld.Size.Width / l_page.PageDPI * 90)
                Dim fldHeight As Double = CDbl(fld.Size.Height / l_page.PageDPI * 90)
                Dim fldX As Double = CDbl(fld.Location.X / l_page.PageDPI * 120)
                Dim fldY As Double = CDbl(fld.Location.Y / l_page.PageDPI * 100)
                Dim fldRectangle As New RectangleF(CSng(fldX), CSng(fldY), CSng(fldWidth), CSng(fldHeight))
                Dim recInt As New Rectangle(CInt(fldRectangle.X), CInt(fldRectangle.Y), CInt(fldRectangle.Width), CInt(fldRectangle.Height))
                ev.Graphics.DrawString(fld.Text, fldFont, lineDrawBrush, CSng(fldX), CSng(fldY), sf)
            End If
        Next

        For Each chk As CheckElement In l_page._Checks.Values

            If chk.Visible Then

                Dim chkFont = chk.Font
                Dim chkFontStyle As FontStyle
                Dim pdfFontStyle As XFontStyle = XFontStyle.Regular

                Select Case chkFont.Style
                    Case FontStyle.Regular
                        chkFontStyle = FontStyle.Regular
                        pdfFontStyle = XFontStyle.Regular

                    Case FontStyle.Bold
                        chkFontStyle = FontStyle.Bold
                        pdfFontStyle = XFontStyle.Bold

                    Case FontStyle.Italic
                        chkFontStyle = FontStyle.Italic
                        pdfFontStyle = XFontStyle.Italic

                End Select

                Dim pdfFont As New gfx.XFont(chk.Font.FontFamily.Name, chk.Font.Size, pdfFontStyle)
                Dim boxDrawPen As Pen = New Pen(Color.FromKnownColor(KnownColor.Black))
                boxDrawPen.Width = 0.5
                Dim boxDrawBrush As Brush = Brushes.Black

                Dim sf As New StringFormat
                sf.Alignment = System.Drawing.StringAlignment.Center

                Dim cbox As New CheckBox
                Dim boxSize As Int16
                boxSize = CShort(cbox.Height)


                ' Check sizes are scaled with a fixed 120 instead of PageDPI: width 13 becomes
                ' 9.75 and a Y of 120 becomes 100.
                Dim chkwidthin As Double = CDbl(chk.Size.Width / 120 * 90)
                Dim chkheightin As Double = CDbl(chk.Size.Height / 120 * 90)

                Dim chkxInInch As Double = CDbl(chk.Location.X / 120 * 120)
                Dim chkyInInch As Double = CDbl(chk.Location.Y / 120 * 100)
                ' The box is moved 0.75 right and shrunk by 1 each way before being rounded to
                ' whole pixels: X 100 and width 9.75 become 101 and 9.
                Dim checkboxRectangle As New RectangleF(CSng(chkxInInch + 0.75), CSng(chkyInInch), CSng(chkwidthin - 1), CSng(chkheightin - 1))
                Dim recInt As New Rectangle(CInt(checkboxRectangle.X), CInt(checkboxRectangle.Y), CInt(checkboxRectangle.Width), CInt(checkboxRectangle.Height))

                ev.Graphics.DrawRectangle(boxDrawPen, recInt)

                ev.Graphics.DrawString(chk.Text, chkFont, boxDrawBrush, CSng(chkxInInch), CSng(chkyInInch), sf)
            End If
        Next


    End Sub

    ''' <summary>
    ''' Prints a PDF file through a PDF reader found in the App Paths registry entries, on the
    ''' printer chosen in a print dialog. If neither entry exists the user is told, and printing is
    ''' still attempted with an empty reader path.
    ''' </summary>
    Public Sub PrintPDF(ByVal strFileName As String)

        Dim acrobatReader As String = String.Empty
        Dim registryKey As Microsoft.Win32.RegistryKey
        registryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(
        "SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths\AcroRd32.exe")
        If registryKey Is Nothing Then
            registryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(
            "SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths\Acrobat.exe")
        End If
        If Not registryKey Is Nothing Then
            ' The registry Path value is joined directly to the executable name, so it must end
            ' with a backslash.
            acrobatReader = registryKey.GetValue("Path").ToString & "AcroRd32.exe"
        Else
            MsgBox("Adobe Reader needs to be installed", MsgBoxStyle.Information)
        End If

        PdfFilePrinter.AdobeReaderPath = acrobatReader

        Dim prtSettings As New PrintDialog
        prtSettings.ShowDialog()
        Dim printerName As String = prtSettings.PrinterSettings.PrinterName

        Dim filePrinter As New PdfFilePrinter(strFileName, printerName)
        Try
            ' Any exception from printing is caught and discarded, so the caller gets no sign of
            ' failure.
            filePrinter.Print()
        Catch e As System.Exception

        End Try

    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    ''' <summary>
    ''' Splits the box name on underscores: parts longer than one character form the base, and parts
    ''' of one character or less form the suffix. Each tag then targets key plus underscore plus
    ''' suffix. For Insured_Name_A and tag key Producer, the value goes to Producer_A through
    ''' FieldValueChanged. The name needs at least one part of each kind, or Remove throws.
    ''' </summary>
    Private Sub ContextmenuClick(ByVal sender As Object, ByVal e As EventArgs)

        Dim itemMenu As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim contextM As ContextMenuObj = CType(itemMenu.Tag, ContextMenuObj)
        Dim pfObj As PrefillObject = contextM.cmPrefillObj
        Dim txtBox As TextBox = contextM.cmTextbox
        Dim pages() As String = Split(txtBox.Name, "_")
        Dim ctrlnamebuilder As New System.Text.StringBuilder
        Dim xvalbuilder As New System.Text.StringBuilder
        For i As Integer = 0 To pages.Length - 1
            If pages(i).Trim.Length > 1 Then
                xvalbuilder.Append(pages(i).Trim & "_")
            Else
                ctrlnamebuilder.Append(pages(i).Trim & "_")
            End If

        Next
        xvalbuilder.Remove(xvalbuilder.Length - 1, 1)
        ctrlnamebuilder.Remove(ctrlnamebuilder.Length - 1, 1)

        For Each x In pfObj.AcordTags
            Dim txt As New TextBox
            txt.Name = CStr(x.Key & "_" & ctrlnamebuilder.ToString)
            txt.Text = x.Value.Trim
            ' A detached TextBox carries the target name and value, so FieldValueChanged updates
            ' the matching field on the current page and every field bound with it.
            FieldValueChanged(txt, Nothing)
        Next

    End Sub
    ''' <summary>
    ''' Acts on the text box stored in the item's Tag; the item text, ampersand included, decides
    ''' the action. Cut and Copy act on the whole text.
    ''' </summary>
    Private Sub ContextmenuClickClipboard(ByVal sender As Object, ByVal e As EventArgs)

        Dim itemMenu As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
        If itemMenu IsNot Nothing Then
            Dim txtBox As TextBox = TryCast(itemMenu.Tag, TextBox)
            If txtBox IsNot Nothing Then
                Select Case itemMenu.Text
                    Case "&Cut"
                        txtBox.SelectAll()
                        txtBox.Cut()
                    Case "&Copy"
                        txtBox.SelectAll()
                        txtBox.Copy()
                    Case "&Paste"
                        txtBox.Paste()

                End Select
            End If
        End If
    End Sub
    Private Sub Fieldrightclick(ByVal sender As Object, ByVal e As MouseEventArgs)
        If TypeOf (sender) IsNot TextBox Then
            Exit Sub
        End If
        Dim txtbox As TextBox = CType(sender, TextBox)
        ' Nothing happens when the box is empty and the clipboard holds no text.
        If txtbox.Text = String.Empty AndAlso Not Clipboard.ContainsText Then
            Exit Sub
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ContextMenuHandler(sender, e)
            If Not txtbox.ContextMenuStrip Is Nothing Then
                txtbox.ContextMenuStrip.Show(txtbox, New Point(e.X, e.Y))
            End If

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the box's menu as Cut, Copy, Paste and a separator, reusing an existing strip.
    ''' Clearing it removes any prefill items added on focus. Cut and Copy are enabled only when the
    ''' box has text.
    ''' </summary>
    Private Sub ContextMenuHandler(ByVal sender As Object, ByVal e As EventArgs)
        Dim cms As New ContextMenuStrip
        Dim EventHandler As New EventHandler(AddressOf ContextmenuClickClipboard)
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Not txtBox.ContextMenuStrip Is Nothing Then
            cms = txtBox.ContextMenuStrip
        End If
        cms.Items.Clear()

        Dim itemmenu As New System.Windows.Forms.ToolStripMenuItem
        itemmenu.Text = "&Cut"
        itemmenu.Tag = txtBox
        If txtBox.TextLength > 0 Then
            itemmenu.Enabled = True
        Else
            itemmenu.Enabled = False
        End If
        AddHandler itemmenu.Click, EventHandler
        cms.Items.Add(itemmenu)


        Dim itemmenu1 As New System.Windows.Forms.ToolStripMenuItem
        itemmenu1.Text = "&Copy"
        itemmenu1.Tag = txtBox
        If txtBox.TextLength > 0 Then
            itemmenu1.Enabled = True
        Else
            itemmenu1.Enabled = False
        End If
        AddHandler itemmenu1.Click, EventHandler
        cms.Items.Add(itemmenu1)

        Dim itemmenu2 As New System.Windows.Forms.ToolStripMenuItem
        itemmenu2.Text = "&Paste"
        itemmenu2.Tag = txtBox

        AddHandler itemmenu2.Click, EventHandler
        cms.Items.Add(itemmenu2)

        cms.Items.Add(New System.Windows.Forms.ToolStripSeparator)
        txtBox.ContextMenuStrip = cms
    End Sub

End Class
