<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFR44
	Inherits InsurancePro.frmLegacyACORDForm
    Implements InsurancePro.ISignaturedForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                DisposeShapeContainer(ShapeContainer2)
            End If
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
                If PrintForm1 IsNot Nothing Then PrintForm1.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Protected Sub DisposeShapeContainer(ByVal AShapeContainer As Microsoft.VisualBasic.PowerPacks.ShapeContainer)
        If AShapeContainer Is Nothing Then Return
        If AShapeContainer.Shapes IsNot Nothing Then
            Dim ShapesList As New List(Of Microsoft.VisualBasic.PowerPacks.Shape)
            For Each Shape As Microsoft.VisualBasic.PowerPacks.Shape In AShapeContainer.Shapes
                ShapesList.Add(Shape)
            Next
            AShapeContainer.Shapes.Clear()
            AShapeContainer.Shapes.Dispose()
            For Each Shape As Microsoft.VisualBasic.PowerPacks.Shape In ShapesList
                Shape.Dispose()
            Next
        End If
        AShapeContainer.Dispose()
    End Sub
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFR44))
        Me.FavoritesTableAdapter1 = New InsurancePro.ipmainDataSetTableAdapters.FavoritesTableAdapter
        Me._Label_0 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdSign = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me._TextBox_29 = New System.Windows.Forms.TextBox
        Me._TextBox_16 = New System.Windows.Forms.TextBox
        Me._ctlCheck_1 = New System.Windows.Forms.CheckBox
        Me._ctlCheck_0 = New System.Windows.Forms.CheckBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem
        Me._TextBox_30 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.picSign = New System.Windows.Forms.PictureBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me._TextBox_28 = New System.Windows.Forms.TextBox
        Me._TextBox_25 = New System.Windows.Forms.TextBox
        Me._TextBox_22 = New System.Windows.Forms.TextBox
        Me._TextBox_27 = New System.Windows.Forms.TextBox
        Me._TextBox_24 = New System.Windows.Forms.TextBox
        Me._TextBox_21 = New System.Windows.Forms.TextBox
        Me._TextBox_26 = New System.Windows.Forms.TextBox
        Me._TextBox_23 = New System.Windows.Forms.TextBox
        Me._TextBox_20 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me._TextBox_19 = New System.Windows.Forms.TextBox
        Me._TextBox_18 = New System.Windows.Forms.TextBox
        Me._TextBox_17 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me._TextBox_15 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me._TextBox_14 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me._TextBox_13 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me._TextBox_12 = New System.Windows.Forms.TextBox
        Me._TextBox_11 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me._TextBox_10 = New System.Windows.Forms.TextBox
        Me._TextBox_9 = New System.Windows.Forms.TextBox
        Me._TextBox_8 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me._TextBox_7 = New System.Windows.Forms.TextBox
        Me._TextBox_6 = New System.Windows.Forms.TextBox
        Me._TextBox_5 = New System.Windows.Forms.TextBox
        Me._TextBox_4 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me._TextBox_3 = New System.Windows.Forms.TextBox
        Me._TextBox_2 = New System.Windows.Forms.TextBox
        Me._TextBox_1 = New System.Windows.Forms.TextBox
        Me._TextBox_0 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Label = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        CType(Me.picSign, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FavoritesTableAdapter1
        '
        Me.FavoritesTableAdapter1.ClearBeforeFill = True
        '
        '_Label_0
        '
        Me._Label_0.AutoSize = True
        Me._Label_0.BackColor = System.Drawing.Color.White
        Me._Label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_0.Location = New System.Drawing.Point(620, 32)
        Me._Label_0.Name = "_Label_0"
        Me._Label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_0.Size = New System.Drawing.Size(100, 14)
        Me._Label_0.TabIndex = 0
        Me._Label_0.Text = "FR 44 (01/01/2008)"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me._TextBox_29)
        Me.Panel1.Controls.Add(Me._TextBox_16)
        Me.Panel1.Controls.Add(Me._ctlCheck_1)
        Me.Panel1.Controls.Add(Me._ctlCheck_0)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Image1)
        Me.Panel1.Controls.Add(Me.MainMenu1)
        Me.Panel1.Controls.Add(Me._TextBox_30)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.picSign)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me._TextBox_28)
        Me.Panel1.Controls.Add(Me._TextBox_25)
        Me.Panel1.Controls.Add(Me._TextBox_22)
        Me.Panel1.Controls.Add(Me._TextBox_27)
        Me.Panel1.Controls.Add(Me._TextBox_24)
        Me.Panel1.Controls.Add(Me._TextBox_21)
        Me.Panel1.Controls.Add(Me._TextBox_26)
        Me.Panel1.Controls.Add(Me._TextBox_23)
        Me.Panel1.Controls.Add(Me._TextBox_20)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me._TextBox_19)
        Me.Panel1.Controls.Add(Me._TextBox_18)
        Me.Panel1.Controls.Add(Me._TextBox_17)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me._TextBox_15)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me._TextBox_14)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me._TextBox_13)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me._TextBox_12)
        Me.Panel1.Controls.Add(Me._TextBox_11)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me._TextBox_10)
        Me.Panel1.Controls.Add(Me._TextBox_9)
        Me.Panel1.Controls.Add(Me._TextBox_8)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me._TextBox_7)
        Me.Panel1.Controls.Add(Me._TextBox_6)
        Me.Panel1.Controls.Add(Me._TextBox_5)
        Me.Panel1.Controls.Add(Me._TextBox_4)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me._TextBox_3)
        Me.Panel1.Controls.Add(Me._TextBox_2)
        Me.Panel1.Controls.Add(Me._TextBox_1)
        Me.Panel1.Controls.Add(Me._TextBox_0)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me._Label_0)
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(867, 927)
        Me.Panel1.TabIndex = 48
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cmdSign)
        Me.Panel2.Controls.Add(Me.cmdNext)
        Me.Panel2.Location = New System.Drawing.Point(254, 798)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(96, 35)
        Me.Panel2.TabIndex = 30
        Me.Panel2.TabStop = True
        '
        'cmdSign
        '
        Me.cmdSign.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSign.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSign.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSign.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSign.Location = New System.Drawing.Point(0, 12)
        Me.cmdSign.Name = "cmdSign"
        Me.cmdSign.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSign.Size = New System.Drawing.Size(57, 20)
        Me.cmdSign.TabIndex = 31
        Me.cmdSign.Text = "Use Sign"
        Me.cmdSign.UseVisualStyleBackColor = False
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNext.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNext.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNext.Location = New System.Drawing.Point(63, 12)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNext.Size = New System.Drawing.Size(27, 20)
        Me.cmdNext.TabIndex = 32
        Me.cmdNext.Text = ">"
        Me.ToolTip1.SetToolTip(Me.cmdNext, "Next Signature")
        Me.cmdNext.UseVisualStyleBackColor = False
        Me.cmdNext.Visible = False
        '
        '_TextBox_29
        '
        Me.TextBox.SetIndex(Me._TextBox_29, CType(29, Short))
        Me._TextBox_29.Location = New System.Drawing.Point(43, 845)
        Me._TextBox_29.Name = "_TextBox_29"
        Me._TextBox_29.Size = New System.Drawing.Size(10, 20)
        Me._TextBox_29.TabIndex = 597
        Me._TextBox_29.TabStop = False
        Me._TextBox_29.Visible = False
        '
        '_TextBox_16
        '
        Me.TextBox.SetIndex(Me._TextBox_16, CType(16, Short))
        Me._TextBox_16.Location = New System.Drawing.Point(27, 845)
        Me._TextBox_16.Name = "_TextBox_16"
        Me._TextBox_16.Size = New System.Drawing.Size(10, 20)
        Me._TextBox_16.TabIndex = 596
        Me._TextBox_16.TabStop = False
        Me._TextBox_16.Visible = False
        '
        '_ctlCheck_1
        '
        Me._ctlCheck_1.AutoSize = True
        Me.Check.SetIndex(Me._ctlCheck_1, CType(1, Short))
        Me._ctlCheck_1.Location = New System.Drawing.Point(28, 707)
        Me._ctlCheck_1.Name = "_ctlCheck_1"
        Me._ctlCheck_1.Size = New System.Drawing.Size(15, 14)
        Me._ctlCheck_1.TabIndex = 29
        Me._ctlCheck_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._ctlCheck_1.UseVisualStyleBackColor = True
        '
        '_ctlCheck_0
        '
        Me._ctlCheck_0.AutoSize = True
        Me.Check.SetIndex(Me._ctlCheck_0, CType(0, Short))
        Me._ctlCheck_0.Location = New System.Drawing.Point(28, 510)
        Me._ctlCheck_0.Name = "_ctlCheck_0"
        Me._ctlCheck_0.Size = New System.Drawing.Size(15, 14)
        Me._ctlCheck_0.TabIndex = 16
        Me._ctlCheck_0.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(47, 709)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(129, 15)
        Me.Label52.TabIndex = 595
        Me.Label52.Text = "OPERATOR'S POLICY"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(49, 508)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(109, 15)
        Me.Label51.TabIndex = 594
        Me.Label51.Text = "OWNER'S POLICY"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(110, 171)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(364, 13)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "Send completed form to Insurance Verification Office at the above address. "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(111, 156)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(375, 13)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "that is double the minimum limits generally required by Virginia Code §46.2-472."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(18, 171)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 13)
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "Instructions:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 141)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Purpose:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(110, 141)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(536, 13)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "Use this form to comply with Virginia Code §46.2-316 C for a motor vehicle liabil" & _
            "ity insurance policy with coverage"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(251, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(291, 17)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "UNIFORM FINANCIAL RESPONSIBILITY"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(348, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "VIRGINIA"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(335, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 20)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "CERTIFICATE"
        '
        'Image1
        '
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(15, 47)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(189, 73)
        Me.Image1.TabIndex = 52
        Me.Image1.TabStop = False
        '
        'MainMenu1
        '
        Me.MainMenu1.AllowMerge = False
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuClose})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(867, 24)
        Me.MainMenu1.TabIndex = 591
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(59, 20)
        Me.mnuSaveAs.Text = "Save &As"
        '
        'mnuPrint
        '
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(44, 20)
        Me.mnuPrint.Text = "&Print"
        '
        'mnuClose
        '
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.Size = New System.Drawing.Size(48, 20)
        Me.mnuClose.Text = "&Close"
        '
        '_TextBox_30
        '
        Me._TextBox_30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_30, CType(30, Short))
        Me._TextBox_30.Location = New System.Drawing.Point(633, 818)
        Me._TextBox_30.Name = "_TextBox_30"
        Me._TextBox_30.Size = New System.Drawing.Size(139, 13)
        Me._TextBox_30.TabIndex = 33
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(631, 800)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(30, 12)
        Me.Label50.TabIndex = 589
        Me.Label50.Text = "DATE"
        '
        'picSign
        '
        Me.picSign.BackColor = System.Drawing.Color.White
        Me.picSign.Cursor = System.Windows.Forms.Cursors.Default
        Me.picSign.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picSign.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picSign.Image = CType(resources.GetObject("picSign.Image"), System.Drawing.Image)
        Me.picSign.InitialImage = Nothing
        Me.picSign.Location = New System.Drawing.Point(348, 801)
        Me.picSign.Name = "picSign"
        Me.picSign.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picSign.Size = New System.Drawing.Size(154, 32)
        Me.picSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSign.TabIndex = 586
        Me.picSign.TabStop = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(27, 798)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(210, 12)
        Me.Label49.TabIndex = 112
        Me.Label49.Text = "AUTHORIZED REPRESENTATIVE SIGNATURE"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(27, 773)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(678, 16)
        Me.Label48.TabIndex = 111
        Me.Label48.Text = "the finacial responsibility laws of Virginia, which policy becomes effective on t" & _
            "he above Certification Effective Date."
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(24, 756)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(720, 16)
        Me.Label47.TabIndex = 110
        Me.Label47.Text = "The company signatory certifies that it has issued the above named insured a moto" & _
            "r vehicle liability policy as required by"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(52, 726)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(319, 16)
        Me.Label46.TabIndex = 109
        Me.Label46.Text = "terms and conditions defined in the operator's policy."
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(174, 709)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(552, 16)
        Me.Label45.TabIndex = 108
        Me.Label45.Text = "- Applicable to any vehicle not registered/titled to the above listed persion and" & _
            " subject to the "
        '
        '_TextBox_28
        '
        Me._TextBox_28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_28, CType(28, Short))
        Me._TextBox_28.Location = New System.Drawing.Point(286, 684)
        Me._TextBox_28.Name = "_TextBox_28"
        Me._TextBox_28.Size = New System.Drawing.Size(373, 13)
        Me._TextBox_28.TabIndex = 28
        '
        '_TextBox_25
        '
        Me._TextBox_25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_25, CType(25, Short))
        Me._TextBox_25.Location = New System.Drawing.Point(286, 649)
        Me._TextBox_25.Name = "_TextBox_25"
        Me._TextBox_25.Size = New System.Drawing.Size(373, 13)
        Me._TextBox_25.TabIndex = 25
        '
        '_TextBox_22
        '
        Me._TextBox_22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_22, CType(22, Short))
        Me._TextBox_22.Location = New System.Drawing.Point(286, 612)
        Me._TextBox_22.Name = "_TextBox_22"
        Me._TextBox_22.Size = New System.Drawing.Size(373, 13)
        Me._TextBox_22.TabIndex = 22
        '
        '_TextBox_27
        '
        Me._TextBox_27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_27, CType(27, Short))
        Me._TextBox_27.Location = New System.Drawing.Point(170, 684)
        Me._TextBox_27.Name = "_TextBox_27"
        Me._TextBox_27.Size = New System.Drawing.Size(104, 13)
        Me._TextBox_27.TabIndex = 27
        '
        '_TextBox_24
        '
        Me._TextBox_24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_24, CType(24, Short))
        Me._TextBox_24.Location = New System.Drawing.Point(170, 649)
        Me._TextBox_24.Name = "_TextBox_24"
        Me._TextBox_24.Size = New System.Drawing.Size(104, 13)
        Me._TextBox_24.TabIndex = 24
        '
        '_TextBox_21
        '
        Me._TextBox_21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_21, CType(21, Short))
        Me._TextBox_21.Location = New System.Drawing.Point(170, 612)
        Me._TextBox_21.Name = "_TextBox_21"
        Me._TextBox_21.Size = New System.Drawing.Size(104, 13)
        Me._TextBox_21.TabIndex = 21
        '
        '_TextBox_26
        '
        Me._TextBox_26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_26, CType(26, Short))
        Me._TextBox_26.Location = New System.Drawing.Point(71, 684)
        Me._TextBox_26.Name = "_TextBox_26"
        Me._TextBox_26.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_26.TabIndex = 26
        '
        '_TextBox_23
        '
        Me._TextBox_23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_23, CType(23, Short))
        Me._TextBox_23.Location = New System.Drawing.Point(71, 649)
        Me._TextBox_23.Name = "_TextBox_23"
        Me._TextBox_23.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_23.TabIndex = 23
        '
        '_TextBox_20
        '
        Me._TextBox_20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_20, CType(20, Short))
        Me._TextBox_20.Location = New System.Drawing.Point(71, 612)
        Me._TextBox_20.Name = "_TextBox_20"
        Me._TextBox_20.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_20.TabIndex = 20
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(168, 669)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(76, 12)
        Me.Label44.TabIndex = 99
        Me.Label44.Text = "VEHICLE MAKE"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(168, 634)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(76, 12)
        Me.Label43.TabIndex = 98
        Me.Label43.Text = "VEHICLE MAKE"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(69, 669)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(73, 12)
        Me.Label42.TabIndex = 97
        Me.Label42.Text = "VEHICLE YEAR"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(69, 634)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(73, 12)
        Me.Label41.TabIndex = 96
        Me.Label41.Text = "VEHICLE YEAR"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(283, 669)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(193, 12)
        Me.Label40.TabIndex = 90
        Me.Label40.Text = "VEHICLE IDENTIFICATION NUMBER (VIN)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(283, 634)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(193, 12)
        Me.Label39.TabIndex = 90
        Me.Label39.Text = "VEHICLE IDENTIFICATION NUMBER (VIN)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(283, 597)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(193, 12)
        Me.Label38.TabIndex = 95
        Me.Label38.Text = "VEHICLE IDENTIFICATION NUMBER (VIN)"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(168, 597)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(76, 12)
        Me.Label37.TabIndex = 94
        Me.Label37.Text = "VEHICLE MAKE"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(69, 597)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(73, 12)
        Me.Label36.TabIndex = 93
        Me.Label36.Text = "VEHICLE YEAR"
        '
        '_TextBox_19
        '
        Me._TextBox_19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_19, CType(19, Short))
        Me._TextBox_19.Location = New System.Drawing.Point(286, 578)
        Me._TextBox_19.Name = "_TextBox_19"
        Me._TextBox_19.Size = New System.Drawing.Size(373, 13)
        Me._TextBox_19.TabIndex = 19
        '
        '_TextBox_18
        '
        Me._TextBox_18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_18, CType(18, Short))
        Me._TextBox_18.Location = New System.Drawing.Point(170, 578)
        Me._TextBox_18.Name = "_TextBox_18"
        Me._TextBox_18.Size = New System.Drawing.Size(104, 13)
        Me._TextBox_18.TabIndex = 18
        '
        '_TextBox_17
        '
        Me._TextBox_17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_17, CType(17, Short))
        Me._TextBox_17.Location = New System.Drawing.Point(71, 578)
        Me._TextBox_17.Name = "_TextBox_17"
        Me._TextBox_17.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_17.TabIndex = 17
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(283, 562)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(193, 12)
        Me.Label35.TabIndex = 89
        Me.Label35.Text = "VEHICLE IDENTIFICATION NUMBER (VIN)"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(168, 563)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(76, 12)
        Me.Label34.TabIndex = 88
        Me.Label34.Text = "VEHICLE MAKE"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(69, 563)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(73, 12)
        Me.Label33.TabIndex = 87
        Me.Label33.Text = "VEHICLE YEAR"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(49, 526)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(175, 16)
        Me.Label32.TabIndex = 86
        Me.Label32.Text = "the owner's insurance policy"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(157, 508)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(589, 16)
        Me.Label31.TabIndex = 85
        Me.Label31.Text = "- Applicable to the following described vehicle(s) and subject to the terms and c" & _
            "onditions defined in"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.LightGray
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(259, 371)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(233, 13)
        Me.Label23.TabIndex = 84
        Me.Label23.Text = "INSURANCE COMPANY INFORMATION"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(20, 485)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(746, 17)
        Me.Label30.TabIndex = 82
        Me.Label30.Text = "accordance with the financial responsibility lawa and regulations of Virginia. Th" & _
            "e insurance certified is provided by an:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(19, 470)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(680, 16)
        Me.Label29.TabIndex = 81
        Me.Label29.Text = "This certification is effective on the above Certification Effective Date and con" & _
            "tinues until cancelled or terminated in "
        '
        '_TextBox_15
        '
        Me._TextBox_15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_15, CType(15, Short))
        Me._TextBox_15.Location = New System.Drawing.Point(457, 447)
        Me._TextBox_15.Name = "_TextBox_15"
        Me._TextBox_15.Size = New System.Drawing.Size(313, 13)
        Me._TextBox_15.TabIndex = 15
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(454, 432)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(159, 12)
        Me.Label28.TabIndex = 79
        Me.Label28.Text = "CERTIFICATION EFFECTIVE DATE"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(133, 430)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(82, 12)
        Me.Label27.TabIndex = 78
        Me.Label27.Text = "POLICY NUMBER"
        '
        '_TextBox_14
        '
        Me._TextBox_14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_14, CType(14, Short))
        Me._TextBox_14.Location = New System.Drawing.Point(137, 447)
        Me._TextBox_14.Name = "_TextBox_14"
        Me._TextBox_14.Size = New System.Drawing.Size(311, 13)
        Me._TextBox_14.TabIndex = 14
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(17, 432)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(58, 12)
        Me.Label26.TabIndex = 76
        Me.Label26.Text = "NAIC CODE"
        '
        '_TextBox_13
        '
        Me._TextBox_13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_13, CType(13, Short))
        Me._TextBox_13.Location = New System.Drawing.Point(17, 447)
        Me._TextBox_13.Name = "_TextBox_13"
        Me._TextBox_13.Size = New System.Drawing.Size(100, 13)
        Me._TextBox_13.TabIndex = 13
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.LightGray
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(13, 363)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(762, 31)
        Me.Label22.TabIndex = 49
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(455, 397)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(115, 12)
        Me.Label25.TabIndex = 74
        Me.Label25.Text = "CASE NUMBER (optional)"
        '
        '_TextBox_12
        '
        Me._TextBox_12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_12, CType(12, Short))
        Me._TextBox_12.Location = New System.Drawing.Point(455, 412)
        Me._TextBox_12.Name = "_TextBox_12"
        Me._TextBox_12.Size = New System.Drawing.Size(315, 13)
        Me._TextBox_12.TabIndex = 12
        '
        '_TextBox_11
        '
        Me._TextBox_11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_11, CType(11, Short))
        Me._TextBox_11.Location = New System.Drawing.Point(18, 412)
        Me._TextBox_11.Name = "_TextBox_11"
        Me._TextBox_11.Size = New System.Drawing.Size(416, 13)
        Me._TextBox_11.TabIndex = 11
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(16, 397)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(143, 12)
        Me.Label24.TabIndex = 71
        Me.Label24.Text = "INSURANCE COMPANY NAME"
        '
        '_TextBox_10
        '
        Me._TextBox_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_10, CType(10, Short))
        Me._TextBox_10.Location = New System.Drawing.Point(397, 336)
        Me._TextBox_10.Name = "_TextBox_10"
        Me._TextBox_10.Size = New System.Drawing.Size(323, 13)
        Me._TextBox_10.TabIndex = 10
        '
        '_TextBox_9
        '
        Me._TextBox_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_9, CType(9, Short))
        Me._TextBox_9.Location = New System.Drawing.Point(260, 337)
        Me._TextBox_9.Name = "_TextBox_9"
        Me._TextBox_9.Size = New System.Drawing.Size(108, 13)
        Me._TextBox_9.TabIndex = 9
        '
        '_TextBox_8
        '
        Me._TextBox_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_8, CType(8, Short))
        Me._TextBox_8.Location = New System.Drawing.Point(20, 337)
        Me._TextBox_8.Name = "_TextBox_8"
        Me._TextBox_8.Size = New System.Drawing.Size(226, 13)
        Me._TextBox_8.TabIndex = 8
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(394, 322)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 12)
        Me.Label21.TabIndex = 67
        Me.Label21.Text = "BIRTH DATE (mm/dd/yyyy)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(255, 320)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 12)
        Me.Label20.TabIndex = 66
        Me.Label20.Text = "ISSUING STATE"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(17, 320)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(128, 12)
        Me.Label19.TabIndex = 65
        Me.Label19.Text = "DRIVER LICENSE NUMBER"
        '
        '_TextBox_7
        '
        Me._TextBox_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_7, CType(7, Short))
        Me._TextBox_7.Location = New System.Drawing.Point(638, 296)
        Me._TextBox_7.Name = "_TextBox_7"
        Me._TextBox_7.Size = New System.Drawing.Size(123, 13)
        Me._TextBox_7.TabIndex = 7
        '
        '_TextBox_6
        '
        Me._TextBox_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_6, CType(6, Short))
        Me._TextBox_6.Location = New System.Drawing.Point(546, 296)
        Me._TextBox_6.Name = "_TextBox_6"
        Me._TextBox_6.Size = New System.Drawing.Size(60, 13)
        Me._TextBox_6.TabIndex = 6
        '
        '_TextBox_5
        '
        Me._TextBox_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_5, CType(5, Short))
        Me._TextBox_5.Location = New System.Drawing.Point(340, 296)
        Me._TextBox_5.Name = "_TextBox_5"
        Me._TextBox_5.Size = New System.Drawing.Size(198, 13)
        Me._TextBox_5.TabIndex = 5
        '
        '_TextBox_4
        '
        Me._TextBox_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_4, CType(4, Short))
        Me._TextBox_4.Location = New System.Drawing.Point(19, 295)
        Me._TextBox_4.Name = "_TextBox_4"
        Me._TextBox_4.Size = New System.Drawing.Size(300, 13)
        Me._TextBox_4.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(638, 278)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 12)
        Me.Label18.TabIndex = 60
        Me.Label18.Text = "ZIP CODE"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(545, 278)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 12)
        Me.Label17.TabIndex = 59
        Me.Label17.Text = "STATE"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(340, 278)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 12)
        Me.Label16.TabIndex = 58
        Me.Label16.Text = "CITY"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(18, 273)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 12)
        Me.Label15.TabIndex = 57
        Me.Label15.Text = "STREET ADDRESS"
        '
        '_TextBox_3
        '
        Me._TextBox_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_3, CType(3, Short))
        Me._TextBox_3.Location = New System.Drawing.Point(714, 251)
        Me._TextBox_3.Name = "_TextBox_3"
        Me._TextBox_3.Size = New System.Drawing.Size(47, 13)
        Me._TextBox_3.TabIndex = 3
        '
        '_TextBox_2
        '
        Me._TextBox_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_2, CType(2, Short))
        Me._TextBox_2.Location = New System.Drawing.Point(575, 251)
        Me._TextBox_2.Name = "_TextBox_2"
        Me._TextBox_2.Size = New System.Drawing.Size(130, 13)
        Me._TextBox_2.TabIndex = 2
        '
        '_TextBox_1
        '
        Me._TextBox_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_1, CType(1, Short))
        Me._TextBox_1.Location = New System.Drawing.Point(324, 251)
        Me._TextBox_1.Name = "_TextBox_1"
        Me._TextBox_1.Size = New System.Drawing.Size(246, 13)
        Me._TextBox_1.TabIndex = 1
        '
        '_TextBox_0
        '
        Me._TextBox_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox.SetIndex(Me._TextBox_0, CType(0, Short))
        Me._TextBox_0.Location = New System.Drawing.Point(21, 251)
        Me._TextBox_0.Name = "_TextBox_0"
        Me._TextBox_0.Size = New System.Drawing.Size(289, 13)
        Me._TextBox_0.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(712, 235)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 12)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "(suffix)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(574, 235)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 12)
        Me.Label13.TabIndex = 51
        Me.Label13.Text = "(middle)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(323, 235)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 12)
        Me.Label12.TabIndex = 50
        Me.Label12.Text = "(first)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(18, 233)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(105, 12)
        Me.Label11.TabIndex = 49
        Me.Label11.Text = "INSURED NAME (Last)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.LightGray
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(270, 207)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(208, 13)
        Me.Label10.TabIndex = 48
        Me.Label10.Text = "INSURED PERSON INFORMATION"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightGray
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 198)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(763, 33)
        Me.Label9.TabIndex = 47
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape5, Me.RectangleShape4, Me.LineShape20, Me.LineShape19, Me.LineShape18, Me.LineShape17, Me.LineShape16, Me.LineShape15, Me.LineShape14, Me.LineShape13, Me.LineShape12, Me.RectangleShape3, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.RectangleShape2, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(867, 927)
        Me.ShapeContainer1.TabIndex = 46
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape5
        '
        Me.RectangleShape5.Location = New System.Drawing.Point(23, 703)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(22, 21)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Location = New System.Drawing.Point(23, 505)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(22, 22)
        '
        'LineShape20
        '
        Me.LineShape20.Name = "LineShape20"
        Me.LineShape20.X1 = 14
        Me.LineShape20.X2 = 774
        Me.LineShape20.Y1 = 229
        Me.LineShape20.Y2 = 230
        '
        'LineShape19
        '
        Me.LineShape19.Name = "LineShape19"
        Me.LineShape19.X1 = 14
        Me.LineShape19.X2 = 774
        Me.LineShape19.Y1 = 395
        Me.LineShape19.Y2 = 395
        '
        'LineShape18
        '
        Me.LineShape18.Name = "LineShape18"
        Me.LineShape18.X1 = 630
        Me.LineShape18.X2 = 630
        Me.LineShape18.Y1 = 795
        Me.LineShape18.Y2 = 837
        '
        'LineShape17
        '
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 14
        Me.LineShape17.X2 = 773
        Me.LineShape17.Y1 = 796
        Me.LineShape17.Y2 = 795
        '
        'LineShape16
        '
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 68
        Me.LineShape16.X2 = 773
        Me.LineShape16.Y1 = 668
        Me.LineShape16.Y2 = 668
        '
        'LineShape15
        '
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 68
        Me.LineShape15.X2 = 773
        Me.LineShape15.Y1 = 632
        Me.LineShape15.Y2 = 632
        '
        'LineShape14
        '
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 68
        Me.LineShape14.X2 = 773
        Me.LineShape14.Y1 = 596
        Me.LineShape14.Y2 = 596
        '
        'LineShape13
        '
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 281
        Me.LineShape13.X2 = 281
        Me.LineShape13.Y1 = 561
        Me.LineShape13.Y2 = 700
        '
        'LineShape12
        '
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 166
        Me.LineShape12.X2 = 166
        Me.LineShape12.Y1 = 561
        Me.LineShape12.Y2 = 700
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Location = New System.Drawing.Point(67, 560)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(706, 142)
        '
        'LineShape11
        '
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 132
        Me.LineShape11.X2 = 132
        Me.LineShape11.Y1 = 430
        Me.LineShape11.Y2 = 465
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 14
        Me.LineShape10.X2 = 774
        Me.LineShape10.Y1 = 465
        Me.LineShape10.Y2 = 465
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 452
        Me.LineShape9.X2 = 452
        Me.LineShape9.Y1 = 394
        Me.LineShape9.Y2 = 465
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 14
        Me.LineShape8.X2 = 774
        Me.LineShape8.Y1 = 429
        Me.LineShape8.Y2 = 429
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(14, 364)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(759, 472)
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 391
        Me.LineShape7.X2 = 391
        Me.LineShape7.Y1 = 317
        Me.LineShape7.Y2 = 355
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 254
        Me.LineShape6.X2 = 254
        Me.LineShape6.Y1 = 317
        Me.LineShape6.Y2 = 355
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 633
        Me.LineShape5.X2 = 633
        Me.LineShape5.Y1 = 271
        Me.LineShape5.Y2 = 313
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 541
        Me.LineShape4.X2 = 541
        Me.LineShape4.Y1 = 272
        Me.LineShape4.Y2 = 314
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 336
        Me.LineShape3.X2 = 336
        Me.LineShape3.Y1 = 271
        Me.LineShape3.Y2 = 313
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 13
        Me.LineShape2.X2 = 774
        Me.LineShape2.Y1 = 314
        Me.LineShape2.Y2 = 314
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 13
        Me.LineShape1.X2 = 775
        Me.LineShape1.Y1 = 269
        Me.LineShape1.Y2 = 269
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(13, 198)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(762, 156)
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'frmFR44
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(867, 927)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFR44"
        Me.Text = "FR44"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        CType(Me.picSign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FavoritesTableAdapter1 As InsurancePro.ipmainDataSetTableAdapters.FavoritesTableAdapter
    Public WithEvents _Label_0 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Image1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents _TextBox_2 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_1 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_0 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents _TextBox_3 As System.Windows.Forms.TextBox
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents _TextBox_7 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_6 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_5 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_4 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents _TextBox_8 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents _TextBox_10 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_9 As System.Windows.Forms.TextBox
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents _TextBox_11 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents _TextBox_12 As System.Windows.Forms.TextBox
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents _TextBox_13 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents _TextBox_14 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_15 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents _TextBox_19 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_18 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_17 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents _TextBox_23 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_20 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents _TextBox_28 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_25 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_22 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_27 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_24 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_21 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_26 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents _TextBox_30 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents cmdSign As System.Windows.Forms.Button
    Public WithEvents picSign As System.Windows.Forms.PictureBox
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineShape19 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape20 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Public WithEvents Check As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents Label As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents _ctlCheck_0 As System.Windows.Forms.CheckBox
    Friend WithEvents _ctlCheck_1 As System.Windows.Forms.CheckBox
    Friend WithEvents _TextBox_16 As System.Windows.Forms.TextBox
    Friend WithEvents _TextBox_29 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

#Region "Implementation of ISignaturedForm"

    Private _SignatureID As Integer = -1

    Public Property SignatureID() As Integer Implements InsurancePro.ISignaturedForm.SignatureID
        Get
            Return _SignatureID
        End Get
        Set(ByVal value As Integer)
            _SignatureID = value
        End Set
    End Property

    Public Property NextSignatureButton() As System.Windows.Forms.Button Implements InsurancePro.ISignaturedForm.NextSignatureButton
        Get
            Return cmdNext
        End Get
        Set(ByVal value As System.Windows.Forms.Button)
            cmdNext = value
        End Set
    End Property

    Public Property UseSignatureButton() As System.Windows.Forms.Button Implements InsurancePro.ISignaturedForm.UseSignatureButton
        Get
            Return cmdSign
        End Get
        Set(ByVal value As System.Windows.Forms.Button)
            cmdSign = value
        End Set
    End Property

    Public Property SignatureBox() As System.Windows.Forms.PictureBox Implements InsurancePro.ISignaturedForm.SignatureBox
        Get
            Return picSign
        End Get
        Set(ByVal value As System.Windows.Forms.PictureBox)
            picSign = value
        End Set
    End Property
#End Region 'Implementation

End Class
