<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXFDLViewer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXFDLViewer))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.btnSignature = New System.Windows.Forms.Button()
        Me.btnLienHolders = New System.Windows.Forms.Button()
        Me.btnSaveasPdf = New System.Windows.Forms.Button()
        Me.btnSaveasXFDL = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnPdf = New System.Windows.Forms.Button()
        Me.lblTotPages = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCurPage = New System.Windows.Forms.TextBox()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnPrevious = New System.Windows.Forms.Button()
        Me.btnEmail = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Avc1 = New AcordViewerControl.AVC()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnSignature)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnLienHolders)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnSaveasPdf)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnSaveasXFDL)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnPrint)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnPdf)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblTotPages)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtCurPage)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnNext)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnPrevious)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnEmail)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnSave)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Avc1)
        Me.SplitContainer1.Size = New System.Drawing.Size(792, 917)
        Me.SplitContainer1.SplitterDistance = 40
        Me.SplitContainer1.TabIndex = 9
        '
        'btnSignature
        '
        Me.btnSignature.Location = New System.Drawing.Point(514, 3)
        Me.btnSignature.Name = "btnSignature"
        Me.btnSignature.Size = New System.Drawing.Size(75, 35)
        Me.btnSignature.TabIndex = 22
        Me.btnSignature.Text = "Apply Signature"
        Me.btnSignature.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSignature.UseVisualStyleBackColor = True
        Me.btnSignature.Visible = False
        '
        'btnLienHolders
        '
        Me.btnLienHolders.Location = New System.Drawing.Point(454, 4)
        Me.btnLienHolders.Name = "btnLienHolders"
        Me.btnLienHolders.Size = New System.Drawing.Size(54, 35)
        Me.btnLienHolders.TabIndex = 21
        Me.btnLienHolders.Text = "Lien Holders"
        Me.btnLienHolders.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLienHolders.UseVisualStyleBackColor = True
        Me.btnLienHolders.Visible = False
        '
        'btnSaveasPdf
        '
        Me.btnSaveasPdf.Image = CType(resources.GetObject("btnSaveasPdf.Image"), System.Drawing.Image)
        Me.btnSaveasPdf.Location = New System.Drawing.Point(409, 4)
        Me.btnSaveasPdf.Name = "btnSaveasPdf"
        Me.btnSaveasPdf.Size = New System.Drawing.Size(39, 35)
        Me.btnSaveasPdf.TabIndex = 19
        Me.btnSaveasPdf.UseVisualStyleBackColor = True
        '
        'btnSaveasXFDL
        '
        Me.btnSaveasXFDL.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnSaveasXFDL.Image = CType(resources.GetObject("btnSaveasXFDL.Image"), System.Drawing.Image)
        Me.btnSaveasXFDL.Location = New System.Drawing.Point(43, 4)
        Me.btnSaveasXFDL.Name = "btnSaveasXFDL"
        Me.btnSaveasXFDL.Size = New System.Drawing.Size(39, 35)
        Me.btnSaveasXFDL.TabIndex = 18
        Me.btnSaveasXFDL.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(126, 4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(39, 36)
        Me.btnPrint.TabIndex = 17
        Me.btnPrint.UseVisualStyleBackColor = True
        Me.btnPrint.Visible = False
        '
        'btnPdf
        '
        Me.btnPdf.Image = CType(resources.GetObject("btnPdf.Image"), System.Drawing.Image)
        Me.btnPdf.Location = New System.Drawing.Point(367, 4)
        Me.btnPdf.Name = "btnPdf"
        Me.btnPdf.Size = New System.Drawing.Size(39, 35)
        Me.btnPdf.TabIndex = 16
        Me.btnPdf.UseVisualStyleBackColor = True
        '
        'lblTotPages
        '
        Me.lblTotPages.AutoSize = True
        Me.lblTotPages.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotPages.Location = New System.Drawing.Point(318, 7)
        Me.lblTotPages.Name = "lblTotPages"
        Me.lblTotPages.Size = New System.Drawing.Size(47, 29)
        Me.lblTotPages.TabIndex = 15
        Me.lblTotPages.Text = "XX"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(301, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 25)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "/"
        '
        'txtCurPage
        '
        Me.txtCurPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurPage.Location = New System.Drawing.Point(257, 4)
        Me.txtCurPage.Name = "txtCurPage"
        Me.txtCurPage.Size = New System.Drawing.Size(42, 34)
        Me.txtCurPage.TabIndex = 13
        '
        'btnNext
        '
        Me.btnNext.Image = CType(resources.GetObject("btnNext.Image"), System.Drawing.Image)
        Me.btnNext.Location = New System.Drawing.Point(212, 4)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(39, 35)
        Me.btnNext.TabIndex = 2
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnPrevious
        '
        Me.btnPrevious.Image = CType(resources.GetObject("btnPrevious.Image"), System.Drawing.Image)
        Me.btnPrevious.Location = New System.Drawing.Point(171, 4)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(39, 35)
        Me.btnPrevious.TabIndex = 12
        Me.btnPrevious.UseVisualStyleBackColor = True
        '
        'btnEmail
        '
        Me.btnEmail.Image = CType(resources.GetObject("btnEmail.Image"), System.Drawing.Image)
        Me.btnEmail.Location = New System.Drawing.Point(85, 4)
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Size = New System.Drawing.Size(39, 35)
        Me.btnEmail.TabIndex = 11
        Me.btnEmail.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(3, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(39, 35)
        Me.btnSave.TabIndex = 10
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Avc1
        '
        Me.Avc1.AutoScroll = True
        Me.Avc1.AutoSize = True
        Me.Avc1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Avc1.CurPage = 0
        Me.Avc1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Avc1.Filename = Nothing
        Me.Avc1.Location = New System.Drawing.Point(0, 0)
        Me.Avc1.Name = "Avc1"
        Me.Avc1.NextPage = 0
        Me.Avc1.PageCurrentlyDisplaying = Nothing
        Me.Avc1.PrevPage = 0
        Me.Avc1.Size = New System.Drawing.Size(792, 873)
        Me.Avc1.TabIndex = 0
        '
        'frmXFDLViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(792, 917)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmXFDLViewer"
        Me.Text = "Acord Form Viewer"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Avc1 As AcordViewerControl.AVC
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents btnEmail As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnPdf As System.Windows.Forms.Button
    Friend WithEvents lblTotPages As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCurPage As System.Windows.Forms.TextBox
    Friend WithEvents btnPrint As Button
    Friend WithEvents btnSaveasXFDL As Button
    Friend WithEvents btnSaveasPdf As Button
    Friend WithEvents btnLienHolders As Button
    Friend WithEvents btnSignature As Button
End Class
