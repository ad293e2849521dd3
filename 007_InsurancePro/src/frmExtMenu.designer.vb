<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExtMenu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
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
    Public WithEvents _lblOption_0 As System.Windows.Forms.Label
    Public WithEvents _lblOption_1 As System.Windows.Forms.Label
    Public WithEvents _lblOption_2 As System.Windows.Forms.Label
    Public WithEvents _lblOption_3 As System.Windows.Forms.Label
    Public WithEvents _lblOption_4 As System.Windows.Forms.Label
    Public WithEvents _lblOption_5 As System.Windows.Forms.Label
    Public WithEvents _lblOption_7 As System.Windows.Forms.Label
    Public WithEvents _lblOption_8 As System.Windows.Forms.Label
    Public WithEvents _lblOption_9 As System.Windows.Forms.Label
    Public WithEvents _lblOption_10 As System.Windows.Forms.Label
    Public WithEvents _lblOption_11 As System.Windows.Forms.Label
    Public WithEvents _lblOption_6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents _lblOption_12 As System.Windows.Forms.Label
    Public WithEvents _lblOption_13 As System.Windows.Forms.Label
    Public WithEvents _lblOption_14 As System.Windows.Forms.Label
    Public WithEvents _lblOption_15 As System.Windows.Forms.Label
    Public WithEvents _lblOption_16 As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Image2 As System.Windows.Forms.PictureBox
    Public WithEvents _lblOption_17 As System.Windows.Forms.Label
    Public WithEvents _lblOption_18 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Image3 As System.Windows.Forms.PictureBox
    Public WithEvents _lblOption_19 As System.Windows.Forms.Label
    Public WithEvents _lblOption_20 As System.Windows.Forms.Label
    Public WithEvents _lblOption_21 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Image4 As System.Windows.Forms.PictureBox
    Public WithEvents _lblOption_22 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Image5 As System.Windows.Forms.PictureBox
    Public WithEvents _lblOption_23 As System.Windows.Forms.Label
    Public WithEvents _lblOption_24 As System.Windows.Forms.Label
    Public WithEvents Image6 As System.Windows.Forms.PictureBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents _lblOption_25 As System.Windows.Forms.Label
    Public WithEvents _lblOption_26 As System.Windows.Forms.Label
    Public WithEvents lblExit As System.Windows.Forms.Label
    Public WithEvents Frame As System.Windows.Forms.Panel
    Public WithEvents lblOption As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExtMenu))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame = New System.Windows.Forms.Panel()
        Me._lblOption_0 = New System.Windows.Forms.Label()
        Me._lblOption_1 = New System.Windows.Forms.Label()
        Me._lblOption_2 = New System.Windows.Forms.Label()
        Me._lblOption_3 = New System.Windows.Forms.Label()
        Me._lblOption_4 = New System.Windows.Forms.Label()
        Me._lblOption_5 = New System.Windows.Forms.Label()
        Me._lblOption_7 = New System.Windows.Forms.Label()
        Me._lblOption_8 = New System.Windows.Forms.Label()
        Me._lblOption_9 = New System.Windows.Forms.Label()
        Me._lblOption_10 = New System.Windows.Forms.Label()
        Me._lblOption_11 = New System.Windows.Forms.Label()
        Me._lblOption_6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me._lblOption_12 = New System.Windows.Forms.Label()
        Me._lblOption_13 = New System.Windows.Forms.Label()
        Me._lblOption_14 = New System.Windows.Forms.Label()
        Me._lblOption_15 = New System.Windows.Forms.Label()
        Me._lblOption_16 = New System.Windows.Forms.Label()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Image2 = New System.Windows.Forms.PictureBox()
        Me._lblOption_17 = New System.Windows.Forms.Label()
        Me._lblOption_18 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Image3 = New System.Windows.Forms.PictureBox()
        Me._lblOption_19 = New System.Windows.Forms.Label()
        Me._lblOption_20 = New System.Windows.Forms.Label()
        Me._lblOption_21 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Image4 = New System.Windows.Forms.PictureBox()
        Me._lblOption_22 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Image5 = New System.Windows.Forms.PictureBox()
        Me._lblOption_23 = New System.Windows.Forms.Label()
        Me._lblOption_24 = New System.Windows.Forms.Label()
        Me.Image6 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me._lblOption_25 = New System.Windows.Forms.Label()
        Me._lblOption_26 = New System.Windows.Forms.Label()
        Me.lblExit = New System.Windows.Forms.Label()
        Me.lblOption = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Frame.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame
        '
        Me.Frame.BackColor = System.Drawing.Color.White
        Me.Frame.Controls.Add(Me._lblOption_0)
        Me.Frame.Controls.Add(Me._lblOption_1)
        Me.Frame.Controls.Add(Me._lblOption_2)
        Me.Frame.Controls.Add(Me._lblOption_3)
        Me.Frame.Controls.Add(Me._lblOption_4)
        Me.Frame.Controls.Add(Me._lblOption_5)
        Me.Frame.Controls.Add(Me._lblOption_7)
        Me.Frame.Controls.Add(Me._lblOption_8)
        Me.Frame.Controls.Add(Me._lblOption_9)
        Me.Frame.Controls.Add(Me._lblOption_10)
        Me.Frame.Controls.Add(Me._lblOption_11)
        Me.Frame.Controls.Add(Me._lblOption_6)
        Me.Frame.Controls.Add(Me.Label7)
        Me.Frame.Controls.Add(Me._lblOption_12)
        Me.Frame.Controls.Add(Me._lblOption_13)
        Me.Frame.Controls.Add(Me._lblOption_14)
        Me.Frame.Controls.Add(Me._lblOption_15)
        Me.Frame.Controls.Add(Me._lblOption_16)
        Me.Frame.Controls.Add(Me.Image1)
        Me.Frame.Controls.Add(Me.Label4)
        Me.Frame.Controls.Add(Me.Image2)
        Me.Frame.Controls.Add(Me._lblOption_17)
        Me.Frame.Controls.Add(Me._lblOption_18)
        Me.Frame.Controls.Add(Me.Label5)
        Me.Frame.Controls.Add(Me.Image3)
        Me.Frame.Controls.Add(Me._lblOption_19)
        Me.Frame.Controls.Add(Me._lblOption_20)
        Me.Frame.Controls.Add(Me._lblOption_21)
        Me.Frame.Controls.Add(Me.Label6)
        Me.Frame.Controls.Add(Me.Image4)
        Me.Frame.Controls.Add(Me._lblOption_22)
        Me.Frame.Controls.Add(Me.Label8)
        Me.Frame.Controls.Add(Me.Image5)
        Me.Frame.Controls.Add(Me._lblOption_23)
        Me.Frame.Controls.Add(Me._lblOption_24)
        Me.Frame.Controls.Add(Me.Image6)
        Me.Frame.Controls.Add(Me.Label9)
        Me.Frame.Controls.Add(Me._lblOption_25)
        Me.Frame.Controls.Add(Me._lblOption_26)
        Me.Frame.Controls.Add(Me.lblExit)
        Me.Frame.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame.Location = New System.Drawing.Point(2, 4)
        Me.Frame.Name = "Frame"
        Me.Frame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame.Size = New System.Drawing.Size(536, 464)
        Me.Frame.TabIndex = 0
        Me.Frame.Text = "Frame1"
        '
        '_lblOption_0
        '
        Me._lblOption_0.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_0, CType(0, Short))
        Me._lblOption_0.Location = New System.Drawing.Point(75, 88)
        Me._lblOption_0.Name = "_lblOption_0"
        Me._lblOption_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_0.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_0.TabIndex = 34
        Me._lblOption_0.Text = " Add a new Policy"
        '
        '_lblOption_1
        '
        Me._lblOption_1.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_1, CType(1, Short))
        Me._lblOption_1.Location = New System.Drawing.Point(75, 105)
        Me._lblOption_1.Name = "_lblOption_1"
        Me._lblOption_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_1.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_1.TabIndex = 33
        Me._lblOption_1.Text = " Find existing Policies"
        '
        '_lblOption_2
        '
        Me._lblOption_2.BackColor = System.Drawing.Color.White
        Me._lblOption_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_2, CType(2, Short))
        Me._lblOption_2.Location = New System.Drawing.Point(78, 174)
        Me._lblOption_2.Name = "_lblOption_2"
        Me._lblOption_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_2.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_2.TabIndex = 32
        Me._lblOption_2.Text = " Daily Transactions Report"
        '
        '_lblOption_3
        '
        Me._lblOption_3.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_3, CType(3, Short))
        Me._lblOption_3.Location = New System.Drawing.Point(78, 354)
        Me._lblOption_3.Name = "_lblOption_3"
        Me._lblOption_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_3.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_3.TabIndex = 31
        Me._lblOption_3.Text = " Notes / Reminders"
        '
        '_lblOption_4
        '
        Me._lblOption_4.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_4, CType(4, Short))
        Me._lblOption_4.Location = New System.Drawing.Point(78, 192)
        Me._lblOption_4.Name = "_lblOption_4"
        Me._lblOption_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_4.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_4.TabIndex = 30
        Me._lblOption_4.Text = " Business Report"
        '
        '_lblOption_5
        '
        Me._lblOption_5.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_5, CType(5, Short))
        Me._lblOption_5.Location = New System.Drawing.Point(279, 92)
        Me._lblOption_5.Name = "_lblOption_5"
        Me._lblOption_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_5.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_5.TabIndex = 29
        Me._lblOption_5.Text = " Receive a payment"
        '
        '_lblOption_7
        '
        Me._lblOption_7.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_7, CType(7, Short))
        Me._lblOption_7.Location = New System.Drawing.Point(78, 303)
        Me._lblOption_7.Name = "_lblOption_7"
        Me._lblOption_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_7.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_7.TabIndex = 28
        Me._lblOption_7.Text = " Manage Agency Info"
        '
        '_lblOption_8
        '
        Me._lblOption_8.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_8, CType(8, Short))
        Me._lblOption_8.Location = New System.Drawing.Point(281, 255)
        Me._lblOption_8.Name = "_lblOption_8"
        Me._lblOption_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_8.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_8.TabIndex = 27
        Me._lblOption_8.Text = " Email Center"
        '
        '_lblOption_9
        '
        Me._lblOption_9.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_9, CType(9, Short))
        Me._lblOption_9.Location = New System.Drawing.Point(78, 388)
        Me._lblOption_9.Name = "_lblOption_9"
        Me._lblOption_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_9.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_9.TabIndex = 26
        Me._lblOption_9.Text = " System Options"
        '
        '_lblOption_10
        '
        Me._lblOption_10.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_10, CType(10, Short))
        Me._lblOption_10.Location = New System.Drawing.Point(279, 308)
        Me._lblOption_10.Name = "_lblOption_10"
        Me._lblOption_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_10.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_10.TabIndex = 25
        Me._lblOption_10.Text = " Setup Data Transfer"
        Me._lblOption_10.Visible = False
        '
        '_lblOption_11
        '
        Me._lblOption_11.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_11, CType(11, Short))
        Me._lblOption_11.Location = New System.Drawing.Point(279, 325)
        Me._lblOption_11.Name = "_lblOption_11"
        Me._lblOption_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_11.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_11.TabIndex = 24
        Me._lblOption_11.Text = " IP Office Messenger"
        Me._lblOption_11.Visible = False
        '
        '_lblOption_6
        '
        Me._lblOption_6.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_6, CType(6, Short))
        Me._lblOption_6.Location = New System.Drawing.Point(279, 147)
        Me._lblOption_6.Name = "_lblOption_6"
        Me._lblOption_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_6.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_6.TabIndex = 23
        Me._lblOption_6.Text = " Expenses/Checks"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(95, 66)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(152, 17)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = " Policy Options"
        '
        '_lblOption_12
        '
        Me._lblOption_12.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_12, CType(12, Short))
        Me._lblOption_12.Location = New System.Drawing.Point(279, 110)
        Me._lblOption_12.Name = "_lblOption_12"
        Me._lblOption_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_12.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_12.TabIndex = 20
        Me._lblOption_12.Text = " Find Payments"
        '
        '_lblOption_13
        '
        Me._lblOption_13.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_13, CType(13, Short))
        Me._lblOption_13.Location = New System.Drawing.Point(78, 209)
        Me._lblOption_13.Name = "_lblOption_13"
        Me._lblOption_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_13.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_13.TabIndex = 19
        Me._lblOption_13.Text = " Customized Reports"
        '
        '_lblOption_14
        '
        Me._lblOption_14.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_14, CType(14, Short))
        Me._lblOption_14.Location = New System.Drawing.Point(279, 129)
        Me._lblOption_14.Name = "_lblOption_14"
        Me._lblOption_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_14.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_14.TabIndex = 18
        Me._lblOption_14.Text = " Reconcile Transactions"
        '
        '_lblOption_15
        '
        Me._lblOption_15.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_15, CType(15, Short))
        Me._lblOption_15.Location = New System.Drawing.Point(78, 320)
        Me._lblOption_15.Name = "_lblOption_15"
        Me._lblOption_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_15.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_15.TabIndex = 17
        Me._lblOption_15.Text = " Agent Information"
        '
        '_lblOption_16
        '
        Me._lblOption_16.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_16, CType(16, Short))
        Me._lblOption_16.Location = New System.Drawing.Point(78, 337)
        Me._lblOption_16.Name = "_lblOption_16"
        Me._lblOption_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_16.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_16.TabIndex = 16
        Me._lblOption_16.Text = " Company Information"
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(68, 63)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(27, 24)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.TabIndex = 37
        Me.Image1.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(98, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(152, 17)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = " Business Reports"
        '
        'Image2
        '
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
        Me.Image2.Location = New System.Drawing.Point(71, 147)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(27, 24)
        Me.Image2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.TabIndex = 38
        Me.Image2.TabStop = False
        '
        '_lblOption_17
        '
        Me._lblOption_17.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_17, CType(17, Short))
        Me._lblOption_17.Location = New System.Drawing.Point(78, 228)
        Me._lblOption_17.Name = "_lblOption_17"
        Me._lblOption_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_17.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_17.TabIndex = 14
        Me._lblOption_17.Text = " Profit && Loss Statements"
        '
        '_lblOption_18
        '
        Me._lblOption_18.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_18, CType(18, Short))
        Me._lblOption_18.Location = New System.Drawing.Point(78, 246)
        Me._lblOption_18.Name = "_lblOption_18"
        Me._lblOption_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_18.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_18.TabIndex = 13
        Me._lblOption_18.Text = " Expiring Policies Report"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(299, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(152, 17)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = " Payment Options"
        '
        'Image3
        '
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Image = CType(resources.GetObject("Image3.Image"), System.Drawing.Image)
        Me.Image3.Location = New System.Drawing.Point(269, 66)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(27, 24)
        Me.Image3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image3.TabIndex = 39
        Me.Image3.TabStop = False
        '
        '_lblOption_19
        '
        Me._lblOption_19.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_19, CType(19, Short))
        Me._lblOption_19.Location = New System.Drawing.Point(279, 165)
        Me._lblOption_19.Name = "_lblOption_19"
        Me._lblOption_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_19.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_19.TabIndex = 11
        Me._lblOption_19.Text = " Batch Check Printing"
        '
        '_lblOption_20
        '
        Me._lblOption_20.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_20, CType(20, Short))
        Me._lblOption_20.Location = New System.Drawing.Point(279, 183)
        Me._lblOption_20.Name = "_lblOption_20"
        Me._lblOption_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_20.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_20.TabIndex = 10
        Me._lblOption_20.Text = " List of Checks written"
        Me._lblOption_20.Visible = False
        '
        '_lblOption_21
        '
        Me._lblOption_21.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_21, CType(21, Short))
        Me._lblOption_21.Location = New System.Drawing.Point(279, 147)
        Me._lblOption_21.Name = "_lblOption_21"
        Me._lblOption_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_21.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_21.TabIndex = 9
        Me._lblOption_21.Text = " List of Received Payments"
        Me._lblOption_21.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(98, 279)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(152, 17)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = " Agency Management"
        '
        'Image4
        '
        Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image4.Image = CType(resources.GetObject("Image4.Image"), System.Drawing.Image)
        Me.Image4.Location = New System.Drawing.Point(71, 276)
        Me.Image4.Name = "Image4"
        Me.Image4.Size = New System.Drawing.Size(27, 24)
        Me.Image4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image4.TabIndex = 40
        Me.Image4.TabStop = False
        '
        '_lblOption_22
        '
        Me._lblOption_22.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_22, CType(22, Short))
        Me._lblOption_22.Location = New System.Drawing.Point(77, 123)
        Me._lblOption_22.Name = "_lblOption_22"
        Me._lblOption_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_22.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_22.TabIndex = 7
        Me._lblOption_22.Text = " Notes / Reminders"
        Me._lblOption_22.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(299, 228)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(152, 17)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = " Agency Tools"
        '
        'Image5
        '
        Me.Image5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image5.Image = CType(resources.GetObject("Image5.Image"), System.Drawing.Image)
        Me.Image5.Location = New System.Drawing.Point(269, 225)
        Me.Image5.Name = "Image5"
        Me.Image5.Size = New System.Drawing.Size(27, 24)
        Me.Image5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image5.TabIndex = 41
        Me.Image5.TabStop = False
        '
        '_lblOption_23
        '
        Me._lblOption_23.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_23, CType(23, Short))
        Me._lblOption_23.Location = New System.Drawing.Point(281, 273)
        Me._lblOption_23.Name = "_lblOption_23"
        Me._lblOption_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_23.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_23.TabIndex = 5
        Me._lblOption_23.Text = " Mail Center"
        '
        '_lblOption_24
        '
        Me._lblOption_24.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_24, CType(24, Short))
        Me._lblOption_24.Location = New System.Drawing.Point(281, 291)
        Me._lblOption_24.Name = "_lblOption_24"
        Me._lblOption_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_24.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_24.TabIndex = 4
        Me._lblOption_24.Text = " Contact Manager"
        '
        'Image6
        '
        Me.Image6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.Image = CType(resources.GetObject("Image6.Image"), System.Drawing.Image)
        Me.Image6.Location = New System.Drawing.Point(271, 350)
        Me.Image6.Name = "Image6"
        Me.Image6.Size = New System.Drawing.Size(27, 24)
        Me.Image6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image6.TabIndex = 42
        Me.Image6.TabStop = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(300, 354)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(152, 17)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = " Information"
        '
        '_lblOption_25
        '
        Me._lblOption_25.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_25, CType(25, Short))
        Me._lblOption_25.Location = New System.Drawing.Point(282, 375)
        Me._lblOption_25.Name = "_lblOption_25"
        Me._lblOption_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_25.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_25.TabIndex = 2
        Me._lblOption_25.Text = " InsurancePro Help File"
        '
        '_lblOption_26
        '
        Me._lblOption_26.BackColor = System.Drawing.SystemColors.Window
        Me._lblOption_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOption_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblOption_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOption.SetIndex(Me._lblOption_26, CType(26, Short))
        Me._lblOption_26.Location = New System.Drawing.Point(78, 371)
        Me._lblOption_26.Name = "_lblOption_26"
        Me._lblOption_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOption_26.Size = New System.Drawing.Size(177, 17)
        Me._lblOption_26.TabIndex = 2
        Me._lblOption_26.Text = " Company Log"
        '
        'lblExit
        '
        Me.lblExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExit.ForeColor = System.Drawing.SystemColors.Window
        Me.lblExit.Location = New System.Drawing.Point(335, 402)
        Me.lblExit.Name = "lblExit"
        Me.lblExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblExit.Size = New System.Drawing.Size(127, 17)
        Me.lblExit.TabIndex = 1
        Me.lblExit.Text = "Return to Main Menu"
        Me.lblExit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmExtMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(541, 471)
        Me.Controls.Add(Me.Frame)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmExtMenu"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Extended Menu"
        Me.Frame.ResumeLayout(False)
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
