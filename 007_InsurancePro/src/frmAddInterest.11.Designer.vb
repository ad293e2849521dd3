Partial Friend Class frmAddInterest
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
#End Region 
End Class
