Imports System.Web
Imports System.Drawing
Imports System.ComponentModel

''' <summary>
''' Defines a page within a form. 
''' Currently, no property extension available, but maybe in the future.
''' <para>If new element attributes need to be served by page object, add create a new page variable for that element</para>
''' </summary>
<ToolboxItem(False)>
Public Class Page
	Inherits System.Windows.Forms.Panel

	''' <summary>
	''' All element collections are keyed by element name. A duplicate name cannot be added
	''' twice to the same dictionary.
	''' </summary>
	Protected Friend _Elements As New Dictionary(Of String, IElement)

	''' <summary>
	''' Any Elements appearing on Page as checkboxes (PublicFormControl.CheckBox) 
	''' are stored here for easy reference later.  This variable contains 
	''' references for ALL checkboxes on the Page.
	''' </summary>
	Protected Friend _Checks As New Dictionary(Of String, CheckElement)

	''' <summary>
	''' A list of all fields on the current Page.  It contains references for ALL fields
	''' </summary>
	Public _Fields As New Dictionary(Of String, FieldElement)

	''' <summary>
	''' A list of all labels on the current Page.  It contains references for ALL labels.
	''' </summary>
	''' <remarks>Labels are non-editable key information items in the form layout.  Most 
	''' times labels are the same for all forms (if Acord are used).  These are used to indicate
	''' field titles, etc</remarks>
	Public _Labels As New Dictionary(Of String, LabelElement)

	''' <summary>
	''' A list of all Line Elements on the current Page.  
	''' </summary>
	Protected Friend _Lines As New Dictionary(Of String, LineElement)

	Protected Friend _TabControl As New Dictionary(Of String, String)


	''' <summary>
	''' Indexes of elements in tab group.  EX:  {"Checkbox_2"=5},{"Fieldbox_BusinessName"=1}
	''' </summary>
	Protected Friend _TabIndexes As New Dictionary(Of String, Integer)

	''' <summary>
	''' Collection of Help Tags for Elements
	''' </summary>
	Protected Friend _HelpTags As New Dictionary(Of String, String)

	''' <summary>
	''' Collection of images by name
	''' </summary>
	Public _Images As New Dictionary(Of String, Bitmap)

	''' <summary>
	''' Collection of Images Filenames that need to be converted 
	''' </summary>
	Protected Friend _StrImages As New Dictionary(Of String, String)

	''' <summary>
	''' Initializes a new page
	''' </summary>
	''' <param name="name">Name of page of element</param>
	''' <remarks>Cannot be set outside of AcordViewer class</remarks>
	Protected Friend Sub New(name As String)
		Me._Name = name
		MyBase.AutoScroll = True
	End Sub

	''' <summary>
	''' Default property, so page("name") returns the checkbox. An unknown name throws
	''' KeyNotFoundException.
	''' </summary>
	Default Public ReadOnly Property Checkboxes(name As String) As CheckElement
		Get
			Return _Checks(name)
		End Get
	End Property


	''' <summary>
	''' Returns reference to all of the checkboxes in the bx, by type, currently on this Page
	''' </summary>
	''' <returns>List of checkbox elements</returns>
	Public ReadOnly Property CheckboxList() As List(Of CheckElement)
		Get
			' Returns a new list each call. Adding to or removing from it leaves _Checks
			' unchanged, but the elements are the same objects.
			Dim checklist As New List(Of CheckElement)
			checklist.AddRange(_Checks.Values)
			Return checklist
		End Get
	End Property

	''' <summary>
	''' Returns a reference to the element named 'name'
	''' </summary>
	''' <param name="name">name of the element</param>
	''' <returns>the element 'name'</returns>
	Public ReadOnly Property Elements(name As String) As IElement
		Get
			Return _Elements(name)
		End Get
	End Property

	''' <summary>
	''' Returns a reference to text box named 'name'
	''' </summary>
	''' <param name="name">Name of text box</param>
	''' <value>reference to the textbox control</value>
	''' <returns>an instance of the text box control 'name'</returns>
	Public ReadOnly Property Fields(name As String) As FieldElement
		Get

			Return _Fields(name)
		End Get
	End Property

	Public ReadOnly Property Labels(name As String) As LabelElement
		Get
			Return _Labels(name)
		End Get
	End Property


	''' <summary>
	''' Returns reference to all of the fields in the form, by type
	''' </summary>
	''' <returns>Returns reference to all of the fields in the form, by type</returns>
	''' <remarks>Only used for form scans</remarks>
	Public ReadOnly Property FieldList() As List(Of FieldElement)
		Get
			' Returns a new list each call, holding the same field objects as _Fields.
			Dim fields As New List(Of FieldElement)
			fields.AddRange(_Fields.Values)
			Return fields
		End Get
	End Property


	''' <summary>
	''' Friend-level setter for the control name. The public Name below is read-only.
	''' </summary>
	Protected Friend Shadows Property _Name() As String
		Get
			Return MyBase.Name
		End Get
		Set(ByVal value As String)
			MyBase.Name = value
		End Set
	End Property

	''' <summary>
	''' Gets the name of the Page
	''' </summary>
	''' <value>The name of the Page</value>
	''' <returns>The name of the Page</returns>
	''' <remarks>This method is sufficient for a small bx.  The name of the bx
	''' is used as the Key in the dictionary of bxes for indexing </remarks>
	Public Shadows ReadOnly Property Name() As String
		Get
			' String.Copy hands back a separate string instance of the name.
			Return String.Copy(MyBase.Name)
		End Get
	End Property


	Private m_Pagenumber As String
	''' <summary>
	''' Deprecated
	''' </summary>
	Public Property PageNumber() As String
		Get
			Return m_Pagenumber
		End Get

		Set(ByVal Value As String)
			m_Pagenumber = Value
		End Set
	End Property

	Private m_PageSize As String
	''' <summary>
	''' Deprecated
	''' </summary>
	Public Property PageSize() As String
		Get
			Return m_PageSize
		End Get

		Set(ByVal Value As String)
			m_PageSize = Value
		End Set
	End Property

	Private m_PageDPI As Integer
	''' <summary>
	''' Deprecated
	''' </summary>
	Public Property PageDPI() As Integer
		Get
			Return m_PageDPI
		End Get

		Set(ByVal value As Integer)
			m_PageDPI = value
		End Set
	End Property


	Private m_PageWidth As Double
	''' <summary>
	''' Deprecated
	''' </summary>
	Public Property PageWidth() As Double
		Get
			Return m_PageWidth
		End Get

		Set(ByVal Value As Double)
			m_PageWidth = Value
		End Set
	End Property

	Private m_PageLength As Double
	''' <summary>
	''' Deprecated
	''' </summary>
	Public Property PageLength() As Double
		Get
			Return m_PageLength
		End Get

		Set(ByVal Value As Double)
			m_PageLength = Value
		End Set
	End Property

	Private m_bgColor As String
	''' <summary>
	''' Deprecated
	''' </summary>
	Public Property bgColor() As String
		Get
			Return m_bgColor
		End Get

		Set(ByVal Value As String)
			m_bgColor = Value
		End Set
	End Property

	Private m_PageOrientation As String
	''' <summary>
	''' Deprecated
	''' </summary>
	Public Property PageOrientation() As String
		Get
			Return m_PageOrientation
		End Get

		Set(ByVal Value As String)
			m_PageOrientation = Value
		End Set
	End Property

	Private m_borderwidth As Integer
	''' <summary>
	''' Deprecated
	''' </summary>
	Public Property borderwidth() As Integer
		Get
			Return m_borderwidth
		End Get

		Set(ByVal Value As Integer)
			m_borderwidth = Value
		End Set
	End Property

	Private m_initTabControl As String
	''' <summary>
	''' Deprecated
	''' </summary>
	Public Property initTabControl() As String
		Get
			Return m_initTabControl
		End Get

		Set(ByVal Value As String)
			m_initTabControl = Value
		End Set
	End Property


	Public Sub RenderPageControls(ValueChangedMethod As EventHandler, CheckChangedMethod As EventHandler, FieldChangedMethod As EventHandler, Fieldrightclick As MouseEventHandler, FieldGotFocus As EventHandler, ContextMenuHandler As EventHandler)

		' xposleft starts at X=100; RenderLineElements lowers it to the leftmost line's X, and
		' the labels are then offset from it. Only X is ever changed. Example: lines at X=40
		' and X=60 give 40, so a label at 40 is drawn at 43 and one at 70 at 75.
		Dim xposleft As New Point(100, 100)
		' One ToolTip is shared by every control on the page; its delays are in milliseconds.
		Dim tp As New System.Windows.Forms.ToolTip
		With tp
			.AutoPopDelay = 5000
			.InitialDelay = 1000
			.ReshowDelay = 500
			.ShowAlways = True
		End With

		' Rendering runs only while the page has no child controls, so calling this again
		' never adds duplicates. Each Add goes to the back of the z-order, so earlier kinds
		' (lines) draw over later ones.
		If Me.Controls.Count < 1 Then
			RenderLineElements(xposleft)
			RenderLabelElements(xposleft, tp)
			RenderFieldElements(ValueChangedMethod, FieldChangedMethod, tp, FieldGotFocus, Fieldrightclick, ContextMenuHandler)

			RenderCheckElements(ValueChangedMethod, CheckChangedMethod, tp)


		End If
	End Sub
	''' <summary>
	''' Loops through all of the found lines in Page's collection
	''' </summary>
	''' <param name="xposleft"></param>
	Private Sub RenderLineElements(ByRef xposleft As Point)
		For Each linev In _Lines.Values

			Dim lx As New Label
			linev.Control = lx
			lx.Name = linev._Name
			lx.Location = linev.Location
			If lx.Location.X < xposleft.X Then xposleft.X = lx.Location.X

			lx.Size = linev.Size
			lx.BackColor = Color.Black
			lx.BorderStyle = BorderStyle.None
			Me.Controls.Add(lx)
		Next
	End Sub

	Private Sub RenderLabelElements(ByRef xposleft As Point, tp As ToolTip)
		For Each labelv In _Labels.Values


			Dim rslabel As New Label
			labelv.Control = rslabel
			rslabel.BorderStyle = BorderStyle.None
			rslabel.BackColor = Color.Transparent
			rslabel.Name = labelv._Name

			If labelv.Location.X <= xposleft.X Then
				rslabel.Location = New Point(labelv.Location.X + 3, labelv.Location.Y + 2)
			Else
				rslabel.Location = New Point(labelv.Location.X + 5, labelv.Location.Y + 2)
			End If


			Dim tfont As Font = New Font(labelv.Font.Name.ToString, labelv.Font.Size)
			Dim gray As Graphics = Nothing


			gray = CreateGraphics()

			If labelv.AutoSize Then
				rslabel.AutoSize = True
			ElseIf labelv.Size.Width > gray.MeasureString(labelv.Value.ToString, tfont).Width AndAlso labelv._Justify = ContentAlignment.MiddleCenter Then
				Dim hlftxt As Integer = CInt(gray.MeasureString(labelv.Value.ToString, tfont).Width)
				Dim hlftb As Integer = CInt((labelv.Size.Width - hlftxt) / 2)
				Dim reshb As Integer = labelv.Size.Width - (hlftxt + hlftb)
				rslabel.Location = New Point(rslabel.Location.X + reshb, labelv.Location.Y + 2)
				rslabel.AutoSize = True
			ElseIf labelv.Size.Width > gray.MeasureString(labelv.Value.ToString, tfont).Width AndAlso labelv._Justify = ContentAlignment.MiddleRight Then
				Dim hlftxt As Integer = CInt(gray.MeasureString(labelv.Value.ToString, tfont).Width)
				Dim reshb As Integer = labelv.Size.Width - hlftxt
				rslabel.Location = New Point(rslabel.Location.X + reshb, labelv.Location.Y + 2)
				rslabel.AutoSize = True
			Else
				rslabel.AutoSize = True
				rslabel.MaximumSize = labelv.Size
			End If

			If labelv.imageName <> String.Empty Then
				If _Images.ContainsKey(labelv.imageName) Then
					If labelv.Size.Width = 100 AndAlso labelv.Size.Height = 23 Then
						rslabel.Size = New Size(150, 40)
					Else
						rslabel.Size = labelv.Size
					End If
					rslabel.Image = _Images(labelv.imageName)
					ImageRendering.SetImage(rslabel)
					rslabel.AutoSize = False

					rslabel.Size = New Size(rslabel.Image.Size.Width, rslabel.Image.Height + 3)
					rslabel.Location = New Point(labelv.Location.X - 7, labelv.Location.Y - 1)
					' This clears the element's own Value, so the label shows only the image,
					' and any later render of this element also has no text.
					labelv.Value = String.Empty
				End If

			End If

			rslabel.Font = labelv.Font

			' Carriage returns are dropped and line feeds kept, so multi-line text still
			' breaks.
			rslabel.Text = labelv.Value.Replace(vbCr, "")

			rslabel.TextAlign = labelv._Justify
			rslabel.Visible = labelv.Visible
			' Tooltips are looked up under "HELP_" followed by the element name.
			If _HelpTags.ContainsKey("HELP_" + labelv._Name) Then
				tp.SetToolTip(rslabel, _HelpTags.Item(("HELP_" + labelv._Name.Trim)))
			End If

			Me.Controls.Add(rslabel)
		Next
	End Sub

	Private Sub RenderFieldElements(ValueChangedMethod As EventHandler, FieldChangedMethod As EventHandler, tp As ToolTip, FieldGotFocusMethod As EventHandler, FieldRightClick As MouseEventHandler, ContextMenuHandler As EventHandler)
		For Each fieldv In _Fields.Values
			Dim rsfield As New TextBox
			fieldv.Control = rsfield
			rsfield.Name = fieldv._Name
			rsfield.Location = fieldv.Location
			rsfield.Size = fieldv.Size
			rsfield.TextAlign = fieldv.TextAlign
			rsfield.Multiline = fieldv.Multiline
			rsfield.BackColor = Color.White
			rsfield.BorderStyle = BorderStyle.None
			' Text is set before any handler is attached, so loading a value raises no change
			' events to the host.
			rsfield.Text = fieldv.Value



			rsfield.BringToFront()
			' Both handlers share TextChanged and run in the order added, ValueChangedMethod
			' first. Nothing is attached for a Nothing handler.
			If ValueChangedMethod IsNot Nothing Then AddHandler rsfield.TextChanged, ValueChangedMethod

			If FieldChangedMethod IsNot Nothing Then AddHandler rsfield.TextChanged, FieldChangedMethod


			If FieldGotFocusMethod IsNot Nothing Then AddHandler rsfield.GotFocus, FieldGotFocusMethod
			If FieldRightClick IsNot Nothing Then AddHandler rsfield.MouseDown, FieldRightClick

			rsfield.Visible = fieldv.Visible

			If _HelpTags.ContainsKey("HELP_" + fieldv._Name) Then
				tp.SetToolTip(rsfield, _HelpTags.Item(("HELP_" + fieldv._Name.Trim)))
			End If
			' Fields with no entry in _TabIndexes keep the default TabIndex.
			If _TabIndexes.ContainsKey(fieldv._Name) Then
				rsfield.TabIndex = _TabIndexes.Item((fieldv._Name.Trim))
			End If

			Me.Controls.Add(rsfield)
		Next
	End Sub

	Private Sub RenderCheckElements(ValueChangedMethod As EventHandler, CheckChangedMethod As EventHandler, tp As ToolTip)
		For Each checkv In _Checks.Values

			Dim rscheck As New CheckBox
			checkv.Control = rscheck
			rscheck.Name = checkv._Name
			rscheck.Location = checkv.Location

			rscheck.Size = checkv.Size
			rscheck.AutoCheck = True
			rscheck.AutoSize = False

			rscheck.CheckAlign = ContentAlignment.MiddleCenter
			' Checked is set before the handlers are attached, so the initial state fires no
			' CheckedChanged.
			rscheck.Checked = CBool(checkv.Value)
			rscheck.BackColor = Color.White


			If ValueChangedMethod IsNot Nothing Then AddHandler rscheck.CheckedChanged, ValueChangedMethod 'syntax to attach event
			If CheckChangedMethod IsNot Nothing Then AddHandler rscheck.CheckedChanged, CheckChangedMethod
			' Only checkboxes that name a partner get the either-or handler. Tag carries the
			' element so CheckedBoxChanged can read PairedCtrl.
			If checkv.PairedCtrl <> String.Empty Then
				rscheck.Tag = checkv
				AddHandler rscheck.CheckedChanged, AddressOf CheckedBoxChanged
			End If
			If _HelpTags.ContainsKey("HELP_" + checkv._Name) Then
				tp.SetToolTip(rscheck, _HelpTags.Item(("HELP_" + checkv._Name.Trim)))
			End If

			If _TabIndexes.ContainsKey(checkv._Name) Then rscheck.TabIndex = _TabIndexes.Item(checkv._Name)
			Me.Controls.Add(rscheck)

		Next
	End Sub
	''' <summary>
	''' When a paired box becomes checked, its partner is found by control name and unchecked.
	''' That raises the partner's CheckedChanged, including the host handlers. It does not
	''' cascade, because the partner is now unchecked. The link works one way unless the partner
	''' names this box too. A partner that is not a CheckBox makes the DirectCast throw.
	''' </summary>
	Private Sub CheckedBoxChanged(ByVal sender As Object, ByVal e As System.EventArgs)
		Dim s As CheckBox = DirectCast(sender, CheckBox)
		If s.Checked = True Then


			Dim checkelem As CheckElement = DirectCast(CType(sender, CheckBox).Tag, CheckElement)
			Dim pairedctrlname As String = checkelem.PairedCtrl
			If Controls.ContainsKey(pairedctrlname) Then

				Dim pctrl As CheckBox = DirectCast(Me.Controls(pairedctrlname), CheckBox)
				If pctrl IsNot Nothing Then
					pctrl.Name = pairedctrlname
					pctrl.Checked = False
				End If
			End If
		End If
	End Sub

	''' <summary>
	''' Renders a single label the same way as RenderLabelElements and adds it to the page. Here
	''' xposleft is passed by value, so it is only read.
	''' </summary>
	Public Sub RenderLabelElement(ctrl As LabelElement, xposleft As Point, tp As ToolTip)
		Dim rslabel As New Label
		ctrl.Control = rslabel
		rslabel.BorderStyle = BorderStyle.None
		rslabel.BackColor = Color.Transparent
		rslabel.Name = ctrl._Name

		If ctrl.Location.X <= xposleft.X Then
			rslabel.Location = New Point(ctrl.Location.X + 3, ctrl.Location.Y + 2)
		Else
			rslabel.Location = New Point(ctrl.Location.X + 5, ctrl.Location.Y + 2)
		End If


		Dim tfont As Font = New Font(ctrl.Font.Name.ToString, ctrl.Font.Size)
		Dim gray As Graphics = Nothing


		gray = CreateGraphics()

		If ctrl.AutoSize Then
			rslabel.AutoSize = True
		ElseIf ctrl.Size.Width > CType(gray.MeasureString(ctrl.Value.ToString, tfont), SizeF).Width AndAlso ctrl._Justify = ContentAlignment.MiddleCenter Then
			Dim hlftxt As Integer = CInt(CType(gray.MeasureString(ctrl.Value.ToString, tfont), SizeF).Width)
			Dim hlftb As Integer = CInt((ctrl.Size.Width - hlftxt) / 2)
			Dim reshb As Integer = ctrl.Size.Width - (hlftxt + hlftb)
			rslabel.Location = New Point(rslabel.Location.X + reshb, ctrl.Location.Y + 2)
			rslabel.AutoSize = True
		ElseIf ctrl.Size.Width > CType(gray.MeasureString(ctrl.Value.ToString, tfont), SizeF).Width AndAlso ctrl._Justify = ContentAlignment.MiddleRight Then
			Dim hlftxt As Integer = CInt(CType(gray.MeasureString(ctrl.Value.ToString, tfont), SizeF).Width)
			Dim reshb As Integer = ctrl.Size.Width - hlftxt
			rslabel.Location = New Point(rslabel.Location.X + reshb, ctrl.Location.Y + 2)
			rslabel.AutoSize = True
		Else
			rslabel.AutoSize = True
			rslabel.MaximumSize = ctrl.Size
		End If

		If ctrl.imageName <> String.Empty Then
			If _Images.ContainsKey(ctrl.imageName) Then
				If ctrl.Size.Width = 100 AndAlso ctrl.Size.Height = 23 Then
					rslabel.Size = New Size(150, 40)
				Else
					rslabel.Size = ctrl.Size
				End If
				rslabel.Image = _Images(ctrl.imageName)
				ImageRendering.SetImage(rslabel)
				rslabel.AutoSize = False

				rslabel.Size = New Size(rslabel.Image.Size.Width, rslabel.Image.Height + 3)
				rslabel.Location = New Point(ctrl.Location.X - 7, ctrl.Location.Y - 1)
				ctrl.Value = String.Empty
			End If

		End If

		rslabel.Font = ctrl.Font

		rslabel.Text = ctrl.Value.Replace(vbCr, "")

		rslabel.TextAlign = ctrl._Justify
		rslabel.Visible = ctrl.Visible
		If _HelpTags.ContainsKey("HELP_" + ctrl._Name) Then
			tp.SetToolTip(rslabel, _HelpTags.Item(("HELP_" + ctrl._Name.Trim)))
		End If

		Me.Controls.Add(rslabel)
	End Sub

End Class
