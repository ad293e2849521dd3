' Payment frequencies with display text in Description attributes and explicitly fixed values 0 to
' 3.
Imports System.ComponentModel

Public Enum PaymentOptions
    <Description("Paid Monthly")>
    PaidMonthly = 0
    <Description("Paid Quarterly")>
    PaidQuarterly = 1
    <Description("Paid Semi-Annual")>
    PaidSemiAnnual = 2
    <Description("Paid in Full")>
    PaidInFull = 3
End Enum
