' Defines part of a typed DataSet with two strongly typed tables: bank account rows keyed by an
' auto-increment bankID, and a bridgeInfo table that exposes policy columns. Each table builds its
' columns in InitClass, and InitVars later looks them up again by name. Clone and deserialization
' rely on InitVars so that the typed column fields refer to the instance's own columns. Row change
' and delete notifications from the DataTable base are passed on as typed events after the base
' handling has run. GetTypedTableSchema supplies XML schema for serialization and adds the DataSet
' schema to the caller's set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On


Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class bankAccountsDataTable
        Inherits Global.System.Data.TypedTableBase(Of bankAccountsRow)
        
        ''' <summary>
        ''' Cached column references. InitClass creates them and InitVars finds them again by name,
        ''' so each name string must match the one used in InitClass exactly.
        ''' </summary>
        Private columnbankID As Global.System.Data.DataColumn
        
        Private columnagencyID As Global.System.Data.DataColumn
        
        Private columnaccName As Global.System.Data.DataColumn
        
        Private columnaccType As Global.System.Data.DataColumn
        
        Private columnaccBalance As Global.System.Data.DataColumn
        
        Private columnaccStartBal As Global.System.Data.DataColumn
        
        Private columnstartBalance As Global.System.Data.DataColumn
        
        Private columnendBalance As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Raised from the OnRow overrides below, each time after the base DataTable handler, with
        ''' the row cast to bankAccountsRow and the original DataRowAction passed through.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event bankAccountsRowChanged As bankAccountsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event bankAccountsRowDeleting As bankAccountsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event bankAccountsRowDeleted As bankAccountsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddbankAccountsRow(ByVal row As bankAccountsRow)
            ' The row must be detached and belong to this table, as NewbankAccountsRow gives.
            ' DataRowCollection.Add throws if the row belongs to another table, and a duplicate
            ' bankID breaks the primary key constraint.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddbankAccountsRow(ByVal agencyID As Integer, ByVal accName As String, ByVal accType As String, ByVal accBalance As Decimal, ByVal accStartBal As Decimal, ByVal startBalance As Decimal, ByVal endBalance As Decimal) As bankAccountsRow
            ' NewRow assigns the next auto-increment bankID to the detached row as soon as it is
            ' created. With the default seed 0 and step 1, an empty table gives 0, 1, 2 to
            ' successive rows.
            Dim rowbankAccountsRow As bankAccountsRow = CType(Me.NewRow,bankAccountsRow)
            ' The slot order must match the column order in InitClass. Nothing in the bankID slot
            ' tells ItemArray that no value is given, so the auto-increment value from NewRow
            ' stays. If the columns were reordered, agencyID and the balances would land in the
            ' wrong columns.
            Dim columnValuesArray() As Object = New Object() {Nothing, agencyID, accName, accType, accBalance, accStartBal, startBalance, endBalance}
            rowbankAccountsRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with action Add, which reach the typed
            ' events through the overrides below.
            Me.Rows.Add(rowbankAccountsRow)
            Return rowbankAccountsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBybankID(ByVal bankID As Integer) As bankAccountsRow
            ' Rows.Find searches the primary key that InitClass sets on bankID and returns Nothing
            ' when no row matches. Without that key, Find would throw MissingPrimaryKeyException.
            Return CType(Me.Rows.Find(New Object() {bankID}),bankAccountsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance made by CreateInstance.
            ' InitVars then points the typed column fields at the clone's own columns, found by
            ' name, rather than leaving them unset.
            Dim cln As bankAccountsDataTable = CType(MyBase.Clone,bankAccountsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone and Copy make a bankAccountsDataTable instead of a plain
            ' DataTable, which is what the CType in Clone needs.
            Return New bankAccountsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' A lookup by name returns Nothing for a missing column, so a schema without one of
            ' these names leaves that field Nothing and does not fail here.
            Me.columnbankID = MyBase.Columns("bankID")
            Me.columnagencyID = MyBase.Columns("agencyID")
            Me.columnaccName = MyBase.Columns("accName")
            Me.columnaccType = MyBase.Columns("accType")
            Me.columnaccBalance = MyBase.Columns("accBalance")
            Me.columnaccStartBal = MyBase.Columns("accStartBal")
            Me.columnstartBalance = MyBase.Columns("startBalance")
            Me.columnendBalance = MyBase.Columns("endBalance")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here sets the ItemArray order that
            ' AddbankAccountsRow relies on.
            Me.columnbankID = New Global.System.Data.DataColumn("bankID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankID)
            Me.columnagencyID = New Global.System.Data.DataColumn("agencyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagencyID)
            Me.columnaccName = New Global.System.Data.DataColumn("accName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccName)
            Me.columnaccType = New Global.System.Data.DataColumn("accType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccType)
            Me.columnaccBalance = New Global.System.Data.DataColumn("accBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccBalance)
            Me.columnaccStartBal = New Global.System.Data.DataColumn("accStartBal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccStartBal)
            Me.columnstartBalance = New Global.System.Data.DataColumn("startBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstartBalance)
            Me.columnendBalance = New Global.System.Data.DataColumn("endBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendBalance)
            ' The final True makes bankID the primary key. This is what FindBybankID needs, and it
            ' rejects a second row with the same bankID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnbankID}, true))
            ' The table assigns bankID. ReadOnly stops the value from being changed once the row
            ' is in the table, and AllowDBNull False rules out a null key.
            Me.columnbankID.AutoIncrement = true
            Me.columnbankID.AllowDBNull = false
            Me.columnbankID.ReadOnly = true
            Me.columnbankID.Unique = true
            ' Assigning a string longer than 200 characters to either column throws, so input must
            ' be checked or shortened before assignment.
            Me.columnaccName.MaxLength = 200
            Me.columnaccType.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewbankAccountsRow() As bankAccountsRow
            ' Returns a detached row with defaults and a fresh auto-increment bankID. It is not in
            ' the table until AddbankAccountsRow or Rows.Add is called.
            Return CType(Me.NewRow,bankAccountsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, so every row in the table is a bankAccountsRow. The
            ' CType casts in the event overrides depend on that.
            Return New bankAccountsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class the row type to use when it builds typed row arrays.
            Return GetType(bankAccountsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers are notified before
            ' the typed ones.
            MyBase.OnRowChanged(e)
            RaiseEvent bankAccountsRowChanged(Me, New bankAccountsRowChangeEvent(CType(e.Row,bankAccountsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the change is applied, with the same base-first order as OnRowChanged.
            MyBase.OnRowChanging(e)
            RaiseEvent bankAccountsRowChanging(Me, New bankAccountsRowChangeEvent(CType(e.Row,bankAccountsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' At this point the row is in the Deleted state, so reading its current values in a
            ' handler throws. Handlers must read the Original version instead.
            MyBase.OnRowDeleted(e)
            RaiseEvent bankAccountsRowDeleted(Me, New bankAccountsRowChangeEvent(CType(e.Row,bankAccountsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent bankAccountsRowDeleting(Me, New bankAccountsRowChangeEvent(CType(e.Row,bankAccountsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovebankAccountsRow(ByVal row As bankAccountsRow)
            ' Rows.Remove detaches the row at once rather than marking it Deleted, so no delete
            ' stays recorded for a later data adapter update. Use the row's Delete method when the
            ' deletion must be saved.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type that the XmlSchemaProvider attribute asks for. It is a
            ' sequence of any number of XML Schema elements followed by one diffgram element, plus
            ' fixed attributes that name the DataSet namespace and this table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet is created only to read its Namespace and its serializable schema.
            Dim ds As ipmainDataSet = New ipmainDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs, so any number of schema elements
            ' may come before the diffgram.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "bankAccountsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Several typed tables can call this against the same schema set, so the DataSet
            ' schema is added only when no identical schema is already registered under its target
            ' namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1, and each candidate schema is
                    ' written to s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 lets one stream be reused for each candidate, so bytes from
                        ' an earlier schema cannot remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The length check skips candidates of a different size before any byte
                        ' comparison is done.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Compares byte by byte until a mismatch or the end of s1. If two
                            ' 500-byte streams differ at byte 120, ReadByte has already moved s1
                            ' to position 121, which is not 500, so the next schema is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Only reaching the end of s1 with every byte equal counts as a match.
                            ' In that case the type is returned and nothing is added to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no registered schema matches byte for byte.
            ' The DataSet schema is then registered before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class bridgeInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of bridgeInfoRow)
        
        ''' <summary>
        ''' BeginInit and EndInit around InitClass put off constraint and expression checks until
        ''' all columns have been created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "bridgeInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an untyped table but no columns or rows. table.DataSet
        ''' is dereferenced, so the table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' DataSet's values, so settings that were only inherited keep following the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by object reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison to the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the schema and data, and InitVars then binds the typed
            ' column fields to the restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These properties return the cached column fields, which are Nothing until InitClass or
        ''' InitVars has filled them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property clientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property policyEffDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpolicyEffDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property policyTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpolicyTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property policyTermIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpolicyTermIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property policyExpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpolicyExpDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property policyRenDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpolicyRenDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property policyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpolicyType
            End Get
        End Property
        
    End Class
    
End Class
