''' <summary>
''' Shown by frmMain_Load while the first start sets up the agency's dates and default login.
''' </summary>
Friend Class frmUpdating
End Class
