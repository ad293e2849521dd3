'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ipmainDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableaccidentInfo As accidentInfoDataTable
    
    Private tableAccounts As AccountsDataTable
    
    Private tableagencyInfo As agencyInfoDataTable
    
    Private tableagentInfo As agentInfoDataTable
    
    Private tablebankAccounts As bankAccountsDataTable
    
    Private tablebridgeInfo As bridgeInfoDataTable
    
    Private tableCarriers As CarriersDataTable
    
    Private tablecertInfo As certInfoDataTable
    
    Private tablecheckActive As checkActiveDataTable
    
    Private tablecheckSettings As checkSettingsDataTable
    
    Private tableclientInfo As clientInfoDataTable
    
    Private tablecommercialCoverage As commercialCoverageDataTable
    
    Private tableCommFollowUp As CommFollowUpDataTable
    
    Private tablecommissionReport As commissionReportDataTable
    
    Private tableCommissions As CommissionsDataTable
    
    Private tableCommPer As CommPerDataTable
    
    Private tablecompanyInfo As companyInfoDataTable
    
    Private tablecontactCategory As contactCategoryDataTable
    
    Private tablecontacts As contactsDataTable
    
    Private tableCoverages As CoveragesDataTable
    
    Private tableDownPayType As DownPayTypeDataTable
    
    Private tableemailAccounts As emailAccountsDataTable
    
    Private tableEndorsement As EndorsementDataTable
    
    Private tableFavorites As FavoritesDataTable
    
    Private tableFeeTypes As FeeTypesDataTable
    
    Private tableFeeValues As FeeValuesDataTable
    
    Private tableFeeValuesPolicy As FeeValuesPolicyDataTable
    
    Private tablefinCompany As finCompanyDataTable
    
    Private tableForms As FormsDataTable
    
    Private tablehomeCoverage As homeCoverageDataTable
    
    Private tableImages As ImagesDataTable
    
    Private tableLetters As LettersDataTable
    
    Private tableMailLog As MailLogDataTable
    
    Private tableMessage As MessageDataTable
    
    Private tableMobileCoverage As MobileCoverageDataTable
    
    Private tableNAICcodes As NAICcodesDataTable
    
    Private tableoptions As optionsDataTable
    
    Private tablepaymentInfo As paymentInfoDataTable
    
    Private tablepolicyCov As policyCovDataTable
    
    Private tablepolicyFields As policyFieldsDataTable
    
    Private tablepolicyTabs As policyTabsDataTable
    
    Private tablepolicyTypes As policyTypesDataTable
    
    Private tablepolicyValues As policyValuesDataTable
    
    Private tableqbExport As qbExportDataTable
    
    Private tableReminders As RemindersDataTable
    
    Private tableSR22 As SR22DataTable
    
    Private tablewriteCheck As writeCheckDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("accidentInfo")) Is Nothing) Then
                MyBase.Tables.Add(New accidentInfoDataTable(ds.Tables("accidentInfo")))
            End If
            If (Not (ds.Tables("Accounts")) Is Nothing) Then
                MyBase.Tables.Add(New AccountsDataTable(ds.Tables("Accounts")))
            End If
            If (Not (ds.Tables("agencyInfo")) Is Nothing) Then
                MyBase.Tables.Add(New agencyInfoDataTable(ds.Tables("agencyInfo")))
            End If
            If (Not (ds.Tables("agentInfo")) Is Nothing) Then
                MyBase.Tables.Add(New agentInfoDataTable(ds.Tables("agentInfo")))
            End If
            If (Not (ds.Tables("bankAccounts")) Is Nothing) Then
                MyBase.Tables.Add(New bankAccountsDataTable(ds.Tables("bankAccounts")))
            End If
            If (Not (ds.Tables("bridgeInfo")) Is Nothing) Then
                MyBase.Tables.Add(New bridgeInfoDataTable(ds.Tables("bridgeInfo")))
            End If
            If (Not (ds.Tables("Carriers")) Is Nothing) Then
                MyBase.Tables.Add(New CarriersDataTable(ds.Tables("Carriers")))
            End If
            If (Not (ds.Tables("certInfo")) Is Nothing) Then
                MyBase.Tables.Add(New certInfoDataTable(ds.Tables("certInfo")))
            End If
            If (Not (ds.Tables("checkActive")) Is Nothing) Then
                MyBase.Tables.Add(New checkActiveDataTable(ds.Tables("checkActive")))
            End If
            If (Not (ds.Tables("checkSettings")) Is Nothing) Then
                MyBase.Tables.Add(New checkSettingsDataTable(ds.Tables("checkSettings")))
            End If
            If (Not (ds.Tables("clientInfo")) Is Nothing) Then
                MyBase.Tables.Add(New clientInfoDataTable(ds.Tables("clientInfo")))
            End If
            If (Not (ds.Tables("commercialCoverage")) Is Nothing) Then
                MyBase.Tables.Add(New commercialCoverageDataTable(ds.Tables("commercialCoverage")))
            End If
            If (Not (ds.Tables("CommFollowUp")) Is Nothing) Then
                MyBase.Tables.Add(New CommFollowUpDataTable(ds.Tables("CommFollowUp")))
            End If
            If (Not (ds.Tables("commissionReport")) Is Nothing) Then
                MyBase.Tables.Add(New commissionReportDataTable(ds.Tables("commissionReport")))
            End If
            If (Not (ds.Tables("Commissions")) Is Nothing) Then
                MyBase.Tables.Add(New CommissionsDataTable(ds.Tables("Commissions")))
            End If
            If (Not (ds.Tables("CommPer")) Is Nothing) Then
                MyBase.Tables.Add(New CommPerDataTable(ds.Tables("CommPer")))
            End If
            If (Not (ds.Tables("companyInfo")) Is Nothing) Then
                MyBase.Tables.Add(New companyInfoDataTable(ds.Tables("companyInfo")))
            End If
            If (Not (ds.Tables("contactCategory")) Is Nothing) Then
                MyBase.Tables.Add(New contactCategoryDataTable(ds.Tables("contactCategory")))
            End If
            If (Not (ds.Tables("contacts")) Is Nothing) Then
                MyBase.Tables.Add(New contactsDataTable(ds.Tables("contacts")))
            End If
            If (Not (ds.Tables("Coverages")) Is Nothing) Then
                MyBase.Tables.Add(New CoveragesDataTable(ds.Tables("Coverages")))
            End If
            If (Not (ds.Tables("DownPayType")) Is Nothing) Then
                MyBase.Tables.Add(New DownPayTypeDataTable(ds.Tables("DownPayType")))
            End If
            If (Not (ds.Tables("emailAccounts")) Is Nothing) Then
                MyBase.Tables.Add(New emailAccountsDataTable(ds.Tables("emailAccounts")))
            End If
            If (Not (ds.Tables("Endorsement")) Is Nothing) Then
                MyBase.Tables.Add(New EndorsementDataTable(ds.Tables("Endorsement")))
            End If
            If (Not (ds.Tables("Favorites")) Is Nothing) Then
                MyBase.Tables.Add(New FavoritesDataTable(ds.Tables("Favorites")))
            End If
            If (Not (ds.Tables("FeeTypes")) Is Nothing) Then
                MyBase.Tables.Add(New FeeTypesDataTable(ds.Tables("FeeTypes")))
            End If
            If (Not (ds.Tables("FeeValues")) Is Nothing) Then
                MyBase.Tables.Add(New FeeValuesDataTable(ds.Tables("FeeValues")))
            End If
            If (Not (ds.Tables("FeeValuesPolicy")) Is Nothing) Then
                MyBase.Tables.Add(New FeeValuesPolicyDataTable(ds.Tables("FeeValuesPolicy")))
            End If
            If (Not (ds.Tables("finCompany")) Is Nothing) Then
                MyBase.Tables.Add(New finCompanyDataTable(ds.Tables("finCompany")))
            End If
            If (Not (ds.Tables("Forms")) Is Nothing) Then
                MyBase.Tables.Add(New FormsDataTable(ds.Tables("Forms")))
            End If
            If (Not (ds.Tables("homeCoverage")) Is Nothing) Then
                MyBase.Tables.Add(New homeCoverageDataTable(ds.Tables("homeCoverage")))
            End If
            If (Not (ds.Tables("Images")) Is Nothing) Then
                MyBase.Tables.Add(New ImagesDataTable(ds.Tables("Images")))
            End If
            If (Not (ds.Tables("Letters")) Is Nothing) Then
                MyBase.Tables.Add(New LettersDataTable(ds.Tables("Letters")))
            End If
            If (Not (ds.Tables("MailLog")) Is Nothing) Then
                MyBase.Tables.Add(New MailLogDataTable(ds.Tables("MailLog")))
            End If
            If (Not (ds.Tables("Message")) Is Nothing) Then
                MyBase.Tables.Add(New MessageDataTable(ds.Tables("Message")))
            End If
            If (Not (ds.Tables("MobileCoverage")) Is Nothing) Then
                MyBase.Tables.Add(New MobileCoverageDataTable(ds.Tables("MobileCoverage")))
            End If
            If (Not (ds.Tables("NAICcodes")) Is Nothing) Then
                MyBase.Tables.Add(New NAICcodesDataTable(ds.Tables("NAICcodes")))
            End If
            If (Not (ds.Tables("options")) Is Nothing) Then
                MyBase.Tables.Add(New optionsDataTable(ds.Tables("options")))
            End If
            If (Not (ds.Tables("paymentInfo")) Is Nothing) Then
                MyBase.Tables.Add(New paymentInfoDataTable(ds.Tables("paymentInfo")))
            End If
            If (Not (ds.Tables("policyCov")) Is Nothing) Then
                MyBase.Tables.Add(New policyCovDataTable(ds.Tables("policyCov")))
            End If
            If (Not (ds.Tables("policyFields")) Is Nothing) Then
                MyBase.Tables.Add(New policyFieldsDataTable(ds.Tables("policyFields")))
            End If
            If (Not (ds.Tables("policyTabs")) Is Nothing) Then
                MyBase.Tables.Add(New policyTabsDataTable(ds.Tables("policyTabs")))
            End If
            If (Not (ds.Tables("policyTypes")) Is Nothing) Then
                MyBase.Tables.Add(New policyTypesDataTable(ds.Tables("policyTypes")))
            End If
            If (Not (ds.Tables("policyValues")) Is Nothing) Then
                MyBase.Tables.Add(New policyValuesDataTable(ds.Tables("policyValues")))
            End If
            If (Not (ds.Tables("qbExport")) Is Nothing) Then
                MyBase.Tables.Add(New qbExportDataTable(ds.Tables("qbExport")))
            End If
            If (Not (ds.Tables("Reminders")) Is Nothing) Then
                MyBase.Tables.Add(New RemindersDataTable(ds.Tables("Reminders")))
            End If
            If (Not (ds.Tables("SR22")) Is Nothing) Then
                MyBase.Tables.Add(New SR22DataTable(ds.Tables("SR22")))
            End If
            If (Not (ds.Tables("writeCheck")) Is Nothing) Then
                MyBase.Tables.Add(New writeCheckDataTable(ds.Tables("writeCheck")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property accidentInfo() As accidentInfoDataTable
        Get
            Return Me.tableaccidentInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Accounts() As AccountsDataTable
        Get
            Return Me.tableAccounts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property agencyInfo() As agencyInfoDataTable
        Get
            Return Me.tableagencyInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property agentInfo() As agentInfoDataTable
        Get
            Return Me.tableagentInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property bankAccounts() As bankAccountsDataTable
        Get
            Return Me.tablebankAccounts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property bridgeInfo() As bridgeInfoDataTable
        Get
            Return Me.tablebridgeInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Carriers() As CarriersDataTable
        Get
            Return Me.tableCarriers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property certInfo() As certInfoDataTable
        Get
            Return Me.tablecertInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property checkActive() As checkActiveDataTable
        Get
            Return Me.tablecheckActive
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property checkSettings() As checkSettingsDataTable
        Get
            Return Me.tablecheckSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientInfo() As clientInfoDataTable
        Get
            Return Me.tableclientInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property commercialCoverage() As commercialCoverageDataTable
        Get
            Return Me.tablecommercialCoverage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CommFollowUp() As CommFollowUpDataTable
        Get
            Return Me.tableCommFollowUp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property commissionReport() As commissionReportDataTable
        Get
            Return Me.tablecommissionReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Commissions() As CommissionsDataTable
        Get
            Return Me.tableCommissions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CommPer() As CommPerDataTable
        Get
            Return Me.tableCommPer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property companyInfo() As companyInfoDataTable
        Get
            Return Me.tablecompanyInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property contactCategory() As contactCategoryDataTable
        Get
            Return Me.tablecontactCategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property contacts() As contactsDataTable
        Get
            Return Me.tablecontacts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Coverages() As CoveragesDataTable
        Get
            Return Me.tableCoverages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DownPayType() As DownPayTypeDataTable
        Get
            Return Me.tableDownPayType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property emailAccounts() As emailAccountsDataTable
        Get
            Return Me.tableemailAccounts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Endorsement() As EndorsementDataTable
        Get
            Return Me.tableEndorsement
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Favorites() As FavoritesDataTable
        Get
            Return Me.tableFavorites
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FeeTypes() As FeeTypesDataTable
        Get
            Return Me.tableFeeTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FeeValues() As FeeValuesDataTable
        Get
            Return Me.tableFeeValues
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FeeValuesPolicy() As FeeValuesPolicyDataTable
        Get
            Return Me.tableFeeValuesPolicy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property finCompany() As finCompanyDataTable
        Get
            Return Me.tablefinCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Forms() As FormsDataTable
        Get
            Return Me.tableForms
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property homeCoverage() As homeCoverageDataTable
        Get
            Return Me.tablehomeCoverage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Images() As ImagesDataTable
        Get
            Return Me.tableImages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Letters() As LettersDataTable
        Get
            Return Me.tableLetters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MailLog() As MailLogDataTable
        Get
            Return Me.tableMailLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Message() As MessageDataTable
        Get
            Return Me.tableMessage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MobileCoverage() As MobileCoverageDataTable
        Get
            Return Me.tableMobileCoverage
        End Get
    End Property
    
End Class
