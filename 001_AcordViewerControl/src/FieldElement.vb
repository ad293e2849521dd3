' Wraps a Windows Forms text box as a form element reached through IElement, with its text exposed
' as Value instead of Text. Position and size are forwarded to the base control. Font can be
' reached only through the IElement interface, because its own member is private. The page, XPath,
' binding name and layout modifiers are stored fields that assembly code fills in after the Friend
' constructor, and the class applies no rules to them.
Imports System.Drawing
Imports System.Windows.Forms

<System.ComponentModel.ToolboxItem(False)> _
Public Class FieldElement
    Inherits TextBox
    Implements IElement

    ''' <summary>
    ''' _Name is a pass-through to the base control's Name, so IElement.Name reflects whatever the
    ''' WinForms name holds.
    ''' </summary>
    Protected Friend Property _Name As String
        Get
            Return MyBase.Name
        End Get
        Set(ByVal value As String)
            MyBase.Name = value
        End Set
    End Property

#Region "   Field Specific Functions"

    Protected Friend _Page As Page = Nothing
    Protected Friend _XPath As String = String.Empty
    Private m_PosModifier As ControlModifiers.PositionalMod
    Private m_AlignMod As ControlModifiers.AlignmentMod
    Private m_ExpanMod As ControlModifiers.ExpansionMod
    Private m_CtrlOffset As ControlModifiers.ControlOffset
    Protected Friend _BindingName As String
    Private m_Control As Control

    ''' <summary>
    ''' Only this assembly or a subclass can create a FieldElement.
    ''' </summary>
    Protected Friend Sub New()
    End Sub

#End Region

#Region "   IAcordObj Members"

#Region "       Inherited from IElement"
#Region "           IElement Classes"
    ''' <summary>
    ''' IElement.Location is the route to the real position. The shadowed Location below reads
    ''' Point.Empty inside this class.
    ''' </summary>
    Private Property IElement_Location As Point Implements IElement.Location
        Get
            Return MyBase.Location
        End Get
        Set(ByVal value As Point)
            MyBase.Location = value
        End Set
    End Property

    Private Shadows ReadOnly Property Location As Point
        Get
            Return Nothing
        End Get
    End Property

    Protected Friend Shadows Property Size As Size Implements IElement.Size
        Get
            Return MyBase.Size
        End Get
        Set(ByVal value As Size)
            MyBase.Size = value
        End Set
    End Property
#End Region

    Public ReadOnly Property Name As String Implements IElement.Name
        Get
            Return String.Copy(_Name)
        End Get
    End Property
    Public ReadOnly Property Page() As Page Implements IElement.Page
        Get
            Return _Page
        End Get
    End Property

    ''' <summary>
    ''' This member is private and bound to IElement.Font, so outside code can change the font only
    ''' through an IElement reference.
    ''' </summary>
    Private Shadows Property Font As Font Implements IElement.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal value As Font)
            MyBase.Font = value
        End Set
    End Property

#End Region
#End Region

    ''' <summary>
    ''' The Obsolete mark has its error flag set, so code in this class that reads Text will not
    ''' compile. Value reads and writes MyBase.Text instead.
    ''' </summary>
    <Obsolete("FieldElement objects cannot use the Text property. Please use the Value property instead.", True)> _
    Private Shadows ReadOnly Property Text As String
        Get
            Return String.Empty
        End Get
    End Property

    Public ReadOnly Property Type() As IElement.ElementType Implements IElement.Type
        Get
            Return IElement.ElementType.Field
        End Get
    End Property

    ''' <summary>
    ''' Value is a straight pass-through to MyBase.Text, so assigning it updates the displayed text,
    ''' and user edits show up on the next read.
    ''' </summary>
    Public Shadows Property Value() As String Implements IElement.Value
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            MyBase.Text = value
        End Set
    End Property

    ''' <summary>
    ''' XPath returns a fresh copy of _XPath, which starts as an empty string. String.Copy throws if
    ''' _XPath is ever set to Nothing.
    ''' </summary>
    Public ReadOnly Property XPath() As String Implements IElement.XPath
        Get
            Return String.Copy(_XPath)
        End Get
    End Property

    ''' <summary>
    ''' The layout modifier settings are only stored, and no member here reads them.
    ''' </summary>
    Friend Property PosModifier() As ControlModifiers.PositionalMod
        Get
            Return Me.m_PosModifier
        End Get
        Set(ByVal value As ControlModifiers.PositionalMod)
            Me.m_PosModifier = value
        End Set
    End Property

    Friend Property AlignMod() As ControlModifiers.AlignmentMod
        Get
            Return Me.m_AlignMod
        End Get
        Set(ByVal value As ControlModifiers.AlignmentMod)
            Me.m_AlignMod = value
        End Set
    End Property

    Friend Property ExpanMod() As ControlModifiers.ExpansionMod
        Get
            Return Me.m_ExpanMod
        End Get
        Set(ByVal value As ControlModifiers.ExpansionMod)
            Me.m_ExpanMod = value
        End Set
    End Property

    Friend Property CtrlOffset() As ControlModifiers.ControlOffset
        Get
            Return Me.m_CtrlOffset
        End Get
        Set(ByVal value As ControlModifiers.ControlOffset)
            Me.m_CtrlOffset = value
        End Set
    End Property

    Public Property BindingName() As String Implements IElement.BindingName
        Get
            Return Me._BindingName
        End Get
        Set(ByVal value As String)
            Me._BindingName = value
        End Set
    End Property

    Public Property Control() As Control Implements IElement.Control
        Get
            Return Me.m_Control
        End Get
        Set(ByVal value As Control)
            Me.m_Control = value
        End Set
    End Property

End Class
