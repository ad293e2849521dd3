' Represents a drawn line on a form as a label with no text and a black background, so the line is
' the filled rectangle of the control itself. It joins the other elements behind IElement, but
' Text, Value and XPath are blocked by error-level Obsolete marks. Position and size go only
' through the IElement interface. The endpoint coordinates and layout modifiers are stored values,
' and nothing in this class uses them to place or size the control.
Imports System.Drawing
Imports System.Windows.Forms

<System.ComponentModel.ToolboxItem(False)> _
Public Class LineElement
    Inherits Label
    Implements IElement

    ''' <summary>
    ''' _Name passes through to the base Name, which IElement.Name reads.
    ''' </summary>
    Protected Friend Property _Name As String
        Get
            Return MyBase.Name
        End Get
        Set(ByVal value As String)
            MyBase.Name = value
        End Set
    End Property

#Region "   Line Specific Functions"
    Protected Friend _Page As Page = Nothing
    ''' <summary>
    ''' The endpoint coordinates are kept as given through XLeft, XRight, YLeft and YRight. The
    ''' control's bounds are not derived from them here.
    ''' </summary>
    Private m_XLeft As Int32
    Private m_XRight As Int32
    Private m_YLeft As Int32
    Private m_YRight As Int32
    Private m_PosModifier As ControlModifiers.PositionalMod
    Private m_AlignMod As ControlModifiers.AlignmentMod
    Private m_ExpanMod As ControlModifiers.ExpansionMod
    Private m_CtrlOffset As ControlModifiers.ControlOffset
    ''' <summary>
    ''' Unlike the Protected Friend _BindingName of the other elements, this field is private, so
    ''' assembly code must go through BindingName.
    ''' </summary>
    Private m_BindingName As String
    Private m_Control As Control

    ''' <summary>
    ''' Only this assembly or a subclass can create a LineElement.
    ''' </summary>
    Protected Friend Sub New()
        ' Clearing the text and painting the background black turns the label into a solid bar. A
        ' minimum size of 1 by 1 keeps a zero-width or zero-height line from shrinking away to
        ' nothing.
        MyBase.Text = String.Empty
        BackColor = Color.Black
        MinimumSize = New Size(1, 1)
    End Sub

    <Obsolete("LineElement objects cannot use the Text property.", True)> _
    Private Shadows ReadOnly Property Text() As String
        Get
            Return String.Empty
        End Get
    End Property

    Public Shadows ReadOnly Property Type() As IElement.ElementType Implements IElement.Type
        Get
            Return IElement.ElementType.Line
        End Get
    End Property

    ''' <summary>
    ''' Value is marked Obsolete at error level: reads give an empty string and writes are
    ''' discarded.
    ''' </summary>
    <Obsolete("LineElement objects cannot use the Value property.", True)> _
Shadows Property Value As String Implements IElement.Value
        Get
            Return String.Empty
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    <Obsolete("LineElement objects cannot use the XPath property.", True)> _
    Private Shadows ReadOnly Property XPath As String Implements IElement.XPath
        Get
            Return String.Empty
        End Get
    End Property

    ''' <summary>
    ''' Font is forwarded to the base label and stays reachable inside the assembly, even though no
    ''' text is shown.
    ''' </summary>
    Protected Friend Shadows Property Font As Font Implements IElement.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal value As Font)
            MyBase.Font = value
        End Set
    End Property
#End Region

#Region "   IAcordObj Members"


#Region "       Inherited from IElement"
#Region "           IElement Classes"
    ''' <summary>
    ''' IElement.Location and IElement.Size are the paths to the real bounds. The private shadows
    ''' below read Point.Empty and Size.Empty inside this class.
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

    Private Property IElement_Size As Size Implements IElement.Size
        Get
            Return MyBase.Size
        End Get
        Set(ByVal value As Size)
            MyBase.Size = value
        End Set
    End Property

    Private Shadows ReadOnly Property Size As Size
        Get
            Return Nothing
        End Get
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
#End Region
#End Region


    Public Property XLeft() As Int32
        Get
            Return m_XLeft
        End Get
        Set(ByVal value As Int32)
            m_XLeft = value
        End Set
    End Property


    Public Property XRight() As Int32
        Get
            Return m_XRight
        End Get
        Set(ByVal value As Int32)
            m_XRight = value
        End Set
    End Property


    Public Property YLeft() As Int32
        Get
            Return m_YLeft
        End Get
        Set(ByVal value As Int32)
            m_YLeft = value
        End Set
    End Property


    Public Property YRight() As Int32
        Get
            Return m_YRight
        End Get
        Set(ByVal value As Int32)
            m_YRight = value
        End Set
    End Property

    ''' <summary>
    ''' The layout modifier settings are kept per line, and nothing here reads them.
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
            Return Me.m_BindingName
        End Get
        Set(ByVal value As String)
            Me.m_BindingName = value
        End Set
    End Property

    ''' <summary>
    ''' Control stores a reference to another control, and this class only holds it.
    ''' </summary>
    Public Property Control() As Control Implements IElement.Control
        Get
            Return Me.m_Control
        End Get
        Set(ByVal value As Control)
            Me.m_Control = value
        End Set
    End Property
End Class
