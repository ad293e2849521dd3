Partial Friend Class frmGarageP1
    Inherits InsurancePro.frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.MdiParent = frmMain
        frmMain.Show()
        Me.LongFormName = "ACORD Garage and Dealers Section"

        'Set this property to True for ACORD forms where the control index of each control
        'appears at the BEGINNING of the control name (i.e. TextBox_0 has a control index of 0) 
        'Set this property to False where the control index of each control appears at the END 
        'of the control name (i.e. AddressTextBox0 has a control index of 0)
        Me.ZeroBasedControlIndexes = False

        '*** REMOVE THIS PROPERTY IF NOT CONVERTING A CUSTOM FORM OR IF YOU DON'T NEED TO WRITE
        '*** TO THE DATABASE!
        Me.WriteCount = False
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents _TextBox_197 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_196 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_194 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_193 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_192 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_191 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_190 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_189 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_188 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_187 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_186 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_185 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_184 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_183 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_182 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_181 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_180 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_179 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_178 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_177 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_176 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_175 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_174 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_173 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_172 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_171 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_170 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_195 As System.Windows.Forms.TextBox
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents _TextBox_1 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_2 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_3 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_4 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_5 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_6 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_7 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_8 As System.Windows.Forms.TextBox
    Public WithEvents _ctlCheck_1 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_9 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_10 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_11 As System.Windows.Forms.TextBox
    Public WithEvents _ctlCheck_2 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_12 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_13 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_14 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_15 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_16 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_17 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_18 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_19 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_20 As System.Windows.Forms.TextBox
    Public WithEvents _ctlCheck_3 As System.Windows.Forms.CheckBox
    Public WithEvents _ctlCheck_4 As System.Windows.Forms.CheckBox
    Public WithEvents _ctlCheck_5 As System.Windows.Forms.CheckBox
    Public WithEvents _ctlCheck_6 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_21 As System.Windows.Forms.TextBox
    Public WithEvents _ctlCheck_7 As System.Windows.Forms.CheckBox
    Public WithEvents _ctlCheck_8 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_22 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_23 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_24 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_25 As System.Windows.Forms.TextBox
    Public WithEvents _ctlCheck_9 As System.Windows.Forms.CheckBox
    Public WithEvents _ctlCheck_10 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_26 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_27 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_28 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_29 As System.Windows.Forms.TextBox
    Public WithEvents _ctlCheck_11 As System.Windows.Forms.CheckBox
    Public WithEvents _ctlCheck_12 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_30 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_31 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_32 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_33 As System.Windows.Forms.TextBox
    Public WithEvents _ctlCheck_13 As System.Windows.Forms.CheckBox
    Public WithEvents _ctlCheck_14 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_34 As System.Windows.Forms.TextBox
End Class
