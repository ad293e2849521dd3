Partial Class frmDwellingP2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart17()
			Me._ctlLabel_715.Location = New System.Drawing.Point(687, 710)
			Me._ctlLabel_715.Name = "_ctlLabel_715"
			Me._ctlLabel_715.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_715.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_715.TabIndex = 717
			Me._ctlLabel_716.AutoSize = True
			Me._ctlLabel_716.BackColor = System.Drawing.Color.White
			Me._ctlLabel_716.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_716.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_716.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_716, CType(716, Short))
			Me._ctlLabel_716.Location = New System.Drawing.Point(733, 710)
			Me._ctlLabel_716.Name = "_ctlLabel_716"
			Me._ctlLabel_716.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_716.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_716.TabIndex = 718
			Me._ctlLabel_717.AutoSize = True
			Me._ctlLabel_717.BackColor = System.Drawing.Color.White
			Me._ctlLabel_717.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_717.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_717.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_717, CType(717, Short))
			Me._ctlLabel_717.Location = New System.Drawing.Point(184, 719)
			Me._ctlLabel_717.Name = "_ctlLabel_717"
			Me._ctlLabel_717.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_717.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_717.TabIndex = 719
			Me._ctlLabel_718.AutoSize = True
			Me._ctlLabel_718.BackColor = System.Drawing.Color.White
			Me._ctlLabel_718.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_718.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_718.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_718, CType(718, Short))
			Me._ctlLabel_718.Location = New System.Drawing.Point(261, 719)
			Me._ctlLabel_718.Name = "_ctlLabel_718"
			Me._ctlLabel_718.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_718.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_718.TabIndex = 720
			Me._ctlLabel_719.AutoSize = True
			Me._ctlLabel_719.BackColor = System.Drawing.Color.White
			Me._ctlLabel_719.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_719.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_719.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_719, CType(719, Short))
			Me._ctlLabel_719.Location = New System.Drawing.Point(286, 719)
			Me._ctlLabel_719.Name = "_ctlLabel_719"
			Me._ctlLabel_719.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_719.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_719.TabIndex = 721
			Me._ctlLabel_720.AutoSize = True
			Me._ctlLabel_720.BackColor = System.Drawing.Color.White
			Me._ctlLabel_720.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_720.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_720.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_720, CType(720, Short))
			Me._ctlLabel_720.Location = New System.Drawing.Point(301, 719)
			Me._ctlLabel_720.Name = "_ctlLabel_720"
			Me._ctlLabel_720.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_720.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_720.TabIndex = 722
			Me._ctlLabel_721.AutoSize = True
			Me._ctlLabel_721.BackColor = System.Drawing.Color.White
			Me._ctlLabel_721.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_721.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_721.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_721, CType(721, Short))
			Me._ctlLabel_721.Location = New System.Drawing.Point(351, 719)
			Me._ctlLabel_721.Name = "_ctlLabel_721"
			Me._ctlLabel_721.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_721.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_721.TabIndex = 723
			Me._ctlLabel_722.AutoSize = True
			Me._ctlLabel_722.BackColor = System.Drawing.Color.White
			Me._ctlLabel_722.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_722.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_722.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_722, CType(722, Short))
			Me._ctlLabel_722.Location = New System.Drawing.Point(357, 719)
			Me._ctlLabel_722.Name = "_ctlLabel_722"
			Me._ctlLabel_722.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_722.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_722.TabIndex = 724
			Me._ctlLabel_723.AutoSize = True
			Me._ctlLabel_723.BackColor = System.Drawing.Color.White
			Me._ctlLabel_723.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_723.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_723.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_723, CType(723, Short))
			Me._ctlLabel_723.Location = New System.Drawing.Point(382, 719)
			Me._ctlLabel_723.Name = "_ctlLabel_723"
			Me._ctlLabel_723.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_723.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_723.TabIndex = 725
			Me._ctlLabel_724.AutoSize = True
			Me._ctlLabel_724.BackColor = System.Drawing.Color.White
			Me._ctlLabel_724.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_724.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_724.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_724, CType(724, Short))
			Me._ctlLabel_724.Location = New System.Drawing.Point(420, 719)
			Me._ctlLabel_724.Name = "_ctlLabel_724"
			Me._ctlLabel_724.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_724.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_724.TabIndex = 726
			Me._ctlLabel_725.AutoSize = True
			Me._ctlLabel_725.BackColor = System.Drawing.Color.White
			Me._ctlLabel_725.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_725.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_725.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_725, CType(725, Short))
			Me._ctlLabel_725.Location = New System.Drawing.Point(445, 719)
			Me._ctlLabel_725.Name = "_ctlLabel_725"
			Me._ctlLabel_725.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_725.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_725.TabIndex = 727
			Me._ctlLabel_726.AutoSize = True
			Me._ctlLabel_726.BackColor = System.Drawing.Color.White
			Me._ctlLabel_726.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_726.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_726.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_726, CType(726, Short))
			Me._ctlLabel_726.Location = New System.Drawing.Point(460, 719)
			Me._ctlLabel_726.Name = "_ctlLabel_726"
			Me._ctlLabel_726.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_726.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_726.TabIndex = 728
			Me._ctlLabel_727.AutoSize = True
			Me._ctlLabel_727.BackColor = System.Drawing.Color.White
			Me._ctlLabel_727.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_727.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_727.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_727, CType(727, Short))
			Me._ctlLabel_727.Location = New System.Drawing.Point(519, 719)
			Me._ctlLabel_727.Name = "_ctlLabel_727"
			Me._ctlLabel_727.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_727.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_727.TabIndex = 729
			Me._ctlLabel_728.AutoSize = True
			Me._ctlLabel_728.BackColor = System.Drawing.Color.White
			Me._ctlLabel_728.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_728.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_728.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_728, CType(728, Short))
			Me._ctlLabel_728.Location = New System.Drawing.Point(535, 719)
			Me._ctlLabel_728.Name = "_ctlLabel_728"
			Me._ctlLabel_728.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_728.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_728.TabIndex = 730
			Me._ctlLabel_729.AutoSize = True
			Me._ctlLabel_729.BackColor = System.Drawing.Color.White
			Me._ctlLabel_729.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_729.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_729.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_729, CType(729, Short))
			Me._ctlLabel_729.Location = New System.Drawing.Point(557, 719)
			Me._ctlLabel_729.Name = "_ctlLabel_729"
			Me._ctlLabel_729.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_729.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_729.TabIndex = 731
			Me._ctlLabel_730.AutoSize = True
			Me._ctlLabel_730.BackColor = System.Drawing.Color.White
			Me._ctlLabel_730.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_730.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_730.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_730, CType(730, Short))
			Me._ctlLabel_730.Location = New System.Drawing.Point(609, 719)
			Me._ctlLabel_730.Name = "_ctlLabel_730"
			Me._ctlLabel_730.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_730.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_730.TabIndex = 732
			Me._ctlLabel_731.AutoSize = True
			Me._ctlLabel_731.BackColor = System.Drawing.Color.White
			Me._ctlLabel_731.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_731.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_731.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_731, CType(731, Short))
			Me._ctlLabel_731.Location = New System.Drawing.Point(625, 719)
			Me._ctlLabel_731.Name = "_ctlLabel_731"
			Me._ctlLabel_731.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_731.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_731.TabIndex = 733
			Me._ctlLabel_732.AutoSize = True
			Me._ctlLabel_732.BackColor = System.Drawing.Color.White
			Me._ctlLabel_732.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_732.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_732.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_732, CType(732, Short))
			Me._ctlLabel_732.Location = New System.Drawing.Point(663, 719)
			Me._ctlLabel_732.Name = "_ctlLabel_732"
			Me._ctlLabel_732.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_732.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_732.TabIndex = 734
			Me._ctlLabel_733.AutoSize = True
			Me._ctlLabel_733.BackColor = System.Drawing.Color.White
			Me._ctlLabel_733.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_733.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_733.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_733, CType(733, Short))
			Me._ctlLabel_733.Location = New System.Drawing.Point(680, 719)
			Me._ctlLabel_733.Name = "_ctlLabel_733"
			Me._ctlLabel_733.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_733.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_733.TabIndex = 735
			Me._ctlLabel_734.AutoSize = True
			Me._ctlLabel_734.BackColor = System.Drawing.Color.White
			Me._ctlLabel_734.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_734.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_734.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_734, CType(734, Short))
			Me._ctlLabel_734.Location = New System.Drawing.Point(702, 719)
			Me._ctlLabel_734.Name = "_ctlLabel_734"
			Me._ctlLabel_734.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_734.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_734.TabIndex = 736
			Me._ctlLabel_735.AutoSize = True
			Me._ctlLabel_735.BackColor = System.Drawing.Color.White
			Me._ctlLabel_735.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_735.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_735.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_735, CType(735, Short))
			Me._ctlLabel_735.Location = New System.Drawing.Point(746, 719)
			Me._ctlLabel_735.Name = "_ctlLabel_735"
			Me._ctlLabel_735.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_735.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_735.TabIndex = 737
			Me._ctlLabel_736.AutoSize = True
			Me._ctlLabel_736.BackColor = System.Drawing.Color.White
			Me._ctlLabel_736.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_736.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_736.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_736, CType(736, Short))
			Me._ctlLabel_736.Location = New System.Drawing.Point(37, 726)
			Me._ctlLabel_736.Name = "_ctlLabel_736"
			Me._ctlLabel_736.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_736.Size = New System.Drawing.Size(24, 10)
			Me._ctlLabel_736.TabIndex = 738
			Me._ctlLabel_736.Text = "TIME"
			Me._ctlLabel_737.AutoSize = True
			Me._ctlLabel_737.BackColor = System.Drawing.Color.White
			Me._ctlLabel_737.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_737.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_737.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_737, CType(737, Short))
			Me._ctlLabel_737.Location = New System.Drawing.Point(117, 729)
			Me._ctlLabel_737.Name = "_ctlLabel_737"
			Me._ctlLabel_737.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_737.Size = New System.Drawing.Size(41, 10)
			Me._ctlLabel_737.TabIndex = 739
			Me._ctlLabel_737.Text = "12 : 01 AM"
			Me._ctlLabel_738.AutoSize = True
			Me._ctlLabel_738.BackColor = System.Drawing.Color.White
			Me._ctlLabel_738.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_738.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_738.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_738, CType(738, Short))
			Me._ctlLabel_738.Location = New System.Drawing.Point(127, 729)
			Me._ctlLabel_738.Name = "_ctlLabel_738"
			Me._ctlLabel_738.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_738.Size = New System.Drawing.Size(0, 10)
			Me._ctlLabel_738.TabIndex = 740
			Me._ctlLabel_739.AutoSize = True
			Me._ctlLabel_739.BackColor = System.Drawing.Color.White
			Me._ctlLabel_739.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_739.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_739.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_739, CType(739, Short))
			Me._ctlLabel_739.Location = New System.Drawing.Point(130, 729)
			Me._ctlLabel_739.Name = "_ctlLabel_739"
			Me._ctlLabel_739.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_739.Size = New System.Drawing.Size(0, 10)
			Me._ctlLabel_739.TabIndex = 741
			Me._ctlLabel_740.AutoSize = True
			Me._ctlLabel_740.BackColor = System.Drawing.Color.White
			Me._ctlLabel_740.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_740.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_740.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_740, CType(740, Short))
			Me._ctlLabel_740.Location = New System.Drawing.Point(143, 729)
			Me._ctlLabel_740.Name = "_ctlLabel_740"
			Me._ctlLabel_740.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_740.Size = New System.Drawing.Size(0, 10)
			Me._ctlLabel_740.TabIndex = 742
			Me._ctlLabel_741.AutoSize = True
			Me._ctlLabel_741.BackColor = System.Drawing.Color.White
			Me._ctlLabel_741.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_741.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_741.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_741, CType(741, Short))
			Me._ctlLabel_741.Location = New System.Drawing.Point(184, 729)
			Me._ctlLabel_741.Name = "_ctlLabel_741"
			Me._ctlLabel_741.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_741.Size = New System.Drawing.Size(589, 12)
			Me._ctlLabel_741.TabIndex = 743
			Me._ctlLabel_741.Text = "ACCORDANCE WITH THE POLICY CONDITIONS . THIS BINDER IS CANCELLED WHEN REPLACED BY " &
	"A POLICY . IF THIS BINDER"
			Me._ctlLabel_742.AutoSize = True
			Me._ctlLabel_742.BackColor = System.Drawing.Color.White
			Me._ctlLabel_742.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_742.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_742.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_742, CType(742, Short))
			Me._ctlLabel_742.Location = New System.Drawing.Point(255, 729)
			Me._ctlLabel_742.Name = "_ctlLabel_742"
			Me._ctlLabel_742.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_742.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_742.TabIndex = 744
			Me._ctlLabel_743.AutoSize = True
			Me._ctlLabel_743.BackColor = System.Drawing.Color.White
			Me._ctlLabel_743.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_743.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_743.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_743, CType(743, Short))
			Me._ctlLabel_743.Location = New System.Drawing.Point(283, 729)
			Me._ctlLabel_743.Name = "_ctlLabel_743"
			Me._ctlLabel_743.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_743.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_743.TabIndex = 745
			Me._ctlLabel_744.AutoSize = True
			Me._ctlLabel_744.BackColor = System.Drawing.Color.White
			Me._ctlLabel_744.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_744.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_744.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_744, CType(744, Short))
			Me._ctlLabel_744.Location = New System.Drawing.Point(305, 729)
			Me._ctlLabel_744.Name = "_ctlLabel_744"
			Me._ctlLabel_744.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_744.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_744.TabIndex = 746
			Me._ctlLabel_745.AutoSize = True
			Me._ctlLabel_745.BackColor = System.Drawing.Color.White
			Me._ctlLabel_745.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_745.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_745.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_745, CType(745, Short))
			Me._ctlLabel_745.Location = New System.Drawing.Point(342, 729)
			Me._ctlLabel_745.Name = "_ctlLabel_745"
			Me._ctlLabel_745.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_745.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_745.TabIndex = 747
			Me._ctlLabel_746.AutoSize = True
			Me._ctlLabel_746.BackColor = System.Drawing.Color.White
			Me._ctlLabel_746.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_746.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_746.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_746, CType(746, Short))
			Me._ctlLabel_746.Location = New System.Drawing.Point(402, 729)
			Me._ctlLabel_746.Name = "_ctlLabel_746"
			Me._ctlLabel_746.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_746.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_746.TabIndex = 748
			Me._ctlLabel_747.AutoSize = True
			Me._ctlLabel_747.BackColor = System.Drawing.Color.White
			Me._ctlLabel_747.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_747.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_747.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_747, CType(747, Short))
			Me._ctlLabel_747.Location = New System.Drawing.Point(409, 729)
			Me._ctlLabel_747.Name = "_ctlLabel_747"
			Me._ctlLabel_747.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_747.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_747.TabIndex = 749
			Me._ctlLabel_748.AutoSize = True
			Me._ctlLabel_748.BackColor = System.Drawing.Color.White
			Me._ctlLabel_748.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_748.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_748.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_748, CType(748, Short))
			Me._ctlLabel_748.Location = New System.Drawing.Point(434, 729)
			Me._ctlLabel_748.Name = "_ctlLabel_748"
			Me._ctlLabel_748.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_748.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_748.TabIndex = 750
			Me._ctlLabel_749.AutoSize = True
			Me._ctlLabel_749.BackColor = System.Drawing.Color.White
			Me._ctlLabel_749.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_749.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_749.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_749, CType(749, Short))
			Me._ctlLabel_749.Location = New System.Drawing.Point(471, 729)
			Me._ctlLabel_749.Name = "_ctlLabel_749"
			Me._ctlLabel_749.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_749.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_749.TabIndex = 751
			Me._ctlLabel_750.AutoSize = True
			Me._ctlLabel_750.BackColor = System.Drawing.Color.White
			Me._ctlLabel_750.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_750.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_750.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_750, CType(750, Short))
			Me._ctlLabel_750.Location = New System.Drawing.Point(483, 729)
			Me._ctlLabel_750.Name = "_ctlLabel_750"
			Me._ctlLabel_750.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_750.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_750.TabIndex = 752
			Me._ctlLabel_751.AutoSize = True
			Me._ctlLabel_751.BackColor = System.Drawing.Color.White
			Me._ctlLabel_751.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_751.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_751.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_751, CType(751, Short))
			Me._ctlLabel_751.Location = New System.Drawing.Point(542, 729)
			Me._ctlLabel_751.Name = "_ctlLabel_751"
			Me._ctlLabel_751.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_751.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_751.TabIndex = 753
			Me._ctlLabel_752.AutoSize = True
			Me._ctlLabel_752.BackColor = System.Drawing.Color.White
			Me._ctlLabel_752.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_752.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_752.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_752, CType(752, Short))
			Me._ctlLabel_752.Location = New System.Drawing.Point(574, 729)
			Me._ctlLabel_752.Name = "_ctlLabel_752"
			Me._ctlLabel_752.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_752.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_752.TabIndex = 754
			Me._ctlLabel_753.AutoSize = True
			Me._ctlLabel_753.BackColor = System.Drawing.Color.White
			Me._ctlLabel_753.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_753.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_753.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_753, CType(753, Short))
			Me._ctlLabel_753.Location = New System.Drawing.Point(626, 729)
			Me._ctlLabel_753.Name = "_ctlLabel_753"
			Me._ctlLabel_753.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_753.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_753.TabIndex = 755
			Me._ctlLabel_754.AutoSize = True
			Me._ctlLabel_754.BackColor = System.Drawing.Color.White
			Me._ctlLabel_754.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_754.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_754.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_754, CType(754, Short))
			Me._ctlLabel_754.Location = New System.Drawing.Point(642, 729)
			Me._ctlLabel_754.Name = "_ctlLabel_754"
			Me._ctlLabel_754.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_754.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_754.TabIndex = 756
			Me._ctlLabel_755.AutoSize = True
			Me._ctlLabel_755.BackColor = System.Drawing.Color.White
			Me._ctlLabel_755.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_755.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_755.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_755, CType(755, Short))
			Me._ctlLabel_755.Location = New System.Drawing.Point(652, 729)
			Me._ctlLabel_755.Name = "_ctlLabel_755"
			Me._ctlLabel_755.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_755.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_755.TabIndex = 757
			Me._ctlLabel_756.AutoSize = True
			Me._ctlLabel_756.BackColor = System.Drawing.Color.White
			Me._ctlLabel_756.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_756.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_756.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_756, CType(756, Short))
			Me._ctlLabel_756.Location = New System.Drawing.Point(686, 729)
			Me._ctlLabel_756.Name = "_ctlLabel_756"
			Me._ctlLabel_756.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_756.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_756.TabIndex = 758
			Me._ctlLabel_757.AutoSize = True
			Me._ctlLabel_757.BackColor = System.Drawing.Color.White
			Me._ctlLabel_757.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_757.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_757.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_757, CType(757, Short))
			Me._ctlLabel_757.Location = New System.Drawing.Point(693, 729)
			Me._ctlLabel_757.Name = "_ctlLabel_757"
			Me._ctlLabel_757.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_757.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_757.TabIndex = 759
			Me._ctlLabel_758.AutoSize = True
			Me._ctlLabel_758.BackColor = System.Drawing.Color.White
			Me._ctlLabel_758.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_758.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_758.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_758, CType(758, Short))
			Me._ctlLabel_758.Location = New System.Drawing.Point(704, 729)
			Me._ctlLabel_758.Name = "_ctlLabel_758"
			Me._ctlLabel_758.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_758.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_758.TabIndex = 760
			Me._ctlLabel_759.AutoSize = True
			Me._ctlLabel_759.BackColor = System.Drawing.Color.White
			Me._ctlLabel_759.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_759.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_759.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_759, CType(759, Short))
			Me._ctlLabel_759.Location = New System.Drawing.Point(729, 729)
			Me._ctlLabel_759.Name = "_ctlLabel_759"
			Me._ctlLabel_759.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_759.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_759.TabIndex = 761
			Me._ctlLabel_760.AutoSize = True
			Me._ctlLabel_760.BackColor = System.Drawing.Color.White
			Me._ctlLabel_760.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_760.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_760.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_760, CType(760, Short))
			Me._ctlLabel_760.Location = New System.Drawing.Point(184, 739)
			Me._ctlLabel_760.Name = "_ctlLabel_760"
			Me._ctlLabel_760.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_760.Size = New System.Drawing.Size(581, 12)
			Me._ctlLabel_760.TabIndex = 762
			Me._ctlLabel_760.Text = "IS NOT REPLACED BY A POLICY , THE COMPANY IS ENTITLED TO CHARGE A PREMIUM FOR THE" &
	" BINDER ACCORDING TO THE"
			Me._ctlLabel_761.AutoSize = True
			Me._ctlLabel_761.BackColor = System.Drawing.Color.White
			Me._ctlLabel_761.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_761.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_761.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_761, CType(761, Short))
			Me._ctlLabel_761.Location = New System.Drawing.Point(196, 739)
			Me._ctlLabel_761.Name = "_ctlLabel_761"
			Me._ctlLabel_761.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_761.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_761.TabIndex = 763
			Me._ctlLabel_762.AutoSize = True
			Me._ctlLabel_762.BackColor = System.Drawing.Color.White
			Me._ctlLabel_762.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_762.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_762.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_762, CType(762, Short))
			Me._ctlLabel_762.Location = New System.Drawing.Point(220, 739)
			Me._ctlLabel_762.Name = "_ctlLabel_762"
			Me._ctlLabel_762.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_762.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_762.TabIndex = 764
			Me._ctlLabel_763.AutoSize = True
			Me._ctlLabel_763.BackColor = System.Drawing.Color.White
			Me._ctlLabel_763.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_763.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_763.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_763, CType(763, Short))
			Me._ctlLabel_763.Location = New System.Drawing.Point(272, 739)
			Me._ctlLabel_763.Name = "_ctlLabel_763"
			Me._ctlLabel_763.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_763.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_763.TabIndex = 765
			Me._ctlLabel_764.AutoSize = True
			Me._ctlLabel_764.BackColor = System.Drawing.Color.White
			Me._ctlLabel_764.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_764.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_764.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_764, CType(764, Short))
			Me._ctlLabel_764.Location = New System.Drawing.Point(288, 739)
			Me._ctlLabel_764.Name = "_ctlLabel_764"
			Me._ctlLabel_764.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_764.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_764.TabIndex = 766
			Me._ctlLabel_765.AutoSize = True
			Me._ctlLabel_765.BackColor = System.Drawing.Color.White
			Me._ctlLabel_765.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_765.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_765.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_765, CType(765, Short))
			Me._ctlLabel_765.Location = New System.Drawing.Point(298, 739)
			Me._ctlLabel_765.Name = "_ctlLabel_765"
			Me._ctlLabel_765.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_765.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_765.TabIndex = 767
			Me._ctlLabel_766.AutoSize = True
			Me._ctlLabel_766.BackColor = System.Drawing.Color.White
			Me._ctlLabel_766.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_766.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_766.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_766, CType(766, Short))
			Me._ctlLabel_766.Location = New System.Drawing.Point(332, 739)
			Me._ctlLabel_766.Name = "_ctlLabel_766"
			Me._ctlLabel_766.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_766.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_766.TabIndex = 768
			Me._ctlLabel_767.AutoSize = True
			Me._ctlLabel_767.BackColor = System.Drawing.Color.White
			Me._ctlLabel_767.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_767.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_767.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_767, CType(767, Short))
			Me._ctlLabel_767.Location = New System.Drawing.Point(339, 739)
			Me._ctlLabel_767.Name = "_ctlLabel_767"
			Me._ctlLabel_767.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_767.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_767.TabIndex = 769
			Me._ctlLabel_768.AutoSize = True
			Me._ctlLabel_768.BackColor = System.Drawing.Color.White
			Me._ctlLabel_768.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_768.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_768.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_768, CType(768, Short))
			Me._ctlLabel_768.Location = New System.Drawing.Point(360, 739)
			Me._ctlLabel_768.Name = "_ctlLabel_768"
			Me._ctlLabel_768.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_768.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_768.TabIndex = 770
			Me._ctlLabel_769.AutoSize = True
			Me._ctlLabel_769.BackColor = System.Drawing.Color.White
			Me._ctlLabel_769.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_769.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_769.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_769, CType(769, Short))
			Me._ctlLabel_769.Location = New System.Drawing.Point(413, 739)
			Me._ctlLabel_769.Name = "_ctlLabel_769"
			Me._ctlLabel_769.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_769.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_769.TabIndex = 771
			Me._ctlLabel_770.AutoSize = True
			Me._ctlLabel_770.BackColor = System.Drawing.Color.White
			Me._ctlLabel_770.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_770.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_770.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_770, CType(770, Short))
			Me._ctlLabel_770.Location = New System.Drawing.Point(425, 739)
			Me._ctlLabel_770.Name = "_ctlLabel_770"
			Me._ctlLabel_770.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_770.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_770.TabIndex = 772
			Me._ctlLabel_771.AutoSize = True
			Me._ctlLabel_771.BackColor = System.Drawing.Color.White
			Me._ctlLabel_771.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_771.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_771.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_771, CType(771, Short))
			Me._ctlLabel_771.Location = New System.Drawing.Point(473, 739)
			Me._ctlLabel_771.Name = "_ctlLabel_771"
			Me._ctlLabel_771.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_771.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_771.TabIndex = 773
			Me._ctlLabel_772.AutoSize = True
			Me._ctlLabel_772.BackColor = System.Drawing.Color.White
			Me._ctlLabel_772.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_772.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_772.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_772, CType(772, Short))
			Me._ctlLabel_772.Location = New System.Drawing.Point(489, 739)
			Me._ctlLabel_772.Name = "_ctlLabel_772"
			Me._ctlLabel_772.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_772.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_772.TabIndex = 774
			Me._ctlLabel_773.AutoSize = True
			Me._ctlLabel_773.BackColor = System.Drawing.Color.White
			Me._ctlLabel_773.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_773.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_773.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_773, CType(773, Short))
			Me._ctlLabel_773.Location = New System.Drawing.Point(532, 739)
			Me._ctlLabel_773.Name = "_ctlLabel_773"
			Me._ctlLabel_773.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_773.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_773.TabIndex = 775
			Me._ctlLabel_774.AutoSize = True
			Me._ctlLabel_774.BackColor = System.Drawing.Color.White
			Me._ctlLabel_774.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_774.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_774.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_774, CType(774, Short))
			Me._ctlLabel_774.Location = New System.Drawing.Point(542, 739)
			Me._ctlLabel_774.Name = "_ctlLabel_774"
			Me._ctlLabel_774.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_774.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_774.TabIndex = 776
			Me._ctlLabel_775.AutoSize = True
			Me._ctlLabel_775.BackColor = System.Drawing.Color.White
			Me._ctlLabel_775.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_775.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_775.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_775, CType(775, Short))
			Me._ctlLabel_775.Location = New System.Drawing.Point(589, 739)
			Me._ctlLabel_775.Name = "_ctlLabel_775"
			Me._ctlLabel_775.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_775.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_775.TabIndex = 777
			Me._ctlLabel_776.AutoSize = True
			Me._ctlLabel_776.BackColor = System.Drawing.Color.White
			Me._ctlLabel_776.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_776.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_776.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_776, CType(776, Short))
			Me._ctlLabel_776.Location = New System.Drawing.Point(612, 739)
			Me._ctlLabel_776.Name = "_ctlLabel_776"
			Me._ctlLabel_776.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_776.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_776.TabIndex = 778
			Me._ctlLabel_777.AutoSize = True
			Me._ctlLabel_777.BackColor = System.Drawing.Color.White
			Me._ctlLabel_777.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_777.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_777.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_777, CType(777, Short))
			Me._ctlLabel_777.Location = New System.Drawing.Point(633, 739)
			Me._ctlLabel_777.Name = "_ctlLabel_777"
			Me._ctlLabel_777.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_777.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_777.TabIndex = 779
			Me._ctlLabel_778.AutoSize = True
			Me._ctlLabel_778.BackColor = System.Drawing.Color.White
			Me._ctlLabel_778.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_778.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_778.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_778, CType(778, Short))
			Me._ctlLabel_778.Location = New System.Drawing.Point(671, 739)
			Me._ctlLabel_778.Name = "_ctlLabel_778"
			Me._ctlLabel_778.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_778.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_778.TabIndex = 780
			Me._ctlLabel_779.AutoSize = True
			Me._ctlLabel_779.BackColor = System.Drawing.Color.White
			Me._ctlLabel_779.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_779.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_779.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_779, CType(779, Short))
			Me._ctlLabel_779.Location = New System.Drawing.Point(732, 739)
			Me._ctlLabel_779.Name = "_ctlLabel_779"
			Me._ctlLabel_779.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_779.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_779.TabIndex = 781
			Me._ctlLabel_780.AutoSize = True
			Me._ctlLabel_780.BackColor = System.Drawing.Color.White
			Me._ctlLabel_780.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_780.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_780.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_780, CType(780, Short))
			Me._ctlLabel_780.Location = New System.Drawing.Point(748, 739)
			Me._ctlLabel_780.Name = "_ctlLabel_780"
			Me._ctlLabel_780.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_780.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_780.TabIndex = 782
			Me._ctlLabel_781.AutoSize = True
			Me._ctlLabel_781.BackColor = System.Drawing.Color.White
			Me._ctlLabel_781.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_781.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_781.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_781, CType(781, Short))
			Me._ctlLabel_781.Location = New System.Drawing.Point(117, 745)
			Me._ctlLabel_781.Name = "_ctlLabel_781"
			Me._ctlLabel_781.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_781.Size = New System.Drawing.Size(29, 10)
			Me._ctlLabel_781.TabIndex = 783
			Me._ctlLabel_781.Text = "NOON"
			Me._ctlLabel_782.AutoSize = True
			Me._ctlLabel_782.BackColor = System.Drawing.Color.White
			Me._ctlLabel_782.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_782.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_782.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_782, CType(782, Short))
			Me._ctlLabel_782.Location = New System.Drawing.Point(184, 748)
			Me._ctlLabel_782.Name = "_ctlLabel_782"
			Me._ctlLabel_782.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_782.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_782.TabIndex = 784
			Me._ctlLabel_783.AutoSize = True
			Me._ctlLabel_783.BackColor = System.Drawing.Color.White
			Me._ctlLabel_783.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_783.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_783.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_783, CType(783, Short))
			Me._ctlLabel_783.Location = New System.Drawing.Point(217, 748)
			Me._ctlLabel_783.Name = "_ctlLabel_783"
			Me._ctlLabel_783.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_783.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_783.TabIndex = 785
			Me._ctlLabel_784.AutoSize = True
			Me._ctlLabel_784.BackColor = System.Drawing.Color.White
			Me._ctlLabel_784.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_784.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_784.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_784, CType(784, Short))
			Me._ctlLabel_784.Location = New System.Drawing.Point(242, 748)
			Me._ctlLabel_784.Name = "_ctlLabel_784"
			Me._ctlLabel_784.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_784.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_784.TabIndex = 786
			Me._ctlLabel_785.AutoSize = True
			Me._ctlLabel_785.BackColor = System.Drawing.Color.White
			Me._ctlLabel_785.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_785.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_785.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_785, CType(785, Short))
			Me._ctlLabel_785.Location = New System.Drawing.Point(276, 748)
			Me._ctlLabel_785.Name = "_ctlLabel_785"
			Me._ctlLabel_785.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_785.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_785.TabIndex = 787
			Me._ctlLabel_786.AutoSize = True
			Me._ctlLabel_786.BackColor = System.Drawing.Color.White
			Me._ctlLabel_786.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_786.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_786.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_786, CType(786, Short))
			Me._ctlLabel_786.Location = New System.Drawing.Point(288, 748)
			Me._ctlLabel_786.Name = "_ctlLabel_786"
			Me._ctlLabel_786.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_786.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_786.TabIndex = 788
			Me._ctlLabel_787.AutoSize = True
			Me._ctlLabel_787.BackColor = System.Drawing.Color.White
			Me._ctlLabel_787.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_787.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_787.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_787, CType(787, Short))
			Me._ctlLabel_787.Location = New System.Drawing.Point(310, 748)
			Me._ctlLabel_787.Name = "_ctlLabel_787"
			Me._ctlLabel_787.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_787.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_787.TabIndex = 789
			Me._ctlLabel_788.AutoSize = True
			Me._ctlLabel_788.BackColor = System.Drawing.Color.White
			Me._ctlLabel_788.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_788.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_788.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_788, CType(788, Short))
			Me._ctlLabel_788.Location = New System.Drawing.Point(326, 748)
			Me._ctlLabel_788.Name = "_ctlLabel_788"
			Me._ctlLabel_788.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_788.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_788.TabIndex = 790
			Me._ctlLabel_789.AutoSize = True
			Me._ctlLabel_789.BackColor = System.Drawing.Color.White
			Me._ctlLabel_789.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_789.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_789.ForeColor = System.Drawing.SystemColors.ControlText
			Me.ctlLabel.SetIndex(Me._ctlLabel_789, CType(789, Short))
			Me._ctlLabel_789.Location = New System.Drawing.Point(348, 748)
			Me._ctlLabel_789.Name = "_ctlLabel_789"
			Me._ctlLabel_789.RightToLeft = System.Windows.Forms.RightToLeft.No
			Me._ctlLabel_789.Size = New System.Drawing.Size(0, 13)
			Me._ctlLabel_789.TabIndex = 791
			Me._ctlLabel_790.AutoSize = True
			Me._ctlLabel_790.BackColor = System.Drawing.Color.White
			Me._ctlLabel_790.Cursor = System.Windows.Forms.Cursors.Default
			Me._ctlLabel_790.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me._ctlLabel_790.ForeColor = System.Drawing.SystemColors.ControlText
	End Sub
#End Region 
End Class
