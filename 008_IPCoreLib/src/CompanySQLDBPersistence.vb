' Reads and writes rows of the CompanyInfo table as Company objects. LoadAllCompanies, LoadFromId
' and LoadNoCompanySelected each open a SqlHelper context, run a SELECT in the database named by
' the IPSystem, and pass rows to LoadFromIDataReader, which maps the current row. Load chooses
' between a keyed lookup and a placeholder row, and LoadAll wraps the array from LoadAllCompanies
' in a List. Save chooses INSERT or UPDATE from RecordID and stores the key that the statement
' returns in the caller's object.
Imports System.Data.SqlClient

''' <summary>
''' Provides access to company information stored in an application database.
''' </summary>
Public Class CompanySqlDbPersistence


    ''' <summary>
    ''' Returns a new List holding the same companies as LoadAllCompanies, in reader order, so rows
    ''' flagged as deleted are excluded here too.
    ''' </summary>
    Public Shared Function LoadAll(ByVal ServerConfiguration As IPSystem) As List(Of Company)

        Dim retVal As New List(Of Company)

        retVal.AddRange(LoadAllCompanies(ServerConfiguration))

        Return retVal
    End Function

    Public Shared Function LoadAllCompanies(ByVal ServerConfiguration As IPSystem) As Company()

        ' Only rows whose Deleted flag is 0 are returned. Doubling ']' keeps the database name
        ' inside its brackets. NOLOCK reads without waiting on shared locks, so uncommitted rows
        ' can appear.
        Dim sSQL As String = String.Format("USE [{0}];SELECT * FROM CompanyInfo WITH (NOLOCK) WHERE Deleted = 0", _
                                           ServerConfiguration.DatabaseName.Replace("]", "]]"))
        Dim companies As New List(Of Company)

        Dim requestConnection As String = Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, _
                                                                               "")
        ' The Using block closes the reader first. The Finally block then releases the context,
        ' even if the query or a row mapping throws.
        Dim context As Object = SqlHelper.CreateContext(requestConnection)

        Try
            Using rdr As System.Data.SqlClient.SqlDataReader = SqlHelper.ExecuteReader(context, _
                                                                                       CommandType.Text, _
                                                                                       sSQL)

                ' Each row is mapped as it is read. A row with a null companyID or
                ' CollectCommOnFees makes CInt throw, which ends the whole load after the context
                ' is released.
                While rdr.Read()
                    companies.Add(LoadFromIDataReader(rdr))
                End While
            End Using
        Finally
            If Not context Is Nothing Then SqlHelper.DestroyContext(context)
        End Try

        ' A table with no rows, or with only deleted rows, yields an empty array rather than
        ' Nothing.
        Return companies.ToArray()
    End Function

    ''' <summary>
    ''' An id of 1 or more is looked up by key. An id of 0 or below, such as -1, returns the row
    ''' named 'No Company Selected' instead.
    ''' </summary>
    Public Shared Function Load(ByVal ServerConfiguration As IPSystem, ByVal id As Integer) As Company

        If (id > 0) Then
            Return LoadFromId(ServerConfiguration, id)
        End If

        Return LoadNoCompanySelected(ServerConfiguration)
    End Function

    Public Shared Function LoadNoCompanySelected(ByVal ServerConfiguration As IPSystem) As Company

        Dim retval As Company = Nothing
        ' The placeholder row is found by its exact coName text, not by key. Renaming that row
        ' therefore changes what Load returns for ids below 1.
        Dim sSQL As String = String.Format("USE [{0}];SELECT * FROM CompanyInfo WITH (NOLOCK) WHERE coName = 'No Company Selected'", _
                                           ServerConfiguration.DatabaseName.Replace("]", "]]"))

        Dim requestConnection As String = Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, _
                                                                               "")
        Dim context As Object = SqlHelper.CreateContext(requestConnection)

        Try
            Using rdr As System.Data.SqlClient.SqlDataReader = SqlHelper.ExecuteReader(context, _
                                                                                       CommandType.Text, _
                                                                                       sSQL)

                ' Only the first matching row is mapped.
                rdr.Read()
                retval = CompanySqlDbPersistence.LoadFromIDataReader(rdr)
            End Using
        Finally
            If Not context Is Nothing Then SqlHelper.DestroyContext(context)
        End Try

        Return retval
    End Function

    ''' <summary>
    ''' Reached through Load, which passes it only ids above 0.
    ''' </summary>
    Private Shared Function LoadFromId(ByVal ServerConfiguration As IPSystem, ByVal id As Integer) As Company

        Dim retval As Company = Nothing
        ' The id is sent as a parameter; only the database name is formatted into the SQL text.
        Dim sSQL As String = String.Format("USE [{0}];SELECT * FROM CompanyInfo WITH (NOLOCK) WHERE companyID = @id", _
                                           ServerConfiguration.DatabaseName.Replace("]", "]]"))

        Dim requestConnection As String = Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, _
                                                                               "")
        Dim context As Object = SqlHelper.CreateContext(requestConnection)

        Try
            Using rdr As System.Data.SqlClient.SqlDataReader = SqlHelper.ExecuteReader(context, _
                                                                                       CommandType.Text, _
                                                                                       sSQL, _
                                                                                       New System.Data.SqlClient.SqlParameter("id", id))

                ' Only the first row for the key is mapped into retval.
                rdr.Read()
                retval = CompanySqlDbPersistence.LoadFromIDataReader(rdr)
            End Using
        Finally
            If Not context Is Nothing Then SqlHelper.DestroyContext(context)
        End Try

        Return retval
    End Function

    ''' <summary>
    ''' Maps the reader's current row into a new Company without advancing the reader. companyID and
    ''' CollectCommOnFees go through CInt and must be non-null. Every other column goes through
    ''' DataConvert with a fallback: an empty string for text, 0 for numbers, IPTime.LocalTime for
    ''' DateCreated and DateModified, 1 January 1900 for DateDeleted, and False for Deleted.
    ''' </summary>
    Public Shared Function LoadFromIDataReader(ByVal rdr As IDataReader) As Company

        Dim newItem As New Company

        newItem.companyID = CInt(rdr("companyID"))
        newItem.coName = DataConvert.ToString(rdr("coName"), String.Empty)
        newItem.coAddressLine1 = DataConvert.ToString(rdr("coAddressLine1"), String.Empty)
        newItem.coAddressLine2 = DataConvert.ToString(rdr("coAddressLine2"), String.Empty)
        newItem.coAddressCity = DataConvert.ToString(rdr("coAddressCity"), String.Empty)
        newItem.coAddressState = DataConvert.ToString(rdr("coAddressState"), String.Empty)
        newItem.coAddressZip = DataConvert.ToString(rdr("coAddressZip"), String.Empty)
        newItem.coPhone1 = DataConvert.ToString(rdr("coPhone1"), String.Empty)
        newItem.coPhone2 = DataConvert.ToString(rdr("coPhone2"), String.Empty)
        newItem.coFax = DataConvert.ToString(rdr("coFax"), String.Empty)
        newItem.coContact = DataConvert.ToString(rdr("coContact"), String.Empty)
        newItem.commissionPercent = DataConvert.ToDouble(rdr("commissionPercent"), 0)
        newItem.companyNote = DataConvert.ToString(rdr("companyNote"), String.Empty)
        newItem.coDirectDebit = DataConvert.ToInt32(rdr("coDirectDebit"), 0)
        newItem.agencyCode = DataConvert.ToString(rdr("agencyCode"), String.Empty)
        newItem.coType = DataConvert.ToString(rdr("coType"), String.Empty)
        newItem.commColl = DataConvert.ToInt32(rdr("commColl"), 0)
        newItem.commBase = DataConvert.ToInt32(rdr("commBase"), 0)
        newItem.coPayMethod = DataConvert.ToInt32(rdr("coPayMethod"), 0)
        newItem.email = DataConvert.ToString(rdr("email"), String.Empty)
        newItem.web = DataConvert.ToString(rdr("web"), String.Empty)
        newItem.coEmail1 = DataConvert.ToString(rdr("coEmail1"), String.Empty)
        newItem.coWeb = DataConvert.ToString(rdr("coWeb"), String.Empty)
        newItem.aaCoID = DataConvert.ToString(rdr("aaCoID"), String.Empty)
        newItem.MGA = DataConvert.ToInt32(rdr("MGA"), 0)
        newItem.Memo = DataConvert.ToString(rdr("Memo"), String.Empty)
        newItem.CollectCommOnFees = CInt(rdr("CollectCommOnFees"))
        newItem.CompFeeOptions = DataConvert.ToInt32(rdr("CompFeeOptions"), 0)
        newItem.DateCreated = DataConvert.ToDateTime(rdr("DateCreated"), IPTime.LocalTime)
        newItem.DateModified = DataConvert.ToDateTime(rdr("DateModified"), IPTime.LocalTime)
        ' CDate parses this literal with the current culture. 1/1/1900 reads the same whether the
        ' month or the day comes first.
        newItem.DateDeleted = DataConvert.ToDateTime(rdr("DateDeleted"), CDate("1/1/1900"))
        newItem.DeletedBy = DataConvert.ToInt32(rdr("DeletedBy"), 0)
        newItem.Deleted = DataConvert.ToBoolean(rdr("Deleted"), False)

        ' A null ABCompanyID becomes -1, which keeps it distinct from a stored value of 0.
        If (False = IsDBNull(rdr("ABCompanyID"))) Then
            newItem.ABCompanyID = CInt(rdr("ABCompanyID"))
        Else
            newItem.ABCompanyID = -1
        End If

        Return newItem
    End Function

    ''' <summary>
    ''' company is ByRef, so the key returned by the statement lands in the caller's object. Only
    ''' the columns named in the SQL are written. Fields such as coPhone2, coContact, companyNote,
    ''' coType, Memo and CompFeeOptions are loaded by LoadFromIDataReader but left untouched here.
    ''' </summary>
    Public Shared Sub Save(ByVal ServerConfiguration As IPSystem, ByRef company As Company)

        Dim sSQL As String = String.Empty

        ' A RecordID below 1 selects INSERT. That statement ends with SELECT @@IDENTITY, so the
        ' new key (for example 12) comes back from ExecuteScalar. On both paths, DateModified is
        ' set by the server's GETDATE().
        If (company.RecordID < 1) Then

            sSQL = String.Format("USE [{0}];INSERT INTO companyInfo " & _
                                "(coName, coAddressLine1, coAddressLine2, coAddressCity, coAddressState, " & _
                                    "coAddressZip, coPhone1, coFax, coEmail1, coWeb, agencyCode, " & _
                                    "commissionPercent, commColl, commBase, coPayMethod, MGA, " & _
                                    "CollectCommOnFees, " & _
                                    "DateModified, ABCompanyID) " & _
                                "VALUES (@coName, @coAddressLine1, @coAddressLine2, @coAddressCity, @coAddressState, " & _
                                    "@coAddressZip, @coPhone1, @coFax, @coEmail1, @coWeb, @agencyCode, " & _
                                    "@commissionPercent, @commColl, @commBase, @coPayMethod, @MGA, " & _
                                    "@CollectCommOnFees, " & _
                                    "GETDATE(), @ABCompanyID);SELECT @@IDENTITY;", ServerConfiguration.DatabaseName.Replace("]", "]]"))
        Else

            ' The UPDATE matches companyID against @RecordID and ends with SELECT @RecordID, so
            ' the key is returned unchanged.
            sSQL = String.Format("USE [{0}];UPDATE companyInfo SET " & _
                                    "coName = @coName, " & _
                                    "coAddressLine1 = @coAddressLine1, " & _
                                    "coAddressLine2 = @coAddressLine2, " & _
                                    "coAddressCity = @coAddressCity, " & _
                                    "coAddressState = @coAddressState, " & _
                                    "coAddressZip = @coAddressZip, " & _
                                    "coPhone1 = @coPhone1, " & _
                                    "coFax = @coFax, " & _
                                    "coEmail1 = @coEmail1, " & _
                                    "coWeb = @coWeb, " & _
                                    "agencyCode = @agencyCode, " & _
                                    "commissionPercent = @commissionPercent, " & _
                                    "commColl = @commColl, " & _
                                    "commBase = @commBase, " & _
                                    "coPayMethod = @coPayMethod, " & _
                                    "MGA = @MGA, " & _
                                    "CollectCommOnFees = @CollectCommOnFees, " & _
                                    "DateModified = GETDATE(), " & _
                                    "ABCompanyID = @ABCompanyID  " & _
                                "WHERE companyID = @RecordID;SELECT @RecordID", ServerConfiguration.DatabaseName.Replace("]", "]]"))
        End If

        ' The same parameter list serves both statements; @RecordID is also sent for the INSERT,
        ' which does not use it. CInt converts the decimal that @@IDENTITY returns into an
        ' Integer.
        company.RecordID = CInt(SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, _
                                                                                      ""), _
                                                          CommandType.Text, _
                                                          sSQL, _
                                                          New System.Data.SqlClient.SqlParameter("@RecordID", company.RecordID), _
                                                          New System.Data.SqlClient.SqlParameter("@coName", company.coName), _
                                                          New System.Data.SqlClient.SqlParameter("@coAddressLine1", company.coAddressLine1), _
                                                          New System.Data.SqlClient.SqlParameter("@coAddressLine2", company.coAddressLine2), _
                                                          New System.Data.SqlClient.SqlParameter("@coAddressCity", company.coAddressCity), _
                                                          New System.Data.SqlClient.SqlParameter("@coAddressState", company.coAddressState), _
                                                          New System.Data.SqlClient.SqlParameter("@coAddressZip", company.coAddressZip), _
                                                          New System.Data.SqlClient.SqlParameter("@coPhone1", company.coPhone1), _
                                                          New System.Data.SqlClient.SqlParameter("@coFax", company.coFax), _
                                                          New System.Data.SqlClient.SqlParameter("@coEmail1", company.coEmail1), _
                                                          New System.Data.SqlClient.SqlParameter("@coWeb", company.coWeb), _
                                                          New System.Data.SqlClient.SqlParameter("@agencyCode", company.agencyCode), _
                                                          New System.Data.SqlClient.SqlParameter("@commissionPercent", company.commissionPercent), _
                                                          New System.Data.SqlClient.SqlParameter("@commColl", company.commColl), _
                                                          New System.Data.SqlClient.SqlParameter("@commBase", company.commBase), _
                                                          New System.Data.SqlClient.SqlParameter("@coPayMethod", company.coPayMethod), _
                                                          New System.Data.SqlClient.SqlParameter("@MGA", company.MGA), _
                                                          New System.Data.SqlClient.SqlParameter("@CollectCommOnFees", company.CollectCommOnFees), _
                                                          New System.Data.SqlClient.SqlParameter("@ABCompanyID", company.ABCompanyID)))
    End Sub
End Class
