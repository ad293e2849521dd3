''' <summary>
''' How a company pays commission (its commBase): None (0) on the whole premium once, Monthly
''' (any other value) on each monthly payment.
''' </summary>
Public Enum CommissionBasis
    None = 0
    Monthly = 1
End Enum
