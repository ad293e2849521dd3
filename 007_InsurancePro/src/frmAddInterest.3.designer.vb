Partial Class frmAddInterest
    Inherits InsurancePro.frmLegacyACORDForm

End Class
