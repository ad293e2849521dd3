Option Strict Off
Option Explicit On

Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class commercialCoverageDataTable
        Inherits Global.System.Data.TypedTableBase(Of commercialCoverageRow)

        Private columncommID As Global.System.Data.DataColumn

        Private columnclientID As Global.System.Data.DataColumn

        Private columnbusiness As Global.System.Data.DataColumn

        Private columntype As Global.System.Data.DataColumn

        Private columnbuilding As Global.System.Data.DataColumn

        Private columnbpp As Global.System.Data.DataColumn

        Private columnbusinc As Global.System.Data.DataColumn

        Private columnextraexp As Global.System.Data.DataColumn

        Private columngenagg As Global.System.Data.DataColumn

        Private columnproagg As Global.System.Data.DataColumn

        Private columnpersonal As Global.System.Data.DataColumn

        Private columneachocc As Global.System.Data.DataColumn

        Private columnfire As Global.System.Data.DataColumn

        Private columnmed As Global.System.Data.DataColumn

        Private columnpump As Global.System.Data.DataColumn

        Private columnsign As Global.System.Data.DataColumn

        Private columnloe As Global.System.Data.DataColumn

        Private columnyrBuilt As Global.System.Data.DataColumn

        Private columnsqft As Global.System.Data.DataColumn

        Private columnConst As Global.System.Data.DataColumn

        Private columnroof As Global.System.Data.DataColumn

        Private columnalarm As Global.System.Data.DataColumn

        Private columnannRec As Global.System.Data.DataColumn

        Private columnded As Global.System.Data.DataColumn

        Private columngl As Global.System.Data.DataColumn

        Private columnprop As Global.System.Data.DataColumn

        Private columnglass As Global.System.Data.DataColumn

        Private columnnumEmp As Global.System.Data.DataColumn

        Private columnpayroll As Global.System.Data.DataColumn

        Private columnownLease As Global.System.Data.DataColumn

        Private columnyrsBuss As Global.System.Data.DataColumn

        Private columnspcLic As Global.System.Data.DataColumn

        Private columncurIns As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columncommID = MyBase.Columns("commID")
            Me.columnclientID = MyBase.Columns("clientID")
            Me.columnbusiness = MyBase.Columns("business")
            Me.columntype = MyBase.Columns("type")
            Me.columnbuilding = MyBase.Columns("building")
            Me.columnbpp = MyBase.Columns("bpp")
            Me.columnbusinc = MyBase.Columns("businc")
            Me.columnextraexp = MyBase.Columns("extraexp")
            Me.columngenagg = MyBase.Columns("genagg")
            Me.columnproagg = MyBase.Columns("proagg")
            Me.columnpersonal = MyBase.Columns("personal")
            Me.columneachocc = MyBase.Columns("eachocc")
            Me.columnfire = MyBase.Columns("fire")
            Me.columnmed = MyBase.Columns("med")
            Me.columnpump = MyBase.Columns("pump")
            Me.columnsign = MyBase.Columns("sign")
            Me.columnloe = MyBase.Columns("loe")
            Me.columnyrBuilt = MyBase.Columns("yrBuilt")
            Me.columnsqft = MyBase.Columns("sqft")
            Me.columnConst = MyBase.Columns("Const")
            Me.columnroof = MyBase.Columns("roof")
            Me.columnalarm = MyBase.Columns("alarm")
            Me.columnannRec = MyBase.Columns("annRec")
            Me.columnded = MyBase.Columns("ded")
            Me.columngl = MyBase.Columns("gl")
            Me.columnprop = MyBase.Columns("prop")
            Me.columnglass = MyBase.Columns("glass")
            Me.columnnumEmp = MyBase.Columns("numEmp")
            Me.columnpayroll = MyBase.Columns("payroll")
            Me.columnownLease = MyBase.Columns("ownLease")
            Me.columnyrsBuss = MyBase.Columns("yrsBuss")
            Me.columnspcLic = MyBase.Columns("spcLic")
            Me.columncurIns = MyBase.Columns("curIns")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Private Sub InitClass()
            Me.columncommID = New Global.System.Data.DataColumn("commID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncommID)
            Me.columnclientID = New Global.System.Data.DataColumn("clientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclientID)
            Me.columnbusiness = New Global.System.Data.DataColumn("business", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbusiness)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.columnbuilding = New Global.System.Data.DataColumn("building", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbuilding)
            Me.columnbpp = New Global.System.Data.DataColumn("bpp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbpp)
            Me.columnbusinc = New Global.System.Data.DataColumn("businc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbusinc)
            Me.columnextraexp = New Global.System.Data.DataColumn("extraexp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnextraexp)
            Me.columngenagg = New Global.System.Data.DataColumn("genagg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngenagg)
            Me.columnproagg = New Global.System.Data.DataColumn("proagg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproagg)
            Me.columnpersonal = New Global.System.Data.DataColumn("personal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpersonal)
            Me.columneachocc = New Global.System.Data.DataColumn("eachocc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneachocc)
            Me.columnfire = New Global.System.Data.DataColumn("fire", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire)
            Me.columnmed = New Global.System.Data.DataColumn("med", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmed)
            Me.columnpump = New Global.System.Data.DataColumn("pump", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpump)
            Me.columnsign = New Global.System.Data.DataColumn("sign", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsign)
            Me.columnloe = New Global.System.Data.DataColumn("loe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloe)
            Me.columnyrBuilt = New Global.System.Data.DataColumn("yrBuilt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyrBuilt)
            Me.columnsqft = New Global.System.Data.DataColumn("sqft", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsqft)
            Me.columnConst = New Global.System.Data.DataColumn("Const", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnConst.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ConstColumn")
            Me.columnConst.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnConst")
            Me.columnConst.ExtendedProperties.Add("Generator_UserColumnName", "Const")
            MyBase.Columns.Add(Me.columnConst)
            Me.columnroof = New Global.System.Data.DataColumn("roof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroof)
            Me.columnalarm = New Global.System.Data.DataColumn("alarm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalarm)
            Me.columnannRec = New Global.System.Data.DataColumn("annRec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnannRec)
            Me.columnded = New Global.System.Data.DataColumn("ded", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnded)
            Me.columngl = New Global.System.Data.DataColumn("gl", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngl)
            Me.columnprop = New Global.System.Data.DataColumn("prop", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprop)
            Me.columnglass = New Global.System.Data.DataColumn("glass", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnglass)
            Me.columnnumEmp = New Global.System.Data.DataColumn("numEmp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumEmp)
            Me.columnpayroll = New Global.System.Data.DataColumn("payroll", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayroll)
            Me.columnownLease = New Global.System.Data.DataColumn("ownLease", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnownLease)
            Me.columnyrsBuss = New Global.System.Data.DataColumn("yrsBuss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyrsBuss)
            Me.columnspcLic = New Global.System.Data.DataColumn("spcLic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspcLic)
            Me.columncurIns = New Global.System.Data.DataColumn("curIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurIns)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncommID}, True))
            Me.columncommID.AutoIncrement = True
            Me.columncommID.AllowDBNull = False
            Me.columncommID.ReadOnly = True
            Me.columncommID.Unique = True
            Me.columnbusiness.MaxLength = 100
            Me.columntype.MaxLength = 50
            Me.columnyrBuilt.MaxLength = 10
            Me.columnsqft.MaxLength = 10
            Me.columnConst.MaxLength = 10
            Me.columnroof.MaxLength = 15
            Me.columnalarm.MaxLength = 10
            Me.columnnumEmp.MaxLength = 200
            Me.columnownLease.MaxLength = 200
            Me.columnyrsBuss.MaxLength = 200
            Me.columnspcLic.MaxLength = 200
            Me.columncurIns.MaxLength = 200
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Function NewcommercialCoverageRow() As commercialCoverageRow
            Return CType(Me.NewRow, commercialCoverageRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New commercialCoverageRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(commercialCoverageRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent commercialCoverageRowChanged(Me, New commercialCoverageRowChangeEvent(CType(e.Row, commercialCoverageRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent commercialCoverageRowChanging(Me, New commercialCoverageRowChangeEvent(CType(e.Row, commercialCoverageRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent commercialCoverageRowDeleted(Me, New commercialCoverageRowChangeEvent(CType(e.Row, commercialCoverageRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent commercialCoverageRowDeleting(Me, New commercialCoverageRowChangeEvent(CType(e.Row, commercialCoverageRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Sub RemovecommercialCoverageRow(ByVal row As commercialCoverageRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ipmainDataSet = New ipmainDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            attribute2.FixedValue = "commercialCoverageDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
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
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class CommFollowUpDataTable
        Inherits Global.System.Data.TypedTableBase(Of CommFollowUpRow)

        Private columnid As Global.System.Data.DataColumn

        Private columnFollowDate As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "CommFollowUp"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FollowDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFollowDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CommFollowUpRow
            Get
                Return CType(Me.Rows(index), CommFollowUpRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event CommFollowUpRowChanging As CommFollowUpRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event CommFollowUpRowChanged As CommFollowUpRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event CommFollowUpRowDeleting As CommFollowUpRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event CommFollowUpRowDeleted As CommFollowUpRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddCommFollowUpRow(ByVal row As CommFollowUpRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddCommFollowUpRow(ByVal FollowDate As Date) As CommFollowUpRow
            Dim rowCommFollowUpRow As CommFollowUpRow = CType(Me.NewRow, CommFollowUpRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FollowDate}
            rowCommFollowUpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCommFollowUpRow)
            Return rowCommFollowUpRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByid(ByVal id As Integer) As CommFollowUpRow
            Return CType(Me.Rows.Find(New Object() {id}), CommFollowUpRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CommFollowUpDataTable = CType(MyBase.Clone, CommFollowUpDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CommFollowUpDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnFollowDate = MyBase.Columns("FollowDate")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFollowDate = New Global.System.Data.DataColumn("FollowDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFollowDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, True))
            Me.columnid.AutoIncrement = True
            Me.columnid.AllowDBNull = False
            Me.columnid.ReadOnly = True
            Me.columnid.Unique = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewCommFollowUpRow() As CommFollowUpRow
            Return CType(Me.NewRow, CommFollowUpRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CommFollowUpRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CommFollowUpRow)
        End Function

    End Class

End Class
