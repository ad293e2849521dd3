Partial Friend Class frmWorkP2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me._Check_42.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_42, CType(42, Short))
        Me._Check_42.Location = New System.Drawing.Point(728, 671)
        Me._Check_42.Name = "_Check_42"
        Me._Check_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_42.Size = New System.Drawing.Size(13, 13)
        Me._Check_42.TabIndex = 811
        Me._Check_42.UseVisualStyleBackColor = False
        Me._Check_43.BackColor = System.Drawing.Color.White
        Me._Check_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_43.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_43, CType(43, Short))
        Me._Check_43.Location = New System.Drawing.Point(750, 671)
        Me._Check_43.Name = "_Check_43"
        Me._Check_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_43.Size = New System.Drawing.Size(13, 13)
        Me._Check_43.TabIndex = 812
        Me._Check_43.UseVisualStyleBackColor = False
        Me._Check_44.BackColor = System.Drawing.Color.White
        Me._Check_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_44.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_44, CType(44, Short))
        Me._Check_44.Location = New System.Drawing.Point(354, 687)
        Me._Check_44.Name = "_Check_44"
        Me._Check_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_44.Size = New System.Drawing.Size(13, 13)
        Me._Check_44.TabIndex = 813
        Me._Check_44.UseVisualStyleBackColor = False
        Me._Check_45.BackColor = System.Drawing.Color.White
        Me._Check_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_45.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_45, CType(45, Short))
        Me._Check_45.Location = New System.Drawing.Point(373, 687)
        Me._Check_45.Name = "_Check_45"
        Me._Check_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_45.Size = New System.Drawing.Size(13, 13)
        Me._Check_45.TabIndex = 814
        Me._Check_45.UseVisualStyleBackColor = False
        Me._Check_46.BackColor = System.Drawing.Color.White
        Me._Check_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_46.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_46, CType(46, Short))
        Me._Check_46.Location = New System.Drawing.Point(354, 703)
        Me._Check_46.Name = "_Check_46"
        Me._Check_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_46.Size = New System.Drawing.Size(13, 13)
        Me._Check_46.TabIndex = 815
        Me._Check_46.UseVisualStyleBackColor = False
        Me._Check_47.BackColor = System.Drawing.Color.White
        Me._Check_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_47.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_47, CType(47, Short))
        Me._Check_47.Location = New System.Drawing.Point(373, 703)
        Me._Check_47.Name = "_Check_47"
        Me._Check_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_47.Size = New System.Drawing.Size(13, 13)
        Me._Check_47.TabIndex = 816
        Me._Check_47.UseVisualStyleBackColor = False
        Me._TextBox_85.AcceptsReturn = True
        Me._TextBox_85.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_85.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_85.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_85, CType(85, Short))
        Me._TextBox_85.Location = New System.Drawing.Point(476, 703)
        Me._TextBox_85.MaxLength = 0
        Me._TextBox_85.Name = "_TextBox_85"
        Me._TextBox_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_85.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_85.TabIndex = 817
        Me._Check_48.BackColor = System.Drawing.Color.White
        Me._Check_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_48.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_48, CType(48, Short))
        Me._Check_48.Location = New System.Drawing.Point(354, 718)
        Me._Check_48.Name = "_Check_48"
        Me._Check_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_48.Size = New System.Drawing.Size(13, 13)
        Me._Check_48.TabIndex = 818
        Me._Check_48.UseVisualStyleBackColor = False
        Me._Check_49.BackColor = System.Drawing.Color.White
        Me._Check_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_49.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_49, CType(49, Short))
        Me._Check_49.Location = New System.Drawing.Point(373, 718)
        Me._Check_49.Name = "_Check_49"
        Me._Check_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_49.Size = New System.Drawing.Size(13, 13)
        Me._Check_49.TabIndex = 819
        Me._Check_49.UseVisualStyleBackColor = False
        Me._TextBox_86.AcceptsReturn = True
        Me._TextBox_86.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_86.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_86.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_86.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_86, CType(86, Short))
        Me._TextBox_86.Location = New System.Drawing.Point(476, 718)
        Me._TextBox_86.MaxLength = 0
        Me._TextBox_86.Name = "_TextBox_86"
        Me._TextBox_86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_86.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_86.TabIndex = 820
        Me._Check_50.BackColor = System.Drawing.Color.White
        Me._Check_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_50.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_50, CType(50, Short))
        Me._Check_50.Location = New System.Drawing.Point(354, 735)
        Me._Check_50.Name = "_Check_50"
        Me._Check_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_50.Size = New System.Drawing.Size(13, 13)
        Me._Check_50.TabIndex = 821
        Me._Check_50.UseVisualStyleBackColor = False
        Me._Check_51.BackColor = System.Drawing.Color.White
        Me._Check_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_51.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_51, CType(51, Short))
        Me._Check_51.Location = New System.Drawing.Point(373, 735)
        Me._Check_51.Name = "_Check_51"
        Me._Check_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_51.Size = New System.Drawing.Size(13, 13)
        Me._Check_51.TabIndex = 822
        Me._Check_51.UseVisualStyleBackColor = False
        Me._TextBox_87.AcceptsReturn = True
        Me._TextBox_87.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_87.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_87.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_87, CType(87, Short))
        Me._TextBox_87.Location = New System.Drawing.Point(476, 734)
        Me._TextBox_87.MaxLength = 0
        Me._TextBox_87.Name = "_TextBox_87"
        Me._TextBox_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_87.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_87.TabIndex = 823
        Me._Check_52.BackColor = System.Drawing.Color.White
        Me._Check_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_52.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_52, CType(52, Short))
        Me._Check_52.Location = New System.Drawing.Point(354, 751)
        Me._Check_52.Name = "_Check_52"
        Me._Check_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_52.Size = New System.Drawing.Size(13, 13)
        Me._Check_52.TabIndex = 824
        Me._Check_52.UseVisualStyleBackColor = False
        Me._Check_53.BackColor = System.Drawing.Color.White
        Me._Check_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_53.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_53, CType(53, Short))
        Me._Check_53.Location = New System.Drawing.Point(373, 751)
        Me._Check_53.Name = "_Check_53"
        Me._Check_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_53.Size = New System.Drawing.Size(13, 13)
        Me._Check_53.TabIndex = 825
        Me._Check_53.UseVisualStyleBackColor = False
        Me._TextBox_88.AcceptsReturn = True
        Me._TextBox_88.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_88.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_88.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_88.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_88, CType(88, Short))
        Me._TextBox_88.Location = New System.Drawing.Point(476, 751)
        Me._TextBox_88.MaxLength = 0
        Me._TextBox_88.Name = "_TextBox_88"
        Me._TextBox_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_88.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_88.TabIndex = 826
        Me._Check_54.BackColor = System.Drawing.Color.White
        Me._Check_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_54.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_54, CType(54, Short))
        Me._Check_54.Location = New System.Drawing.Point(354, 766)
        Me._Check_54.Name = "_Check_54"
        Me._Check_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_54.Size = New System.Drawing.Size(13, 13)
        Me._Check_54.TabIndex = 827
        Me._Check_54.UseVisualStyleBackColor = False
        Me._Check_55.BackColor = System.Drawing.Color.White
        Me._Check_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_55.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_55, CType(55, Short))
        Me._Check_55.Location = New System.Drawing.Point(373, 766)
        Me._Check_55.Name = "_Check_55"
        Me._Check_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_55.Size = New System.Drawing.Size(13, 13)
        Me._Check_55.TabIndex = 828
        Me._Check_55.UseVisualStyleBackColor = False
        Me._TextBox_89.AcceptsReturn = True
        Me._TextBox_89.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_89.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_89.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_89, CType(89, Short))
        Me._TextBox_89.Location = New System.Drawing.Point(476, 766)
        Me._TextBox_89.MaxLength = 0
        Me._TextBox_89.Name = "_TextBox_89"
        Me._TextBox_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_89.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_89.TabIndex = 829
        Me._Check_56.BackColor = System.Drawing.Color.White
        Me._Check_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_56.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_56, CType(56, Short))
        Me._Check_56.Location = New System.Drawing.Point(354, 783)
        Me._Check_56.Name = "_Check_56"
        Me._Check_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_56.Size = New System.Drawing.Size(13, 13)
        Me._Check_56.TabIndex = 830
        Me._Check_56.UseVisualStyleBackColor = False
        Me._Check_57.BackColor = System.Drawing.Color.White
        Me._Check_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_57.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_57, CType(57, Short))
        Me._Check_57.Location = New System.Drawing.Point(373, 783)
        Me._Check_57.Name = "_Check_57"
        Me._Check_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_57.Size = New System.Drawing.Size(13, 13)
        Me._Check_57.TabIndex = 831
        Me._Check_57.UseVisualStyleBackColor = False
        Me._TextBox_90.AcceptsReturn = True
        Me._TextBox_90.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_90.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_90.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_90.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_90, CType(90, Short))
        Me._TextBox_90.Location = New System.Drawing.Point(476, 782)
        Me._TextBox_90.MaxLength = 0
        Me._TextBox_90.Name = "_TextBox_90"
        Me._TextBox_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_90.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_90.TabIndex = 832
        Me._TextBox_91.AcceptsReturn = True
        Me._TextBox_91.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_91.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_91.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_91.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_91, CType(91, Short))
        Me._TextBox_91.Location = New System.Drawing.Point(6, 878)
        Me._TextBox_91.MaxLength = 0
        Me._TextBox_91.Name = "_TextBox_91"
        Me._TextBox_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_91.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_91.TabIndex = 833
        Me._TextBox_92.AcceptsReturn = True
        Me._TextBox_92.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_92.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_92.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_92.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_92, CType(92, Short))
        Me._TextBox_92.Location = New System.Drawing.Point(6, 895)
        Me._TextBox_92.MaxLength = 0
        Me._TextBox_92.Name = "_TextBox_92"
        Me._TextBox_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_92.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_92.TabIndex = 834
        Me._TextBox_93.AcceptsReturn = True
        Me._TextBox_93.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_93.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_93.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_93.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_93.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_93, CType(93, Short))
        Me._TextBox_93.Location = New System.Drawing.Point(6, 910)
        Me._TextBox_93.MaxLength = 0
        Me._TextBox_93.Name = "_TextBox_93"
        Me._TextBox_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_93.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_93.TabIndex = 835
        Me._TextBox_94.AcceptsReturn = True
        Me._TextBox_94.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_94.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_94.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_94.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_94.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_94, CType(94, Short))
        Me._TextBox_94.Location = New System.Drawing.Point(6, 926)
        Me._TextBox_94.MaxLength = 0
        Me._TextBox_94.Name = "_TextBox_94"
        Me._TextBox_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_94.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_94.TabIndex = 836
        Me._TextBox_95.AcceptsReturn = True
        Me._TextBox_95.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_95.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_95.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_95.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_95, CType(95, Short))
        Me._TextBox_95.Location = New System.Drawing.Point(6, 958)
        Me._TextBox_95.MaxLength = 0
        Me._TextBox_95.Name = "_TextBox_95"
        Me._TextBox_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_95.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_95.TabIndex = 837
        Me._TextBox_96.AcceptsReturn = True
        Me._TextBox_96.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_96.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_96.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_96.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_96.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_96, CType(96, Short))
        Me._TextBox_96.Location = New System.Drawing.Point(390, 958)
        Me._TextBox_96.MaxLength = 0
        Me._TextBox_96.Name = "_TextBox_96"
        Me._TextBox_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_96.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_96.TabIndex = 838
        Me._Check_58.BackColor = System.Drawing.Color.White
        Me._Check_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_58.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_58, CType(58, Short))
        Me._Check_58.Location = New System.Drawing.Point(-23, -8)
        Me._Check_58.Name = "_Check_58"
        Me._Check_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_58.Size = New System.Drawing.Size(13, 13)
        Me._Check_58.TabIndex = 839
        Me._Check_58.UseVisualStyleBackColor = False
        Me._Check_59.BackColor = System.Drawing.Color.White
        Me._Check_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_59.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_59, CType(59, Short))
        Me._Check_59.Location = New System.Drawing.Point(-23, -8)
        Me._Check_59.Name = "_Check_59"
        Me._Check_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_59.Size = New System.Drawing.Size(13, 13)
        Me._Check_59.TabIndex = 840
        Me._Check_59.UseVisualStyleBackColor = False
        Me._Check_60.BackColor = System.Drawing.Color.White
        Me._Check_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_60.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_60, CType(60, Short))
        Me._Check_60.Location = New System.Drawing.Point(-23, -8)
        Me._Check_60.Name = "_Check_60"
        Me._Check_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_60.Size = New System.Drawing.Size(13, 13)
        Me._Check_60.TabIndex = 841
        Me._Check_60.UseVisualStyleBackColor = False
        Me._Check_61.BackColor = System.Drawing.Color.White
        Me._Check_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_61.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_61, CType(61, Short))
        Me._Check_61.Location = New System.Drawing.Point(-23, -8)
        Me._Check_61.Name = "_Check_61"
        Me._Check_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_61.Size = New System.Drawing.Size(13, 13)
        Me._Check_61.TabIndex = 842
        Me._Check_61.UseVisualStyleBackColor = False
        Me._Check_62.BackColor = System.Drawing.Color.White
        Me._Check_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_62.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_62, CType(62, Short))
        Me._Check_62.Location = New System.Drawing.Point(-23, -8)
        Me._Check_62.Name = "_Check_62"
        Me._Check_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_62.Size = New System.Drawing.Size(13, 13)
        Me._Check_62.TabIndex = 843
        Me._Check_62.UseVisualStyleBackColor = False
        Me._Check_63.BackColor = System.Drawing.Color.White
        Me._Check_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_63.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_63, CType(63, Short))
        Me._Check_63.Location = New System.Drawing.Point(-23, -8)
        Me._Check_63.Name = "_Check_63"
        Me._Check_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_63.Size = New System.Drawing.Size(13, 13)
        Me._Check_63.TabIndex = 844
        Me._Check_63.UseVisualStyleBackColor = False
        Me._Check_64.BackColor = System.Drawing.Color.White
        Me._Check_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_64.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_64, CType(64, Short))
        Me._Check_64.Location = New System.Drawing.Point(-23, -8)
        Me._Check_64.Name = "_Check_64"
        Me._Check_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_64.Size = New System.Drawing.Size(13, 13)
        Me._Check_64.TabIndex = 845
        Me._Check_64.UseVisualStyleBackColor = False
        Me._Check_65.BackColor = System.Drawing.Color.White
        Me._Check_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_65.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._Check_65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_65, CType(65, Short))
        Me._Check_65.Location = New System.Drawing.Point(-23, -8)
        Me._Check_65.Name = "_Check_65"
        Me._Check_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_65.Size = New System.Drawing.Size(13, 13)
        Me._Check_65.TabIndex = 846
        Me._Check_65.UseVisualStyleBackColor = False
        Me._ctlLabel_427.AutoSize = True
        Me._ctlLabel_427.BackColor = System.Drawing.Color.White
        Me._ctlLabel_427.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_427.Font = New Font("Arial", 5.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_427.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_427, CType(427, Short))
        Me._ctlLabel_427.Location = New System.Drawing.Point(406, 670)
        Me._ctlLabel_427.Name = "_ctlLabel_427"
        Me._ctlLabel_427.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_427.Size = New System.Drawing.Size(286, 7)
        Me._ctlLabel_427.TabIndex = 847
        Me._ctlLabel_427.Text = "ANY UNDISPUTED AND UNPAID WORKERS COMPENSATION PREMIUM DUE FROM "
        Me._ctlLabel_1.AutoSize = True
        Me._ctlLabel_1.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1, CType(1, Short))
        Me._ctlLabel_1.Location = New System.Drawing.Point(-23, -8)
        Me._ctlLabel_1.Name = "_ctlLabel_1"
        Me._ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_1.TabIndex = 0
        Me._ctlLabel_2.AutoSize = True
        Me._ctlLabel_2.BackColor = System.Drawing.Color.White
        Me._ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_2.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_2, CType(2, Short))
        Me._ctlLabel_2.Location = New System.Drawing.Point(-23, -8)
        Me._ctlLabel_2.Name = "_ctlLabel_2"
        Me._ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_2.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_2.TabIndex = 1
        Me._ctlLabel_3.AutoSize = True
        Me._ctlLabel_3.BackColor = System.Drawing.Color.White
        Me._ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_3.Font = New Font("Arial", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_3, CType(3, Short))
        Me._ctlLabel_3.Location = New System.Drawing.Point(-23, -8)
        Me._ctlLabel_3.Name = "_ctlLabel_3"
        Me._ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_3.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_3.TabIndex = 2
        Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_1, CType(1, Short))
        Me._ctlLine_1.Location = New System.Drawing.Point(1, 13)
        Me._ctlLine_1.Name = "_ctlLine_1"
        Me._ctlLine_1.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_1.TabIndex = 848
        Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_2, CType(2, Short))
        Me._ctlLine_2.Location = New System.Drawing.Point(1, 13)
        Me._ctlLine_2.Name = "_ctlLine_2"
        Me._ctlLine_2.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_2.TabIndex = 849
        Me._ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_3, CType(3, Short))
        Me._ctlLine_3.Location = New System.Drawing.Point(1, 61)
        Me._ctlLine_3.Name = "_ctlLine_3"
        Me._ctlLine_3.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_3.TabIndex = 850
        Me._ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_4, CType(4, Short))
        Me._ctlLine_4.Location = New System.Drawing.Point(1, 109)
        Me._ctlLine_4.Name = "_ctlLine_4"
        Me._ctlLine_4.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_4.TabIndex = 851
        Me._ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_5, CType(5, Short))
        Me._ctlLine_5.Location = New System.Drawing.Point(1, 157)
        Me._ctlLine_5.Name = "_ctlLine_5"
        Me._ctlLine_5.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_5.TabIndex = 852
        Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_6, CType(6, Short))
        Me._ctlLine_6.Location = New System.Drawing.Point(767, 13)
        Me._ctlLine_6.Name = "_ctlLine_6"
        Me._ctlLine_6.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_6.TabIndex = 853
        Me._ctlLine_7.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_7, CType(7, Short))
        Me._ctlLine_7.Location = New System.Drawing.Point(767, 61)
        Me._ctlLine_7.Name = "_ctlLine_7"
        Me._ctlLine_7.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_7.TabIndex = 854
        Me._ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_8, CType(8, Short))
        Me._ctlLine_8.Location = New System.Drawing.Point(767, 109)
        Me._ctlLine_8.Name = "_ctlLine_8"
        Me._ctlLine_8.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_8.TabIndex = 855
        Me._ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_9, CType(9, Short))
        Me._ctlLine_9.Location = New System.Drawing.Point(767, 157)
        Me._ctlLine_9.Name = "_ctlLine_9"
        Me._ctlLine_9.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_9.TabIndex = 856
        Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_10, CType(10, Short))
        Me._ctlLine_10.Location = New System.Drawing.Point(1, 205)
        Me._ctlLine_10.Name = "_ctlLine_10"
        Me._ctlLine_10.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_10.TabIndex = 857
        Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_11, CType(11, Short))
        Me._ctlLine_11.Location = New System.Drawing.Point(1, 29)
        Me._ctlLine_11.Name = "_ctlLine_11"
        Me._ctlLine_11.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_11.TabIndex = 858
        Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_12, CType(12, Short))
        Me._ctlLine_12.Location = New System.Drawing.Point(15, 29)
        Me._ctlLine_12.Name = "_ctlLine_12"
        Me._ctlLine_12.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_12.TabIndex = 859
        Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_13, CType(13, Short))
        Me._ctlLine_13.Location = New System.Drawing.Point(198, 29)
        Me._ctlLine_13.Name = "_ctlLine_13"
        Me._ctlLine_13.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_13.TabIndex = 860
        Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_14, CType(14, Short))
        Me._ctlLine_14.Location = New System.Drawing.Point(284, 29)
        Me._ctlLine_14.Name = "_ctlLine_14"
        Me._ctlLine_14.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_14.TabIndex = 861
        Me._ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_15, CType(15, Short))
        Me._ctlLine_15.Location = New System.Drawing.Point(361, 29)
        Me._ctlLine_15.Name = "_ctlLine_15"
        Me._ctlLine_15.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_15.TabIndex = 862
        Me._ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_16, CType(16, Short))
        Me._ctlLine_16.Location = New System.Drawing.Point(399, 29)
        Me._ctlLine_16.Name = "_ctlLine_16"
        Me._ctlLine_16.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_16.TabIndex = 863
        Me._ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_17, CType(17, Short))
        Me._ctlLine_17.Location = New System.Drawing.Point(563, 29)
        Me._ctlLine_17.Name = "_ctlLine_17"
        Me._ctlLine_17.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_17.TabIndex = 864
        Me._ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_18, CType(18, Short))
        Me._ctlLine_18.Location = New System.Drawing.Point(601, 29)
        Me._ctlLine_18.Name = "_ctlLine_18"
        Me._ctlLine_18.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_18.TabIndex = 865
        Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_19, CType(19, Short))
        Me._ctlLine_19.Location = New System.Drawing.Point(663, 29)
        Me._ctlLine_19.Name = "_ctlLine_19"
        Me._ctlLine_19.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_19.TabIndex = 866
        Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_20, CType(20, Short))
        Me._ctlLine_20.Location = New System.Drawing.Point(1, 45)
        Me._ctlLine_20.Name = "_ctlLine_20"
        Me._ctlLine_20.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_20.TabIndex = 867
        Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_21, CType(21, Short))
        Me._ctlLine_21.Location = New System.Drawing.Point(15, 45)
        Me._ctlLine_21.Name = "_ctlLine_21"
        Me._ctlLine_21.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_21.TabIndex = 868
        Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_22, CType(22, Short))
        Me._ctlLine_22.Location = New System.Drawing.Point(198, 45)
        Me._ctlLine_22.Name = "_ctlLine_22"
        Me._ctlLine_22.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_22.TabIndex = 869
        Me._ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_23, CType(23, Short))
        Me._ctlLine_23.Location = New System.Drawing.Point(284, 45)
        Me._ctlLine_23.Name = "_ctlLine_23"
        Me._ctlLine_23.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_23.TabIndex = 870
        Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_24, CType(24, Short))
        Me._ctlLine_24.Location = New System.Drawing.Point(361, 45)
        Me._ctlLine_24.Name = "_ctlLine_24"
        Me._ctlLine_24.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_24.TabIndex = 871
        Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_25, CType(25, Short))
        Me._ctlLine_25.Location = New System.Drawing.Point(399, 45)
        Me._ctlLine_25.Name = "_ctlLine_25"
        Me._ctlLine_25.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_25.TabIndex = 872
        Me._ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_26, CType(26, Short))
        Me._ctlLine_26.Location = New System.Drawing.Point(563, 45)
        Me._ctlLine_26.Name = "_ctlLine_26"
        Me._ctlLine_26.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_26.TabIndex = 873
        Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_27, CType(27, Short))
        Me._ctlLine_27.Location = New System.Drawing.Point(601, 45)
        Me._ctlLine_27.Name = "_ctlLine_27"
        Me._ctlLine_27.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_27.TabIndex = 874
        Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_28, CType(28, Short))
        Me._ctlLine_28.Location = New System.Drawing.Point(663, 45)
        Me._ctlLine_28.Name = "_ctlLine_28"
        Me._ctlLine_28.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_28.TabIndex = 875
        Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_29, CType(29, Short))
        Me._ctlLine_29.Location = New System.Drawing.Point(1, 77)
        Me._ctlLine_29.Name = "_ctlLine_29"
        Me._ctlLine_29.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_29.TabIndex = 876
        Me._ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_30, CType(30, Short))
        Me._ctlLine_30.Location = New System.Drawing.Point(15, 77)
        Me._ctlLine_30.Name = "_ctlLine_30"
        Me._ctlLine_30.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_30.TabIndex = 877
        Me._ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_31, CType(31, Short))
        Me._ctlLine_31.Location = New System.Drawing.Point(198, 77)
        Me._ctlLine_31.Name = "_ctlLine_31"
        Me._ctlLine_31.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_31.TabIndex = 878
        Me._ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_32, CType(32, Short))
        Me._ctlLine_32.Location = New System.Drawing.Point(284, 77)
        Me._ctlLine_32.Name = "_ctlLine_32"
        Me._ctlLine_32.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_32.TabIndex = 879
        Me._ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_33, CType(33, Short))
        Me._ctlLine_33.Location = New System.Drawing.Point(361, 77)
        Me._ctlLine_33.Name = "_ctlLine_33"
        Me._ctlLine_33.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_33.TabIndex = 880
        Me._ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_34, CType(34, Short))
        Me._ctlLine_34.Location = New System.Drawing.Point(399, 77)
        Me._ctlLine_34.Name = "_ctlLine_34"
        Me._ctlLine_34.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_34.TabIndex = 881
        Me._ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_35, CType(35, Short))
        Me._ctlLine_35.Location = New System.Drawing.Point(563, 77)
        Me._ctlLine_35.Name = "_ctlLine_35"
        Me._ctlLine_35.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_35.TabIndex = 882
        Me._ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_36, CType(36, Short))
        Me._ctlLine_36.Location = New System.Drawing.Point(601, 77)
        Me._ctlLine_36.Name = "_ctlLine_36"
        Me._ctlLine_36.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_36.TabIndex = 883
        Me._ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_37, CType(37, Short))
        Me._ctlLine_37.Location = New System.Drawing.Point(663, 77)
        Me._ctlLine_37.Name = "_ctlLine_37"
        Me._ctlLine_37.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_37.TabIndex = 884
        Me._ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_38, CType(38, Short))
        Me._ctlLine_38.Location = New System.Drawing.Point(1, 109)
        Me._ctlLine_38.Name = "_ctlLine_38"
        Me._ctlLine_38.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_38.TabIndex = 885
        Me._ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_39, CType(39, Short))
        Me._ctlLine_39.Location = New System.Drawing.Point(15, 109)
        Me._ctlLine_39.Name = "_ctlLine_39"
        Me._ctlLine_39.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_39.TabIndex = 886
        Me._ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_40, CType(40, Short))
        Me._ctlLine_40.Location = New System.Drawing.Point(198, 109)
        Me._ctlLine_40.Name = "_ctlLine_40"
        Me._ctlLine_40.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_40.TabIndex = 887
        Me._ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_41, CType(41, Short))
        Me._ctlLine_41.Location = New System.Drawing.Point(284, 109)
        Me._ctlLine_41.Name = "_ctlLine_41"
        Me._ctlLine_41.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_41.TabIndex = 888
        Me._ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_42, CType(42, Short))
        Me._ctlLine_42.Location = New System.Drawing.Point(361, 109)
        Me._ctlLine_42.Name = "_ctlLine_42"
        Me._ctlLine_42.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_42.TabIndex = 889
        Me._ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_43, CType(43, Short))
        Me._ctlLine_43.Location = New System.Drawing.Point(399, 109)
        Me._ctlLine_43.Name = "_ctlLine_43"
        Me._ctlLine_43.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_43.TabIndex = 890
        Me._ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_44, CType(44, Short))
        Me._ctlLine_44.Location = New System.Drawing.Point(563, 109)
        Me._ctlLine_44.Name = "_ctlLine_44"
        Me._ctlLine_44.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_44.TabIndex = 891
        Me._ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_45, CType(45, Short))
        Me._ctlLine_45.Location = New System.Drawing.Point(601, 109)
        Me._ctlLine_45.Name = "_ctlLine_45"
        Me._ctlLine_45.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_45.TabIndex = 892
        Me._ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_46, CType(46, Short))
        Me._ctlLine_46.Location = New System.Drawing.Point(663, 109)
        Me._ctlLine_46.Name = "_ctlLine_46"
        Me._ctlLine_46.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_46.TabIndex = 893
        Me._ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_47, CType(47, Short))
        Me._ctlLine_47.Location = New System.Drawing.Point(1, 141)
        Me._ctlLine_47.Name = "_ctlLine_47"
        Me._ctlLine_47.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_47.TabIndex = 894
        Me._ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_48, CType(48, Short))
        Me._ctlLine_48.Location = New System.Drawing.Point(15, 141)
        Me._ctlLine_48.Name = "_ctlLine_48"
        Me._ctlLine_48.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_48.TabIndex = 895
        Me._ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_49, CType(49, Short))
        Me._ctlLine_49.Location = New System.Drawing.Point(198, 141)
        Me._ctlLine_49.Name = "_ctlLine_49"
        Me._ctlLine_49.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_49.TabIndex = 896
        Me._ctlLine_50.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_50, CType(50, Short))
        Me._ctlLine_50.Location = New System.Drawing.Point(284, 141)
        Me._ctlLine_50.Name = "_ctlLine_50"
        Me._ctlLine_50.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_50.TabIndex = 897
        Me._ctlLine_51.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_51, CType(51, Short))
        Me._ctlLine_51.Location = New System.Drawing.Point(361, 141)
        Me._ctlLine_51.Name = "_ctlLine_51"
        Me._ctlLine_51.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_51.TabIndex = 898
        Me._ctlLine_52.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_52, CType(52, Short))
        Me._ctlLine_52.Location = New System.Drawing.Point(399, 141)
        Me._ctlLine_52.Name = "_ctlLine_52"
        Me._ctlLine_52.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_52.TabIndex = 899
        Me._ctlLine_53.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_53, CType(53, Short))
        Me._ctlLine_53.Location = New System.Drawing.Point(563, 141)
        Me._ctlLine_53.Name = "_ctlLine_53"
        Me._ctlLine_53.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_53.TabIndex = 900
        Me._ctlLine_54.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_54, CType(54, Short))
        Me._ctlLine_54.Location = New System.Drawing.Point(601, 141)
        Me._ctlLine_54.Name = "_ctlLine_54"
        Me._ctlLine_54.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_54.TabIndex = 901
        Me._ctlLine_55.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_55, CType(55, Short))
        Me._ctlLine_55.Location = New System.Drawing.Point(663, 141)
        Me._ctlLine_55.Name = "_ctlLine_55"
        Me._ctlLine_55.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_55.TabIndex = 902
        Me._ctlLine_56.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_56, CType(56, Short))
        Me._ctlLine_56.Location = New System.Drawing.Point(1, 173)
        Me._ctlLine_56.Name = "_ctlLine_56"
        Me._ctlLine_56.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_56.TabIndex = 903
        Me._ctlLine_57.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_57, CType(57, Short))
        Me._ctlLine_57.Location = New System.Drawing.Point(15, 173)
        Me._ctlLine_57.Name = "_ctlLine_57"
        Me._ctlLine_57.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_57.TabIndex = 904
        Me._ctlLine_58.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_58, CType(58, Short))
        Me._ctlLine_58.Location = New System.Drawing.Point(198, 173)
        Me._ctlLine_58.Name = "_ctlLine_58"
        Me._ctlLine_58.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_58.TabIndex = 905
        Me._ctlLine_59.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_59, CType(59, Short))
        Me._ctlLine_59.Location = New System.Drawing.Point(284, 173)
        Me._ctlLine_59.Name = "_ctlLine_59"
        Me._ctlLine_59.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_59.TabIndex = 906
        Me._ctlLine_60.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_60, CType(60, Short))
        Me._ctlLine_60.Location = New System.Drawing.Point(361, 173)
        Me._ctlLine_60.Name = "_ctlLine_60"
        Me._ctlLine_60.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_60.TabIndex = 907
        Me._ctlLine_61.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_61, CType(61, Short))
        Me._ctlLine_61.Location = New System.Drawing.Point(399, 173)
        Me._ctlLine_61.Name = "_ctlLine_61"
        Me._ctlLine_61.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_61.TabIndex = 908
        Me._ctlLine_62.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_62, CType(62, Short))
        Me._ctlLine_62.Location = New System.Drawing.Point(563, 173)
        Me._ctlLine_62.Name = "_ctlLine_62"
        Me._ctlLine_62.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_62.TabIndex = 909
        Me._ctlLine_63.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_63, CType(63, Short))
        Me._ctlLine_63.Location = New System.Drawing.Point(601, 173)
        Me._ctlLine_63.Name = "_ctlLine_63"
        Me._ctlLine_63.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_63.TabIndex = 910
        Me._ctlLine_64.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_64, CType(64, Short))
        Me._ctlLine_64.Location = New System.Drawing.Point(663, 173)
        Me._ctlLine_64.Name = "_ctlLine_64"
        Me._ctlLine_64.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_64.TabIndex = 911
        Me._ctlLine_65.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_65, CType(65, Short))
        Me._ctlLine_65.Location = New System.Drawing.Point(1, 205)
        Me._ctlLine_65.Name = "_ctlLine_65"
        Me._ctlLine_65.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_65.TabIndex = 912
        Me._ctlLine_66.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_66, CType(66, Short))
        Me._ctlLine_66.Location = New System.Drawing.Point(1, 221)
        Me._ctlLine_66.Name = "_ctlLine_66"
        Me._ctlLine_66.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_66.TabIndex = 913
        Me._ctlLine_67.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_67, CType(67, Short))
        Me._ctlLine_67.Location = New System.Drawing.Point(1, 221)
        Me._ctlLine_67.Name = "_ctlLine_67"
        Me._ctlLine_67.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_67.TabIndex = 914
        Me._ctlLine_68.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_68, CType(68, Short))
        Me._ctlLine_68.Location = New System.Drawing.Point(1, 269)
        Me._ctlLine_68.Name = "_ctlLine_68"
        Me._ctlLine_68.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_68.TabIndex = 915
        Me._ctlLine_69.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_69, CType(69, Short))
        Me._ctlLine_69.Location = New System.Drawing.Point(1, 317)
        Me._ctlLine_69.Name = "_ctlLine_69"
        Me._ctlLine_69.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_69.TabIndex = 916
        Me._ctlLine_70.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_70, CType(70, Short))
        Me._ctlLine_70.Location = New System.Drawing.Point(1, 365)
        Me._ctlLine_70.Name = "_ctlLine_70"
        Me._ctlLine_70.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_70.TabIndex = 917
        Me._ctlLine_71.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_71, CType(71, Short))
        Me._ctlLine_71.Location = New System.Drawing.Point(767, 221)
        Me._ctlLine_71.Name = "_ctlLine_71"
        Me._ctlLine_71.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_71.TabIndex = 918
        Me._ctlLine_72.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_72, CType(72, Short))
        Me._ctlLine_72.Location = New System.Drawing.Point(767, 269)
        Me._ctlLine_72.Name = "_ctlLine_72"
        Me._ctlLine_72.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_72.TabIndex = 919
        Me._ctlLine_73.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_73, CType(73, Short))
        Me._ctlLine_73.Location = New System.Drawing.Point(767, 317)
        Me._ctlLine_73.Name = "_ctlLine_73"
        Me._ctlLine_73.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_73.TabIndex = 920
        Me._ctlLine_74.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_74, CType(74, Short))
        Me._ctlLine_74.Location = New System.Drawing.Point(767, 365)
        Me._ctlLine_74.Name = "_ctlLine_74"
        Me._ctlLine_74.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_74.TabIndex = 921
        Me._ctlLine_75.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_75, CType(75, Short))
        Me._ctlLine_75.Location = New System.Drawing.Point(1, 413)
        Me._ctlLine_75.Name = "_ctlLine_75"
		End Sub
#End Region 
End Class
