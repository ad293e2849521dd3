' Status values whose Description text matches each member name. Values are implicit, Active 0
' through Rewrite 7, so reordering members changes their numbers.
Imports System.ComponentModel

Public Enum PolicyStatus
    <Description("Active")>
    Active
    <Description("Cancelled")>
    Cancelled
    <Description("Expired")>
    Expired
    <Description("Prospect")>
    Prospect
    <Description("Quote")>
    Quote
    <Description("Reinstate")>
    Reinstate
    <Description("Renewal")>
    Renewal
    <Description("Rewrite")>
    Rewrite
End Enum
