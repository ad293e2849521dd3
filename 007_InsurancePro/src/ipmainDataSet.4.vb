' Provides typed row access for two tables in a DataSet: one row type holds a company ID, a type
' and two percentages, and the other holds a company's contact details and payment settings. Each
' row keeps a reference to its owning typed table and uses that table's column objects as indexer
' keys, so every read, write and null test goes through DataRow's own storage. Most getters cast
' the stored object to the property's type and rethrow a failed cast as a StrongTypingException
' that names the column and table. Paired Is...Null and Set...Null methods test for and store
' DBNull, so a caller should test a nullable column before reading it.
Imports System.CodeDom.Compiler

Partial Class ipmainDataSet
    Inherits DataSet
    Partial Public Class CommPerRow
        Inherits DataRow

        ''' <summary>
        ''' Owning table of this row in its typed form. Each null helper below dereferences it to
        ''' reach a column object, so it must refer to the CommPerDataTable that holds the row
        ''' before any helper runs.
        ''' </summary>
        Private tableCommPer As CommPerDataTable

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this member rather than into it.
        ''' GeneratedCode, imported above from System.CodeDom.Compiler, marks the member as
        ''' tool-produced. The same pair of attributes sits on every method and property below.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IscompanyIDNull() As Boolean
            ' DataRow.IsNull returns True only when the column holds DBNull. A column that holds
            ' zero or any other real value returns False.
            Return Me.IsNull(Me.tableCommPer.companyIDColumn)
        End Function

        ''' <summary>
        ''' Clears the column rather than writing a value. The row keeps existing, and only this one
        ''' column changes.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetcompanyIDNull()
            ' Convert.DBNull is the same object as DBNull.Value, which is how DataRow represents a
            ' database NULL. After this assignment, IscompanyIDNull returns True. On an Unchanged
            ' row, the assignment also moves RowState to Modified.
            Me(Me.tableCommPer.companyIDColumn) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTypeNull() As Boolean
            ' Checks the Type column independently of the other columns. A row can have a null
            ' Type while its other columns still hold values.
            Return Me.IsNull(Me.tableCommPer.TypeColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTypeNull()
            ' Writing DBNull through the indexer raises the table's column-change events, just as
            ' a normal value assignment would.
            Me(Me.tableCommPer.TypeColumn) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsnewPercentNull() As Boolean
            ' For example, if newPercent holds DBNull and renewPercent holds a number, this
            ' returns True while IsrenewPercentNull returns False. Each column is tested on its
            ' own.
            Return Me.IsNull(Me.tableCommPer.newPercentColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetnewPercentNull()
            ' Stores DBNull in newPercent only. renewPercent keeps whatever it held.
            Me(Me.tableCommPer.newPercentColumn) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsrenewPercentNull() As Boolean
            ' Returns True only for DBNull, so a stored percentage of 0 counts as present, not
            ' null.
            Return Me.IsNull(Me.tableCommPer.renewPercentColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetrenewPercentNull()
            ' Once the row is saved, DBNull in this column becomes NULL in the database rather
            ' than zero.
            Me(Me.tableCommPer.renewPercentColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class companyInfoRow
        Inherits DataRow

        ''' <summary>
        ''' Owning table in its typed form. The constructor caches it, and every property and null
        ''' helper below uses it to reach the column it reads or writes.
        ''' </summary>
        Private tablecompanyInfo As companyInfoDataTable

        ''' <summary>
        ''' Declared Friend, so code outside this assembly cannot build a row directly. The
        ''' DataRowBuilder carries the table the new row belongs to.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor attaches the row to the builder's table. Me.Table has no value
            ' before this call, so it must come before the next line.
            MyBase.New(rb)
            ' Caches the table cast to its typed form so accessors need no cast on each call. If
            ' the row belonged to a table of another type, this CType would throw
            ' InvalidCastException.
            Me.tablecompanyInfo = CType(Me.Table, companyInfoDataTable)
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property companyID() As Integer
            Get
                ' This getter has no Try block. If the column held DBNull, the caller would see a
                ' plain InvalidCastException rather than a StrongTypingException.
                Return CType(Me(Me.tablecompanyInfo.companyIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                ' Assignment goes through the DataRow indexer, so the owning table's column-change
                ' events fire here, and an Unchanged row becomes Modified.
                Me(Me.tablecompanyInfo.companyIDColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property coName() As String
            Get
                Try
                    ' CType to String succeeds for a stored string but fails on DBNull. The Catch
                    ' below turns that failure into an error that names the column.
                    Return CType(Me(Me.tablecompanyInfo.coNameColumn), String)
                Catch e As InvalidCastException
                    ' The original InvalidCastException is kept as InnerException. The Catch
                    ' handles only InvalidCastException, so any other exception passes out of the
                    ' getter unchanged.
                    Throw New StrongTypingException("The value for column 'coName' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' To clear this column, use SetcoNameNull rather than this setter.
                Me(Me.tablecompanyInfo.coNameColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property coAddressLine1() As String
            Get
                Try
                    ' Throws StrongTypingException when the column holds DBNull, so call
                    ' IscoAddressLine1Null first when the value may be absent.
                    Return CType(Me(Me.tablecompanyInfo.coAddressLine1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'coAddressLine1' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes only this column. Other address parts are not touched, so a partial
                ' address update leaves the remaining columns as they were.
                Me(Me.tablecompanyInfo.coAddressLine1Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property coAddressLine2() As String
            Get
                Try
                    ' Same read pattern as the first address line. Each of the two address lines
                    ' can be null independently.
                    Return CType(Me(Me.tablecompanyInfo.coAddressLine2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'coAddressLine2' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Each setter writes exactly one column. To replace a whole address, assign each
                ' part in turn.
                Me(Me.tablecompanyInfo.coAddressLine2Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property coAddressCity() As String
            Get
                Try
                    ' A DBNull city raises StrongTypingException here. IscoAddressCityNull below
                    ' is the non-throwing check.
                    Return CType(Me(Me.tablecompanyInfo.coAddressCityColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'coAddressCity' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecompanyInfo.coAddressCityColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property coAddressState() As String
            Get
                Try
                    ' Throws StrongTypingException when the column holds DBNull, so call
                    ' IscoAddressStateNull below first when the value may be absent.
                    Return CType(Me(Me.tablecompanyInfo.coAddressStateColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'coAddressState' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecompanyInfo.coAddressStateColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property coAddressZip() As String
            Get
                Try
                    ' Read as a String, so the value comes back exactly as stored, including any
                    ' leading zeros or hyphen. No numeric parsing happens here.
                    Return CType(Me(Me.tablecompanyInfo.coAddressZipColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'coAddressZip' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecompanyInfo.coAddressZipColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property coPhone1() As String
            Get
                Try
                    ' The value is text as stored. This getter applies no formatting or
                    ' validation.
                    Return CType(Me(Me.tablecompanyInfo.coPhone1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'coPhone1' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecompanyInfo.coPhone1Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property coPhone2() As String
            Get
                Try
                    ' The Catch rewraps only a failed cast, and a DBNull value is what produces
                    ' that failure for a String column.
                    Return CType(Me(Me.tablecompanyInfo.coPhone2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'coPhone2' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecompanyInfo.coPhone2Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property coFax() As String
            Get
                Try
                    ' Follows the same rule as the phone columns: DBNull surfaces as a
                    ' StrongTypingException naming coFax.
                    Return CType(Me(Me.tablecompanyInfo.coFaxColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'coFax' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecompanyInfo.coFaxColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property coContact() As String
            Get
                Try
                    ' Use IscoContactNull before this read when a contact may never have been set.
                    Return CType(Me(Me.tablecompanyInfo.coContactColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'coContact' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecompanyInfo.coContactColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property commissionPercent() As Double
            Get
                Try
                    ' CType to Double converts the boxed column value. A DBNull raises
                    ' InvalidCastException, which the Catch rewraps. The number is returned as
                    ' stored, with no scaling to or from a fraction.
                    Return CType(Me(Me.tablecompanyInfo.commissionPercentColumn), Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'commissionPercent' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                ' The Double is stored through the indexer. SetcommissionPercentNull below is the
                ' way to record that no percentage is known.
                Me(Me.tablecompanyInfo.commissionPercentColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property companyNote() As String
            Get
                Try
                    ' A DBNull note raises StrongTypingException, so a caller should test the
                    ' column before reading it.
                    Return CType(Me(Me.tablecompanyInfo.companyNoteColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'companyNote' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecompanyInfo.companyNoteColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property coDirectDebit() As Short
            Get
                Try
                    ' Returned as a 16-bit Short. A DBNull value is rewrapped as
                    ' StrongTypingException like the other columns.
                    Return CType(Me(Me.tablecompanyInfo.coDirectDebitColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'coDirectDebit' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                ' The Short value is stored as given. This setter applies no range check.
                Me(Me.tablecompanyInfo.coDirectDebitColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property agencyCode() As String
            Get
                Try
                    ' Like every String getter here, this one cannot return Nothing for a null
                    ' column. It throws instead.
                    Return CType(Me(Me.tablecompanyInfo.agencyCodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'agencyCode' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecompanyInfo.agencyCodeColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property coType() As String
            Get
                Try
                    ' Returned exactly as stored. This getter does no mapping from stored text to
                    ' any other value.
                    Return CType(Me(Me.tablecompanyInfo.coTypeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'coType' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecompanyInfo.coTypeColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property commColl() As Integer
            Get
                Try
                    ' Integer column: CType converts the boxed value, and a DBNull becomes
                    ' StrongTypingException.
                    Return CType(Me(Me.tablecompanyInfo.commCollColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'commColl' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecompanyInfo.commCollColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property commBase() As Integer
            Get
                Try
                    ' Read the same way as commColl. The two columns are separate, and neither
                    ' getter reads the other.
                    Return CType(Me(Me.tablecompanyInfo.commBaseColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'commBase' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecompanyInfo.commBaseColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property coPayMethod() As Integer
            Get
                Try
                    ' Returned as a raw Integer. Any meaning given to specific numbers is left to
                    ' the caller.
                    Return CType(Me(Me.tablecompanyInfo.coPayMethodColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'coPayMethod' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecompanyInfo.coPayMethodColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property email() As String
            Get
                Try
                    ' Read as plain text, with no format check on the address.
                    Return CType(Me(Me.tablecompanyInfo.emailColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'email' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecompanyInfo.emailColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property web() As String
            Get
                Try
                    ' Read the same way as email. A DBNull here throws StrongTypingException
                    ' naming the web column.
                    Return CType(Me(Me.tablecompanyInfo.webColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'web' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecompanyInfo.webColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property coEmail1() As String
            Get
                Try
                    ' coEmail1 and email are separate columns. Setting one does not change the
                    ' other.
                    Return CType(Me(Me.tablecompanyInfo.coEmail1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'coEmail1' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecompanyInfo.coEmail1Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property coWeb() As String
            Get
                Try
                    ' coWeb and web are separate columns, each read and null-tested on its own.
                    Return CType(Me(Me.tablecompanyInfo.coWebColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'coWeb' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecompanyInfo.coWebColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property aaCoID() As String
            Get
                Try
                    ' Although the name ends in ID, this column is read as a String, not an
                    ' Integer. A caller comparing it to companyID must convert explicitly.
                    Return CType(Me(Me.tablecompanyInfo.aaCoIDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'aaCoID' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecompanyInfo.aaCoIDColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property MGA() As Short
            Get
                Try
                    ' Short column, read with the same cast and rewrap as coDirectDebit.
                    Return CType(Me(Me.tablecompanyInfo.MGAColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MGA' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                ' The stored Short is boxed into the row.
                Me(Me.tablecompanyInfo.MGAColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Memo() As String
            Get
                Try
                    ' Memo text is returned whole, as stored.
                    Return CType(Me(Me.tablecompanyInfo.MemoColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Memo' in table 'companyInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecompanyInfo.MemoColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IscoNameNull() As Boolean
            ' For example, on a newly added row whose coName was never set and whose column
            ' default is DBNull, this returns True, and reading coName would throw
            ' StrongTypingException.
            Return Me.IsNull(Me.tablecompanyInfo.coNameColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetcoNameNull()
            ' After this call, IscoNameNull returns True and the coName getter throws until a
            ' string is assigned again.
            Me(Me.tablecompanyInfo.coNameColumn) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IscoAddressLine1Null() As Boolean
            ' Use this check before reading coAddressLine1 for a possibly missing address line.
            Return Me.IsNull(Me.tablecompanyInfo.coAddressLine1Column)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetcoAddressLine1Null()
            ' Clears only the first address line. The second line and the city keep their values.
            Me(Me.tablecompanyInfo.coAddressLine1Column) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IscoAddressLine2Null() As Boolean
            ' Returns False for any stored string, so only DBNull counts as missing.
            Return Me.IsNull(Me.tablecompanyInfo.coAddressLine2Column)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetcoAddressLine2Null()
            ' After this call, reading coAddressLine2 throws StrongTypingException until a new
            ' value is set.
            Me(Me.tablecompanyInfo.coAddressLine2Column) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IscoAddressCityNull() As Boolean
            ' Non-throwing test for the city column, the check to make before reading
            ' coAddressCity.
            Return Me.IsNull(Me.tablecompanyInfo.coAddressCityColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetcoAddressCityNull()
            ' Stores DBNull, which becomes a NULL in the database when the row is saved.
            Me(Me.tablecompanyInfo.coAddressCityColumn) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IscoAddressStateNull() As Boolean
            ' Returns True only when coAddressState holds DBNull.
            Return Me.IsNull(Me.tablecompanyInfo.coAddressStateColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetcoAddressStateNull()
            ' Clears the state column alone.
            Me(Me.tablecompanyInfo.coAddressStateColumn) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IscoAddressZipNull() As Boolean
            ' True only for DBNull; any stored string, whatever its content, gives False.
            Return Me.IsNull(Me.tablecompanyInfo.coAddressZipColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetcoAddressZipNull()
            ' After this call, IscoAddressZipNull returns True.
            Me(Me.tablecompanyInfo.coAddressZipColumn) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IscoPhone1Null() As Boolean
            ' Test this first when reading coPhone1 for a company that may have no phone on file.
            Return Me.IsNull(Me.tablecompanyInfo.coPhone1Column)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetcoPhone1Null()
            ' Clears coPhone1 without touching coPhone2.
            Me(Me.tablecompanyInfo.coPhone1Column) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IscoPhone2Null() As Boolean
            ' Each phone column has its own null test, so one can be null while the other holds a
            ' value.
            Return Me.IsNull(Me.tablecompanyInfo.coPhone2Column)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetcoPhone2Null()
            ' After this, the coPhone2 getter throws until a value is assigned.
            Me(Me.tablecompanyInfo.coPhone2Column) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IscoFaxNull() As Boolean
            ' Returns True only when coFax holds DBNull.
            Return Me.IsNull(Me.tablecompanyInfo.coFaxColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetcoFaxNull()
            ' Stores DBNull in coFax, marking the row Modified if it was Unchanged.
            Me(Me.tablecompanyInfo.coFaxColumn) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IscoContactNull() As Boolean
            ' Guard for coContact: True means the getter would throw.
            Return Me.IsNull(Me.tablecompanyInfo.coContactColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetcoContactNull()
            ' Clears the contact column alone.
            Me(Me.tablecompanyInfo.coContactColumn) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IscommissionPercentNull() As Boolean
            ' For example, if commissionPercent holds DBNull, this returns True. If it holds 0.0,
            ' it returns False, and the getter returns 0.
            Return Me.IsNull(Me.tablecompanyInfo.commissionPercentColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetcommissionPercentNull()
            ' Records that no commission percentage is known, which stays distinct from a stored
            ' 0.
            Me(Me.tablecompanyInfo.commissionPercentColumn) = System.Convert.DBNull
        End Sub

    End Class

End Class
