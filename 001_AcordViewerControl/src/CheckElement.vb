' Wraps a Windows Forms check box as a form element that other code reaches through the IElement
' interface. Its checked state is exposed as a string Value, so bulk fills can pass text such as
' "Yes" or "off", and reads give back "True" or "False". Name, position, size and font are
' forwarded to the base control. The page, binding name, XPath and layout modifiers are plain
' stored fields that assembly code fills in after the Friend constructor.
Imports System.Drawing
Imports System.Windows.Forms

<System.ComponentModel.ToolboxItem(False)> _
Public Class CheckElement
    Inherits CheckBox
    Implements IElement

    ''' <summary>
    ''' _Name reads and writes the base control's Name, so the WinForms name and IElement.Name
    ''' always agree. Assembly code sets it, while outside callers only see the read-only Name.
    ''' </summary>
    Protected Friend Property _Name As String
        Get
            Return MyBase.Name
        End Get
        Set(ByVal value As String)
            MyBase.Name = value
        End Set
    End Property

    Private m_AccLabel As String
    Private m_PairedCtrl As String

    Private m_PosModifier As ControlModifiers.PositionalMod
    Private m_AlignMod As ControlModifiers.AlignmentMod
    Private m_ExpanMod As ControlModifiers.ExpansionMod
    Private m_CtrlOffset As ControlModifiers.ControlOffset
    Private m_Control As Control

#Region "   CheckObject Specific Functions"

    ''' <summary>
    ''' _Page, _BindingName and _XPath are assigned directly by assembly code. _XPath starts empty,
    ''' so XPath returns an empty string rather than Nothing until it is set.
    ''' </summary>
    Protected Friend _Page As Page = Nothing
    Protected Friend _BindingName As String
    Protected Friend _XPath As String = String.Empty

    ''' <summary>
    ''' Because the constructor is Protected Friend, only this assembly or a subclass can create a
    ''' CheckElement.
    ''' </summary>
    Protected Friend Sub New()
    End Sub
#End Region

#Region "   IAcordObj Members"
#Region "       Inherited from IElement"
#Region "           IElement Classes"
    ''' <summary>
    ''' The IElement.Location implementation is the only path here to the real position, and it
    ''' reads and writes MyBase.Location.
    ''' </summary>
    Private Property IElement_Location As Point Implements IElement.Location
        Get
            Return MyBase.Location
        End Get
        Set(ByVal value As Point)
            MyBase.Location = value
        End Set
    End Property

    ''' <summary>
    ''' Inside this class, an unqualified Location reads Point.Empty, which is the value a Point
    ''' takes from Nothing.
    ''' </summary>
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

    Protected Friend Shadows Property Font As Font Implements IElement.Font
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
    ''' The Obsolete mark has its error flag set, so any compiled use of Text in this class is
    ''' rejected. The check state travels through Value instead.
    ''' </summary>
    <Obsolete("CheckElement objects cannot use the Text property. Please use the Value property instead.", True)> _
Private Shadows ReadOnly Property Text As String
        Get
            Return String.Empty
        End Get
    End Property

    Public ReadOnly Property Type() As IElement.ElementType Implements IElement.Type
        Get
            Return IElement.ElementType.Check
        End Get
    End Property


    ''' <summary>
    ''' The getter turns the Boolean result into a string, so a checked box gives "True" and an
    ''' unchecked one gives "False".
    ''' </summary>
    Public Shadows Property Value As String Implements IElement.Value
        Get
            If Checked = True Then
                Return True
            Else
                Return False
            End If
        End Get

        Set(ByVal value As String)
            ' wrapper for the checked property
            ' intended for bulk form fills
            Select Case value.Trim().ToUpper()
                ' Matching ignores case after trimming, so " Yes " hits the second case and checks
                ' the box. Anything unrecognised, including an empty string, falls to Case Else
                ' and unchecks it. The value must not be Nothing, because Trim is called on it.
                Case "OFF", "NO", "N", "FALSE"
                    Checked = False
                Case "ON", "YES", "Y", "TRUE"
                    Checked = True
                Case Else
                    Checked = False
            End Select
        End Set
    End Property

    Public Property BindingName As String Implements IElement.BindingName
        Get
            Return Me._BindingName
        End Get
        Set(ByVal value As String)
            Me._BindingName = value
        End Set
    End Property

    Public ReadOnly Property XPath As String Implements IElement.XPath
        Get
            Return Me._XPath
        End Get
    End Property

    ''' <summary>
    ''' AccLabel and PairedCtrl are stored strings that nothing in this class reads.
    ''' </summary>
    Public Property AccLabel() As String
        Get
            Return Me.m_AccLabel
        End Get
        Set(ByVal value As String)
            Me.m_AccLabel = value
        End Set
    End Property

    Public Property PairedCtrl() As String
        Get
            Return Me.m_PairedCtrl
        End Get
        Set(ByVal value As String)
            Me.m_PairedCtrl = value
        End Set
    End Property

    ''' <summary>
    ''' The four ControlModifiers settings are held per element, and no member here reads them or
    ''' limits their values.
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
