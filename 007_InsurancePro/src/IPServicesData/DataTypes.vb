' Data types that the desktop's IPServicesData web reference (009's Data.asmx) carries, as wsdl.exe declares
' them in the proxy's namespace (the same types as in the PelvoDor.IPServicesData reference).
Imports System.Xml.Serialization

Namespace IPServicesData
    
    ''' <summary>
    ''' Account connection record. Every property is a String, so an unset one is Nothing and
    ''' XmlSerializer omits its element rather than sending an empty one. The XmlType namespace must
    ''' match the one the service uses. With a different namespace, elements on either side no
    ''' longer bind to these properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/data")>  _
    Public Class IPSystem
        
        ''' <summary>
        ''' Private field names matter only to SerializableAttribute-based serialization, which
        ''' writes fields. XmlSerializer writes the public properties instead. Renaming a field
        ''' therefore leaves the web calls unchanged but breaks any runtime-serialized copy of the
        ''' object.
        ''' </summary>
        Private accountIDField As String
        
        Private databasePasswordField As String
        
        Private databaseServerField As String
        
        Private databaseUsernameField As String
        
        Private fTPPasswordField As String
        
        Private fTPUsernameField As String
        
        Private uniqueIDField As String
        
        Private databaseNameField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' The property name is the XML element name. Renaming it changes what is sent and what can
        ''' be read back, so rename only together with the service contract.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/data")>  _
    Public Class wsPrefillObject
        
        Private acordtaglistField() As String
        
        Private idField As String
        
        Private nameField As String
        
        ''' <summary>
        ''' The array is written as an Acordtaglist wrapper with one string child per entry. A
        ''' Nothing array leaves the wrapper out, while an empty array sends it with no children.
        ''' </summary>
        Public Property Acordtaglist() As String()
            Get
                Return Me.acordtaglistField
            End Get
            Set
                Me.acordtaglistField = value
            End Set
        End Property
        
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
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
    End Class
    
    ''' <summary>
    ''' Dates and Booleans here are value types, so XmlSerializer always writes them. An unset date
    ''' goes out as Date.MinValue (0001-01-01T00:00:00) and an unset flag as false, so the receiver
    ''' cannot tell "never set" from those values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/data")>  _
    Public Class Note
        
        Private recordIDField As Integer
        
        Private agentLinkIDField As Integer
        
        Private companyLinkIDField As Integer
        
        Private policyLinkIDField As Integer
        
        ''' <summary>
        ''' How a Date is written depends on its Kind. Utc gets a trailing Z, Local gets the
        ''' machine's offset, and Unspecified gets neither. For example, 09:00 Local on a machine at
        ''' UTC-5 is sent as 09:00:00-05:00.
        ''' </summary>
        Private createdDateField As Date
        
        Private completedDateField As Date
        
        Private isCompletedField As Boolean
        
        Private isCriticalField As Boolean
        
        Private isPaymentFollowUpField As Boolean
        
        Private isPopupField As Boolean
        
        Private isQuoteFollowUpField As Boolean
        
        Private isReminderField As Boolean
        
        Private isRenewalFollowUpField As Boolean
        
        ''' <summary>
        ''' Each follow-up date sits beside an Is... flag. The date can never be absent, so leaving
        ''' the flag false still sends Date.MinValue for the matching date.
        ''' </summary>
        Private paymentFollowUpDateField As Date
        
        Private quoteFollowUpDateField As Date
        
        Private reminderDateField As Date
        
        Private renewalFollowUpDateField As Date
        
        Private textField As String
        
        ''' <summary>
        ''' RecordID is a plain Integer, so 0 is sent when it is unset. The link IDs below behave
        ''' the same way.
        ''' </summary>
        Public Property RecordID() As Integer
            Get
                Return Me.recordIDField
            End Get
            Set
                Me.recordIDField = value
            End Set
        End Property
        
        Public Property AgentLinkID() As Integer
            Get
                Return Me.agentLinkIDField
            End Get
            Set
                Me.agentLinkIDField = value
            End Set
        End Property
        
        Public Property CompanyLinkID() As Integer
            Get
                Return Me.companyLinkIDField
            End Get
            Set
                Me.companyLinkIDField = value
            End Set
        End Property
        
        Public Property PolicyLinkID() As Integer
            Get
                Return Me.policyLinkIDField
            End Get
            Set
                Me.policyLinkIDField = value
            End Set
        End Property
        
        Public Property CreatedDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        Public Property CompletedDate() As Date
            Get
                Return Me.completedDateField
            End Get
            Set
                Me.completedDateField = value
            End Set
        End Property
        
        Public Property IsCompleted() As Boolean
            Get
                Return Me.isCompletedField
            End Get
            Set
                Me.isCompletedField = value
            End Set
        End Property
        
        Public Property IsCritical() As Boolean
            Get
                Return Me.isCriticalField
            End Get
            Set
                Me.isCriticalField = value
            End Set
        End Property
        
        Public Property IsPaymentFollowUp() As Boolean
            Get
                Return Me.isPaymentFollowUpField
            End Get
            Set
                Me.isPaymentFollowUpField = value
            End Set
        End Property
        
        Public Property IsPopup() As Boolean
            Get
                Return Me.isPopupField
            End Get
            Set
                Me.isPopupField = value
            End Set
        End Property
        
        Public Property IsQuoteFollowUp() As Boolean
            Get
                Return Me.isQuoteFollowUpField
            End Get
            Set
                Me.isQuoteFollowUpField = value
            End Set
        End Property
        
        Public Property IsReminder() As Boolean
            Get
                Return Me.isReminderField
            End Get
            Set
                Me.isReminderField = value
            End Set
        End Property
        
        Public Property IsRenewalFollowUp() As Boolean
            Get
                Return Me.isRenewalFollowUpField
            End Get
            Set
                Me.isRenewalFollowUpField = value
            End Set
        End Property
        
        Public Property PaymentFollowUpDate() As Date
            Get
                Return Me.paymentFollowUpDateField
            End Get
            Set
                Me.paymentFollowUpDateField = value
            End Set
        End Property
        
        Public Property QuoteFollowUpDate() As Date
            Get
                Return Me.quoteFollowUpDateField
            End Get
            Set
                Me.quoteFollowUpDateField = value
            End Set
        End Property
        
        Public Property ReminderDate() As Date
            Get
                Return Me.reminderDateField
            End Get
            Set
                Me.reminderDateField = value
            End Set
        End Property
        
        Public Property RenewalFollowUpDate() As Date
            Get
                Return Me.renewalFollowUpDateField
            End Get
            Set
                Me.renewalFollowUpDateField = value
            End Set
        End Property
        
        Public Property Text() As String
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Premium, Commission1 and AmountPaid are Double values. XmlSerializer writes them in
    ''' invariant form regardless of the machine's culture: 1234.5 goes out as 1234.5, never as
    ''' 1234,5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/data")>  _
    Public Class Commission
        
        Private idField As Integer
        
        Private commissionDateField As Date
        
        Private policyIDField As Integer
        
        Private companyIDField As Integer
        
        Private transactionField As String
        
        Private premiumField As Double
        
        Private commission1Field As Double
        
        Private commissionPaidField As Boolean
        
        Private commissionReconciledField As Boolean
        
        ''' <summary>
        ''' CommissionPaidDate is not nullable, so an unpaid commission still sends Date.MinValue
        ''' unless the date is set explicitly.
        ''' </summary>
        Private commissionPaidDateField As Date
        
        Private commissionPaidCheckNumberField As String
        
        Private notesField As String
        
        Private endorsementIDField As Integer
        
        Private agentIDField As Integer
        
        Private amountPaidField As Double
        
        Private isInitialCommissionField As Boolean
        
        ''' <summary>
        ''' The IDs here are plain Integers, so each is sent as 0 when unset. Nothing in this type
        ''' marks a commission as not yet stored.
        ''' </summary>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property CommissionDate() As Date
            Get
                Return Me.commissionDateField
            End Get
            Set
                Me.commissionDateField = value
            End Set
        End Property
        
        Public Property PolicyID() As Integer
            Get
                Return Me.policyIDField
            End Get
            Set
                Me.policyIDField = value
            End Set
        End Property
        
        Public Property CompanyID() As Integer
            Get
                Return Me.companyIDField
            End Get
            Set
                Me.companyIDField = value
            End Set
        End Property
        
        Public Property Transaction() As String
            Get
                Return Me.transactionField
            End Get
            Set
                Me.transactionField = value
            End Set
        End Property
        
        Public Property Premium() As Double
            Get
                Return Me.premiumField
            End Get
            Set
                Me.premiumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is named Commission1, but the attribute keeps the XML element name
        ''' Commission. The property may be renamed freely, but the attribute string must stay as it
        ''' is, or the value stops matching the element the service uses.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Commission")>  _
        Public Property Commission1() As Double
            Get
                Return Me.commission1Field
            End Get
            Set
                Me.commission1Field = value
            End Set
        End Property
        
        Public Property CommissionPaid() As Boolean
            Get
                Return Me.commissionPaidField
            End Get
            Set
                Me.commissionPaidField = value
            End Set
        End Property
        
        Public Property CommissionReconciled() As Boolean
            Get
                Return Me.commissionReconciledField
            End Get
            Set
                Me.commissionReconciledField = value
            End Set
        End Property
        
        Public Property CommissionPaidDate() As Date
            Get
                Return Me.commissionPaidDateField
            End Get
            Set
                Me.commissionPaidDateField = value
            End Set
        End Property
        
        Public Property CommissionPaidCheckNumber() As String
            Get
                Return Me.commissionPaidCheckNumberField
            End Get
            Set
                Me.commissionPaidCheckNumberField = value
            End Set
        End Property
        
        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
            End Set
        End Property
        
        Public Property EndorsementID() As Integer
            Get
                Return Me.endorsementIDField
            End Get
            Set
                Me.endorsementIDField = value
            End Set
        End Property
        
        Public Property AgentID() As Integer
            Get
                Return Me.agentIDField
            End Get
            Set
                Me.agentIDField = value
            End Set
        End Property
        
        Public Property AmountPaid() As Double
            Get
                Return Me.amountPaidField
            End Get
            Set
                Me.amountPaidField = value
            End Set
        End Property
        
        Public Property IsInitialCommission() As Boolean
            Get
                Return Me.isInitialCommissionField
            End Get
            Set
                Me.isInitialCommissionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' XML element names equal the property names exactly, and matching is case-sensitive. The
    ''' mixed casing here, such as AddressLine1 next to agentAddressLine2, must therefore stay as it
    ''' is. Making the names consistent would change the elements sent and read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/data")>  _
    Public Class Agent
        
        Private recordIDField As Integer
        
        Private nameField As String
        
        Private flatFeeField As Double
        
        Private commissionPercentField As Double
        
        Private addressLine1Field As String
        
        Private agentAddressLine2Field As String
        
        Private agentAddressCityField As String
        
        Private agentAddressStateField As String
        
        Private agentAddressZipField As String
        
        Private agentPhone1Field As String
        
        Private agentPhone2Field As String
        
        Private agentNotesField As String
        
        Private agentPayTypeField As String
        
        ''' <summary>
        ''' agentRate, agentActive, adminAccess, the access... members, logged, prefill and bLocked
        ''' are typed Integer, while IsAdmin is Boolean. Each is serialized as its declared type.
        ''' Changing a type here changes the XML value format, so convert in the calling code
        ''' instead.
        ''' </summary>
        Private agentRateField As Integer
        
        Private agentActiveField As Integer
        
        Private userIDField As String
        
        Private passwordField As String
        
        Private adminAccessField As Integer
        
        Private isAdminField As Boolean
        
        Private accessReportField As Integer
        
        Private accessDeletePayField As Integer
        
        Private accessDailyField As Integer
        
        Private accessSetupAgencyField As Integer
        
        Private accessReconcileField As Integer
        
        Private accessWriteCheckField As Integer
        
        Private aaAgentIDField As Integer
        
        Private agencyIDField As Integer
        
        Private accessPostField As Integer
        
        Private loggedField As Integer
        
        Private prefillField As Integer
        
        Private bLockedField As Integer
        
        Private dateCreatedField As Date
        
        Private dateModifiedField As Date
        
        Private dateDeletedField As Date
        
        Private deletedByField As Integer
        
        Private agencyBuzzIDField As Integer
        
        Private eZLynxIDField As String
        
        Private velsaRioIDField As String
        
        ''' <summary>
        ''' Signature is a whole Supplemental nested inside the Agent element, including its
        ''' PrivateKey bytes. A Nothing signature leaves the element out.
        ''' </summary>
        Private signatureField As Supplemental
        
        Private defaultBankAccountIDField As Integer
        
        Public Property RecordID() As Integer
            Get
                Return Me.recordIDField
            End Get
            Set
                Me.recordIDField = value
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
        
        Public Property FlatFee() As Double
            Get
                Return Me.flatFeeField
            End Get
            Set
                Me.flatFeeField = value
            End Set
        End Property
        
        Public Property CommissionPercent() As Double
            Get
                Return Me.commissionPercentField
            End Get
            Set
                Me.commissionPercentField = value
            End Set
        End Property
        
        Public Property AddressLine1() As String
            Get
                Return Me.addressLine1Field
            End Get
            Set
                Me.addressLine1Field = value
            End Set
        End Property
        
        Public Property agentAddressLine2() As String
            Get
                Return Me.agentAddressLine2Field
            End Get
            Set
                Me.agentAddressLine2Field = value
            End Set
        End Property
        
        Public Property agentAddressCity() As String
            Get
                Return Me.agentAddressCityField
            End Get
            Set
                Me.agentAddressCityField = value
            End Set
        End Property
        
        Public Property agentAddressState() As String
            Get
                Return Me.agentAddressStateField
            End Get
            Set
                Me.agentAddressStateField = value
            End Set
        End Property
        
        Public Property agentAddressZip() As String
            Get
                Return Me.agentAddressZipField
            End Get
            Set
                Me.agentAddressZipField = value
            End Set
        End Property
        
        Public Property agentPhone1() As String
            Get
                Return Me.agentPhone1Field
            End Get
            Set
                Me.agentPhone1Field = value
            End Set
        End Property
        
        Public Property agentPhone2() As String
            Get
                Return Me.agentPhone2Field
            End Get
            Set
                Me.agentPhone2Field = value
            End Set
        End Property
        
        Public Property agentNotes() As String
            Get
                Return Me.agentNotesField
            End Get
            Set
                Me.agentNotesField = value
            End Set
        End Property
        
        Public Property agentPayType() As String
            Get
                Return Me.agentPayTypeField
            End Get
            Set
                Me.agentPayTypeField = value
            End Set
        End Property
        
        Public Property agentRate() As Integer
            Get
                Return Me.agentRateField
            End Get
            Set
                Me.agentRateField = value
            End Set
        End Property
        
        Public Property agentActive() As Integer
            Get
                Return Me.agentActiveField
            End Get
            Set
                Me.agentActiveField = value
            End Set
        End Property
        
        Public Property userID() As String
            Get
                Return Me.userIDField
            End Get
            Set
                Me.userIDField = value
            End Set
        End Property
        
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        Public Property adminAccess() As Integer
            Get
                Return Me.adminAccessField
            End Get
            Set
                Me.adminAccessField = value
            End Set
        End Property
        
        Public Property IsAdmin() As Boolean
            Get
                Return Me.isAdminField
            End Get
            Set
                Me.isAdminField = value
            End Set
        End Property
        
        Public Property accessReport() As Integer
            Get
                Return Me.accessReportField
            End Get
            Set
                Me.accessReportField = value
            End Set
        End Property
        
        Public Property accessDeletePay() As Integer
            Get
                Return Me.accessDeletePayField
            End Get
            Set
                Me.accessDeletePayField = value
            End Set
        End Property
        
        Public Property accessDaily() As Integer
            Get
                Return Me.accessDailyField
            End Get
            Set
                Me.accessDailyField = value
            End Set
        End Property
        
        Public Property accessSetupAgency() As Integer
            Get
                Return Me.accessSetupAgencyField
            End Get
            Set
                Me.accessSetupAgencyField = value
            End Set
        End Property
        
        Public Property accessReconcile() As Integer
            Get
                Return Me.accessReconcileField
            End Get
            Set
                Me.accessReconcileField = value
            End Set
        End Property
        
        Public Property accessWriteCheck() As Integer
            Get
                Return Me.accessWriteCheckField
            End Get
            Set
                Me.accessWriteCheckField = value
            End Set
        End Property
        
        Public Property aaAgentID() As Integer
            Get
                Return Me.aaAgentIDField
            End Get
            Set
                Me.aaAgentIDField = value
            End Set
        End Property
        
        Public Property agencyID() As Integer
            Get
                Return Me.agencyIDField
            End Get
            Set
                Me.agencyIDField = value
            End Set
        End Property
        
        Public Property accessPost() As Integer
            Get
                Return Me.accessPostField
            End Get
            Set
                Me.accessPostField = value
            End Set
        End Property
        
        Public Property logged() As Integer
            Get
                Return Me.loggedField
            End Get
            Set
                Me.loggedField = value
            End Set
        End Property
        
        Public Property prefill() As Integer
            Get
                Return Me.prefillField
            End Get
            Set
                Me.prefillField = value
            End Set
        End Property
        
        Public Property bLocked() As Integer
            Get
                Return Me.bLockedField
            End Get
            Set
                Me.bLockedField = value
            End Set
        End Property
        
        Public Property DateCreated() As Date
            Get
                Return Me.dateCreatedField
            End Get
            Set
                Me.dateCreatedField = value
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
        
        Public Property DateDeleted() As Date
            Get
                Return Me.dateDeletedField
            End Get
            Set
                Me.dateDeletedField = value
            End Set
        End Property
        
        Public Property DeletedBy() As Integer
            Get
                Return Me.deletedByField
            End Get
            Set
                Me.deletedByField = value
            End Set
        End Property
        
        Public Property AgencyBuzzID() As Integer
            Get
                Return Me.agencyBuzzIDField
            End Get
            Set
                Me.agencyBuzzIDField = value
            End Set
        End Property
        
        Public Property EZLynxID() As String
            Get
                Return Me.eZLynxIDField
            End Get
            Set
                Me.eZLynxIDField = value
            End Set
        End Property
        
        Public Property VelsaRioID() As String
            Get
                Return Me.velsaRioIDField
            End Get
            Set
                Me.velsaRioIDField = value
            End Set
        End Property
        
        Public Property Signature() As Supplemental
            Get
                Return Me.signatureField
            End Get
            Set
                Me.signatureField = value
            End Set
        End Property
        
        Public Property DefaultBankAccountID() As Integer
            Get
                Return Me.defaultBankAccountIDField
            End Get
            Set
                Me.defaultBankAccountIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Stored document record. The EmailFolder, ObjectType and OwnerType values are written as enum
    ''' member names. A name in a reply that matches no member of the local enum makes XmlSerializer
    ''' throw InvalidOperationException while reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/data")>  _
    Public Class Supplemental
        
        Private recordIDField As Integer
        
        Private dateCreatedField As Date
        
        Private dateModifiedField As Date
        
        Private deletedByField As Integer
        
        ''' <summary>
        ''' Deleted and DeletedBy are plain value types, so false and 0 are sent when unset, and
        ''' DateCreated and DateModified go out as Date.MinValue.
        ''' </summary>
        Private deletedField As Boolean
        
        Private descriptionField As String
        
        Private emailUIDLField As String
        
        Private emailFolderField As EmailFolders
        
        Private fileNameField As String
        
        Private objectNameField As String
        
        Private objectTypeField As ObjectTypes
        
        Private ownerIDField As Integer
        
        Private ownerTypeField As OwnerTypes
        
        Private md5HashField As String
        
        Private privateKeyField() As Byte
        
        Public Property RecordID() As Integer
            Get
                Return Me.recordIDField
            End Get
            Set
                Me.recordIDField = value
            End Set
        End Property
        
        Public Property DateCreated() As Date
            Get
                Return Me.dateCreatedField
            End Get
            Set
                Me.dateCreatedField = value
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
        
        Public Property DeletedBy() As Integer
            Get
                Return Me.deletedByField
            End Get
            Set
                Me.deletedByField = value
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
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property EmailUIDL() As String
            Get
                Return Me.emailUIDLField
            End Get
            Set
                Me.emailUIDLField = value
            End Set
        End Property
        
        Public Property EmailFolder() As EmailFolders
            Get
                Return Me.emailFolderField
            End Get
            Set
                Me.emailFolderField = value
            End Set
        End Property
        
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
            End Set
        End Property
        
        Public Property ObjectName() As String
            Get
                Return Me.objectNameField
            End Get
            Set
                Me.objectNameField = value
            End Set
        End Property
        
        Public Property ObjectType() As ObjectTypes
            Get
                Return Me.objectTypeField
            End Get
            Set
                Me.objectTypeField = value
            End Set
        End Property
        
        Public Property OwnerID() As Integer
            Get
                Return Me.ownerIDField
            End Get
            Set
                Me.ownerIDField = value
            End Set
        End Property
        
        Public Property OwnerType() As OwnerTypes
            Get
                Return Me.ownerTypeField
            End Get
            Set
                Me.ownerTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The hash is carried only as text. Nothing in this type computes it or compares it with
        ''' the bytes or the file.
        ''' </summary>
        Public Property Md5Hash() As String
            Get
                Return Me.md5HashField
            End Get
            Set
                Me.md5HashField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType base64Binary sends the bytes as base64 text, four characters for every three
        ''' bytes. For example, 3000 bytes become 4000 characters. A Nothing array leaves the
        ''' element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property PrivateKey() As Byte()
            Get
                Return Me.privateKeyField
            End Get
            Set
                Me.privateKeyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A single string key and value pair. Nothing here stops two entries in one list from sharing
    ''' a key, or a key from being Nothing, which omits its element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/data")>  _
    Public Class IPCriteria
        
        Private keyField As String
        
        Private valueField As String
        
        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Every criterion in this filter is a Use... Boolean paired with a value. The Booleans are
    ''' value types, so each one is always serialized, false when never set. The value and its flag
    ''' travel independently: setting a value does not set its flag, and clearing a flag does not
    ''' clear the value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/data")>  _
    Public Class SupplementalDbFilter
        
        Private useCreatedDateRangeField As Boolean
        
        ''' <summary>
        ''' Nullable(Of Date) lets a date range end be truly absent, unlike the plain Date fields
        ''' elsewhere. Combined with IsNullable, an absent end still appears as a nil element.
        ''' </summary>
        Private beginCreatedDateRangeField As System.Nullable(Of Date)
        
        Private endCreatedDateRangeField As System.Nullable(Of Date)
        
        Private useIsDeletedField As Boolean
        
        Private isDeletedField As Boolean
        
        Private useDeletedDateRangeField As Boolean
        
        Private beginDeletedDateRangeField As System.Nullable(Of Date)
        
        Private endDeletedDateRangeField As System.Nullable(Of Date)
        
        Private useFilenameField As Boolean
        
        Private filenameField As String
        
        ''' <summary>
        ''' Wildcard is carried as plain text. Nothing in this type checks it or applies it to
        ''' Filename.
        ''' </summary>
        Private wildcardField As String
        
        Private useOwnerIdField As Boolean
        
        ''' <summary>
        ''' OwnerId is nullable, so Nothing is sent as a nil element. That is distinct from 0, which
        ''' a plain Integer would have sent.
        ''' </summary>
        Private ownerIdField As System.Nullable(Of Integer)
        
        Private useOwnerTypeField As Boolean
        
        ''' <summary>
        ''' Serialized as an OwnerType wrapper with one child per enum value. A Nothing array leaves
        ''' the wrapper out, while an empty array sends an empty wrapper. Those are two different
        ''' messages.
        ''' </summary>
        Private ownerTypeField() As OwnerTypes
        
        Private useFileTypeField As Boolean
        
        ''' <summary>
        ''' Same array rules as OwnerType: Nothing omits the FileType element, and an empty array
        ''' sends it with no children. Each entry is written as its enum member name.
        ''' </summary>
        Private fileTypeField() As ObjectTypes
        
        Private useDescriptionField As Boolean
        
        Private descriptionField As String
        
        Private useObjectNameField As Boolean
        
        Private objectNameField As String
        
        Private useLimitRestrictionField As Boolean
        
        ''' <summary>
        ''' LimitRestriction is a plain Integer, so 0 goes out whenever it is unset, whatever
        ''' UseLimitRestriction holds.
        ''' </summary>
        Private limitRestrictionField As Integer
        
        Public Property UseCreatedDateRange() As Boolean
            Get
                Return Me.useCreatedDateRangeField
            End Get
            Set
                Me.useCreatedDateRangeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=True makes XmlSerializer write Nothing as an element marked xsi:nil="true"
        ''' rather than leaving it out. For example, BeginCreatedDateRange = Nothing is sent as
        ''' &lt;BeginCreatedDateRange xsi:nil="true" /&gt;, so the element is always present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BeginCreatedDateRange() As System.Nullable(Of Date)
            Get
                Return Me.beginCreatedDateRangeField
            End Get
            Set
                Me.beginCreatedDateRangeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EndCreatedDateRange() As System.Nullable(Of Date)
            Get
                Return Me.endCreatedDateRangeField
            End Get
            Set
                Me.endCreatedDateRangeField = value
            End Set
        End Property
        
        Public Property UseIsDeleted() As Boolean
            Get
                Return Me.useIsDeletedField
            End Get
            Set
                Me.useIsDeletedField = value
            End Set
        End Property
        
        Public Property IsDeleted() As Boolean
            Get
                Return Me.isDeletedField
            End Get
            Set
                Me.isDeletedField = value
            End Set
        End Property
        
        Public Property UseDeletedDateRange() As Boolean
            Get
                Return Me.useDeletedDateRangeField
            End Get
            Set
                Me.useDeletedDateRangeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BeginDeletedDateRange() As System.Nullable(Of Date)
            Get
                Return Me.beginDeletedDateRangeField
            End Get
            Set
                Me.beginDeletedDateRangeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EndDeletedDateRange() As System.Nullable(Of Date)
            Get
                Return Me.endDeletedDateRangeField
            End Get
            Set
                Me.endDeletedDateRangeField = value
            End Set
        End Property
        
        Public Property UseFilename() As Boolean
            Get
                Return Me.useFilenameField
            End Get
            Set
                Me.useFilenameField = value
            End Set
        End Property
        
        Public Property Filename() As String
            Get
                Return Me.filenameField
            End Get
            Set
                Me.filenameField = value
            End Set
        End Property
        
        Public Property Wildcard() As String
            Get
                Return Me.wildcardField
            End Get
            Set
                Me.wildcardField = value
            End Set
        End Property
        
        Public Property UseOwnerId() As Boolean
            Get
                Return Me.useOwnerIdField
            End Get
            Set
                Me.useOwnerIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property OwnerId() As System.Nullable(Of Integer)
            Get
                Return Me.ownerIdField
            End Get
            Set
                Me.ownerIdField = value
            End Set
        End Property
        
        Public Property UseOwnerType() As Boolean
            Get
                Return Me.useOwnerTypeField
            End Get
            Set
                Me.useOwnerTypeField = value
            End Set
        End Property
        
        Public Property OwnerType() As OwnerTypes()
            Get
                Return Me.ownerTypeField
            End Get
            Set
                Me.ownerTypeField = value
            End Set
        End Property
        
        Public Property UseFileType() As Boolean
            Get
                Return Me.useFileTypeField
            End Get
            Set
                Me.useFileTypeField = value
            End Set
        End Property
        
        Public Property FileType() As ObjectTypes()
            Get
                Return Me.fileTypeField
            End Get
            Set
                Me.fileTypeField = value
            End Set
        End Property
        
        Public Property UseDescription() As Boolean
            Get
                Return Me.useDescriptionField
            End Get
            Set
                Me.useDescriptionField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property UseObjectName() As Boolean
            Get
                Return Me.useObjectNameField
            End Get
            Set
                Me.useObjectNameField = value
            End Set
        End Property
        
        Public Property ObjectName() As String
            Get
                Return Me.objectNameField
            End Get
            Set
                Me.objectNameField = value
            End Set
        End Property
        
        Public Property UseLimitRestriction() As Boolean
            Get
                Return Me.useLimitRestrictionField
            End Get
            Set
                Me.useLimitRestrictionField = value
            End Set
        End Property
        
        Public Property LimitRestriction() As Integer
            Get
                Return Me.limitRestrictionField
            End Get
            Set
                Me.limitRestrictionField = value
            End Set
        End Property
    End Class
    
End Namespace
