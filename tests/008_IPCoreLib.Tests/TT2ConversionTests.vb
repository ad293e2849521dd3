''' <summary>
''' A policy holder written as TT2 by IPObjecttoTT2 and read back by TT2toIPObject.
''' </summary>
Public Class TT2ConversionTests

    <Fact>
    Public Sub PolicyHolderRoundTripsThroughTT2Text()
        Dim ph As New PolicyHolder(17, "Home Owner")
        ph.Insured.FirstName = "Ann"
        ph.Insured.LastName = "Walker"
        ph.Insured.State = "CO"
        ph.PolicyNumber = " ho-1001 "
        ph.OwnsHome = True
        ph.ReferralSource = "Web"

        Dim text = String.Join(vbCrLf, New IPObjecttoTT2().ConvertPolicyHolderToTT2(ph, "pol0").Select(Function(e) e.ToString()))
        Dim elements = TT2toIPObject.ConvertTT2StringToTT2Elements(text)

        Assert.Contains(elements, Function(e) e.KeyName = "policynum" AndAlso e.PRISATROValues(0) = "HO-1001")
        Dim results As New ParsingResults
        Dim back = New TT2toIPObject().ParseTT2PolicyHolder(New PolicyHolder(0, "Home Owner"), elements, results, New List(Of Company))
        Dim person = New TT2toIPObject().ParseTT2Elements(New Person, elements, results)

        Assert.True(back.OwnsHome)
        Assert.Equal("Web", back.ReferralSource)
        Assert.Equal(17, back.BridgedOriginalID)
        Assert.Equal("Ann", person.FirstName)
        Assert.Equal("Walker", person.LastName)
    End Sub
End Class
