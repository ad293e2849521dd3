Option Strict Off
Option Explicit On

Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class companyInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of companyInfoRow)
        
        Private columncompanyID As Global.System.Data.DataColumn
        
        Private columncoName As Global.System.Data.DataColumn
        
        Private columncoAddressLine1 As Global.System.Data.DataColumn
        
        Private columncoAddressLine2 As Global.System.Data.DataColumn
        
        Private columncoAddressCity As Global.System.Data.DataColumn
        
        Private columncoAddressState As Global.System.Data.DataColumn
        
        Private columncoAddressZip As Global.System.Data.DataColumn
        
        Private columncoPhone1 As Global.System.Data.DataColumn
        
        Private columncoPhone2 As Global.System.Data.DataColumn
        
        Private columncoFax As Global.System.Data.DataColumn
        
        Private columncoContact As Global.System.Data.DataColumn
        
        Private columncommissionPercent As Global.System.Data.DataColumn
        
        Private columncompanyNote As Global.System.Data.DataColumn
        
        Private columncoDirectDebit As Global.System.Data.DataColumn
        
        Private columnagencyCode As Global.System.Data.DataColumn
        
        Private columncoType As Global.System.Data.DataColumn
        
        Private columncommColl As Global.System.Data.DataColumn
        
        Private columncommBase As Global.System.Data.DataColumn
        
        Private columncoPayMethod As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnweb As Global.System.Data.DataColumn
        
        Private columncoEmail1 As Global.System.Data.DataColumn
        
        Private columncoWeb As Global.System.Data.DataColumn
        
        Private columnaaCoID As Global.System.Data.DataColumn
        
        Private columnMGA As Global.System.Data.DataColumn
        
        Private columnMemo As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event companyInfoRowChanging As companyInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event companyInfoRowChanged As companyInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event companyInfoRowDeleting As companyInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event companyInfoRowDeleted As companyInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddcompanyInfoRow(ByVal row As companyInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddcompanyInfoRow(ByVal coName As String, ByVal coAddressLine1 As String, ByVal coAddressLine2 As String, ByVal coAddressCity As String, ByVal coAddressState As String, ByVal coAddressZip As String, ByVal coPhone1 As String, ByVal coPhone2 As String, ByVal coFax As String, ByVal coContact As String, ByVal commissionPercent As Double, ByVal companyNote As String, ByVal coDirectDebit As Short, ByVal agencyCode As String, ByVal coType As String, ByVal commColl As Integer, ByVal commBase As Integer, ByVal coPayMethod As Integer, ByVal email As String, ByVal web As String, ByVal coEmail1 As String, ByVal coWeb As String, ByVal aaCoID As String, ByVal MGA As Short, ByVal Memo As String) As companyInfoRow
            Dim rowcompanyInfoRow As companyInfoRow = CType(Me.NewRow,companyInfoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, coName, coAddressLine1, coAddressLine2, coAddressCity, coAddressState, coAddressZip, coPhone1, coPhone2, coFax, coContact, commissionPercent, companyNote, coDirectDebit, agencyCode, coType, commColl, commBase, coPayMethod, email, web, coEmail1, coWeb, aaCoID, MGA, Memo}
            rowcompanyInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcompanyInfoRow)
            Return rowcompanyInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBycompanyID(ByVal companyID As Integer) As companyInfoRow
            Return CType(Me.Rows.Find(New Object() {companyID}),companyInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As companyInfoDataTable = CType(MyBase.Clone,companyInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New companyInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncompanyID = MyBase.Columns("companyID")
            Me.columncoName = MyBase.Columns("coName")
            Me.columncoAddressLine1 = MyBase.Columns("coAddressLine1")
            Me.columncoAddressLine2 = MyBase.Columns("coAddressLine2")
            Me.columncoAddressCity = MyBase.Columns("coAddressCity")
            Me.columncoAddressState = MyBase.Columns("coAddressState")
            Me.columncoAddressZip = MyBase.Columns("coAddressZip")
            Me.columncoPhone1 = MyBase.Columns("coPhone1")
            Me.columncoPhone2 = MyBase.Columns("coPhone2")
            Me.columncoFax = MyBase.Columns("coFax")
            Me.columncoContact = MyBase.Columns("coContact")
            Me.columncommissionPercent = MyBase.Columns("commissionPercent")
            Me.columncompanyNote = MyBase.Columns("companyNote")
            Me.columncoDirectDebit = MyBase.Columns("coDirectDebit")
            Me.columnagencyCode = MyBase.Columns("agencyCode")
            Me.columncoType = MyBase.Columns("coType")
            Me.columncommColl = MyBase.Columns("commColl")
            Me.columncommBase = MyBase.Columns("commBase")
            Me.columncoPayMethod = MyBase.Columns("coPayMethod")
            Me.columnemail = MyBase.Columns("email")
            Me.columnweb = MyBase.Columns("web")
            Me.columncoEmail1 = MyBase.Columns("coEmail1")
            Me.columncoWeb = MyBase.Columns("coWeb")
            Me.columnaaCoID = MyBase.Columns("aaCoID")
            Me.columnMGA = MyBase.Columns("MGA")
            Me.columnMemo = MyBase.Columns("Memo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columncompanyID = New Global.System.Data.DataColumn("companyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompanyID)
            Me.columncoName = New Global.System.Data.DataColumn("coName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoName)
            Me.columncoAddressLine1 = New Global.System.Data.DataColumn("coAddressLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoAddressLine1)
            Me.columncoAddressLine2 = New Global.System.Data.DataColumn("coAddressLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoAddressLine2)
            Me.columncoAddressCity = New Global.System.Data.DataColumn("coAddressCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoAddressCity)
            Me.columncoAddressState = New Global.System.Data.DataColumn("coAddressState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoAddressState)
            Me.columncoAddressZip = New Global.System.Data.DataColumn("coAddressZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoAddressZip)
            Me.columncoPhone1 = New Global.System.Data.DataColumn("coPhone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoPhone1)
            Me.columncoPhone2 = New Global.System.Data.DataColumn("coPhone2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoPhone2)
            Me.columncoFax = New Global.System.Data.DataColumn("coFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoFax)
            Me.columncoContact = New Global.System.Data.DataColumn("coContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoContact)
            Me.columncommissionPercent = New Global.System.Data.DataColumn("commissionPercent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncommissionPercent)
            Me.columncompanyNote = New Global.System.Data.DataColumn("companyNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompanyNote)
            Me.columncoDirectDebit = New Global.System.Data.DataColumn("coDirectDebit", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoDirectDebit)
            Me.columnagencyCode = New Global.System.Data.DataColumn("agencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagencyCode)
            Me.columncoType = New Global.System.Data.DataColumn("coType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoType)
            Me.columncommColl = New Global.System.Data.DataColumn("commColl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncommColl)
            Me.columncommBase = New Global.System.Data.DataColumn("commBase", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncommBase)
            Me.columncoPayMethod = New Global.System.Data.DataColumn("coPayMethod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoPayMethod)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnweb = New Global.System.Data.DataColumn("web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb)
            Me.columncoEmail1 = New Global.System.Data.DataColumn("coEmail1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoEmail1)
            Me.columncoWeb = New Global.System.Data.DataColumn("coWeb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoWeb)
            Me.columnaaCoID = New Global.System.Data.DataColumn("aaCoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaaCoID)
            Me.columnMGA = New Global.System.Data.DataColumn("MGA", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMGA)
            Me.columnMemo = New Global.System.Data.DataColumn("Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncompanyID}, true))
            Me.columncompanyID.AutoIncrement = true
            Me.columncompanyID.AllowDBNull = false
            Me.columncompanyID.ReadOnly = true
            Me.columncompanyID.Unique = true
            Me.columncoName.MaxLength = 50
            Me.columncoAddressLine1.MaxLength = 50
            Me.columncoAddressLine2.MaxLength = 50
            Me.columncoAddressCity.MaxLength = 1073741823
            Me.columncoAddressState.MaxLength = 10
            Me.columncoAddressZip.MaxLength = 10
            Me.columncoPhone1.MaxLength = 20
            Me.columncoPhone2.MaxLength = 20
            Me.columncoFax.MaxLength = 20
            Me.columncoContact.MaxLength = 25
            Me.columncompanyNote.MaxLength = 100
            Me.columnagencyCode.MaxLength = 50
            Me.columncoType.MaxLength = 50
            Me.columnemail.MaxLength = 100
            Me.columnweb.MaxLength = 100
            Me.columncoEmail1.MaxLength = 100
            Me.columncoWeb.MaxLength = 100
            Me.columnaaCoID.MaxLength = 10
            Me.columnMemo.MaxLength = 1073741823
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewcompanyInfoRow() As companyInfoRow
            Return CType(Me.NewRow,companyInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New companyInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(companyInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.companyInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent companyInfoRowChanged(Me, New companyInfoRowChangeEvent(CType(e.Row,companyInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.companyInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent companyInfoRowChanging(Me, New companyInfoRowChangeEvent(CType(e.Row,companyInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.companyInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent companyInfoRowDeleted(Me, New companyInfoRowChangeEvent(CType(e.Row,companyInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.companyInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent companyInfoRowDeleting(Me, New companyInfoRowChangeEvent(CType(e.Row,companyInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovecompanyInfoRow(ByVal row As companyInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            attribute2.FixedValue = "companyInfoDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class contactCategoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of contactCategoryRow)
        
        Private columncatID As Global.System.Data.DataColumn
        
        Private columncontactCategory As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "contactCategory"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property catIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property contactCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontactCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As contactCategoryRow
            Get
                Return CType(Me.Rows(index),contactCategoryRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event contactCategoryRowChanging As contactCategoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event contactCategoryRowChanged As contactCategoryRowChangeEventHandler
        
    End Class
    
End Class
