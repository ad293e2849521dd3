Partial Class frmEditPolicy
    Inherits System.Windows.Forms.Form

    Friend WithEvents cboHOPolicyType As System.Windows.Forms.ComboBox
    Friend WithEvents txtHOAddlStructure As System.Windows.Forms.TextBox
    Friend WithEvents cboHOMedical As System.Windows.Forms.ComboBox
    Friend WithEvents lblHOAddlStructure As System.Windows.Forms.Label
    Friend WithEvents txtHOContents As System.Windows.Forms.TextBox
    Friend WithEvents lblHOContents As System.Windows.Forms.Label
    Friend WithEvents txtHODwelling As System.Windows.Forms.TextBox
    Friend WithEvents lblHODwelling As System.Windows.Forms.Label
    Friend WithEvents txtHOAgeOfRoof As System.Windows.Forms.TextBox
    Friend WithEvents txtHORoomLayout As System.Windows.Forms.TextBox
    Friend WithEvents txtHOArea As System.Windows.Forms.TextBox
    Friend WithEvents txtHOYear As System.Windows.Forms.TextBox
    Friend WithEvents lblHOAgeOfRoof As System.Windows.Forms.Label
    Friend WithEvents lblHORoomLayout As System.Windows.Forms.Label
    Friend WithEvents lblHOArea As System.Windows.Forms.Label
    Friend WithEvents lblHOYear As System.Windows.Forms.Label
    Friend WithEvents chkHOHasReplacementCost As System.Windows.Forms.CheckBox
    Friend WithEvents chkHOHasFireStation As System.Windows.Forms.CheckBox
    Friend WithEvents chkHOHasSwimmingPool As System.Windows.Forms.CheckBox
    Friend WithEvents chkHOHasAlarm As System.Windows.Forms.CheckBox
    Friend WithEvents cboHOConstruction As System.Windows.Forms.ComboBox
    Friend WithEvents lblHOConstruction As System.Windows.Forms.Label
    Friend WithEvents cboHOUsage As System.Windows.Forms.ComboBox
    Friend WithEvents lblHOUsage As System.Windows.Forms.Label

    Friend WithEvents txtCGLBusinessType As System.Windows.Forms.TextBox
    Friend WithEvents lblCGLBusinessType As System.Windows.Forms.Label
    Friend WithEvents txtCGLAnnualReceipts As System.Windows.Forms.TextBox
    Friend WithEvents lblCGLAnnualReceipts As System.Windows.Forms.Label
    Friend WithEvents cboCGLMedical As System.Windows.Forms.ComboBox
    Friend WithEvents cboCGLFireDamage As System.Windows.Forms.ComboBox
    Friend WithEvents lblCGLMedical As System.Windows.Forms.Label
    Friend WithEvents lblCGLFireDamage As System.Windows.Forms.Label
    Friend WithEvents cboCGLEachOccurrence As System.Windows.Forms.ComboBox
    Friend WithEvents cboCGLPersonalAndAdvertisingInjury As System.Windows.Forms.ComboBox
    Friend WithEvents cboCGLProductsAggregate As System.Windows.Forms.ComboBox
    Friend WithEvents cboCGLGeneralAggregate As System.Windows.Forms.ComboBox
    Friend WithEvents lblCGLGeneralAggregate As System.Windows.Forms.Label
    Friend WithEvents lblCGLEachOccurrence As System.Windows.Forms.Label
    Friend WithEvents lblCGLProductsAggregate As System.Windows.Forms.Label
    Friend WithEvents lblCGLPersonalAndAdvertisingInjury As System.Windows.Forms.Label

    Friend WithEvents grpReference As System.Windows.Forms.GroupBox
    Friend WithEvents cboReferralSource As System.Windows.Forms.ComboBox
    Friend WithEvents lblReferralSource As System.Windows.Forms.Label
    Friend WithEvents cboCoverage As System.Windows.Forms.ComboBox
    Friend WithEvents lblCoverage As System.Windows.Forms.Label
    Friend WithEvents grpPreviousInsurance As System.Windows.Forms.GroupBox
    Friend WithEvents grpMemo As System.Windows.Forms.GroupBox
    Friend WithEvents grpPolicyBottom As System.Windows.Forms.GroupBox
    Friend WithEvents grpPolicyTop As System.Windows.Forms.GroupBox
    Friend WithEvents grpCOCommercialGeneralLiability As System.Windows.Forms.GroupBox
    Friend WithEvents grpCOCommericialProperty As System.Windows.Forms.GroupBox
    Friend WithEvents grpCOInfo As System.Windows.Forms.GroupBox
    Friend WithEvents grpHORatingInformation As System.Windows.Forms.GroupBox
    Friend WithEvents grpHOCoverages As System.Windows.Forms.GroupBox
    Friend WithEvents tabHousehold As System.Windows.Forms.TabPage
    Friend WithEvents pnlPerson As System.Windows.Forms.Panel

    Friend WithEvents lblHHInstructions As System.Windows.Forms.Label
    Friend WithEvents txtHHSSN As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtHHDriverLicense As System.Windows.Forms.TextBox
    Friend WithEvents lblHHDriverLicense As System.Windows.Forms.Label
    Friend WithEvents lblHHSSN As System.Windows.Forms.Label
    Friend WithEvents txtHHAge As System.Windows.Forms.TextBox
    Friend WithEvents lblHHAge As System.Windows.Forms.Label
    Friend WithEvents cboHHGender As System.Windows.Forms.ComboBox
    Friend WithEvents lblHHGender As System.Windows.Forms.Label
    Friend WithEvents dtpHHDateOfBirth As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblHHDateOfBirth As System.Windows.Forms.Label
    Friend WithEvents txtHHLastName As System.Windows.Forms.TextBox
    Friend WithEvents lblHHLastName As System.Windows.Forms.Label
    Friend WithEvents txtHHFirstName As System.Windows.Forms.TextBox
    Friend WithEvents lblHHFirstName As System.Windows.Forms.Label
End Class
