''' <summary>
''' The caption label _ctlLabel_24 of frmAutoLoss, which its designer code builds and places
''' between _ctlLabel_23 and _ctlLabel_25.
''' </summary>
Partial Class frmAutoLoss
    Public WithEvents _ctlLabel_24 As System.Windows.Forms.Label
End Class
