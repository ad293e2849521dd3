Partial Class frmWorkP2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart14()
		Me._ctlLabel_618.Name = "_ctlLabel_618"
		Me._ctlLabel_618.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_618.Size = New System.Drawing.Size(709, 12)
		Me._ctlLabel_618.TabIndex = 594
		Me._ctlLabel_618.Text = "OR STATEMENT OF CLAIM CONTAINING ANY MATERIALLY FALSE INFORMATION, OR CONCEALS F" &
    "OR THE PURPOSE OF MISLEADING, INFORMATION CON-"
		Me._ctlLabel_619.AutoSize = True
		Me._ctlLabel_619.BackColor = System.Drawing.Color.White
		Me._ctlLabel_619.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_619.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_619.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_619, CType(619, Short))
		Me._ctlLabel_619.Location = New System.Drawing.Point(29, 829)
		Me._ctlLabel_619.Name = "_ctlLabel_619"
		Me._ctlLabel_619.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_619.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_619.TabIndex = 595
		Me._ctlLabel_620.AutoSize = True
		Me._ctlLabel_620.BackColor = System.Drawing.Color.White
		Me._ctlLabel_620.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_620.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_620.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_620, CType(620, Short))
		Me._ctlLabel_620.Location = New System.Drawing.Point(91, 829)
		Me._ctlLabel_620.Name = "_ctlLabel_620"
		Me._ctlLabel_620.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_620.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_620.TabIndex = 596
		Me._ctlLabel_621.AutoSize = True
		Me._ctlLabel_621.BackColor = System.Drawing.Color.White
		Me._ctlLabel_621.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_621.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_621.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_621, CType(621, Short))
		Me._ctlLabel_621.Location = New System.Drawing.Point(108, 829)
		Me._ctlLabel_621.Name = "_ctlLabel_621"
		Me._ctlLabel_621.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_621.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_621.TabIndex = 597
		Me._ctlLabel_622.AutoSize = True
		Me._ctlLabel_622.BackColor = System.Drawing.Color.White
		Me._ctlLabel_622.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_622.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_622.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_622, CType(622, Short))
		Me._ctlLabel_622.Location = New System.Drawing.Point(143, 829)
		Me._ctlLabel_622.Name = "_ctlLabel_622"
		Me._ctlLabel_622.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_622.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_622.TabIndex = 598
		Me._ctlLabel_623.AutoSize = True
		Me._ctlLabel_623.BackColor = System.Drawing.Color.White
		Me._ctlLabel_623.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_623.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_623.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_623, CType(623, Short))
		Me._ctlLabel_623.Location = New System.Drawing.Point(208, 829)
		Me._ctlLabel_623.Name = "_ctlLabel_623"
		Me._ctlLabel_623.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_623.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_623.TabIndex = 599
		Me._ctlLabel_624.AutoSize = True
		Me._ctlLabel_624.BackColor = System.Drawing.Color.White
		Me._ctlLabel_624.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_624.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_624.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_624, CType(624, Short))
		Me._ctlLabel_624.Location = New System.Drawing.Point(233, 829)
		Me._ctlLabel_624.Name = "_ctlLabel_624"
		Me._ctlLabel_624.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_624.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_624.TabIndex = 600
		Me._ctlLabel_625.AutoSize = True
		Me._ctlLabel_625.BackColor = System.Drawing.Color.White
		Me._ctlLabel_625.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_625.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_625.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_625, CType(625, Short))
		Me._ctlLabel_625.Location = New System.Drawing.Point(298, 829)
		Me._ctlLabel_625.Name = "_ctlLabel_625"
		Me._ctlLabel_625.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_625.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_625.TabIndex = 601
		Me._ctlLabel_626.AutoSize = True
		Me._ctlLabel_626.BackColor = System.Drawing.Color.White
		Me._ctlLabel_626.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_626.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_626.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_626, CType(626, Short))
		Me._ctlLabel_626.Location = New System.Drawing.Point(331, 829)
		Me._ctlLabel_626.Name = "_ctlLabel_626"
		Me._ctlLabel_626.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_626.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_626.TabIndex = 602
		Me._ctlLabel_627.AutoSize = True
		Me._ctlLabel_627.BackColor = System.Drawing.Color.White
		Me._ctlLabel_627.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_627.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_627.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_627, CType(627, Short))
		Me._ctlLabel_627.Location = New System.Drawing.Point(399, 829)
		Me._ctlLabel_627.Name = "_ctlLabel_627"
		Me._ctlLabel_627.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_627.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_627.TabIndex = 603
		Me._ctlLabel_628.AutoSize = True
		Me._ctlLabel_628.BackColor = System.Drawing.Color.White
		Me._ctlLabel_628.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_628.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_628.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_628, CType(628, Short))
		Me._ctlLabel_628.Location = New System.Drawing.Point(406, 829)
		Me._ctlLabel_628.Name = "_ctlLabel_628"
		Me._ctlLabel_628.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_628.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_628.TabIndex = 604
		Me._ctlLabel_629.AutoSize = True
		Me._ctlLabel_629.BackColor = System.Drawing.Color.White
		Me._ctlLabel_629.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_629.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_629.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_629, CType(629, Short))
		Me._ctlLabel_629.Location = New System.Drawing.Point(425, 829)
		Me._ctlLabel_629.Name = "_ctlLabel_629"
		Me._ctlLabel_629.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_629.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_629.TabIndex = 605
		Me._ctlLabel_630.AutoSize = True
		Me._ctlLabel_630.BackColor = System.Drawing.Color.White
		Me._ctlLabel_630.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_630.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_630.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_630, CType(630, Short))
		Me._ctlLabel_630.Location = New System.Drawing.Point(481, 829)
		Me._ctlLabel_630.Name = "_ctlLabel_630"
		Me._ctlLabel_630.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_630.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_630.TabIndex = 606
		Me._ctlLabel_631.AutoSize = True
		Me._ctlLabel_631.BackColor = System.Drawing.Color.White
		Me._ctlLabel_631.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_631.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_631.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_631, CType(631, Short))
		Me._ctlLabel_631.Location = New System.Drawing.Point(504, 829)
		Me._ctlLabel_631.Name = "_ctlLabel_631"
		Me._ctlLabel_631.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_631.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_631.TabIndex = 607
		Me._ctlLabel_632.AutoSize = True
		Me._ctlLabel_632.BackColor = System.Drawing.Color.White
		Me._ctlLabel_632.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_632.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_632.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_632, CType(632, Short))
		Me._ctlLabel_632.Location = New System.Drawing.Point(527, 829)
		Me._ctlLabel_632.Name = "_ctlLabel_632"
		Me._ctlLabel_632.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_632.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_632.TabIndex = 608
		Me._ctlLabel_633.AutoSize = True
		Me._ctlLabel_633.BackColor = System.Drawing.Color.White
		Me._ctlLabel_633.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_633.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_633.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_633, CType(633, Short))
		Me._ctlLabel_633.Location = New System.Drawing.Point(575, 829)
		Me._ctlLabel_633.Name = "_ctlLabel_633"
		Me._ctlLabel_633.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_633.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_633.TabIndex = 609
		Me._ctlLabel_634.AutoSize = True
		Me._ctlLabel_634.BackColor = System.Drawing.Color.White
		Me._ctlLabel_634.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_634.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_634.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_634, CType(634, Short))
		Me._ctlLabel_634.Location = New System.Drawing.Point(593, 829)
		Me._ctlLabel_634.Name = "_ctlLabel_634"
		Me._ctlLabel_634.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_634.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_634.TabIndex = 610
		Me._ctlLabel_635.AutoSize = True
		Me._ctlLabel_635.BackColor = System.Drawing.Color.White
		Me._ctlLabel_635.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_635.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_635.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_635, CType(635, Short))
		Me._ctlLabel_635.Location = New System.Drawing.Point(656, 829)
		Me._ctlLabel_635.Name = "_ctlLabel_635"
		Me._ctlLabel_635.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_635.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_635.TabIndex = 611
		Me._ctlLabel_636.AutoSize = True
		Me._ctlLabel_636.BackColor = System.Drawing.Color.White
		Me._ctlLabel_636.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_636.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_636.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_636, CType(636, Short))
		Me._ctlLabel_636.Location = New System.Drawing.Point(727, 829)
		Me._ctlLabel_636.Name = "_ctlLabel_636"
		Me._ctlLabel_636.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_636.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_636.TabIndex = 612
		Me._ctlLabel_637.AutoSize = True
		Me._ctlLabel_637.BackColor = System.Drawing.Color.White
		Me._ctlLabel_637.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_637.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_637.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_637, CType(637, Short))
		Me._ctlLabel_637.Location = New System.Drawing.Point(749, 829)
		Me._ctlLabel_637.Name = "_ctlLabel_637"
		Me._ctlLabel_637.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_637.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_637.TabIndex = 613
		Me._ctlLabel_638.AutoSize = True
		Me._ctlLabel_638.BackColor = System.Drawing.Color.White
		Me._ctlLabel_638.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_638.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_638.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_638, CType(638, Short))
		Me._ctlLabel_638.Location = New System.Drawing.Point(14, 840)
		Me._ctlLabel_638.Name = "_ctlLabel_638"
		Me._ctlLabel_638.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_638.Size = New System.Drawing.Size(711, 12)
		Me._ctlLabel_638.TabIndex = 614
		Me._ctlLabel_638.Text = "CERNING ANY FACT MATERIAL THERETO COMMITS A FRAUDULENT INSURANCE ACT, WHICH IS A " &
    "CRIME AND SUBJECTS THE PERSON TO CRIMINAL AND "
		Me._ctlLabel_639.AutoSize = True
		Me._ctlLabel_639.BackColor = System.Drawing.Color.White
		Me._ctlLabel_639.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_639.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_639.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_639, CType(639, Short))
		Me._ctlLabel_639.Location = New System.Drawing.Point(56, 839)
		Me._ctlLabel_639.Name = "_ctlLabel_639"
		Me._ctlLabel_639.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_639.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_639.TabIndex = 615
		Me._ctlLabel_640.AutoSize = True
		Me._ctlLabel_640.BackColor = System.Drawing.Color.White
		Me._ctlLabel_640.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_640.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_640.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_640, CType(640, Short))
		Me._ctlLabel_640.Location = New System.Drawing.Point(81, 839)
		Me._ctlLabel_640.Name = "_ctlLabel_640"
		Me._ctlLabel_640.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_640.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_640.TabIndex = 616
		Me._ctlLabel_641.AutoSize = True
		Me._ctlLabel_641.BackColor = System.Drawing.Color.White
		Me._ctlLabel_641.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_641.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_641.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_641, CType(641, Short))
		Me._ctlLabel_641.Location = New System.Drawing.Point(110, 839)
		Me._ctlLabel_641.Name = "_ctlLabel_641"
		Me._ctlLabel_641.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_641.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_641.TabIndex = 617
		Me._ctlLabel_642.AutoSize = True
		Me._ctlLabel_642.BackColor = System.Drawing.Color.White
		Me._ctlLabel_642.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_642.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_642.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_642, CType(642, Short))
		Me._ctlLabel_642.Location = New System.Drawing.Point(162, 839)
		Me._ctlLabel_642.Name = "_ctlLabel_642"
		Me._ctlLabel_642.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_642.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_642.TabIndex = 618
		Me._ctlLabel_643.AutoSize = True
		Me._ctlLabel_643.BackColor = System.Drawing.Color.White
		Me._ctlLabel_643.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_643.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_643.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_643, CType(643, Short))
		Me._ctlLabel_643.Location = New System.Drawing.Point(206, 839)
		Me._ctlLabel_643.Name = "_ctlLabel_643"
		Me._ctlLabel_643.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_643.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_643.TabIndex = 619
		Me._ctlLabel_644.AutoSize = True
		Me._ctlLabel_644.BackColor = System.Drawing.Color.White
		Me._ctlLabel_644.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_644.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_644.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_644, CType(644, Short))
		Me._ctlLabel_644.Location = New System.Drawing.Point(213, 839)
		Me._ctlLabel_644.Name = "_ctlLabel_644"
		Me._ctlLabel_644.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_644.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_644.TabIndex = 620
		Me._ctlLabel_645.AutoSize = True
		Me._ctlLabel_645.BackColor = System.Drawing.Color.White
		Me._ctlLabel_645.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_645.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_645.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_645, CType(645, Short))
		Me._ctlLabel_645.Location = New System.Drawing.Point(263, 839)
		Me._ctlLabel_645.Name = "_ctlLabel_645"
		Me._ctlLabel_645.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_645.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_645.TabIndex = 621
		Me._ctlLabel_646.AutoSize = True
		Me._ctlLabel_646.BackColor = System.Drawing.Color.White
		Me._ctlLabel_646.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_646.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_646.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_646, CType(646, Short))
		Me._ctlLabel_646.Location = New System.Drawing.Point(274, 839)
		Me._ctlLabel_646.Name = "_ctlLabel_646"
		Me._ctlLabel_646.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_646.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_646.TabIndex = 622
		Me._ctlLabel_647.AutoSize = True
		Me._ctlLabel_647.BackColor = System.Drawing.Color.White
		Me._ctlLabel_647.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_647.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_647.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_647, CType(647, Short))
		Me._ctlLabel_647.Location = New System.Drawing.Point(341, 839)
		Me._ctlLabel_647.Name = "_ctlLabel_647"
		Me._ctlLabel_647.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_647.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_647.TabIndex = 623
		Me._ctlLabel_648.AutoSize = True
		Me._ctlLabel_648.BackColor = System.Drawing.Color.White
		Me._ctlLabel_648.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_648.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_648.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_648, CType(648, Short))
		Me._ctlLabel_648.Location = New System.Drawing.Point(400, 839)
		Me._ctlLabel_648.Name = "_ctlLabel_648"
		Me._ctlLabel_648.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_648.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_648.TabIndex = 624
		Me._ctlLabel_649.AutoSize = True
		Me._ctlLabel_649.BackColor = System.Drawing.Color.White
		Me._ctlLabel_649.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_649.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_649.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_649, CType(649, Short))
		Me._ctlLabel_649.Location = New System.Drawing.Point(420, 839)
		Me._ctlLabel_649.Name = "_ctlLabel_649"
		Me._ctlLabel_649.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_649.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_649.TabIndex = 625
		Me._ctlLabel_650.AutoSize = True
		Me._ctlLabel_650.BackColor = System.Drawing.Color.White
		Me._ctlLabel_650.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_650.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_650.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_650, CType(650, Short))
		Me._ctlLabel_650.Location = New System.Drawing.Point(427, 839)
		Me._ctlLabel_650.Name = "_ctlLabel_650"
		Me._ctlLabel_650.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_650.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_650.TabIndex = 626
		Me._ctlLabel_651.AutoSize = True
		Me._ctlLabel_651.BackColor = System.Drawing.Color.White
		Me._ctlLabel_651.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_651.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_651.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_651, CType(651, Short))
		Me._ctlLabel_651.Location = New System.Drawing.Point(464, 839)
		Me._ctlLabel_651.Name = "_ctlLabel_651"
		Me._ctlLabel_651.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_651.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_651.TabIndex = 627
		Me._ctlLabel_652.AutoSize = True
		Me._ctlLabel_652.BackColor = System.Drawing.Color.White
		Me._ctlLabel_652.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_652.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_652.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_652, CType(652, Short))
		Me._ctlLabel_652.Location = New System.Drawing.Point(477, 839)
		Me._ctlLabel_652.Name = "_ctlLabel_652"
		Me._ctlLabel_652.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_652.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_652.TabIndex = 628
		Me._ctlLabel_653.AutoSize = True
		Me._ctlLabel_653.BackColor = System.Drawing.Color.White
		Me._ctlLabel_653.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_653.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_653.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_653, CType(653, Short))
		Me._ctlLabel_653.Location = New System.Drawing.Point(488, 839)
		Me._ctlLabel_653.Name = "_ctlLabel_653"
		Me._ctlLabel_653.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_653.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_653.TabIndex = 629
		Me._ctlLabel_654.AutoSize = True
		Me._ctlLabel_654.BackColor = System.Drawing.Color.White
		Me._ctlLabel_654.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_654.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_654.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_654, CType(654, Short))
		Me._ctlLabel_654.Location = New System.Drawing.Point(521, 839)
		Me._ctlLabel_654.Name = "_ctlLabel_654"
		Me._ctlLabel_654.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_654.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_654.TabIndex = 630
		Me._ctlLabel_655.AutoSize = True
		Me._ctlLabel_655.BackColor = System.Drawing.Color.White
		Me._ctlLabel_655.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_655.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_655.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_655, CType(655, Short))
		Me._ctlLabel_655.Location = New System.Drawing.Point(546, 839)
		Me._ctlLabel_655.Name = "_ctlLabel_655"
		Me._ctlLabel_655.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_655.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_655.TabIndex = 631
		Me._ctlLabel_656.AutoSize = True
		Me._ctlLabel_656.BackColor = System.Drawing.Color.White
		Me._ctlLabel_656.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_656.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_656.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_656, CType(656, Short))
		Me._ctlLabel_656.Location = New System.Drawing.Point(599, 839)
		Me._ctlLabel_656.Name = "_ctlLabel_656"
		Me._ctlLabel_656.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_656.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_656.TabIndex = 632
		Me._ctlLabel_657.AutoSize = True
		Me._ctlLabel_657.BackColor = System.Drawing.Color.White
		Me._ctlLabel_657.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_657.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_657.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_657, CType(657, Short))
		Me._ctlLabel_657.Location = New System.Drawing.Point(622, 839)
		Me._ctlLabel_657.Name = "_ctlLabel_657"
		Me._ctlLabel_657.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_657.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_657.TabIndex = 633
		Me._ctlLabel_658.AutoSize = True
		Me._ctlLabel_658.BackColor = System.Drawing.Color.White
		Me._ctlLabel_658.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_658.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_658.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_658, CType(658, Short))
		Me._ctlLabel_658.Location = New System.Drawing.Point(664, 839)
		Me._ctlLabel_658.Name = "_ctlLabel_658"
		Me._ctlLabel_658.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_658.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_658.TabIndex = 634
		Me._ctlLabel_659.AutoSize = True
		Me._ctlLabel_659.BackColor = System.Drawing.Color.White
		Me._ctlLabel_659.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_659.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_659.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_659, CType(659, Short))
		Me._ctlLabel_659.Location = New System.Drawing.Point(681, 839)
		Me._ctlLabel_659.Name = "_ctlLabel_659"
		Me._ctlLabel_659.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_659.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_659.TabIndex = 635
		Me._ctlLabel_660.AutoSize = True
		Me._ctlLabel_660.BackColor = System.Drawing.Color.White
		Me._ctlLabel_660.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_660.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_660.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_660, CType(660, Short))
		Me._ctlLabel_660.Location = New System.Drawing.Point(732, 839)
		Me._ctlLabel_660.Name = "_ctlLabel_660"
		Me._ctlLabel_660.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_660.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_660.TabIndex = 636
		Me._ctlLabel_661.AutoSize = True
		Me._ctlLabel_661.BackColor = System.Drawing.Color.White
		Me._ctlLabel_661.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_661.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_661.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_661, CType(661, Short))
		Me._ctlLabel_661.Location = New System.Drawing.Point(11, 849)
		Me._ctlLabel_661.Name = "_ctlLabel_661"
		Me._ctlLabel_661.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_661.Size = New System.Drawing.Size(812, 13)
		Me._ctlLabel_661.TabIndex = 637
		Me._ctlLabel_661.Text = "[NY: SUBSTANTIAL] CIVIL PENALTIES. (NOT APPLICABLE IN CO, HI, NE OH, OK, OR VT; " &
    "IN DC, LA, ME, TN AND VA. INSURANCE BENEFITS MAY ALSO BE DENIED)."
		Me._ctlLabel_662.AutoSize = True
		Me._ctlLabel_662.BackColor = System.Drawing.Color.White
		Me._ctlLabel_662.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_662.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_662.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_662, CType(662, Short))
		Me._ctlLabel_662.Location = New System.Drawing.Point(14, 848)
		Me._ctlLabel_662.Name = "_ctlLabel_662"
		Me._ctlLabel_662.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_662.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_662.TabIndex = 638
		Me._ctlLabel_663.AutoSize = True
		Me._ctlLabel_663.BackColor = System.Drawing.Color.White
		Me._ctlLabel_663.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_663.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_663.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_663, CType(663, Short))
		Me._ctlLabel_663.Location = New System.Drawing.Point(28, 848)
		Me._ctlLabel_663.Name = "_ctlLabel_663"
		Me._ctlLabel_663.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_663.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_663.TabIndex = 639
		Me._ctlLabel_664.AutoSize = True
		Me._ctlLabel_664.BackColor = System.Drawing.Color.White
		Me._ctlLabel_664.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_664.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_664.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_664, CType(664, Short))
		Me._ctlLabel_664.Location = New System.Drawing.Point(34, 848)
		Me._ctlLabel_664.Name = "_ctlLabel_664"
		Me._ctlLabel_664.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_664.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_664.TabIndex = 640
		Me._ctlLabel_665.AutoSize = True
		Me._ctlLabel_665.BackColor = System.Drawing.Color.White
		Me._ctlLabel_665.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_665.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_665.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_665, CType(665, Short))
		Me._ctlLabel_665.Location = New System.Drawing.Point(100, 848)
		Me._ctlLabel_665.Name = "_ctlLabel_665"
		Me._ctlLabel_665.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_665.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_665.TabIndex = 641
		Me._ctlLabel_666.AutoSize = True
		Me._ctlLabel_666.BackColor = System.Drawing.Color.White
		Me._ctlLabel_666.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_666.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_666.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_666, CType(666, Short))
		Me._ctlLabel_666.Location = New System.Drawing.Point(107, 848)
		Me._ctlLabel_666.Name = "_ctlLabel_666"
		Me._ctlLabel_666.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_666.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_666.TabIndex = 642
		Me._ctlLabel_667.AutoSize = True
		Me._ctlLabel_667.BackColor = System.Drawing.Color.White
		Me._ctlLabel_667.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_667.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_667.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_667, CType(667, Short))
		Me._ctlLabel_667.Location = New System.Drawing.Point(134, 848)
		Me._ctlLabel_667.Name = "_ctlLabel_667"
		Me._ctlLabel_667.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_667.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_667.TabIndex = 643
		Me._ctlLabel_668.AutoSize = True
		Me._ctlLabel_668.BackColor = System.Drawing.Color.White
		Me._ctlLabel_668.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_668.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_668.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_668, CType(668, Short))
		Me._ctlLabel_668.Location = New System.Drawing.Point(184, 848)
		Me._ctlLabel_668.Name = "_ctlLabel_668"
		Me._ctlLabel_668.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_668.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_668.TabIndex = 644
		Me._ctlLabel_669.AutoSize = True
		Me._ctlLabel_669.BackColor = System.Drawing.Color.White
		Me._ctlLabel_669.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_669.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_669.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_669, CType(669, Short))
		Me._ctlLabel_669.Location = New System.Drawing.Point(191, 848)
		Me._ctlLabel_669.Name = "_ctlLabel_669"
		Me._ctlLabel_669.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_669.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_669.TabIndex = 645
		Me._ctlLabel_670.AutoSize = True
		Me._ctlLabel_670.BackColor = System.Drawing.Color.White
		Me._ctlLabel_670.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_670.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_670.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_670, CType(670, Short))
		Me._ctlLabel_670.Location = New System.Drawing.Point(194, 848)
		Me._ctlLabel_670.Name = "_ctlLabel_670"
		Me._ctlLabel_670.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_670.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_670.TabIndex = 646
		Me._ctlLabel_671.AutoSize = True
		Me._ctlLabel_671.BackColor = System.Drawing.Color.White
		Me._ctlLabel_671.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_671.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_671.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_671, CType(671, Short))
		Me._ctlLabel_671.Location = New System.Drawing.Point(218, 848)
		Me._ctlLabel_671.Name = "_ctlLabel_671"
		Me._ctlLabel_671.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_671.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_671.TabIndex = 647
		Me._ctlLabel_672.AutoSize = True
		Me._ctlLabel_672.BackColor = System.Drawing.Color.White
		Me._ctlLabel_672.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_672.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_672.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_672, CType(672, Short))
		Me._ctlLabel_672.Location = New System.Drawing.Point(277, 848)
		Me._ctlLabel_672.Name = "_ctlLabel_672"
		Me._ctlLabel_672.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_672.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_672.TabIndex = 648
		Me._ctlLabel_673.AutoSize = True
		Me._ctlLabel_673.BackColor = System.Drawing.Color.White
		Me._ctlLabel_673.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_673.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_673.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_673, CType(673, Short))
		Me._ctlLabel_673.Location = New System.Drawing.Point(290, 848)
		Me._ctlLabel_673.Name = "_ctlLabel_673"
		Me._ctlLabel_673.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_673.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_673.TabIndex = 649
		Me._ctlLabel_674.AutoSize = True
		Me._ctlLabel_674.BackColor = System.Drawing.Color.White
		Me._ctlLabel_674.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_674.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_674.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_674, CType(674, Short))
		Me._ctlLabel_674.Location = New System.Drawing.Point(304, 848)
		Me._ctlLabel_674.Name = "_ctlLabel_674"
		Me._ctlLabel_674.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_674.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_674.TabIndex = 650
		Me._ctlLabel_675.AutoSize = True
		Me._ctlLabel_675.BackColor = System.Drawing.Color.White
		Me._ctlLabel_675.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_675.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_675.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_675, CType(675, Short))
		Me._ctlLabel_675.Location = New System.Drawing.Point(311, 848)
		Me._ctlLabel_675.Name = "_ctlLabel_675"
		Me._ctlLabel_675.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_675.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_675.TabIndex = 651
		Me._ctlLabel_676.AutoSize = True
		Me._ctlLabel_676.BackColor = System.Drawing.Color.White
		Me._ctlLabel_676.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_676.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_676.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_676, CType(676, Short))
		Me._ctlLabel_676.Location = New System.Drawing.Point(320, 848)
		Me._ctlLabel_676.Name = "_ctlLabel_676"
		Me._ctlLabel_676.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_676.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_676.TabIndex = 652
		Me._ctlLabel_677.AutoSize = True
		Me._ctlLabel_677.BackColor = System.Drawing.Color.White
		Me._ctlLabel_677.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_677.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_677.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_677, CType(677, Short))
		Me._ctlLabel_677.Location = New System.Drawing.Point(327, 848)
		Me._ctlLabel_677.Name = "_ctlLabel_677"
		Me._ctlLabel_677.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_677.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_677.TabIndex = 653
		Me._ctlLabel_678.AutoSize = True
		Me._ctlLabel_678.BackColor = System.Drawing.Color.White
		Me._ctlLabel_678.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_678.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_678.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_678, CType(678, Short))
		Me._ctlLabel_678.Location = New System.Drawing.Point(339, 848)
		Me._ctlLabel_678.Name = "_ctlLabel_678"
		Me._ctlLabel_678.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_678.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_678.TabIndex = 654
		Me._ctlLabel_679.AutoSize = True
		Me._ctlLabel_679.BackColor = System.Drawing.Color.White
		Me._ctlLabel_679.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_679.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_679.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_679, CType(679, Short))
		Me._ctlLabel_679.Location = New System.Drawing.Point(346, 848)
		Me._ctlLabel_679.Name = "_ctlLabel_679"
		Me._ctlLabel_679.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_679.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_679.TabIndex = 655
		Me._ctlLabel_680.AutoSize = True
		Me._ctlLabel_680.BackColor = System.Drawing.Color.White
		Me._ctlLabel_680.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_680.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_680.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_680, CType(680, Short))
		Me._ctlLabel_680.Location = New System.Drawing.Point(360, 848)
		Me._ctlLabel_680.Name = "_ctlLabel_680"
		Me._ctlLabel_680.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_680.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_680.TabIndex = 656
		Me._ctlLabel_681.AutoSize = True
		Me._ctlLabel_681.BackColor = System.Drawing.Color.White
		Me._ctlLabel_681.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_681.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_681.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_681, CType(681, Short))
		Me._ctlLabel_681.Location = New System.Drawing.Point(366, 848)
		Me._ctlLabel_681.Name = "_ctlLabel_681"
		Me._ctlLabel_681.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_681.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_681.TabIndex = 657
		Me._ctlLabel_682.AutoSize = True
		Me._ctlLabel_682.BackColor = System.Drawing.Color.White
		Me._ctlLabel_682.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_682.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_682.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_682, CType(682, Short))
		Me._ctlLabel_682.Location = New System.Drawing.Point(380, 848)
		Me._ctlLabel_682.Name = "_ctlLabel_682"
		Me._ctlLabel_682.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_682.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_682.TabIndex = 658
		Me._ctlLabel_683.AutoSize = True
		Me._ctlLabel_683.BackColor = System.Drawing.Color.White
		Me._ctlLabel_683.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_683.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_683.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_683, CType(683, Short))
		Me._ctlLabel_683.Location = New System.Drawing.Point(387, 848)
		Me._ctlLabel_683.Name = "_ctlLabel_683"
		Me._ctlLabel_683.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_683.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_683.TabIndex = 659
		Me._ctlLabel_684.AutoSize = True
		Me._ctlLabel_684.BackColor = System.Drawing.Color.White
		Me._ctlLabel_684.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_684.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_684.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_684, CType(684, Short))
		Me._ctlLabel_684.Location = New System.Drawing.Point(400, 848)
		Me._ctlLabel_684.Name = "_ctlLabel_684"
		Me._ctlLabel_684.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_684.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_684.TabIndex = 660
		Me._ctlLabel_685.AutoSize = True
		Me._ctlLabel_685.BackColor = System.Drawing.Color.White
		Me._ctlLabel_685.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_685.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_685.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_685, CType(685, Short))
		Me._ctlLabel_685.Location = New System.Drawing.Point(406, 848)
		Me._ctlLabel_685.Name = "_ctlLabel_685"
		Me._ctlLabel_685.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_685.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_685.TabIndex = 661
		Me._ctlLabel_686.AutoSize = True
		Me._ctlLabel_686.BackColor = System.Drawing.Color.White
		Me._ctlLabel_686.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_686.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_686.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_686, CType(686, Short))
		Me._ctlLabel_686.Location = New System.Drawing.Point(420, 848)
		Me._ctlLabel_686.Name = "_ctlLabel_686"
		Me._ctlLabel_686.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_686.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_686.TabIndex = 662
		Me._ctlLabel_687.AutoSize = True
		Me._ctlLabel_687.BackColor = System.Drawing.Color.White
		Me._ctlLabel_687.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_687.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_687.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_687, CType(687, Short))
		Me._ctlLabel_687.Location = New System.Drawing.Point(426, 848)
		Me._ctlLabel_687.Name = "_ctlLabel_687"
		Me._ctlLabel_687.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_687.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_687.TabIndex = 663
		Me._ctlLabel_688.AutoSize = True
		Me._ctlLabel_688.BackColor = System.Drawing.Color.White
		Me._ctlLabel_688.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_688.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_688.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_688, CType(688, Short))
		Me._ctlLabel_688.Location = New System.Drawing.Point(439, 848)
		Me._ctlLabel_688.Name = "_ctlLabel_688"
		Me._ctlLabel_688.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_688.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_688.TabIndex = 664
		Me._ctlLabel_689.AutoSize = True
		Me._ctlLabel_689.BackColor = System.Drawing.Color.White
		Me._ctlLabel_689.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_689.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_689.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_689, CType(689, Short))
		Me._ctlLabel_689.Location = New System.Drawing.Point(452, 848)
		Me._ctlLabel_689.Name = "_ctlLabel_689"
		Me._ctlLabel_689.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_689.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_689.TabIndex = 665
		Me._ctlLabel_690.AutoSize = True
		Me._ctlLabel_690.BackColor = System.Drawing.Color.White
		Me._ctlLabel_690.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_690.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_690.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_690, CType(690, Short))
		Me._ctlLabel_690.Location = New System.Drawing.Point(459, 848)
		Me._ctlLabel_690.Name = "_ctlLabel_690"
		Me._ctlLabel_690.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_690.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_690.TabIndex = 666
		Me._ctlLabel_691.AutoSize = True
		Me._ctlLabel_691.BackColor = System.Drawing.Color.White
		Me._ctlLabel_691.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_691.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_691.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_691, CType(691, Short))
		Me._ctlLabel_691.Location = New System.Drawing.Point(471, 848)
		Me._ctlLabel_691.Name = "_ctlLabel_691"
		Me._ctlLabel_691.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_691.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_691.TabIndex = 667
		Me._ctlLabel_692.AutoSize = True
		Me._ctlLabel_692.BackColor = System.Drawing.Color.White
		Me._ctlLabel_692.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_692.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_692.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_692, CType(692, Short))
		Me._ctlLabel_692.Location = New System.Drawing.Point(477, 848)
		Me._ctlLabel_692.Name = "_ctlLabel_692"
		Me._ctlLabel_692.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_692.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_692.TabIndex = 668
		Me._ctlLabel_693.AutoSize = True
		Me._ctlLabel_693.BackColor = System.Drawing.Color.White
		Me._ctlLabel_693.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_693.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_693.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_693, CType(693, Short))
		Me._ctlLabel_693.Location = New System.Drawing.Point(495, 848)
		Me._ctlLabel_693.Name = "_ctlLabel_693"
		Me._ctlLabel_693.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_693.Size = New System.Drawing.Size(0, 13)
	End Sub
#End Region
End Class
