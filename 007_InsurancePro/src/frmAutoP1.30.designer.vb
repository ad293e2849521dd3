Partial Class frmAutoP1
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()

		Me._TextBox_320.Location = New System.Drawing.Point(684, 874)
		Me._TextBox_320.MaxLength = 0
		Me._TextBox_320.Name = "_TextBox_320"
		Me._TextBox_320.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_320.Size = New System.Drawing.Size(84, 13)
		Me._TextBox_320.TabIndex = 924
		Me._TextBox_321.AcceptsReturn = True
		Me._TextBox_321.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_321.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_321.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_321.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_321.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_321, CType(321, Short))
		Me._TextBox_321.Location = New System.Drawing.Point(264, 874)
		Me._TextBox_321.MaxLength = 8
		Me._TextBox_321.Name = "_TextBox_321"
		Me._TextBox_321.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_321.Size = New System.Drawing.Size(48, 13)
		Me._TextBox_321.TabIndex = 925
		Me._TextBox_322.AcceptsReturn = True
		Me._TextBox_322.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_322.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_322.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_322.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_322.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_322, CType(322, Short))
		Me._TextBox_322.Location = New System.Drawing.Point(484, 874)
		Me._TextBox_322.MaxLength = 0
		Me._TextBox_322.Name = "_TextBox_322"
		Me._TextBox_322.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_322.Size = New System.Drawing.Size(48, 13)
		Me._TextBox_322.TabIndex = 926
		Me._TextBox_323.AcceptsReturn = True
		Me._TextBox_323.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_323.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_323.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_323.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_323.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_323, CType(323, Short))
		Me._TextBox_323.Location = New System.Drawing.Point(5, 889)
		Me._TextBox_323.MaxLength = 0
		Me._TextBox_323.Name = "_TextBox_323"
		Me._TextBox_323.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_323.Size = New System.Drawing.Size(10, 13)
		Me._TextBox_323.TabIndex = 927
		Me._TextBox_324.AcceptsReturn = True
		Me._TextBox_324.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_324.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_324.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_324.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_324.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_324, CType(324, Short))
		Me._TextBox_324.Location = New System.Drawing.Point(24, 889)
		Me._TextBox_324.MaxLength = 0
		Me._TextBox_324.Name = "_TextBox_324"
		Me._TextBox_324.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_324.Size = New System.Drawing.Size(164, 13)
		Me._TextBox_324.TabIndex = 928
		Me._TextBox_325.AcceptsReturn = True
		Me._TextBox_325.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_325.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_325.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_325.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_325.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_325, CType(325, Short))
		Me._TextBox_325.Location = New System.Drawing.Point(197, 889)
		Me._TextBox_325.MaxLength = 0
		Me._TextBox_325.Name = "_TextBox_325"
		Me._TextBox_325.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_325.Size = New System.Drawing.Size(10, 13)
		Me._TextBox_325.TabIndex = 929
		Me._TextBox_326.AcceptsReturn = True
		Me._TextBox_326.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_326.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_326.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_326.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_326.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_326, CType(326, Short))
		Me._TextBox_326.Location = New System.Drawing.Point(216, 889)
		Me._TextBox_326.MaxLength = 0
		Me._TextBox_326.Name = "_TextBox_326"
		Me._TextBox_326.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_326.Size = New System.Drawing.Size(10, 13)
		Me._TextBox_326.TabIndex = 930
		Me._TextBox_327.AcceptsReturn = True
		Me._TextBox_327.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_327.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_327.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_327.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_327.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_327, CType(327, Short))
		Me._TextBox_327.Location = New System.Drawing.Point(235, 889)
		Me._TextBox_327.MaxLength = 0
		Me._TextBox_327.Name = "_TextBox_327"
		Me._TextBox_327.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_327.Size = New System.Drawing.Size(20, 13)
		Me._TextBox_327.TabIndex = 931
		Me._TextBox_328.AcceptsReturn = True
		Me._TextBox_328.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_328.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_328.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_328.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_328.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_328, CType(328, Short))
		Me._TextBox_328.Location = New System.Drawing.Point(321, 889)
		Me._TextBox_328.MaxLength = 8
		Me._TextBox_328.Name = "_TextBox_328"
		Me._TextBox_328.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_328.Size = New System.Drawing.Size(39, 13)
		Me._TextBox_328.TabIndex = 932
		Me._TextBox_329.AcceptsReturn = True
		Me._TextBox_329.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_329.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_329.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_329.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_329.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_329, CType(329, Short))
		Me._TextBox_329.Location = New System.Drawing.Point(369, 889)
		Me._TextBox_329.MaxLength = 0
		Me._TextBox_329.Name = "_TextBox_329"
		Me._TextBox_329.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_329.Size = New System.Drawing.Size(48, 13)
		Me._TextBox_329.TabIndex = 933
		Me._Check_32.BackColor = System.Drawing.Color.White
		Me._Check_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_32.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_32, CType(32, Short))
		Me._Check_32.Location = New System.Drawing.Point(425, 890)
		Me._Check_32.Name = "_Check_32"
		Me._Check_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_32.Size = New System.Drawing.Size(13, 13)
		Me._Check_32.TabIndex = 934
		Me._Check_32.UseVisualStyleBackColor = False
		Me._Check_33.BackColor = System.Drawing.Color.White
		Me._Check_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_33.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_33, CType(33, Short))
		Me._Check_33.Location = New System.Drawing.Point(444, 890)
		Me._Check_33.Name = "_Check_33"
		Me._Check_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_33.Size = New System.Drawing.Size(13, 13)
		Me._Check_33.TabIndex = 935
		Me._Check_33.UseVisualStyleBackColor = False
		Me._Check_34.BackColor = System.Drawing.Color.White
		Me._Check_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_34.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_34, CType(34, Short))
		Me._Check_34.Location = New System.Drawing.Point(463, 890)
		Me._Check_34.Name = "_Check_34"
		Me._Check_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_34.Size = New System.Drawing.Size(13, 13)
		Me._Check_34.TabIndex = 936
		Me._Check_34.UseVisualStyleBackColor = False
		Me._TextBox_330.AcceptsReturn = True
		Me._TextBox_330.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_330.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_330.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_330.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_330.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_330, CType(330, Short))
		Me._TextBox_330.Location = New System.Drawing.Point(542, 889)
		Me._TextBox_330.MaxLength = 0
		Me._TextBox_330.Name = "_TextBox_330"
		Me._TextBox_330.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_330.Size = New System.Drawing.Size(135, 13)
		Me._TextBox_330.TabIndex = 937
		Me._TextBox_331.AcceptsReturn = True
		Me._TextBox_331.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_331.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_331.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_331.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_331.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_331, CType(331, Short))
		Me._TextBox_331.Location = New System.Drawing.Point(683, 890)
		Me._TextBox_331.MaxLength = 0
		Me._TextBox_331.Name = "_TextBox_331"
		Me._TextBox_331.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_331.Size = New System.Drawing.Size(85, 13)
		Me._TextBox_331.TabIndex = 938
		Me._TextBox_332.AcceptsReturn = True
		Me._TextBox_332.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_332.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_332.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_332.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_332.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_332, CType(332, Short))
		Me._TextBox_332.Location = New System.Drawing.Point(263, 891)
		Me._TextBox_332.MaxLength = 8
		Me._TextBox_332.Name = "_TextBox_332"
		Me._TextBox_332.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_332.Size = New System.Drawing.Size(48, 13)
		Me._TextBox_332.TabIndex = 939
		Me._TextBox_333.AcceptsReturn = True
		Me._TextBox_333.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_333.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_333.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_333.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_333.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_333, CType(333, Short))
		Me._TextBox_333.Location = New System.Drawing.Point(485, 891)
		Me._TextBox_333.MaxLength = 0
		Me._TextBox_333.Name = "_TextBox_333"
		Me._TextBox_333.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_333.Size = New System.Drawing.Size(48, 13)
		Me._TextBox_333.TabIndex = 940
		Me._TextBox_334.AcceptsReturn = True
		Me._TextBox_334.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_334.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_334.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_334.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_334.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_334, CType(334, Short))
		Me._TextBox_334.Location = New System.Drawing.Point(384, 921)
		Me._TextBox_334.MaxLength = 0
		Me._TextBox_334.Name = "_TextBox_334"
		Me._TextBox_334.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_334.Size = New System.Drawing.Size(20, 13)
		Me._TextBox_334.TabIndex = 941
		Me._Check_35.BackColor = System.Drawing.Color.White
		Me._Check_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_35.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_35, CType(35, Short))
		Me._Check_35.Location = New System.Drawing.Point(453, 921)
		Me._Check_35.Name = "_Check_35"
		Me._Check_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_35.Size = New System.Drawing.Size(13, 13)
		Me._Check_35.TabIndex = 942
		Me._Check_35.UseVisualStyleBackColor = False
		Me._Check_36.BackColor = System.Drawing.Color.White
		Me._Check_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_36, CType(36, Short))
		Me._Check_36.Location = New System.Drawing.Point(501, 921)
		Me._Check_36.Name = "_Check_36"
		Me._Check_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_36.Size = New System.Drawing.Size(13, 13)
		Me._Check_36.TabIndex = 943
		Me._Check_36.UseVisualStyleBackColor = False
		Me._TextBox_335.AcceptsReturn = True
		Me._TextBox_335.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_335.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_335.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_335.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_335.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_335, CType(335, Short))
		Me._TextBox_335.Location = New System.Drawing.Point(5, 954)
		Me._TextBox_335.MaxLength = 0
		Me._TextBox_335.Name = "_TextBox_335"
		Me._TextBox_335.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_335.Size = New System.Drawing.Size(20, 13)
		Me._TextBox_335.TabIndex = 944
		Me._TextBox_336.AcceptsReturn = True
		Me._TextBox_336.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_336.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_336.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_336.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_336.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_336, CType(336, Short))
		Me._TextBox_336.Location = New System.Drawing.Point(32, 954)
		Me._TextBox_336.MaxLength = 0
		Me._TextBox_336.Name = "_TextBox_336"
		Me._TextBox_336.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_336.Size = New System.Drawing.Size(96, 13)
		Me._TextBox_336.TabIndex = 945
		Me._TextBox_337.AcceptsReturn = True
		Me._TextBox_337.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_337.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_337.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_337.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_337.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_337, CType(337, Short))
		Me._TextBox_337.Location = New System.Drawing.Point(134, 954)
		Me._TextBox_337.MaxLength = 0
		Me._TextBox_337.Name = "_TextBox_337"
		Me._TextBox_337.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_337.Size = New System.Drawing.Size(394, 13)
		Me._TextBox_337.TabIndex = 946
		Me._TextBox_338.AcceptsReturn = True
		Me._TextBox_338.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_338.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_338.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_338.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_338.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_338, CType(338, Short))
		Me._TextBox_338.Location = New System.Drawing.Point(538, 954)
		Me._TextBox_338.MaxLength = 0
		Me._TextBox_338.Name = "_TextBox_338"
		Me._TextBox_338.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_338.Size = New System.Drawing.Size(106, 13)
		Me._TextBox_338.TabIndex = 947
		Me._Check_37.BackColor = System.Drawing.Color.White
		Me._Check_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_37.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_37, CType(37, Short))
		Me._Check_37.Location = New System.Drawing.Point(658, 954)
		Me._Check_37.Name = "_Check_37"
		Me._Check_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_37.Size = New System.Drawing.Size(13, 13)
		Me._Check_37.TabIndex = 948
		Me._Check_37.UseVisualStyleBackColor = False
		Me._Check_38.BackColor = System.Drawing.Color.White
		Me._Check_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_38.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_38, CType(38, Short))
		Me._Check_38.Location = New System.Drawing.Point(682, 954)
		Me._Check_38.Name = "_Check_38"
		Me._Check_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_38.Size = New System.Drawing.Size(13, 13)
		Me._Check_38.TabIndex = 949
		Me._Check_38.UseVisualStyleBackColor = False
		Me._TextBox_339.AcceptsReturn = True
		Me._TextBox_339.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_339.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_339.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_339.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_339.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_339, CType(339, Short))
		Me._TextBox_339.Location = New System.Drawing.Point(706, 954)
		Me._TextBox_339.MaxLength = 0
		Me._TextBox_339.Name = "_TextBox_339"
		Me._TextBox_339.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_339.Size = New System.Drawing.Size(58, 13)
		Me._TextBox_339.TabIndex = 950
		Me._TextBox_340.AcceptsReturn = True
		Me._TextBox_340.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_340.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_340.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_340.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_340.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_340, CType(340, Short))
		Me._TextBox_340.Location = New System.Drawing.Point(5, 969)
		Me._TextBox_340.MaxLength = 0
		Me._TextBox_340.Name = "_TextBox_340"
		Me._TextBox_340.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_340.Size = New System.Drawing.Size(20, 13)
		Me._TextBox_340.TabIndex = 951
		Me._TextBox_341.AcceptsReturn = True
		Me._TextBox_341.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_341.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_341.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_341.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_341.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_341, CType(341, Short))
		Me._TextBox_341.Location = New System.Drawing.Point(32, 969)
		Me._TextBox_341.MaxLength = 0
		Me._TextBox_341.Name = "_TextBox_341"
		Me._TextBox_341.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_341.Size = New System.Drawing.Size(96, 13)
		Me._TextBox_341.TabIndex = 952
		Me._TextBox_342.AcceptsReturn = True
		Me._TextBox_342.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_342.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_342.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_342.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_342.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_342, CType(342, Short))
		Me._TextBox_342.Location = New System.Drawing.Point(134, 969)
		Me._TextBox_342.MaxLength = 0
		Me._TextBox_342.Name = "_TextBox_342"
		Me._TextBox_342.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_342.Size = New System.Drawing.Size(394, 13)
		Me._TextBox_342.TabIndex = 953
		Me._TextBox_343.AcceptsReturn = True
		Me._TextBox_343.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_343.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_343.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_343.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_343.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_343, CType(343, Short))
		Me._TextBox_343.Location = New System.Drawing.Point(538, 969)
		Me._TextBox_343.MaxLength = 0
		Me._TextBox_343.Name = "_TextBox_343"
		Me._TextBox_343.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_343.Size = New System.Drawing.Size(106, 13)
		Me._TextBox_343.TabIndex = 954
		Me._Check_39.BackColor = System.Drawing.Color.White
		Me._Check_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_39, CType(39, Short))
		Me._Check_39.Location = New System.Drawing.Point(658, 969)
		Me._Check_39.Name = "_Check_39"
		Me._Check_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_39.Size = New System.Drawing.Size(13, 13)
		Me._Check_39.TabIndex = 955
		Me._Check_39.UseVisualStyleBackColor = False
		Me._Check_40.BackColor = System.Drawing.Color.White
		Me._Check_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_40.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_40, CType(40, Short))
		Me._Check_40.Location = New System.Drawing.Point(682, 969)
		Me._Check_40.Name = "_Check_40"
		Me._Check_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_40.Size = New System.Drawing.Size(13, 13)
		Me._Check_40.TabIndex = 956
		Me._Check_40.UseVisualStyleBackColor = False
		Me._TextBox_344.AcceptsReturn = True
		Me._TextBox_344.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_344.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_344.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_344.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_344.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_344, CType(344, Short))
		Me._TextBox_344.Location = New System.Drawing.Point(706, 969)
		Me._TextBox_344.MaxLength = 0
		Me._TextBox_344.Name = "_TextBox_344"
		Me._TextBox_344.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_344.Size = New System.Drawing.Size(58, 13)
		Me._TextBox_344.TabIndex = 957
		Me._Check_41.BackColor = System.Drawing.Color.White
		Me._Check_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_41.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_41, CType(41, Short))
		Me._Check_41.Location = New System.Drawing.Point(-24, 4)
		Me._Check_41.Name = "_Check_41"
		Me._Check_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_41.Size = New System.Drawing.Size(13, 13)
		Me._Check_41.TabIndex = 958
		Me._Check_41.UseVisualStyleBackColor = False
		Me._Check_42.BackColor = System.Drawing.Color.White
		Me._Check_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_42.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_42, CType(42, Short))
		Me._Check_42.Location = New System.Drawing.Point(-24, 4)
		Me._Check_42.Name = "_Check_42"
		Me._Check_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_42.Size = New System.Drawing.Size(13, 13)
		Me._Check_42.TabIndex = 959
		Me._Check_42.UseVisualStyleBackColor = False
		Me._Check_43.BackColor = System.Drawing.Color.White
		Me._Check_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_43.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_43, CType(43, Short))
		Me._Check_43.Location = New System.Drawing.Point(-24, 4)
		Me._Check_43.Name = "_Check_43"
		Me._Check_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_43.Size = New System.Drawing.Size(13, 13)
		Me._Check_43.TabIndex = 960
		Me._Check_43.UseVisualStyleBackColor = False
		Me._Check_44.BackColor = System.Drawing.Color.White
		Me._Check_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_44.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_44, CType(44, Short))
		Me._Check_44.Location = New System.Drawing.Point(-24, 4)
		Me._Check_44.Name = "_Check_44"
		Me._Check_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_44.Size = New System.Drawing.Size(13, 13)
		Me._Check_44.TabIndex = 961
		Me._Check_44.UseVisualStyleBackColor = False
		Me._Check_45.BackColor = System.Drawing.Color.White
		Me._Check_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_45.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_45, CType(45, Short))
		Me._Check_45.Location = New System.Drawing.Point(-24, 4)
		Me._Check_45.Name = "_Check_45"
		Me._Check_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_45.Size = New System.Drawing.Size(13, 13)
		Me._Check_45.TabIndex = 962
		Me._Check_45.UseVisualStyleBackColor = False
		Me._Check_46.BackColor = System.Drawing.Color.White
		Me._Check_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_46.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_46, CType(46, Short))
		Me._Check_46.Location = New System.Drawing.Point(-24, 4)
		Me._Check_46.Name = "_Check_46"
		Me._Check_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_46.Size = New System.Drawing.Size(13, 13)
		Me._Check_46.TabIndex = 963
		Me._Check_46.UseVisualStyleBackColor = False
		Me._Check_47.BackColor = System.Drawing.Color.White
		Me._Check_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_47.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_47, CType(47, Short))
		Me._Check_47.Location = New System.Drawing.Point(-24, 4)
		Me._Check_47.Name = "_Check_47"
		Me._Check_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_47.Size = New System.Drawing.Size(13, 13)
		Me._Check_47.TabIndex = 964
		Me._Check_47.UseVisualStyleBackColor = False
		Me._Check_48.BackColor = System.Drawing.Color.White
		Me._Check_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_48.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_48, CType(48, Short))
		Me._Check_48.Location = New System.Drawing.Point(-24, 4)
		Me._Check_48.Name = "_Check_48"
		Me._Check_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_48.Size = New System.Drawing.Size(13, 13)
		Me._Check_48.TabIndex = 965
		Me._Check_48.UseVisualStyleBackColor = False
		Me.shpBorder.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.shpBorder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.shpBorder.Location = New System.Drawing.Point(0, 26)
		Me.shpBorder.Name = "shpBorder"
		Me.shpBorder.Size = New System.Drawing.Size(19, 19)
		Me.shpBorder.TabIndex = 977
		Me.shpBorder.Visible = False
		Me._ctlLabel_580.AutoSize = True
		Me._ctlLabel_580.BackColor = System.Drawing.Color.White
		Me._ctlLabel_580.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_580.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_580.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_580, CType(580, Short))
		Me._ctlLabel_580.Location = New System.Drawing.Point(717, 154)
		Me._ctlLabel_580.Name = "_ctlLabel_580"
		Me._ctlLabel_580.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_580.Size = New System.Drawing.Size(43, 10)
		Me._ctlLabel_580.TabIndex = 977
		Me._ctlLabel_580.Text = "FIRE DIST"
		Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_25, CType(25, Short))
		Me._ctlLine_25.Location = New System.Drawing.Point(302, 184)
		Me._ctlLine_25.Name = "_ctlLine_25"
		Me._ctlLine_25.Size = New System.Drawing.Size(466, 1)
		Me._ctlLine_25.TabIndex = 978
		Me._ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_45, CType(45, Short))
		Me._ctlLine_45.Location = New System.Drawing.Point(494, 152)
		Me._ctlLine_45.Name = "_ctlLine_45"
		Me._ctlLine_45.Size = New System.Drawing.Size(274, 1)
		Me._ctlLine_45.TabIndex = 979
		Me._ctlLabel_579.AutoSize = True
		Me._ctlLabel_579.BackColor = System.Drawing.Color.White
		Me._ctlLabel_579.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_579.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_579.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_579, CType(579, Short))
		Me._ctlLabel_579.Location = New System.Drawing.Point(552, 176)
		Me._ctlLabel_579.Name = "_ctlLabel_579"
		Me._ctlLabel_579.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_579.Size = New System.Drawing.Size(37, 10)
		Me._ctlLabel_579.TabIndex = 975
		Me._ctlLabel_579.Text = "TO APPL"
		Me._ctlLabel_578.AutoSize = True
		Me._ctlLabel_578.BackColor = System.Drawing.Color.White
		Me._ctlLabel_578.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_578.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_578.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_578, CType(578, Short))
		Me._ctlLabel_578.Location = New System.Drawing.Point(552, 168)
		Me._ctlLabel_578.Name = "_ctlLabel_578"
		Me._ctlLabel_578.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_578.Size = New System.Drawing.Size(53, 10)
		Me._ctlLabel_578.TabIndex = 974
		Me._ctlLabel_578.Text = "MAIL POLICY"
		Me._ctlLabel_577.AutoSize = True
		Me._ctlLabel_577.BackColor = System.Drawing.Color.White
		Me._ctlLabel_577.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_577.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_577.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_577, CType(577, Short))
		Me._ctlLabel_577.Location = New System.Drawing.Point(551, 159)
		Me._ctlLabel_577.Name = "_ctlLabel_577"
		Me._ctlLabel_577.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_577.Size = New System.Drawing.Size(45, 10)
		Me._ctlLabel_577.TabIndex = 973
		Me._ctlLabel_577.Text = "TO AGENT"
		Me._ctlLabel_7.AutoSize = True
		Me._ctlLabel_7.BackColor = System.Drawing.Color.White
		Me._ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_7.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_7, CType(7, Short))
		Me._ctlLabel_7.Location = New System.Drawing.Point(551, 152)
		Me._ctlLabel_7.Name = "_ctlLabel_7"
		Me._ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_7.Size = New System.Drawing.Size(53, 10)
		Me._ctlLabel_7.TabIndex = 972
		Me._ctlLabel_7.Text = "MAIL POLICY"
		Me._ctlLine_710.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_710, CType(710, Short))
		Me._ctlLine_710.Location = New System.Drawing.Point(605, 153)
		Me._ctlLine_710.Name = "_ctlLine_710"
		Me._ctlLine_710.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_710.TabIndex = 980
		Me._ctlLine_0.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_0, CType(0, Short))
		Me._ctlLine_0.Location = New System.Drawing.Point(532, 169)
		Me._ctlLine_0.Name = "_ctlLine_0"
		Me._ctlLine_0.Size = New System.Drawing.Size(17, 1)
		Me._ctlLine_0.TabIndex = 981
		Me._ctlLabel_57.AutoSize = True
		Me._ctlLabel_57.BackColor = System.Drawing.Color.White
		Me._ctlLabel_57.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_57.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_57, CType(57, Short))
		Me._ctlLabel_57.Location = New System.Drawing.Point(495, 158)
		Me._ctlLabel_57.Name = "_ctlLabel_57"
		Me._ctlLabel_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_57.Size = New System.Drawing.Size(20, 10)
		Me._ctlLabel_57.TabIndex = 55
		Me._ctlLabel_57.Text = "BILL"
		Me._ctlLabel_576.AutoSize = True
		Me._ctlLabel_576.BackColor = System.Drawing.Color.White
		Me._ctlLabel_576.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_576.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_576.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_576, CType(576, Short))
		Me._ctlLabel_576.Location = New System.Drawing.Point(702, 57)
		Me._ctlLabel_576.Name = "_ctlLabel_576"
		Me._ctlLabel_576.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_576.Size = New System.Drawing.Size(64, 10)
		Me._ctlLabel_576.TabIndex = 967
		Me._ctlLabel_576.Text = "FACILITY CODE"
		Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.Location = New System.Drawing.Point(0, 129)
		Me.Line1.Name = "Line1"
		Me.Line1.Size = New System.Drawing.Size(302, 1)
		Me.Line1.TabIndex = 982
		Me._ctlLabel_0.AutoSize = True
		Me._ctlLabel_0.BackColor = System.Drawing.Color.White
		Me._ctlLabel_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_0.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_0, CType(0, Short))
		Me._ctlLabel_0.Location = New System.Drawing.Point(161, 267)
		Me._ctlLabel_0.Name = "_ctlLabel_0"
		Me._ctlLabel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_0.Size = New System.Drawing.Size(122, 10)
		Me._ctlLabel_0.TabIndex = 966
		Me._ctlLabel_0.Text = "MAKE MODEL AND BODY TYPE"
		Me._ctlLabel_1.AutoSize = True
		Me._ctlLabel_1.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_1, CType(1, Short))
		Me._ctlLabel_1.Location = New System.Drawing.Point(-24, 4)
		Me._ctlLabel_1.Name = "_ctlLabel_1"
		Me._ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_1.TabIndex = 0
		Me._ctlLabel_2.AutoSize = True
		Me._ctlLabel_2.BackColor = System.Drawing.Color.White
		Me._ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_2, CType(2, Short))
		Me._ctlLabel_2.Location = New System.Drawing.Point(-24, 4)
		Me._ctlLabel_2.Name = "_ctlLabel_2"
		Me._ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_2.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_2.TabIndex = 1
		Me._ctlLabel_3.AutoSize = True
		Me._ctlLabel_3.BackColor = System.Drawing.Color.White
		Me._ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_3, CType(3, Short))
		Me._ctlLabel_3.Location = New System.Drawing.Point(-24, 4)
		Me._ctlLabel_3.Name = "_ctlLabel_3"
		Me._ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_3.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_3.TabIndex = 2
		Me._ctlLabel_4.AutoSize = True
		Me._ctlLabel_4.BackColor = System.Drawing.Color.White
		Me._ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_4, CType(4, Short))
		Me._ctlLabel_4.Location = New System.Drawing.Point(-24, 4)
		Me._ctlLabel_4.Name = "_ctlLabel_4"
		Me._ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_4.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_4.TabIndex = 3
		Me._ctlLabel_5.AutoSize = True
		Me._ctlLabel_5.BackColor = System.Drawing.Color.White
		Me._ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_5, CType(5, Short))
		Me._ctlLabel_5.Location = New System.Drawing.Point(-24, 4)
		Me._ctlLabel_5.Name = "_ctlLabel_5"
		Me._ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_5.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_5.TabIndex = 4
		Me._ctlLabel_6.AutoSize = True
		Me._ctlLabel_6.BackColor = System.Drawing.Color.White
		Me._ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_6, CType(6, Short))
		Me._ctlLabel_6.Location = New System.Drawing.Point(-24, 4)
		Me._ctlLabel_6.Name = "_ctlLabel_6"
		Me._ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_6.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_6.TabIndex = 5
		Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_1, CType(1, Short))
		Me._ctlLine_1.Location = New System.Drawing.Point(653, 8)
		Me._ctlLine_1.Name = "_ctlLine_1"
		Me._ctlLine_1.Size = New System.Drawing.Size(116, 1)
		Me._ctlLine_1.TabIndex = 983
		Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_2, CType(2, Short))
		Me._ctlLine_2.Location = New System.Drawing.Point(697, 57)
		Me._ctlLine_2.Name = "_ctlLine_2"
		Me._ctlLine_2.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_2.TabIndex = 984
		Me._ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_3, CType(3, Short))
		Me._ctlLine_3.Location = New System.Drawing.Point(768, 8)
		Me._ctlLine_3.Name = "_ctlLine_3"
		Me._ctlLine_3.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_3.TabIndex = 985
		Me._ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_4, CType(4, Short))
		Me._ctlLine_4.Location = New System.Drawing.Point(0, 40)
		Me._ctlLine_4.Name = "_ctlLine_4"
		Me._ctlLine_4.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_4.TabIndex = 986
		Me._ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_5, CType(5, Short))
		Me._ctlLine_5.Location = New System.Drawing.Point(653, 8)
		Me._ctlLine_5.Name = "_ctlLine_5"
		Me._ctlLine_5.Size = New System.Drawing.Size(116, 1)
		Me._ctlLine_5.TabIndex = 987
		Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_6, CType(6, Short))
		Me._ctlLine_6.Location = New System.Drawing.Point(653, 8)
		Me._ctlLine_6.Name = "_ctlLine_6"
		Me._ctlLine_6.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_6.TabIndex = 988
		Me._ctlLine_7.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_7, CType(7, Short))
		Me._ctlLine_7.Location = New System.Drawing.Point(768, 8)
		Me._ctlLine_7.Name = "_ctlLine_7"
		Me._ctlLine_7.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_7.TabIndex = 989
		Me._ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_8, CType(8, Short))
		Me._ctlLine_8.Location = New System.Drawing.Point(653, 40)
		Me._ctlLine_8.Name = "_ctlLine_8"
		Me._ctlLine_8.Size = New System.Drawing.Size(116, 1)
		Me._ctlLine_8.TabIndex = 990
		Me._ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_9, CType(9, Short))
		Me._ctlLine_9.Location = New System.Drawing.Point(16, 32)
		Me._ctlLine_9.Name = "_ctlLine_9"
		Me._ctlLine_9.Size = New System.Drawing.Size(73, 1)
		Me._ctlLine_9.TabIndex = 991
		Me._ctlLine_9.Visible = False
		Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_10, CType(10, Short))
		Me._ctlLine_10.Location = New System.Drawing.Point(0, 40)
		Me._ctlLine_10.Name = "_ctlLine_10"
		Me._ctlLine_10.Size = New System.Drawing.Size(303, 1)
		Me._ctlLine_10.TabIndex = 992
		Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_11, CType(11, Short))
		Me._ctlLine_11.Location = New System.Drawing.Point(0, 40)
		Me._ctlLine_11.Name = "_ctlLine_11"
		Me._ctlLine_11.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_11.TabIndex = 993
		Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_12, CType(12, Short))
		Me._ctlLine_12.Location = New System.Drawing.Point(0, 88)
		Me._ctlLine_12.Name = "_ctlLine_12"
		Me._ctlLine_12.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_12.TabIndex = 994
		Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_13, CType(13, Short))
		Me._ctlLine_13.Location = New System.Drawing.Point(0, 136)
		Me._ctlLine_13.Name = "_ctlLine_13"
		Me._ctlLine_13.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_13.TabIndex = 995
		Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_14, CType(14, Short))
		Me._ctlLine_14.Location = New System.Drawing.Point(302, 40)
		Me._ctlLine_14.Name = "_ctlLine_14"
		Me._ctlLine_14.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_14.TabIndex = 996
		Me._ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_15, CType(15, Short))
		Me._ctlLine_15.Location = New System.Drawing.Point(302, 88)
		Me._ctlLine_15.Name = "_ctlLine_15"
		Me._ctlLine_15.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_15.TabIndex = 997
		Me._ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_16, CType(16, Short))
		Me._ctlLine_16.Location = New System.Drawing.Point(302, 136)
		Me._ctlLine_16.Name = "_ctlLine_16"
		Me._ctlLine_16.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_16.TabIndex = 998
		Me._ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_17, CType(17, Short))
		Me._ctlLine_17.Location = New System.Drawing.Point(0, 184)
		Me._ctlLine_17.Name = "_ctlLine_17"
		Me._ctlLine_17.Size = New System.Drawing.Size(303, 1)
		Me._ctlLine_17.TabIndex = 999
		Me._ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_18, CType(18, Short))
		Me._ctlLine_18.Location = New System.Drawing.Point(302, 40)
		Me._ctlLine_18.Name = "_ctlLine_18"
		Me._ctlLine_18.Size = New System.Drawing.Size(466, 1)
		Me._ctlLine_18.TabIndex = 1000
		Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_19, CType(19, Short))
		Me._ctlLine_19.Location = New System.Drawing.Point(302, 40)
		Me._ctlLine_19.Name = "_ctlLine_19"
		Me._ctlLine_19.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_19.TabIndex = 1001
		Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_20, CType(20, Short))
		Me._ctlLine_20.Location = New System.Drawing.Point(302, 88)
		Me._ctlLine_20.Name = "_ctlLine_20"
		Me._ctlLine_20.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_20.TabIndex = 1002
		Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_21, CType(21, Short))
		Me._ctlLine_21.Location = New System.Drawing.Point(302, 136)
		Me._ctlLine_21.Name = "_ctlLine_21"
		Me._ctlLine_21.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_21.TabIndex = 1003
		Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_22, CType(22, Short))
		Me._ctlLine_22.Location = New System.Drawing.Point(768, 40)
		Me._ctlLine_22.Name = "_ctlLine_22"
		Me._ctlLine_22.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_22.TabIndex = 1004
		Me._ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_23, CType(23, Short))
		Me._ctlLine_23.Location = New System.Drawing.Point(768, 88)
		Me._ctlLine_23.Name = "_ctlLine_23"
		Me._ctlLine_23.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_23.TabIndex = 1005
		Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_24, CType(24, Short))
		Me._ctlLine_24.Location = New System.Drawing.Point(768, 136)
		Me._ctlLine_24.Name = "_ctlLine_24"
		Me._ctlLine_24.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_24.TabIndex = 1006
		Me._ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_26, CType(26, Short))
		Me._ctlLine_26.Location = New System.Drawing.Point(605, 56)
		Me._ctlLine_26.Name = "_ctlLine_26"
		Me._ctlLine_26.Size = New System.Drawing.Size(164, 1)
		Me._ctlLine_26.TabIndex = 1007
		Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_27, CType(27, Short))
		Me._ctlLine_27.Location = New System.Drawing.Point(605, 56)
		Me._ctlLine_27.Name = "_ctlLine_27"
		Me._ctlLine_27.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_27.TabIndex = 1008
		Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_28, CType(28, Short))
		Me._ctlLine_28.Location = New System.Drawing.Point(768, 56)
		Me._ctlLine_28.Name = "_ctlLine_28"
		Me._ctlLine_28.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_28.TabIndex = 1009
		Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_29, CType(29, Short))
		Me._ctlLine_29.Location = New System.Drawing.Point(605, 88)
		Me._ctlLine_29.Name = "_ctlLine_29"
		Me._ctlLine_29.Size = New System.Drawing.Size(164, 1)
		Me._ctlLine_29.TabIndex = 1010
		Me._ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_30, CType(30, Short))
		Me._ctlLine_30.Location = New System.Drawing.Point(605, 88)
		Me._ctlLine_30.Name = "_ctlLine_30"
		Me._ctlLine_30.Size = New System.Drawing.Size(164, 1)
		Me._ctlLine_30.TabIndex = 1011
		Me._ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_31, CType(31, Short))
		Me._ctlLine_31.Location = New System.Drawing.Point(605, 88)
		Me._ctlLine_31.Name = "_ctlLine_31"
		Me._ctlLine_31.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_31.TabIndex = 1012
		Me._ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_32, CType(32, Short))
		Me._ctlLine_32.Location = New System.Drawing.Point(768, 88)
		Me._ctlLine_32.Name = "_ctlLine_32"
		Me._ctlLine_32.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_32.TabIndex = 1013
		Me._ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_33, CType(33, Short))
		Me._ctlLine_33.Location = New System.Drawing.Point(605, 120)
		Me._ctlLine_33.Name = "_ctlLine_33"
	End Sub
#End Region 
End Class
