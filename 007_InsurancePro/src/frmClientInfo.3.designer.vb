Partial Class frmClientInfo
    Inherits System.Windows.Forms.Form
    Implements ICSQueueSubscriber

    Public WithEvents _lblInfoFld_15 As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents T_Page As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents cboTime As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents cmdOk As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents imgHelp As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents label As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblAdd As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblClient As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblInfoFld As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblOtherO As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblTime As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents optStatus As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
End Class
