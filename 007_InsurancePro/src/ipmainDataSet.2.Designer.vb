Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAICcodes() As NAICcodesDataTable
        Get
            Return Me.tableNAICcodes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property options() As optionsDataTable
        Get
            Return Me.tableoptions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paymentInfo() As paymentInfoDataTable
        Get
            Return Me.tablepaymentInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property policyCov() As policyCovDataTable
        Get
            Return Me.tablepolicyCov
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property policyFields() As policyFieldsDataTable
        Get
            Return Me.tablepolicyFields
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property policyTabs() As policyTabsDataTable
        Get
            Return Me.tablepolicyTabs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property policyTypes() As policyTypesDataTable
        Get
            Return Me.tablepolicyTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property policyValues() As policyValuesDataTable
        Get
            Return Me.tablepolicyValues
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qbExport() As qbExportDataTable
        Get
            Return Me.tableqbExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Reminders() As RemindersDataTable
        Get
            Return Me.tableReminders
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SR22() As SR22DataTable
        Get
            Return Me.tableSR22
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property writeCheck() As writeCheckDataTable
        Get
            Return Me.tablewriteCheck
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ipmainDataSet = CType(MyBase.Clone,ipmainDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableaccidentInfo = CType(MyBase.Tables("accidentInfo"),accidentInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaccidentInfo) Is Nothing) Then
                Me.tableaccidentInfo.InitVars
            End If
        End If
        Me.tableAccounts = CType(MyBase.Tables("Accounts"),AccountsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccounts) Is Nothing) Then
                Me.tableAccounts.InitVars
            End If
        End If
        Me.tableagencyInfo = CType(MyBase.Tables("agencyInfo"),agencyInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableagencyInfo) Is Nothing) Then
                Me.tableagencyInfo.InitVars
            End If
        End If
        Me.tableagentInfo = CType(MyBase.Tables("agentInfo"),agentInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableagentInfo) Is Nothing) Then
                Me.tableagentInfo.InitVars
            End If
        End If
        Me.tablebankAccounts = CType(MyBase.Tables("bankAccounts"),bankAccountsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebankAccounts) Is Nothing) Then
                Me.tablebankAccounts.InitVars
            End If
        End If
        Me.tablebridgeInfo = CType(MyBase.Tables("bridgeInfo"),bridgeInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebridgeInfo) Is Nothing) Then
                Me.tablebridgeInfo.InitVars
            End If
        End If
        Me.tableCarriers = CType(MyBase.Tables("Carriers"),CarriersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCarriers) Is Nothing) Then
                Me.tableCarriers.InitVars
            End If
        End If
        Me.tablecertInfo = CType(MyBase.Tables("certInfo"),certInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecertInfo) Is Nothing) Then
                Me.tablecertInfo.InitVars
            End If
        End If
        Me.tablecheckActive = CType(MyBase.Tables("checkActive"),checkActiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecheckActive) Is Nothing) Then
                Me.tablecheckActive.InitVars
            End If
        End If
        Me.tablecheckSettings = CType(MyBase.Tables("checkSettings"),checkSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecheckSettings) Is Nothing) Then
                Me.tablecheckSettings.InitVars
            End If
        End If
        Me.tableclientInfo = CType(MyBase.Tables("clientInfo"),clientInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientInfo) Is Nothing) Then
                Me.tableclientInfo.InitVars
            End If
        End If
        Me.tablecommercialCoverage = CType(MyBase.Tables("commercialCoverage"),commercialCoverageDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecommercialCoverage) Is Nothing) Then
                Me.tablecommercialCoverage.InitVars
            End If
        End If
        Me.tableCommFollowUp = CType(MyBase.Tables("CommFollowUp"),CommFollowUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCommFollowUp) Is Nothing) Then
                Me.tableCommFollowUp.InitVars
            End If
        End If
        Me.tablecommissionReport = CType(MyBase.Tables("commissionReport"),commissionReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecommissionReport) Is Nothing) Then
                Me.tablecommissionReport.InitVars
            End If
        End If
        Me.tableCommissions = CType(MyBase.Tables("Commissions"),CommissionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCommissions) Is Nothing) Then
                Me.tableCommissions.InitVars
            End If
        End If
        Me.tableCommPer = CType(MyBase.Tables("CommPer"),CommPerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCommPer) Is Nothing) Then
                Me.tableCommPer.InitVars
            End If
        End If
        Me.tablecompanyInfo = CType(MyBase.Tables("companyInfo"),companyInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecompanyInfo) Is Nothing) Then
                Me.tablecompanyInfo.InitVars
            End If
        End If
        Me.tablecontactCategory = CType(MyBase.Tables("contactCategory"),contactCategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontactCategory) Is Nothing) Then
                Me.tablecontactCategory.InitVars
            End If
        End If
        Me.tablecontacts = CType(MyBase.Tables("contacts"),contactsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontacts) Is Nothing) Then
                Me.tablecontacts.InitVars
            End If
        End If
        Me.tableCoverages = CType(MyBase.Tables("Coverages"),CoveragesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCoverages) Is Nothing) Then
                Me.tableCoverages.InitVars
            End If
        End If
        Me.tableDownPayType = CType(MyBase.Tables("DownPayType"),DownPayTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDownPayType) Is Nothing) Then
                Me.tableDownPayType.InitVars
            End If
        End If
        Me.tableemailAccounts = CType(MyBase.Tables("emailAccounts"),emailAccountsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableemailAccounts) Is Nothing) Then
                Me.tableemailAccounts.InitVars
            End If
        End If
        Me.tableEndorsement = CType(MyBase.Tables("Endorsement"),EndorsementDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEndorsement) Is Nothing) Then
                Me.tableEndorsement.InitVars
            End If
        End If
        Me.tableFavorites = CType(MyBase.Tables("Favorites"),FavoritesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFavorites) Is Nothing) Then
                Me.tableFavorites.InitVars
            End If
        End If
        Me.tableFeeTypes = CType(MyBase.Tables("FeeTypes"),FeeTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFeeTypes) Is Nothing) Then
                Me.tableFeeTypes.InitVars
            End If
        End If
        Me.tableFeeValues = CType(MyBase.Tables("FeeValues"),FeeValuesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFeeValues) Is Nothing) Then
                Me.tableFeeValues.InitVars
            End If
        End If
        Me.tableFeeValuesPolicy = CType(MyBase.Tables("FeeValuesPolicy"),FeeValuesPolicyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFeeValuesPolicy) Is Nothing) Then
                Me.tableFeeValuesPolicy.InitVars
            End If
        End If
        Me.tablefinCompany = CType(MyBase.Tables("finCompany"),finCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefinCompany) Is Nothing) Then
                Me.tablefinCompany.InitVars
            End If
        End If
        Me.tableForms = CType(MyBase.Tables("Forms"),FormsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableForms) Is Nothing) Then
                Me.tableForms.InitVars
            End If
        End If
        Me.tablehomeCoverage = CType(MyBase.Tables("homeCoverage"),homeCoverageDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehomeCoverage) Is Nothing) Then
                Me.tablehomeCoverage.InitVars
            End If
        End If
        Me.tableImages = CType(MyBase.Tables("Images"),ImagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImages) Is Nothing) Then
                Me.tableImages.InitVars
            End If
        End If
        Me.tableLetters = CType(MyBase.Tables("Letters"),LettersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLetters) Is Nothing) Then
                Me.tableLetters.InitVars
            End If
        End If
        Me.tableMailLog = CType(MyBase.Tables("MailLog"),MailLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMailLog) Is Nothing) Then
                Me.tableMailLog.InitVars
            End If
        End If
        Me.tableMessage = CType(MyBase.Tables("Message"),MessageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMessage) Is Nothing) Then
                Me.tableMessage.InitVars
            End If
        End If
        Me.tableMobileCoverage = CType(MyBase.Tables("MobileCoverage"),MobileCoverageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMobileCoverage) Is Nothing) Then
                Me.tableMobileCoverage.InitVars
            End If
        End If
        Me.tableNAICcodes = CType(MyBase.Tables("NAICcodes"),NAICcodesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAICcodes) Is Nothing) Then
                Me.tableNAICcodes.InitVars
            End If
        End If
        Me.tableoptions = CType(MyBase.Tables("options"),optionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableoptions) Is Nothing) Then
                Me.tableoptions.InitVars
            End If
        End If
        Me.tablepaymentInfo = CType(MyBase.Tables("paymentInfo"),paymentInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaymentInfo) Is Nothing) Then
                Me.tablepaymentInfo.InitVars
            End If
        End If
        Me.tablepolicyCov = CType(MyBase.Tables("policyCov"),policyCovDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepolicyCov) Is Nothing) Then
                Me.tablepolicyCov.InitVars
            End If
        End If
        Me.tablepolicyFields = CType(MyBase.Tables("policyFields"),policyFieldsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepolicyFields) Is Nothing) Then
                Me.tablepolicyFields.InitVars
            End If
        End If
        Me.tablepolicyTabs = CType(MyBase.Tables("policyTabs"),policyTabsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepolicyTabs) Is Nothing) Then
                Me.tablepolicyTabs.InitVars
            End If
        End If
        Me.tablepolicyTypes = CType(MyBase.Tables("policyTypes"),policyTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepolicyTypes) Is Nothing) Then
                Me.tablepolicyTypes.InitVars
            End If
        End If
        Me.tablepolicyValues = CType(MyBase.Tables("policyValues"),policyValuesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepolicyValues) Is Nothing) Then
                Me.tablepolicyValues.InitVars
            End If
        End If
        Me.tableqbExport = CType(MyBase.Tables("qbExport"),qbExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqbExport) Is Nothing) Then
                Me.tableqbExport.InitVars
            End If
        End If
        Me.tableReminders = CType(MyBase.Tables("Reminders"),RemindersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReminders) Is Nothing) Then
                Me.tableReminders.InitVars
            End If
        End If
        Me.tableSR22 = CType(MyBase.Tables("SR22"),SR22DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSR22) Is Nothing) Then
                Me.tableSR22.InitVars
            End If
        End If
        Me.tablewriteCheck = CType(MyBase.Tables("writeCheck"),writeCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablewriteCheck) Is Nothing) Then
                Me.tablewriteCheck.InitVars
            End If
        End If
    End Sub
    
End Class
