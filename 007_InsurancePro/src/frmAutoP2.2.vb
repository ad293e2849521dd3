Option Strict Off
Option Explicit On
Partial Friend Class frmAutoP2
    Inherits InsurancePro.frmLegacyACORDForm
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
            Me._ctlLabel_404.Name = "_ctlLabel_404"
            Me._ctlLabel_404.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_404.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_404.TabIndex = 403
            Me._ctlLabel_405.AutoSize = True
            Me._ctlLabel_405.BackColor = System.Drawing.Color.White
            Me._ctlLabel_405.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_405.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_405.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_405, CType(405, Short))
            Me._ctlLabel_405.Location = New System.Drawing.Point(509, 527)
            Me._ctlLabel_405.Name = "_ctlLabel_405"
            Me._ctlLabel_405.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_405.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_405.TabIndex = 404
            Me._ctlLabel_406.AutoSize = True
            Me._ctlLabel_406.BackColor = System.Drawing.Color.White
            Me._ctlLabel_406.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_406.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_406.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_406, CType(406, Short))
            Me._ctlLabel_406.Location = New System.Drawing.Point(572, 527)
            Me._ctlLabel_406.Name = "_ctlLabel_406"
            Me._ctlLabel_406.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_406.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_406.TabIndex = 405
            Me._ctlLabel_407.AutoSize = True
            Me._ctlLabel_407.BackColor = System.Drawing.Color.White
            Me._ctlLabel_407.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_407.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_407.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_407, CType(407, Short))
            Me._ctlLabel_407.Location = New System.Drawing.Point(603, 527)
            Me._ctlLabel_407.Name = "_ctlLabel_407"
            Me._ctlLabel_407.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_407.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_407.TabIndex = 406
            Me._ctlLabel_408.AutoSize = True
            Me._ctlLabel_408.BackColor = System.Drawing.Color.White
            Me._ctlLabel_408.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_408.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_408.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_408, CType(408, Short))
            Me._ctlLabel_408.Location = New System.Drawing.Point(16, 544)
            Me._ctlLabel_408.Name = "_ctlLabel_408"
            Me._ctlLabel_408.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_408.Size = New System.Drawing.Size(71, 10)
            Me._ctlLabel_408.TabIndex = 407
            Me._ctlLabel_408.Text = "EFFECTIVE DATE"
            Me._ctlLabel_409.AutoSize = True
            Me._ctlLabel_409.BackColor = System.Drawing.Color.White
            Me._ctlLabel_409.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_409.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_409.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_409, CType(409, Short))
            Me._ctlLabel_409.Location = New System.Drawing.Point(59, 544)
            Me._ctlLabel_409.Name = "_ctlLabel_409"
            Me._ctlLabel_409.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_409.Size = New System.Drawing.Size(0, 10)
            Me._ctlLabel_409.TabIndex = 408
            Me._ctlLabel_410.AutoSize = True
            Me._ctlLabel_410.BackColor = System.Drawing.Color.White
            Me._ctlLabel_410.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_410.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_410.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_410, CType(410, Short))
            Me._ctlLabel_410.Location = New System.Drawing.Point(101, 544)
            Me._ctlLabel_410.Name = "_ctlLabel_410"
            Me._ctlLabel_410.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_410.Size = New System.Drawing.Size(75, 10)
            Me._ctlLabel_410.TabIndex = 409
            Me._ctlLabel_410.Text = "EXPIRATION DATE"
            Me._ctlLabel_411.AutoSize = True
            Me._ctlLabel_411.BackColor = System.Drawing.Color.White
            Me._ctlLabel_411.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_411.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_411.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_411, CType(411, Short))
            Me._ctlLabel_411.Location = New System.Drawing.Point(151, 544)
            Me._ctlLabel_411.Name = "_ctlLabel_411"
            Me._ctlLabel_411.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_411.Size = New System.Drawing.Size(0, 10)
            Me._ctlLabel_411.TabIndex = 410
            Me._ctlLabel_412.AutoSize = True
            Me._ctlLabel_412.BackColor = System.Drawing.Color.White
            Me._ctlLabel_412.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_412.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_412.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_412, CType(412, Short))
            Me._ctlLabel_412.Location = New System.Drawing.Point(184, 539)
            Me._ctlLabel_412.Name = "_ctlLabel_412"
            Me._ctlLabel_412.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_412.Size = New System.Drawing.Size(543, 12)
            Me._ctlLabel_412.TabIndex = 411
            Me._ctlLabel_412.Text = "THIS COMPANY BINDS THE KIND(S)OF INSURANCE STIPULATED ON THIS APPLICATION.THIS IN" & _
        "SURANCE IS SUBJECT"
            Me._ctlLabel_413.AutoSize = True
            Me._ctlLabel_413.BackColor = System.Drawing.Color.White
            Me._ctlLabel_413.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_413.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_413.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_413, CType(413, Short))
            Me._ctlLabel_413.Location = New System.Drawing.Point(209, 539)
            Me._ctlLabel_413.Name = "_ctlLabel_413"
            Me._ctlLabel_413.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_413.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_413.TabIndex = 412
            Me._ctlLabel_414.AutoSize = True
            Me._ctlLabel_414.BackColor = System.Drawing.Color.White
            Me._ctlLabel_414.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_414.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_414.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_414, CType(414, Short))
            Me._ctlLabel_414.Location = New System.Drawing.Point(262, 539)
            Me._ctlLabel_414.Name = "_ctlLabel_414"
            Me._ctlLabel_414.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_414.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_414.TabIndex = 413
            Me._ctlLabel_415.AutoSize = True
            Me._ctlLabel_415.BackColor = System.Drawing.Color.White
            Me._ctlLabel_415.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_415.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_415.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_415, CType(415, Short))
            Me._ctlLabel_415.Location = New System.Drawing.Point(294, 539)
            Me._ctlLabel_415.Name = "_ctlLabel_415"
            Me._ctlLabel_415.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_415.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_415.TabIndex = 414
            Me._ctlLabel_416.AutoSize = True
            Me._ctlLabel_416.BackColor = System.Drawing.Color.White
            Me._ctlLabel_416.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_416.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_416.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_416, CType(416, Short))
            Me._ctlLabel_416.Location = New System.Drawing.Point(316, 539)
            Me._ctlLabel_416.Name = "_ctlLabel_416"
            Me._ctlLabel_416.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_416.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_416.TabIndex = 415
            Me._ctlLabel_417.AutoSize = True
            Me._ctlLabel_417.BackColor = System.Drawing.Color.White
            Me._ctlLabel_417.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_417.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_417.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_417, CType(417, Short))
            Me._ctlLabel_417.Location = New System.Drawing.Point(339, 539)
            Me._ctlLabel_417.Name = "_ctlLabel_417"
            Me._ctlLabel_417.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_417.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_417.TabIndex = 416
            Me._ctlLabel_418.AutoSize = True
            Me._ctlLabel_418.BackColor = System.Drawing.Color.White
            Me._ctlLabel_418.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_418.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_418.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_418, CType(418, Short))
            Me._ctlLabel_418.Location = New System.Drawing.Point(342, 539)
            Me._ctlLabel_418.Name = "_ctlLabel_418"
            Me._ctlLabel_418.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_418.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_418.TabIndex = 417
            Me._ctlLabel_419.AutoSize = True
            Me._ctlLabel_419.BackColor = System.Drawing.Color.White
            Me._ctlLabel_419.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_419.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_419.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_419, CType(419, Short))
            Me._ctlLabel_419.Location = New System.Drawing.Point(348, 539)
            Me._ctlLabel_419.Name = "_ctlLabel_419"
            Me._ctlLabel_419.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_419.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_419.TabIndex = 418
            Me._ctlLabel_420.AutoSize = True
            Me._ctlLabel_420.BackColor = System.Drawing.Color.White
            Me._ctlLabel_420.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_420.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_420.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_420, CType(420, Short))
            Me._ctlLabel_420.Location = New System.Drawing.Point(354, 539)
            Me._ctlLabel_420.Name = "_ctlLabel_420"
            Me._ctlLabel_420.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_420.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_420.TabIndex = 419
            Me._ctlLabel_421.AutoSize = True
            Me._ctlLabel_421.BackColor = System.Drawing.Color.White
            Me._ctlLabel_421.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_421.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_421.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_421, CType(421, Short))
            Me._ctlLabel_421.Location = New System.Drawing.Point(370, 539)
            Me._ctlLabel_421.Name = "_ctlLabel_421"
            Me._ctlLabel_421.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_421.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_421.TabIndex = 420
            Me._ctlLabel_422.AutoSize = True
            Me._ctlLabel_422.BackColor = System.Drawing.Color.White
            Me._ctlLabel_422.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_422.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_422.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_422, CType(422, Short))
            Me._ctlLabel_422.Location = New System.Drawing.Point(428, 539)
            Me._ctlLabel_422.Name = "_ctlLabel_422"
            Me._ctlLabel_422.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_422.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_422.TabIndex = 421
            Me._ctlLabel_423.AutoSize = True
            Me._ctlLabel_423.BackColor = System.Drawing.Color.White
            Me._ctlLabel_423.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_423.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_423.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_423, CType(423, Short))
            Me._ctlLabel_423.Location = New System.Drawing.Point(490, 539)
            Me._ctlLabel_423.Name = "_ctlLabel_423"
            Me._ctlLabel_423.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_423.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_423.TabIndex = 422
            Me._ctlLabel_424.AutoSize = True
            Me._ctlLabel_424.BackColor = System.Drawing.Color.White
            Me._ctlLabel_424.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_424.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_424.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_424, CType(424, Short))
            Me._ctlLabel_424.Location = New System.Drawing.Point(508, 539)
            Me._ctlLabel_424.Name = "_ctlLabel_424"
            Me._ctlLabel_424.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_424.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_424.TabIndex = 423
            Me._ctlLabel_425.AutoSize = True
            Me._ctlLabel_425.BackColor = System.Drawing.Color.White
            Me._ctlLabel_425.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_425.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_425.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_425, CType(425, Short))
            Me._ctlLabel_425.Location = New System.Drawing.Point(533, 539)
            Me._ctlLabel_425.Name = "_ctlLabel_425"
            Me._ctlLabel_425.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_425.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_425.TabIndex = 424
            Me._ctlLabel_426.AutoSize = True
            Me._ctlLabel_426.BackColor = System.Drawing.Color.White
            Me._ctlLabel_426.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_426.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_426.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_426, CType(426, Short))
            Me._ctlLabel_426.Location = New System.Drawing.Point(596, 539)
            Me._ctlLabel_426.Name = "_ctlLabel_426"
            Me._ctlLabel_426.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_426.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_426.TabIndex = 425
            Me._ctlLabel_427.AutoSize = True
            Me._ctlLabel_427.BackColor = System.Drawing.Color.White
            Me._ctlLabel_427.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_427.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_427.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_427, CType(427, Short))
            Me._ctlLabel_427.Location = New System.Drawing.Point(602, 539)
            Me._ctlLabel_427.Name = "_ctlLabel_427"
            Me._ctlLabel_427.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_427.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_427.TabIndex = 426
            Me._ctlLabel_428.AutoSize = True
            Me._ctlLabel_428.BackColor = System.Drawing.Color.White
            Me._ctlLabel_428.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_428.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_428.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_428, CType(428, Short))
            Me._ctlLabel_428.Location = New System.Drawing.Point(627, 539)
            Me._ctlLabel_428.Name = "_ctlLabel_428"
            Me._ctlLabel_428.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_428.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_428.TabIndex = 427
            Me._ctlLabel_429.AutoSize = True
            Me._ctlLabel_429.BackColor = System.Drawing.Color.White
            Me._ctlLabel_429.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_429.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_429.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_429, CType(429, Short))
            Me._ctlLabel_429.Location = New System.Drawing.Point(685, 539)
            Me._ctlLabel_429.Name = "_ctlLabel_429"
            Me._ctlLabel_429.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_429.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_429.TabIndex = 428
            Me._ctlLabel_430.AutoSize = True
            Me._ctlLabel_430.BackColor = System.Drawing.Color.White
            Me._ctlLabel_430.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_430.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_430.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_430, CType(430, Short))
            Me._ctlLabel_430.Location = New System.Drawing.Point(697, 539)
            Me._ctlLabel_430.Name = "_ctlLabel_430"
            Me._ctlLabel_430.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_430.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_430.TabIndex = 429
            Me._ctlLabel_431.AutoSize = True
            Me._ctlLabel_431.BackColor = System.Drawing.Color.White
            Me._ctlLabel_431.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_431.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_431.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_431, CType(431, Short))
            Me._ctlLabel_431.Location = New System.Drawing.Point(184, 549)
            Me._ctlLabel_431.Name = "_ctlLabel_431"
            Me._ctlLabel_431.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_431.Size = New System.Drawing.Size(484, 12)
            Me._ctlLabel_431.TabIndex = 430
            Me._ctlLabel_431.Text = "TO THE TERMS,CONDITIONS AND LIMITATIONS OF THE POLICY(IES)IN CURRENT USE BY THE C" & _
        "OMPANY."
            Me._ctlLabel_432.AutoSize = True
            Me._ctlLabel_432.BackColor = System.Drawing.Color.White
            Me._ctlLabel_432.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_432.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_432.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_432, CType(432, Short))
            Me._ctlLabel_432.Location = New System.Drawing.Point(201, 549)
            Me._ctlLabel_432.Name = "_ctlLabel_432"
            Me._ctlLabel_432.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_432.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_432.TabIndex = 431
            Me._ctlLabel_433.AutoSize = True
            Me._ctlLabel_433.BackColor = System.Drawing.Color.White
            Me._ctlLabel_433.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_433.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_433.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_433, CType(433, Short))
            Me._ctlLabel_433.Location = New System.Drawing.Point(223, 549)
            Me._ctlLabel_433.Name = "_ctlLabel_433"
            Me._ctlLabel_433.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_433.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_433.TabIndex = 432
            Me._ctlLabel_434.AutoSize = True
            Me._ctlLabel_434.BackColor = System.Drawing.Color.White
            Me._ctlLabel_434.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_434.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_434.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_434, CType(434, Short))
            Me._ctlLabel_434.Location = New System.Drawing.Point(255, 549)
            Me._ctlLabel_434.Name = "_ctlLabel_434"
            Me._ctlLabel_434.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_434.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_434.TabIndex = 433
            Me._ctlLabel_435.AutoSize = True
            Me._ctlLabel_435.BackColor = System.Drawing.Color.White
            Me._ctlLabel_435.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_435.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_435.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_435, CType(435, Short))
            Me._ctlLabel_435.Location = New System.Drawing.Point(261, 549)
            Me._ctlLabel_435.Name = "_ctlLabel_435"
            Me._ctlLabel_435.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_435.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_435.TabIndex = 434
            Me._ctlLabel_436.AutoSize = True
            Me._ctlLabel_436.BackColor = System.Drawing.Color.White
            Me._ctlLabel_436.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_436.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_436.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_436, CType(436, Short))
            Me._ctlLabel_436.Location = New System.Drawing.Point(325, 549)
            Me._ctlLabel_436.Name = "_ctlLabel_436"
            Me._ctlLabel_436.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_436.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_436.TabIndex = 435
            Me._ctlLabel_437.AutoSize = True
            Me._ctlLabel_437.BackColor = System.Drawing.Color.White
            Me._ctlLabel_437.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_437.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_437.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_437, CType(437, Short))
            Me._ctlLabel_437.Location = New System.Drawing.Point(349, 549)
            Me._ctlLabel_437.Name = "_ctlLabel_437"
            Me._ctlLabel_437.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_437.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_437.TabIndex = 436
            Me._ctlLabel_438.AutoSize = True
            Me._ctlLabel_438.BackColor = System.Drawing.Color.White
            Me._ctlLabel_438.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_438.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_438.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_438, CType(438, Short))
            Me._ctlLabel_438.Location = New System.Drawing.Point(413, 549)
            Me._ctlLabel_438.Name = "_ctlLabel_438"
            Me._ctlLabel_438.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_438.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_438.TabIndex = 437
            Me._ctlLabel_439.AutoSize = True
            Me._ctlLabel_439.BackColor = System.Drawing.Color.White
            Me._ctlLabel_439.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_439.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_439.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_439, CType(439, Short))
            Me._ctlLabel_439.Location = New System.Drawing.Point(429, 549)
            Me._ctlLabel_439.Name = "_ctlLabel_439"
            Me._ctlLabel_439.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_439.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_439.TabIndex = 438
            Me._ctlLabel_440.AutoSize = True
            Me._ctlLabel_440.BackColor = System.Drawing.Color.White
            Me._ctlLabel_440.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_440.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_440.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_440, CType(440, Short))
            Me._ctlLabel_440.Location = New System.Drawing.Point(451, 549)
            Me._ctlLabel_440.Name = "_ctlLabel_440"
            Me._ctlLabel_440.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_440.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_440.TabIndex = 439
            Me._ctlLabel_441.AutoSize = True
            Me._ctlLabel_441.BackColor = System.Drawing.Color.White
            Me._ctlLabel_441.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_441.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_441.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_441, CType(441, Short))
            Me._ctlLabel_441.Location = New System.Drawing.Point(485, 549)
            Me._ctlLabel_441.Name = "_ctlLabel_441"
            Me._ctlLabel_441.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_441.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_441.TabIndex = 440
            Me._ctlLabel_442.AutoSize = True
            Me._ctlLabel_442.BackColor = System.Drawing.Color.White
            Me._ctlLabel_442.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_442.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_442.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_442, CType(442, Short))
            Me._ctlLabel_442.Location = New System.Drawing.Point(488, 549)
            Me._ctlLabel_442.Name = "_ctlLabel_442"
            Me._ctlLabel_442.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_442.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_442.TabIndex = 441
            Me._ctlLabel_443.AutoSize = True
            Me._ctlLabel_443.BackColor = System.Drawing.Color.White
            Me._ctlLabel_443.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_443.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_443.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_443, CType(443, Short))
            Me._ctlLabel_443.Location = New System.Drawing.Point(502, 549)
            Me._ctlLabel_443.Name = "_ctlLabel_443"
            Me._ctlLabel_443.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_443.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_443.TabIndex = 442
            Me._ctlLabel_444.AutoSize = True
            Me._ctlLabel_444.BackColor = System.Drawing.Color.White
            Me._ctlLabel_444.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_444.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_444.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_444, CType(444, Short))
            Me._ctlLabel_444.Location = New System.Drawing.Point(509, 549)
            Me._ctlLabel_444.Name = "_ctlLabel_444"
            Me._ctlLabel_444.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_444.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_444.TabIndex = 443
            Me._ctlLabel_445.AutoSize = True
            Me._ctlLabel_445.BackColor = System.Drawing.Color.White
            Me._ctlLabel_445.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_445.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_445.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_445, CType(445, Short))
            Me._ctlLabel_445.Location = New System.Drawing.Point(522, 549)
            Me._ctlLabel_445.Name = "_ctlLabel_445"
            Me._ctlLabel_445.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_445.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_445.TabIndex = 444
            Me._ctlLabel_446.AutoSize = True
            Me._ctlLabel_446.BackColor = System.Drawing.Color.White
            Me._ctlLabel_446.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_446.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_446.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_446, CType(446, Short))
            Me._ctlLabel_446.Location = New System.Drawing.Point(569, 549)
            Me._ctlLabel_446.Name = "_ctlLabel_446"
            Me._ctlLabel_446.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_446.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_446.TabIndex = 445
            Me._ctlLabel_447.AutoSize = True
            Me._ctlLabel_447.BackColor = System.Drawing.Color.White
            Me._ctlLabel_447.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_447.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_447.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_447, CType(447, Short))
            Me._ctlLabel_447.Location = New System.Drawing.Point(591, 549)
            Me._ctlLabel_447.Name = "_ctlLabel_447"
            Me._ctlLabel_447.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_447.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_447.TabIndex = 446
            Me._ctlLabel_448.AutoSize = True
            Me._ctlLabel_448.BackColor = System.Drawing.Color.White
            Me._ctlLabel_448.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_448.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_448.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_448, CType(448, Short))
            Me._ctlLabel_448.Location = New System.Drawing.Point(607, 549)
            Me._ctlLabel_448.Name = "_ctlLabel_448"
            Me._ctlLabel_448.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_448.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_448.TabIndex = 447
            Me._ctlLabel_449.AutoSize = True
            Me._ctlLabel_449.BackColor = System.Drawing.Color.White
            Me._ctlLabel_449.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_449.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_449.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_449, CType(449, Short))
            Me._ctlLabel_449.Location = New System.Drawing.Point(629, 549)
            Me._ctlLabel_449.Name = "_ctlLabel_449"
            Me._ctlLabel_449.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_449.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_449.TabIndex = 448
            Me._ctlLabel_450.AutoSize = True
            Me._ctlLabel_450.BackColor = System.Drawing.Color.White
            Me._ctlLabel_450.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_450.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_450.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_450, CType(450, Short))
            Me._ctlLabel_450.Location = New System.Drawing.Point(678, 549)
            Me._ctlLabel_450.Name = "_ctlLabel_450"
            Me._ctlLabel_450.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_450.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_450.TabIndex = 449
            Me._ctlLabel_451.AutoSize = True
            Me._ctlLabel_451.BackColor = System.Drawing.Color.White
            Me._ctlLabel_451.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_451.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_451.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_451, CType(451, Short))
            Me._ctlLabel_451.Location = New System.Drawing.Point(184, 561)
            Me._ctlLabel_451.Name = "_ctlLabel_451"
            Me._ctlLabel_451.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_451.Size = New System.Drawing.Size(555, 12)
            Me._ctlLabel_451.TabIndex = 450
            Me._ctlLabel_451.Text = "THIS BINDER MAY BE CANCELLED BY THE INSURED BY SURRENDER OF THIS BINDER OR BY WRI" & _
        "TTEN NOTICE TO THE"
            Me._ctlLabel_452.AutoSize = True
            Me._ctlLabel_452.BackColor = System.Drawing.Color.White
            Me._ctlLabel_452.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_452.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_452.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_452, CType(452, Short))
            Me._ctlLabel_452.Location = New System.Drawing.Point(209, 561)
            Me._ctlLabel_452.Name = "_ctlLabel_452"
            Me._ctlLabel_452.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_452.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_452.TabIndex = 451
            Me._ctlLabel_453.AutoSize = True
            Me._ctlLabel_453.BackColor = System.Drawing.Color.White
            Me._ctlLabel_453.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_453.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_453.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_453, CType(453, Short))
            Me._ctlLabel_453.Location = New System.Drawing.Point(247, 561)
            Me._ctlLabel_453.Name = "_ctlLabel_453"
            Me._ctlLabel_453.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_453.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_453.TabIndex = 452
            Me._ctlLabel_454.AutoSize = True
            Me._ctlLabel_454.BackColor = System.Drawing.Color.White
            Me._ctlLabel_454.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_454.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_454.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_454, CType(454, Short))
            Me._ctlLabel_454.Location = New System.Drawing.Point(272, 561)
            Me._ctlLabel_454.Name = "_ctlLabel_454"
            Me._ctlLabel_454.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_454.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_454.TabIndex = 453
            Me._ctlLabel_455.AutoSize = True
            Me._ctlLabel_455.BackColor = System.Drawing.Color.White
            Me._ctlLabel_455.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_455.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_455.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_455, CType(455, Short))
            Me._ctlLabel_455.Location = New System.Drawing.Point(287, 561)
            Me._ctlLabel_455.Name = "_ctlLabel_455"
            Me._ctlLabel_455.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_455.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_455.TabIndex = 454
            Me._ctlLabel_456.AutoSize = True
            Me._ctlLabel_456.BackColor = System.Drawing.Color.White
            Me._ctlLabel_456.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_456.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_456.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_456, CType(456, Short))
            Me._ctlLabel_456.Location = New System.Drawing.Point(346, 561)
            Me._ctlLabel_456.Name = "_ctlLabel_456"
            Me._ctlLabel_456.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_456.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_456.TabIndex = 455
            Me._ctlLabel_457.AutoSize = True
            Me._ctlLabel_457.BackColor = System.Drawing.Color.White
            Me._ctlLabel_457.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_457.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_457.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_457, CType(457, Short))
            Me._ctlLabel_457.Location = New System.Drawing.Point(362, 561)
            Me._ctlLabel_457.Name = "_ctlLabel_457"
            Me._ctlLabel_457.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_457.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_457.TabIndex = 456
            Me._ctlLabel_458.AutoSize = True
            Me._ctlLabel_458.BackColor = System.Drawing.Color.White
            Me._ctlLabel_458.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_458.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_458.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_458, CType(458, Short))
            Me._ctlLabel_458.Location = New System.Drawing.Point(384, 561)
            Me._ctlLabel_458.Name = "_ctlLabel_458"
            Me._ctlLabel_458.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_458.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_458.TabIndex = 457
            Me._ctlLabel_459.AutoSize = True
            Me._ctlLabel_459.BackColor = System.Drawing.Color.White
            Me._ctlLabel_459.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_459.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_459.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_459, CType(459, Short))
            Me._ctlLabel_459.Location = New System.Drawing.Point(428, 561)
            Me._ctlLabel_459.Name = "_ctlLabel_459"
            Me._ctlLabel_459.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_459.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_459.TabIndex = 458
            Me._ctlLabel_460.AutoSize = True
            Me._ctlLabel_460.BackColor = System.Drawing.Color.White
            Me._ctlLabel_460.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_460.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_460.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_460, CType(460, Short))
            Me._ctlLabel_460.Location = New System.Drawing.Point(444, 561)
            Me._ctlLabel_460.Name = "_ctlLabel_460"
            Me._ctlLabel_460.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_460.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_460.TabIndex = 459
            Me._ctlLabel_461.AutoSize = True
            Me._ctlLabel_461.BackColor = System.Drawing.Color.White
            Me._ctlLabel_461.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_461.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_461.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_461, CType(461, Short))
            Me._ctlLabel_461.Location = New System.Drawing.Point(504, 561)
            Me._ctlLabel_461.Name = "_ctlLabel_461"
            Me._ctlLabel_461.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_461.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_461.TabIndex = 460
            Me._ctlLabel_462.AutoSize = True
            Me._ctlLabel_462.BackColor = System.Drawing.Color.White
            Me._ctlLabel_462.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_462.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_462.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_462, CType(462, Short))
            Me._ctlLabel_462.Location = New System.Drawing.Point(520, 561)
            Me._ctlLabel_462.Name = "_ctlLabel_462"
            Me._ctlLabel_462.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_462.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_462.TabIndex = 461
            Me._ctlLabel_463.AutoSize = True
            Me._ctlLabel_463.BackColor = System.Drawing.Color.White
            Me._ctlLabel_463.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_463.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_463.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_463, CType(463, Short))
            Me._ctlLabel_463.Location = New System.Drawing.Point(545, 561)
            Me._ctlLabel_463.Name = "_ctlLabel_463"
            Me._ctlLabel_463.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_463.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_463.TabIndex = 462
            Me._ctlLabel_464.AutoSize = True
            Me._ctlLabel_464.BackColor = System.Drawing.Color.White
            Me._ctlLabel_464.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_464.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_464.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_464, CType(464, Short))
            Me._ctlLabel_464.Location = New System.Drawing.Point(582, 561)
            Me._ctlLabel_464.Name = "_ctlLabel_464"
            Me._ctlLabel_464.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_464.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_464.TabIndex = 463
            Me._ctlLabel_465.AutoSize = True
            Me._ctlLabel_465.BackColor = System.Drawing.Color.White
            Me._ctlLabel_465.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_465.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_465.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_465, CType(465, Short))
            Me._ctlLabel_465.Location = New System.Drawing.Point(599, 561)
            Me._ctlLabel_465.Name = "_ctlLabel_465"
            Me._ctlLabel_465.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_465.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_465.TabIndex = 464
            Me._ctlLabel_466.AutoSize = True
            Me._ctlLabel_466.BackColor = System.Drawing.Color.White
            Me._ctlLabel_466.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_466.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_466.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_466, CType(466, Short))
            Me._ctlLabel_466.Location = New System.Drawing.Point(615, 561)
            Me._ctlLabel_466.Name = "_ctlLabel_466"
            Me._ctlLabel_466.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_466.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_466.TabIndex = 465
            Me._ctlLabel_467.AutoSize = True
            Me._ctlLabel_467.BackColor = System.Drawing.Color.White
            Me._ctlLabel_467.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_467.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_467.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_467, CType(467, Short))
            Me._ctlLabel_467.Location = New System.Drawing.Point(661, 561)
            Me._ctlLabel_467.Name = "_ctlLabel_467"
            Me._ctlLabel_467.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_467.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_467.TabIndex = 466
            Me._ctlLabel_468.AutoSize = True
            Me._ctlLabel_468.BackColor = System.Drawing.Color.White
            Me._ctlLabel_468.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_468.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_468.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_468, CType(468, Short))
            Me._ctlLabel_468.Location = New System.Drawing.Point(699, 561)
            Me._ctlLabel_468.Name = "_ctlLabel_468"
            Me._ctlLabel_468.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_468.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_468.TabIndex = 467
            Me._ctlLabel_469.AutoSize = True
            Me._ctlLabel_469.BackColor = System.Drawing.Color.White
            Me._ctlLabel_469.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_469.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_469.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_469, CType(469, Short))
            Me._ctlLabel_469.Location = New System.Drawing.Point(716, 561)
            Me._ctlLabel_469.Name = "_ctlLabel_469"
            Me._ctlLabel_469.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_469.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_469.TabIndex = 468
            Me._ctlLabel_470.AutoSize = True
            Me._ctlLabel_470.BackColor = System.Drawing.Color.White
            Me._ctlLabel_470.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_470.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_470.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_470, CType(470, Short))
            Me._ctlLabel_470.Location = New System.Drawing.Point(38, 576)
            Me._ctlLabel_470.Name = "_ctlLabel_470"
            Me._ctlLabel_470.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_470.Size = New System.Drawing.Size(24, 10)
            Me._ctlLabel_470.TabIndex = 469
            Me._ctlLabel_470.Text = "TIME"
            Me._ctlLabel_471.AutoSize = True
            Me._ctlLabel_471.BackColor = System.Drawing.Color.White
            Me._ctlLabel_471.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_471.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_471.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_471, CType(471, Short))
            Me._ctlLabel_471.Location = New System.Drawing.Point(184, 571)
            Me._ctlLabel_471.Name = "_ctlLabel_471"
            Me._ctlLabel_471.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_471.Size = New System.Drawing.Size(541, 12)
            Me._ctlLabel_471.TabIndex = 470
            Me._ctlLabel_471.Text = "COMPANY STATING WHEN CANCELLATION WILL BE EFFECTIVE.THIS BINDER MAY BE CANCELLED " & _
        "BY THE COMPANY"
            Me._ctlLabel_472.AutoSize = True
            Me._ctlLabel_472.BackColor = System.Drawing.Color.White
            Me._ctlLabel_472.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_472.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_472.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_472, CType(472, Short))
            Me._ctlLabel_472.Location = New System.Drawing.Point(237, 571)
            Me._ctlLabel_472.Name = "_ctlLabel_472"
            Me._ctlLabel_472.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_472.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_472.TabIndex = 471
            Me._ctlLabel_473.AutoSize = True
            Me._ctlLabel_473.BackColor = System.Drawing.Color.White
            Me._ctlLabel_473.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_473.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_473.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_473, CType(473, Short))
            Me._ctlLabel_473.Location = New System.Drawing.Point(282, 571)
            Me._ctlLabel_473.Name = "_ctlLabel_473"
            Me._ctlLabel_473.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_473.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_473.TabIndex = 472
            Me._ctlLabel_474.AutoSize = True
            Me._ctlLabel_474.BackColor = System.Drawing.Color.White
            Me._ctlLabel_474.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_474.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_474.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_474, CType(474, Short))
            Me._ctlLabel_474.Location = New System.Drawing.Point(314, 571)
            Me._ctlLabel_474.Name = "_ctlLabel_474"
            Me._ctlLabel_474.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_474.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_474.TabIndex = 473
            Me._ctlLabel_475.AutoSize = True
            Me._ctlLabel_475.BackColor = System.Drawing.Color.White
            Me._ctlLabel_475.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_475.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_475.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_475, CType(475, Short))
            Me._ctlLabel_475.Location = New System.Drawing.Point(391, 571)
            Me._ctlLabel_475.Name = "_ctlLabel_475"
            Me._ctlLabel_475.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_475.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_475.TabIndex = 474
            Me._ctlLabel_476.AutoSize = True
            Me._ctlLabel_476.BackColor = System.Drawing.Color.White
            Me._ctlLabel_476.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_476.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_476.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_476, CType(476, Short))
            Me._ctlLabel_476.Location = New System.Drawing.Point(416, 571)
            Me._ctlLabel_476.Name = "_ctlLabel_476"
            Me._ctlLabel_476.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_476.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_476.TabIndex = 475
            Me._ctlLabel_477.AutoSize = True
            Me._ctlLabel_477.BackColor = System.Drawing.Color.White
            Me._ctlLabel_477.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_477.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_477.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_477, CType(477, Short))
            Me._ctlLabel_477.Location = New System.Drawing.Point(431, 571)
            Me._ctlLabel_477.Name = "_ctlLabel_477"
            Me._ctlLabel_477.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_477.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_477.TabIndex = 476
            Me._ctlLabel_478.AutoSize = True
            Me._ctlLabel_478.BackColor = System.Drawing.Color.White
            Me._ctlLabel_478.Cursor = System.Windows.Forms.Cursors.Default
            Me._ctlLabel_478.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me._ctlLabel_478.ForeColor = System.Drawing.SystemColors.ControlText
            Me.ctlLabel.SetIndex(Me._ctlLabel_478, CType(478, Short))
            Me._ctlLabel_478.Location = New System.Drawing.Point(481, 571)
            Me._ctlLabel_478.Name = "_ctlLabel_478"
            Me._ctlLabel_478.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me._ctlLabel_478.Size = New System.Drawing.Size(0, 13)
            Me._ctlLabel_478.TabIndex = 477
            Me._ctlLabel_479.AutoSize = True
            Me._ctlLabel_479.BackColor = System.Drawing.Color.White
            Me._ctlLabel_479.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
