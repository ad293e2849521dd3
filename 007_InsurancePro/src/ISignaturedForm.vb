''' <summary>
''' A form page that can carry an agent's signature image. SignatureID is the supplemental
''' (tblSupplementals) record of the signature file: -1 for no signature, 0 when none was found.
''' The use and next buttons and the picture box are the page's own controls, which
''' ISignaturedFormExtensions toggles and fills; MultiPageForm saves and loads the SignatureID as
''' the last line of the page.
''' </summary>
Public Interface ISignaturedForm
    Property SignatureID() As Integer
    Property SignatureBox() As System.Windows.Forms.PictureBox
    Property UseSignatureButton() As System.Windows.Forms.Button
    Property NextSignatureButton() As System.Windows.Forms.Button
End Interface
