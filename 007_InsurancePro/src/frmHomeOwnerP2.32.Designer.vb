Partial Class frmHomeOwnerP2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
        Me._ctlLabel_742.BackColor = System.Drawing.Color.White
        Me._ctlLabel_742.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_742.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_742.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_742, CType(742, Short))
        Me._ctlLabel_742.Location = New System.Drawing.Point(128, 723)
        Me._ctlLabel_742.Name = "_ctlLabel_742"
        Me._ctlLabel_742.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_742.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_742.TabIndex = 681
        '
        '_ctlLabel_743
        '
        Me._ctlLabel_743.AutoSize = True
        Me._ctlLabel_743.BackColor = System.Drawing.Color.White
        Me._ctlLabel_743.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_743.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_743.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_743, CType(743, Short))
        Me._ctlLabel_743.Location = New System.Drawing.Point(141, 723)
        Me._ctlLabel_743.Name = "_ctlLabel_743"
        Me._ctlLabel_743.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_743.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_743.TabIndex = 682
        '
        '_ctlLabel_744
        '
        Me._ctlLabel_744.AutoSize = True
        Me._ctlLabel_744.BackColor = System.Drawing.Color.White
        Me._ctlLabel_744.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_744.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_744.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_744, CType(744, Short))
        Me._ctlLabel_744.Location = New System.Drawing.Point(182, 723)
        Me._ctlLabel_744.Name = "_ctlLabel_744"
        Me._ctlLabel_744.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_744.Size = New System.Drawing.Size(589, 12)
        Me._ctlLabel_744.TabIndex = 683
        Me._ctlLabel_744.Text = "ACCORDANCE WITH THE POLICY CONDITIONS . THIS BINDER IS CANCELLED WHEN REPLACED BY "& _
    "A POLICY . IF THIS BINDER"
        '
        '_ctlLabel_745
        '
        Me._ctlLabel_745.AutoSize = True
        Me._ctlLabel_745.BackColor = System.Drawing.Color.White
        Me._ctlLabel_745.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_745.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_745.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_745, CType(745, Short))
        Me._ctlLabel_745.Location = New System.Drawing.Point(253, 722)
        Me._ctlLabel_745.Name = "_ctlLabel_745"
        Me._ctlLabel_745.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_745.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_745.TabIndex = 684
        '
        '_ctlLabel_746
        '
        Me._ctlLabel_746.AutoSize = True
        Me._ctlLabel_746.BackColor = System.Drawing.Color.White
        Me._ctlLabel_746.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_746.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_746.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_746, CType(746, Short))
        Me._ctlLabel_746.Location = New System.Drawing.Point(281, 722)
        Me._ctlLabel_746.Name = "_ctlLabel_746"
        Me._ctlLabel_746.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_746.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_746.TabIndex = 685
        '
        '_ctlLabel_747
        '
        Me._ctlLabel_747.AutoSize = True
        Me._ctlLabel_747.BackColor = System.Drawing.Color.White
        Me._ctlLabel_747.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_747.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_747.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_747, CType(747, Short))
        Me._ctlLabel_747.Location = New System.Drawing.Point(303, 722)
        Me._ctlLabel_747.Name = "_ctlLabel_747"
        Me._ctlLabel_747.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_747.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_747.TabIndex = 686
        '
        '_ctlLabel_748
        '
        Me._ctlLabel_748.AutoSize = True
        Me._ctlLabel_748.BackColor = System.Drawing.Color.White
        Me._ctlLabel_748.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_748.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_748.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_748, CType(748, Short))
        Me._ctlLabel_748.Location = New System.Drawing.Point(340, 722)
        Me._ctlLabel_748.Name = "_ctlLabel_748"
        Me._ctlLabel_748.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_748.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_748.TabIndex = 687
        '
        '_ctlLabel_749
        '
        Me._ctlLabel_749.AutoSize = True
        Me._ctlLabel_749.BackColor = System.Drawing.Color.White
        Me._ctlLabel_749.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_749.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_749.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_749, CType(749, Short))
        Me._ctlLabel_749.Location = New System.Drawing.Point(400, 722)
        Me._ctlLabel_749.Name = "_ctlLabel_749"
        Me._ctlLabel_749.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_749.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_749.TabIndex = 688
        '
        '_ctlLabel_750
        '
        Me._ctlLabel_750.AutoSize = True
        Me._ctlLabel_750.BackColor = System.Drawing.Color.White
        Me._ctlLabel_750.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_750.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_750.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_750, CType(750, Short))
        Me._ctlLabel_750.Location = New System.Drawing.Point(407, 722)
        Me._ctlLabel_750.Name = "_ctlLabel_750"
        Me._ctlLabel_750.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_750.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_750.TabIndex = 689
        '
        '_ctlLabel_751
        '
        Me._ctlLabel_751.AutoSize = True
        Me._ctlLabel_751.BackColor = System.Drawing.Color.White
        Me._ctlLabel_751.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_751.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_751.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_751, CType(751, Short))
        Me._ctlLabel_751.Location = New System.Drawing.Point(432, 722)
        Me._ctlLabel_751.Name = "_ctlLabel_751"
        Me._ctlLabel_751.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_751.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_751.TabIndex = 690
        '
        '_ctlLabel_752
        '
        Me._ctlLabel_752.AutoSize = True
        Me._ctlLabel_752.BackColor = System.Drawing.Color.White
        Me._ctlLabel_752.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_752.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_752.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_752, CType(752, Short))
        Me._ctlLabel_752.Location = New System.Drawing.Point(469, 722)
        Me._ctlLabel_752.Name = "_ctlLabel_752"
        Me._ctlLabel_752.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_752.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_752.TabIndex = 691
        '
        '_ctlLabel_753
        '
        Me._ctlLabel_753.AutoSize = True
        Me._ctlLabel_753.BackColor = System.Drawing.Color.White
        Me._ctlLabel_753.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_753.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_753.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_753, CType(753, Short))
        Me._ctlLabel_753.Location = New System.Drawing.Point(481, 722)
        Me._ctlLabel_753.Name = "_ctlLabel_753"
        Me._ctlLabel_753.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_753.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_753.TabIndex = 692
        '
        '_ctlLabel_754
        '
        Me._ctlLabel_754.AutoSize = True
        Me._ctlLabel_754.BackColor = System.Drawing.Color.White
        Me._ctlLabel_754.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_754.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_754.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_754, CType(754, Short))
        Me._ctlLabel_754.Location = New System.Drawing.Point(540, 722)
        Me._ctlLabel_754.Name = "_ctlLabel_754"
        Me._ctlLabel_754.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_754.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_754.TabIndex = 693
        '
        '_ctlLabel_755
        '
        Me._ctlLabel_755.AutoSize = True
        Me._ctlLabel_755.BackColor = System.Drawing.Color.White
        Me._ctlLabel_755.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_755.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_755.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_755, CType(755, Short))
        Me._ctlLabel_755.Location = New System.Drawing.Point(572, 722)
        Me._ctlLabel_755.Name = "_ctlLabel_755"
        Me._ctlLabel_755.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_755.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_755.TabIndex = 694
        '
        '_ctlLabel_756
        '
        Me._ctlLabel_756.AutoSize = True
        Me._ctlLabel_756.BackColor = System.Drawing.Color.White
        Me._ctlLabel_756.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_756.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_756.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_756, CType(756, Short))
        Me._ctlLabel_756.Location = New System.Drawing.Point(624, 722)
        Me._ctlLabel_756.Name = "_ctlLabel_756"
        Me._ctlLabel_756.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_756.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_756.TabIndex = 695
        '
        '_ctlLabel_757
        '
        Me._ctlLabel_757.AutoSize = True
        Me._ctlLabel_757.BackColor = System.Drawing.Color.White
        Me._ctlLabel_757.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_757.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_757.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_757, CType(757, Short))
        Me._ctlLabel_757.Location = New System.Drawing.Point(640, 722)
        Me._ctlLabel_757.Name = "_ctlLabel_757"
        Me._ctlLabel_757.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_757.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_757.TabIndex = 696
        '
        '_ctlLabel_758
        '
        Me._ctlLabel_758.AutoSize = True
        Me._ctlLabel_758.BackColor = System.Drawing.Color.White
        Me._ctlLabel_758.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_758.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_758.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_758, CType(758, Short))
        Me._ctlLabel_758.Location = New System.Drawing.Point(650, 722)
        Me._ctlLabel_758.Name = "_ctlLabel_758"
        Me._ctlLabel_758.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_758.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_758.TabIndex = 697
        '
        '_ctlLabel_759
        '
        Me._ctlLabel_759.AutoSize = True
        Me._ctlLabel_759.BackColor = System.Drawing.Color.White
        Me._ctlLabel_759.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_759.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_759.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_759, CType(759, Short))
        Me._ctlLabel_759.Location = New System.Drawing.Point(684, 722)
        Me._ctlLabel_759.Name = "_ctlLabel_759"
        Me._ctlLabel_759.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_759.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_759.TabIndex = 698
        '
        '_ctlLabel_760
        '
        Me._ctlLabel_760.AutoSize = True
        Me._ctlLabel_760.BackColor = System.Drawing.Color.White
        Me._ctlLabel_760.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_760.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_760.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_760, CType(760, Short))
        Me._ctlLabel_760.Location = New System.Drawing.Point(691, 722)
        Me._ctlLabel_760.Name = "_ctlLabel_760"
        Me._ctlLabel_760.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_760.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_760.TabIndex = 699
        '
        '_ctlLabel_761
        '
        Me._ctlLabel_761.AutoSize = True
        Me._ctlLabel_761.BackColor = System.Drawing.Color.White
        Me._ctlLabel_761.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_761.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_761.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_761, CType(761, Short))
        Me._ctlLabel_761.Location = New System.Drawing.Point(702, 722)
        Me._ctlLabel_761.Name = "_ctlLabel_761"
        Me._ctlLabel_761.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_761.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_761.TabIndex = 700
        '
        '_ctlLabel_762
        '
        Me._ctlLabel_762.AutoSize = True
        Me._ctlLabel_762.BackColor = System.Drawing.Color.White
        Me._ctlLabel_762.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_762.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_762.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_762, CType(762, Short))
        Me._ctlLabel_762.Location = New System.Drawing.Point(727, 722)
        Me._ctlLabel_762.Name = "_ctlLabel_762"
        Me._ctlLabel_762.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_762.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_762.TabIndex = 701
        '
        '_ctlLabel_763
        '
        Me._ctlLabel_763.AutoSize = True
        Me._ctlLabel_763.BackColor = System.Drawing.Color.White
        Me._ctlLabel_763.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_763.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_763.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_763, CType(763, Short))
        Me._ctlLabel_763.Location = New System.Drawing.Point(182, 733)
        Me._ctlLabel_763.Name = "_ctlLabel_763"
        Me._ctlLabel_763.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_763.Size = New System.Drawing.Size(581, 12)
        Me._ctlLabel_763.TabIndex = 702
        Me._ctlLabel_763.Text = "IS NOT REPLACED BY A POLICY , THE COMPANY IS ENTITLED TO CHARGE A PREMIUM FOR TH"& _
    "E BINDER ACCORDING TO THE"
        '
        '_ctlLabel_764
        '
        Me._ctlLabel_764.AutoSize = True
        Me._ctlLabel_764.BackColor = System.Drawing.Color.White
        Me._ctlLabel_764.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_764.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_764.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_764, CType(764, Short))
        Me._ctlLabel_764.Location = New System.Drawing.Point(194, 731)
        Me._ctlLabel_764.Name = "_ctlLabel_764"
        Me._ctlLabel_764.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_764.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_764.TabIndex = 703
        '
        '_ctlLabel_765
        '
        Me._ctlLabel_765.AutoSize = True
        Me._ctlLabel_765.BackColor = System.Drawing.Color.White
        Me._ctlLabel_765.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_765.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_765.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_765, CType(765, Short))
        Me._ctlLabel_765.Location = New System.Drawing.Point(218, 731)
        Me._ctlLabel_765.Name = "_ctlLabel_765"
        Me._ctlLabel_765.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_765.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_765.TabIndex = 704
        '
        '_ctlLabel_766
        '
        Me._ctlLabel_766.AutoSize = True
        Me._ctlLabel_766.BackColor = System.Drawing.Color.White
        Me._ctlLabel_766.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_766.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_766.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_766, CType(766, Short))
        Me._ctlLabel_766.Location = New System.Drawing.Point(270, 731)
        Me._ctlLabel_766.Name = "_ctlLabel_766"
        Me._ctlLabel_766.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_766.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_766.TabIndex = 705
        '
        '_ctlLabel_767
        '
        Me._ctlLabel_767.AutoSize = True
        Me._ctlLabel_767.BackColor = System.Drawing.Color.White
        Me._ctlLabel_767.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_767.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_767.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_767, CType(767, Short))
        Me._ctlLabel_767.Location = New System.Drawing.Point(286, 731)
        Me._ctlLabel_767.Name = "_ctlLabel_767"
        Me._ctlLabel_767.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_767.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_767.TabIndex = 706
        '
        '_ctlLabel_768
        '
        Me._ctlLabel_768.AutoSize = True
        Me._ctlLabel_768.BackColor = System.Drawing.Color.White
        Me._ctlLabel_768.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_768.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_768.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_768, CType(768, Short))
        Me._ctlLabel_768.Location = New System.Drawing.Point(296, 731)
        Me._ctlLabel_768.Name = "_ctlLabel_768"
        Me._ctlLabel_768.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_768.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_768.TabIndex = 707
        '
        '_ctlLabel_769
        '
        Me._ctlLabel_769.AutoSize = True
        Me._ctlLabel_769.BackColor = System.Drawing.Color.White
        Me._ctlLabel_769.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_769.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_769.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_769, CType(769, Short))
        Me._ctlLabel_769.Location = New System.Drawing.Point(330, 731)
        Me._ctlLabel_769.Name = "_ctlLabel_769"
        Me._ctlLabel_769.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_769.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_769.TabIndex = 708
        '
        '_ctlLabel_770
        '
        Me._ctlLabel_770.AutoSize = True
        Me._ctlLabel_770.BackColor = System.Drawing.Color.White
        Me._ctlLabel_770.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_770.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_770.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_770, CType(770, Short))
        Me._ctlLabel_770.Location = New System.Drawing.Point(337, 731)
        Me._ctlLabel_770.Name = "_ctlLabel_770"
        Me._ctlLabel_770.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_770.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_770.TabIndex = 709
        '
        '_ctlLabel_771
        '
        Me._ctlLabel_771.AutoSize = True
        Me._ctlLabel_771.BackColor = System.Drawing.Color.White
        Me._ctlLabel_771.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_771.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_771.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_771, CType(771, Short))
        Me._ctlLabel_771.Location = New System.Drawing.Point(358, 731)
        Me._ctlLabel_771.Name = "_ctlLabel_771"
        Me._ctlLabel_771.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_771.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_771.TabIndex = 710
        '
        '_ctlLabel_772
        '
        Me._ctlLabel_772.AutoSize = True
        Me._ctlLabel_772.BackColor = System.Drawing.Color.White
        Me._ctlLabel_772.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_772.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_772.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_772, CType(772, Short))
        Me._ctlLabel_772.Location = New System.Drawing.Point(411, 731)
        Me._ctlLabel_772.Name = "_ctlLabel_772"
        Me._ctlLabel_772.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_772.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_772.TabIndex = 711
        '
        '_ctlLabel_773
        '
        Me._ctlLabel_773.AutoSize = True
        Me._ctlLabel_773.BackColor = System.Drawing.Color.White
        Me._ctlLabel_773.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_773.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_773.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_773, CType(773, Short))
        Me._ctlLabel_773.Location = New System.Drawing.Point(423, 731)
        Me._ctlLabel_773.Name = "_ctlLabel_773"
        Me._ctlLabel_773.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_773.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_773.TabIndex = 712
        '
        '_ctlLabel_774
        '
        Me._ctlLabel_774.AutoSize = True
        Me._ctlLabel_774.BackColor = System.Drawing.Color.White
        Me._ctlLabel_774.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_774.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_774.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_774, CType(774, Short))
        Me._ctlLabel_774.Location = New System.Drawing.Point(471, 731)
        Me._ctlLabel_774.Name = "_ctlLabel_774"
        Me._ctlLabel_774.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_774.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_774.TabIndex = 713
        '
        '_ctlLabel_775
        '
        Me._ctlLabel_775.AutoSize = True
        Me._ctlLabel_775.BackColor = System.Drawing.Color.White
        Me._ctlLabel_775.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_775.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_775.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_775, CType(775, Short))
        Me._ctlLabel_775.Location = New System.Drawing.Point(487, 731)
        Me._ctlLabel_775.Name = "_ctlLabel_775"
        Me._ctlLabel_775.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_775.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_775.TabIndex = 714
        '
        '_ctlLabel_776
        '
        Me._ctlLabel_776.AutoSize = True
        Me._ctlLabel_776.BackColor = System.Drawing.Color.White
        Me._ctlLabel_776.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_776.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_776.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_776, CType(776, Short))
        Me._ctlLabel_776.Location = New System.Drawing.Point(530, 731)
        Me._ctlLabel_776.Name = "_ctlLabel_776"
        Me._ctlLabel_776.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_776.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_776.TabIndex = 715
        '
        '_ctlLabel_777
        '
        Me._ctlLabel_777.AutoSize = True
        Me._ctlLabel_777.BackColor = System.Drawing.Color.White
        Me._ctlLabel_777.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_777.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_777.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_777, CType(777, Short))
        Me._ctlLabel_777.Location = New System.Drawing.Point(540, 731)
        Me._ctlLabel_777.Name = "_ctlLabel_777"
        Me._ctlLabel_777.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_777.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_777.TabIndex = 716
        '
        '_ctlLabel_778
        '
        Me._ctlLabel_778.AutoSize = True
        Me._ctlLabel_778.BackColor = System.Drawing.Color.White
        Me._ctlLabel_778.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_778.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_778.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_778, CType(778, Short))
        Me._ctlLabel_778.Location = New System.Drawing.Point(587, 731)
        Me._ctlLabel_778.Name = "_ctlLabel_778"
        Me._ctlLabel_778.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_778.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_778.TabIndex = 717
        '
        '_ctlLabel_779
        '
        Me._ctlLabel_779.AutoSize = True
        Me._ctlLabel_779.BackColor = System.Drawing.Color.White
        Me._ctlLabel_779.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_779.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_779.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_779, CType(779, Short))
        Me._ctlLabel_779.Location = New System.Drawing.Point(610, 731)
        Me._ctlLabel_779.Name = "_ctlLabel_779"
        Me._ctlLabel_779.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_779.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_779.TabIndex = 718
        '
        '_ctlLabel_780
        '
        Me._ctlLabel_780.AutoSize = True
        Me._ctlLabel_780.BackColor = System.Drawing.Color.White
        Me._ctlLabel_780.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_780.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_780.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_780, CType(780, Short))
        Me._ctlLabel_780.Location = New System.Drawing.Point(631, 731)
        Me._ctlLabel_780.Name = "_ctlLabel_780"
        Me._ctlLabel_780.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_780.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_780.TabIndex = 719
        '
        '_ctlLabel_781
        '
        Me._ctlLabel_781.AutoSize = True
        Me._ctlLabel_781.BackColor = System.Drawing.Color.White
        Me._ctlLabel_781.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_781.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_781.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_781, CType(781, Short))
        Me._ctlLabel_781.Location = New System.Drawing.Point(669, 731)
        Me._ctlLabel_781.Name = "_ctlLabel_781"
        Me._ctlLabel_781.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_781.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_781.TabIndex = 720
        '
        '_ctlLabel_782
        '
        Me._ctlLabel_782.AutoSize = True
        Me._ctlLabel_782.BackColor = System.Drawing.Color.White
        Me._ctlLabel_782.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_782.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_782.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_782, CType(782, Short))
        Me._ctlLabel_782.Location = New System.Drawing.Point(730, 731)
        Me._ctlLabel_782.Name = "_ctlLabel_782"
        Me._ctlLabel_782.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_782.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_782.TabIndex = 721
        '
        '_ctlLabel_783
        '
        Me._ctlLabel_783.AutoSize = True
        Me._ctlLabel_783.BackColor = System.Drawing.Color.White
        Me._ctlLabel_783.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_783.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_783.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_783, CType(783, Short))
        Me._ctlLabel_783.Location = New System.Drawing.Point(746, 731)
        Me._ctlLabel_783.Name = "_ctlLabel_783"
        Me._ctlLabel_783.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_783.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_783.TabIndex = 722
        '
        '_ctlLabel_784
        '
        Me._ctlLabel_784.AutoSize = True
        Me._ctlLabel_784.BackColor = System.Drawing.Color.White
        Me._ctlLabel_784.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_784.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_784.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_784, CType(784, Short))
        Me._ctlLabel_784.Location = New System.Drawing.Point(115, 739)
        Me._ctlLabel_784.Name = "_ctlLabel_784"
        Me._ctlLabel_784.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_784.Size = New System.Drawing.Size(29, 10)
        Me._ctlLabel_784.TabIndex = 723
        Me._ctlLabel_784.Text = "NOON"
        '
        '_ctlLabel_785
        '
        Me._ctlLabel_785.AutoSize = True
        Me._ctlLabel_785.BackColor = System.Drawing.Color.White
        Me._ctlLabel_785.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_785.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_785.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_785, CType(785, Short))
        Me._ctlLabel_785.Location = New System.Drawing.Point(182, 743)
        Me._ctlLabel_785.Name = "_ctlLabel_785"
        Me._ctlLabel_785.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_785.Size = New System.Drawing.Size(563, 12)
        Me._ctlLabel_785.TabIndex = 724
        Me._ctlLabel_785.Text = "RULES AND RATES IN USE BY THE COMPANY . THE QUOTED PREMIUM IS SUBJECT TO VERIFIC"& _
    "ATION AND ADJUSTMENT ,"
        '
        '_ctlLabel_786
        '
        Me._ctlLabel_786.AutoSize = True
        Me._ctlLabel_786.BackColor = System.Drawing.Color.White
        Me._ctlLabel_786.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_786.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_786.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_786, CType(786, Short))
        Me._ctlLabel_786.Location = New System.Drawing.Point(215, 741)
        Me._ctlLabel_786.Name = "_ctlLabel_786"
        Me._ctlLabel_786.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_786.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_786.TabIndex = 725
        '
        '_ctlLabel_787
        '
        Me._ctlLabel_787.AutoSize = True
        Me._ctlLabel_787.BackColor = System.Drawing.Color.White
        Me._ctlLabel_787.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_787.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_787.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_787, CType(787, Short))
        Me._ctlLabel_787.Location = New System.Drawing.Point(240, 741)
        Me._ctlLabel_787.Name = "_ctlLabel_787"
        Me._ctlLabel_787.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_787.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_787.TabIndex = 726
        '
        '_ctlLabel_788
        '
        Me._ctlLabel_788.AutoSize = True
        Me._ctlLabel_788.BackColor = System.Drawing.Color.White
        Me._ctlLabel_788.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_788.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_788.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_788, CType(788, Short))
        Me._ctlLabel_788.Location = New System.Drawing.Point(274, 741)
        Me._ctlLabel_788.Name = "_ctlLabel_788"
        Me._ctlLabel_788.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_788.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_788.TabIndex = 727
        '
        '_ctlLabel_789
        '
        Me._ctlLabel_789.AutoSize = True
        Me._ctlLabel_789.BackColor = System.Drawing.Color.White
        Me._ctlLabel_789.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_789.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_789.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_789, CType(789, Short))
        Me._ctlLabel_789.Location = New System.Drawing.Point(286, 741)
        Me._ctlLabel_789.Name = "_ctlLabel_789"
        Me._ctlLabel_789.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_789.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_789.TabIndex = 728
        '
        '_ctlLabel_790
        '
        Me._ctlLabel_790.AutoSize = True
        Me._ctlLabel_790.BackColor = System.Drawing.Color.White
        Me._ctlLabel_790.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_790.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_790.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_790, CType(790, Short))
        Me._ctlLabel_790.Location = New System.Drawing.Point(308, 741)
        Me._ctlLabel_790.Name = "_ctlLabel_790"
        Me._ctlLabel_790.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_790.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_790.TabIndex = 729
        '
        '_ctlLabel_791
        '
        Me._ctlLabel_791.AutoSize = True
        Me._ctlLabel_791.BackColor = System.Drawing.Color.White
        Me._ctlLabel_791.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_791.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_791.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_791, CType(791, Short))
        Me._ctlLabel_791.Location = New System.Drawing.Point(324, 741)
        Me._ctlLabel_791.Name = "_ctlLabel_791"
        Me._ctlLabel_791.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_791.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_791.TabIndex = 730
        '
        '_ctlLabel_792
        '
        Me._ctlLabel_792.AutoSize = True
        Me._ctlLabel_792.BackColor = System.Drawing.Color.White
        Me._ctlLabel_792.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_792.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_792.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_792, CType(792, Short))
        Me._ctlLabel_792.Location = New System.Drawing.Point(346, 741)
        Me._ctlLabel_792.Name = "_ctlLabel_792"
        Me._ctlLabel_792.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_792.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_792.TabIndex = 731
        '
        '_ctlLabel_793
        '
        Me._ctlLabel_793.AutoSize = True
        Me._ctlLabel_793.BackColor = System.Drawing.Color.White
        Me._ctlLabel_793.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_793.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_793.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_793, CType(793, Short))
        Me._ctlLabel_793.Location = New System.Drawing.Point(395, 741)
        Me._ctlLabel_793.Name = "_ctlLabel_793"
        Me._ctlLabel_793.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_793.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_793.TabIndex = 732
        '
        '_ctlLabel_794
        '
        Me._ctlLabel_794.AutoSize = True
        Me._ctlLabel_794.BackColor = System.Drawing.Color.White
        Me._ctlLabel_794.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_794.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_794.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_794, CType(794, Short))
        Me._ctlLabel_794.Location = New System.Drawing.Point(402, 741)
        Me._ctlLabel_794.Name = "_ctlLabel_794"
        Me._ctlLabel_794.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_794.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_794.TabIndex = 733
        '
        '_ctlLabel_795
        '
        Me._ctlLabel_795.AutoSize = True
        Me._ctlLabel_795.BackColor = System.Drawing.Color.White
        Me._ctlLabel_795.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_795.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_795.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_795, CType(795, Short))
        Me._ctlLabel_795.Location = New System.Drawing.Point(423, 741)
        Me._ctlLabel_795.Name = "_ctlLabel_795"
        Me._ctlLabel_795.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_795.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_795.TabIndex = 734
        '
        '_ctlLabel_796
        '
        Me._ctlLabel_796.AutoSize = True
        Me._ctlLabel_796.BackColor = System.Drawing.Color.White
        Me._ctlLabel_796.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_796.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_796.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_796, CType(796, Short))
        Me._ctlLabel_796.Location = New System.Drawing.Point(467, 741)
        Me._ctlLabel_796.Name = "_ctlLabel_796"
        Me._ctlLabel_796.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_796.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_796.TabIndex = 735
        '
        '_ctlLabel_797
        '
        Me._ctlLabel_797.AutoSize = True
        Me._ctlLabel_797.BackColor = System.Drawing.Color.White
        Me._ctlLabel_797.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_797.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_797.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_797, CType(797, Short))
        Me._ctlLabel_797.Location = New System.Drawing.Point(514, 741)
        Me._ctlLabel_797.Name = "_ctlLabel_797"
        Me._ctlLabel_797.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_797.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_797.TabIndex = 736
        '
        '_ctlLabel_798
        '
        Me._ctlLabel_798.AutoSize = True
        Me._ctlLabel_798.BackColor = System.Drawing.Color.White
        Me._ctlLabel_798.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_798.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_798.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_798, CType(798, Short))
        Me._ctlLabel_798.Location = New System.Drawing.Point(526, 741)
        Me._ctlLabel_798.Name = "_ctlLabel_798"
        Me._ctlLabel_798.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_798.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_798.TabIndex = 737
        '
        '_ctlLabel_799
        '
        Me._ctlLabel_799.AutoSize = True
        Me._ctlLabel_799.BackColor = System.Drawing.Color.White
        Me._ctlLabel_799.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_799.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_799.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_799, CType(799, Short))
        Me._ctlLabel_799.Location = New System.Drawing.Point(572, 741)
        Me._ctlLabel_799.Name = "_ctlLabel_799"
        Me._ctlLabel_799.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_799.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_799.TabIndex = 738
        '
        '_ctlLabel_800
        '
        Me._ctlLabel_800.AutoSize = True
        Me._ctlLabel_800.BackColor = System.Drawing.Color.White
        Me._ctlLabel_800.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_800.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_800.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_800, CType(800, Short))
        Me._ctlLabel_800.Location = New System.Drawing.Point(589, 741)
        Me._ctlLabel_800.Name = "_ctlLabel_800"
        Me._ctlLabel_800.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_800.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_800.TabIndex = 739
        '
        '_ctlLabel_801
        '
        Me._ctlLabel_801.AutoSize = True
        Me._ctlLabel_801.BackColor = System.Drawing.Color.White
        Me._ctlLabel_801.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_801.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_801.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_801, CType(801, Short))
        Me._ctlLabel_801.Location = New System.Drawing.Point(658, 741)
        Me._ctlLabel_801.Name = "_ctlLabel_801"
        Me._ctlLabel_801.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_801.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_801.TabIndex = 740
        '
        '_ctlLabel_802
        '
        Me._ctlLabel_802.AutoSize = True
        Me._ctlLabel_802.BackColor = System.Drawing.Color.White
        Me._ctlLabel_802.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_802.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_802.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_802, CType(802, Short))
        Me._ctlLabel_802.Location = New System.Drawing.Point(682, 741)
        Me._ctlLabel_802.Name = "_ctlLabel_802"
        Me._ctlLabel_802.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_802.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_802.TabIndex = 741
        '
        '_ctlLabel_803
        '
        Me._ctlLabel_803.AutoSize = True
        Me._ctlLabel_803.BackColor = System.Drawing.Color.White
        Me._ctlLabel_803.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_803.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_803.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_803, CType(803, Short))
        Me._ctlLabel_803.Location = New System.Drawing.Point(748, 741)
        Me._ctlLabel_803.Name = "_ctlLabel_803"
        Me._ctlLabel_803.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_803.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_803.TabIndex = 742
        '
        '_ctlLabel_804
        '
        Me._ctlLabel_804.AutoSize = True
        Me._ctlLabel_804.BackColor = System.Drawing.Color.White
        Me._ctlLabel_804.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_804.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_804.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_804, CType(804, Short))
        Me._ctlLabel_804.Location = New System.Drawing.Point(29, 755)
        Me._ctlLabel_804.Name = "_ctlLabel_804"
        Me._ctlLabel_804.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_804.Size = New System.Drawing.Size(108, 10)
        Me._ctlLabel_804.TabIndex = 743
        Me._ctlLabel_804.Text = "COVERAGE IS NOT BOUND"
        '
        '_ctlLabel_805
        '
        Me._ctlLabel_805.AutoSize = True
        Me._ctlLabel_805.BackColor = System.Drawing.Color.White
        Me._ctlLabel_805.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_805.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_805.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_805, CType(805, Short))
        Me._ctlLabel_805.Location = New System.Drawing.Point(75, 755)
        Me._ctlLabel_805.Name = "_ctlLabel_805"
        Me._ctlLabel_805.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_805.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_805.TabIndex = 744
        '
        '_ctlLabel_806
        '
        Me._ctlLabel_806.AutoSize = True
        Me._ctlLabel_806.BackColor = System.Drawing.Color.White
        Me._ctlLabel_806.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_806.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_806.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_806, CType(806, Short))
        Me._ctlLabel_806.Location = New System.Drawing.Point(84, 755)
        Me._ctlLabel_806.Name = "_ctlLabel_806"
        Me._ctlLabel_806.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_806.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_806.TabIndex = 745
        '
        '_ctlLabel_807
        '
        Me._ctlLabel_807.AutoSize = True
        Me._ctlLabel_807.BackColor = System.Drawing.Color.White
        Me._ctlLabel_807.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_807.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_807.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_807, CType(807, Short))
        Me._ctlLabel_807.Location = New System.Drawing.Point(104, 755)
        Me._ctlLabel_807.Name = "_ctlLabel_807"
        Me._ctlLabel_807.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_807.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_807.TabIndex = 746
        '
        '_ctlLabel_808
        '
        Me._ctlLabel_808.AutoSize = True
        Me._ctlLabel_808.BackColor = System.Drawing.Color.White
        Me._ctlLabel_808.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_808.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_808.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_808, CType(808, Short))
        Me._ctlLabel_808.Location = New System.Drawing.Point(182, 753)
        Me._ctlLabel_808.Name = "_ctlLabel_808"
        Me._ctlLabel_808.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_808.Size = New System.Drawing.Size(194, 12)
        Me._ctlLabel_808.TabIndex = 747
        Me._ctlLabel_808.Text = "WHEN NECESSARY , BY THE COMPANY ."
        '
        '_ctlLabel_809
        '
        Me._ctlLabel_809.AutoSize = True
        Me._ctlLabel_809.BackColor = System.Drawing.Color.White
        Me._ctlLabel_809.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_809.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_809.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_809, CType(809, Short))
        Me._ctlLabel_809.Location = New System.Drawing.Point(215, 750)
        Me._ctlLabel_809.Name = "_ctlLabel_809"
        Me._ctlLabel_809.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_809.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_809.TabIndex = 748
        '
        '_ctlLabel_810
        '
        Me._ctlLabel_810.AutoSize = True
        Me._ctlLabel_810.BackColor = System.Drawing.Color.White
        Me._ctlLabel_810.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_810.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_810.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_810, CType(810, Short))
        Me._ctlLabel_810.Location = New System.Drawing.Point(271, 750)
        Me._ctlLabel_810.Name = "_ctlLabel_810"
        Me._ctlLabel_810.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_810.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_810.TabIndex = 749
        '
        '_ctlLabel_811
        '
        Me._ctlLabel_811.AutoSize = True
        Me._ctlLabel_811.BackColor = System.Drawing.Color.White
        Me._ctlLabel_811.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_811.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_811.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_811, CType(811, Short))
        Me._ctlLabel_811.Location = New System.Drawing.Point(278, 750)
        Me._ctlLabel_811.Name = "_ctlLabel_811"
        Me._ctlLabel_811.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_811.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_811.TabIndex = 750
        '
        '_ctlLabel_812
        '
        Me._ctlLabel_812.AutoSize = True
        Me._ctlLabel_812.BackColor = System.Drawing.Color.White
        Me._ctlLabel_812.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_812.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_812.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_812, CType(812, Short))
        Me._ctlLabel_812.Location = New System.Drawing.Point(294, 750)
        Me._ctlLabel_812.Name = "_ctlLabel_812"
        Me._ctlLabel_812.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_812.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_812.TabIndex = 751
        '
        '_ctlLabel_813
        '
        Me._ctlLabel_813.AutoSize = True
        Me._ctlLabel_813.BackColor = System.Drawing.Color.White
        Me._ctlLabel_813.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_813.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_813.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_813, CType(813, Short))
        Me._ctlLabel_813.Location = New System.Drawing.Point(316, 750)
        Me._ctlLabel_813.Name = "_ctlLabel_813"
        Me._ctlLabel_813.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_813.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_813.TabIndex = 752
        '
        '_ctlLabel_814
        '
        Me._ctlLabel_814.AutoSize = True
        Me._ctlLabel_814.BackColor = System.Drawing.Color.White
        Me._ctlLabel_814.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_814.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_814.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_814, CType(814, Short))
        Me._ctlLabel_814.Location = New System.Drawing.Point(365, 750)
        Me._ctlLabel_814.Name = "_ctlLabel_814"
        Me._ctlLabel_814.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_814.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_814.TabIndex = 753
        '
        '_ctlLabel_815
        '
        Me._ctlLabel_815.AutoSize = True
        Me._ctlLabel_815.BackColor = System.Drawing.Color.White
        Me._ctlLabel_815.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_815.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_815.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_815, CType(815, Short))
        Me._ctlLabel_815.Location = New System.Drawing.Point(5, 766)
        Me._ctlLabel_815.Name = "_ctlLabel_815"
        Me._ctlLabel_815.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_815.Size = New System.Drawing.Size(232, 15)
        Me._ctlLabel_815.TabIndex = 754
        Me._ctlLabel_815.Text = "Notice of Insurance Information Practices"
        '
        '_ctlLabel_816
        '
        Me._ctlLabel_816.AutoSize = True
        Me._ctlLabel_816.BackColor = System.Drawing.Color.White
        Me._ctlLabel_816.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_816.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_816.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_816, CType(816, Short))
        Me._ctlLabel_816.Location = New System.Drawing.Point(50, 765)
    End Sub
#End Region
End Class
