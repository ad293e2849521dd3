' Defines two typed tables inside the ipmainDataSet class: a contacts table with sixteen columns
' keyed by contactID, and a Coverages table with an auto-numbered id and a cov text column. Each
' table builds its columns once in InitClass, and InitVars later re-points the cached column
' fields at columns that already exist, after deserialization or cloning. Rows are made through
' NewRowFromBuilder, so every row the tables hand out is of their own row type. Each base row
' notification is passed on as a typed event only when a handler is attached. The contacts table
' also supplies an XML schema type that adds the dataset schema to a schema set only when no
' byte-identical copy is already there.
Imports System.Data.SqlClient


Partial Class ipmainDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class contactsDataTable
        Inherits Global.System.Data.TypedTableBase(Of contactsRow)

        ''' <summary>
        ''' Looks up each column by name in the existing Columns collection and stores it in its
        ''' field; a name that is not present leaves that field Nothing, because the string indexer
        ''' of the collection returns Nothing rather than throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub InitVars()
            Me.columncontactID = MyBase.Columns("contactID")
            Me.columncontactName = MyBase.Columns("contactName")
            Me.columncontactAdd = MyBase.Columns("contactAdd")
            Me.columncontactCity = MyBase.Columns("contactCity")
            Me.columncontactState = MyBase.Columns("contactState")
            Me.columncontactZip = MyBase.Columns("contactZip")
            Me.columncontactPhone1 = MyBase.Columns("contactPhone1")
            Me.columncontactPhone2 = MyBase.Columns("contactPhone2")
            Me.columncontactWork = MyBase.Columns("contactWork")
            Me.columncontactCell = MyBase.Columns("contactCell")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columncontactEmail1 = MyBase.Columns("contactEmail1")
            Me.columncontactWeb = MyBase.Columns("contactWeb")
            Me.columncontactEmail2 = MyBase.Columns("contactEmail2")
            Me.columncontactNotes = MyBase.Columns("contactNotes")
            Me.columncCategory = MyBase.Columns("cCategory")
        End Sub

        ''' <summary>
        ''' Creates the sixteen contacts columns and adds them in a fixed order; that order sets
        ''' each column's position in a row's ItemArray, so reordering these lines shifts every
        ''' positional value array used with this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitClass()
            Me.columncontactID = New Global.System.Data.DataColumn("contactID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactID)
            Me.columncontactName = New Global.System.Data.DataColumn("contactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactName)
            Me.columncontactAdd = New Global.System.Data.DataColumn("contactAdd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactAdd)
            Me.columncontactCity = New Global.System.Data.DataColumn("contactCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactCity)
            Me.columncontactState = New Global.System.Data.DataColumn("contactState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactState)
            Me.columncontactZip = New Global.System.Data.DataColumn("contactZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactZip)
            Me.columncontactPhone1 = New Global.System.Data.DataColumn("contactPhone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactPhone1)
            Me.columncontactPhone2 = New Global.System.Data.DataColumn("contactPhone2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactPhone2)
            Me.columncontactWork = New Global.System.Data.DataColumn("contactWork", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactWork)
            Me.columncontactCell = New Global.System.Data.DataColumn("contactCell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactCell)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columncontactEmail1 = New Global.System.Data.DataColumn("contactEmail1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactEmail1)
            Me.columncontactWeb = New Global.System.Data.DataColumn("contactWeb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactWeb)
            Me.columncontactEmail2 = New Global.System.Data.DataColumn("contactEmail2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactEmail2)
            Me.columncontactNotes = New Global.System.Data.DataColumn("contactNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactNotes)
            Me.columncCategory = New Global.System.Data.DataColumn("cCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncCategory)
            ' Passing True makes the unique constraint on contactID the primary key, which is what
            ' Rows.Find searches on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncontactID}, True))
            ' With AutoIncrement, NewRow fills contactID itself, and ReadOnly rejects any later
            ' change to it once the row is in the table, so callers never supply ids.
            Me.columncontactID.AutoIncrement = True
            Me.columncontactID.AllowDBNull = False
            Me.columncontactID.ReadOnly = True
            Me.columncontactID.Unique = True
            ' String columns reject longer values: setting contactName to a 51-character string
            ' throws an ArgumentException instead of cutting it to 50.
            Me.columncontactName.MaxLength = 50
            Me.columncontactAdd.MaxLength = 50
            Me.columncontactCity.MaxLength = 25
            Me.columncontactState.MaxLength = 10
            Me.columncontactZip.MaxLength = 15
            Me.columncontactPhone1.MaxLength = 20
            Me.columncontactPhone2.MaxLength = 20
            Me.columncontactWork.MaxLength = 20
            Me.columncontactCell.MaxLength = 20
            Me.columnCategory.MaxLength = 50
            Me.columncontactEmail1.MaxLength = 100
            Me.columncontactWeb.MaxLength = 100
            Me.columncontactEmail2.MaxLength = 100
            ' contactNotes gets a far larger limit than any other column in this table, so long
            ' notes pass where the other columns would throw.
            Me.columncontactNotes.MaxLength = 1073741823
            Me.columncCategory.MaxLength = 100
        End Sub

        ''' <summary>
        ''' NewRow goes through the NewRowFromBuilder override, so the cast always succeeds; the row
        ''' is detached and still has to be added before it belongs to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function NewcontactsRow() As contactsRow
            Return CType(Me.NewRow, contactsRow)
        End Function

        ''' <summary>
        ''' The base table calls this for each new row, so every row in this table is a contactsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New contactsRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class this table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(contactsRow)
        End Function

        ''' <summary>
        ''' Lets the base class do its own work first, then passes the change on as a typed event;
        ''' contactsRowChangedEvent is the handler field behind the event and is Nothing while no
        ''' one listens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.contactsRowChangedEvent) Is Nothing) Then
                RaiseEvent contactsRowChanged(Me, New contactsRowChangeEvent(CType(e.Row, contactsRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same forwarding as OnRowChanged, but it runs before the change takes effect, so a
        ''' handler that throws here stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.contactsRowChangingEvent) Is Nothing) Then
                RaiseEvent contactsRowChanging(Me, New contactsRowChangeEvent(CType(e.Row, contactsRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Forwards the notice that a row has been marked deleted, with the typed row and its
        ''' action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.contactsRowDeletedEvent) Is Nothing) Then
                RaiseEvent contactsRowDeleted(Me, New contactsRowChangeEvent(CType(e.Row, contactsRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Forwards the notice before deletion, so a handler can still read the row's current
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.contactsRowDeletingEvent) Is Nothing) Then
                RaiseEvent contactsRowDeleting(Me, New contactsRowChangeEvent(CType(e.Row, contactsRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no delete is left pending for a later database update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub RemovecontactsRow(ByVal row As contactsRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the XML schema type for this table, made of a sequence of open wildcard elements
        ''' plus two fixed attributes, and makes sure the dataset's own schema is in the given set
        ''' without adding an identical copy twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ipmainDataSet = New ipmainDataSet()
            ' The first wildcard allows zero or more elements from the XML Schema namespace,
            ' checked only where a definition is known (Lax).
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the diffgram namespace, since
            ' MaxOccurs keeps its default of one.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attributes record the dataset namespace and the table type name, so a
            ' reader of the schema can tell which typed table it describes.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "contactsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' When the set already holds schemas for the same target namespace, each one is
            ' written to a stream and compared byte for byte with this dataset's schema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each write so that the bytes from an earlier
                        ' candidate schema never stay in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The lengths must match first; the inner loop then reads both streams in
                        ' step until the end or the first differing byte. Example: with two
                        ' 100-byte schemas that differ at byte 40, the loop stops with Position at
                        ' 41, not 100, so the next candidate is tried.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already in the set and the type is returned without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return on a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no schema with this target namespace exists, or when none of them
            ' matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    <Global.System.Serializable(),
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class CoveragesDataTable
        Inherits Global.System.Data.TypedTableBase(Of CoveragesRow)

        ''' <summary>
        ''' Holds the id column after InitClass or InitVars runs; idColumn returns it directly.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn

        ''' <summary>
        ''' Holds the cov column in the same way for covColumn.
        ''' </summary>
        Private columncov As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name and builds the columns between BeginInit and EndInit, so the
        ''' constraint and column settings in InitClass take effect together when EndInit is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "Coverages"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies settings from another table, but only the ones that differ from that table's
        ''' DataSet, so all other settings follow whichever dataset this table ends up in. It
        ''' creates no columns, so the column fields stay unset here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' table.DataSet must not be Nothing; the comparisons read properties from it and would
            ' throw a NullReferenceException on a table that is not in a dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' binds the fields to them; without it idColumn and covColumn would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Returns the cached field, so it is only valid after InitClass or InitVars has set it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property covColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncov
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted that have not yet been accepted, so it can be
        ''' larger than the number of live rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at that position; an index outside 0 to Count minus 1 throws an exception
        ''' from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As CoveragesRow
            Get
                Return CType(Me.Rows(index), CoveragesRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised by OnRowChanging before a change is committed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event CoveragesRowChanging As CoveragesRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowChanged after a change has been applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event CoveragesRowChanged As CoveragesRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowDeleting before a row is marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event CoveragesRowDeleting As CoveragesRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowDeleted after a row is marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event CoveragesRowDeleted As CoveragesRowChangeEventHandler

        ''' <summary>
        ''' Adds a row that was built earlier; it must be a detached row created by this table, such
        ''' as one from NewCoveragesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Sub AddCoveragesRow(ByVal row As CoveragesRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call and returns it. Nothing in the id slot of the
        ''' value array leaves that column untouched, so the auto-increment value that NewRow gave
        ''' the row stays in place. Example: on a new, empty table the first call gets id 0 and the
        ''' next gets 1, because the seed and step keep their defaults of 0 and 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Function AddCoveragesRow(ByVal cov As String) As CoveragesRow
            Dim rowCoveragesRow As CoveragesRow = CType(Me.NewRow, CoveragesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cov}
            rowCoveragesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCoveragesRow)
            Return rowCoveragesRow
        End Function

        ''' <summary>
        ''' Searches on the primary key set up in InitClass and returns Nothing when no row has that
        ''' id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function FindByid(ByVal id As Integer) As CoveragesRow
            Return CType(Me.Rows.Find(New Object() {id}), CoveragesRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into a new instance; InitVars then binds the copy's
        ''' fields to its own columns, so the copy's accessors do not point at the columns of the
        ''' original table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CoveragesDataTable = CType(MyBase.Clone, CoveragesDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base table calls this when it needs a new empty table of the same type, as Clone
        ''' does above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CoveragesDataTable()
        End Function

        ''' <summary>
        ''' Re-binds the two column fields by name; an "id" or "cov" column that is not present
        ''' leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columncov = MyBase.Columns("cov")
        End Sub

        ''' <summary>
        ''' Creates the two columns in this order, id first and cov second, which is the order the
        ''' value array in AddCoveragesRow(String) relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columncov = New Global.System.Data.DataColumn("cov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncov)
            ' True makes this unique constraint the primary key, which FindByid depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, True))
            ' id is filled automatically, cannot be null, and cannot be changed once the row is in
            ' the table, so callers supply only cov.
            Me.columnid.AutoIncrement = True
            Me.columnid.AllowDBNull = False
            Me.columnid.ReadOnly = True
            Me.columnid.Unique = True
            ' A cov value longer than 255 characters throws when set, instead of being cut short.
            Me.columncov.MaxLength = 255
        End Sub

        ''' <summary>
        ''' Returns a detached row of the right type; it joins the table only through
        ''' AddCoveragesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function NewCoveragesRow() As CoveragesRow
            Return CType(Me.NewRow, CoveragesRow)
        End Function

        ''' <summary>
        ''' Makes every row this table creates a CoveragesRow, which the casts in Item and
        ''' NewCoveragesRow rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CoveragesRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class this table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CoveragesRow)
        End Function

        ''' <summary>
        ''' Base processing runs first, then the typed event is raised only if a handler is
        ''' attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CoveragesRowChangedEvent) Is Nothing) Then
                RaiseEvent CoveragesRowChanged(Me, New CoveragesRowChangeEvent(CType(e.Row, CoveragesRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before the change takes effect, so an exception thrown by a handler stops the
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CoveragesRowChangingEvent) Is Nothing) Then
                RaiseEvent CoveragesRowChanging(Me, New CoveragesRowChangeEvent(CType(e.Row, CoveragesRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Forwards the notice that a row has been marked deleted, with the typed row and its
        ''' action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CoveragesRowDeletedEvent) Is Nothing) Then
                RaiseEvent CoveragesRowDeleted(Me, New CoveragesRowChangeEvent(CType(e.Row, CoveragesRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Forwards the notice before deletion, while the row still holds its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CoveragesRowDeletingEvent) Is Nothing) Then
                RaiseEvent CoveragesRowDeleting(Me, New CoveragesRowChangeEvent(CType(e.Row, CoveragesRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Takes the row out of the collection at once, so unlike Delete it leaves no pending
        ''' deletion for a later database update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub RemoveCoveragesRow(ByVal row As CoveragesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class


End Class
