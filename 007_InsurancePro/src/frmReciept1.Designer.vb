<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmReciept1
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents lblAfeeTypes As System.Windows.Forms.Label
    Public WithEvents _lblAgency_3 As System.Windows.Forms.Label
    Public WithEvents clabel As System.Windows.Forms.Label
    Public WithEvents csign As System.Windows.Forms.Label
    Public WithEvents cline As System.Windows.Forms.Label
    Public WithEvents _lblItem_16 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Line4 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents _lblItem_15 As System.Windows.Forms.Label
    Public WithEvents _lblItem_14 As System.Windows.Forms.Label
    Public WithEvents _lblItem_13 As System.Windows.Forms.Label
    Public WithEvents _lblItem_12 As System.Windows.Forms.Label
    Public WithEvents _lblItem_11 As System.Windows.Forms.Label
    Public WithEvents _lblItem_10 As System.Windows.Forms.Label
    Public WithEvents _lblItem_9 As System.Windows.Forms.Label
    Public WithEvents _lblItem_8 As System.Windows.Forms.Label
    Public WithEvents _lblItem_7 As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents _lblItem_6 As System.Windows.Forms.Label
    Public WithEvents _lblItem_5 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents _lblItem_4 As System.Windows.Forms.Label
    Public WithEvents _lblItem_3 As System.Windows.Forms.Label
    Public WithEvents _lblItem_2 As System.Windows.Forms.Label
    Public WithEvents _lblItem_1 As System.Windows.Forms.Label
    Public WithEvents _lblItem_0 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents label1 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_8 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_7 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_6 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_5 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_4 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_2 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_0 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_1 As System.Windows.Forms.Label
    Public WithEvents lblAgency As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblItem As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.lblAfeeTypes = New System.Windows.Forms.Label()
        Me._lblAgency_3 = New System.Windows.Forms.Label()
        Me.clabel = New System.Windows.Forms.Label()
        Me.csign = New System.Windows.Forms.Label()
        Me.cline = New System.Windows.Forms.Label()
        Me._lblItem_16 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Line4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me._lblItem_15 = New System.Windows.Forms.Label()
        Me._lblItem_14 = New System.Windows.Forms.Label()
        Me._lblItem_13 = New System.Windows.Forms.Label()
        Me._lblItem_12 = New System.Windows.Forms.Label()
        Me._lblItem_11 = New System.Windows.Forms.Label()
        Me._lblItem_10 = New System.Windows.Forms.Label()
        Me._lblItem_9 = New System.Windows.Forms.Label()
        Me._lblItem_8 = New System.Windows.Forms.Label()
        Me._lblItem_7 = New System.Windows.Forms.Label()
        Me.Line3 = New System.Windows.Forms.Label()
        Me._lblItem_6 = New System.Windows.Forms.Label()
        Me._lblItem_5 = New System.Windows.Forms.Label()
        Me.Line1 = New System.Windows.Forms.Label()
        Me._lblItem_4 = New System.Windows.Forms.Label()
        Me._lblItem_3 = New System.Windows.Forms.Label()
        Me._lblItem_2 = New System.Windows.Forms.Label()
        Me._lblItem_1 = New System.Windows.Forms.Label()
        Me._lblItem_0 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Line2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me._lblAgency_8 = New System.Windows.Forms.Label()
        Me._lblAgency_7 = New System.Windows.Forms.Label()
        Me._lblAgency_6 = New System.Windows.Forms.Label()
        Me._lblAgency_5 = New System.Windows.Forms.Label()
        Me._lblAgency_4 = New System.Windows.Forms.Label()
        Me._lblAgency_2 = New System.Windows.Forms.Label()
        Me._lblAgency_0 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me._lblAgency_1 = New System.Windows.Forms.Label()
        Me.lblAgency = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblItem = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        CType(Me.lblAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAfeeTypes
        '
        Me.lblAfeeTypes.BackColor = System.Drawing.Color.White
        Me.lblAfeeTypes.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAfeeTypes.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAfeeTypes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAfeeTypes.Location = New System.Drawing.Point(188, 480)
        Me.lblAfeeTypes.Name = "lblAfeeTypes"
        Me.lblAfeeTypes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAfeeTypes.Size = New System.Drawing.Size(105, 17)
        Me.lblAfeeTypes.TabIndex = 45
        Me.lblAfeeTypes.Text = "Agency Fee"
        '
        '_lblAgency_3
        '
        Me._lblAgency_3.BackColor = System.Drawing.Color.White
        Me._lblAgency_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_3, CType(3, Short))
        Me._lblAgency_3.Location = New System.Drawing.Point(36, 86)
        Me._lblAgency_3.Name = "_lblAgency_3"
        Me._lblAgency_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_3.Size = New System.Drawing.Size(402, 17)
        Me._lblAgency_3.TabIndex = 4
        '
        'clabel
        '
        Me.clabel.BackColor = System.Drawing.Color.White
        Me.clabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.clabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clabel.Location = New System.Drawing.Point(59, 888)
        Me.clabel.Name = "clabel"
        Me.clabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clabel.Size = New System.Drawing.Size(465, 41)
        Me.clabel.TabIndex = 44
        Me.clabel.Text = "I UNDERSTAND THAT THERE IS A BALANCE DUE ON MY ACCOUNT AND I AGREE TO PAY IT."
        Me.clabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'csign
        '
        Me.csign.BackColor = System.Drawing.Color.White
        Me.csign.Cursor = System.Windows.Forms.Cursors.Default
        Me.csign.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.csign.ForeColor = System.Drawing.SystemColors.ControlText
        Me.csign.Location = New System.Drawing.Point(420, 840)
        Me.csign.Name = "csign"
        Me.csign.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.csign.Size = New System.Drawing.Size(201, 17)
        Me.csign.TabIndex = 43
        Me.csign.Text = "Client's Signature"
        Me.csign.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cline
        '
        Me.cline.BackColor = System.Drawing.SystemColors.WindowText
        Me.cline.Location = New System.Drawing.Point(420, 832)
        Me.cline.Name = "cline"
        Me.cline.Size = New System.Drawing.Size(200, 1)
        Me.cline.TabIndex = 46
        '
        '_lblItem_16
        '
        Me._lblItem_16.BackColor = System.Drawing.Color.White
        Me._lblItem_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_16, CType(16, Short))
        Me._lblItem_16.Location = New System.Drawing.Point(300, 203)
        Me._lblItem_16.Name = "_lblItem_16"
        Me._lblItem_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_16.Size = New System.Drawing.Size(97, 17)
        Me._lblItem_16.TabIndex = 41
        Me._lblItem_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(220, 203)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(81, 17)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "Receipt #"
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Location = New System.Drawing.Point(420, 712)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(200, 1)
        Me.Line4.TabIndex = 47
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(420, 720)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(201, 17)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Agent's Signature"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblItem_15
        '
        Me._lblItem_15.BackColor = System.Drawing.Color.White
        Me._lblItem_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_15, CType(15, Short))
        Me._lblItem_15.Location = New System.Drawing.Point(172, 749)
        Me._lblItem_15.Name = "_lblItem_15"
        Me._lblItem_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_15.Size = New System.Drawing.Size(169, 17)
        Me._lblItem_15.TabIndex = 39
        '
        '_lblItem_14
        '
        Me._lblItem_14.BackColor = System.Drawing.Color.White
        Me._lblItem_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_14, CType(14, Short))
        Me._lblItem_14.Location = New System.Drawing.Point(172, 355)
        Me._lblItem_14.Name = "_lblItem_14"
        Me._lblItem_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_14.Size = New System.Drawing.Size(241, 17)
        Me._lblItem_14.TabIndex = 38
        '
        '_lblItem_13
        '
        Me._lblItem_13.BackColor = System.Drawing.Color.White
        Me._lblItem_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_13, CType(13, Short))
        Me._lblItem_13.Location = New System.Drawing.Point(172, 379)
        Me._lblItem_13.Name = "_lblItem_13"
        Me._lblItem_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_13.Size = New System.Drawing.Size(257, 17)
        Me._lblItem_13.TabIndex = 37
        '
        '_lblItem_12
        '
        Me._lblItem_12.BackColor = System.Drawing.Color.White
        Me._lblItem_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_12, CType(12, Short))
        Me._lblItem_12.Location = New System.Drawing.Point(308, 323)
        Me._lblItem_12.Name = "_lblItem_12"
        Me._lblItem_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_12.Size = New System.Drawing.Size(105, 17)
        Me._lblItem_12.TabIndex = 36
        '
        '_lblItem_11
        '
        Me._lblItem_11.BackColor = System.Drawing.Color.White
        Me._lblItem_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_11, CType(11, Short))
        Me._lblItem_11.Location = New System.Drawing.Point(268, 323)
        Me._lblItem_11.Name = "_lblItem_11"
        Me._lblItem_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_11.Size = New System.Drawing.Size(33, 17)
        Me._lblItem_11.TabIndex = 35
        '
        '_lblItem_10
        '
        Me._lblItem_10.BackColor = System.Drawing.Color.White
        Me._lblItem_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_10, CType(10, Short))
        Me._lblItem_10.Location = New System.Drawing.Point(172, 323)
        Me._lblItem_10.Name = "_lblItem_10"
        Me._lblItem_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_10.Size = New System.Drawing.Size(89, 17)
        Me._lblItem_10.TabIndex = 34
        '
        '_lblItem_9
        '
        Me._lblItem_9.BackColor = System.Drawing.Color.White
        Me._lblItem_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_9, CType(9, Short))
        Me._lblItem_9.Location = New System.Drawing.Point(172, 299)
        Me._lblItem_9.Name = "_lblItem_9"
        Me._lblItem_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_9.Size = New System.Drawing.Size(297, 17)
        Me._lblItem_9.TabIndex = 33
        '
        '_lblItem_8
        '
        Me._lblItem_8.BackColor = System.Drawing.Color.White
        Me._lblItem_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_8, CType(8, Short))
        Me._lblItem_8.Location = New System.Drawing.Point(172, 271)
        Me._lblItem_8.Name = "_lblItem_8"
        Me._lblItem_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_8.Size = New System.Drawing.Size(297, 17)
        Me._lblItem_8.TabIndex = 32
        '
        '_lblItem_7
        '
        Me._lblItem_7.BackColor = System.Drawing.Color.White
        Me._lblItem_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_7, CType(7, Short))
        Me._lblItem_7.Location = New System.Drawing.Point(301, 666)
        Me._lblItem_7.Name = "_lblItem_7"
        Me._lblItem_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_7.Size = New System.Drawing.Size(97, 17)
        Me._lblItem_7.TabIndex = 31
        Me._lblItem_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(173, 658)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(240, 1)
        Me.Line3.TabIndex = 48
        '
        '_lblItem_6
        '
        Me._lblItem_6.BackColor = System.Drawing.Color.White
        Me._lblItem_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_6, CType(6, Short))
        Me._lblItem_6.Location = New System.Drawing.Point(301, 636)
        Me._lblItem_6.Name = "_lblItem_6"
        Me._lblItem_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_6.Size = New System.Drawing.Size(97, 17)
        Me._lblItem_6.TabIndex = 30
        Me._lblItem_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblItem_5
        '
        Me._lblItem_5.BackColor = System.Drawing.Color.White
        Me._lblItem_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_5, CType(5, Short))
        Me._lblItem_5.Location = New System.Drawing.Point(301, 610)
        Me._lblItem_5.Name = "_lblItem_5"
        Me._lblItem_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_5.Size = New System.Drawing.Size(97, 17)
        Me._lblItem_5.TabIndex = 29
        Me._lblItem_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(173, 602)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(240, 1)
        Me.Line1.TabIndex = 49
        '
        '_lblItem_4
        '
        Me._lblItem_4.BackColor = System.Drawing.Color.White
        Me._lblItem_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_4, CType(4, Short))
        Me._lblItem_4.Location = New System.Drawing.Point(301, 460)
        Me._lblItem_4.Name = "_lblItem_4"
        Me._lblItem_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_4.Size = New System.Drawing.Size(97, 17)
        Me._lblItem_4.TabIndex = 28
        Me._lblItem_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblItem_3
        '
        Me._lblItem_3.BackColor = System.Drawing.Color.White
        Me._lblItem_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_3, CType(3, Short))
        Me._lblItem_3.Location = New System.Drawing.Point(301, 440)
        Me._lblItem_3.Name = "_lblItem_3"
        Me._lblItem_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_3.Size = New System.Drawing.Size(97, 17)
        Me._lblItem_3.TabIndex = 27
        Me._lblItem_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblItem_2
        '
        Me._lblItem_2.BackColor = System.Drawing.Color.White
        Me._lblItem_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_2, CType(2, Short))
        Me._lblItem_2.Location = New System.Drawing.Point(172, 725)
        Me._lblItem_2.Name = "_lblItem_2"
        Me._lblItem_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_2.Size = New System.Drawing.Size(169, 17)
        Me._lblItem_2.TabIndex = 26
        '
        '_lblItem_1
        '
        Me._lblItem_1.BackColor = System.Drawing.Color.White
        Me._lblItem_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_1, CType(1, Short))
        Me._lblItem_1.Location = New System.Drawing.Point(28, 173)
        Me._lblItem_1.Name = "_lblItem_1"
        Me._lblItem_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_1.Size = New System.Drawing.Size(569, 25)
        Me._lblItem_1.TabIndex = 25
        Me._lblItem_1.Text = "item"
        Me._lblItem_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblItem_0
        '
        Me._lblItem_0.BackColor = System.Drawing.Color.White
        Me._lblItem_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblItem_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblItem_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblItem.SetIndex(Me._lblItem_0, CType(0, Short))
        Me._lblItem_0.Location = New System.Drawing.Point(172, 243)
        Me._lblItem_0.Name = "_lblItem_0"
        Me._lblItem_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblItem_0.Size = New System.Drawing.Size(233, 17)
        Me._lblItem_0.TabIndex = 24
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(38, 749)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(125, 17)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Agent:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(38, 725)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(125, 16)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Payment Method:"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(189, 666)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(89, 17)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Balance"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(189, 636)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(89, 17)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Paid"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(188, 440)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(89, 17)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Amount"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(188, 460)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(105, 17)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Agency Fee"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(189, 610)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(89, 17)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "TOTAL"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(52, 299)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(105, 17)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Address:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(52, 379)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(106, 16)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "Policy Number:"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(52, 355)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(105, 17)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Company:"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(52, 271)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(105, 17)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Client:"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(52, 243)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(105, 17)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Date: "
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(28, 134)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(569, 1)
        Me.Line2.TabIndex = 50
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(226, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(34, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Fax:"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.BackColor = System.Drawing.Color.White
        Me.label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label1.Location = New System.Drawing.Point(36, 110)
        Me.label1.Name = "label1"
        Me.label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label1.Size = New System.Drawing.Size(49, 16)
        Me.label1.TabIndex = 10
        Me.label1.Text = "Phone:"
        '
        '_lblAgency_8
        '
        Me._lblAgency_8.BackColor = System.Drawing.Color.White
        Me._lblAgency_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_8, CType(8, Short))
        Me._lblAgency_8.Location = New System.Drawing.Point(274, 110)
        Me._lblAgency_8.Name = "_lblAgency_8"
        Me._lblAgency_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_8.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_8.TabIndex = 9
        '
        '_lblAgency_7
        '
        Me._lblAgency_7.BackColor = System.Drawing.Color.White
        Me._lblAgency_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_7, CType(7, Short))
        Me._lblAgency_7.Location = New System.Drawing.Point(468, 110)
        Me._lblAgency_7.Name = "_lblAgency_7"
        Me._lblAgency_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_7.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_7.TabIndex = 8
        Me._lblAgency_7.Text = "Ph2"
        Me._lblAgency_7.Visible = False
        '
        '_lblAgency_6
        '
        Me._lblAgency_6.BackColor = System.Drawing.Color.White
        Me._lblAgency_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_6, CType(6, Short))
        Me._lblAgency_6.Location = New System.Drawing.Point(99, 110)
        Me._lblAgency_6.Name = "_lblAgency_6"
        Me._lblAgency_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_6.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_6.TabIndex = 7
        '
        '_lblAgency_5
        '
        Me._lblAgency_5.BackColor = System.Drawing.Color.White
        Me._lblAgency_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_5, CType(5, Short))
        Me._lblAgency_5.Location = New System.Drawing.Point(164, 86)
        Me._lblAgency_5.Name = "_lblAgency_5"
        Me._lblAgency_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_5.Size = New System.Drawing.Size(81, 17)
        Me._lblAgency_5.TabIndex = 6
        '
        '_lblAgency_4
        '
        Me._lblAgency_4.BackColor = System.Drawing.Color.White
        Me._lblAgency_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_4, CType(4, Short))
        Me._lblAgency_4.Location = New System.Drawing.Point(124, 86)
        Me._lblAgency_4.Name = "_lblAgency_4"
        Me._lblAgency_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_4.Size = New System.Drawing.Size(33, 17)
        Me._lblAgency_4.TabIndex = 5
        '
        '_lblAgency_2
        '
        Me._lblAgency_2.BackColor = System.Drawing.Color.White
        Me._lblAgency_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_2, CType(2, Short))
        Me._lblAgency_2.Location = New System.Drawing.Point(468, 95)
        Me._lblAgency_2.Name = "_lblAgency_2"
        Me._lblAgency_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_2.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_2.TabIndex = 3
        Me._lblAgency_2.Text = "Line2"
        Me._lblAgency_2.Visible = False
        '
        '_lblAgency_0
        '
        Me._lblAgency_0.BackColor = System.Drawing.Color.White
        Me._lblAgency_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_0.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_0, CType(0, Short))
        Me._lblAgency_0.Location = New System.Drawing.Point(36, 38)
        Me._lblAgency_0.Name = "_lblAgency_0"
        Me._lblAgency_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_0.Size = New System.Drawing.Size(529, 33)
        Me._lblAgency_0.TabIndex = 2
        Me._lblAgency_0.Text = "Insurance Agency"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(29, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(569, 33)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "PAYMENT RECEIPT"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblAgency_1
        '
        Me._lblAgency_1.BackColor = System.Drawing.Color.White
        Me._lblAgency_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_1, CType(1, Short))
        Me._lblAgency_1.Location = New System.Drawing.Point(36, 70)
        Me._lblAgency_1.Name = "_lblAgency_1"
        Me._lblAgency_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_1.Size = New System.Drawing.Size(461, 17)
        Me._lblAgency_1.TabIndex = 0
        '
        'frmReciept1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(649, 933)
        Me.Controls.Add(Me.lblAfeeTypes)
        Me.Controls.Add(Me._lblAgency_3)
        Me.Controls.Add(Me.clabel)
        Me.Controls.Add(Me.csign)
        Me.Controls.Add(Me.cline)
        Me.Controls.Add(Me._lblItem_16)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me._lblItem_15)
        Me.Controls.Add(Me._lblItem_14)
        Me.Controls.Add(Me._lblItem_13)
        Me.Controls.Add(Me._lblItem_12)
        Me.Controls.Add(Me._lblItem_11)
        Me.Controls.Add(Me._lblItem_10)
        Me.Controls.Add(Me._lblItem_9)
        Me.Controls.Add(Me._lblItem_8)
        Me.Controls.Add(Me._lblItem_7)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me._lblItem_6)
        Me.Controls.Add(Me._lblItem_5)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me._lblItem_4)
        Me.Controls.Add(Me._lblItem_3)
        Me.Controls.Add(Me._lblItem_2)
        Me.Controls.Add(Me._lblItem_1)
        Me.Controls.Add(Me._lblItem_0)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me._lblAgency_8)
        Me.Controls.Add(Me._lblAgency_7)
        Me.Controls.Add(Me._lblAgency_6)
        Me.Controls.Add(Me._lblAgency_5)
        Me.Controls.Add(Me._lblAgency_4)
        Me.Controls.Add(Me._lblAgency_2)
        Me.Controls.Add(Me._lblAgency_0)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me._lblAgency_1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReciept1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Recipt Printout"
        CType(Me.lblAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
