''' <summary>
''' Sorts free-text policy type codes into auto, homeowner, general liability and commercial groups.
''' Each Is function first upper-cases its input and removes spaces, so "Personal Auto" matches
''' PERSONALAUTO. It then returns True only for its own listed spellings. No spelling appears in two
''' lists: "AUTO" is auto, while "COMM AUTO" is commercial. A Nothing argument throws
''' NullReferenceException from ToUpper.
''' </summary>
Module PolicyTypeCheck

    Public Function IsAutoPolicy(ByVal policyType As String) As Boolean
        Select Case NormalizePolicyTypeString(policyType)
            Case "AU", "AUTO", "PAUTO", "PERSONALAUTO"
                Return True
        End Select
        Return False
    End Function

    Public Function IsHomePolicy(ByVal policyType As String) As Boolean
        Select Case NormalizePolicyTypeString(policyType)
            Case "HO", "HOMEOWNER", "HOMEOWNERS", "HOME"
                Return True
        End Select
        Return False
    End Function

    Public Function IsGeneralLiability(ByVal policyType As String) As Boolean
        Select Case NormalizePolicyTypeString(policyType)
            Case "GL", "CGL", "GENLIAB", "COMGENLIAB", "COMMGENLIAB", "GENERALLIABILITY", "COMMERCIALGENERALLIABILITY"
                Return True
        End Select
        Return False
    End Function

    Public Function IsCommercialOrCommercialAuto(ByVal policyType As String) As Boolean
        Select Case NormalizePolicyTypeString(policyType)
            Case "CO", "COMM", "CAUTO", "COMAUTO", "COMMAUTO", "COMMERCIAL", "COMMERCIALAUTO"
                Return True
        End Select
        Return False
    End Function

    Private Function NormalizePolicyTypeString(ByVal policyType As String) As String
        Return policyType.ToUpper().Replace(" ", String.Empty)
    End Function
End Module
