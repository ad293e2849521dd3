''' <summary>
''' An agent saved and loaded through AgentSqlDbPersistence (the DBFieldMapping columns, Globals' connection
''' strings and DataConvert) against the SQL Server stand-in.
''' </summary>
Public Class AgentPersistenceTests
    Implements IDisposable

    Private ReadOnly _Database As String
    Private ReadOnly _System As IPSystem

    Public Sub New()
        _Database = SqlServerStandIn.CreateDatabase("IP_CoreLibTests_", SqlServerStandIn.AgencyTableScript("agentInfo"))
        _System = New IPSystem With {.DatabaseServer = "IPS1", .DatabaseName = _Database}
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlServerStandIn.DropDatabase(_Database)
    End Sub

    <Fact>
    Public Sub AgentIsInsertedThenUpdatedAndLoadedBack()
        Dim agent As New Agent With {.Name = "Ann Walker", .FlatFee = 25, .CommissionPercent = 0.4, .IsAdmin = True, .agencyID = 3, .EZLynxID = "EZ-7", .userID = "ann"}
        AgentSqlDbPersistence.Save(_System, agent)
        Assert.True(agent.RecordID > 0)

        agent.Name = "Ann Hawk"
        Dim id = agent.RecordID
        AgentSqlDbPersistence.Save(_System, agent)
        Assert.Equal(id, agent.RecordID)

        Dim loaded = AgentSqlDbPersistence.Load(_System, id)
        Assert.Equal("Ann Hawk", loaded.Name)
        Assert.Equal(25.0, loaded.FlatFee)
        Assert.Equal(0.4, loaded.CommissionPercent)
        Assert.True(loaded.IsAdmin)
        Assert.True(loaded.UseFlatRate)
        Assert.Equal(3, loaded.agencyID)
        Assert.Equal("EZ-7", loaded.EZLynxID)
        Assert.Single(AgentSqlDbPersistence.LoadAll(_System))
    End Sub

    <Fact>
    Public Sub UnknownIdFallsBackToNoAgentSelected()
        Dim placeholder As New Agent With {.Name = "No Agent Selected"}
        AgentSqlDbPersistence.Save(_System, placeholder)

        Dim loaded = AgentSqlDbPersistence.Load(_System, placeholder.RecordID + 100)

        Assert.Equal(placeholder.RecordID, loaded.RecordID)
        Assert.True(loaded.IsNoAgentSelected())
    End Sub
End Class
