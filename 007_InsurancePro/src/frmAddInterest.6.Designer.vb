Partial Class frmAddInterest
    Inherits Global.InsurancePro.frmLegacyACORDForm

End Class
