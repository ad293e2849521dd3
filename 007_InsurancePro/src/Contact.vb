' Maps one row of the contacts table to an object with one property per column, and reads, writes
' and deletes that row through SqlHelper using ServerConfig.ConnectionString. Id links the object
' to its row. A value of -1, set by SetDefaultValues or Delete, means there is no row yet, so Save
' inserts and then stores the new identity. A positive Id makes Save update that row instead. The
' parameterless constructor gives a blank contact, while the Integer constructor calls Load, which
' fills the fields from the database or throws. Some column names differ from the property names,
' such as contactAdd, contactWeb and cCategory.
Imports System.Data.SqlClient
Imports InsurancePro.Setup

Public Class Contact

    ''' <summary>
    ''' Primary key of the row. Any value below 1 means the contact has not been saved, which is
    ''' what Save and Delete test.
    ''' </summary>
    Private m_ContactId As Integer
    Private m_ContactName As String
    Private m_ContactAddress As String
    Private m_ContactCity As String
    Private m_ContactState As String
    Private m_ContactZip As String
    Private m_ContactPhone1 As String
    Private m_ContactPhone2 As String
    Private m_ContactWork As String
    Private m_ContactCell As String
    Private m_ContactEmail1 As String
    Private m_ContactEmail2 As String
    Private m_ContactWebAddress As String
    Private m_ContactNotes As String
    ''' <summary>
    ''' Stored in the cCategory column. SetDefaultValues does not touch it, so a new Contact starts
    ''' with Nothing here rather than String.Empty.
    ''' </summary>
    Private m_Category As String

#Region "properties"
    Public Property Id() As Integer
        Get
            Return m_ContactId
        End Get
        Set(ByVal Value As Integer)
            m_ContactId = Value
        End Set
    End Property

    Public Property ContactName() As String
        Get
            Return m_ContactName
        End Get
        Set(ByVal Value As String)
            m_ContactName = Value
        End Set
    End Property

    Public Property ContactAddress() As String
        Get
            Return m_ContactAddress
        End Get
        Set(ByVal Value As String)
            m_ContactAddress = Value
        End Set
    End Property

    Public Property ContactCity() As String
        Get
            Return m_ContactCity
        End Get
        Set(ByVal Value As String)
            m_ContactCity = Value
        End Set
    End Property

    Public Property ContactState() As String
        Get
            Return m_ContactState
        End Get
        Set(ByVal Value As String)
            m_ContactState = Value
        End Set
    End Property

    Public Property ContactZip() As String
        Get
            Return m_ContactZip
        End Get
        Set(ByVal Value As String)
            m_ContactZip = Value
        End Set
    End Property

    Public Property ContactPhone1() As String
        Get
            Return m_ContactPhone1
        End Get
        Set(ByVal Value As String)
            m_ContactPhone1 = Value
        End Set
    End Property

    Public Property ContactPhone2() As String
        Get
            Return m_ContactPhone2
        End Get
        Set(ByVal Value As String)
            m_ContactPhone2 = Value
        End Set
    End Property

    Public Property ContactWork() As String
        Get
            Return m_ContactWork
        End Get
        Set(ByVal Value As String)
            m_ContactWork = Value
        End Set
    End Property

    Public Property ContactCell() As String
        Get
            Return m_ContactCell
        End Get
        Set(ByVal Value As String)
            m_ContactCell = Value
        End Set
    End Property

    Public Property ContactEmail1() As String
        Get
            Return m_ContactEmail1
        End Get
        Set(ByVal Value As String)
            m_ContactEmail1 = Value
        End Set
    End Property

    Public Property ContactEmail2() As String
        Get
            Return m_ContactEmail2
        End Get
        Set(ByVal Value As String)
            m_ContactEmail2 = Value
        End Set
    End Property

    Public Property ContactWebAddress() As String
        Get
            Return m_ContactWebAddress
        End Get
        Set(ByVal Value As String)
            m_ContactWebAddress = Value
        End Set
    End Property

    Public Property ContactNotes() As String
        Get
            Return m_ContactNotes
        End Get
        Set(ByVal Value As String)
            m_ContactNotes = Value
        End Set
    End Property

    Public Property Category() As String
        Get
            Return m_Category
        End Get
        Set(ByVal Value As String)
            m_Category = Value
        End Set
    End Property


