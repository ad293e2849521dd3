Partial Class frmWriteMCheck
    Inherits System.Windows.Forms.Form

    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Line14 As System.Windows.Forms.Label
    Public WithEvents lblCloseA As System.Windows.Forms.Label
    Public WithEvents fraPrintSet As System.Windows.Forms.GroupBox
    Public WithEvents lblCancel As System.Windows.Forms.Label
    Public WithEvents lblDetail As System.Windows.Forms.Label
    Public WithEvents lblGo As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents lblVoid As System.Windows.Forms.Label
    Public WithEvents lblMsg As System.Windows.Forms.Label
    Public WithEvents lblNew As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents lblCount As System.Windows.Forms.Label
    Public WithEvents lblTo As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents lblDup As System.Windows.Forms.Label
    Public WithEvents optFeed As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents optOrder As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents optStyle As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents txtSet As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
