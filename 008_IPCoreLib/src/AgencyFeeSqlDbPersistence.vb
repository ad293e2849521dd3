' Reads and writes fee rows for two kinds of fee, policy fees and payment fees, which live in
' separate tables keyed by different columns. Two private helpers map a Fee.Types value to a table
' name and a key column, and every query and save statement is built from that pair. The loading
' methods open a SqlHelper context and run a parameterised SELECT against the configured database.
' They turn each row into a Fee through LoadFromIDataReaderRecord and destroy the context in a
' Finally block. Save inserts or updates depending on RecordID and writes the returned scalar back
' into the fee.
Imports System.Data
Imports System.Data.SqlClient
Imports SqlHelper
Imports PRISATRO.Utilities.DataTypeUtils

Public Class AgencyFeeSqlDbPersistence

#Region "Loading"
    ''' <summary>
    ''' This returns an array of PolicyFee objects for a given policy ID.
    ''' </summary>
    ''' <param name="PolicyID">Specifies the policy to load fees for.</param>
    Public Shared Function LoadForPolicy(ByVal ServerConfiguration As IPSystem, ByVal PolicyID As Integer) As Fee()
        Return LoadForSpecifiedFeeType(ServerConfiguration, PolicyID, Fee.Types.PolicyFee)
    End Function

    Public Shared Function LoadForPayment(ByVal ServerConfiguration As IPSystem, ByVal paymentID As Integer) As Fee()
        Return LoadForSpecifiedFeeType(ServerConfiguration, paymentID, Fee.Types.PaymentFee)
    End Function

    ''' <summary>
    ''' Returns every fee row whose key column equals id, or an empty array (never Nothing) when
    ''' none match; table and column names are spliced into the SQL text while id travels as a
    ''' parameter.
    ''' </summary>
    Public Shared Function LoadForSpecifiedFeeType(ByVal ServerConfiguration As IPSystem, ByVal id As Integer, ByVal type As Fee.Types) As Fee()
        Dim output As New List(Of Fee)
        Dim tableName As String = GetFeeTableNameFromType(type), fieldName As String = GetFeeTableFieldNameFromType(type), ctx = Nothing

        'Create the DB connection
        Dim dbConnectionString As String = CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, "")
        ' The context is created before Try so that the Finally block can release it even when the
        ' query or the row mapping throws.
        ctx = SqlHelper.CreateContext(dbConnectionString)

        Try
            Using rdr = SqlHelper.ExecuteReader(ctx, CommandType.Text, _
                                                "USE " & ServerConfiguration.DatabaseName & ";" & _
                                                "SELECT * FROM " & tableName & " WITH (NOLOCK)" & _
                                                " WHERE " & fieldName & " = @id", _
                                                New SqlParameter("id", CObj(id)))
                ' HasRows only guards the call; LoadFromIDataReader loops over Read itself and so
                ' consumes every remaining row.
                If rdr.HasRows Then output.AddRange(LoadFromIDataReader(rdr, type))
            End Using
        Finally
            If (Not ctx Is Nothing) Then
                SqlHelper.DestroyContext(ctx)
            End If
        End Try

        Return output.ToArray
    End Function

    ''' <summary>
    ''' Reads forward from the reader's current position to the end, mapping each row with the given
    ''' type; rows already read by the caller are not included.
    ''' </summary>
    Public Shared Function LoadFromIDataReader(ByVal rdr As IDataReader, ByVal type As Fee.Types) As Fee()
        Dim list As New List(Of Fee)
        While rdr.Read
            list.Add(LoadFromIDataReaderRecord(rdr, type))
        End While
        Return list.ToArray
    End Function

    ''' <summary>
    ''' Runs the same query as LoadForSpecifiedFeeType but maps only the first matching row, and
    ''' returns Nothing when no row matches.
    ''' </summary>
    Public Shared Function Load(ByVal ServerConfiguration As IPSystem, ByVal id As Integer, ByVal type As Fee.Types) As Fee
        Dim fee As Fee = Nothing, tableName As String = GetFeeTableNameFromType(type), fieldName As String = GetFeeTableFieldNameFromType(type), ctx = Nothing

        'Create the DB connection
        Dim dbConnectionString As String = CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, "")
        ctx = SqlHelper.CreateContext(dbConnectionString)

        Try
            Using rdr = SqlHelper.ExecuteReader(ctx, CommandType.Text,
                                                "USE " & ServerConfiguration.DatabaseName & ";" &
                                                "SELECT * FROM " & tableName & " WITH (NOLOCK)" &
                                                " WHERE " & fieldName & " = @id",
                                                New SqlParameter("id", CObj(id)))
                If rdr.HasRows Then
                    rdr.Read()
                    fee = LoadFromIDataReaderRecord(rdr, type)
                End If
            End Using
        Finally
            If (Not ctx Is Nothing) Then
                SqlHelper.DestroyContext(ctx)
            End If
        End Try

        Return fee
    End Function

    ''' <summary>
    ''' Maps the reader's current row to a new Fee; RecordID is taken as-is from feeValueID, while
    ''' the other columns go through DataConvert with -1, 0 or False passed as the default.
    ''' </summary>
    Public Shared Function LoadFromIDataReaderRecord(ByVal rdr As IDataReader, ByVal type As Fee.Types) As Fee
        Dim curFee As New Fee(-1)
        curFee.RecordID = rdr.Item("feeValueID")
        curFee.FeeLinkID = DataConvert.ToInt32(rdr.Item("feeID"), -1)
        ' The row's key column is stored in PaymentID for payment fees and in ClientID for policy
        ' fees; for any other type neither is set and FeeType keeps what Fee(-1) gave it.
        Select Case type
            Case Fee.Types.PaymentFee
                curFee.PaymentID = DataConvert.ToInt32(rdr.Item(GetFeeTableFieldNameFromType(type)), -1)
                curFee.FeeType = Fee.Types.PaymentFee
            Case Fee.Types.PolicyFee
                curFee.ClientID = DataConvert.ToInt32(rdr.Item(GetFeeTableFieldNameFromType(type)), -1)
                curFee.FeeType = Fee.Types.PolicyFee
        End Select
        curFee.Name = rdr.Item("Fee").ToString
        curFee.Amount = DataConvert.ToDouble(rdr.Item("Amount"), 0)
        curFee.IsAgencyFee = DataConvert.ToBoolean(rdr.Item("AgencyFee"), False)
        curFee.IsCompanyFee = DataConvert.ToBoolean(rdr.Item("CompanyFee"), False)
        Return curFee
    End Function

    ''' <summary>
    ''' Sets clientID to PolicyID on every FeeValuesPolicy row whose FeeID equals BridgeID, moving
    ''' those fees onto the live policy; both integers are concatenated into the SQL, and zero
    ''' matching rows raises nothing.
    ''' </summary>
    Public Shared Sub ConvertBridgedFeeToLive(ByVal ServerConfiguration As IPSystem, ByVal BridgeID As Integer, ByVal PolicyID As Integer)
        Dim dbConnectionString As String = CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, "")
        SqlHelper.ExecuteNonQuery(dbConnectionString, CommandType.Text, _
                                  "USE " & ServerConfiguration.DatabaseName & ";" & _
                                  "UPDATE FeeValuesPolicy SET clientID = " & PolicyID & _
                                  " WHERE FeeID = " & BridgeID)
    End Sub