#End Region

    Sub New()
        SetDefaultValues()
    End Sub

    ''' <summary>
    ''' Fills the object from an existing row at construction. If no contact has this id, the
    ''' exception from Load leaves the constructor and no object is returned.
    ''' </summary>
    Sub New(ByVal id As Integer)
        Load(id)
    End Sub

    ''' <summary>
    ''' Resets to an unsaved blank contact. Id -1 makes the next Save take the INSERT path, and
    ''' every string except Category becomes String.Empty.
    ''' </summary>
    Public Sub SetDefaultValues()
        Me.Id = -1
        Me.ContactName = String.Empty
        Me.ContactAddress = String.Empty
        Me.ContactCity = String.Empty
        Me.ContactState = String.Empty
        Me.ContactZip = String.Empty
        Me.ContactNotes = String.Empty
        Me.ContactEmail1 = String.Empty
        Me.ContactEmail2 = String.Empty
        Me.ContactPhone1 = String.Empty
        Me.ContactPhone2 = String.Empty
        Me.ContactWork = String.Empty
        Me.ContactCell = String.Empty
        Me.ContactWebAddress = String.Empty
    End Sub

    Public Sub Save()
        Dim sql As String = String.Empty
        Dim params As New List(Of SqlParameter)

        ' Id below 1 means no row exists yet. The INSERT is batched with SELECT @@IDENTITY, so the
        ' one scalar result is the key generated for the new row.
        If Me.Id < 1 Then
            sql = "INSERT INTO [contacts] ([contactName],[contactAdd],[contactCity],[contactState],[contactZip],[contactPhone1],[contactWork],[contactCell],[contactPhone2],[contactEmail1],[contactWeb],[contactEmail2],[contactNotes],[cCategory] ) VALUES (@contactName,@contactAdd,@contactCity,@contactState,@contactZip,@contactPhone1,@contactWork,@contactCell,@contactPhone2,@contactEmail1,@contactWeb,@contactEmail2,@contactNotes, @cCategory);SELECT @@IDENTITY;"

        Else
            sql = "UPDATE contacts SET contactName=@contactName,contactAdd=@contactAdd,contactCity=@contactCity,contactState=@contactState,contactZip=@contactZip,contactPhone1=@contactPhone1,contactWork=@contactWork,contactCell=@contactCell,contactPhone2=@contactPhone2,contactEmail1=@contactEmail1,contactWeb=@contactWeb,contactEmail2=@contactEmail2,contactNotes=@contactNotes, cCategory=@cCategory WHERE contactid = @Conid"
            ' Only the UPDATE statement names @Conid, so the key parameter is added on this branch
            ' alone.
            params.Add(New SqlParameter("Conid", Me.Id))
        End If

        ' These names must match the placeholders in both statements. The same fourteen values
        ' serve the INSERT and the UPDATE, with contactAdd, contactWeb and cCategory fed from
        ' ContactAddress, ContactWebAddress and Category.
        params.Add(New SqlParameter("contactName", Me.ContactName))
        params.Add(New SqlParameter("contactAdd", Me.ContactAddress))
        params.Add(New SqlParameter("contactCity", Me.ContactCity))
        params.Add(New SqlParameter("contactState", Me.ContactState))
        params.Add(New SqlParameter("contactZip", Me.ContactZip))
        params.Add(New SqlParameter("contactPhone1", Me.ContactPhone1))
        params.Add(New SqlParameter("contactWork", Me.ContactWork))
        params.Add(New SqlParameter("contactCell", Me.ContactCell))
        params.Add(New SqlParameter("contactPhone2", Me.ContactPhone2))
        params.Add(New SqlParameter("contactEmail1", Me.ContactEmail1))
        params.Add(New SqlParameter("contactWeb", Me.ContactWebAddress))
        params.Add(New SqlParameter("contactEmail2", Me.ContactEmail2))
        params.Add(New SqlParameter("contactNotes", Me.ContactNotes))
        params.Add(New SqlParameter("cCategory", Me.Category))


        ' Mirrors the test above, where Id of 0 or less chose INSERT. For example, if the insert
        ' yields identity 42, Id becomes 42, and a second Save on the same object takes this
        ' UPDATE branch instead of inserting a duplicate.
        If Me.Id > 0 Then
            SqlHelper.ExecuteNonQuery(ServerConfig.ConnectionString, CommandType.Text, sql, params.ToArray)
        Else
            ' @@IDENTITY comes back from SQL Server as a numeric value, and CInt turns it into the
            ' Integer key.
            Me.Id = CInt(SqlHelper.ExecuteScalar(ServerConfig.ConnectionString, CommandType.Text, sql, params.ToArray))
        End If
    End Sub

    Public Sub Load(ByVal id As Integer)
        ' WITH (nolock) reads without waiting on other transactions' locks, so the row may include
        ' uncommitted changes. The Using block disposes the reader even when the Throw below runs.
        Using rdr As SqlDataReader = SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, "SELECT * FROM contacts WITH (nolock) WHERE contactID = @ConID", New SqlParameter("Conid", id))
            If rdr.Read() Then
                ' The key is converted with CInt directly. Every text column goes through
                ' DataConvert.ToString with String.Empty as the fallback argument.
                Me.Id = CInt(rdr("contactID"))
                Me.ContactName = DataConvert.ToString(rdr("contactName"), String.Empty)
                Me.ContactAddress = DataConvert.ToString(rdr("contactAdd"), String.Empty)
                Me.ContactCity = DataConvert.ToString(rdr("contactCity"), String.Empty)
                Me.ContactState = DataConvert.ToString(rdr("contactState"), String.Empty)
                Me.ContactZip = DataConvert.ToString(rdr("contactZip"), String.Empty)
                Me.ContactPhone1 = DataConvert.ToString(rdr("contactPhone1"), String.Empty)
                Me.ContactPhone2 = DataConvert.ToString(rdr("contactPhone2"), String.Empty)
                Me.ContactWork = DataConvert.ToString(rdr("contactWork"), String.Empty)
                Me.ContactCell = DataConvert.ToString(rdr("contactCell"), String.Empty)
                Me.ContactEmail1 = DataConvert.ToString(rdr("contactEmail1"), String.Empty)
                Me.ContactWebAddress = DataConvert.ToString(rdr("contactWeb"), String.Empty)
                Me.ContactEmail2 = DataConvert.ToString(rdr("contactEmail2"), String.Empty)
                Me.ContactNotes = DataConvert.ToString(rdr("contactNotes"), String.Empty)
                Me.Category = DataConvert.ToString(rdr("cCategory"), String.Empty)

            Else
                ' With no matching row, the fields keep whatever they held before the call, and
                ' the caller gets an exception naming the requested id.
                Throw New Exception(String.Format("Unable to load contact number {0}.", id))
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Does nothing for an unsaved contact. Otherwise it deletes the row and sets Id to -1, so a
    ''' later Save on this object inserts the same data as a new row.
    ''' </summary>
    Public Sub Delete(ByVal UserID As Integer)
        If Me.Id < 1 Then Exit Sub
        SqlHelper.ExecuteNonQuery(ServerConfig.ConnectionString, CommandType.Text, "DELETE FROM contacts WHERE contactid = @ConId", New SqlParameter("ConId", Me.Id))
        Me.Id = -1
    End Sub

End Class
