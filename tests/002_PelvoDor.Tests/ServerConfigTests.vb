Imports PelvoDor.BusinessObjects

Public Class ServerConfigTests

    <Fact>
    Public Sub FromStringThenXmlRoundTripKeepsTheStoredValuesAndBuildsTheConnectionString()
        Dim config = ServerConfig.FromString("db1,1433;bob;secret;ftp.local;ftpuser;ftppw")
        Dim copy = ServerConfig.FromXML(config.ToXML())
        Assert.Equal("db1,1433", copy.SQLServerAndPort)
        Assert.Equal("ftppw", copy.FTPPassword)
        Assert.StartsWith("Data Source=db1,1433;User Id='bob';Password='secret';Application Name='IP ", copy.ConnectionString)
        Assert.Equal("IP_bob", copy.DatabaseName)
    End Sub

    <Fact>
    Public Sub FromStringWithAnEmptyFieldGivesAnUnfilledConfig()
        Assert.Null(ServerConfig.FromString("db1,1433;bob;;ftp.local;ftpuser;ftppw").SQLServer)
    End Sub

    <Fact>
    Public Sub TheTestUserMapsToTheTestDatabase()
        Dim config As New ServerConfig With {.SQLUsername = "iptestuser", .SQLServer = "db1", .SQLPort = ""}
        Assert.Equal("IPTest", config.DatabaseName)
        Assert.Equal("db1", config.SQLServerAndPort)
    End Sub

    <Fact>
    Public Sub FromXmlRejectsADocumentTypeDeclaration()
        Assert.ThrowsAny(Of InvalidOperationException)(Function() ServerConfig.FromXML("<!DOCTYPE x [<!ENTITY e ""v"">]><ServerConfig><SQLServer>&e;</SQLServer></ServerConfig>"))
    End Sub

End Class
