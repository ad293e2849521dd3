' Defines the data types exchanged with a report web service, along with the completion-event
' argument types for its asynchronous calls. Each data class is a set of public read/write
' properties over private backing fields. All of them share one XML namespace, so XmlSerializer
' can map them to and from the service's XML messages. Requests go out as IPReportRequest objects
' carrying IPReportRequestParameter values. Results come back as IPReportData,
' IncomeSummaryReportResult, IncomeExpenseReportResult, IPReturnDataset, IPReport, a DataSet, a
' Date or a String. Each CompletedEventArgs class stores the raw result array it is given and
' exposes element 0, typed, through Result; Result first rethrows any stored error or
' cancellation.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IPServicesReports

    ''' <summary>
    ''' Pairs a string account identifier with a Guid. Like every data class below, it carries the
    ''' same XmlType namespace string. Changing that string on any one class would stop the
    ''' serializer from matching that type's XML to what the service sends.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://reportservice.example/")>  _
    Public Class AccountInfo
        
        ''' <summary>
        ''' Backing store for AccountID. It stays Nothing until assigned, and the setter stores any
        ''' string, including an empty one, without checks.
        ''' </summary>
        Private accountIDField As String
        
        ''' <summary>
        ''' A Guid is a value type, so this field is never Nothing. An instance whose UniqueID was
        ''' never assigned still writes a Guid element when serialized.
        ''' </summary>
        Private uniqueIDField As System.Guid
        
        ''' <summary>
        ''' Like every property in the data classes, the getter and setter read and write the
        ''' backing field directly. XmlSerializer only handles public properties it can both read
        ''' and write, so removing a setter would drop that member from the XML.
        ''' </summary>
        Public Property AccountID() As String
            Get
                Return Me.accountIDField
            End Get
            Set
                Me.accountIDField = value
            End Set
        End Property
        
        Public Property UniqueID() As System.Guid
            Get
                Return Me.uniqueIDField
            End Get
            Set
                Me.uniqueIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a DataSet with an integer status and a message. It is the type that the fee-based,
    ''' policy-based and agency-performance completion args cast their Result to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://reportservice.example/")>  _
    Public Class IPReturnDataset
        
        ''' <summary>
        ''' A DataSet serializes in its own XML form, with schema and rows together. The receiving
        ''' side rebuilds the tables and columns from the message, not from anything declared in
        ''' this class.
        ''' </summary>
        Private dataField As System.Data.DataSet
        
        ''' <summary>
        ''' An Integer, unlike the String Status on the report result classes. It reads 0 when never
        ''' assigned, so a returned 0 and an unset value look the same.
        ''' </summary>
        Private statusField As Integer
        
        ''' <summary>
        ''' Free text that sits beside Status. Nothing in this class ties a message to any
        ''' particular status value.
        ''' </summary>
        Private messageField As String
        
        Public Property Data() As System.Data.DataSet
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
            End Set
        End Property
        
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One row of an income or expense listing: a Type label plus two Double amounts.
    ''' IncomeExpenseReportResult holds one array of these for income and one for expenses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://reportservice.example/")>  _
    Public Class IncomeExpenseReportLineItem
        
        ''' <summary>
        ''' Plain text with no fixed set of values enforced here. Any grouping or lookup by Type
        ''' depends on the exact string, including case and spacing.
        ''' </summary>
        Private typeField As String
        
        ''' <summary>
        ''' A Double, not a Decimal, so adding many line items can pick up binary rounding. For
        ''' example, 0.1 + 0.2 evaluates to 0.30000000000000004.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' Kept separate from Amount, and no member here combines them. A total of amount plus fee
        ''' has to be computed by whoever reads the item.
        ''' </summary>
        Private feeField As Double
        
        ''' <summary>
        ''' Named Type, which is also a VB keyword. Inside a class it works as a property name, but
        ''' code in some contexts may need to qualify it as item.Type.
        ''' </summary>
        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        Public Property Fee() As Double
            Get
                Return Me.feeField
            End Get
            Set
                Me.feeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result of the income/expense report calls: the date range and location covered, income and
    ''' expense line-item arrays, a status string and rendered HTML. Both RunIncomeExpenseReport
    ''' completion args cast their Result to this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://reportservice.example/")>  _
    Public Class IncomeExpenseReportResult
        
        ''' <summary>
        ''' A String status here, while IPReturnDataset uses an Integer. Code that handles both
        ''' result kinds cannot compare their Status values directly.
        ''' </summary>
        Private statusField As String
        
        ''' <summary>
        ''' Date is a value type, so an unset StartDate reads as the default Date (midnight, 1
        ''' January of year 1) rather than Nothing.
        ''' </summary>
        Private startDateField As Date
        
        ''' <summary>
        ''' No rule here keeps EndDate at or after StartDate. The setters store whatever they are
        ''' given, so a reversed range passes through unchanged.
        ''' </summary>
        Private endDateField As Date
        
        Private locationNameField As String
        
        ''' <summary>
        ''' When the array is Nothing, the serializer leaves its element out. A zero-length array is
        ''' written as an empty element, so a consumer may see either Nothing or Length = 0 for an
        ''' empty list and should allow for both.
        ''' </summary>
        Private incomeListField() As IncomeExpenseReportLineItem
        
        ''' <summary>
        ''' Uses the same item type as the income list. Which side an item belongs to is known only
        ''' from the array that holds it.
        ''' </summary>
        Private expenseListField() As IncomeExpenseReportLineItem
        
        ''' <summary>
        ''' Already-rendered markup carried as a string. It is escaped inside the XML message and
        ''' comes back as the original text after deserialization.
        ''' </summary>
        Private reportHTMLField As String
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        Public Property EndDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        Public Property LocationName() As String
            Get
                Return Me.locationNameField
            End Get
            Set
                Me.locationNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored array itself and the setter keeps the caller's array. A change to an
        ''' element through one reference is therefore seen through every other reference to this
        ''' result.
        ''' </summary>
        Public Property IncomeList() As IncomeExpenseReportLineItem()
            Get
                Return Me.incomeListField
            End Get
            Set
                Me.incomeListField = value
            End Set
        End Property
        
        Public Property ExpenseList() As IncomeExpenseReportLineItem()
            Get
                Return Me.expenseListField
            End Get
            Set
                Me.expenseListField = value
            End Set
        End Property
        
        Public Property ReportHTML() As String
            Get
                Return Me.reportHTMLField
            End Get
            Set
                Me.reportHTMLField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Aggregate figures for a location over a date range (policy count, net commission, fees,
    ''' premium and unearned commission) plus rendered HTML. Both RunIncomeSummaryReport completion
    ''' args cast their Result to this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://reportservice.example/")>  _
    Public Class IncomeSummaryReportResult
        
        ''' <summary>
        ''' A String status, like the other report result classes. No set of allowed values is
        ''' declared here.
        ''' </summary>
        Private statusField As String
        
        Private locationNameField As String
        
        ''' <summary>
        ''' An Integer count that defaults to 0 when unset. A report with no sold policies and one
        ''' that never filled this field read the same.
        ''' </summary>
        Private soldPolicyCountField As Integer
        
        ''' <summary>
        ''' The Double totals below are independent fields. Nothing here checks that NetCommission,
        ''' TotalFees, TotalPremium and TotalUnearnedCommission agree with one another.
        ''' </summary>
        Private netCommissionField As Double
        
        Private totalFeesField As Double
        
        Private totalPremiumField As Double
        
        ''' <summary>
        ''' Same Double caveat as the other totals: repeated additions can differ from the exact
        ''' decimal sum in the last digits.
        ''' </summary>
        Private totalUnearnedCommissionField As Double
        
        ''' <summary>
        ''' The date pair has the same shape as in IncomeExpenseReportResult. Both default to the
        ''' minimum Date when unset, and nothing orders them.
        ''' </summary>
        Private startDateField As Date
        
        Private endDateField As Date
        
        ''' <summary>
        ''' HTML produced for this summary, carried as a plain string, like ReportHTML on the other
        ''' result classes.
        ''' </summary>
        Private reportHTMLField As String
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property LocationName() As String
            Get
                Return Me.locationNameField
            End Get
            Set
                Me.locationNameField = value
            End Set
        End Property
        
        Public Property SoldPolicyCount() As Integer
            Get
                Return Me.soldPolicyCountField
            End Get
            Set
                Me.soldPolicyCountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain Double with no sign check, so a negative commission is stored and serialized as
        ''' given.
        ''' </summary>
        Public Property NetCommission() As Double
            Get
                Return Me.netCommissionField
            End Get
            Set
                Me.netCommissionField = value
            End Set
        End Property
        
        Public Property TotalFees() As Double
            Get
                Return Me.totalFeesField
            End Get
            Set
                Me.totalFeesField = value
            End Set
        End Property
        
        Public Property TotalPremium() As Double
            Get
                Return Me.totalPremiumField
            End Get
            Set
                Me.totalPremiumField = value
            End Set
        End Property
        
        Public Property TotalUnearnedCommission() As Double
            Get
                Return Me.totalUnearnedCommissionField
            End Get
            Set
                Me.totalUnearnedCommissionField = value
            End Set
        End Property
        
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        Public Property EndDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        Public Property ReportHTML() As String
            Get
                Return Me.reportHTMLField
            End Get
            Set
                Me.reportHTMLField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Output of a RunReport call: the IPReport definition that was run, the resulting DataSet,
    ''' rendered HTML and a status string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://reportservice.example/")>  _
    Public Class IPReportData
        
        ''' <summary>
        ''' A full IPReport, including its Parameters array, is nested here. The serialized message
        ''' therefore carries the whole definition alongside the data.
        ''' </summary>
        Private reportDescriptionField As IPReport
        
        ''' <summary>
        ''' May be Nothing independently of ReportHTML. Neither property is derived from the other,
        ''' so a caller has to check each one it uses.
        ''' </summary>
        Private dataField As System.Data.DataSet
        
        Private reportHTMLField As String
        
        ''' <summary>
        ''' String status. This class holds no rule linking a status value to whether Data or
        ''' ReportHTML is filled.
        ''' </summary>
        Private statusField As String
        
        Public Property ReportDescription() As IPReport
            Get
                Return Me.reportDescriptionField
            End Get
            Set
                Me.reportDescriptionField = value
            End Set
        End Property
        
        Public Property Data() As System.Data.DataSet
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
            End Set
        End Property
        
        Public Property ReportHTML() As String
            Get
                Return Me.reportHTMLField
            End Get
            Set
                Me.reportHTMLField = value
            End Set
        End Property
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Definition of a report: identity and type, charting axis settings, a query string, template
    ''' locations, ownership and deletion flags. GetAvailableReports returns arrays of it,
    ''' InsertOrUpdateReport returns one, and IPReportData embeds one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://reportservice.example/")>  _
    Public Class IPReport
        
        ''' <summary>
        ''' Nested IPReportParameter items. Each carries its own ReportID, and nothing here keeps
        ''' those equal to this report's ID.
        ''' </summary>
        Private parametersField() As IPReportParameter
        
        ''' <summary>
        ''' Integer identity that starts at 0, because Integer defaults to 0. An instance built
        ''' locally and never assigned an ID serializes with ID 0.
        ''' </summary>
        Private idField As Integer
        
        Private typeField As String
        
        Private subTypeField As String
        
        Private nameField As String
        
        ''' <summary>
        ''' SumText and SumFieldName are independent strings. Setting one does not set or check the
        ''' other.
        ''' </summary>
        Private sumTextField As String
        
        Private sumFieldNameField As String
        
        ''' <summary>
        ''' The axis field names, axis types and friendly names are all free text. None of them is
        ''' checked against the columns of any DataSet.
        ''' </summary>
        Private xAxisFieldField As String
        
        Private yAxisFieldField As String
        
        Private xAxisTypeField As String
        
        Private yAxisTypeField As String
        
        Private xAxisFieldFriendlyNameField As String
        
        Private yAxisFieldFriendlyNameField As String
        
        ''' <summary>
        ''' The query is carried as an ordinary string. This class neither parses nor alters it, so
        ''' it reaches the other side exactly as set.
        ''' </summary>
        Private queryField As String
        
        ''' <summary>
        ''' An Integer whose values carry no meaning declared in this class. It defaults to 0 when
        ''' never assigned.
        ''' </summary>
        Private resultTypeField As Integer
        
        ''' <summary>
        ''' The page template and row template locations are separate strings with no format check.
        ''' Either one can be Nothing while the other is set.
        ''' </summary>
        Private hTMLReportTemplateURLField As String
        
        Private hTMLReportRowTemplateURLField As String
        
        Private reportTitleField As String
        
        Private toolTipTextField As String
        
        ''' <summary>
        ''' A String here, while AccountInfo.UniqueID is a Guid. Comparing the two takes an explicit
        ''' conversion, and its result depends on the string's formatting.
        ''' </summary>
        Private agencyUniqueIDField As String
        
        ''' <summary>
        ''' Deleted and DateDeleted are set independently. When Deleted is False, DateDeleted still
        ''' holds a Date (the minimum value if never assigned), because a Date cannot be Nothing.
        ''' </summary>
        Private deletedField As Boolean
        
        Private dateDeletedField As Date
        
        ''' <summary>
        ''' A value-type Date, so a report that never had it set still serializes a date element
        ''' holding the minimum value.
        ''' </summary>
        Private dateModifiedField As Date
        
        ''' <summary>
        ''' Another free-text clause carried verbatim. Like Query, it is not examined by this class.
        ''' </summary>
        Private locationClauseField As String
        
        ''' <summary>
        ''' A Boolean that defaults to False. An instance built without setting it serializes as not
        ''' in testing.
        ''' </summary>
        Private inTestingField As Boolean
        
        Public Property Parameters() As IPReportParameter()
            Get
                Return Me.parametersField
            End Get
            Set
                Me.parametersField = value
            End Set
        End Property
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        Public Property SubType() As String
            Get
                Return Me.subTypeField
            End Get
            Set
                Me.subTypeField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property SumText() As String
            Get
                Return Me.sumTextField
            End Get
            Set
                Me.sumTextField = value
            End Set
        End Property
        
        Public Property SumFieldName() As String
            Get
                Return Me.sumFieldNameField
            End Get
            Set
                Me.sumFieldNameField = value
            End Set
        End Property
        
        Public Property XAxisField() As String
            Get
                Return Me.xAxisFieldField
            End Get
            Set
                Me.xAxisFieldField = value
            End Set
        End Property
        
        Public Property YAxisField() As String
            Get
                Return Me.yAxisFieldField
            End Get
            Set
                Me.yAxisFieldField = value
            End Set
        End Property
        
        Public Property XAxisType() As String
            Get
                Return Me.xAxisTypeField
            End Get
            Set
                Me.xAxisTypeField = value
            End Set
        End Property
        
        Public Property YAxisType() As String
            Get
                Return Me.yAxisTypeField
            End Get
            Set
                Me.yAxisTypeField = value
            End Set
        End Property
        
        Public Property XAxisFieldFriendlyName() As String
            Get
                Return Me.xAxisFieldFriendlyNameField
            End Get
            Set
                Me.xAxisFieldFriendlyNameField = value
            End Set
        End Property
        
        Public Property YAxisFieldFriendlyName() As String
            Get
                Return Me.yAxisFieldFriendlyNameField
            End Get
            Set
                Me.yAxisFieldFriendlyNameField = value
            End Set
        End Property
        
        Public Property Query() As String
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
        
        Public Property ResultType() As Integer
            Get
                Return Me.resultTypeField
            End Get
            Set
                Me.resultTypeField = value
            End Set
        End Property
        
        Public Property HTMLReportTemplateURL() As String
            Get
                Return Me.hTMLReportTemplateURLField
            End Get
            Set
                Me.hTMLReportTemplateURLField = value
            End Set
        End Property
        
        Public Property HTMLReportRowTemplateURL() As String
            Get
                Return Me.hTMLReportRowTemplateURLField
            End Get
            Set
                Me.hTMLReportRowTemplateURLField = value
            End Set
        End Property
        
        Public Property ReportTitle() As String
            Get
                Return Me.reportTitleField
            End Get
            Set
                Me.reportTitleField = value
            End Set
        End Property
        
        Public Property ToolTipText() As String
            Get
                Return Me.toolTipTextField
            End Get
            Set
                Me.toolTipTextField = value
            End Set
        End Property
        
        Public Property AgencyUniqueID() As String
            Get
                Return Me.agencyUniqueIDField
            End Get
            Set
                Me.agencyUniqueIDField = value
            End Set
        End Property
        
        Public Property Deleted() As Boolean
            Get
                Return Me.deletedField
            End Get
            Set
                Me.deletedField = value
            End Set
        End Property
        
        Public Property DateDeleted() As Date
            Get
                Return Me.dateDeletedField
            End Get
            Set
                Me.dateDeletedField = value
            End Set
        End Property
        
        Public Property DateModified() As Date
            Get
                Return Me.dateModifiedField
            End Get
            Set
                Me.dateModifiedField = value
            End Set
        End Property
        
        Public Property LocationClause() As String
            Get
                Return Me.locationClauseField
            End Get
            Set
                Me.locationClauseField = value
            End Set
        End Property
        
        Public Property InTesting() As Boolean
            Get
                Return Me.inTestingField
            End Get
            Set
                Me.inTestingField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one parameter of a report by table name, field name and where-clause text.
    ''' Instances arrive inside IPReport.Parameters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://reportservice.example/")>  _
    Public Class IPReportParameter
        
        ''' <summary>
        ''' This parameter's own ID, separate from ReportID. Both are Integers that default to 0.
        ''' </summary>
        Private idField As Integer
        
        Private reportIDField As Integer
        
        Private tableNameField As String
        
        Private fieldNameField As String
        
        ''' <summary>
        ''' Carried as plain text and never combined with TableName or FieldName inside this class.
        ''' </summary>
        Private whereClauseField As String
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property ReportID() As Integer
            Get
                Return Me.reportIDField
            End Get
            Set
                Me.reportIDField = value
            End Set
        End Property
        
        Public Property TableName() As String
            Get
                Return Me.tableNameField
            End Get
            Set
                Me.tableNameField = value
            End Set
        End Property
        
        Public Property FieldName() As String
            Get
                Return Me.fieldNameField
            End Get
            Set
                Me.fieldNameField = value
            End Set
        End Property
        
        Public Property WhereClause() As String
            Get
                Return Me.whereClauseField
            End Get
            Set
                Me.whereClauseField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A value supplied for one report parameter when a report is requested, identified by the
    ''' integer ReportParameterID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://reportservice.example/")>  _
    Public Class IPReportRequestParameter
        
        Private reportParameterIDField As Integer
        
        ''' <summary>
        ''' Typed Object, so the serializer writes the runtime type into the XML along with the
        ''' value. A value whose type the serializer does not know, such as an arbitrary custom
        ''' class, causes serialization to fail.
        ''' </summary>
        Private parameterValueField As Object
        
        Public Property ReportParameterID() As Integer
            Get
                Return Me.reportParameterIDField
            End Get
            Set
                Me.reportParameterIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No conversion happens here. The value read back after deserialization has whatever type
        ''' the XML declared for it, not necessarily the type the sender used.
        ''' </summary>
        Public Property ParameterValue() As Object
            Get
                Return Me.parameterValueField
            End Get
            Set
                Me.parameterValueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Input for one report run: which report, the date range, parameter values, the location IDs
    ''' to include and a filter string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://reportservice.example/")>  _
    Public Class IPReportRequest
        
        ''' <summary>
        ''' Integer report ID. Left unset, it goes out as 0.
        ''' </summary>
        Private reportIDField As Integer
        
        ''' <summary>
        ''' Both dates are value types, so a request that never sets them still sends the minimum
        ''' Date for each.
        ''' </summary>
        Private startDateField As Date
        
        Private endDateField As Date
        
        ''' <summary>
        ''' An array of request parameters. Nothing in this class checks it against the parameters
        ''' of the chosen report.
        ''' </summary>
        Private parametersField() As IPReportRequestParameter
        
        ''' <summary>
        ''' As with the other arrays here, a Nothing array is omitted from the XML while a
        ''' zero-length array is written as an empty element. The two cases therefore reach the
        ''' service in different forms.
        ''' </summary>
        Private locationIDsField() As Integer
        
        ''' <summary>
        ''' Free text sent as given. Nothing here trims it or rejects empty input.
        ''' </summary>
        Private filterTextField As String
        
        Public Property ReportID() As Integer
            Get
                Return Me.reportIDField
            End Get
            Set
                Me.reportIDField = value
            End Set
        End Property
        
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        Public Property EndDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        Public Property Parameters() As IPReportRequestParameter()
            Get
                Return Me.parametersField
            End Get
            Set
                Me.parametersField = value
            End Set
        End Property
        
        Public Property LocationIDs() As Integer()
            Get
                Return Me.locationIDsField
            End Get
            Set
                Me.locationIDsField = value
            End Set
        End Property
        
        Public Property FilterText() As String
            Get
                Return Me.filterTextField
            End Get
            Set
                Me.filterTextField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Account-level settings for a database and an FTP login, plus identifiers and a status, all
    ''' held as plain String properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://reportservice.example/")>  _
    Public Class IPSystem
        
        Private accountIDField As String
        
        ''' <summary>
        ''' An ordinary String property like the others, so it is written into the XML and into any
        ''' runtime serialization of the object, just as the other fields are.
        ''' </summary>
        Private databasePasswordField As String
        
        Private databaseServerField As String
        
        Private databaseUsernameField As String
        
        Private fTPPasswordField As String
        
        Private fTPUsernameField As String
        
        ''' <summary>
        ''' A String identifier, whereas AccountInfo uses a Guid for its UniqueID. Code moving
        ''' values between the two types has to convert explicitly.
        ''' </summary>
        Private uniqueIDField As String
        
        Private databaseNameField As String
        
        ''' <summary>
        ''' Status text for this record. No allowed set of values is declared.
        ''' </summary>
        Private statusField As String
        
        Public Property AccountID() As String
            Get
                Return Me.accountIDField
            End Get
            Set
                Me.accountIDField = value
            End Set
        End Property
        
        Public Property DatabasePassword() As String
            Get
                Return Me.databasePasswordField
            End Get
            Set
                Me.databasePasswordField = value
            End Set
        End Property
        
        Public Property DatabaseServer() As String
            Get
                Return Me.databaseServerField
            End Get
            Set
                Me.databaseServerField = value
            End Set
        End Property
        
        Public Property DatabaseUsername() As String
            Get
                Return Me.databaseUsernameField
            End Get
            Set
                Me.databaseUsernameField = value
            End Set
        End Property
        
        Public Property FTPPassword() As String
            Get
                Return Me.fTPPasswordField
            End Get
            Set
                Me.fTPPasswordField = value
            End Set
        End Property
        
        Public Property FTPUsername() As String
            Get
                Return Me.fTPUsernameField
            End Get
            Set
                Me.fTPUsernameField = value
            End Set
        End Property
        
        Public Property UniqueID() As String
            Get
                Return Me.uniqueIDField
            End Get
            Set
                Me.uniqueIDField = value
            End Set
        End Property
        
        Public Property DatabaseName() As String
            Get
                Return Me.databaseNameField
            End Get
            Set
                Me.databaseNameField = value
            End Set
        End Property
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the outcome of an asynchronous GetAvailableReports call. Every completion class
    ''' below has the same shape; they differ only in the type that Result casts element 0 to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAvailableReportsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The raw results from the call, held untyped. Result reads only index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code in this assembly can build these. The exception, cancelled
        ''' and userState arguments go to AsyncCompletedEventArgs, which exposes them as Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference as given, with no copy and no length check. An empty or
            ' Nothing array fails only later, when Result is read.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when Error
        ''' is set, and an InvalidOperationException when Cancelled is True; the cast runs only
        ''' otherwise. For example, a call that failed with results = Nothing throws the wrapped
        ''' error, not a NullReferenceException.
        ''' </summary>
        Public ReadOnly Property Result() As IPReport()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast checks the runtime type of element 0. Nothing yields Nothing, while an
                ' element of any other type throws InvalidCastException.
                Return CType(Me.results(0),IPReport())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for GetLastModifiedReportDate. Its Result is a Date, so it is the one class
    ''' here whose Result is a value type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLastModifiedReportDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Date
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to Date from an Object uses VB conversion, so a Nothing element yields the
                ' default Date instead of throwing. A caller cannot tell that case apart from a
                ' genuine minimum date.
                Return CType(Me.results(0),Date)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for RunReport. Result gives the IPReportData for the run after the usual
    ''' error and cancellation checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RunReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As IPReportData
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 0 must exist and must hold an IPReportData or Nothing; otherwise this line
                ' throws.
                Return CType(Me.results(0),IPReportData)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for RunIncomeSummaryReport, with Result cast to IncomeSummaryReportResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RunIncomeSummaryReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As IncomeSummaryReportResult
            Get
                Me.RaiseExceptionIfNecessary
                ' If the call was cancelled, this line is never reached, because the check on the
                ' line above throws first.
                Return CType(Me.results(0),IncomeSummaryReportResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same Result type as RunIncomeSummaryReportCompletedEventArgs but is a separate
    ''' class, so a handler typed for one cannot receive the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RunIncomeSummaryReport2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As IncomeSummaryReportResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads the same first element with the same cast as the first summary variant.
                Return CType(Me.results(0),IncomeSummaryReportResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for RunIncomeExpenseReport, with Result cast to IncomeExpenseReportResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RunIncomeExpenseReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As IncomeExpenseReportResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element returns Nothing, so a handler must check Result before reading
                ' its IncomeList or ExpenseList.
                Return CType(Me.results(0),IncomeExpenseReportResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' A second income/expense completion type with the same Result type. Like the summary pair, it
    ''' is kept as a distinct class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RunIncomeExpenseReport2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As IncomeExpenseReportResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),IncomeExpenseReportResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for InsertOrUpdateReport. Result is a single IPReport, not an array as with
    ''' GetAvailableReports.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertOrUpdateReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As IPReport
            Get
                Me.RaiseExceptionIfNecessary
                ' Casting an array element to IPReport here throws if the element is an IPReport
                ' array instead, so the two report-returning results are not interchangeable.
                Return CType(Me.results(0),IPReport)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for RunCrossSellReport. Result is a bare DataSet, without the status and
    ''' message that IPReturnDataset adds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RunCrossSellReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet instance held in the results array itself. Changes made
                ' through it are seen by anything else holding that array.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for RunFeeBusinessReports. Result is an IPReturnDataset, so both its Status
    ''' and its Data need checking.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RunFeeBusinessReportsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As IPReturnDataset
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),IPReturnDataset)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for RunPolicyBasedBusinessReports, with the same IPReturnDataset Result type
    ''' as the fee-based reports.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RunPolicyBasedBusinessReportsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As IPReturnDataset
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),IPReturnDataset)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for RunAgencyPerformanceReport, also returning an IPReturnDataset through
    ''' Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RunAgencyPerformanceReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As IPReturnDataset
            Get
                Me.RaiseExceptionIfNecessary
                ' The same unchecked index-0 read as in the other completion classes. An empty
                ' results array throws IndexOutOfRangeException here.
                Return CType(Me.results(0),IPReturnDataset)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for RunWelcomeScreenReport. Result is a plain String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RunWelcomeScreenReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element yields Nothing, not an empty string, so a handler must allow
                ' for Nothing before calling String members on Result.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' A second welcome-screen completion type with the same String Result, kept as a separate
    ''' class like the other numbered variants.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RunWelcomeScreenReport2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads element 0 exactly as the first welcome-screen variant does, after the same
                ' error and cancellation checks.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
