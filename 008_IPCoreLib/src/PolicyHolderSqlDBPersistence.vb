' Saves and loads PolicyHolder objects and deletes bridge records in a SQL Server database
' described by an IPSystem configuration. Saving and loading are handed to ObjectSqlDbPersistence.
' LoadPolicyHolder first reads the policy type for a client ID, because the PolicyHolder must be
' built with that type before ObjectSqlDbPersistence can fill it. DeleteBridge removes one ID's
' rows from four tables.
Imports PRISATRO.Utilities

Public Class PolicyHolderSqlDbPersistence
    Public Shared Sub Save(ServerConfiguration As IPSystem, ByRef ph As PolicyHolder)

        Dim oso As New ObjectSqlDbPersistence(ph, ServerConfiguration)
        oso.SaveObject()

    End Sub

    ''' <summary>
    ''' Works like Save, but after saving it returns whatever GetRecordLinkID reports from the same
    ''' persistence object.
    ''' </summary>
    Public Shared Function SavePolicyHolder(ServerConfiguration As IPSystem, ByRef ph As PolicyHolder) As Integer

        Dim oso As New ObjectSqlDbPersistence(ph, ServerConfiguration)
        oso.SaveObject()

        Return oso.GetRecordLinkID()

    End Function

    Public Shared Function LoadPolicyHolder(ServerConfiguration As IPSystem, clientID As Integer, Optional isBridge As Boolean = False) As PolicyHolder

        Dim connectionString As String

        Dim ph As PolicyHolder = Nothing

        Dim sql As String


        ' The flag picks both the lookup table and the later isBridged setting, so isBridge True
        ' reads policyType from bridgeInfo instead of clientInfo.
        Dim lookupTable As String = If(isBridge, "bridgeInfo", "clientInfo")

        Dim context As Object = Nothing
        ' The target database is chosen by the USE prefix on each statement rather than by the
        ' connection string.
        connectionString = Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, "")
        context = SqlHelper.CreateContext(connectionString)

        Try
            ' A clientID of zero or less, or an ID with no row, returns Nothing.
            If clientID > 0 Then
                sql = "USE " & ServerConfiguration.DatabaseName & ";SELECT policyType FROM " & lookupTable & " (nolock) WHERE clientID = @cid"
                Using dr As System.Data.SqlClient.SqlDataReader = SqlHelper.ExecuteReader(context, CommandType.Text, sql, New System.Data.SqlClient.SqlParameter("cid", clientID))
                    With dr
                        If .HasRows Then
                            ' Only the first matching row is used.
                            .Read()
                            ph = New PolicyHolder(clientID, dr("policyType").ToString)
                            ph.Policy.isBridged = isBridge
                            Dim oso As New ObjectSqlDbPersistence(ph, ServerConfiguration)
                            ' A retryable failure gets exactly one more LoadObject attempt. A
                            ' second failure, or any other kind, propagates.
                            Try
                                oso.LoadObject()
                            Catch e As Exception

                                If ErrorHandling.ExceptionIsRetryable(e) Then
                                    oso.LoadObject()
                                Else
                                    Throw e
                                End If

                            End Try

                        End If

                    End With
                End Using
            End If
            Return ph
        Finally
            ' This runs on return and on exceptions alike, so the context is always released.
            If Not context Is Nothing Then SqlHelper.DestroyContext(context)
        End Try


    End Function

    ''' <summary>
    ''' Each delete is a separate call keyed on the same ID, and bridgeInfo is cleared first. If a
    ''' later delete throws, the earlier ones have already run.
    ''' </summary>
    Public Shared Sub DeleteBridge(ServerConfiguration As IPSystem, id As Integer)
        SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, ""), CommandType.Text, "USE " & ServerConfiguration.DatabaseName & "; DELETE FROM bridgeInfo WHERE clientID = @bridgeID", New System.Data.SqlClient.SqlParameter("bridgeID", id))

        SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, ""), CommandType.Text, "USE " & ServerConfiguration.DatabaseName & "; DELETE FROM accidentInfo WHERE clientid = @bridgeID", New System.Data.SqlClient.SqlParameter("bridgeID", id))

        SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, ""), CommandType.Text, "USE " & ServerConfiguration.DatabaseName & "; DELETE FROM reminders WHERE clientid = @bridgeID", New System.Data.SqlClient.SqlParameter("bridgeID", id))
        SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, ""), CommandType.Text, "USE " & ServerConfiguration.DatabaseName & "; DELETE FROM SR22 WHERE BridgeID = @bridgeID", New System.Data.SqlClient.SqlParameter("bridgeID", id))

    End Sub

End Class
