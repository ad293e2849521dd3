''' <summary>
''' Ascending limits stored as strings; parse them before comparing numerically.
''' </summary>
Module PropertyDamageLiability
    ' Variable Automobile Liability - Property Damage Liability Coverage Limits for Basic Plan
    Public DefaultLimits() As String = New String() {"5", "10", "15", "25", "50", "100", "250"}
End Module
