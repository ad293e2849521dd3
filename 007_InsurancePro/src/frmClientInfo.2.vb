' Partial form class that creates and tears down an ADO binding collection for the form, and
' declares the labels and picture box that raise events to it.
Partial Class frmClientInfo
    Inherits System.Windows.Forms.Form


    Public Sub VB6_AddADODataBinding()
        ADOBind_datLoad = New Microsoft.VisualBasic.Compatibility.VB6.MBindingCollection
        ' Bound controls push edits to the data source as soon as a bound property changes.
        ADOBind_datLoad.UpdateMode = Microsoft.VisualBasic.Compatibility.VB6.UpdateMode.vbUpdateWhenPropertyChanges
        ADOBind_datLoad.UpdateControls()
    End Sub

    Public Sub VB6_RemoveADODataBinding()
        ' Bindings are cleared before disposal, and the field is reset to Nothing so
        ' VB6_AddADODataBinding can build a fresh collection later.
        ADOBind_datLoad.Clear()
        ADOBind_datLoad.Dispose()
        ADOBind_datLoad = Nothing
    End Sub
    Public WithEvents lblCov As System.Windows.Forms.Label
    Public WithEvents lblEmail As System.Windows.Forms.Label
    Public WithEvents imgClip As System.Windows.Forms.PictureBox
    Public WithEvents lblToActive As System.Windows.Forms.Label
    Public WithEvents lblFile As System.Windows.Forms.Label
    Public WithEvents lblCo As System.Windows.Forms.Label
End Class
