Partial Class frmHomeOwnerP2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart17()
        Me._ctlLabel_891.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_891.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_891, CType(891, Short))
        Me._ctlLabel_891.Location = New System.Drawing.Point(165, 806)
        Me._ctlLabel_891.Name = "_ctlLabel_891"
        Me._ctlLabel_891.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_891.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_891.TabIndex = 830
        Me._ctlLabel_892.AutoSize = True
        Me._ctlLabel_892.BackColor = System.Drawing.Color.White
        Me._ctlLabel_892.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_892.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_892.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_892, CType(892, Short))
        Me._ctlLabel_892.Location = New System.Drawing.Point(186, 806)
        Me._ctlLabel_892.Name = "_ctlLabel_892"
        Me._ctlLabel_892.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_892.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_892.TabIndex = 831
        Me._ctlLabel_893.AutoSize = True
        Me._ctlLabel_893.BackColor = System.Drawing.Color.White
        Me._ctlLabel_893.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_893.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_893.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_893, CType(893, Short))
        Me._ctlLabel_893.Location = New System.Drawing.Point(207, 806)
        Me._ctlLabel_893.Name = "_ctlLabel_893"
        Me._ctlLabel_893.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_893.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_893.TabIndex = 832
        Me._ctlLabel_894.AutoSize = True
        Me._ctlLabel_894.BackColor = System.Drawing.Color.White
        Me._ctlLabel_894.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_894.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_894.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_894, CType(894, Short))
        Me._ctlLabel_894.Location = New System.Drawing.Point(248, 806)
        Me._ctlLabel_894.Name = "_ctlLabel_894"
        Me._ctlLabel_894.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_894.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_894.TabIndex = 833
        Me._ctlLabel_895.AutoSize = True
        Me._ctlLabel_895.BackColor = System.Drawing.Color.White
        Me._ctlLabel_895.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_895.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_895.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_895, CType(895, Short))
        Me._ctlLabel_895.Location = New System.Drawing.Point(301, 806)
        Me._ctlLabel_895.Name = "_ctlLabel_895"
        Me._ctlLabel_895.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_895.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_895.TabIndex = 834
        Me._ctlLabel_896.AutoSize = True
        Me._ctlLabel_896.BackColor = System.Drawing.Color.White
        Me._ctlLabel_896.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_896.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_896.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_896, CType(896, Short))
        Me._ctlLabel_896.Location = New System.Drawing.Point(314, 806)
        Me._ctlLabel_896.Name = "_ctlLabel_896"
        Me._ctlLabel_896.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_896.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_896.TabIndex = 835
        Me._ctlLabel_897.AutoSize = True
        Me._ctlLabel_897.BackColor = System.Drawing.Color.White
        Me._ctlLabel_897.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_897.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_897.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_897, CType(897, Short))
        Me._ctlLabel_897.Location = New System.Drawing.Point(335, 806)
        Me._ctlLabel_897.Name = "_ctlLabel_897"
        Me._ctlLabel_897.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_897.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_897.TabIndex = 836
        Me._ctlLabel_898.AutoSize = True
        Me._ctlLabel_898.BackColor = System.Drawing.Color.White
        Me._ctlLabel_898.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_898.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_898.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_898, CType(898, Short))
        Me._ctlLabel_898.Location = New System.Drawing.Point(396, 806)
        Me._ctlLabel_898.Name = "_ctlLabel_898"
        Me._ctlLabel_898.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_898.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_898.TabIndex = 837
        Me._ctlLabel_899.AutoSize = True
        Me._ctlLabel_899.BackColor = System.Drawing.Color.White
        Me._ctlLabel_899.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_899.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_899.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_899, CType(899, Short))
        Me._ctlLabel_899.Location = New System.Drawing.Point(403, 806)
        Me._ctlLabel_899.Name = "_ctlLabel_899"
        Me._ctlLabel_899.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_899.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_899.TabIndex = 838
        Me._ctlLabel_900.AutoSize = True
        Me._ctlLabel_900.BackColor = System.Drawing.Color.White
        Me._ctlLabel_900.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_900.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_900.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_900, CType(900, Short))
        Me._ctlLabel_900.Location = New System.Drawing.Point(415, 806)
        Me._ctlLabel_900.Name = "_ctlLabel_900"
        Me._ctlLabel_900.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_900.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_900.TabIndex = 839
        Me._ctlLabel_901.AutoSize = True
        Me._ctlLabel_901.BackColor = System.Drawing.Color.White
        Me._ctlLabel_901.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_901.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_901.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_901, CType(901, Short))
        Me._ctlLabel_901.Location = New System.Drawing.Point(443, 806)
        Me._ctlLabel_901.Name = "_ctlLabel_901"
        Me._ctlLabel_901.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_901.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_901.TabIndex = 840
        Me._ctlLabel_902.AutoSize = True
        Me._ctlLabel_902.BackColor = System.Drawing.Color.White
        Me._ctlLabel_902.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_902.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_902.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_902, CType(902, Short))
        Me._ctlLabel_902.Location = New System.Drawing.Point(485, 806)
        Me._ctlLabel_902.Name = "_ctlLabel_902"
        Me._ctlLabel_902.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_902.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_902.TabIndex = 841
        Me._ctlLabel_903.AutoSize = True
        Me._ctlLabel_903.BackColor = System.Drawing.Color.White
        Me._ctlLabel_903.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_903.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_903.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_903, CType(903, Short))
        Me._ctlLabel_903.Location = New System.Drawing.Point(543, 806)
        Me._ctlLabel_903.Name = "_ctlLabel_903"
        Me._ctlLabel_903.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_903.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_903.TabIndex = 842
        Me._ctlLabel_904.AutoSize = True
        Me._ctlLabel_904.BackColor = System.Drawing.Color.White
        Me._ctlLabel_904.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_904.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_904.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_904, CType(904, Short))
        Me._ctlLabel_904.Location = New System.Drawing.Point(556, 806)
        Me._ctlLabel_904.Name = "_ctlLabel_904"
        Me._ctlLabel_904.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_904.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_904.TabIndex = 843
        Me._ctlLabel_905.AutoSize = True
        Me._ctlLabel_905.BackColor = System.Drawing.Color.White
        Me._ctlLabel_905.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_905.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_905.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_905, CType(905, Short))
        Me._ctlLabel_905.Location = New System.Drawing.Point(582, 806)
        Me._ctlLabel_905.Name = "_ctlLabel_905"
        Me._ctlLabel_905.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_905.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_905.TabIndex = 844
        Me._ctlLabel_906.AutoSize = True
        Me._ctlLabel_906.BackColor = System.Drawing.Color.White
        Me._ctlLabel_906.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_906.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_906.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_906, CType(906, Short))
        Me._ctlLabel_906.Location = New System.Drawing.Point(613, 806)
        Me._ctlLabel_906.Name = "_ctlLabel_906"
        Me._ctlLabel_906.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_906.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_906.TabIndex = 845
        Me._ctlLabel_907.AutoSize = True
        Me._ctlLabel_907.BackColor = System.Drawing.Color.White
        Me._ctlLabel_907.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_907.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_907.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_907, CType(907, Short))
        Me._ctlLabel_907.Location = New System.Drawing.Point(635, 806)
        Me._ctlLabel_907.Name = "_ctlLabel_907"
        Me._ctlLabel_907.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_907.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_907.TabIndex = 846
        Me._ctlLabel_908.AutoSize = True
        Me._ctlLabel_908.BackColor = System.Drawing.Color.White
        Me._ctlLabel_908.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_908.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_908.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_908, CType(908, Short))
        Me._ctlLabel_908.Location = New System.Drawing.Point(654, 806)
        Me._ctlLabel_908.Name = "_ctlLabel_908"
        Me._ctlLabel_908.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_908.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_908.TabIndex = 847
        Me._ctlLabel_909.AutoSize = True
        Me._ctlLabel_909.BackColor = System.Drawing.Color.White
        Me._ctlLabel_909.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_909.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_909.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_909, CType(909, Short))
        Me._ctlLabel_909.Location = New System.Drawing.Point(702, 806)
        Me._ctlLabel_909.Name = "_ctlLabel_909"
        Me._ctlLabel_909.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_909.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_909.TabIndex = 848
        Me._ctlLabel_910.AutoSize = True
        Me._ctlLabel_910.BackColor = System.Drawing.Color.White
        Me._ctlLabel_910.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_910.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_910.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_910, CType(910, Short))
        Me._ctlLabel_910.Location = New System.Drawing.Point(5, 819)
        Me._ctlLabel_910.Name = "_ctlLabel_910"
        Me._ctlLabel_910.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_910.Size = New System.Drawing.Size(590, 14)
        Me._ctlLabel_910.TabIndex = 849
        Me._ctlLabel_910.Text = "such information is available upon request. Contact your agent or broker for inst" & _
            "ruction on how to submit a request to us."
        Me._ctlLabel_911.AutoSize = True
        Me._ctlLabel_911.BackColor = System.Drawing.Color.White
        Me._ctlLabel_911.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_911.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_911.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_911, CType(911, Short))
        Me._ctlLabel_911.Location = New System.Drawing.Point(32, 819)
        Me._ctlLabel_911.Name = "_ctlLabel_911"
        Me._ctlLabel_911.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_911.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_911.TabIndex = 850
        Me._ctlLabel_912.AutoSize = True
        Me._ctlLabel_912.BackColor = System.Drawing.Color.White
        Me._ctlLabel_912.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_912.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_912.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_912, CType(912, Short))
        Me._ctlLabel_912.Location = New System.Drawing.Point(91, 819)
        Me._ctlLabel_912.Name = "_ctlLabel_912"
        Me._ctlLabel_912.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_912.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_912.TabIndex = 851
        Me._ctlLabel_913.AutoSize = True
        Me._ctlLabel_913.BackColor = System.Drawing.Color.White
        Me._ctlLabel_913.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_913.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_913.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_913, CType(913, Short))
        Me._ctlLabel_913.Location = New System.Drawing.Point(103, 819)
        Me._ctlLabel_913.Name = "_ctlLabel_913"
        Me._ctlLabel_913.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_913.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_913.TabIndex = 852
        Me._ctlLabel_914.AutoSize = True
        Me._ctlLabel_914.BackColor = System.Drawing.Color.White
        Me._ctlLabel_914.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_914.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_914.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_914, CType(914, Short))
        Me._ctlLabel_914.Location = New System.Drawing.Point(149, 819)
        Me._ctlLabel_914.Name = "_ctlLabel_914"
        Me._ctlLabel_914.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_914.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_914.TabIndex = 853
        Me._ctlLabel_915.AutoSize = True
        Me._ctlLabel_915.BackColor = System.Drawing.Color.White
        Me._ctlLabel_915.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_915.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_915.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_915, CType(915, Short))
        Me._ctlLabel_915.Location = New System.Drawing.Point(177, 819)
        Me._ctlLabel_915.Name = "_ctlLabel_915"
        Me._ctlLabel_915.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_915.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_915.TabIndex = 854
        Me._ctlLabel_916.AutoSize = True
        Me._ctlLabel_916.BackColor = System.Drawing.Color.White
        Me._ctlLabel_916.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_916.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_916.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_916, CType(916, Short))
        Me._ctlLabel_916.Location = New System.Drawing.Point(213, 819)
        Me._ctlLabel_916.Name = "_ctlLabel_916"
        Me._ctlLabel_916.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_916.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_916.TabIndex = 855
        Me._ctlLabel_917.AutoSize = True
        Me._ctlLabel_917.BackColor = System.Drawing.Color.White
        Me._ctlLabel_917.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_917.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_917.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_917, CType(917, Short))
        Me._ctlLabel_917.Location = New System.Drawing.Point(220, 819)
        Me._ctlLabel_917.Name = "_ctlLabel_917"
        Me._ctlLabel_917.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_917.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_917.TabIndex = 856
        Me._ctlLabel_918.AutoSize = True
        Me._ctlLabel_918.BackColor = System.Drawing.Color.White
        Me._ctlLabel_918.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_918.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_918.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_918, CType(918, Short))
        Me._ctlLabel_918.Location = New System.Drawing.Point(263, 819)
        Me._ctlLabel_918.Name = "_ctlLabel_918"
        Me._ctlLabel_918.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_918.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_918.TabIndex = 857
        Me._ctlLabel_919.AutoSize = True
        Me._ctlLabel_919.BackColor = System.Drawing.Color.White
        Me._ctlLabel_919.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_919.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_919.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_919, CType(919, Short))
        Me._ctlLabel_919.Location = New System.Drawing.Point(288, 819)
        Me._ctlLabel_919.Name = "_ctlLabel_919"
        Me._ctlLabel_919.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_919.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_919.TabIndex = 858
        Me._ctlLabel_920.AutoSize = True
        Me._ctlLabel_920.BackColor = System.Drawing.Color.White
        Me._ctlLabel_920.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_920.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_920.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_920, CType(920, Short))
        Me._ctlLabel_920.Location = New System.Drawing.Point(319, 819)
        Me._ctlLabel_920.Name = "_ctlLabel_920"
        Me._ctlLabel_920.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_920.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_920.TabIndex = 859
        Me._ctlLabel_921.AutoSize = True
        Me._ctlLabel_921.BackColor = System.Drawing.Color.White
        Me._ctlLabel_921.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_921.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_921.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_921, CType(921, Short))
        Me._ctlLabel_921.Location = New System.Drawing.Point(332, 819)
        Me._ctlLabel_921.Name = "_ctlLabel_921"
        Me._ctlLabel_921.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_921.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_921.TabIndex = 860
        Me._ctlLabel_922.AutoSize = True
        Me._ctlLabel_922.BackColor = System.Drawing.Color.White
        Me._ctlLabel_922.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_922.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_922.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_922, CType(922, Short))
        Me._ctlLabel_922.Location = New System.Drawing.Point(367, 819)
        Me._ctlLabel_922.Name = "_ctlLabel_922"
        Me._ctlLabel_922.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_922.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_922.TabIndex = 861
        Me._ctlLabel_923.AutoSize = True
        Me._ctlLabel_923.BackColor = System.Drawing.Color.White
        Me._ctlLabel_923.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_923.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_923.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_923, CType(923, Short))
        Me._ctlLabel_923.Location = New System.Drawing.Point(385, 819)
        Me._ctlLabel_923.Name = "_ctlLabel_923"
        Me._ctlLabel_923.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_923.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_923.TabIndex = 862
        Me._ctlLabel_924.AutoSize = True
        Me._ctlLabel_924.BackColor = System.Drawing.Color.White
        Me._ctlLabel_924.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_924.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_924.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_924, CType(924, Short))
        Me._ctlLabel_924.Location = New System.Drawing.Point(440, 819)
        Me._ctlLabel_924.Name = "_ctlLabel_924"
        Me._ctlLabel_924.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_924.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_924.TabIndex = 863
        Me._ctlLabel_925.AutoSize = True
        Me._ctlLabel_925.BackColor = System.Drawing.Color.White
        Me._ctlLabel_925.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_925.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_925.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_925, CType(925, Short))
        Me._ctlLabel_925.Location = New System.Drawing.Point(456, 819)
        Me._ctlLabel_925.Name = "_ctlLabel_925"
        Me._ctlLabel_925.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_925.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_925.TabIndex = 864
        Me._ctlLabel_926.AutoSize = True
        Me._ctlLabel_926.BackColor = System.Drawing.Color.White
        Me._ctlLabel_926.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_926.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_926.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_926, CType(926, Short))
        Me._ctlLabel_926.Location = New System.Drawing.Point(481, 819)
        Me._ctlLabel_926.Name = "_ctlLabel_926"
        Me._ctlLabel_926.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_926.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_926.TabIndex = 865
        Me._ctlLabel_927.AutoSize = True
        Me._ctlLabel_927.BackColor = System.Drawing.Color.White
        Me._ctlLabel_927.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_927.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_927.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_927, CType(927, Short))
        Me._ctlLabel_927.Location = New System.Drawing.Point(494, 819)
        Me._ctlLabel_927.Name = "_ctlLabel_927"
        Me._ctlLabel_927.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_927.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_927.TabIndex = 866
        Me._ctlLabel_928.AutoSize = True
        Me._ctlLabel_928.BackColor = System.Drawing.Color.White
        Me._ctlLabel_928.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_928.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_928.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_928, CType(928, Short))
        Me._ctlLabel_928.Location = New System.Drawing.Point(531, 819)
        Me._ctlLabel_928.Name = "_ctlLabel_928"
        Me._ctlLabel_928.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_928.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_928.TabIndex = 867
        Me._ctlLabel_929.AutoSize = True
        Me._ctlLabel_929.BackColor = System.Drawing.Color.White
        Me._ctlLabel_929.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_929.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_929.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_929, CType(929, Short))
        Me._ctlLabel_929.Location = New System.Drawing.Point(540, 819)
        Me._ctlLabel_929.Name = "_ctlLabel_929"
        Me._ctlLabel_929.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_929.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_929.TabIndex = 868
        Me._ctlLabel_930.AutoSize = True
        Me._ctlLabel_930.BackColor = System.Drawing.Color.White
        Me._ctlLabel_930.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_930.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_930.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_930, CType(930, Short))
        Me._ctlLabel_930.Location = New System.Drawing.Point(581, 819)
        Me._ctlLabel_930.Name = "_ctlLabel_930"
        Me._ctlLabel_930.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_930.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_930.TabIndex = 869
        Me._ctlLabel_931.AutoSize = True
        Me._ctlLabel_931.BackColor = System.Drawing.Color.White
        Me._ctlLabel_931.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_931.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_931.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_931, CType(931, Short))
        Me._ctlLabel_931.Location = New System.Drawing.Point(594, 819)
        Me._ctlLabel_931.Name = "_ctlLabel_931"
        Me._ctlLabel_931.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_931.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_931.TabIndex = 870
        Me._ctlLabel_932.AutoSize = True
        Me._ctlLabel_932.BackColor = System.Drawing.Color.White
        Me._ctlLabel_932.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_932.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_932.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_932, CType(932, Short))
        Me._ctlLabel_932.Location = New System.Drawing.Point(606, 819)
        Me._ctlLabel_932.Name = "_ctlLabel_932"
        Me._ctlLabel_932.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_932.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_932.TabIndex = 871
        Me._ctlLabel_933.AutoSize = True
        Me._ctlLabel_933.BackColor = System.Drawing.Color.White
        Me._ctlLabel_933.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_933.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_933.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_933, CType(933, Short))
        Me._ctlLabel_933.Location = New System.Drawing.Point(29, 835)
        Me._ctlLabel_933.Name = "_ctlLabel_933"
        Me._ctlLabel_933.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_933.Size = New System.Drawing.Size(667, 16)
        Me._ctlLabel_933.TabIndex = 872
        Me._ctlLabel_933.Text = "Copy of the notice of information practices( privacy ) has been given to the appl" & _
            "icant .( Not applicable in all states )"
        Me._ctlLabel_934.AutoSize = True
        Me._ctlLabel_934.BackColor = System.Drawing.Color.White
        Me._ctlLabel_934.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_934.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_934.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_934, CType(934, Short))
        Me._ctlLabel_934.Location = New System.Drawing.Point(65, 835)
        Me._ctlLabel_934.Name = "_ctlLabel_934"
        Me._ctlLabel_934.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_934.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_934.TabIndex = 873
        Me._ctlLabel_935.AutoSize = True
        Me._ctlLabel_935.BackColor = System.Drawing.Color.White
        Me._ctlLabel_935.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_935.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_935.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_935, CType(935, Short))
        Me._ctlLabel_935.Location = New System.Drawing.Point(82, 835)
        Me._ctlLabel_935.Name = "_ctlLabel_935"
        Me._ctlLabel_935.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_935.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_935.TabIndex = 874
        Me._ctlLabel_936.AutoSize = True
        Me._ctlLabel_936.BackColor = System.Drawing.Color.White
        Me._ctlLabel_936.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_936.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_936.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_936, CType(936, Short))
        Me._ctlLabel_936.Location = New System.Drawing.Point(106, 835)
        Me._ctlLabel_936.Name = "_ctlLabel_936"
        Me._ctlLabel_936.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_936.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_936.TabIndex = 875
        Me._ctlLabel_937.AutoSize = True
        Me._ctlLabel_937.BackColor = System.Drawing.Color.White
        Me._ctlLabel_937.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_937.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_937.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_937, CType(937, Short))
        Me._ctlLabel_937.Location = New System.Drawing.Point(148, 835)
        Me._ctlLabel_937.Name = "_ctlLabel_937"
        Me._ctlLabel_937.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_937.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_937.TabIndex = 876
        Me._ctlLabel_938.AutoSize = True
        Me._ctlLabel_938.BackColor = System.Drawing.Color.White
        Me._ctlLabel_938.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_938.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_938.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_938, CType(938, Short))
        Me._ctlLabel_938.Location = New System.Drawing.Point(165, 835)
        Me._ctlLabel_938.Name = "_ctlLabel_938"
        Me._ctlLabel_938.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_938.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_938.TabIndex = 877
        Me._ctlLabel_939.AutoSize = True
        Me._ctlLabel_939.BackColor = System.Drawing.Color.White
        Me._ctlLabel_939.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_939.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_939.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_939, CType(939, Short))
        Me._ctlLabel_939.Location = New System.Drawing.Point(240, 835)
        Me._ctlLabel_939.Name = "_ctlLabel_939"
        Me._ctlLabel_939.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_939.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_939.TabIndex = 878
        Me._ctlLabel_940.AutoSize = True
        Me._ctlLabel_940.BackColor = System.Drawing.Color.White
        Me._ctlLabel_940.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_940.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_940.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_940, CType(940, Short))
        Me._ctlLabel_940.Location = New System.Drawing.Point(299, 835)
        Me._ctlLabel_940.Name = "_ctlLabel_940"
        Me._ctlLabel_940.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_940.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_940.TabIndex = 879
        Me._ctlLabel_941.AutoSize = True
        Me._ctlLabel_941.BackColor = System.Drawing.Color.White
        Me._ctlLabel_941.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_941.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_941.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_941, CType(941, Short))
        Me._ctlLabel_941.Location = New System.Drawing.Point(304, 835)
        Me._ctlLabel_941.Name = "_ctlLabel_941"
        Me._ctlLabel_941.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_941.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_941.TabIndex = 880
        Me._ctlLabel_942.AutoSize = True
        Me._ctlLabel_942.BackColor = System.Drawing.Color.White
        Me._ctlLabel_942.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_942.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_942.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_942, CType(942, Short))
        Me._ctlLabel_942.Location = New System.Drawing.Point(348, 835)
        Me._ctlLabel_942.Name = "_ctlLabel_942"
        Me._ctlLabel_942.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_942.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_942.TabIndex = 881
        Me._ctlLabel_943.AutoSize = True
        Me._ctlLabel_943.BackColor = System.Drawing.Color.White
        Me._ctlLabel_943.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_943.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_943.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_943, CType(943, Short))
        Me._ctlLabel_943.Location = New System.Drawing.Point(357, 835)
        Me._ctlLabel_943.Name = "_ctlLabel_943"
        Me._ctlLabel_943.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_943.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_943.TabIndex = 882
        Me._ctlLabel_944.AutoSize = True
        Me._ctlLabel_944.BackColor = System.Drawing.Color.White
        Me._ctlLabel_944.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_944.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_944.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_944, CType(944, Short))
        Me._ctlLabel_944.Location = New System.Drawing.Point(383, 835)
        Me._ctlLabel_944.Name = "_ctlLabel_944"
        Me._ctlLabel_944.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_944.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_944.TabIndex = 883
        Me._ctlLabel_945.AutoSize = True
        Me._ctlLabel_945.BackColor = System.Drawing.Color.White
        Me._ctlLabel_945.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_945.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_945.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_945, CType(945, Short))
        Me._ctlLabel_945.Location = New System.Drawing.Point(417, 835)
        Me._ctlLabel_945.Name = "_ctlLabel_945"
        Me._ctlLabel_945.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_945.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_945.TabIndex = 884
        Me._ctlLabel_946.AutoSize = True
        Me._ctlLabel_946.BackColor = System.Drawing.Color.White
        Me._ctlLabel_946.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_946.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_946.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_946, CType(946, Short))
        Me._ctlLabel_946.Location = New System.Drawing.Point(455, 835)
        Me._ctlLabel_946.Name = "_ctlLabel_946"
        Me._ctlLabel_946.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_946.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_946.TabIndex = 885
        Me._ctlLabel_947.AutoSize = True
        Me._ctlLabel_947.BackColor = System.Drawing.Color.White
        Me._ctlLabel_947.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_947.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_947.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_947, CType(947, Short))
        Me._ctlLabel_947.Location = New System.Drawing.Point(472, 835)
        Me._ctlLabel_947.Name = "_ctlLabel_947"
        Me._ctlLabel_947.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_947.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_947.TabIndex = 886
        Me._ctlLabel_948.AutoSize = True
        Me._ctlLabel_948.BackColor = System.Drawing.Color.White
        Me._ctlLabel_948.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_948.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_948.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_948, CType(948, Short))
        Me._ctlLabel_948.Location = New System.Drawing.Point(496, 835)
        Me._ctlLabel_948.Name = "_ctlLabel_948"
        Me._ctlLabel_948.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_948.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_948.TabIndex = 887
        Me._ctlLabel_949.AutoSize = True
        Me._ctlLabel_949.BackColor = System.Drawing.Color.White
        Me._ctlLabel_949.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_949.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_949.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_949, CType(949, Short))
        Me._ctlLabel_949.Location = New System.Drawing.Point(551, 835)
        Me._ctlLabel_949.Name = "_ctlLabel_949"
        Me._ctlLabel_949.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_949.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_949.TabIndex = 888
        Me._ctlLabel_950.AutoSize = True
        Me._ctlLabel_950.BackColor = System.Drawing.Color.White
        Me._ctlLabel_950.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_950.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_950.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_950, CType(950, Short))
        Me._ctlLabel_950.Location = New System.Drawing.Point(560, 835)
        Me._ctlLabel_950.Name = "_ctlLabel_950"
        Me._ctlLabel_950.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_950.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_950.TabIndex = 889
        Me._ctlLabel_951.AutoSize = True
        Me._ctlLabel_951.BackColor = System.Drawing.Color.White
        Me._ctlLabel_951.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_951.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_951.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_951, CType(951, Short))
        Me._ctlLabel_951.Location = New System.Drawing.Point(564, 835)
        Me._ctlLabel_951.Name = "_ctlLabel_951"
        Me._ctlLabel_951.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_951.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_951.TabIndex = 890
        Me._ctlLabel_952.AutoSize = True
        Me._ctlLabel_952.BackColor = System.Drawing.Color.White
        Me._ctlLabel_952.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_952.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_952.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_952, CType(952, Short))
        Me._ctlLabel_952.Location = New System.Drawing.Point(591, 835)
        Me._ctlLabel_952.Name = "_ctlLabel_952"
        Me._ctlLabel_952.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_952.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_952.TabIndex = 891
        Me._ctlLabel_953.AutoSize = True
        Me._ctlLabel_953.BackColor = System.Drawing.Color.White
        Me._ctlLabel_953.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_953.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_953.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_953, CType(953, Short))
        Me._ctlLabel_953.Location = New System.Drawing.Point(656, 835)
        Me._ctlLabel_953.Name = "_ctlLabel_953"
        Me._ctlLabel_953.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_953.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_953.TabIndex = 892
        Me._ctlLabel_954.AutoSize = True
        Me._ctlLabel_954.BackColor = System.Drawing.Color.White
        Me._ctlLabel_954.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_954.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_954.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_954, CType(954, Short))
        Me._ctlLabel_954.Location = New System.Drawing.Point(672, 835)
        Me._ctlLabel_954.Name = "_ctlLabel_954"
        Me._ctlLabel_954.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_954.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_954.TabIndex = 893
        Me._ctlLabel_955.AutoSize = True
        Me._ctlLabel_955.BackColor = System.Drawing.Color.White
        Me._ctlLabel_955.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_955.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_955.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_955, CType(955, Short))
        Me._ctlLabel_955.Location = New System.Drawing.Point(690, 835)
        Me._ctlLabel_955.Name = "_ctlLabel_955"
        Me._ctlLabel_955.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_955.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_955.TabIndex = 894
        Me._ctlLabel_956.AutoSize = True
        Me._ctlLabel_956.BackColor = System.Drawing.Color.White
        Me._ctlLabel_956.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_956.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_956.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_956, CType(956, Short))
        Me._ctlLabel_956.Location = New System.Drawing.Point(727, 835)
        Me._ctlLabel_956.Name = "_ctlLabel_956"
        Me._ctlLabel_956.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_956.Size = New System.Drawing.Size(0, 16)
        Me._ctlLabel_956.TabIndex = 895
        Me._ctlLabel_957.AutoSize = True
        Me._ctlLabel_957.BackColor = System.Drawing.Color.White
        Me._ctlLabel_957.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_957.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_957.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_957, CType(957, Short))
        Me._ctlLabel_957.Location = New System.Drawing.Point(5, 853)
        Me._ctlLabel_957.Name = "_ctlLabel_957"
        Me._ctlLabel_957.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_957.Size = New System.Drawing.Size(767, 13)
        Me._ctlLabel_957.TabIndex = 896
        Me._ctlLabel_957.Text = "Any person who knowingly and with intent to defraud any insurance company or ano" & _
            "ther person files an application for insurance or statement of claim containing " & _
            ""
        Me._ctlLabel_958.AutoSize = True
        Me._ctlLabel_958.BackColor = System.Drawing.Color.White
        Me._ctlLabel_958.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_958.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_958.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_958, CType(958, Short))
        Me._ctlLabel_958.Location = New System.Drawing.Point(26, 853)
        Me._ctlLabel_958.Name = "_ctlLabel_958"
        Me._ctlLabel_958.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_958.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_958.TabIndex = 897
        Me._ctlLabel_959.AutoSize = True
        Me._ctlLabel_959.BackColor = System.Drawing.Color.White
        Me._ctlLabel_959.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_959.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_959.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_959, CType(959, Short))
        Me._ctlLabel_959.Location = New System.Drawing.Point(59, 853)
        Me._ctlLabel_959.Name = "_ctlLabel_959"
        Me._ctlLabel_959.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_959.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_959.TabIndex = 898
        Me._ctlLabel_960.AutoSize = True
        Me._ctlLabel_960.BackColor = System.Drawing.Color.White
        Me._ctlLabel_960.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_960.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_960.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_960, CType(960, Short))
        Me._ctlLabel_960.Location = New System.Drawing.Point(81, 853)
        Me._ctlLabel_960.Name = "_ctlLabel_960"
        Me._ctlLabel_960.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_960.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_960.TabIndex = 899
        Me._ctlLabel_961.AutoSize = True
        Me._ctlLabel_961.BackColor = System.Drawing.Color.White
        Me._ctlLabel_961.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_961.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_961.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_961, CType(961, Short))
        Me._ctlLabel_961.Location = New System.Drawing.Point(130, 853)
        Me._ctlLabel_961.Name = "_ctlLabel_961"
        Me._ctlLabel_961.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_961.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_961.TabIndex = 900
        Me._ctlLabel_962.AutoSize = True
        Me._ctlLabel_962.BackColor = System.Drawing.Color.White
        Me._ctlLabel_962.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_962.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_962.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_962, CType(962, Short))
        Me._ctlLabel_962.Location = New System.Drawing.Point(149, 853)
        Me._ctlLabel_962.Name = "_ctlLabel_962"
        Me._ctlLabel_962.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_962.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_962.TabIndex = 901
        Me._ctlLabel_963.AutoSize = True
        Me._ctlLabel_963.BackColor = System.Drawing.Color.White
        Me._ctlLabel_963.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_963.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_963.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_963, CType(963, Short))
        Me._ctlLabel_963.Location = New System.Drawing.Point(172, 853)
        Me._ctlLabel_963.Name = "_ctlLabel_963"
        Me._ctlLabel_963.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_963.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_963.TabIndex = 902
        Me._ctlLabel_964.AutoSize = True
        Me._ctlLabel_964.BackColor = System.Drawing.Color.White
        Me._ctlLabel_964.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_964.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_964.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_964, CType(964, Short))
        Me._ctlLabel_964.Location = New System.Drawing.Point(200, 853)
        Me._ctlLabel_964.Name = "_ctlLabel_964"
        Me._ctlLabel_964.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_964.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_964.TabIndex = 903
        Me._ctlLabel_965.AutoSize = True
        Me._ctlLabel_965.BackColor = System.Drawing.Color.White
        Me._ctlLabel_965.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_965.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_965.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_965, CType(965, Short))
        Me._ctlLabel_965.Location = New System.Drawing.Point(212, 853)
        Me._ctlLabel_965.Name = "_ctlLabel_965"
        Me._ctlLabel_965.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_965.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_965.TabIndex = 904
        Me._ctlLabel_966.AutoSize = True
	End Sub
#End Region 
End Class
