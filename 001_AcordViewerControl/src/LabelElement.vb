' Wraps a Windows Forms label as a form element reached through IElement, and shows static text
' through Value. Unlike the check and field elements, both Location and Size are shadowed here, so
' position and size reach the base control only through IElement. Font and XPath are private as
' well. Beyond the shared page, binding and layout fields, it carries image names, an image, a
' justification and a size flag, all stored with no logic here. The constructor is public, so code
' outside the assembly can create labels.
Imports System.Drawing
Imports System.Windows.Forms

<System.ComponentModel.ToolboxItem(False)> _
Public Class LabelElement
    Inherits Label
    Implements IElement

    ''' <summary>
    ''' _Name passes through to the base Name, which IElement.Name copies.
    ''' </summary>
    Protected Friend Property _Name As String
        Get
            Return MyBase.Name
        End Get
        Set(ByVal value As String)
            MyBase.Name = value
        End Set
    End Property

#Region "   Label Specific Functions"

    Protected Friend _Page As Page = Nothing
    ''' <summary>
    ''' m_Justify holds a ContentAlignment through _Justify, and this class does not apply it to the
    ''' base label.
    ''' </summary>
    Protected Friend m_Justify As System.Drawing.ContentAlignment
    Private m_imageName As String
    Private m_AltimageName As String
    Private m_Image As Image
    Private m_SizeSet As Boolean
    Private m_PosModifier As ControlModifiers.PositionalMod
    Private m_AlignMod As ControlModifiers.AlignmentMod
    Private m_ExpanMod As ControlModifiers.ExpansionMod
    Private m_CtrlOffset As ControlModifiers.ControlOffset
    Protected Friend _BindingName As String
    Private m_Control As Control

    Public Sub New()
    End Sub
#End Region

#Region "   IAcordObj Members"
#Region "       Inherited from IElement"
#Region "           IElement Classes"
    ''' <summary>
    ''' IElement.Location and IElement.Size are the only paths to the base position and size. The
    ''' private shadows below read Point.Empty and Size.Empty inside this class.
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

    ''' <summary>
    ''' The Obsolete mark has its error flag set, so code in this class cannot compile a read of
    ''' Text, and the shadow itself returns Nothing. Value carries the label's text.
    ''' </summary>
    <Obsolete("LabelElement objects cannot use the Text property. Please use the Value property instead.", True)> _
Private Shadows ReadOnly Property Text() As String
        Get
            Return Nothing
        End Get
    End Property
    Public ReadOnly Property Type() As IElement.ElementType Implements IElement.Type
        Get
            Return IElement.ElementType.Label
        End Get
    End Property

    ''' <summary>
    ''' Value is a pass-through to MyBase.Text, so setting it changes the text the label shows.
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
    ''' This member is marked Obsolete with the error flag set and returns Nothing, so any compiled
    ''' use of it inside the class is rejected.
    ''' </summary>
    <Obsolete("LineElement objects cannot use the XPath property.", True)> _
    Private ReadOnly Property XPath() As String Implements IElement.XPath
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' This member is private and bound to IElement.Font, so the font changes only through an
    ''' IElement reference.
    ''' </summary>
    Private Shadows Property Font() As Font Implements IElement.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal value As Font)
            MyBase.Font = value
        End Set
    End Property


    Property _Justify() As System.Drawing.ContentAlignment
        Get
            Return m_Justify
        End Get
        Set(ByVal value As System.Drawing.ContentAlignment)
            m_Justify = value
        End Set
    End Property

    ''' <summary>
    ''' imageName, AltimageName, _Image and SizeSet are stored exactly as given. This class never
    ''' loads an image or sets SizeSet itself.
    ''' </summary>
    Public Property imageName() As String
        Get
            Return Me.m_imageName
        End Get
        Set(ByVal value As String)
            Me.m_imageName = value
        End Set
    End Property

    Public Property AltimageName() As String
        Get
            Return Me.m_AltimageName
        End Get
        Set(ByVal value As String)
            Me.m_AltimageName = value
        End Set
    End Property

    Public Property _Image() As Image
        Get
            Return Me.m_Image
        End Get
        Set(ByVal value As Image)
            Me.m_Image = value
        End Set
    End Property

    Public Property SizeSet() As Boolean
        Get
            Return Me.m_SizeSet
        End Get
        Set(ByVal value As Boolean)
            Me.m_SizeSet = value
        End Set
    End Property

    ''' <summary>
    ''' The layout modifier settings are kept per label, and nothing here reads them.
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

    ''' <summary>
    ''' Control stores a reference to another control, and nothing here uses it.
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
