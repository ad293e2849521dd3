Partial Class frmGarageP1
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart14()
		Me._ctlLabel_436.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_436, CType(436, Short))
		Me._ctlLabel_436.Location = New System.Drawing.Point(184, 717)
		Me._ctlLabel_436.Name = "_ctlLabel_436"
		Me._ctlLabel_436.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_436.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_436.TabIndex = 590
		Me._ctlLabel_437.AutoSize = True
		Me._ctlLabel_437.BackColor = System.Drawing.Color.White
		Me._ctlLabel_437.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_437.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_437.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_437, CType(437, Short))
		Me._ctlLabel_437.Location = New System.Drawing.Point(189, 717)
		Me._ctlLabel_437.Name = "_ctlLabel_437"
		Me._ctlLabel_437.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_437.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_437.TabIndex = 591
		Me._ctlLabel_438.AutoSize = True
		Me._ctlLabel_438.BackColor = System.Drawing.Color.White
		Me._ctlLabel_438.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_438.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_438.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_438, CType(438, Short))
		Me._ctlLabel_438.Location = New System.Drawing.Point(197, 717)
		Me._ctlLabel_438.Name = "_ctlLabel_438"
		Me._ctlLabel_438.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_438.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_438.TabIndex = 592
		Me._ctlLabel_439.AutoSize = True
		Me._ctlLabel_439.BackColor = System.Drawing.Color.White
		Me._ctlLabel_439.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_439.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_439.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_439, CType(439, Short))
		Me._ctlLabel_439.Location = New System.Drawing.Point(226, 717)
		Me._ctlLabel_439.Name = "_ctlLabel_439"
		Me._ctlLabel_439.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_439.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_439.TabIndex = 593
		Me._ctlLabel_440.AutoSize = True
		Me._ctlLabel_440.BackColor = System.Drawing.Color.White
		Me._ctlLabel_440.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_440.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_440.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_440, CType(440, Short))
		Me._ctlLabel_440.Location = New System.Drawing.Point(296, 717)
		Me._ctlLabel_440.Name = "_ctlLabel_440"
		Me._ctlLabel_440.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_440.Size = New System.Drawing.Size(20, 10)
		Me._ctlLabel_440.TabIndex = 594
		Me._ctlLabel_440.Text = "SEX"
		Me._ctlLabel_441.AutoSize = True
		Me._ctlLabel_441.BackColor = System.Drawing.Color.White
		Me._ctlLabel_441.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_441.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_441.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_441, CType(441, Short))
		Me._ctlLabel_441.Location = New System.Drawing.Point(317, 720)
		Me._ctlLabel_441.Name = "_ctlLabel_441"
		Me._ctlLabel_441.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_441.Size = New System.Drawing.Size(25, 10)
		Me._ctlLabel_441.TabIndex = 595
		Me._ctlLabel_441.Text = "STAT"
		Me._ctlLabel_442.AutoSize = True
		Me._ctlLabel_442.BackColor = System.Drawing.Color.White
		Me._ctlLabel_442.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_442.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_442.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_442, CType(442, Short))
		Me._ctlLabel_442.Location = New System.Drawing.Point(355, 717)
		Me._ctlLabel_442.Name = "_ctlLabel_442"
		Me._ctlLabel_442.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_442.Size = New System.Drawing.Size(65, 10)
		Me._ctlLabel_442.TabIndex = 596
		Me._ctlLabel_442.Text = "DATE OF BIRTH"
		Me._ctlLabel_443.AutoSize = True
		Me._ctlLabel_443.BackColor = System.Drawing.Color.White
		Me._ctlLabel_443.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_443.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_443.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_443, CType(443, Short))
		Me._ctlLabel_443.Location = New System.Drawing.Point(379, 717)
		Me._ctlLabel_443.Name = "_ctlLabel_443"
		Me._ctlLabel_443.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_443.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_443.TabIndex = 597
		Me._ctlLabel_444.AutoSize = True
		Me._ctlLabel_444.BackColor = System.Drawing.Color.White
		Me._ctlLabel_444.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_444.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_444.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_444, CType(444, Short))
		Me._ctlLabel_444.Location = New System.Drawing.Point(392, 717)
		Me._ctlLabel_444.Name = "_ctlLabel_444"
		Me._ctlLabel_444.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_444.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_444.TabIndex = 598
		Me._ctlLabel_445.AutoSize = True
		Me._ctlLabel_445.BackColor = System.Drawing.Color.White
		Me._ctlLabel_445.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_445.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_445.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_445, CType(445, Short))
		Me._ctlLabel_445.Location = New System.Drawing.Point(435, 720)
		Me._ctlLabel_445.Name = "_ctlLabel_445"
		Me._ctlLabel_445.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_445.Size = New System.Drawing.Size(22, 10)
		Me._ctlLabel_445.TabIndex = 599
		Me._ctlLabel_445.Text = "EXP "
		Me._ctlLabel_446.AutoSize = True
		Me._ctlLabel_446.BackColor = System.Drawing.Color.White
		Me._ctlLabel_446.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_446.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_446.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_446, CType(446, Short))
		Me._ctlLabel_446.Location = New System.Drawing.Point(465, 720)
		Me._ctlLabel_446.Name = "_ctlLabel_446"
		Me._ctlLabel_446.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_446.Size = New System.Drawing.Size(17, 10)
		Me._ctlLabel_446.TabIndex = 600
		Me._ctlLabel_446.Text = "LIC"
		Me._ctlLabel_447.AutoSize = True
		Me._ctlLabel_447.BackColor = System.Drawing.Color.White
		Me._ctlLabel_447.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_447.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_447.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_447, CType(447, Short))
		Me._ctlLabel_447.Location = New System.Drawing.Point(496, 720)
		Me._ctlLabel_447.Name = "_ctlLabel_447"
		Me._ctlLabel_447.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_447.Size = New System.Drawing.Size(112, 10)
		Me._ctlLabel_447.TabIndex = 601
		Me._ctlLabel_447.Text = "SOCIAL SECURITY NUMBER"
		Me._ctlLabel_448.AutoSize = True
		Me._ctlLabel_448.BackColor = System.Drawing.Color.White
		Me._ctlLabel_448.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_448.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_448.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_448, CType(448, Short))
		Me._ctlLabel_448.Location = New System.Drawing.Point(527, 720)
		Me._ctlLabel_448.Name = "_ctlLabel_448"
		Me._ctlLabel_448.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_448.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_448.TabIndex = 602
		Me._ctlLabel_449.AutoSize = True
		Me._ctlLabel_449.BackColor = System.Drawing.Color.White
		Me._ctlLabel_449.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_449.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_449.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_449, CType(449, Short))
		Me._ctlLabel_449.Location = New System.Drawing.Point(568, 720)
		Me._ctlLabel_449.Name = "_ctlLabel_449"
		Me._ctlLabel_449.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_449.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_449.TabIndex = 603
		Me._ctlLabel_450.AutoSize = True
		Me._ctlLabel_450.BackColor = System.Drawing.Color.White
		Me._ctlLabel_450.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_450.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_450.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_450, CType(450, Short))
		Me._ctlLabel_450.Location = New System.Drawing.Point(619, 720)
		Me._ctlLabel_450.Name = "_ctlLabel_450"
		Me._ctlLabel_450.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_450.Size = New System.Drawing.Size(17, 10)
		Me._ctlLabel_450.TabIndex = 604
		Me._ctlLabel_450.Text = "LIC"
		Me._ctlLabel_451.AutoSize = True
		Me._ctlLabel_451.BackColor = System.Drawing.Color.White
		Me._ctlLabel_451.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_451.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_451.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_451, CType(451, Short))
		Me._ctlLabel_451.Location = New System.Drawing.Point(659, 720)
		Me._ctlLabel_451.Name = "_ctlLabel_451"
		Me._ctlLabel_451.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_451.Size = New System.Drawing.Size(24, 10)
		Me._ctlLabel_451.TabIndex = 605
		Me._ctlLabel_451.Text = "HIRE"
		Me._ctlLabel_452.AutoSize = True
		Me._ctlLabel_452.BackColor = System.Drawing.Color.White
		Me._ctlLabel_452.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_452.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_452.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_452, CType(452, Short))
		Me._ctlLabel_452.Location = New System.Drawing.Point(704, 720)
		Me._ctlLabel_452.Name = "_ctlLabel_452"
		Me._ctlLabel_452.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_452.Size = New System.Drawing.Size(27, 10)
		Me._ctlLabel_452.TabIndex = 606
		Me._ctlLabel_452.Text = "VEH #"
		Me._ctlLabel_453.AutoSize = True
		Me._ctlLabel_453.BackColor = System.Drawing.Color.White
		Me._ctlLabel_453.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_453.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_453.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_453, CType(453, Short))
		Me._ctlLabel_453.Location = New System.Drawing.Point(723, 720)
		Me._ctlLabel_453.Name = "_ctlLabel_453"
		Me._ctlLabel_453.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_453.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_453.TabIndex = 607
		Me._ctlLabel_454.AutoSize = True
		Me._ctlLabel_454.BackColor = System.Drawing.Color.White
		Me._ctlLabel_454.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_454.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_454.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_454, CType(454, Short))
		Me._ctlLabel_454.Location = New System.Drawing.Point(744, 720)
		Me._ctlLabel_454.Name = "_ctlLabel_454"
		Me._ctlLabel_454.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_454.Size = New System.Drawing.Size(21, 10)
		Me._ctlLabel_454.TabIndex = 608
		Me._ctlLabel_454.Text = "USE"
		Me._ctlLabel_455.AutoSize = True
		Me._ctlLabel_455.BackColor = System.Drawing.Color.White
		Me._ctlLabel_455.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_455.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_455.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_455, CType(455, Short))
		Me._ctlLabel_455.Location = New System.Drawing.Point(6, 985)
		Me._ctlLabel_455.Name = "_ctlLabel_455"
		Me._ctlLabel_455.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_455.Size = New System.Drawing.Size(125, 14)
		Me._ctlLabel_455.TabIndex = 609
		Me._ctlLabel_455.Text = "ACORD 128( 2004 / 03 )"
		Me._ctlLabel_456.AutoSize = True
		Me._ctlLabel_456.BackColor = System.Drawing.Color.White
		Me._ctlLabel_456.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_456.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_456.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_456, CType(456, Short))
		Me._ctlLabel_456.Location = New System.Drawing.Point(50, 985)
		Me._ctlLabel_456.Name = "_ctlLabel_456"
		Me._ctlLabel_456.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_456.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_456.TabIndex = 610
		Me._ctlLabel_457.AutoSize = True
		Me._ctlLabel_457.BackColor = System.Drawing.Color.White
		Me._ctlLabel_457.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_457.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_457.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_457, CType(457, Short))
		Me._ctlLabel_457.Location = New System.Drawing.Point(75, 985)
		Me._ctlLabel_457.Name = "_ctlLabel_457"
		Me._ctlLabel_457.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_457.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_457.TabIndex = 611
		Me._ctlLabel_458.AutoSize = True
		Me._ctlLabel_458.BackColor = System.Drawing.Color.White
		Me._ctlLabel_458.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_458.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_458.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_458, CType(458, Short))
		Me._ctlLabel_458.Location = New System.Drawing.Point(78, 985)
		Me._ctlLabel_458.Name = "_ctlLabel_458"
		Me._ctlLabel_458.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_458.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_458.TabIndex = 612
		Me._ctlLabel_459.AutoSize = True
		Me._ctlLabel_459.BackColor = System.Drawing.Color.White
		Me._ctlLabel_459.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_459.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_459.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_459, CType(459, Short))
		Me._ctlLabel_459.Location = New System.Drawing.Point(107, 985)
		Me._ctlLabel_459.Name = "_ctlLabel_459"
		Me._ctlLabel_459.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_459.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_459.TabIndex = 613
		Me._ctlLabel_460.AutoSize = True
		Me._ctlLabel_460.BackColor = System.Drawing.Color.White
		Me._ctlLabel_460.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_460.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_460.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_460, CType(460, Short))
		Me._ctlLabel_460.Location = New System.Drawing.Point(110, 985)
		Me._ctlLabel_460.Name = "_ctlLabel_460"
		Me._ctlLabel_460.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_460.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_460.TabIndex = 614
		Me._ctlLabel_461.AutoSize = True
		Me._ctlLabel_461.BackColor = System.Drawing.Color.White
		Me._ctlLabel_461.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_461.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_461.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_461, CType(461, Short))
		Me._ctlLabel_461.Location = New System.Drawing.Point(125, 985)
		Me._ctlLabel_461.Name = "_ctlLabel_461"
		Me._ctlLabel_461.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_461.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_461.TabIndex = 615
		Me._ctlLabel_462.AutoSize = True
		Me._ctlLabel_462.BackColor = System.Drawing.Color.White
		Me._ctlLabel_462.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_462.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_462.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_462, CType(462, Short))
		Me._ctlLabel_462.Location = New System.Drawing.Point(256, 985)
		Me._ctlLabel_462.Name = "_ctlLabel_462"
		Me._ctlLabel_462.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_462.Size = New System.Drawing.Size(110, 14)
		Me._ctlLabel_462.TabIndex = 616
		Me._ctlLabel_462.Text = "PLEASE COMPLETE"
		Me._ctlLabel_463.AutoSize = True
		Me._ctlLabel_463.BackColor = System.Drawing.Color.White
		Me._ctlLabel_463.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_463.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_463.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_463, CType(463, Short))
		Me._ctlLabel_463.Location = New System.Drawing.Point(301, 985)
		Me._ctlLabel_463.Name = "_ctlLabel_463"
		Me._ctlLabel_463.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_463.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_463.TabIndex = 617
		Me._ctlLabel_464.AutoSize = True
		Me._ctlLabel_464.BackColor = System.Drawing.Color.White
		Me._ctlLabel_464.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_464.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_464.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_464, CType(464, Short))
		Me._ctlLabel_464.Location = New System.Drawing.Point(364, 985)
		Me._ctlLabel_464.Name = "_ctlLabel_464"
		Me._ctlLabel_464.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_464.Size = New System.Drawing.Size(54, 14)
		Me._ctlLabel_464.TabIndex = 618
		Me._ctlLabel_464.Text = "REVERSE"
		Me._ctlLabel_465.AutoSize = True
		Me._ctlLabel_465.BackColor = System.Drawing.Color.White
		Me._ctlLabel_465.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_465.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_465.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_465, CType(465, Short))
		Me._ctlLabel_465.Location = New System.Drawing.Point(417, 985)
		Me._ctlLabel_465.Name = "_ctlLabel_465"
		Me._ctlLabel_465.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_465.Size = New System.Drawing.Size(30, 14)
		Me._ctlLabel_465.TabIndex = 619
		Me._ctlLabel_465.Text = "SIDE"
		Me._ctlLabel_466.AutoSize = True
		Me._ctlLabel_466.BackColor = System.Drawing.Color.White
		Me._ctlLabel_466.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_466.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_466.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_466, CType(466, Short))
		Me._ctlLabel_466.Location = New System.Drawing.Point(597, 985)
		Me._ctlLabel_466.Name = "_ctlLabel_466"
		Me._ctlLabel_466.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_466.Size = New System.Drawing.Size(137, 14)
		Me._ctlLabel_466.TabIndex = 620
		Me._ctlLabel_466.Text = "© ACORD CORPORATION"
		Me._ctlLabel_467.AutoSize = True
		Me._ctlLabel_467.BackColor = System.Drawing.Color.White
		Me._ctlLabel_467.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_467.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_467.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_467, CType(467, Short))
		Me._ctlLabel_467.Location = New System.Drawing.Point(606, 985)
		Me._ctlLabel_467.Name = "_ctlLabel_467"
		Me._ctlLabel_467.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_467.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_467.TabIndex = 621
		Me._ctlLabel_468.AutoSize = True
		Me._ctlLabel_468.BackColor = System.Drawing.Color.White
		Me._ctlLabel_468.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_468.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_468.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_468, CType(468, Short))
		Me._ctlLabel_468.Location = New System.Drawing.Point(650, 985)
		Me._ctlLabel_468.Name = "_ctlLabel_468"
		Me._ctlLabel_468.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_468.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_468.TabIndex = 622
		Me._ctlLabel_469.AutoSize = True
		Me._ctlLabel_469.BackColor = System.Drawing.Color.White
		Me._ctlLabel_469.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_469.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_469.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_469, CType(469, Short))
		Me._ctlLabel_469.Location = New System.Drawing.Point(735, 985)
		Me._ctlLabel_469.Name = "_ctlLabel_469"
		Me._ctlLabel_469.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_469.Size = New System.Drawing.Size(31, 14)
		Me._ctlLabel_469.TabIndex = 623
		Me._ctlLabel_469.Text = "1991"
		Me.MainMenu1.AllowMerge = False
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuP1, Me.mnuP2, Me.mnuClose})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(786, 24)
		Me.MainMenu1.TabIndex = 1119
		Me.mnuSaveAs.Name = "mnuSaveAs"
		Me.mnuSaveAs.Size = New System.Drawing.Size(58, 20)
		Me.mnuSaveAs.Text = "Save &As"
		Me.mnuPrint.Name = "mnuPrint"
		Me.mnuPrint.Size = New System.Drawing.Size(41, 20)
		Me.mnuPrint.Text = "&Print"
		Me.mnuP1.Name = "mnuP1"
		Me.mnuP1.Size = New System.Drawing.Size(52, 20)
		Me.mnuP1.Text = "Page 1"
		Me.mnuP2.Name = "mnuP2"
		Me.mnuP2.Size = New System.Drawing.Size(52, 20)
		Me.mnuP2.Text = "Page 2"
		Me.mnuClose.Name = "mnuClose"
		Me.mnuClose.Size = New System.Drawing.Size(45, 20)
		Me.mnuClose.Text = "&Close"
		Me.Panel1.AutoScroll = True
		Me.Panel1.Controls.Add(Me._TextBox_197)
		Me.Panel1.Controls.Add(Me._TextBox_196)
		Me.Panel1.Controls.Add(Me._TextBox_194)
		Me.Panel1.Controls.Add(Me._TextBox_193)
		Me.Panel1.Controls.Add(Me._TextBox_192)
		Me.Panel1.Controls.Add(Me._TextBox_191)
		Me.Panel1.Controls.Add(Me._TextBox_190)
		Me.Panel1.Controls.Add(Me._TextBox_189)
		Me.Panel1.Controls.Add(Me._TextBox_188)
		Me.Panel1.Controls.Add(Me._TextBox_187)
		Me.Panel1.Controls.Add(Me._TextBox_186)
		Me.Panel1.Controls.Add(Me._TextBox_185)
		Me.Panel1.Controls.Add(Me._TextBox_184)
		Me.Panel1.Controls.Add(Me._TextBox_183)
		Me.Panel1.Controls.Add(Me._TextBox_182)
		Me.Panel1.Controls.Add(Me._TextBox_181)
		Me.Panel1.Controls.Add(Me._TextBox_180)
		Me.Panel1.Controls.Add(Me._TextBox_179)
		Me.Panel1.Controls.Add(Me._TextBox_178)
		Me.Panel1.Controls.Add(Me._TextBox_177)
		Me.Panel1.Controls.Add(Me._TextBox_176)
		Me.Panel1.Controls.Add(Me._TextBox_175)
		Me.Panel1.Controls.Add(Me._TextBox_174)
		Me.Panel1.Controls.Add(Me._TextBox_173)
		Me.Panel1.Controls.Add(Me._TextBox_172)
		Me.Panel1.Controls.Add(Me._TextBox_171)
		Me.Panel1.Controls.Add(Me._TextBox_170)
		Me.Panel1.Controls.Add(Me._TextBox_195)
		Me.Panel1.Controls.Add(Me.Picture1)
		Me.Panel1.Controls.Add(Me._TextBox_1)
		Me.Panel1.Controls.Add(Me._TextBox_2)
		Me.Panel1.Controls.Add(Me._TextBox_3)
		Me.Panel1.Controls.Add(Me._TextBox_4)
		Me.Panel1.Controls.Add(Me._TextBox_5)
		Me.Panel1.Controls.Add(Me._TextBox_6)
		Me.Panel1.Controls.Add(Me._TextBox_7)
		Me.Panel1.Controls.Add(Me._TextBox_8)
		Me.Panel1.Controls.Add(Me._ctlCheck_1)
		Me.Panel1.Controls.Add(Me._TextBox_9)
		Me.Panel1.Controls.Add(Me._TextBox_10)
		Me.Panel1.Controls.Add(Me._TextBox_11)
		Me.Panel1.Controls.Add(Me._ctlCheck_2)
		Me.Panel1.Controls.Add(Me._TextBox_12)
		Me.Panel1.Controls.Add(Me._TextBox_13)
		Me.Panel1.Controls.Add(Me._TextBox_14)
		Me.Panel1.Controls.Add(Me._TextBox_15)
		Me.Panel1.Controls.Add(Me._TextBox_16)
		Me.Panel1.Controls.Add(Me._TextBox_17)
		Me.Panel1.Controls.Add(Me._TextBox_18)
		Me.Panel1.Controls.Add(Me._TextBox_19)
		Me.Panel1.Controls.Add(Me._TextBox_20)
		Me.Panel1.Controls.Add(Me._ctlCheck_3)
		Me.Panel1.Controls.Add(Me._ctlCheck_4)
		Me.Panel1.Controls.Add(Me._ctlCheck_5)
		Me.Panel1.Controls.Add(Me._ctlCheck_6)
		Me.Panel1.Controls.Add(Me._TextBox_21)
		Me.Panel1.Controls.Add(Me._ctlCheck_7)
		Me.Panel1.Controls.Add(Me._ctlCheck_8)
		Me.Panel1.Controls.Add(Me._TextBox_22)
		Me.Panel1.Controls.Add(Me._TextBox_23)
		Me.Panel1.Controls.Add(Me._TextBox_24)
		Me.Panel1.Controls.Add(Me._TextBox_25)
		Me.Panel1.Controls.Add(Me._ctlCheck_9)
		Me.Panel1.Controls.Add(Me._ctlCheck_10)
		Me.Panel1.Controls.Add(Me._TextBox_26)
		Me.Panel1.Controls.Add(Me._TextBox_27)
		Me.Panel1.Controls.Add(Me._TextBox_28)
		Me.Panel1.Controls.Add(Me._TextBox_29)
		Me.Panel1.Controls.Add(Me._ctlCheck_11)
		Me.Panel1.Controls.Add(Me._ctlCheck_12)
		Me.Panel1.Controls.Add(Me._TextBox_30)
		Me.Panel1.Controls.Add(Me._TextBox_31)
		Me.Panel1.Controls.Add(Me._TextBox_32)
		Me.Panel1.Controls.Add(Me._TextBox_33)
		Me.Panel1.Controls.Add(Me._ctlCheck_13)
		Me.Panel1.Controls.Add(Me._ctlCheck_14)
		Me.Panel1.Controls.Add(Me._TextBox_34)
		Me.Panel1.Controls.Add(Me._TextBox_35)
		Me.Panel1.Controls.Add(Me._TextBox_36)
		Me.Panel1.Controls.Add(Me._TextBox_37)
		Me.Panel1.Controls.Add(Me._ctlCheck_15)
		Me.Panel1.Controls.Add(Me._ctlCheck_16)
		Me.Panel1.Controls.Add(Me._TextBox_38)
		Me.Panel1.Controls.Add(Me._TextBox_39)
		Me.Panel1.Controls.Add(Me._TextBox_40)
		Me.Panel1.Controls.Add(Me._TextBox_41)
		Me.Panel1.Controls.Add(Me._TextBox_42)
		Me.Panel1.Controls.Add(Me._TextBox_43)
		Me.Panel1.Controls.Add(Me._TextBox_44)
		Me.Panel1.Controls.Add(Me._TextBox_45)
		Me.Panel1.Controls.Add(Me._TextBox_46)
		Me.Panel1.Controls.Add(Me._TextBox_47)
		Me.Panel1.Controls.Add(Me._TextBox_48)
		Me.Panel1.Controls.Add(Me._TextBox_49)
		Me.Panel1.Controls.Add(Me._TextBox_50)
		Me.Panel1.Controls.Add(Me._TextBox_51)
		Me.Panel1.Controls.Add(Me._TextBox_52)
		Me.Panel1.Controls.Add(Me._TextBox_53)
		Me.Panel1.Controls.Add(Me._TextBox_54)
		Me.Panel1.Controls.Add(Me._TextBox_55)
		Me.Panel1.Controls.Add(Me._TextBox_56)
		Me.Panel1.Controls.Add(Me._ctlCheck_17)
		Me.Panel1.Controls.Add(Me._TextBox_57)
		Me.Panel1.Controls.Add(Me._TextBox_58)
		Me.Panel1.Controls.Add(Me._TextBox_59)
		Me.Panel1.Controls.Add(Me._ctlCheck_18)
		Me.Panel1.Controls.Add(Me._ctlCheck_19)
		Me.Panel1.Controls.Add(Me._ctlCheck_20)
		Me.Panel1.Controls.Add(Me._ctlCheck_21)
		Me.Panel1.Controls.Add(Me._ctlCheck_22)
		Me.Panel1.Controls.Add(Me._TextBox_60)
		Me.Panel1.Controls.Add(Me._TextBox_61)
		Me.Panel1.Controls.Add(Me._TextBox_62)
		Me.Panel1.Controls.Add(Me._ctlCheck_23)
		Me.Panel1.Controls.Add(Me._ctlCheck_24)
		Me.Panel1.Controls.Add(Me._ctlCheck_25)
		Me.Panel1.Controls.Add(Me._ctlCheck_26)
		Me.Panel1.Controls.Add(Me._ctlCheck_27)
		Me.Panel1.Controls.Add(Me._TextBox_63)
		Me.Panel1.Controls.Add(Me._TextBox_64)
		Me.Panel1.Controls.Add(Me._TextBox_65)
		Me.Panel1.Controls.Add(Me._ctlCheck_28)
		Me.Panel1.Controls.Add(Me._ctlCheck_29)
		Me.Panel1.Controls.Add(Me._ctlCheck_30)
		Me.Panel1.Controls.Add(Me._ctlCheck_31)
		Me.Panel1.Controls.Add(Me._ctlCheck_32)
		Me.Panel1.Controls.Add(Me._TextBox_66)
		Me.Panel1.Controls.Add(Me._TextBox_67)
		Me.Panel1.Controls.Add(Me._TextBox_68)
		Me.Panel1.Controls.Add(Me._ctlCheck_33)
		Me.Panel1.Controls.Add(Me._TextBox_69)
		Me.Panel1.Controls.Add(Me._TextBox_70)
		Me.Panel1.Controls.Add(Me._TextBox_71)
		Me.Panel1.Controls.Add(Me._TextBox_72)
		Me.Panel1.Controls.Add(Me._TextBox_73)
		Me.Panel1.Controls.Add(Me._TextBox_74)
		Me.Panel1.Controls.Add(Me._TextBox_75)
		Me.Panel1.Controls.Add(Me._TextBox_76)
		Me.Panel1.Controls.Add(Me._TextBox_77)
		Me.Panel1.Controls.Add(Me._TextBox_78)
		Me.Panel1.Controls.Add(Me._TextBox_79)
		Me.Panel1.Controls.Add(Me._TextBox_80)
		Me.Panel1.Controls.Add(Me._TextBox_81)
		Me.Panel1.Controls.Add(Me._ctlCheck_34)
		Me.Panel1.Controls.Add(Me._TextBox_82)
		Me.Panel1.Controls.Add(Me._TextBox_83)
		Me.Panel1.Controls.Add(Me._TextBox_84)
		Me.Panel1.Controls.Add(Me._TextBox_85)
		Me.Panel1.Controls.Add(Me._TextBox_86)
		Me.Panel1.Controls.Add(Me._TextBox_87)
		Me.Panel1.Controls.Add(Me._TextBox_88)
		Me.Panel1.Controls.Add(Me._TextBox_89)
		Me.Panel1.Controls.Add(Me._TextBox_90)
		Me.Panel1.Controls.Add(Me._TextBox_91)
		Me.Panel1.Controls.Add(Me._TextBox_92)
		Me.Panel1.Controls.Add(Me._TextBox_93)
		Me.Panel1.Controls.Add(Me._TextBox_94)
		Me.Panel1.Controls.Add(Me._ctlCheck_35)
		Me.Panel1.Controls.Add(Me._TextBox_95)
		Me.Panel1.Controls.Add(Me._TextBox_96)
		Me.Panel1.Controls.Add(Me._TextBox_97)
		Me.Panel1.Controls.Add(Me._TextBox_98)
		Me.Panel1.Controls.Add(Me._TextBox_99)
		Me.Panel1.Controls.Add(Me._TextBox_100)
		Me.Panel1.Controls.Add(Me._TextBox_101)
		Me.Panel1.Controls.Add(Me._TextBox_102)
		Me.Panel1.Controls.Add(Me._TextBox_103)
		Me.Panel1.Controls.Add(Me._TextBox_104)
		Me.Panel1.Controls.Add(Me._TextBox_105)
		Me.Panel1.Controls.Add(Me._TextBox_106)
		Me.Panel1.Controls.Add(Me._TextBox_107)
		Me.Panel1.Controls.Add(Me._ctlCheck_36)
		Me.Panel1.Controls.Add(Me._TextBox_108)
		Me.Panel1.Controls.Add(Me._TextBox_109)
		Me.Panel1.Controls.Add(Me._TextBox_110)
		Me.Panel1.Controls.Add(Me._TextBox_111)
		Me.Panel1.Controls.Add(Me._TextBox_112)
		Me.Panel1.Controls.Add(Me._TextBox_113)
		Me.Panel1.Controls.Add(Me._TextBox_114)
		Me.Panel1.Controls.Add(Me._TextBox_115)
		Me.Panel1.Controls.Add(Me._TextBox_116)
		Me.Panel1.Controls.Add(Me._TextBox_117)
		Me.Panel1.Controls.Add(Me._TextBox_118)
		Me.Panel1.Controls.Add(Me._TextBox_119)
		Me.Panel1.Controls.Add(Me._TextBox_120)
		Me.Panel1.Controls.Add(Me._ctlCheck_37)
		Me.Panel1.Controls.Add(Me._TextBox_121)
		Me.Panel1.Controls.Add(Me._TextBox_122)
		Me.Panel1.Controls.Add(Me._TextBox_123)
		Me.Panel1.Controls.Add(Me._TextBox_124)
		Me.Panel1.Controls.Add(Me._TextBox_125)
		Me.Panel1.Controls.Add(Me._TextBox_126)
		Me.Panel1.Controls.Add(Me._TextBox_127)
		Me.Panel1.Controls.Add(Me._TextBox_128)
		Me.Panel1.Controls.Add(Me._TextBox_129)
		Me.Panel1.Controls.Add(Me._TextBox_130)
		Me.Panel1.Controls.Add(Me._TextBox_131)
		Me.Panel1.Controls.Add(Me._TextBox_132)
		Me.Panel1.Controls.Add(Me._TextBox_133)
		Me.Panel1.Controls.Add(Me._ctlCheck_38)
		Me.Panel1.Controls.Add(Me._TextBox_134)
		Me.Panel1.Controls.Add(Me._TextBox_135)
		Me.Panel1.Controls.Add(Me._TextBox_136)
		Me.Panel1.Controls.Add(Me._TextBox_137)
		Me.Panel1.Controls.Add(Me._TextBox_138)
		Me.Panel1.Controls.Add(Me._TextBox_139)
		Me.Panel1.Controls.Add(Me._TextBox_140)
		Me.Panel1.Controls.Add(Me._TextBox_141)
		Me.Panel1.Controls.Add(Me._TextBox_142)
		Me.Panel1.Controls.Add(Me._TextBox_143)
		Me.Panel1.Controls.Add(Me._TextBox_144)
		Me.Panel1.Controls.Add(Me._TextBox_145)
		Me.Panel1.Controls.Add(Me._TextBox_146)
		Me.Panel1.Controls.Add(Me._ctlCheck_39)
		Me.Panel1.Controls.Add(Me._TextBox_147)
		Me.Panel1.Controls.Add(Me._TextBox_148)
		Me.Panel1.Controls.Add(Me._TextBox_149)
		Me.Panel1.Controls.Add(Me._TextBox_150)
		Me.Panel1.Controls.Add(Me._TextBox_151)
		Me.Panel1.Controls.Add(Me._TextBox_152)
		Me.Panel1.Controls.Add(Me._TextBox_153)
		Me.Panel1.Controls.Add(Me._TextBox_154)
		Me.Panel1.Controls.Add(Me._TextBox_155)
		Me.Panel1.Controls.Add(Me._TextBox_156)
		Me.Panel1.Controls.Add(Me._TextBox_157)
		Me.Panel1.Controls.Add(Me._TextBox_158)
		Me.Panel1.Controls.Add(Me._TextBox_159)
		Me.Panel1.Controls.Add(Me._ctlCheck_40)
		Me.Panel1.Controls.Add(Me._TextBox_160)
		Me.Panel1.Controls.Add(Me._TextBox_161)
		Me.Panel1.Controls.Add(Me._TextBox_162)
		Me.Panel1.Controls.Add(Me._TextBox_163)
		Me.Panel1.Controls.Add(Me._TextBox_164)
		Me.Panel1.Controls.Add(Me._TextBox_165)
		Me.Panel1.Controls.Add(Me._TextBox_166)
		Me.Panel1.Controls.Add(Me._TextBox_167)
		Me.Panel1.Controls.Add(Me._TextBox_168)
		Me.Panel1.Controls.Add(Me._TextBox_169)
		Me.Panel1.Controls.Add(Me.shpBorder)
		Me.Panel1.Controls.Add(Me._ctlLine_0)
		Me.Panel1.Controls.Add(Me._ctlLine_1)
		Me.Panel1.Controls.Add(Me._ctlLine_2)
		Me.Panel1.Controls.Add(Me._ctlLine_3)
		Me.Panel1.Controls.Add(Me._ctlLine_4)
		Me.Panel1.Controls.Add(Me._ctlLine_5)
		Me.Panel1.Controls.Add(Me._ctlLine_6)
		Me.Panel1.Controls.Add(Me._ctlLine_7)
		Me.Panel1.Controls.Add(Me._ctlLine_8)
		Me.Panel1.Controls.Add(Me._ctlLine_9)
		Me.Panel1.Controls.Add(Me._ctlLine_10)
		Me.Panel1.Controls.Add(Me._ctlLine_11)
		Me.Panel1.Controls.Add(Me._ctlLine_12)
		Me.Panel1.Controls.Add(Me._ctlLine_13)
		Me.Panel1.Controls.Add(Me._ctlLine_14)
		Me.Panel1.Controls.Add(Me._ctlLine_15)
		Me.Panel1.Controls.Add(Me._ctlLine_16)
		Me.Panel1.Controls.Add(Me._ctlLine_17)
		Me.Panel1.Controls.Add(Me._ctlLine_18)
		Me.Panel1.Controls.Add(Me._ctlLine_19)
		Me.Panel1.Controls.Add(Me._ctlLine_20)
		Me.Panel1.Controls.Add(Me._ctlLine_21)
		Me.Panel1.Controls.Add(Me._ctlLine_22)
		Me.Panel1.Controls.Add(Me._ctlLine_23)
		Me.Panel1.Controls.Add(Me._ctlLine_24)
		Me.Panel1.Controls.Add(Me._ctlLine_25)
		Me.Panel1.Controls.Add(Me._ctlLine_26)
		Me.Panel1.Controls.Add(Me._ctlLine_27)
		Me.Panel1.Controls.Add(Me._ctlLine_28)
		Me.Panel1.Controls.Add(Me._ctlLine_29)
		Me.Panel1.Controls.Add(Me._ctlLine_30)
		Me.Panel1.Controls.Add(Me._ctlLine_31)
		Me.Panel1.Controls.Add(Me._ctlLine_32)
		Me.Panel1.Controls.Add(Me._ctlLine_33)
		Me.Panel1.Controls.Add(Me._ctlLine_34)
		Me.Panel1.Controls.Add(Me._ctlLine_35)
		Me.Panel1.Controls.Add(Me._ctlLine_36)
		Me.Panel1.Controls.Add(Me._ctlLine_37)
		Me.Panel1.Controls.Add(Me._ctlLine_38)
		Me.Panel1.Controls.Add(Me._ctlLine_39)
		Me.Panel1.Controls.Add(Me._ctlLine_40)
		Me.Panel1.Controls.Add(Me._ctlLine_41)
		Me.Panel1.Controls.Add(Me._ctlLine_42)
		Me.Panel1.Controls.Add(Me._ctlLine_43)
		Me.Panel1.Controls.Add(Me._ctlLine_44)
		Me.Panel1.Controls.Add(Me._ctlLine_45)
		Me.Panel1.Controls.Add(Me._ctlLine_46)
		Me.Panel1.Controls.Add(Me._ctlLine_47)
		Me.Panel1.Controls.Add(Me._ctlLine_48)
		Me.Panel1.Controls.Add(Me._ctlLine_49)
		Me.Panel1.Controls.Add(Me._ctlLine_50)
		Me.Panel1.Controls.Add(Me._ctlLine_51)
		Me.Panel1.Controls.Add(Me._ctlLine_52)
		Me.Panel1.Controls.Add(Me._ctlLine_53)
		Me.Panel1.Controls.Add(Me._ctlLine_54)
		Me.Panel1.Controls.Add(Me._ctlLine_55)
		Me.Panel1.Controls.Add(Me._ctlLine_56)
		Me.Panel1.Controls.Add(Me._ctlLine_57)
		Me.Panel1.Controls.Add(Me._ctlLine_58)
		Me.Panel1.Controls.Add(Me._ctlLine_59)
		Me.Panel1.Controls.Add(Me._ctlLine_60)
		Me.Panel1.Controls.Add(Me._ctlLine_61)
		Me.Panel1.Controls.Add(Me._ctlLine_62)
		Me.Panel1.Controls.Add(Me._ctlLine_63)
		Me.Panel1.Controls.Add(Me._ctlLine_64)
		Me.Panel1.Controls.Add(Me._ctlLine_65)
		Me.Panel1.Controls.Add(Me._ctlLine_66)
		Me.Panel1.Controls.Add(Me._ctlLine_67)
		Me.Panel1.Controls.Add(Me._ctlLine_68)
		Me.Panel1.Controls.Add(Me._ctlLine_69)
		Me.Panel1.Controls.Add(Me._ctlLine_70)
		Me.Panel1.Controls.Add(Me._ctlLine_71)
		Me.Panel1.Controls.Add(Me._ctlLine_72)
		Me.Panel1.Controls.Add(Me._ctlLine_73)
		Me.Panel1.Controls.Add(Me._ctlLine_74)
		Me.Panel1.Controls.Add(Me._ctlLine_75)
		Me.Panel1.Controls.Add(Me._ctlLine_76)
		Me.Panel1.Controls.Add(Me._ctlLine_77)
		Me.Panel1.Controls.Add(Me._ctlLine_78)
		Me.Panel1.Controls.Add(Me._ctlLine_79)
		Me.Panel1.Controls.Add(Me._ctlLine_80)
		Me.Panel1.Controls.Add(Me._ctlLine_81)
		Me.Panel1.Controls.Add(Me._ctlLine_82)
		Me.Panel1.Controls.Add(Me._ctlLine_83)
		Me.Panel1.Controls.Add(Me._ctlLine_84)
		Me.Panel1.Controls.Add(Me._ctlLine_85)
		Me.Panel1.Controls.Add(Me._ctlLine_86)
		Me.Panel1.Controls.Add(Me._ctlLine_87)
		Me.Panel1.Controls.Add(Me._ctlLine_88)
		Me.Panel1.Controls.Add(Me._ctlLine_89)
		Me.Panel1.Controls.Add(Me._ctlLine_90)
		Me.Panel1.Controls.Add(Me._ctlLine_91)
		Me.Panel1.Controls.Add(Me._ctlLine_92)
		Me.Panel1.Controls.Add(Me._ctlLine_93)
		Me.Panel1.Controls.Add(Me._ctlLine_94)
		Me.Panel1.Controls.Add(Me._ctlLine_95)
		Me.Panel1.Controls.Add(Me._ctlLine_96)
		Me.Panel1.Controls.Add(Me._ctlLine_97)
		Me.Panel1.Controls.Add(Me._ctlLine_98)
		Me.Panel1.Controls.Add(Me._ctlLine_99)
		Me.Panel1.Controls.Add(Me._ctlLine_100)
		Me.Panel1.Controls.Add(Me._ctlLine_101)
		Me.Panel1.Controls.Add(Me._ctlLine_102)
		Me.Panel1.Controls.Add(Me._ctlLine_103)
		Me.Panel1.Controls.Add(Me._ctlLine_104)
		Me.Panel1.Controls.Add(Me._ctlLine_105)
		Me.Panel1.Controls.Add(Me._ctlLine_106)
		Me.Panel1.Controls.Add(Me._ctlLine_107)
		Me.Panel1.Controls.Add(Me._ctlLine_108)
		Me.Panel1.Controls.Add(Me._ctlLine_109)
		Me.Panel1.Controls.Add(Me._ctlLine_110)
		Me.Panel1.Controls.Add(Me._ctlLine_111)
		Me.Panel1.Controls.Add(Me._ctlLine_112)
		Me.Panel1.Controls.Add(Me._ctlLine_113)
		Me.Panel1.Controls.Add(Me._ctlLine_114)
		Me.Panel1.Controls.Add(Me._ctlLine_115)
		Me.Panel1.Controls.Add(Me._ctlLine_116)
		Me.Panel1.Controls.Add(Me._ctlLine_117)
		Me.Panel1.Controls.Add(Me._ctlLine_118)
		Me.Panel1.Controls.Add(Me._ctlLine_119)
		Me.Panel1.Controls.Add(Me._ctlLine_120)
		Me.Panel1.Controls.Add(Me._ctlLine_121)
		Me.Panel1.Controls.Add(Me._ctlLine_122)
		Me.Panel1.Controls.Add(Me._ctlLine_123)
		Me.Panel1.Controls.Add(Me._ctlLine_124)
		Me.Panel1.Controls.Add(Me._ctlLine_125)
		Me.Panel1.Controls.Add(Me._ctlLine_126)
		Me.Panel1.Controls.Add(Me._ctlLine_127)
		Me.Panel1.Controls.Add(Me._ctlLine_128)
		Me.Panel1.Controls.Add(Me._ctlLine_129)
		Me.Panel1.Controls.Add(Me._ctlLine_130)
		Me.Panel1.Controls.Add(Me._ctlLine_131)
		Me.Panel1.Controls.Add(Me._ctlLine_132)
		Me.Panel1.Controls.Add(Me._ctlLine_133)
		Me.Panel1.Controls.Add(Me._ctlLine_134)
		Me.Panel1.Controls.Add(Me._ctlLine_135)
		Me.Panel1.Controls.Add(Me._ctlLine_136)
		Me.Panel1.Controls.Add(Me._ctlLine_137)
		Me.Panel1.Controls.Add(Me._ctlLine_138)
		Me.Panel1.Controls.Add(Me._ctlLine_139)
		Me.Panel1.Controls.Add(Me._ctlLine_140)
		Me.Panel1.Controls.Add(Me._ctlLine_141)
		Me.Panel1.Controls.Add(Me._ctlLine_142)
		Me.Panel1.Controls.Add(Me._ctlLine_143)
		Me.Panel1.Controls.Add(Me._ctlLine_144)
		Me.Panel1.Controls.Add(Me._ctlLine_145)
		Me.Panel1.Controls.Add(Me._ctlLine_146)
		Me.Panel1.Controls.Add(Me._ctlLine_147)
		Me.Panel1.Controls.Add(Me._ctlLine_148)
		Me.Panel1.Controls.Add(Me._ctlLine_149)
		Me.Panel1.Controls.Add(Me._ctlLine_150)
		Me.Panel1.Controls.Add(Me._ctlLine_151)
		Me.Panel1.Controls.Add(Me._ctlLine_152)
		Me.Panel1.Controls.Add(Me._ctlLine_153)
		Me.Panel1.Controls.Add(Me._ctlLine_154)
		Me.Panel1.Controls.Add(Me._ctlLine_155)
		Me.Panel1.Controls.Add(Me._ctlLine_156)
		Me.Panel1.Controls.Add(Me._ctlLine_157)
		Me.Panel1.Controls.Add(Me._ctlLine_158)
		Me.Panel1.Controls.Add(Me._ctlLine_159)
		Me.Panel1.Controls.Add(Me._ctlLine_160)
		Me.Panel1.Controls.Add(Me._ctlLine_161)
		Me.Panel1.Controls.Add(Me._ctlLine_162)
		Me.Panel1.Controls.Add(Me._ctlLine_163)
		Me.Panel1.Controls.Add(Me._ctlLine_164)
		Me.Panel1.Controls.Add(Me._ctlLine_165)
		Me.Panel1.Controls.Add(Me._ctlLine_166)
		Me.Panel1.Controls.Add(Me._ctlLine_167)
		Me.Panel1.Controls.Add(Me._ctlLine_168)
		Me.Panel1.Controls.Add(Me._ctlLine_169)
		Me.Panel1.Controls.Add(Me._ctlLine_170)
	End Sub
#End Region
End Class
