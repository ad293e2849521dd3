' Declares the text boxes and labels of the frmQAuto form, which derives from frmLegacyACORDForm,
' and keeps the pic control's visibility in step with the chkLogo check box. Option Strict Off
' lets code in this class use late binding and implicit narrowing conversions without compile
' errors.
Option Strict Off
Option Explicit On
Partial Friend Class frmQAuto
    Inherits frmLegacyACORDForm

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Each control is held in its own WithEvents field, so any method of the class can attach to
    ''' its events with a Handles clause. The numbered text boxes are separate fields rather than an
    ''' array, so each one is reached by its own name.
    ''' </summary>
    Public WithEvents ctlLine As System.Windows.Forms.Label
    Public WithEvents _TextBox_114 As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents _TextBox_113 As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents _TextBox_123 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_124 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_125 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_126 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_127 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_128 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_129 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_130 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_115 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_116 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_117 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_118 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_119 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_120 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_121 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_122 As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents _TextBox_146 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_139 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_140 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_141 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_142 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_143 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_144 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_145 As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents _TextBox_138 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_131 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_132 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_133 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_134 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_135 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_136 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_137 As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' The handler runs on every change of CheckState, not only on a click. It copies Checked
    ''' straight into pic.Visible. Checked is true for both Checked and Indeterminate, so a
    ''' three-state box shows the picture in both states and hides it only when Unchecked.
    ''' </summary>
    Private Sub chkLogo_CheckStateChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles chkLogo.CheckStateChanged
        pic.Visible = chkLogo.Checked
    End Sub

End Class
