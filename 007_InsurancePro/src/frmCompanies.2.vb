' Part of a form that creates and tears down a VB6-compatibility binding collection and resets the
' entry controls and image preview; the remove routine depends on the add routine having created
' the collection that it clears, disposes and nulls.
Imports InsurancePro.Util
Imports System
Imports PRISATRO.Components._3
Imports System.Data.SqlClient

Partial Class frmCompanies
    Inherits System.Windows.Forms.Form

    Public Sub VB6_AddADODataBinding()
        ADOBind_datOther = New Microsoft.VisualBasic.Compatibility.VB6.MBindingCollection
        ' Bound values are written back as soon as a control property changes, rather than waiting
        ' for an explicit update.
        ADOBind_datOther.UpdateMode = Microsoft.VisualBasic.Compatibility.VB6.UpdateMode.vbUpdateWhenPropertyChanges
        ADOBind_datOther.UpdateControls()
    End Sub
    Public Sub VB6_RemoveADODataBinding()
        ADOBind_datOther.Clear()
        ADOBind_datOther.Dispose()
        ADOBind_datOther = Nothing
    End Sub
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents chkCommissionOnFees As System.Windows.Forms.CheckBox
    Public WithEvents lblPreview As System.Windows.Forms.Label
    Public WithEvents Label14 As Label
    Public WithEvents cboFeeOptions As ComboBox
    Private WithEvents Backgroundworker1 As System.ComponentModel.BackgroundWorker
    Private Sub ClearAllTextBoxes()
        txtName.Text = String.Empty
        txtAdd.Text = String.Empty
        txtAdd2.Text = String.Empty
        txtCity.Text = String.Empty
        txtZip.Text = String.Empty
        mtbPH1.Text = String.Empty
        txtAcode.Text = String.Empty
        mtbFax.Text = String.Empty
        txtEmail.Text = String.Empty
        txtWebsite.Text = String.Empty
        txtComm.Text = String.Empty

        ' An index of -1 leaves each combo box with nothing selected.
        cboColl.SelectedIndex = -1
        cboBase.SelectedIndex = -1
        cboPay.SelectedIndex = -1
        cboFeeOptions.SelectedIndex = -1
        chkMGA.CheckState = CheckState.Unchecked
        chkCommissionOnFees.Checked = False
        txtNotes.Text = String.Empty

    End Sub
    Private Sub ClearPreview()
        If imgPreview.Image IsNot Nothing Then
            ' Disposing before dropping the reference frees the image's resources now rather than
            ' at garbage collection.
            imgPreview.Image.Dispose()
            imgPreview.Image = Nothing
        End If

        ' The label is shown and raised above the now empty preview area.
        lblPreview.Show()
        lblPreview.BringToFront()
    End Sub
End Class
