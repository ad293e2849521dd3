<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehEndorsement
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlEndVehicles = New System.Windows.Forms.Panel()
        Me.pnlVehicleList = New System.Windows.Forms.Panel()
        Me.pnlVehicleListButtons = New System.Windows.Forms.Panel()
        Me.btnVehRemove = New System.Windows.Forms.Button()
        Me.btnVehAdd = New System.Windows.Forms.Button()
        Me.lstVehicles = New System.Windows.Forms.ListBox()
        Me.pnlVehicle = New System.Windows.Forms.Panel()
        Me.lblVehInstructions = New System.Windows.Forms.Label()
        Me.txtCustomEquip = New System.Windows.Forms.TextBox()
        Me.lblCustomEquip = New System.Windows.Forms.Label()
        Me.lblTowing = New System.Windows.Forms.Label()
        Me.cboTowing = New System.Windows.Forms.ComboBox()
        Me.cboRental = New System.Windows.Forms.ComboBox()
        Me.lblRental = New System.Windows.Forms.Label()
        Me.lblCollision = New System.Windows.Forms.Label()
        Me.cboCollision = New System.Windows.Forms.ComboBox()
        Me.cboComp = New System.Windows.Forms.ComboBox()
        Me.lblComp = New System.Windows.Forms.Label()
        Me.lblModel = New System.Windows.Forms.Label()
        Me.cboModel = New System.Windows.Forms.ComboBox()
        Me.lblVIN = New System.Windows.Forms.Label()
        Me.cboMake = New System.Windows.Forms.ComboBox()
        Me.txtVIN = New System.Windows.Forms.TextBox()
        Me.lblMake = New System.Windows.Forms.Label()
        Me.txtYear = New System.Windows.Forms.TextBox()
        Me.lblYear = New System.Windows.Forms.Label()
        Me.lblVehVINValidationResult = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.MainToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlEndVehicles.SuspendLayout()
        Me.pnlVehicleList.SuspendLayout()
        Me.pnlVehicleListButtons.SuspendLayout()
        Me.pnlVehicle.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlEndVehicles
        '
        Me.pnlEndVehicles.Controls.Add(Me.pnlVehicleList)
        Me.pnlEndVehicles.Controls.Add(Me.pnlVehicle)
        Me.pnlEndVehicles.Location = New System.Drawing.Point(17, 5)
        Me.pnlEndVehicles.Name = "pnlEndVehicles"
        Me.pnlEndVehicles.Size = New System.Drawing.Size(759, 329)
        Me.pnlEndVehicles.TabIndex = 33
        '
        'pnlVehicleList
        '
        Me.pnlVehicleList.Controls.Add(Me.pnlVehicleListButtons)
        Me.pnlVehicleList.Controls.Add(Me.lstVehicles)
        Me.pnlVehicleList.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlVehicleList.Location = New System.Drawing.Point(0, 0)
        Me.pnlVehicleList.Name = "pnlVehicleList"
        Me.pnlVehicleList.Size = New System.Drawing.Size(181, 329)
        Me.pnlVehicleList.TabIndex = 2
        '
        'pnlVehicleListButtons
        '
        Me.pnlVehicleListButtons.Controls.Add(Me.btnVehRemove)
        Me.pnlVehicleListButtons.Controls.Add(Me.btnVehAdd)
        Me.pnlVehicleListButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlVehicleListButtons.Location = New System.Drawing.Point(0, 299)
        Me.pnlVehicleListButtons.Name = "pnlVehicleListButtons"
        Me.pnlVehicleListButtons.Size = New System.Drawing.Size(181, 30)
        Me.pnlVehicleListButtons.TabIndex = 32
        '
        'btnVehRemove
        '
        Me.btnVehRemove.BackColor = System.Drawing.SystemColors.Control
        Me.btnVehRemove.Location = New System.Drawing.Point(94, 1)
        Me.btnVehRemove.Name = "btnVehRemove"
        Me.btnVehRemove.Size = New System.Drawing.Size(75, 28)
        Me.btnVehRemove.TabIndex = 1
        Me.btnVehRemove.Text = "&Remove"
        Me.btnVehRemove.UseVisualStyleBackColor = True
        '
        'btnVehAdd
        '
        Me.btnVehAdd.BackColor = System.Drawing.SystemColors.Control
        Me.btnVehAdd.Location = New System.Drawing.Point(11, 1)
        Me.btnVehAdd.Name = "btnVehAdd"
        Me.btnVehAdd.Size = New System.Drawing.Size(75, 28)
        Me.btnVehAdd.TabIndex = 0
        Me.btnVehAdd.Text = "&Add"
        Me.btnVehAdd.UseVisualStyleBackColor = True
        '
        'lstVehicles
        '
        Me.lstVehicles.FormattingEnabled = True
        Me.lstVehicles.Location = New System.Drawing.Point(0, 0)
        Me.lstVehicles.Name = "lstVehicles"
        Me.lstVehicles.Size = New System.Drawing.Size(181, 303)
        Me.lstVehicles.TabIndex = 0
        '
        'pnlVehicle
        '
        Me.pnlVehicle.Controls.Add(Me.lblVehInstructions)
        Me.pnlVehicle.Controls.Add(Me.txtCustomEquip)
        Me.pnlVehicle.Controls.Add(Me.lblCustomEquip)
        Me.pnlVehicle.Controls.Add(Me.lblTowing)
        Me.pnlVehicle.Controls.Add(Me.cboTowing)
        Me.pnlVehicle.Controls.Add(Me.cboRental)
        Me.pnlVehicle.Controls.Add(Me.lblRental)
        Me.pnlVehicle.Controls.Add(Me.lblCollision)
        Me.pnlVehicle.Controls.Add(Me.cboCollision)
        Me.pnlVehicle.Controls.Add(Me.cboComp)
        Me.pnlVehicle.Controls.Add(Me.lblComp)
        Me.pnlVehicle.Controls.Add(Me.lblModel)
        Me.pnlVehicle.Controls.Add(Me.cboModel)
        Me.pnlVehicle.Controls.Add(Me.lblVIN)
        Me.pnlVehicle.Controls.Add(Me.cboMake)
        Me.pnlVehicle.Controls.Add(Me.txtVIN)
        Me.pnlVehicle.Controls.Add(Me.lblMake)
        Me.pnlVehicle.Controls.Add(Me.txtYear)
        Me.pnlVehicle.Controls.Add(Me.lblYear)
        Me.pnlVehicle.Controls.Add(Me.lblVehVINValidationResult)
        Me.pnlVehicle.Controls.Add(Me.Label19)
        Me.pnlVehicle.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.pnlVehicle.Location = New System.Drawing.Point(185, 3)
        Me.pnlVehicle.Name = "pnlVehicle"
        Me.pnlVehicle.Size = New System.Drawing.Size(563, 290)
        Me.pnlVehicle.TabIndex = 1
        '
        'lblVehInstructions
        '
        Me.lblVehInstructions.AutoSize = True
        Me.lblVehInstructions.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.lblVehInstructions.Location = New System.Drawing.Point(12, 15)
        Me.lblVehInstructions.Name = "lblVehInstructions"
        Me.lblVehInstructions.Size = New System.Drawing.Size(333, 16)
        Me.lblVehInstructions.TabIndex = 0
        Me.lblVehInstructions.Text = "Select a Vehicle from the list to Edit its information."
        '
        'txtCustomEquip
        '
        Me.txtCustomEquip.Location = New System.Drawing.Point(22, 208)
        Me.txtCustomEquip.MaxLength = 25
        Me.txtCustomEquip.Name = "txtCustomEquip"
        Me.txtCustomEquip.Size = New System.Drawing.Size(115, 22)
        Me.txtCustomEquip.TabIndex = 18
        Me.txtCustomEquip.Text = "0.00"
        Me.txtCustomEquip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCustomEquip
        '
        Me.lblCustomEquip.AutoSize = True
        Me.lblCustomEquip.Location = New System.Drawing.Point(18, 189)
        Me.lblCustomEquip.Name = "lblCustomEquip"
        Me.lblCustomEquip.Size = New System.Drawing.Size(119, 16)
        Me.lblCustomEquip.TabIndex = 17
        Me.lblCustomEquip.Text = "Custom Equipment"
        '
        'lblTowing
        '
        Me.lblTowing.AutoSize = True
        Me.lblTowing.Location = New System.Drawing.Point(158, 139)
        Me.lblTowing.Name = "lblTowing"
        Me.lblTowing.Size = New System.Drawing.Size(47, 16)
        Me.lblTowing.TabIndex = 15
        Me.lblTowing.Text = "Towing"
        '
        'cboTowing
        '
        Me.cboTowing.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTowing.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTowing.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTowing.FormattingEnabled = True
        Me.cboTowing.Items.AddRange(New Object() {"None", "50", "75"})
        Me.cboTowing.Location = New System.Drawing.Point(162, 158)
        Me.cboTowing.MaxLength = 10
        Me.cboTowing.Name = "cboTowing"
        Me.cboTowing.Size = New System.Drawing.Size(116, 22)
        Me.cboTowing.TabIndex = 16
        '
        'cboRental
        '
        Me.cboRental.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboRental.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboRental.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRental.FormattingEnabled = True
        Me.cboRental.Items.AddRange(New Object() {"None", "20", "30", "40"})
        Me.cboRental.Location = New System.Drawing.Point(22, 158)
        Me.cboRental.MaxLength = 10
        Me.cboRental.Name = "cboRental"
        Me.cboRental.Size = New System.Drawing.Size(116, 22)
        Me.cboRental.TabIndex = 14
        '
        'lblRental
        '
        Me.lblRental.AutoSize = True
        Me.lblRental.Location = New System.Drawing.Point(18, 139)
        Me.lblRental.Name = "lblRental"
        Me.lblRental.Size = New System.Drawing.Size(45, 16)
        Me.lblRental.TabIndex = 13
        Me.lblRental.Text = "Rental"
        '
        'lblCollision
        '
        Me.lblCollision.AutoSize = True
        Me.lblCollision.Location = New System.Drawing.Point(158, 89)
        Me.lblCollision.Name = "lblCollision"
        Me.lblCollision.Size = New System.Drawing.Size(57, 16)
        Me.lblCollision.TabIndex = 11
        Me.lblCollision.Text = "Collision"
        '
        'cboCollision
        '
        Me.cboCollision.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCollision.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCollision.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCollision.FormattingEnabled = True
        Me.cboCollision.Items.AddRange(New Object() {"None", "250", "500", "750", "1000"})
        Me.cboCollision.Location = New System.Drawing.Point(162, 108)
        Me.cboCollision.MaxLength = 10
        Me.cboCollision.Name = "cboCollision"
        Me.cboCollision.Size = New System.Drawing.Size(116, 22)
        Me.cboCollision.TabIndex = 12
        '
        'cboComp
        '
        Me.cboComp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboComp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboComp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboComp.FormattingEnabled = True
        Me.cboComp.Items.AddRange(New Object() {"None", "250", "500", "750", "1000"})
        Me.cboComp.Location = New System.Drawing.Point(22, 108)
        Me.cboComp.MaxLength = 10
        Me.cboComp.Name = "cboComp"
        Me.cboComp.Size = New System.Drawing.Size(116, 22)
        Me.cboComp.TabIndex = 10
        '
        'lblComp
        '
        Me.lblComp.AutoSize = True
        Me.lblComp.Location = New System.Drawing.Point(18, 89)
        Me.lblComp.Name = "lblComp"
        Me.lblComp.Size = New System.Drawing.Size(96, 16)
        Me.lblComp.TabIndex = 9
        Me.lblComp.Text = "Comprehensive"
        '
        'lblModel
        '
        Me.lblModel.AutoSize = True
        Me.lblModel.Location = New System.Drawing.Point(394, 39)
        Me.lblModel.Name = "lblModel"
        Me.lblModel.Size = New System.Drawing.Size(43, 16)
        Me.lblModel.TabIndex = 7
        Me.lblModel.Text = "Model"
        '
        'cboModel
        '
        Me.cboModel.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboModel.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboModel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboModel.FormattingEnabled = True
        Me.cboModel.Location = New System.Drawing.Point(398, 58)
        Me.cboModel.MaxLength = 20
        Me.cboModel.Name = "cboModel"
        Me.cboModel.Size = New System.Drawing.Size(149, 22)
        Me.cboModel.TabIndex = 8
        '
        'lblVIN
        '
        Me.lblVIN.AutoSize = True
        Me.lblVIN.Location = New System.Drawing.Point(18, 39)
        Me.lblVIN.Name = "lblVIN"
        Me.lblVIN.Size = New System.Drawing.Size(29, 16)
        Me.lblVIN.TabIndex = 1
        Me.lblVIN.Text = "VIN"
        '
        'cboMake
        '
        Me.cboMake.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboMake.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboMake.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMake.FormattingEnabled = True
        Me.cboMake.Location = New System.Drawing.Point(238, 58)
        Me.cboMake.MaxLength = 20
        Me.cboMake.Name = "cboMake"
        Me.cboMake.Size = New System.Drawing.Size(149, 22)
        Me.cboMake.TabIndex = 6
        '
        'txtVIN
        '
        Me.txtVIN.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVIN.Location = New System.Drawing.Point(22, 58)
        Me.txtVIN.MaxLength = 20
        Me.txtVIN.Name = "txtVIN"
        Me.txtVIN.Size = New System.Drawing.Size(154, 22)
        Me.txtVIN.TabIndex = 2
        '
        'lblMake
        '
        Me.lblMake.AutoSize = True
        Me.lblMake.Location = New System.Drawing.Point(234, 39)
        Me.lblMake.Name = "lblMake"
        Me.lblMake.Size = New System.Drawing.Size(40, 16)
        Me.lblMake.TabIndex = 5
        Me.lblMake.Text = "Make"
        '
        'txtYear
        '
        Me.txtYear.Location = New System.Drawing.Point(187, 58)
        Me.txtYear.MaxLength = 4
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(40, 22)
        Me.txtYear.TabIndex = 4
        '
        'lblYear
        '
        Me.lblYear.AutoSize = True
        Me.lblYear.Location = New System.Drawing.Point(183, 39)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(34, 16)
        Me.lblYear.TabIndex = 3
        Me.lblYear.Text = "Year"
        '
        'lblVehVINValidationResult
        '
        Me.lblVehVINValidationResult.AutoSize = True
        Me.lblVehVINValidationResult.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVehVINValidationResult.ForeColor = System.Drawing.Color.Gray
        Me.lblVehVINValidationResult.Location = New System.Drawing.Point(-2, 58)
        Me.lblVehVINValidationResult.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVehVINValidationResult.Name = "lblVehVINValidationResult"
        Me.lblVehVINValidationResult.Size = New System.Drawing.Size(0, 22)
        Me.lblVehVINValidationResult.TabIndex = 19
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label19.Location = New System.Drawing.Point(9, 211)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(15, 16)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = "$"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(344, 346)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 28)
        Me.btnOK.TabIndex = 34
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'MainToolTip
        '
        Me.MainToolTip.ShowAlways = True
        '
        'frmVehEndorsement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(785, 386)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.pnlEndVehicles)
        Me.Name = "frmVehEndorsement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vehicle Endorsement"
        Me.pnlEndVehicles.ResumeLayout(False)
        Me.pnlVehicleList.ResumeLayout(False)
        Me.pnlVehicleListButtons.ResumeLayout(False)
        Me.pnlVehicle.ResumeLayout(False)
        Me.pnlVehicle.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlEndVehicles As System.Windows.Forms.Panel
    Friend WithEvents pnlVehicleList As System.Windows.Forms.Panel
    Friend WithEvents pnlVehicleListButtons As System.Windows.Forms.Panel
    Friend WithEvents btnVehRemove As System.Windows.Forms.Button
    Friend WithEvents btnVehAdd As System.Windows.Forms.Button
    Friend WithEvents lstVehicles As System.Windows.Forms.ListBox
    Friend WithEvents pnlVehicle As System.Windows.Forms.Panel
    Friend WithEvents lblVehInstructions As System.Windows.Forms.Label
    Friend WithEvents txtCustomEquip As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomEquip As System.Windows.Forms.Label
    Friend WithEvents lblTowing As System.Windows.Forms.Label
    Friend WithEvents cboTowing As System.Windows.Forms.ComboBox
    Friend WithEvents cboRental As System.Windows.Forms.ComboBox
    Friend WithEvents lblRental As System.Windows.Forms.Label
    Friend WithEvents lblCollision As System.Windows.Forms.Label
    Friend WithEvents cboCollision As System.Windows.Forms.ComboBox
    Friend WithEvents cboComp As System.Windows.Forms.ComboBox
    Friend WithEvents lblComp As System.Windows.Forms.Label
    Friend WithEvents lblModel As System.Windows.Forms.Label
    Friend WithEvents cboModel As System.Windows.Forms.ComboBox
    Friend WithEvents lblVIN As System.Windows.Forms.Label
    Friend WithEvents cboMake As System.Windows.Forms.ComboBox
    Friend WithEvents txtVIN As System.Windows.Forms.TextBox
    Friend WithEvents lblMake As System.Windows.Forms.Label
    Friend WithEvents txtYear As System.Windows.Forms.TextBox
    Friend WithEvents lblYear As System.Windows.Forms.Label
    Friend WithEvents lblVehVINValidationResult As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents MainToolTip As System.Windows.Forms.ToolTip
End Class
