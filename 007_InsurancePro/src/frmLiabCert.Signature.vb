''' <summary>
''' The signature of frmLiabCert (ISignaturedForm) over its own controls, as frmFR44 has it: cmdSign
''' shows or hides the agent's signature in picSign, cmdNext moves to the next agent's signature.
''' </summary>
Partial Class frmLiabCert

#Region "Implementation of ISignaturedForm"

    Public Property SignatureID() As Integer Implements ISignaturedForm.SignatureID
        Get
            Return _SignatureID
        End Get
        Set(ByVal value As Integer)
            _SignatureID = value
        End Set
    End Property

    Public Property NextSignatureButton() As System.Windows.Forms.Button Implements ISignaturedForm.NextSignatureButton
        Get
            Return cmdNext
        End Get
        Set(ByVal value As System.Windows.Forms.Button)
            cmdNext = value
        End Set
    End Property

    Public Property UseSignatureButton() As System.Windows.Forms.Button Implements ISignaturedForm.UseSignatureButton
        Get
            Return cmdSign
        End Get
        Set(ByVal value As System.Windows.Forms.Button)
            cmdSign = value
        End Set
    End Property

    Public Property SignatureBox() As System.Windows.Forms.PictureBox Implements ISignaturedForm.SignatureBox
        Get
            Return picSign
        End Get
        Set(ByVal value As System.Windows.Forms.PictureBox)
            picSign = value
        End Set
    End Property
#End Region

    Private Sub cmdSign_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSign.Click
        Me.ToggleSignature()
    End Sub

    Private Sub cmdNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNext.Click
        Me.GetNextSignature()
    End Sub
End Class
