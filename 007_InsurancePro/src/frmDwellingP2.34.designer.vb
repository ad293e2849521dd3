Partial Class frmDwellingP2
    Inherits frmLegacyACORDForm

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart16()
        Me._ctlLabel_640.Name = "_ctlLabel_640"
        Me._ctlLabel_640.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_640.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_640.TabIndex = 642
        Me._ctlLabel_641.AutoSize = True
        Me._ctlLabel_641.BackColor = System.Drawing.Color.White
        Me._ctlLabel_641.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_641.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_641.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_641, CType(641, Short))
        Me._ctlLabel_641.Location = New System.Drawing.Point(288, 679)
        Me._ctlLabel_641.Name = "_ctlLabel_641"
        Me._ctlLabel_641.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_641.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_641.TabIndex = 643
        Me._ctlLabel_642.AutoSize = True
        Me._ctlLabel_642.BackColor = System.Drawing.Color.White
        Me._ctlLabel_642.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_642.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_642.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_642, CType(642, Short))
        Me._ctlLabel_642.Location = New System.Drawing.Point(305, 679)
        Me._ctlLabel_642.Name = "_ctlLabel_642"
        Me._ctlLabel_642.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_642.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_642.TabIndex = 644
        Me._ctlLabel_643.AutoSize = True
        Me._ctlLabel_643.BackColor = System.Drawing.Color.White
        Me._ctlLabel_643.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_643.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_643.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_643, CType(643, Short))
        Me._ctlLabel_643.Location = New System.Drawing.Point(326, 679)
        Me._ctlLabel_643.Name = "_ctlLabel_643"
        Me._ctlLabel_643.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_643.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_643.TabIndex = 645
        Me._ctlLabel_644.AutoSize = True
        Me._ctlLabel_644.BackColor = System.Drawing.Color.White
        Me._ctlLabel_644.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_644.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_644.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_644, CType(644, Short))
        Me._ctlLabel_644.Location = New System.Drawing.Point(352, 679)
        Me._ctlLabel_644.Name = "_ctlLabel_644"
        Me._ctlLabel_644.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_644.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_644.TabIndex = 646
        Me._ctlLabel_645.AutoSize = True
        Me._ctlLabel_645.BackColor = System.Drawing.Color.White
        Me._ctlLabel_645.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_645.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_645.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_645, CType(645, Short))
        Me._ctlLabel_645.Location = New System.Drawing.Point(364, 679)
        Me._ctlLabel_645.Name = "_ctlLabel_645"
        Me._ctlLabel_645.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_645.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_645.TabIndex = 647
        Me._ctlLabel_646.AutoSize = True
        Me._ctlLabel_646.BackColor = System.Drawing.Color.White
        Me._ctlLabel_646.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_646.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_646.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_646, CType(646, Short))
        Me._ctlLabel_646.Location = New System.Drawing.Point(421, 679)
        Me._ctlLabel_646.Name = "_ctlLabel_646"
        Me._ctlLabel_646.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_646.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_646.TabIndex = 648
        Me._ctlLabel_647.AutoSize = True
        Me._ctlLabel_647.BackColor = System.Drawing.Color.White
        Me._ctlLabel_647.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_647.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_647.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_647, CType(647, Short))
        Me._ctlLabel_647.Location = New System.Drawing.Point(428, 679)
        Me._ctlLabel_647.Name = "_ctlLabel_647"
        Me._ctlLabel_647.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_647.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_647.TabIndex = 649
        Me._ctlLabel_648.AutoSize = True
        Me._ctlLabel_648.BackColor = System.Drawing.Color.White
        Me._ctlLabel_648.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_648.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_648.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_648, CType(648, Short))
        Me._ctlLabel_648.Location = New System.Drawing.Point(449, 679)
        Me._ctlLabel_648.Name = "_ctlLabel_648"
        Me._ctlLabel_648.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_648.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_648.TabIndex = 650
        Me._ctlLabel_649.AutoSize = True
        Me._ctlLabel_649.BackColor = System.Drawing.Color.White
        Me._ctlLabel_649.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_649.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_649.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_649, CType(649, Short))
        Me._ctlLabel_649.Location = New System.Drawing.Point(509, 679)
        Me._ctlLabel_649.Name = "_ctlLabel_649"
        Me._ctlLabel_649.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_649.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_649.TabIndex = 651
        Me._ctlLabel_650.AutoSize = True
        Me._ctlLabel_650.BackColor = System.Drawing.Color.White
        Me._ctlLabel_650.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_650.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_650.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_650, CType(650, Short))
        Me._ctlLabel_650.Location = New System.Drawing.Point(572, 679)
        Me._ctlLabel_650.Name = "_ctlLabel_650"
        Me._ctlLabel_650.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_650.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_650.TabIndex = 652
        Me._ctlLabel_651.AutoSize = True
        Me._ctlLabel_651.BackColor = System.Drawing.Color.White
        Me._ctlLabel_651.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_651.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_651.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_651, CType(651, Short))
        Me._ctlLabel_651.Location = New System.Drawing.Point(603, 679)
        Me._ctlLabel_651.Name = "_ctlLabel_651"
        Me._ctlLabel_651.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_651.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_651.TabIndex = 653
        Me._ctlLabel_652.AutoSize = True
        Me._ctlLabel_652.BackColor = System.Drawing.Color.White
        Me._ctlLabel_652.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_652.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_652.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_652, CType(652, Short))
        Me._ctlLabel_652.Location = New System.Drawing.Point(16, 694)
        Me._ctlLabel_652.Name = "_ctlLabel_652"
        Me._ctlLabel_652.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_652.Size = New System.Drawing.Size(71, 10)
        Me._ctlLabel_652.TabIndex = 654
        Me._ctlLabel_652.Text = "EFFECTIVE DATE"
        Me._ctlLabel_653.AutoSize = True
        Me._ctlLabel_653.BackColor = System.Drawing.Color.White
        Me._ctlLabel_653.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_653.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_653.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_653, CType(653, Short))
        Me._ctlLabel_653.Location = New System.Drawing.Point(59, 694)
        Me._ctlLabel_653.Name = "_ctlLabel_653"
        Me._ctlLabel_653.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_653.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_653.TabIndex = 655
        Me._ctlLabel_654.AutoSize = True
        Me._ctlLabel_654.BackColor = System.Drawing.Color.White
        Me._ctlLabel_654.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_654.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_654.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_654, CType(654, Short))
        Me._ctlLabel_654.Location = New System.Drawing.Point(101, 694)
        Me._ctlLabel_654.Name = "_ctlLabel_654"
        Me._ctlLabel_654.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_654.Size = New System.Drawing.Size(75, 10)
        Me._ctlLabel_654.TabIndex = 656
        Me._ctlLabel_654.Text = "EXPIRATION DATE"
        Me._ctlLabel_655.AutoSize = True
        Me._ctlLabel_655.BackColor = System.Drawing.Color.White
        Me._ctlLabel_655.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_655.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_655.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_655, CType(655, Short))
        Me._ctlLabel_655.Location = New System.Drawing.Point(151, 694)
        Me._ctlLabel_655.Name = "_ctlLabel_655"
        Me._ctlLabel_655.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_655.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_655.TabIndex = 657
        Me._ctlLabel_656.AutoSize = True
        Me._ctlLabel_656.BackColor = System.Drawing.Color.White
        Me._ctlLabel_656.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_656.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_656.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_656, CType(656, Short))
        Me._ctlLabel_656.Location = New System.Drawing.Point(184, 689)
        Me._ctlLabel_656.Name = "_ctlLabel_656"
        Me._ctlLabel_656.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_656.Size = New System.Drawing.Size(573, 12)
        Me._ctlLabel_656.TabIndex = 658
        Me._ctlLabel_656.Text = "THIS COMPANY BINDS THE KIND( S ) OF INSURANCE STIPULATED ON THIS APPLICATION . TH" &
    "IS INSURANCE IS SUBJECT TO"
        Me._ctlLabel_657.AutoSize = True
        Me._ctlLabel_657.BackColor = System.Drawing.Color.White
        Me._ctlLabel_657.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_657.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_657.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_657, CType(657, Short))
        Me._ctlLabel_657.Location = New System.Drawing.Point(209, 689)
        Me._ctlLabel_657.Name = "_ctlLabel_657"
        Me._ctlLabel_657.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_657.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_657.TabIndex = 659
        Me._ctlLabel_658.AutoSize = True
        Me._ctlLabel_658.BackColor = System.Drawing.Color.White
        Me._ctlLabel_658.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_658.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_658.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_658, CType(658, Short))
        Me._ctlLabel_658.Location = New System.Drawing.Point(262, 689)
        Me._ctlLabel_658.Name = "_ctlLabel_658"
        Me._ctlLabel_658.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_658.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_658.TabIndex = 660
        Me._ctlLabel_659.AutoSize = True
        Me._ctlLabel_659.BackColor = System.Drawing.Color.White
        Me._ctlLabel_659.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_659.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_659.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_659, CType(659, Short))
        Me._ctlLabel_659.Location = New System.Drawing.Point(294, 689)
        Me._ctlLabel_659.Name = "_ctlLabel_659"
        Me._ctlLabel_659.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_659.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_659.TabIndex = 661
        Me._ctlLabel_660.AutoSize = True
        Me._ctlLabel_660.BackColor = System.Drawing.Color.White
        Me._ctlLabel_660.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_660.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_660.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_660, CType(660, Short))
        Me._ctlLabel_660.Location = New System.Drawing.Point(316, 689)
        Me._ctlLabel_660.Name = "_ctlLabel_660"
        Me._ctlLabel_660.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_660.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_660.TabIndex = 662
        Me._ctlLabel_661.AutoSize = True
        Me._ctlLabel_661.BackColor = System.Drawing.Color.White
        Me._ctlLabel_661.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_661.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_661.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_661, CType(661, Short))
        Me._ctlLabel_661.Location = New System.Drawing.Point(339, 689)
        Me._ctlLabel_661.Name = "_ctlLabel_661"
        Me._ctlLabel_661.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_661.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_661.TabIndex = 663
        Me._ctlLabel_662.AutoSize = True
        Me._ctlLabel_662.BackColor = System.Drawing.Color.White
        Me._ctlLabel_662.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_662.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_662.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_662, CType(662, Short))
        Me._ctlLabel_662.Location = New System.Drawing.Point(342, 689)
        Me._ctlLabel_662.Name = "_ctlLabel_662"
        Me._ctlLabel_662.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_662.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_662.TabIndex = 664
        Me._ctlLabel_663.AutoSize = True
        Me._ctlLabel_663.BackColor = System.Drawing.Color.White
        Me._ctlLabel_663.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_663.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_663.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_663, CType(663, Short))
        Me._ctlLabel_663.Location = New System.Drawing.Point(348, 689)
        Me._ctlLabel_663.Name = "_ctlLabel_663"
        Me._ctlLabel_663.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_663.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_663.TabIndex = 665
        Me._ctlLabel_664.AutoSize = True
        Me._ctlLabel_664.BackColor = System.Drawing.Color.White
        Me._ctlLabel_664.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_664.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_664.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_664, CType(664, Short))
        Me._ctlLabel_664.Location = New System.Drawing.Point(354, 689)
        Me._ctlLabel_664.Name = "_ctlLabel_664"
        Me._ctlLabel_664.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_664.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_664.TabIndex = 666
        Me._ctlLabel_665.AutoSize = True
        Me._ctlLabel_665.BackColor = System.Drawing.Color.White
        Me._ctlLabel_665.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_665.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_665.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_665, CType(665, Short))
        Me._ctlLabel_665.Location = New System.Drawing.Point(370, 689)
        Me._ctlLabel_665.Name = "_ctlLabel_665"
        Me._ctlLabel_665.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_665.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_665.TabIndex = 667
        Me._ctlLabel_666.AutoSize = True
        Me._ctlLabel_666.BackColor = System.Drawing.Color.White
        Me._ctlLabel_666.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_666.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_666.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_666, CType(666, Short))
        Me._ctlLabel_666.Location = New System.Drawing.Point(428, 689)
        Me._ctlLabel_666.Name = "_ctlLabel_666"
        Me._ctlLabel_666.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_666.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_666.TabIndex = 668
        Me._ctlLabel_667.AutoSize = True
        Me._ctlLabel_667.BackColor = System.Drawing.Color.White
        Me._ctlLabel_667.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_667.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_667.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_667, CType(667, Short))
        Me._ctlLabel_667.Location = New System.Drawing.Point(490, 689)
        Me._ctlLabel_667.Name = "_ctlLabel_667"
        Me._ctlLabel_667.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_667.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_667.TabIndex = 669
        Me._ctlLabel_668.AutoSize = True
        Me._ctlLabel_668.BackColor = System.Drawing.Color.White
        Me._ctlLabel_668.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_668.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_668.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_668, CType(668, Short))
        Me._ctlLabel_668.Location = New System.Drawing.Point(508, 689)
        Me._ctlLabel_668.Name = "_ctlLabel_668"
        Me._ctlLabel_668.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_668.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_668.TabIndex = 670
        Me._ctlLabel_669.AutoSize = True
        Me._ctlLabel_669.BackColor = System.Drawing.Color.White
        Me._ctlLabel_669.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_669.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_669.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_669, CType(669, Short))
        Me._ctlLabel_669.Location = New System.Drawing.Point(533, 689)
        Me._ctlLabel_669.Name = "_ctlLabel_669"
        Me._ctlLabel_669.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_669.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_669.TabIndex = 671
        Me._ctlLabel_670.AutoSize = True
        Me._ctlLabel_670.BackColor = System.Drawing.Color.White
        Me._ctlLabel_670.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_670.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_670.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_670, CType(670, Short))
        Me._ctlLabel_670.Location = New System.Drawing.Point(596, 689)
        Me._ctlLabel_670.Name = "_ctlLabel_670"
        Me._ctlLabel_670.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_670.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_670.TabIndex = 672
        Me._ctlLabel_671.AutoSize = True
        Me._ctlLabel_671.BackColor = System.Drawing.Color.White
        Me._ctlLabel_671.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_671.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_671.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_671, CType(671, Short))
        Me._ctlLabel_671.Location = New System.Drawing.Point(602, 689)
        Me._ctlLabel_671.Name = "_ctlLabel_671"
        Me._ctlLabel_671.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_671.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_671.TabIndex = 673
        Me._ctlLabel_672.AutoSize = True
        Me._ctlLabel_672.BackColor = System.Drawing.Color.White
        Me._ctlLabel_672.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_672.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_672.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_672, CType(672, Short))
        Me._ctlLabel_672.Location = New System.Drawing.Point(627, 689)
        Me._ctlLabel_672.Name = "_ctlLabel_672"
        Me._ctlLabel_672.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_672.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_672.TabIndex = 674
        Me._ctlLabel_673.AutoSize = True
        Me._ctlLabel_673.BackColor = System.Drawing.Color.White
        Me._ctlLabel_673.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_673.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_673.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_673, CType(673, Short))
        Me._ctlLabel_673.Location = New System.Drawing.Point(685, 689)
        Me._ctlLabel_673.Name = "_ctlLabel_673"
        Me._ctlLabel_673.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_673.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_673.TabIndex = 675
        Me._ctlLabel_674.AutoSize = True
        Me._ctlLabel_674.BackColor = System.Drawing.Color.White
        Me._ctlLabel_674.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_674.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_674.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_674, CType(674, Short))
        Me._ctlLabel_674.Location = New System.Drawing.Point(697, 689)
        Me._ctlLabel_674.Name = "_ctlLabel_674"
        Me._ctlLabel_674.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_674.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_674.TabIndex = 676
        Me._ctlLabel_675.AutoSize = True
        Me._ctlLabel_675.BackColor = System.Drawing.Color.White
        Me._ctlLabel_675.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_675.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_675.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_675, CType(675, Short))
        Me._ctlLabel_675.Location = New System.Drawing.Point(743, 689)
        Me._ctlLabel_675.Name = "_ctlLabel_675"
        Me._ctlLabel_675.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_675.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_675.TabIndex = 677
        Me._ctlLabel_676.AutoSize = True
        Me._ctlLabel_676.BackColor = System.Drawing.Color.White
        Me._ctlLabel_676.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_676.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_676.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_676, CType(676, Short))
        Me._ctlLabel_676.Location = New System.Drawing.Point(184, 699)
        Me._ctlLabel_676.Name = "_ctlLabel_676"
        Me._ctlLabel_676.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_676.Size = New System.Drawing.Size(588, 12)
        Me._ctlLabel_676.TabIndex = 678
        Me._ctlLabel_676.Text = "THE TERMS , CONDITIONS AND LIMITATIONS OF THE POLICY( IES ) IN CURRENT USE BY THE " &
    "COMPANY . THIS BINDER MAY BE"
        Me._ctlLabel_677.AutoSize = True
        Me._ctlLabel_677.BackColor = System.Drawing.Color.White
        Me._ctlLabel_677.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_677.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_677.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_677, CType(677, Short))
        Me._ctlLabel_677.Location = New System.Drawing.Point(206, 699)
        Me._ctlLabel_677.Name = "_ctlLabel_677"
        Me._ctlLabel_677.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_677.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_677.TabIndex = 679
        Me._ctlLabel_678.AutoSize = True
        Me._ctlLabel_678.BackColor = System.Drawing.Color.White
        Me._ctlLabel_678.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_678.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_678.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_678, CType(678, Short))
        Me._ctlLabel_678.Location = New System.Drawing.Point(238, 699)
        Me._ctlLabel_678.Name = "_ctlLabel_678"
        Me._ctlLabel_678.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_678.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_678.TabIndex = 680
        Me._ctlLabel_679.AutoSize = True
        Me._ctlLabel_679.BackColor = System.Drawing.Color.White
        Me._ctlLabel_679.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_679.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_679.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_679, CType(679, Short))
        Me._ctlLabel_679.Location = New System.Drawing.Point(245, 699)
        Me._ctlLabel_679.Name = "_ctlLabel_679"
        Me._ctlLabel_679.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_679.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_679.TabIndex = 681
        Me._ctlLabel_680.AutoSize = True
        Me._ctlLabel_680.BackColor = System.Drawing.Color.White
        Me._ctlLabel_680.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_680.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_680.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_680, CType(680, Short))
        Me._ctlLabel_680.Location = New System.Drawing.Point(308, 699)
        Me._ctlLabel_680.Name = "_ctlLabel_680"
        Me._ctlLabel_680.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_680.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_680.TabIndex = 682
        Me._ctlLabel_681.AutoSize = True
        Me._ctlLabel_681.BackColor = System.Drawing.Color.White
        Me._ctlLabel_681.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_681.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_681.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_681, CType(681, Short))
        Me._ctlLabel_681.Location = New System.Drawing.Point(332, 699)
        Me._ctlLabel_681.Name = "_ctlLabel_681"
        Me._ctlLabel_681.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_681.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_681.TabIndex = 683
        Me._ctlLabel_682.AutoSize = True
        Me._ctlLabel_682.BackColor = System.Drawing.Color.White
        Me._ctlLabel_682.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_682.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_682.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_682, CType(682, Short))
        Me._ctlLabel_682.Location = New System.Drawing.Point(397, 699)
        Me._ctlLabel_682.Name = "_ctlLabel_682"
        Me._ctlLabel_682.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_682.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_682.TabIndex = 684
        Me._ctlLabel_683.AutoSize = True
        Me._ctlLabel_683.BackColor = System.Drawing.Color.White
        Me._ctlLabel_683.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_683.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_683.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_683, CType(683, Short))
        Me._ctlLabel_683.Location = New System.Drawing.Point(413, 699)
        Me._ctlLabel_683.Name = "_ctlLabel_683"
        Me._ctlLabel_683.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_683.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_683.TabIndex = 685
        Me._ctlLabel_684.AutoSize = True
        Me._ctlLabel_684.BackColor = System.Drawing.Color.White
        Me._ctlLabel_684.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_684.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_684.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_684, CType(684, Short))
        Me._ctlLabel_684.Location = New System.Drawing.Point(434, 699)
        Me._ctlLabel_684.Name = "_ctlLabel_684"
        Me._ctlLabel_684.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_684.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_684.TabIndex = 686
        Me._ctlLabel_685.AutoSize = True
        Me._ctlLabel_685.BackColor = System.Drawing.Color.White
        Me._ctlLabel_685.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_685.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_685.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_685, CType(685, Short))
        Me._ctlLabel_685.Location = New System.Drawing.Point(469, 699)
        Me._ctlLabel_685.Name = "_ctlLabel_685"
        Me._ctlLabel_685.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_685.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_685.TabIndex = 687
        Me._ctlLabel_686.AutoSize = True
        Me._ctlLabel_686.BackColor = System.Drawing.Color.White
        Me._ctlLabel_686.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_686.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_686.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_686, CType(686, Short))
        Me._ctlLabel_686.Location = New System.Drawing.Point(472, 699)
        Me._ctlLabel_686.Name = "_ctlLabel_686"
        Me._ctlLabel_686.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_686.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_686.TabIndex = 688
        Me._ctlLabel_687.AutoSize = True
        Me._ctlLabel_687.BackColor = System.Drawing.Color.White
        Me._ctlLabel_687.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_687.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_687.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_687, CType(687, Short))
        Me._ctlLabel_687.Location = New System.Drawing.Point(486, 699)
        Me._ctlLabel_687.Name = "_ctlLabel_687"
        Me._ctlLabel_687.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_687.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_687.TabIndex = 689
        Me._ctlLabel_688.AutoSize = True
        Me._ctlLabel_688.BackColor = System.Drawing.Color.White
        Me._ctlLabel_688.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_688.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_688.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_688, CType(688, Short))
        Me._ctlLabel_688.Location = New System.Drawing.Point(492, 699)
        Me._ctlLabel_688.Name = "_ctlLabel_688"
        Me._ctlLabel_688.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_688.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_688.TabIndex = 690
        Me._ctlLabel_689.AutoSize = True
        Me._ctlLabel_689.BackColor = System.Drawing.Color.White
        Me._ctlLabel_689.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_689.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_689.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_689, CType(689, Short))
        Me._ctlLabel_689.Location = New System.Drawing.Point(505, 699)
        Me._ctlLabel_689.Name = "_ctlLabel_689"
        Me._ctlLabel_689.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_689.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_689.TabIndex = 691
        Me._ctlLabel_690.AutoSize = True
        Me._ctlLabel_690.BackColor = System.Drawing.Color.White
        Me._ctlLabel_690.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_690.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_690.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_690, CType(690, Short))
        Me._ctlLabel_690.Location = New System.Drawing.Point(553, 699)
        Me._ctlLabel_690.Name = "_ctlLabel_690"
        Me._ctlLabel_690.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_690.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_690.TabIndex = 692
        Me._ctlLabel_691.AutoSize = True
        Me._ctlLabel_691.BackColor = System.Drawing.Color.White
        Me._ctlLabel_691.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_691.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_691.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_691, CType(691, Short))
        Me._ctlLabel_691.Location = New System.Drawing.Point(574, 699)
        Me._ctlLabel_691.Name = "_ctlLabel_691"
        Me._ctlLabel_691.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_691.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_691.TabIndex = 693
        Me._ctlLabel_692.AutoSize = True
        Me._ctlLabel_692.BackColor = System.Drawing.Color.White
        Me._ctlLabel_692.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_692.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_692.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_692, CType(692, Short))
        Me._ctlLabel_692.Location = New System.Drawing.Point(590, 699)
        Me._ctlLabel_692.Name = "_ctlLabel_692"
        Me._ctlLabel_692.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_692.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_692.TabIndex = 694
        Me._ctlLabel_693.AutoSize = True
        Me._ctlLabel_693.BackColor = System.Drawing.Color.White
        Me._ctlLabel_693.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_693.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_693.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_693, CType(693, Short))
        Me._ctlLabel_693.Location = New System.Drawing.Point(612, 699)
        Me._ctlLabel_693.Name = "_ctlLabel_693"
        Me._ctlLabel_693.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_693.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_693.TabIndex = 695
        Me._ctlLabel_694.AutoSize = True
        Me._ctlLabel_694.BackColor = System.Drawing.Color.White
        Me._ctlLabel_694.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_694.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_694.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_694, CType(694, Short))
        Me._ctlLabel_694.Location = New System.Drawing.Point(661, 699)
        Me._ctlLabel_694.Name = "_ctlLabel_694"
        Me._ctlLabel_694.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_694.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_694.TabIndex = 696
        Me._ctlLabel_695.AutoSize = True
        Me._ctlLabel_695.BackColor = System.Drawing.Color.White
        Me._ctlLabel_695.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_695.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_695.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_695, CType(695, Short))
        Me._ctlLabel_695.Location = New System.Drawing.Point(668, 699)
        Me._ctlLabel_695.Name = "_ctlLabel_695"
        Me._ctlLabel_695.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_695.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_695.TabIndex = 697
        Me._ctlLabel_696.AutoSize = True
        Me._ctlLabel_696.BackColor = System.Drawing.Color.White
        Me._ctlLabel_696.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_696.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_696.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_696, CType(696, Short))
        Me._ctlLabel_696.Location = New System.Drawing.Point(693, 699)
        Me._ctlLabel_696.Name = "_ctlLabel_696"
        Me._ctlLabel_696.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_696.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_696.TabIndex = 698
        Me._ctlLabel_697.AutoSize = True
        Me._ctlLabel_697.BackColor = System.Drawing.Color.White
        Me._ctlLabel_697.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_697.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_697.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_697, CType(697, Short))
        Me._ctlLabel_697.Location = New System.Drawing.Point(730, 699)
        Me._ctlLabel_697.Name = "_ctlLabel_697"
        Me._ctlLabel_697.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_697.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_697.TabIndex = 699
        Me._ctlLabel_698.AutoSize = True
        Me._ctlLabel_698.BackColor = System.Drawing.Color.White
        Me._ctlLabel_698.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_698.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_698.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_698, CType(698, Short))
        Me._ctlLabel_698.Location = New System.Drawing.Point(756, 699)
        Me._ctlLabel_698.Name = "_ctlLabel_698"
        Me._ctlLabel_698.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_698.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_698.TabIndex = 700
        Me._ctlLabel_699.AutoSize = True
        Me._ctlLabel_699.BackColor = System.Drawing.Color.White
        Me._ctlLabel_699.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_699.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_699.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_699, CType(699, Short))
        Me._ctlLabel_699.Location = New System.Drawing.Point(184, 710)
        Me._ctlLabel_699.Name = "_ctlLabel_699"
        Me._ctlLabel_699.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_699.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_699.TabIndex = 701
        Me._ctlLabel_700.AutoSize = True
        Me._ctlLabel_700.BackColor = System.Drawing.Color.White
        Me._ctlLabel_700.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_700.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_700.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_700, CType(700, Short))
        Me._ctlLabel_700.Location = New System.Drawing.Point(243, 710)
        Me._ctlLabel_700.Name = "_ctlLabel_700"
        Me._ctlLabel_700.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_700.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_700.TabIndex = 702
        Me._ctlLabel_701.AutoSize = True
        Me._ctlLabel_701.BackColor = System.Drawing.Color.White
        Me._ctlLabel_701.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_701.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_701.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_701, CType(701, Short))
        Me._ctlLabel_701.Location = New System.Drawing.Point(259, 710)
        Me._ctlLabel_701.Name = "_ctlLabel_701"
        Me._ctlLabel_701.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_701.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_701.TabIndex = 703
        Me._ctlLabel_702.AutoSize = True
        Me._ctlLabel_702.BackColor = System.Drawing.Color.White
        Me._ctlLabel_702.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_702.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_702.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_702, CType(702, Short))
        Me._ctlLabel_702.Location = New System.Drawing.Point(281, 710)
        Me._ctlLabel_702.Name = "_ctlLabel_702"
        Me._ctlLabel_702.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_702.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_702.TabIndex = 704
        Me._ctlLabel_703.AutoSize = True
        Me._ctlLabel_703.BackColor = System.Drawing.Color.White
        Me._ctlLabel_703.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_703.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_703.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_703, CType(703, Short))
        Me._ctlLabel_703.Location = New System.Drawing.Point(325, 710)
        Me._ctlLabel_703.Name = "_ctlLabel_703"
        Me._ctlLabel_703.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_703.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_703.TabIndex = 705
        Me._ctlLabel_704.AutoSize = True
        Me._ctlLabel_704.BackColor = System.Drawing.Color.White
        Me._ctlLabel_704.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_704.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_704.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_704, CType(704, Short))
        Me._ctlLabel_704.Location = New System.Drawing.Point(342, 710)
        Me._ctlLabel_704.Name = "_ctlLabel_704"
        Me._ctlLabel_704.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_704.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_704.TabIndex = 706
        Me._ctlLabel_705.AutoSize = True
        Me._ctlLabel_705.BackColor = System.Drawing.Color.White
        Me._ctlLabel_705.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_705.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_705.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_705, CType(705, Short))
        Me._ctlLabel_705.Location = New System.Drawing.Point(401, 710)
        Me._ctlLabel_705.Name = "_ctlLabel_705"
        Me._ctlLabel_705.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_705.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_705.TabIndex = 707
        Me._ctlLabel_706.AutoSize = True
        Me._ctlLabel_706.BackColor = System.Drawing.Color.White
        Me._ctlLabel_706.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_706.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_706.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_706, CType(706, Short))
        Me._ctlLabel_706.Location = New System.Drawing.Point(417, 710)
        Me._ctlLabel_706.Name = "_ctlLabel_706"
        Me._ctlLabel_706.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_706.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_706.TabIndex = 708
        Me._ctlLabel_707.AutoSize = True
        Me._ctlLabel_707.BackColor = System.Drawing.Color.White
        Me._ctlLabel_707.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_707.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_707.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_707, CType(707, Short))
        Me._ctlLabel_707.Location = New System.Drawing.Point(442, 710)
        Me._ctlLabel_707.Name = "_ctlLabel_707"
        Me._ctlLabel_707.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_707.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_707.TabIndex = 709
        Me._ctlLabel_708.AutoSize = True
        Me._ctlLabel_708.BackColor = System.Drawing.Color.White
        Me._ctlLabel_708.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_708.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_708.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_708, CType(708, Short))
        Me._ctlLabel_708.Location = New System.Drawing.Point(479, 710)
        Me._ctlLabel_708.Name = "_ctlLabel_708"
        Me._ctlLabel_708.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_708.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_708.TabIndex = 710
        Me._ctlLabel_709.AutoSize = True
        Me._ctlLabel_709.BackColor = System.Drawing.Color.White
        Me._ctlLabel_709.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_709.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_709.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_709, CType(709, Short))
        Me._ctlLabel_709.Location = New System.Drawing.Point(496, 710)
        Me._ctlLabel_709.Name = "_ctlLabel_709"
        Me._ctlLabel_709.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_709.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_709.TabIndex = 711
        Me._ctlLabel_710.AutoSize = True
        Me._ctlLabel_710.BackColor = System.Drawing.Color.White
        Me._ctlLabel_710.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_710.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_710.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_710, CType(710, Short))
        Me._ctlLabel_710.Location = New System.Drawing.Point(512, 710)
        Me._ctlLabel_710.Name = "_ctlLabel_710"
        Me._ctlLabel_710.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_710.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_710.TabIndex = 712
        Me._ctlLabel_711.AutoSize = True
        Me._ctlLabel_711.BackColor = System.Drawing.Color.White
        Me._ctlLabel_711.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_711.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_711.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_711, CType(711, Short))
        Me._ctlLabel_711.Location = New System.Drawing.Point(558, 710)
        Me._ctlLabel_711.Name = "_ctlLabel_711"
        Me._ctlLabel_711.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_711.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_711.TabIndex = 713
        Me._ctlLabel_712.AutoSize = True
        Me._ctlLabel_712.BackColor = System.Drawing.Color.White
        Me._ctlLabel_712.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_712.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_712.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_712, CType(712, Short))
        Me._ctlLabel_712.Location = New System.Drawing.Point(596, 710)
        Me._ctlLabel_712.Name = "_ctlLabel_712"
        Me._ctlLabel_712.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_712.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_712.TabIndex = 714
        Me._ctlLabel_713.AutoSize = True
        Me._ctlLabel_713.BackColor = System.Drawing.Color.White
        Me._ctlLabel_713.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_713.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_713.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_713, CType(713, Short))
        Me._ctlLabel_713.Location = New System.Drawing.Point(613, 710)
        Me._ctlLabel_713.Name = "_ctlLabel_713"
        Me._ctlLabel_713.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_713.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_713.TabIndex = 715
        Me._ctlLabel_714.AutoSize = True
        Me._ctlLabel_714.BackColor = System.Drawing.Color.White
        Me._ctlLabel_714.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_714.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_714.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_714, CType(714, Short))
        Me._ctlLabel_714.Location = New System.Drawing.Point(635, 710)
        Me._ctlLabel_714.Name = "_ctlLabel_714"
        Me._ctlLabel_714.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_714.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_714.TabIndex = 716
        Me._ctlLabel_715.AutoSize = True
        Me._ctlLabel_715.BackColor = System.Drawing.Color.White
        Me._ctlLabel_715.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_715.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_715.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_715, CType(715, Short))
    End Sub
#End Region
End Class
