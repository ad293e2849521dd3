Imports ExcelImport

Public Class ClientMappingTests

    <Fact>
    Public Sub EachSheetLabelMapsToItsDatabaseField()
        Dim mapping As New clsMapping()
        Assert.Equal("applicantName", mapping.GetIPFieldName("Client Name", MapFieldType.Client))
        Assert.Equal("policyNum", mapping.GetIPFieldName("Policy Number", MapFieldType.Policy))
        Assert.Equal("vin1", mapping.GetIPFieldName("First Car's VIN", MapFieldType.Auto))
        Assert.Contains("Company Agency Code", mapping.GetIPFieldsList(MapFieldType.Company))
    End Sub

    <Fact>
    Public Sub ValidateValueRejectsTooLongTextBadNumbersAndOutOfRangeDates()
        Dim mapping As New clsMapping()
        Assert.True(mapping.ValidateValue("Client State", MapFieldType.Client, "CA", 1))
        Assert.Contains("Row 2", Assert.ThrowsAny(Of Exception)(Function() mapping.ValidateValue("Client State", MapFieldType.Client, "California!", 2)).Message)
        Assert.ThrowsAny(Of Exception)(Function() mapping.ValidateValue("Policy Premium", MapFieldType.Policy, "abc", 3))
        Assert.ThrowsAny(Of Exception)(Function() mapping.ValidateValue("Number of Cars", MapFieldType.Auto, "2.5", 4))
        Assert.True(mapping.ValidateValue("Policy Sale Date", MapFieldType.Policy, New Date(2079, 6, 6), 5))
        Assert.ThrowsAny(Of Exception)(Function() mapping.ValidateValue("Policy Sale Date", MapFieldType.Policy, New Date(1899, 12, 31), 6))
    End Sub

    <Fact>
    Public Sub AnUnknownLabelIsAnInvalidMapping()
        Dim mapping As New clsMapping()
        Assert.StartsWith("Invalid field mapping", Assert.ThrowsAny(Of Exception)(Function() mapping.ValidateValue("Agent Email", MapFieldType.Agent, "a@b.c", 7)).Message)
    End Sub

End Class
