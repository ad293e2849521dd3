Partial Class frmAccGLApp2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart16()
        Me._ctlLabel_739.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_739, CType(739, Short))
        Me._ctlLabel_739.Location = New System.Drawing.Point(4, 956)
        Me._ctlLabel_739.Name = "_ctlLabel_739"
        Me._ctlLabel_739.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_739.Size = New System.Drawing.Size(644, 10)
        Me._ctlLabel_739.TabIndex = 746
        Me._ctlLabel_739.Text = "OF CLAIM CONTAINING ANY MATERIALLY FALSE INFORMATION, OR CONCEALS FOR THE PUROPSE" & _
    " OF MISLEADING INFORMATION CONCERNING ANY FACT MATERIAL"
        Me._ctlLabel_740.AutoSize = True
        Me._ctlLabel_740.BackColor = System.Drawing.Color.White
        Me._ctlLabel_740.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_740.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_740.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_740, CType(740, Short))
        Me._ctlLabel_740.Location = New System.Drawing.Point(64, 954)
        Me._ctlLabel_740.Name = "_ctlLabel_740"
        Me._ctlLabel_740.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_740.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_740.TabIndex = 747
        Me._ctlLabel_741.AutoSize = True
        Me._ctlLabel_741.BackColor = System.Drawing.Color.White
        Me._ctlLabel_741.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_741.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_741.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_741, CType(741, Short))
        Me._ctlLabel_741.Location = New System.Drawing.Point(82, 954)
        Me._ctlLabel_741.Name = "_ctlLabel_741"
        Me._ctlLabel_741.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_741.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_741.TabIndex = 748
        Me._ctlLabel_742.AutoSize = True
        Me._ctlLabel_742.BackColor = System.Drawing.Color.White
        Me._ctlLabel_742.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_742.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_742.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_742, CType(742, Short))
        Me._ctlLabel_742.Location = New System.Drawing.Point(116, 954)
        Me._ctlLabel_742.Name = "_ctlLabel_742"
        Me._ctlLabel_742.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_742.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_742.TabIndex = 749
        Me._ctlLabel_743.AutoSize = True
        Me._ctlLabel_743.BackColor = System.Drawing.Color.White
        Me._ctlLabel_743.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_743.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_743.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_743, CType(743, Short))
        Me._ctlLabel_743.Location = New System.Drawing.Point(178, 954)
        Me._ctlLabel_743.Name = "_ctlLabel_743"
        Me._ctlLabel_743.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_743.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_743.TabIndex = 750
        Me._ctlLabel_744.AutoSize = True
        Me._ctlLabel_744.BackColor = System.Drawing.Color.White
        Me._ctlLabel_744.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_744.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_744.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_744, CType(744, Short))
        Me._ctlLabel_744.Location = New System.Drawing.Point(203, 954)
        Me._ctlLabel_744.Name = "_ctlLabel_744"
        Me._ctlLabel_744.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_744.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_744.TabIndex = 751
        Me._ctlLabel_745.AutoSize = True
        Me._ctlLabel_745.BackColor = System.Drawing.Color.White
        Me._ctlLabel_745.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_745.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_745.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_745, CType(745, Short))
        Me._ctlLabel_745.Location = New System.Drawing.Point(265, 954)
        Me._ctlLabel_745.Name = "_ctlLabel_745"
        Me._ctlLabel_745.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_745.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_745.TabIndex = 752
        Me._ctlLabel_746.AutoSize = True
        Me._ctlLabel_746.BackColor = System.Drawing.Color.White
        Me._ctlLabel_746.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_746.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_746.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_746, CType(746, Short))
        Me._ctlLabel_746.Location = New System.Drawing.Point(298, 954)
        Me._ctlLabel_746.Name = "_ctlLabel_746"
        Me._ctlLabel_746.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_746.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_746.TabIndex = 753
        Me._ctlLabel_747.AutoSize = True
        Me._ctlLabel_747.BackColor = System.Drawing.Color.White
        Me._ctlLabel_747.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_747.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_747.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_747, CType(747, Short))
        Me._ctlLabel_747.Location = New System.Drawing.Point(361, 954)
        Me._ctlLabel_747.Name = "_ctlLabel_747"
        Me._ctlLabel_747.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_747.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_747.TabIndex = 754
        Me._ctlLabel_748.AutoSize = True
        Me._ctlLabel_748.BackColor = System.Drawing.Color.White
        Me._ctlLabel_748.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_748.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_748.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_748, CType(748, Short))
        Me._ctlLabel_748.Location = New System.Drawing.Point(370, 954)
        Me._ctlLabel_748.Name = "_ctlLabel_748"
        Me._ctlLabel_748.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_748.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_748.TabIndex = 755
        Me._ctlLabel_749.AutoSize = True
        Me._ctlLabel_749.BackColor = System.Drawing.Color.White
        Me._ctlLabel_749.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_749.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_749.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_749, CType(749, Short))
        Me._ctlLabel_749.Location = New System.Drawing.Point(388, 954)
        Me._ctlLabel_749.Name = "_ctlLabel_749"
        Me._ctlLabel_749.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_749.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_749.TabIndex = 756
        Me._ctlLabel_750.AutoSize = True
        Me._ctlLabel_750.BackColor = System.Drawing.Color.White
        Me._ctlLabel_750.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_750.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_750.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_750, CType(750, Short))
        Me._ctlLabel_750.Location = New System.Drawing.Point(442, 954)
        Me._ctlLabel_750.Name = "_ctlLabel_750"
        Me._ctlLabel_750.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_750.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_750.TabIndex = 757
        Me._ctlLabel_751.AutoSize = True
        Me._ctlLabel_751.BackColor = System.Drawing.Color.White
        Me._ctlLabel_751.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_751.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_751.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_751, CType(751, Short))
        Me._ctlLabel_751.Location = New System.Drawing.Point(465, 954)
        Me._ctlLabel_751.Name = "_ctlLabel_751"
        Me._ctlLabel_751.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_751.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_751.TabIndex = 758
        Me._ctlLabel_752.AutoSize = True
        Me._ctlLabel_752.BackColor = System.Drawing.Color.White
        Me._ctlLabel_752.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_752.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_752.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_752, CType(752, Short))
        Me._ctlLabel_752.Location = New System.Drawing.Point(488, 954)
        Me._ctlLabel_752.Name = "_ctlLabel_752"
        Me._ctlLabel_752.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_752.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_752.TabIndex = 759
        Me._ctlLabel_753.AutoSize = True
        Me._ctlLabel_753.BackColor = System.Drawing.Color.White
        Me._ctlLabel_753.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_753.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_753.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_753, CType(753, Short))
        Me._ctlLabel_753.Location = New System.Drawing.Point(535, 954)
        Me._ctlLabel_753.Name = "_ctlLabel_753"
        Me._ctlLabel_753.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_753.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_753.TabIndex = 760
        Me._ctlLabel_754.AutoSize = True
        Me._ctlLabel_754.BackColor = System.Drawing.Color.White
        Me._ctlLabel_754.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_754.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_754.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_754, CType(754, Short))
        Me._ctlLabel_754.Location = New System.Drawing.Point(552, 954)
        Me._ctlLabel_754.Name = "_ctlLabel_754"
        Me._ctlLabel_754.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_754.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_754.TabIndex = 761
        Me._ctlLabel_755.AutoSize = True
        Me._ctlLabel_755.BackColor = System.Drawing.Color.White
        Me._ctlLabel_755.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_755.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_755.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_755, CType(755, Short))
        Me._ctlLabel_755.Location = New System.Drawing.Point(613, 954)
        Me._ctlLabel_755.Name = "_ctlLabel_755"
        Me._ctlLabel_755.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_755.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_755.TabIndex = 762
        Me._ctlLabel_756.AutoSize = True
        Me._ctlLabel_756.BackColor = System.Drawing.Color.White
        Me._ctlLabel_756.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_756.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_756.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_756, CType(756, Short))
        Me._ctlLabel_756.Location = New System.Drawing.Point(682, 954)
        Me._ctlLabel_756.Name = "_ctlLabel_756"
        Me._ctlLabel_756.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_756.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_756.TabIndex = 763
        Me._ctlLabel_757.AutoSize = True
        Me._ctlLabel_757.BackColor = System.Drawing.Color.White
        Me._ctlLabel_757.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_757.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_757.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_757, CType(757, Short))
        Me._ctlLabel_757.Location = New System.Drawing.Point(746, 954)
        Me._ctlLabel_757.Name = "_ctlLabel_757"
        Me._ctlLabel_757.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_757.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_757.TabIndex = 764
        Me._ctlLabel_758.AutoSize = True
        Me._ctlLabel_758.BackColor = System.Drawing.Color.White
        Me._ctlLabel_758.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_758.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_758.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_758, CType(758, Short))
        Me._ctlLabel_758.Location = New System.Drawing.Point(4, 967)
        Me._ctlLabel_758.Name = "_ctlLabel_758"
        Me._ctlLabel_758.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_758.Size = New System.Drawing.Size(638, 10)
        Me._ctlLabel_758.TabIndex = 765
        Me._ctlLabel_758.Text = "THERETO COMMITS A FRAUDULENT INSURANCE ACT, WHICH IS A CRIME AND SUBJECTS THE PER" & _
    "SON TO CRIMINAL AND [NY: SUBSTANTIAL] CIVIL PENALTIES. (NOT"
        Me._ctlLabel_759.AutoSize = True
        Me._ctlLabel_759.BackColor = System.Drawing.Color.White
        Me._ctlLabel_759.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_759.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_759.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_759, CType(759, Short))
        Me._ctlLabel_759.Location = New System.Drawing.Point(32, 965)
        Me._ctlLabel_759.Name = "_ctlLabel_759"
        Me._ctlLabel_759.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_759.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_759.TabIndex = 766
        Me._ctlLabel_760.AutoSize = True
        Me._ctlLabel_760.BackColor = System.Drawing.Color.White
        Me._ctlLabel_760.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_760.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_760.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_760, CType(760, Short))
        Me._ctlLabel_760.Location = New System.Drawing.Point(82, 965)
        Me._ctlLabel_760.Name = "_ctlLabel_760"
        Me._ctlLabel_760.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_760.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_760.TabIndex = 767
        Me._ctlLabel_761.AutoSize = True
        Me._ctlLabel_761.BackColor = System.Drawing.Color.White
        Me._ctlLabel_761.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_761.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_761.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_761, CType(761, Short))
        Me._ctlLabel_761.Location = New System.Drawing.Point(123, 965)
        Me._ctlLabel_761.Name = "_ctlLabel_761"
        Me._ctlLabel_761.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_761.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_761.TabIndex = 768
        Me._ctlLabel_762.AutoSize = True
        Me._ctlLabel_762.BackColor = System.Drawing.Color.White
        Me._ctlLabel_762.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_762.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_762.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_762, CType(762, Short))
        Me._ctlLabel_762.Location = New System.Drawing.Point(130, 965)
        Me._ctlLabel_762.Name = "_ctlLabel_762"
        Me._ctlLabel_762.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_762.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_762.TabIndex = 769
        Me._ctlLabel_763.AutoSize = True
        Me._ctlLabel_763.BackColor = System.Drawing.Color.White
        Me._ctlLabel_763.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_763.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_763.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_763, CType(763, Short))
        Me._ctlLabel_763.Location = New System.Drawing.Point(178, 965)
        Me._ctlLabel_763.Name = "_ctlLabel_763"
        Me._ctlLabel_763.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_763.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_763.TabIndex = 770
        Me._ctlLabel_764.AutoSize = True
        Me._ctlLabel_764.BackColor = System.Drawing.Color.White
        Me._ctlLabel_764.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_764.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_764.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_764, CType(764, Short))
        Me._ctlLabel_764.Location = New System.Drawing.Point(189, 965)
        Me._ctlLabel_764.Name = "_ctlLabel_764"
        Me._ctlLabel_764.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_764.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_764.TabIndex = 771
        Me._ctlLabel_765.AutoSize = True
        Me._ctlLabel_765.BackColor = System.Drawing.Color.White
        Me._ctlLabel_765.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_765.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_765.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_765, CType(765, Short))
        Me._ctlLabel_765.Location = New System.Drawing.Point(252, 965)
        Me._ctlLabel_765.Name = "_ctlLabel_765"
        Me._ctlLabel_765.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_765.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_765.TabIndex = 772
        Me._ctlLabel_766.AutoSize = True
        Me._ctlLabel_766.BackColor = System.Drawing.Color.White
        Me._ctlLabel_766.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_766.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_766.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_766, CType(766, Short))
        Me._ctlLabel_766.Location = New System.Drawing.Point(308, 965)
        Me._ctlLabel_766.Name = "_ctlLabel_766"
        Me._ctlLabel_766.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_766.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_766.TabIndex = 773
        Me._ctlLabel_767.AutoSize = True
        Me._ctlLabel_767.BackColor = System.Drawing.Color.White
        Me._ctlLabel_767.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_767.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_767.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_767, CType(767, Short))
        Me._ctlLabel_767.Location = New System.Drawing.Point(327, 965)
        Me._ctlLabel_767.Name = "_ctlLabel_767"
        Me._ctlLabel_767.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_767.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_767.TabIndex = 774
        Me._ctlLabel_768.AutoSize = True
        Me._ctlLabel_768.BackColor = System.Drawing.Color.White
        Me._ctlLabel_768.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_768.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_768.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_768, CType(768, Short))
        Me._ctlLabel_768.Location = New System.Drawing.Point(335, 965)
        Me._ctlLabel_768.Name = "_ctlLabel_768"
        Me._ctlLabel_768.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_768.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_768.TabIndex = 775
        Me._ctlLabel_769.AutoSize = True
        Me._ctlLabel_769.BackColor = System.Drawing.Color.White
        Me._ctlLabel_769.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_769.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_769.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_769, CType(769, Short))
        Me._ctlLabel_769.Location = New System.Drawing.Point(370, 965)
        Me._ctlLabel_769.Name = "_ctlLabel_769"
        Me._ctlLabel_769.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_769.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_769.TabIndex = 776
        Me._ctlLabel_770.AutoSize = True
        Me._ctlLabel_770.BackColor = System.Drawing.Color.White
        Me._ctlLabel_770.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_770.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_770.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_770, CType(770, Short))
        Me._ctlLabel_770.Location = New System.Drawing.Point(383, 965)
        Me._ctlLabel_770.Name = "_ctlLabel_770"
        Me._ctlLabel_770.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_770.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_770.TabIndex = 777
        Me._ctlLabel_771.AutoSize = True
        Me._ctlLabel_771.BackColor = System.Drawing.Color.White
        Me._ctlLabel_771.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_771.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_771.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_771, CType(771, Short))
        Me._ctlLabel_771.Location = New System.Drawing.Point(394, 965)
        Me._ctlLabel_771.Name = "_ctlLabel_771"
        Me._ctlLabel_771.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_771.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_771.TabIndex = 778
        Me._ctlLabel_772.AutoSize = True
        Me._ctlLabel_772.BackColor = System.Drawing.Color.White
        Me._ctlLabel_772.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_772.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_772.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_772, CType(772, Short))
        Me._ctlLabel_772.Location = New System.Drawing.Point(426, 965)
        Me._ctlLabel_772.Name = "_ctlLabel_772"
        Me._ctlLabel_772.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_772.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_772.TabIndex = 779
        Me._ctlLabel_773.AutoSize = True
        Me._ctlLabel_773.BackColor = System.Drawing.Color.White
        Me._ctlLabel_773.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_773.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_773.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_773, CType(773, Short))
        Me._ctlLabel_773.Location = New System.Drawing.Point(450, 965)
        Me._ctlLabel_773.Name = "_ctlLabel_773"
        Me._ctlLabel_773.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_773.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_773.TabIndex = 780
        Me._ctlLabel_774.AutoSize = True
        Me._ctlLabel_774.BackColor = System.Drawing.Color.White
        Me._ctlLabel_774.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_774.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_774.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_774, CType(774, Short))
        Me._ctlLabel_774.Location = New System.Drawing.Point(500, 965)
        Me._ctlLabel_774.Name = "_ctlLabel_774"
        Me._ctlLabel_774.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_774.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_774.TabIndex = 781
        Me._ctlLabel_775.AutoSize = True
        Me._ctlLabel_775.BackColor = System.Drawing.Color.White
        Me._ctlLabel_775.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_775.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_775.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_775, CType(775, Short))
        Me._ctlLabel_775.Location = New System.Drawing.Point(522, 965)
        Me._ctlLabel_775.Name = "_ctlLabel_775"
        Me._ctlLabel_775.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_775.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_775.TabIndex = 782
        Me._ctlLabel_776.AutoSize = True
        Me._ctlLabel_776.BackColor = System.Drawing.Color.White
        Me._ctlLabel_776.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_776.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_776.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_776, CType(776, Short))
        Me._ctlLabel_776.Location = New System.Drawing.Point(562, 965)
        Me._ctlLabel_776.Name = "_ctlLabel_776"
        Me._ctlLabel_776.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_776.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_776.TabIndex = 783
        Me._ctlLabel_777.AutoSize = True
        Me._ctlLabel_777.BackColor = System.Drawing.Color.White
        Me._ctlLabel_777.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_777.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_777.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_777, CType(777, Short))
        Me._ctlLabel_777.Location = New System.Drawing.Point(579, 965)
        Me._ctlLabel_777.Name = "_ctlLabel_777"
        Me._ctlLabel_777.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_777.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_777.TabIndex = 784
        Me._ctlLabel_778.AutoSize = True
        Me._ctlLabel_778.BackColor = System.Drawing.Color.White
        Me._ctlLabel_778.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_778.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_778.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_778, CType(778, Short))
        Me._ctlLabel_778.Location = New System.Drawing.Point(626, 965)
        Me._ctlLabel_778.Name = "_ctlLabel_778"
        Me._ctlLabel_778.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_778.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_778.TabIndex = 785
        Me._ctlLabel_779.AutoSize = True
        Me._ctlLabel_779.BackColor = System.Drawing.Color.White
        Me._ctlLabel_779.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_779.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_779.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_779, CType(779, Short))
        Me._ctlLabel_779.Location = New System.Drawing.Point(650, 965)
        Me._ctlLabel_779.Name = "_ctlLabel_779"
        Me._ctlLabel_779.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_779.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_779.TabIndex = 786
        Me._ctlLabel_780.AutoSize = True
        Me._ctlLabel_780.BackColor = System.Drawing.Color.White
        Me._ctlLabel_780.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_780.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_780.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_780, CType(780, Short))
        Me._ctlLabel_780.Location = New System.Drawing.Point(653, 965)
        Me._ctlLabel_780.Name = "_ctlLabel_780"
        Me._ctlLabel_780.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_780.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_780.TabIndex = 787
        Me._ctlLabel_781.AutoSize = True
        Me._ctlLabel_781.BackColor = System.Drawing.Color.White
        Me._ctlLabel_781.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_781.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_781.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_781, CType(781, Short))
        Me._ctlLabel_781.Location = New System.Drawing.Point(666, 965)
        Me._ctlLabel_781.Name = "_ctlLabel_781"
        Me._ctlLabel_781.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_781.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_781.TabIndex = 788
        Me._ctlLabel_782.AutoSize = True
        Me._ctlLabel_782.BackColor = System.Drawing.Color.White
        Me._ctlLabel_782.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_782.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_782.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_782, CType(782, Short))
        Me._ctlLabel_782.Location = New System.Drawing.Point(673, 965)
        Me._ctlLabel_782.Name = "_ctlLabel_782"
        Me._ctlLabel_782.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_782.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_782.TabIndex = 789
        Me._ctlLabel_783.AutoSize = True
        Me._ctlLabel_783.BackColor = System.Drawing.Color.White
        Me._ctlLabel_783.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_783.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_783.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_783, CType(783, Short))
        Me._ctlLabel_783.Location = New System.Drawing.Point(735, 965)
        Me._ctlLabel_783.Name = "_ctlLabel_783"
        Me._ctlLabel_783.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_783.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_783.TabIndex = 790
        Me._ctlLabel_784.AutoSize = True
        Me._ctlLabel_784.BackColor = System.Drawing.Color.White
        Me._ctlLabel_784.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_784.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_784.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_784, CType(784, Short))
        Me._ctlLabel_784.Location = New System.Drawing.Point(743, 965)
        Me._ctlLabel_784.Name = "_ctlLabel_784"
        Me._ctlLabel_784.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_784.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_784.TabIndex = 791
        Me._ctlLabel_785.AutoSize = True
        Me._ctlLabel_785.BackColor = System.Drawing.Color.White
        Me._ctlLabel_785.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_785.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_785.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_785, CType(785, Short))
        Me._ctlLabel_785.Location = New System.Drawing.Point(4, 978)
        Me._ctlLabel_785.Name = "_ctlLabel_785"
        Me._ctlLabel_785.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_785.Size = New System.Drawing.Size(439, 10)
        Me._ctlLabel_785.TabIndex = 792
        Me._ctlLabel_785.Text = "APPLICABLE IN CO, HI, NE OH, OK, OR VT; IN DC, LA, ME, TN AND VA. INSURANCE BENEF" & _
    "ITS MAY ALSO BE DENIED)"
        Me._ctlLabel_786.AutoSize = True
        Me._ctlLabel_786.BackColor = System.Drawing.Color.White
        Me._ctlLabel_786.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_786.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_786.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_786, CType(786, Short))
        Me._ctlLabel_786.Location = New System.Drawing.Point(52, 976)
        Me._ctlLabel_786.Name = "_ctlLabel_786"
        Me._ctlLabel_786.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_786.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_786.TabIndex = 793
        Me._ctlLabel_787.AutoSize = True
        Me._ctlLabel_787.BackColor = System.Drawing.Color.White
        Me._ctlLabel_787.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_787.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_787.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_787, CType(787, Short))
        Me._ctlLabel_787.Location = New System.Drawing.Point(58, 976)
        Me._ctlLabel_787.Name = "_ctlLabel_787"
        Me._ctlLabel_787.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_787.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_787.TabIndex = 794
        Me._ctlLabel_788.AutoSize = True
        Me._ctlLabel_788.BackColor = System.Drawing.Color.White
        Me._ctlLabel_788.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_788.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_788.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_788, CType(788, Short))
        Me._ctlLabel_788.Location = New System.Drawing.Point(60, 976)
        Me._ctlLabel_788.Name = "_ctlLabel_788"
        Me._ctlLabel_788.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_788.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_788.TabIndex = 795
        Me._ctlLabel_789.AutoSize = True
        Me._ctlLabel_789.BackColor = System.Drawing.Color.White
        Me._ctlLabel_789.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_789.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_789.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_789, CType(789, Short))
        Me._ctlLabel_789.Location = New System.Drawing.Point(82, 976)
        Me._ctlLabel_789.Name = "_ctlLabel_789"
        Me._ctlLabel_789.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_789.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_789.TabIndex = 796
        Me._ctlLabel_790.AutoSize = True
        Me._ctlLabel_790.BackColor = System.Drawing.Color.White
        Me._ctlLabel_790.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_790.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_790.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_790, CType(790, Short))
        Me._ctlLabel_790.Location = New System.Drawing.Point(139, 976)
        Me._ctlLabel_790.Name = "_ctlLabel_790"
        Me._ctlLabel_790.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_790.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_790.TabIndex = 797
        Me._ctlLabel_791.AutoSize = True
        Me._ctlLabel_791.BackColor = System.Drawing.Color.White
        Me._ctlLabel_791.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_791.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_791.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_791, CType(791, Short))
        Me._ctlLabel_791.Location = New System.Drawing.Point(151, 976)
        Me._ctlLabel_791.Name = "_ctlLabel_791"
        Me._ctlLabel_791.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_791.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_791.TabIndex = 798
        Me._ctlLabel_792.AutoSize = True
        Me._ctlLabel_792.BackColor = System.Drawing.Color.White
        Me._ctlLabel_792.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_792.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_792.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_792, CType(792, Short))
        Me._ctlLabel_792.Location = New System.Drawing.Point(164, 976)
        Me._ctlLabel_792.Name = "_ctlLabel_792"
        Me._ctlLabel_792.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_792.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_792.TabIndex = 799
        Me._ctlLabel_793.AutoSize = True
        Me._ctlLabel_793.BackColor = System.Drawing.Color.White
        Me._ctlLabel_793.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_793.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_793.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_793, CType(793, Short))
        Me._ctlLabel_793.Location = New System.Drawing.Point(169, 976)
        Me._ctlLabel_793.Name = "_ctlLabel_793"
        Me._ctlLabel_793.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_793.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_793.TabIndex = 800
        Me._ctlLabel_794.AutoSize = True
        Me._ctlLabel_794.BackColor = System.Drawing.Color.White
        Me._ctlLabel_794.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_794.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_794.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_794, CType(794, Short))
        Me._ctlLabel_794.Location = New System.Drawing.Point(178, 976)
        Me._ctlLabel_794.Name = "_ctlLabel_794"
        Me._ctlLabel_794.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_794.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_794.TabIndex = 801
        Me._ctlLabel_795.AutoSize = True
        Me._ctlLabel_795.BackColor = System.Drawing.Color.White
        Me._ctlLabel_795.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_795.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_795.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_795, CType(795, Short))
        Me._ctlLabel_795.Location = New System.Drawing.Point(184, 976)
        Me._ctlLabel_795.Name = "_ctlLabel_795"
        Me._ctlLabel_795.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_795.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_795.TabIndex = 802
        Me._ctlLabel_796.AutoSize = True
        Me._ctlLabel_796.BackColor = System.Drawing.Color.White
        Me._ctlLabel_796.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_796.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_796.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_796, CType(796, Short))
        Me._ctlLabel_796.Location = New System.Drawing.Point(196, 976)
        Me._ctlLabel_796.Name = "_ctlLabel_796"
        Me._ctlLabel_796.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_796.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_796.TabIndex = 803
        Me._ctlLabel_797.AutoSize = True
        Me._ctlLabel_797.BackColor = System.Drawing.Color.White
        Me._ctlLabel_797.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_797.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_797.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_797, CType(797, Short))
        Me._ctlLabel_797.Location = New System.Drawing.Point(202, 976)
        Me._ctlLabel_797.Name = "_ctlLabel_797"
        Me._ctlLabel_797.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_797.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_797.TabIndex = 804
        Me._ctlLabel_798.AutoSize = True
        Me._ctlLabel_798.BackColor = System.Drawing.Color.White
        Me._ctlLabel_798.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_798.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_798.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_798, CType(798, Short))
        Me._ctlLabel_798.Location = New System.Drawing.Point(215, 976)
        Me._ctlLabel_798.Name = "_ctlLabel_798"
        Me._ctlLabel_798.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_798.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_798.TabIndex = 805
        Me._ctlLabel_799.AutoSize = True
        Me._ctlLabel_799.BackColor = System.Drawing.Color.White
        Me._ctlLabel_799.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_799.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_799.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_799, CType(799, Short))
        Me._ctlLabel_799.Location = New System.Drawing.Point(220, 976)
        Me._ctlLabel_799.Name = "_ctlLabel_799"
        Me._ctlLabel_799.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_799.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_799.TabIndex = 806
        Me._ctlLabel_800.AutoSize = True
        Me._ctlLabel_800.BackColor = System.Drawing.Color.White
        Me._ctlLabel_800.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_800.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_800.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_800, CType(800, Short))
        Me._ctlLabel_800.Location = New System.Drawing.Point(233, 976)
        Me._ctlLabel_800.Name = "_ctlLabel_800"
        Me._ctlLabel_800.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_800.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_800.TabIndex = 807
        Me._ctlLabel_801.AutoSize = True
        Me._ctlLabel_801.BackColor = System.Drawing.Color.White
        Me._ctlLabel_801.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_801.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_801.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_801, CType(801, Short))
        Me._ctlLabel_801.Location = New System.Drawing.Point(239, 976)
        Me._ctlLabel_801.Name = "_ctlLabel_801"
        Me._ctlLabel_801.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_801.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_801.TabIndex = 808
        Me._ctlLabel_802.AutoSize = True
        Me._ctlLabel_802.BackColor = System.Drawing.Color.White
        Me._ctlLabel_802.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_802.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_802.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_802, CType(802, Short))
        Me._ctlLabel_802.Location = New System.Drawing.Point(251, 976)
        Me._ctlLabel_802.Name = "_ctlLabel_802"
        Me._ctlLabel_802.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_802.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_802.TabIndex = 809
        Me._ctlLabel_803.AutoSize = True
        Me._ctlLabel_803.BackColor = System.Drawing.Color.White
        Me._ctlLabel_803.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_803.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_803.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_803, CType(803, Short))
        Me._ctlLabel_803.Location = New System.Drawing.Point(257, 976)
        Me._ctlLabel_803.Name = "_ctlLabel_803"
        Me._ctlLabel_803.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_803.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_803.TabIndex = 810
        Me._ctlLabel_804.AutoSize = True
        Me._ctlLabel_804.BackColor = System.Drawing.Color.White
        Me._ctlLabel_804.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_804.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_804.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_804, CType(804, Short))
        Me._ctlLabel_804.Location = New System.Drawing.Point(269, 976)
        Me._ctlLabel_804.Name = "_ctlLabel_804"
        Me._ctlLabel_804.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_804.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_804.TabIndex = 811
        Me._ctlLabel_805.AutoSize = True
        Me._ctlLabel_805.BackColor = System.Drawing.Color.White
        Me._ctlLabel_805.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_805.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_805.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_805, CType(805, Short))
        Me._ctlLabel_805.Location = New System.Drawing.Point(285, 976)
        Me._ctlLabel_805.Name = "_ctlLabel_805"
        Me._ctlLabel_805.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_805.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_805.TabIndex = 812
        Me._ctlLabel_806.AutoSize = True
        Me._ctlLabel_806.BackColor = System.Drawing.Color.White
        Me._ctlLabel_806.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_806.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_806.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_806, CType(806, Short))
        Me._ctlLabel_806.Location = New System.Drawing.Point(307, 976)
        Me._ctlLabel_806.Name = "_ctlLabel_806"
        Me._ctlLabel_806.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_806.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_806.TabIndex = 813
        Me._ctlLabel_807.AutoSize = True
        Me._ctlLabel_807.BackColor = System.Drawing.Color.White
        Me._ctlLabel_807.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_807.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_807.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_807, CType(807, Short))
        Me._ctlLabel_807.Location = New System.Drawing.Point(321, 976)
        Me._ctlLabel_807.Name = "_ctlLabel_807"
        Me._ctlLabel_807.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_807.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_807.TabIndex = 814
        Me._ctlLabel_808.AutoSize = True
        Me._ctlLabel_808.BackColor = System.Drawing.Color.White
        Me._ctlLabel_808.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_808.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_808.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_808, CType(808, Short))
        Me._ctlLabel_808.Location = New System.Drawing.Point(326, 976)
        Me._ctlLabel_808.Name = "_ctlLabel_808"
        Me._ctlLabel_808.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_808.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_808.TabIndex = 815
        Me._ctlLabel_809.AutoSize = True
        Me._ctlLabel_809.BackColor = System.Drawing.Color.White
        Me._ctlLabel_809.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_809.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_809.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_809, CType(809, Short))
        Me._ctlLabel_809.Location = New System.Drawing.Point(381, 976)
        Me._ctlLabel_809.Name = "_ctlLabel_809"
        Me._ctlLabel_809.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_809.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_809.TabIndex = 816
        Me._ctlLabel_810.AutoSize = True
        Me._ctlLabel_810.BackColor = System.Drawing.Color.White
        Me._ctlLabel_810.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_810.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_810.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_810, CType(810, Short))
        Me._ctlLabel_810.Location = New System.Drawing.Point(425, 976)
        Me._ctlLabel_810.Name = "_ctlLabel_810"
        Me._ctlLabel_810.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_810.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_810.TabIndex = 817
        Me._ctlLabel_811.AutoSize = True
        Me._ctlLabel_811.BackColor = System.Drawing.Color.White
        Me._ctlLabel_811.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_811.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_811.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_811, CType(811, Short))
        Me._ctlLabel_811.Location = New System.Drawing.Point(449, 976)
        Me._ctlLabel_811.Name = "_ctlLabel_811"
        Me._ctlLabel_811.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_811.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_811.TabIndex = 818
        Me._ctlLabel_812.AutoSize = True
        Me._ctlLabel_812.BackColor = System.Drawing.Color.White
        Me._ctlLabel_812.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_812.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_812.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_812, CType(812, Short))
        Me._ctlLabel_812.Location = New System.Drawing.Point(476, 976)
        Me._ctlLabel_812.Name = "_ctlLabel_812"
        Me._ctlLabel_812.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_812.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_812.TabIndex = 819
        Me._ctlLabel_813.AutoSize = True
        Me._ctlLabel_813.BackColor = System.Drawing.Color.White
        Me._ctlLabel_813.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_813.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_813.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_813, CType(813, Short))
        Me._ctlLabel_813.Location = New System.Drawing.Point(490, 976)
        Me._ctlLabel_813.Name = "_ctlLabel_813"
        Me._ctlLabel_813.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_813.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_813.TabIndex = 820
        Me._ctlLabel_814.AutoSize = True
        Me._ctlLabel_814.BackColor = System.Drawing.Color.White
        Me._ctlLabel_814.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_814.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_814.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_814, CType(814, Short))
        Me._ctlLabel_814.Location = New System.Drawing.Point(521, 976)
    End Sub
#End Region
End Class
