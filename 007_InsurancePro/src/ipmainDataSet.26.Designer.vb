Option Strict Off
Option Explicit On

Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paymentInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of paymentInfoRow)
        
        Private columnPaymentID As Global.System.Data.DataColumn
        
        Private columnClientID As Global.System.Data.DataColumn
        
        Private columnCompanyID As Global.System.Data.DataColumn
        
        Private columnAgentID As Global.System.Data.DataColumn
        
        Private columnpayDate As Global.System.Data.DataColumn
        
        Private columnpayType As Global.System.Data.DataColumn
        
        Private columnpayName As Global.System.Data.DataColumn
        
        Private columnpayMethod As Global.System.Data.DataColumn
        
        Private columnpayAmount As Global.System.Data.DataColumn
        
        Private columnpayFee As Global.System.Data.DataColumn
        
        Private columnpayTotal As Global.System.Data.DataColumn
        
        Private columnpayPaid As Global.System.Data.DataColumn
        
        Private columnpayBalance As Global.System.Data.DataColumn
        
        Private columnpayNotes As Global.System.Data.DataColumn
        
        Private columnvoid As Global.System.Data.DataColumn
        
        Private columncheckNum As Global.System.Data.DataColumn
        
        Private columnrecCheck As Global.System.Data.DataColumn
        
        Private columnrecConfirm As Global.System.Data.DataColumn
        
        Private columnagencyID As Global.System.Data.DataColumn
        
        Private columnnsf As Global.System.Data.DataColumn
        
        Private columnsentCo As Global.System.Data.DataColumn
        
        Private columnqbExport As Global.System.Data.DataColumn
        
        Private columnbankID As Global.System.Data.DataColumn
        
        Private columnchkNum2 As Global.System.Data.DataColumn
        
        Private columncash As Global.System.Data.DataColumn
        
        Private columncheck1 As Global.System.Data.DataColumn
        
        Private columncheck2 As Global.System.Data.DataColumn
        
        Private columncard As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event paymentInfoRowDeleting As paymentInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event paymentInfoRowDeleted As paymentInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddpaymentInfoRow(ByVal row As paymentInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddpaymentInfoRow(ByVal ClientID As Integer, ByVal CompanyID As Integer, ByVal AgentID As Integer, ByVal payDate As Date, ByVal payType As String, ByVal payName As String, ByVal payMethod As String, ByVal payAmount As Decimal, ByVal payFee As Decimal, ByVal payTotal As Decimal, ByVal payPaid As Decimal, ByVal payBalance As Decimal, ByVal payNotes As String, ByVal void As Short, ByVal checkNum As String, ByVal recCheck As Short, ByVal recConfirm As Short, ByVal agencyID As Integer, ByVal nsf As Short, ByVal sentCo As Short, ByVal qbExport As Short, ByVal bankID As Integer, ByVal chkNum2 As String, ByVal cash As Decimal, ByVal check1 As Decimal, ByVal check2 As Decimal, ByVal card As Decimal) As paymentInfoRow
            Dim rowpaymentInfoRow As paymentInfoRow = CType(Me.NewRow,paymentInfoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ClientID, CompanyID, AgentID, payDate, payType, payName, payMethod, payAmount, payFee, payTotal, payPaid, payBalance, payNotes, void, checkNum, recCheck, recConfirm, agencyID, nsf, sentCo, qbExport, bankID, chkNum2, cash, check1, check2, card}
            rowpaymentInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpaymentInfoRow)
            Return rowpaymentInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPaymentID(ByVal PaymentID As Integer) As paymentInfoRow
            Return CType(Me.Rows.Find(New Object() {PaymentID}),paymentInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As paymentInfoDataTable = CType(MyBase.Clone,paymentInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New paymentInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPaymentID = MyBase.Columns("PaymentID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnCompanyID = MyBase.Columns("CompanyID")
            Me.columnAgentID = MyBase.Columns("AgentID")
            Me.columnpayDate = MyBase.Columns("payDate")
            Me.columnpayType = MyBase.Columns("payType")
            Me.columnpayName = MyBase.Columns("payName")
            Me.columnpayMethod = MyBase.Columns("payMethod")
            Me.columnpayAmount = MyBase.Columns("payAmount")
            Me.columnpayFee = MyBase.Columns("payFee")
            Me.columnpayTotal = MyBase.Columns("payTotal")
            Me.columnpayPaid = MyBase.Columns("payPaid")
            Me.columnpayBalance = MyBase.Columns("payBalance")
            Me.columnpayNotes = MyBase.Columns("payNotes")
            Me.columnvoid = MyBase.Columns("void")
            Me.columncheckNum = MyBase.Columns("checkNum")
            Me.columnrecCheck = MyBase.Columns("recCheck")
            Me.columnrecConfirm = MyBase.Columns("recConfirm")
            Me.columnagencyID = MyBase.Columns("agencyID")
            Me.columnnsf = MyBase.Columns("nsf")
            Me.columnsentCo = MyBase.Columns("sentCo")
            Me.columnqbExport = MyBase.Columns("qbExport")
            Me.columnbankID = MyBase.Columns("bankID")
            Me.columnchkNum2 = MyBase.Columns("chkNum2")
            Me.columncash = MyBase.Columns("cash")
            Me.columncheck1 = MyBase.Columns("check1")
            Me.columncheck2 = MyBase.Columns("check2")
            Me.columncard = MyBase.Columns("card")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPaymentID = New Global.System.Data.DataColumn("PaymentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentID)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnCompanyID = New Global.System.Data.DataColumn("CompanyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyID)
            Me.columnAgentID = New Global.System.Data.DataColumn("AgentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentID)
            Me.columnpayDate = New Global.System.Data.DataColumn("payDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayDate)
            Me.columnpayType = New Global.System.Data.DataColumn("payType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayType)
            Me.columnpayName = New Global.System.Data.DataColumn("payName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayName)
            Me.columnpayMethod = New Global.System.Data.DataColumn("payMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayMethod)
            Me.columnpayAmount = New Global.System.Data.DataColumn("payAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayAmount)
            Me.columnpayFee = New Global.System.Data.DataColumn("payFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayFee)
            Me.columnpayTotal = New Global.System.Data.DataColumn("payTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayTotal)
            Me.columnpayPaid = New Global.System.Data.DataColumn("payPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayPaid)
            Me.columnpayBalance = New Global.System.Data.DataColumn("payBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayBalance)
            Me.columnpayNotes = New Global.System.Data.DataColumn("payNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayNotes)
            Me.columnvoid = New Global.System.Data.DataColumn("void", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoid)
            Me.columncheckNum = New Global.System.Data.DataColumn("checkNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncheckNum)
            Me.columnrecCheck = New Global.System.Data.DataColumn("recCheck", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecCheck)
            Me.columnrecConfirm = New Global.System.Data.DataColumn("recConfirm", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecConfirm)
            Me.columnagencyID = New Global.System.Data.DataColumn("agencyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagencyID)
            Me.columnnsf = New Global.System.Data.DataColumn("nsf", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnsf)
            Me.columnsentCo = New Global.System.Data.DataColumn("sentCo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsentCo)
            Me.columnqbExport = New Global.System.Data.DataColumn("qbExport", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqbExport)
            Me.columnbankID = New Global.System.Data.DataColumn("bankID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankID)
            Me.columnchkNum2 = New Global.System.Data.DataColumn("chkNum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkNum2)
            Me.columncash = New Global.System.Data.DataColumn("cash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncash)
            Me.columncheck1 = New Global.System.Data.DataColumn("check1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncheck1)
            Me.columncheck2 = New Global.System.Data.DataColumn("check2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncheck2)
            Me.columncard = New Global.System.Data.DataColumn("card", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncard)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPaymentID}, true))
            Me.columnPaymentID.AutoIncrement = true
            Me.columnPaymentID.AllowDBNull = false
            Me.columnPaymentID.ReadOnly = true
            Me.columnPaymentID.Unique = true
            Me.columnpayType.MaxLength = 20
            Me.columnpayName.MaxLength = 100
            Me.columnpayMethod.MaxLength = 20
            Me.columnpayNotes.MaxLength = 255
            Me.columncheckNum.MaxLength = 10
            Me.columnchkNum2.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewpaymentInfoRow() As paymentInfoRow
            Return CType(Me.NewRow,paymentInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New paymentInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(paymentInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent paymentInfoRowChanged(Me, New paymentInfoRowChangeEvent(CType(e.Row,paymentInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent paymentInfoRowChanging(Me, New paymentInfoRowChangeEvent(CType(e.Row,paymentInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent paymentInfoRowDeleted(Me, New paymentInfoRowChangeEvent(CType(e.Row,paymentInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent paymentInfoRowDeleting(Me, New paymentInfoRowChangeEvent(CType(e.Row,paymentInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovepaymentInfoRow(ByVal row As paymentInfoRow)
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
            attribute2.FixedValue = "paymentInfoDataTable"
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
    Partial Public Class policyCovDataTable
        Inherits Global.System.Data.TypedTableBase(Of policyCovRow)
        
        Private columncovID As Global.System.Data.DataColumn
        
        Private columnclientID As Global.System.Data.DataColumn
        
        Private columnCoverage As Global.System.Data.DataColumn
        
        Private columnValue As Global.System.Data.DataColumn
        
        Private columnFieldID As Global.System.Data.DataColumn
        
        Private columnIndex As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "policyCov"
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
        Public ReadOnly Property covIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncovID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property clientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoverage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FieldIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndex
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As policyCovRow
            Get
                Return CType(Me.Rows(index),policyCovRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event policyCovRowChanging As policyCovRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event policyCovRowChanged As policyCovRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event policyCovRowDeleting As policyCovRowChangeEventHandler
        
    End Class
    
End Class