#End Region

#Region "Saving"
    ''' <summary>
    ''' Saves the fee to the database.
    ''' </summary>
    ''' <param name="fee">fee to save.</param>
    Public Shared Sub Save(ByVal ServerConfiguration As IPSystem, ByRef fee As Fee)
        ' For a ClientID key, fields becomes 'feeID,ClientID,Fee,Amount,AgencyFee,CompanyFee' and
        ' fieldparams becomes '@feeID,@ClientID,@Fee,@Amount,@AgencyFee,@CompanyFee', with every
        ' name after a comma prefixed. updatefields pairs each column with its parameter, and the
        ' SqlParameter names below must match these exactly.
        Dim tableName As String = GetFeeTableNameFromType(fee.FeeType), fieldName As String = GetFeeTableFieldNameFromType(fee.FeeType), _
            fields As String = String.Format("feeID,{0},Fee,Amount,AgencyFee,CompanyFee", fieldName), _
            fieldparams As String = "@" + fields.Replace(",", ",@"), updatefields As String = String.Format _
            ("feeID=@feeID,{0}=@{1},Fee=@Fee,Amount=@Amount,AgencyFee=@AgencyFee,CompanyFee=@CompanyFee", fieldName, fieldName), sql As String = String.Empty

        'Determine and build the Sql Command.
        If fee.RecordID < 1 Then
            ' A RecordID below 1 marks an unsaved fee, and the insert returns the new identity
            ' through SELECT @@IDENTITY.
            sql = String.Format("USE {0}; INSERT INTO {1} " & _
                                "({2}) VALUES ({3}); SELECT @@IDENTITY;", ServerConfiguration.DatabaseName, tableName, fields, fieldparams)
        Else
            ' An existing fee is matched by feeValueID, with RecordID concatenated into the WHERE
            ' clause; the trailing SELECT supplies the scalar that ExecuteScalar returns.
            sql = String.Format("USE {0}; UPDATE {1} " & _
                                "SET {2} WHERE feeValueID = {3}; " & _
                                "SELECT @feeID", ServerConfiguration.DatabaseName, tableName, updatefields, fee.RecordID)
        End If

        ' The scalar is written back into fee.RecordID, so after an insert the caller's Fee
        ' carries its database id and a later Save takes the update branch.
        fee.RecordID = SqlHelper.ExecuteScalar(CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, ""), CommandType.Text, _
                    sql, _
                    New SqlParameter("@feeID", fee.FeeLinkID), _
                    New SqlParameter("@" & fieldName, fee.ClientID), _
                    New SqlParameter("@Fee", fee.Name), _
                    New SqlParameter("@Amount", fee.Amount), _
                    New SqlParameter("@AgencyFee", fee.IsAgencyFee), _
                    New SqlParameter("@CompanyFee", fee.IsCompanyFee))

    End Sub

#End Region

    ''' <summary>
    ''' Choose picks by 1-based index: a type value of 1 gives FeeValuesPolicy, 2 gives FeeValues,
    ''' and any other value gives Nothing.
    ''' </summary>
    Private Shared Function GetFeeTableNameFromType(ByVal type As Fee.Types) As String
        Return Choose(CDbl(type), "FeeValuesPolicy", "FeeValues")
    End Function

    ''' <summary>
    ''' Uses the same index as GetFeeTableNameFromType, so each key column pairs with its table: 1
    ''' gives ClientID, 2 gives PaymentID, anything else Nothing.
    ''' </summary>
    Private Shared Function GetFeeTableFieldNameFromType(ByVal type As Fee.Types) As String
        Return Choose(CDbl(type), "ClientID", "PaymentID")
    End Function
End Class
