''' <summary>
''' Defines a DataGridView column whose cells are DataGridViewProgressCell instances, and holds the
''' bar and text appearance settings that the designer shows and serializes. Each property setter
''' stores its value in a private field and copies it onto the CellTemplate at once, because the
''' grid creates cells for new rows by cloning that template. The color setters treat an empty color
''' as a request for the field's default. Clone re-applies every setting on the copy through the
''' same setters, so the cloned column and its template match the original.
''' </summary>
Public Class DataGridViewProgressColumn
    Inherits DataGridViewImageColumn
    ''' <summary>
    ''' These defaults match the values the color setters fall back to. BarStyle is stored as the
    ''' Windows Forms enum and converted to and from the cell's own enum with CType.
    ''' </summary>
    Private _BarStyle As ProgressBarStyle = ProgressBarStyle.Continuous
    Private _BarHighlightColor As Color = Color.AliceBlue
    ''' <summary>
    ''' This value is passed to the cell unchanged; no range check or clamping happens in this
    ''' class.
    ''' </summary>
    Private _BarHighlightAlpha As Integer = 45
    Private _BarColor As Color = Color.MidnightBlue
    Private _TextStyle As DataGridViewProgressCell.ProgressTextStyle = DataGridViewProgressCell.ProgressTextStyle.Left
    Private _TextColor As Color = Color.White
    Private _TextColorAlternate As Color = Color.MidnightBlue

    Public Sub New()
        ' Every cell this column creates is a clone of this template. The CType casts in the
        ' setters below depend on it staying a DataGridViewProgressCell.
        CellTemplate = New DataGridViewProgressCell
    End Sub

    ''' <summary>
    ''' These attributes show the property in the designer's property grid and IntelliSense, and let
    ''' the designer write its value into generated code.
    ''' </summary>
    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Property BarStyle() As DataGridViewProgressCell.ProgressBarStyle
        Get
            ' The field holds the Windows Forms enum. CType between enums converts by underlying
            ' integer value, so both enums need matching numeric members for a value to
            ' round-trip.
            Return CType(_BarStyle, DataGridViewProgressCell.ProgressBarStyle)
        End Get
        Set(ByVal Value As DataGridViewProgressCell.ProgressBarStyle)
            _BarStyle = CType(Value, System.Windows.Forms.ProgressBarStyle)
            ' The value is passed on to the template so that cells created later use it.
            CType(CellTemplate, DataGridViewProgressCell).BarStyle = Value
        End Set
    End Property
    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Property BarHighlightColor() As Color
        Get
            Return _BarHighlightColor
        End Get
        Set(ByVal Value As Color)
            _BarHighlightColor = Value
            ' Color is a structure, so comparing it with Nothing tests against the default Color,
            ' which is Color.Empty. Setting Color.Empty therefore stores AliceBlue instead of an
            ' empty color.
            If _BarHighlightColor = Nothing Then _BarHighlightColor = Color.AliceBlue
            CType(CellTemplate, DataGridViewProgressCell).BarHighlightColor = _BarHighlightColor
        End Set
    End Property
    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Property BarHighlightAlpha() As Integer
        Get
            Return _BarHighlightAlpha
        End Get
        Set(ByVal Value As Integer)
            _BarHighlightAlpha = Value
            ' The value is not validated here; out-of-range alpha values go to the template as
            ' given.
            CType(CellTemplate, DataGridViewProgressCell).BarHighlightAlpha = Value
        End Set
    End Property
    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Property BarColor() As Color
        Get
            Return _BarColor
        End Get
        Set(ByVal Value As Color)
            _BarColor = Value
            ' Same empty-color fallback as BarHighlightColor, here to MidnightBlue.
            If _BarColor = Nothing Then _BarColor = Color.MidnightBlue
            CType(CellTemplate, DataGridViewProgressCell).BarColor = _BarColor
        End Set
    End Property

    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Property TextStyle() As DataGridViewProgressCell.ProgressTextStyle
        Get
            Return _TextStyle
        End Get
        Set(ByVal Value As DataGridViewProgressCell.ProgressTextStyle)
            _TextStyle = Value
            CType(CellTemplate, DataGridViewProgressCell).TextStyle = Value
        End Set
    End Property
    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Property TextColor() As Color
        Get
            Return _TextColor
        End Get
        Set(ByVal Value As Color)
            _TextColor = Value
            ' An empty color falls back to White.
            If _TextColor = Nothing Then _TextColor = Color.White
            CType(CellTemplate, DataGridViewProgressCell).TextColor = _TextColor
        End Set
    End Property
    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Property TextColorAlternate() As Color
        Get
            Return _TextColorAlternate
        End Get
        Set(ByVal Value As Color)
            _TextColorAlternate = Value
            ' An empty color falls back to MidnightBlue.
            If _TextColorAlternate = Nothing Then _TextColorAlternate = Color.MidnightBlue
            CType(CellTemplate, DataGridViewProgressCell).TextColorAlternate = _TextColorAlternate
        End Set
    End Property
    ''' <summary>
    ''' The base Clone copies only the standard column properties. Each custom setting is re-applied
    ''' through its setter, which also writes it onto the clone's own cell template.
    ''' </summary>
    Public Overrides Function Clone() As Object
        Dim col As DataGridViewProgressColumn = CType(MyBase.Clone(), DataGridViewProgressColumn)

        With col
            ' The value is converted back to the cell's enum because that is the type the setter
            ' takes.
            .BarStyle = CType(_BarStyle, DataGridViewProgressCell.ProgressBarStyle)
            .BarColor = _BarColor
            .BarHighlightColor = _BarHighlightColor
            .BarHighlightAlpha = _BarHighlightAlpha
            .TextStyle = _TextStyle
            .TextColor = _TextColor
            .TextColorAlternate = _TextColorAlternate
        End With

        Return col
    End Function
End Class
