' Defines part of a typed DataSet with two strongly typed tables. The first holds rows with an
' auto-numbered integer id, a company id, a code string and a name. The second caches sixteen
' DataColumn references and exposes each through a read-only property. Tables are set up in a
' fixed order: the constructor sets TableName and InitClass builds the columns, while after a
' clone or deserialization InitVars rebinds the column fields by name to columns that already
' exist. Row changes go through the DataTable On* overrides, which call the base first and then
' re-raise a typed event carrying the row cast to its typed class. GetTypedTableSchema supplies
' the XML schema type used when the table is serialized, and adds the dataset schema to the
' caller's schema set only once.
Partial Public Class ipmainDataSet
    Inherits DataSet

    Partial Class NAICcodesDataTable
        Inherits TypedTableBase(Of NAICcodesRow)

        ''' <summary>
        ''' Raised from OnRowChanged after the base table has committed the change, and only when at
        ''' least one handler is attached.
        ''' </summary>
        Public Event NAICcodesRowChanged As NAICcodesRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleting, before the row is marked deleted.
        ''' </summary>
        Public Event NAICcodesRowDeleting As NAICcodesRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleted, once the row is in the Deleted state.
        ''' </summary>
        Public Event NAICcodesRowDeleted As NAICcodesRowChangeEventHandler



        ''' <summary>
        ''' Attaches a row that was built with NewNAICcodesRow. Per DataRowCollection.Add, passing a
        ''' row that already belongs to this table or to another table throws.
        ''' </summary>
        Public Overloads Sub AddNAICcodesRow(ByVal row As NAICcodesRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and attaches a row in one call. With the default seed of 0 and step of 1, the
        ''' first call on an empty table, for example AddNAICcodesRow(5, "X", "Y"), gets id 0 and
        ''' the next call gets id 1.
        ''' </summary>
        Public Overloads Function AddNAICcodesRow(ByVal companyID As Integer, ByVal NAIC As String, ByVal Name As String) As NAICcodesRow
            Dim rowNAICcodesRow As NAICcodesRow = CType(Me.NewRow, NAICcodesRow)
            ' The array order must match the column order in InitClass: id, companyID, NAIC, Name.
            ' The Nothing in the id slot leaves that value to the auto-increment column.
            Dim columnValuesArray() As Object = New Object() {Nothing, companyID, NAIC, Name}
            ' Assigning ItemArray checks types and MaxLength, so a NAIC longer than 100 characters
            ' or a Name longer than 250 throws before the row is added.
            rowNAICcodesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNAICcodesRow)
            Return rowNAICcodesRow
        End Function

        ''' <summary>
        ''' Returns Nothing when no row has that id. Rows.Find works only because Constraint1 makes
        ''' id the primary key.
        ''' </summary>
        Public Function FindByid(ByVal id As Integer) As NAICcodesRow
            ' The one-element key array matches the single-column primary key.
            Return CType(Me.Rows.Find(New Object() {id}), NAICcodesRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into a new instance created by CreateInstance, but it
        ''' does not set the typed column fields. InitVars must run, or the fields would stay
        ''' Nothing on the copy.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As NAICcodesDataTable = CType(MyBase.Clone, NAICcodesDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base Clone and Copy use this method so that they produce this typed table rather
        ''' than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New NAICcodesDataTable()
        End Function

        ''' <summary>
        ''' Looks up each column by name. A name that is not in Columns leaves its field as Nothing,
        ''' so column names here must match those in InitClass exactly.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columncompanyID = MyBase.Columns("companyID")
            Me.columnNAIC = MyBase.Columns("NAIC")
            Me.columnName = MyBase.Columns("Name")
        End Sub

        ''' <summary>
        ''' Called only for a new, empty table. The order of the Columns.Add calls fixes the
        ''' ItemArray order that AddNAICcodesRow depends on.
        ''' </summary>
        Private Sub InitClass()
            Me.columnid = New DataColumn("id", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columncompanyID = New DataColumn("companyID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompanyID)
            Me.columnNAIC = New DataColumn("NAIC", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAIC)
            Me.columnName = New DataColumn("Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            ' The True argument makes this unique constraint the table's primary key, which is
            ' what FindByid searches.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnid}, True))
            ' id is numbered by the table, required and read-only. Callers therefore never supply
            ' it; they pass Nothing in its ItemArray slot.
            Me.columnid.AutoIncrement = True
            Me.columnid.AllowDBNull = False
            Me.columnid.ReadOnly = True
            Me.columnid.Unique = True
            ' These limits are enforced whenever a value is set, whether through ItemArray or
            ' through a single column.
            Me.columnNAIC.MaxLength = 100
            Me.columnName.MaxLength = 250
        End Sub

        ''' <summary>
        ''' Returns a detached row with the table's schema. It is not in Rows until it is passed to
        ''' AddNAICcodesRow(row).
        ''' </summary>
        Public Function NewNAICcodesRow() As NAICcodesRow
            Return CType(Me.NewRow, NAICcodesRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this method, so every row this table creates is a NAICcodesRow and
        ''' the CType casts elsewhere hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New NAICcodesRow(builder)
        End Function

        ''' <summary>
        ''' Lets the base class allocate arrays of the typed row class, for example for Select
        ''' results.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(NAICcodesRow)
        End Function

        ''' <summary>
        ''' Calling the base first means the standard RowChanged subscribers run before the typed
        ''' event fires.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' NAICcodesRowChangedEvent is the hidden delegate field that Visual Basic creates for
            ' the event. Testing it skips building event args when no handler is attached.
            If (Not (Me.NAICcodesRowChangedEvent) Is Nothing) Then
                RaiseEvent NAICcodesRowChanged(Me, New NAICcodesRowChangeEvent(CType(e.Row, NAICcodesRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before a change is committed, so an exception thrown by a handler can cancel the
        ''' change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NAICcodesRowChangingEvent) Is Nothing) Then
                RaiseEvent NAICcodesRowChanging(Me, New NAICcodesRowChangeEvent(CType(e.Row, NAICcodesRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' The event args carry the row, which is already in the Deleted state, so reading its
        ''' current values throws; only the Original version can be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NAICcodesRowDeletedEvent) Is Nothing) Then
                RaiseEvent NAICcodesRowDeleted(Me, New NAICcodesRowChangeEvent(CType(e.Row, NAICcodesRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires before the row is marked deleted, so handlers can still read its current values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NAICcodesRowDeletingEvent) Is Nothing) Then
                RaiseEvent NAICcodesRowDeleting(Me, New NAICcodesRowChangeEvent(CType(e.Row, NAICcodesRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row at once rather than marking it Deleted, so a later adapter
        ''' update will not delete it from the source database.
        ''' </summary>
        Public Sub RemoveNAICcodesRow(ByVal row As NAICcodesRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Describes the table to XML serialization as any number of elements from the XML Schema
        ''' namespace followed by at least one diffgram element. Fixed attributes name the dataset
        ''' namespace and the table type. As a side effect, it adds the dataset's schema to xs
        ''' unless an identical schema is already there.
        ''' </summary>
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A separate dataset instance is created only to read its Namespace and its
            ' serializable schema.
            Dim ds As ipmainDataSet = New ipmainDataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs of 0 and MaxOccurs of Decimal.MaxValue make the inline schema element
            ' optional and unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear at least once. No MaxOccurs is set, so the default
            ' of one applies.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "NAICcodesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Another schema with the same target namespace may be a copy of this dataset's
            ' schema, so each one is compared byte for byte before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1, and each candidate schema is
                    ' rewritten into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                        ' Clears s2 so that the previous candidate's bytes do not carry over.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Two serializations can only be identical if they have the same length,
                        ' so the byte walk is skipped otherwise.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Both streams advance one byte per step. The loop stops at the end of
                            ' s1, which means a full match, or at the first byte that differs.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end means the schema is already in xs, so the function
                            ' returns without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams, including on the early return inside
                    ' the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' No identical schema was found, so this dataset's schema is added before the type is
            ' returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class optionsDataTable
        Inherits TypedTableBase(Of optionsRow)

        ''' <summary>
        ''' Column fields are set by InitClass or InitVars and read by the matching properties. They
        ''' stay Nothing until one of those methods has run.
        ''' </summary>
        Private columnid As DataColumn

        Private columnenterInContact As DataColumn
        Private columnaskEnterInContact As DataColumn
        Private columnenterDownpayment As DataColumn
        Private columnenterMonthly As DataColumn
        Private columnmerlinShow As DataColumn
        Private columnmerlinHelpAll As DataColumn
        Private columnchangeRec As DataColumn
        Private columnallowVoid As DataColumn
        Private columnrecordCheck As DataColumn
        Private columnprintReceipt As DataColumn
        Private columnagentCopy As DataColumn
        Private columnsaveForm As DataColumn
        Private columnaddRem As DataColumn
        Private columnremDays As DataColumn
        Private columnscanFolder As DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            ' The table name is set before InitClass runs. BeginInit and EndInit bracket the
            ' column setup so that it is applied as one initialization.
            MyBase.New()
            Me.TableName = "options"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ' table's dataset. When they match, this table takes these values from whatever
            ' dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is a CultureInfo, so the two are compared by their string names rather than
            ' by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Deserialization restores the columns from info, and InitVars then points the typed
            ' fields at them.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property idColumn() As DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property enterInContactColumn() As DataColumn
            Get
                Return Me.columnenterInContact
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property askEnterInContactColumn() As DataColumn
            Get
                Return Me.columnaskEnterInContact
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property enterDownpaymentColumn() As DataColumn
            Get
                Return Me.columnenterDownpayment
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property enterMonthlyColumn() As DataColumn
            Get
                Return Me.columnenterMonthly
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property merlinShowColumn() As DataColumn
            Get
                Return Me.columnmerlinShow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property merlinHelpAllColumn() As DataColumn
            Get
                Return Me.columnmerlinHelpAll
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property changeRecColumn() As DataColumn
            Get
                Return Me.columnchangeRec
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property allowVoidColumn() As DataColumn
            Get
                Return Me.columnallowVoid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property recordCheckColumn() As DataColumn
            Get
                Return Me.columnrecordCheck
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property printReceiptColumn() As DataColumn
            Get
                Return Me.columnprintReceipt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property agentCopyColumn() As DataColumn
            Get
                Return Me.columnagentCopy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property saveFormColumn() As DataColumn
            Get
                Return Me.columnsaveForm
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property addRemColumn() As DataColumn
            Get
                Return Me.columnaddRem
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property remDaysColumn() As DataColumn
            Get
                Return Me.columnremDays
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property scanFolderColumn() As DataColumn
            Get
                Return Me.columnscanFolder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As optionsRow
            Get
                Return CType(Me.Rows(index), optionsRow)
            End Get
        End Property

        ''' <summary>
        ''' The typed row events for this table. Handlers use the optionsRowChangeEventHandler
        ''' signature, so they work with optionsRow values rather than plain DataRow objects.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event optionsRowChanging As optionsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event optionsRowChanged As optionsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event optionsRowDeleting As optionsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event optionsRowDeleted As optionsRowChangeEventHandler

    End Class

End Class
