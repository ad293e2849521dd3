Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class checkSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of checkSettingsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columndateTop = New Global.System.Data.DataColumn("dateTop", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateTop)
            Me.columndateLeft = New Global.System.Data.DataColumn("dateLeft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateLeft)
            Me.columnpayeeTop = New Global.System.Data.DataColumn("payeeTop", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayeeTop)
            Me.columnpayeeLeft = New Global.System.Data.DataColumn("payeeLeft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayeeLeft)
            Me.columnnamountTop = New Global.System.Data.DataColumn("namountTop", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnamountTop)
            Me.columnnamountLeft = New Global.System.Data.DataColumn("namountLeft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnamountLeft)
            Me.columnwamountTop = New Global.System.Data.DataColumn("wamountTop", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwamountTop)
            Me.columnwamountLeft = New Global.System.Data.DataColumn("wamountLeft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwamountLeft)
            Me.columnmemoTop = New Global.System.Data.DataColumn("memoTop", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmemoTop)
            Me.columnmemoLeft = New Global.System.Data.DataColumn("memoLeft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmemoLeft)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewcheckSettingsRow() As checkSettingsRow
            Return CType(Me.NewRow,checkSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New checkSettingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(checkSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent checkSettingsRowChanged(Me, New checkSettingsRowChangeEvent(CType(e.Row,checkSettingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent checkSettingsRowChanging(Me, New checkSettingsRowChangeEvent(CType(e.Row,checkSettingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent checkSettingsRowDeleted(Me, New checkSettingsRowChangeEvent(CType(e.Row,checkSettingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent checkSettingsRowDeleting(Me, New checkSettingsRowChangeEvent(CType(e.Row,checkSettingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovecheckSettingsRow(ByVal row As checkSettingsRow)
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
            attribute2.FixedValue = "checkSettingsDataTable"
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
    Partial Public Class clientInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of clientInfoRow)
        
        Private columnclientID As Global.System.Data.DataColumn
        
        Private columnpolicyEffDate As Global.System.Data.DataColumn
        
        Private columnpolicyTerm As Global.System.Data.DataColumn
        
        Private columnpolicyTermIndex As Global.System.Data.DataColumn
        
        Private columnpolicyExpDate As Global.System.Data.DataColumn
        
        Private columnpolicyRenDate As Global.System.Data.DataColumn
        
        Private columnpolicyType As Global.System.Data.DataColumn
        
        Private columnpolicyTypeIndex As Global.System.Data.DataColumn
        
        Private columnapplicantName As Global.System.Data.DataColumn
        
        Private columnaddressStreet As Global.System.Data.DataColumn
        
        Private columnaddressCity As Global.System.Data.DataColumn
        
        Private columnaddressState As Global.System.Data.DataColumn
        
        Private columnaddressZip As Global.System.Data.DataColumn
        
        Private columnhomePhone As Global.System.Data.DataColumn
        
        Private columnworkPhone As Global.System.Data.DataColumn
        
        Private columnownHome As Global.System.Data.DataColumn
        
        Private columnpriorInsurance As Global.System.Data.DataColumn
        
        Private columnpriorMarket As Global.System.Data.DataColumn
        
        Private columnpriorMarketIndex As Global.System.Data.DataColumn
        
        Private columnpriorLapse As Global.System.Data.DataColumn
        
        Private columnpriorLapseIndex As Global.System.Data.DataColumn
        
        Private columnnumDrivers As Global.System.Data.DataColumn
        
        Private columnnumVeh As Global.System.Data.DataColumn
        
        Private columnfName1 As Global.System.Data.DataColumn
        
        Private columnlName1 As Global.System.Data.DataColumn
        
        Private columndob1 As Global.System.Data.DataColumn
        
        Private columngender1 As Global.System.Data.DataColumn
        
        Private columngender1index As Global.System.Data.DataColumn
        
        Private columnmarried1 As Global.System.Data.DataColumn
        
        Private columnmarried1index As Global.System.Data.DataColumn
        
        Private columnrelation1 As Global.System.Data.DataColumn
        
        Private columnrelation1index As Global.System.Data.DataColumn
        
        Private columndl1 As Global.System.Data.DataColumn
        
        Private columndlstate1 As Global.System.Data.DataColumn
        
        Private columndlyear1 As Global.System.Data.DataColumn
        
        Private columnssn1 As Global.System.Data.DataColumn
        
        Private columnfName2 As Global.System.Data.DataColumn
        
        Private columnlName2 As Global.System.Data.DataColumn
        
        Private columndob2 As Global.System.Data.DataColumn
        
        Private columngender2 As Global.System.Data.DataColumn
        
        Private columnmarried2 As Global.System.Data.DataColumn
        
        Private columnrelation2 As Global.System.Data.DataColumn
        
        Private columngender2index As Global.System.Data.DataColumn
        
        Private columnmarried2index As Global.System.Data.DataColumn
        
        Private columnrelation2index As Global.System.Data.DataColumn
        
        Private columndl2 As Global.System.Data.DataColumn
        
        Private columndlstate2 As Global.System.Data.DataColumn
        
        Private columndlyear2 As Global.System.Data.DataColumn
        
        Private columnssn2 As Global.System.Data.DataColumn
        
        Private columnfName3 As Global.System.Data.DataColumn
        
        Private columnlName3 As Global.System.Data.DataColumn
        
        Private columndob3 As Global.System.Data.DataColumn
        
        Private columngender3 As Global.System.Data.DataColumn
        
        Private columnmarried3 As Global.System.Data.DataColumn
        
        Private columnrelation3 As Global.System.Data.DataColumn
        
        Private columngender3index As Global.System.Data.DataColumn
        
        Private columnmarried3index As Global.System.Data.DataColumn
        
        Private columnrelation3index As Global.System.Data.DataColumn
        
        Private columndl3 As Global.System.Data.DataColumn
        
        Private columndlstate3 As Global.System.Data.DataColumn
        
        Private columndlyear3 As Global.System.Data.DataColumn
        
        Private columnssn3 As Global.System.Data.DataColumn
        
        Private columnfName4 As Global.System.Data.DataColumn
        
        Private columnlName4 As Global.System.Data.DataColumn
        
        Private columndob4 As Global.System.Data.DataColumn
        
        Private columngender4 As Global.System.Data.DataColumn
        
        Private columnmarried4 As Global.System.Data.DataColumn
        
        Private columnrelation4 As Global.System.Data.DataColumn
        
        Private columngender4index As Global.System.Data.DataColumn
        
        Private columnmarried4index As Global.System.Data.DataColumn
        
        Private columnrelation4index As Global.System.Data.DataColumn
        
        Private columndl4 As Global.System.Data.DataColumn
        
        Private columndlstate4 As Global.System.Data.DataColumn
        
        Private columndlyear4 As Global.System.Data.DataColumn
        
        Private columndlyear1Index As Global.System.Data.DataColumn
        
        Private columndlyear2Index As Global.System.Data.DataColumn
        
        Private columndlyear3Index As Global.System.Data.DataColumn
        
        Private columndlyear4Index As Global.System.Data.DataColumn
        
        Private columnssn4 As Global.System.Data.DataColumn
        
        Private columnbodily As Global.System.Data.DataColumn
        
        Private columnproperty As Global.System.Data.DataColumn
        
        Private columnmedical As Global.System.Data.DataColumn
        
        Private columnpip As Global.System.Data.DataColumn
        
        Private columnunbi As Global.System.Data.DataColumn
        
        Private columnunpd As Global.System.Data.DataColumn
        
        Private columnbodilyIndex As Global.System.Data.DataColumn
        
        Private columnpropertyIndex As Global.System.Data.DataColumn
        
        Private columnmedicalIndex As Global.System.Data.DataColumn
        
        Private columnpipIndex As Global.System.Data.DataColumn
        
        Private columnunbiIndex As Global.System.Data.DataColumn
        
        Private columnunpdIndex As Global.System.Data.DataColumn
        
        Private columnvin1 As Global.System.Data.DataColumn
        
        Private columnyear1 As Global.System.Data.DataColumn
        
        Private columnmake1 As Global.System.Data.DataColumn
        
        Private columnmodel1 As Global.System.Data.DataColumn
        
        Private columnstyle1 As Global.System.Data.DataColumn
        
        Private columncoll1 As Global.System.Data.DataColumn
        
        Private columncomp1 As Global.System.Data.DataColumn
        
        Private columnrent1 As Global.System.Data.DataColumn
        
        Private columntow1 As Global.System.Data.DataColumn
        
        Private columnvin2 As Global.System.Data.DataColumn
        
        Private columnyear2 As Global.System.Data.DataColumn
        
        Private columnmake2 As Global.System.Data.DataColumn
        
        Private columnmodel2 As Global.System.Data.DataColumn
        
        Private columnstyle2 As Global.System.Data.DataColumn
        
        Private columncoll2 As Global.System.Data.DataColumn
        
        Private columncomp2 As Global.System.Data.DataColumn
        
        Private columnrent2 As Global.System.Data.DataColumn
        
        Private columntow2 As Global.System.Data.DataColumn
        
        Private columnvin3 As Global.System.Data.DataColumn
        
        Private columnyear3 As Global.System.Data.DataColumn
        
        Private columnmake3 As Global.System.Data.DataColumn
        
        Private columnmodel3 As Global.System.Data.DataColumn
        
        Private columnstyle3 As Global.System.Data.DataColumn
        
        Private columncoll3 As Global.System.Data.DataColumn
        
        Private columncomp3 As Global.System.Data.DataColumn
        
        Private columnrent3 As Global.System.Data.DataColumn
        
        Private columntow3 As Global.System.Data.DataColumn
        
        Private columnvin4 As Global.System.Data.DataColumn
        
        Private columnyear4 As Global.System.Data.DataColumn
        
        Private columnmake4 As Global.System.Data.DataColumn
        
        Private columnmodel4 As Global.System.Data.DataColumn
        
        Private columnstyle4 As Global.System.Data.DataColumn
        
        Private columncoll4 As Global.System.Data.DataColumn
        
        Private columncomp4 As Global.System.Data.DataColumn
        
        Private columnrent4 As Global.System.Data.DataColumn
        
        Private columntow4 As Global.System.Data.DataColumn
        
        Private columnmake1Index As Global.System.Data.DataColumn
        
        Private columnmodel1Index As Global.System.Data.DataColumn
        
        Private columnstyle1Index As Global.System.Data.DataColumn
        
        Private columnmake2Index As Global.System.Data.DataColumn
        
        Private columnmodel2Index As Global.System.Data.DataColumn
        
        Private columnstyle2Index As Global.System.Data.DataColumn
        
        Private columnmake3Index As Global.System.Data.DataColumn
        
        Private columnmodel3Index As Global.System.Data.DataColumn
        
        Private columnstyle3Index As Global.System.Data.DataColumn
        
        Private columnmake4Index As Global.System.Data.DataColumn
        
        Private columnmodel4Index As Global.System.Data.DataColumn
        
        Private columnstyle4Index As Global.System.Data.DataColumn
        
        Private columnquoteStatus As Global.System.Data.DataColumn
        
        Private columnpolicyNum As Global.System.Data.DataColumn
        
        Private columnfileNum As Global.System.Data.DataColumn
        
        Private columncompanyID As Global.System.Data.DataColumn
        
        Private columnagentID As Global.System.Data.DataColumn
        
        Private columnpremium As Global.System.Data.DataColumn
        
        Private columncompanyFee As Global.System.Data.DataColumn
        
        Private columnagencyFee As Global.System.Data.DataColumn
        
        Private columnagencyCommission As Global.System.Data.DataColumn
        
        Private columnagentCommission As Global.System.Data.DataColumn
        
        Private columndownPayment As Global.System.Data.DataColumn
        
        Private columnmonthlyPayment As Global.System.Data.DataColumn
        
        Private columnpolCanDate As Global.System.Data.DataColumn
        
        Private columnbusinessName As Global.System.Data.DataColumn
        
        Private columnuec As Global.System.Data.DataColumn
        
        Private columnDnPayType As Global.System.Data.DataColumn
        
        Private columnCoverage As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnsellDate As Global.System.Data.DataColumn
        
        Private columnclientEmail As Global.System.Data.DataColumn
        
        Private columnAssoc As Global.System.Data.DataColumn
        
        Private columnaaClientID As Global.System.Data.DataColumn
        
        Private columnAAcid As Global.System.Data.DataColumn
        
        Private columnAApid As Global.System.Data.DataColumn
        
        Private columnagencyID As Global.System.Data.DataColumn
        
        Private columncellPhone As Global.System.Data.DataColumn
        
        Private columnotherPhone As Global.System.Data.DataColumn
        
        Private columnagentPaid As Global.System.Data.DataColumn
        
        Private columnMAddLine1 As Global.System.Data.DataColumn
        
        Private columnMAddCity As Global.System.Data.DataColumn
        
        Private columnMAddSt As Global.System.Data.DataColumn
        
        Private columnMAddZip As Global.System.Data.DataColumn
        
        Private columnpolicyNum2 As Global.System.Data.DataColumn
        
        Private columnCarrier1 As Global.System.Data.DataColumn
        
        Private columnCarrier2 As Global.System.Data.DataColumn
        
        Private columnpmtDueDay As Global.System.Data.DataColumn
        
        Private columndirectDebit As Global.System.Data.DataColumn
        
        Private columnpmtType As Global.System.Data.DataColumn
        
        Private columnclientNote As Global.System.Data.DataColumn
        
        Private columnSearchName As Global.System.Data.DataColumn
        
        Private columnedited As Global.System.Data.DataColumn
        
        Private columnfinCo As Global.System.Data.DataColumn
        
        Private columndateCreated As Global.System.Data.DataColumn
        
        Private columndateModified As Global.System.Data.DataColumn
        
        Private columndateAccessed As Global.System.Data.DataColumn
        
        Private columnagentID2 As Global.System.Data.DataColumn
        
        Private columnagentCommission2 As Global.System.Data.DataColumn
        
        Private columndrExclude1 As Global.System.Data.DataColumn
        
        Private columndrExclude2 As Global.System.Data.DataColumn
        
        Private columndrExclude3 As Global.System.Data.DataColumn
        
        Private columndrExclude4 As Global.System.Data.DataColumn
        
        Private columndrSR22_1 As Global.System.Data.DataColumn
        
        Private columndrSR22_2 As Global.System.Data.DataColumn
        
        Private columndrSR22_3 As Global.System.Data.DataColumn
        
        Private columndrSR22_4 As Global.System.Data.DataColumn
        
        Private columnueprem As Global.System.Data.DataColumn
        
        Private columnueCommAg1 As Global.System.Data.DataColumn
        
        Private columnueCommAg2 As Global.System.Data.DataColumn
        
        Private columnagentPaid2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "clientInfo"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property policyTypeIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpolicyTypeIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property applicantNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnapplicantName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property addressStreetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddressStreet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property addressCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddressCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property addressStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddressState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property addressZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddressZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property homePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhomePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property workPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnworkPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ownHomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnownHome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property priorInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpriorInsurance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property priorMarketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpriorMarket
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property priorMarketIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpriorMarketIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property priorLapseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpriorLapse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property priorLapseIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpriorLapseIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numDriversColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumDrivers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numVehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumVeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dob1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndob1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gender1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngender1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gender1indexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngender1index
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property married1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarried1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property married1indexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarried1index
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property relation1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrelation1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property relation1indexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrelation1index
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event clientInfoRowChanging As clientInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event clientInfoRowChanged As clientInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event clientInfoRowDeleting As clientInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event clientInfoRowDeleted As clientInfoRowChangeEventHandler
        
    End Class
    
End Class
