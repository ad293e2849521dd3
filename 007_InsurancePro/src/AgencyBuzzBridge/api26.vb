' Declares api26, a SOAP client class for the service binding named api26Soap. It inherits
' SoapHttpClientProtocol, which turns each call into a SOAP request sent over HTTP and reads the
' reply back. This declaration holds only per-operation members. For each remote operation there
' is a private SendOrPostCallback field and a public event of the same operation name plus
' Completed, typed by a matching CompletedEventHandler delegate. Fields and events run in the same
' order. The operations span contacts, notes, distribution lists, mailings, calendar events,
' phones, policies with carriers and lines of business, contact companies, social posting and
' watches, and account, user and location records.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AgencyBuzzBridge
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="api26Soap", [Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class api26
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each field of this form holds a System.Threading.SendOrPostCallback, the
        ''' one-Object-argument delegate type that SynchronizationContext.Post and
        ''' AsyncOperation.PostOperationCompleted accept. The field name is the operation name plus
        ''' OperationCompleted, and it lines up with the event named as the operation plus Completed
        ''' further down. Here that pair is fn_ValidateUser with fn_ValidateUserCompleted. As a
        ''' delegate field it is Nothing until assigned, and being Private it is reachable only from
        ''' inside api26.
        ''' </summary>
        Private fn_ValidateUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with the event fn_RequestLoginCredentialCompleted. Together with the
        ''' fn_ValidateUser field above, it heads the list, and both events keep that same place at
        ''' the head of the event list.
        ''' </summary>
        Private fn_RequestLoginCredentialOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Both QQNotify operations lack the fn_ prefix, yet the naming rule still works on the
        ''' full operation name. If either the field or the event is renamed, the other should be
        ''' renamed too, so the pair keeps reading as one operation.
        ''' </summary>
        Private QQNotifyContactUpdatedOrInsertedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with QQNotifyPolicyUpdatedOrInsertedCompleted, the policy counterpart of the
        ''' contact notification field just above.
        ''' </summary>
        Private QQNotifyPolicyUpdatedOrInsertedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The fields from here through fn_GetAccountSettings serve lookup operations: email
        ''' selectors, phone selectors, event types, note classifications, holidays and account
        ''' settings. Each keeps the usual pairing with its own Completed event and handler type.
        ''' </summary>
        Private fn_GetEmailSelectorsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetPhoneSelectorsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetEventTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetNoteClassificationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetHolidaysOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetAccountSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Contact operations run from here through fn_UpdateContactOptOut. They cover select,
        ''' insert, import, insert-or-update (also a by-email variant), update, two deletes and an
        ''' opt-out update. Each is a separate member with its own event, so a handler attached to
        ''' one of them is not attached to any other.
        ''' </summary>
        Private fn_SelectContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_InsertContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_ImportContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_InsertOrUpdateContactOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The underscore inside the operation name carries into every derived name, giving
        ''' fn_InsertOrUpdateContact_ByEmailCompleted for the event. Dropping it on one side alone
        ''' would leave the field and event names out of step.
        ''' </summary>
        Private fn_InsertOrUpdateContact_ByEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_UpdateContactOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' fn_DeleteContactAsUser and fn_DeleteContact, the next field, are distinct operations
        ''' with distinct events. Code waiting for a contact delete must subscribe to the event of
        ''' the operation it actually calls.
        ''' </summary>
        Private fn_DeleteContactAsUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_DeleteContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_UpdateContactOptOutOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Note operations (select, insert, update, delete) occupy this and the next three fields,
        ''' in the same order as their events.
        ''' </summary>
        Private fn_SelectNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_InsertNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_UpdateNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_DeleteNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Distribution list operations come next: insert, update and delete of a list, then insert
        ''' and delete of a list member. The member operations are separate names, so each has its
        ''' own completion field and event.
        ''' </summary>
        Private fn_InsertDistributionListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_UpdateDistributionListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_DeleteDistributionListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_InsertDistributionListMemberOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_DeleteDistributionListMemberOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Mailing operations run from here through fn_DeleteMailing. fn_WritePrintMailing and
        ''' fn_GetPrintMailing sit between select and insert, and fn_DeleteSurvey sits among them.
        ''' The event list follows the same order, which helps when matching a field to its event by
        ''' position.
        ''' </summary>
        Private fn_SelectMailingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_WritePrintMailingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' fn_GetPrintMailing works on one print mailing. Its plural fn_GetPrintMailings appears
        ''' near the end of the list and is a separate operation with a separate event.
        ''' </summary>
        Private fn_GetPrintMailingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_InsertMailingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_UpdateMailingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_DeleteSurveyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_DeleteMailingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Calendar event operations (write, get, delete) follow. Here the word Event is part of
        ''' the operation name, as in fn_WriteEventCompleted. It has nothing to do with the VB Event
        ''' keyword used for the completion notifications.
        ''' </summary>
        Private fn_WriteEventOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetEventOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_DeleteEventOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Phone operations (select, insert, update, delete) fill this and the next three fields,
        ''' matching the note and contact naming pattern.
        ''' </summary>
        Private fn_SelectPhoneOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_InsertPhoneOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_UpdatePhoneOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_DeletePhoneOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Policy-related operations run from here through fn_UpdatePolicyStatus.
        ''' fn_SelectAllPolicies comes first, then the carrier and line-of-business lookups, then
        ''' single-policy select, existing-id lookup, insert-or-update, policy contacts, two deletes
        ''' and a status update.
        ''' </summary>
        Private fn_SelectAllPoliciesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The three RetrieveOrInsert operations, like the QQNotify ones, have no fn_ prefix. Their
        ''' events are RetrieveOrInsertCarrierCompleted, RetrieveOrInsertCarrierFullByNameCompleted
        ''' and RetrieveOrInsertLobCompleted.
        ''' </summary>
        Private RetrieveOrInsertCarrierOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetrieveOrInsertCarrierFullByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetrieveOrInsertLobOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_SelectPolicyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with fn_GetExistingPolicyIdCompleted, one of the few policy operations named as a
        ''' lookup rather than a change.
        ''' </summary>
        Private fn_GetExistingPolicyIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_InsertOrUpdatePolicyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_InsertOrUpdatePolicyContactsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' fn_DeletePolicyAsUser and fn_DeletePolicy below it mirror the two contact deletes. They
        ''' are separate operations, each with its own completion field and event.
        ''' </summary>
        Private fn_DeletePolicyAsUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_DeletePolicyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_UpdatePolicyStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Contact company operations: select, insert-or-update and delete, in that order here and
        ''' among the events.
        ''' </summary>
        Private fn_SelectContactCompanyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_InsertOrUpdateContactCompanyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_DeleteContactCompanyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' fn_InsertInstantSend and fn_WebAction, the field after it, stand on their own rather
        ''' than in a larger group. They still follow the same field and event pairing.
        ''' </summary>
        Private fn_InsertInstantSendOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_WebActionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' List-style Get operations run from here through fn_GetEvents: companies, users,
        ''' locations, notes, lines of business, contact lines of business, distribution lists,
        ''' mailings and events. Each plural name is distinct from the singular select or get field
        ''' of the same area declared earlier.
        ''' </summary>
        Private fn_GetCompaniesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetUsersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetLocationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetLinesOfBusinessOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetContactLinesOfBusinessOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetDistributionListsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetMailingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetEventsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' fn_ContactSetOptOut is a different operation from fn_UpdateContactOptOut declared among
        ''' the contact fields. Each raises its own completion event.
        ''' </summary>
        Private fn_ContactSetOptOutOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' VB identifiers ignore case, so a new member spelled fn_InsertOrUpdateLob or fn_GetLobs
        ''' would clash with these LOB names. RetrieveOrInsertLob, fn_GetLinesOfBusiness and these
        ''' two stay distinct only because their full names differ.
        ''' </summary>
        Private fn_InsertOrUpdateLOBOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetLOBsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Social operations run from here through fn_WriteSocialWatch. They cover networks,
        ''' scheduled posts, watches, alerts and alert status, and publishing, with fn_GetShortURL
        ''' placed among them. Its pairing follows the same rule.
        ''' </summary>
        Private fn_GetSocialNetworksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetScheduledSocialPostsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_DeleteScheduledSocialPostOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_DeleteSocialWatchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The URL capitals in the operation name carry into the event name
        ''' fn_GetShortURLCompleted. Changing case here does not change the identifier in VB, but
        ''' keeping both spellings alike keeps the pair easy to read.
        ''' </summary>
        Private fn_GetShortURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_PublishToSocialOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetSocialWatchesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_SetAlertStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetSocialAlertsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_WriteSocialWatchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Write operations for account, user and location records use the Write prefix instead of
        ''' Insert or Update, as fn_WriteEvent and fn_WriteSocialWatch also do.
        ''' </summary>
        Private fn_WriteAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_WriteUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_WriteLocationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The print-mailing queue, the product status update for a contact, the plural
        ''' print-mailing fetch and the referral source list close the operation fields. Each has
        ''' its Completed event at the end of the event list.
        ''' </summary>
        Private fn_QueuePrintMailingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_UpdateProductStatusForContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetPrintMailingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_GetReferralSourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A plain Boolean with no matching event, unlike the fields above. VB starts it as False
        ''' until code assigns it, so reading it before any assignment gives False.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Event fn_ValidateUserCompleted As fn_ValidateUserCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_RequestLoginCredentialCompleted As fn_RequestLoginCredentialCompletedEventHandler
        
        '''<remarks/>
        Public Event QQNotifyContactUpdatedOrInsertedCompleted As QQNotifyContactUpdatedOrInsertedCompletedEventHandler
        
        '''<remarks/>
        Public Event QQNotifyPolicyUpdatedOrInsertedCompleted As QQNotifyPolicyUpdatedOrInsertedCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetEmailSelectorsCompleted As fn_GetEmailSelectorsCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetPhoneSelectorsCompleted As fn_GetPhoneSelectorsCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetEventTypesCompleted As fn_GetEventTypesCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetNoteClassificationsCompleted As fn_GetNoteClassificationsCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetHolidaysCompleted As fn_GetHolidaysCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetAccountSettingsCompleted As fn_GetAccountSettingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_SelectContactCompleted As fn_SelectContactCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_InsertContactCompleted As fn_InsertContactCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_ImportContactCompleted As fn_ImportContactCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_InsertOrUpdateContactCompleted As fn_InsertOrUpdateContactCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_InsertOrUpdateContact_ByEmailCompleted As fn_InsertOrUpdateContact_ByEmailCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_UpdateContactCompleted As fn_UpdateContactCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_DeleteContactAsUserCompleted As fn_DeleteContactAsUserCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_DeleteContactCompleted As fn_DeleteContactCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_UpdateContactOptOutCompleted As fn_UpdateContactOptOutCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_SelectNoteCompleted As fn_SelectNoteCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_InsertNoteCompleted As fn_InsertNoteCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_UpdateNoteCompleted As fn_UpdateNoteCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_DeleteNoteCompleted As fn_DeleteNoteCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_InsertDistributionListCompleted As fn_InsertDistributionListCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_UpdateDistributionListCompleted As fn_UpdateDistributionListCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_DeleteDistributionListCompleted As fn_DeleteDistributionListCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_InsertDistributionListMemberCompleted As fn_InsertDistributionListMemberCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_DeleteDistributionListMemberCompleted As fn_DeleteDistributionListMemberCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_SelectMailingCompleted As fn_SelectMailingCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_WritePrintMailingCompleted As fn_WritePrintMailingCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetPrintMailingCompleted As fn_GetPrintMailingCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_InsertMailingCompleted As fn_InsertMailingCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_UpdateMailingCompleted As fn_UpdateMailingCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_DeleteSurveyCompleted As fn_DeleteSurveyCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_DeleteMailingCompleted As fn_DeleteMailingCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_WriteEventCompleted As fn_WriteEventCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetEventCompleted As fn_GetEventCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_DeleteEventCompleted As fn_DeleteEventCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_SelectPhoneCompleted As fn_SelectPhoneCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_InsertPhoneCompleted As fn_InsertPhoneCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_UpdatePhoneCompleted As fn_UpdatePhoneCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_DeletePhoneCompleted As fn_DeletePhoneCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_SelectAllPoliciesCompleted As fn_SelectAllPoliciesCompletedEventHandler
        
        '''<remarks/>
        Public Event RetrieveOrInsertCarrierCompleted As RetrieveOrInsertCarrierCompletedEventHandler
        
        '''<remarks/>
        Public Event RetrieveOrInsertCarrierFullByNameCompleted As RetrieveOrInsertCarrierFullByNameCompletedEventHandler
        
        '''<remarks/>
        Public Event RetrieveOrInsertLobCompleted As RetrieveOrInsertLobCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_SelectPolicyCompleted As fn_SelectPolicyCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetExistingPolicyIdCompleted As fn_GetExistingPolicyIdCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_InsertOrUpdatePolicyCompleted As fn_InsertOrUpdatePolicyCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_InsertOrUpdatePolicyContactsCompleted As fn_InsertOrUpdatePolicyContactsCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_DeletePolicyAsUserCompleted As fn_DeletePolicyAsUserCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_DeletePolicyCompleted As fn_DeletePolicyCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_UpdatePolicyStatusCompleted As fn_UpdatePolicyStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_SelectContactCompanyCompleted As fn_SelectContactCompanyCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_InsertOrUpdateContactCompanyCompleted As fn_InsertOrUpdateContactCompanyCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_DeleteContactCompanyCompleted As fn_DeleteContactCompanyCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_InsertInstantSendCompleted As fn_InsertInstantSendCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_WebActionCompleted As fn_WebActionCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetCompaniesCompleted As fn_GetCompaniesCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetUsersCompleted As fn_GetUsersCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetLocationsCompleted As fn_GetLocationsCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetNotesCompleted As fn_GetNotesCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetLinesOfBusinessCompleted As fn_GetLinesOfBusinessCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetContactLinesOfBusinessCompleted As fn_GetContactLinesOfBusinessCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetDistributionListsCompleted As fn_GetDistributionListsCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetMailingsCompleted As fn_GetMailingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetEventsCompleted As fn_GetEventsCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_ContactSetOptOutCompleted As fn_ContactSetOptOutCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_InsertOrUpdateLOBCompleted As fn_InsertOrUpdateLOBCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetLOBsCompleted As fn_GetLOBsCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetSocialNetworksCompleted As fn_GetSocialNetworksCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetScheduledSocialPostsCompleted As fn_GetScheduledSocialPostsCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_DeleteScheduledSocialPostCompleted As fn_DeleteScheduledSocialPostCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_DeleteSocialWatchCompleted As fn_DeleteSocialWatchCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetShortURLCompleted As fn_GetShortURLCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_PublishToSocialCompleted As fn_PublishToSocialCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetSocialWatchesCompleted As fn_GetSocialWatchesCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_SetAlertStatusCompleted As fn_SetAlertStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetSocialAlertsCompleted As fn_GetSocialAlertsCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_WriteSocialWatchCompleted As fn_WriteSocialWatchCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_WriteAccountCompleted As fn_WriteAccountCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_WriteUserCompleted As fn_WriteUserCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_WriteLocationCompleted As fn_WriteLocationCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_QueuePrintMailingCompleted As fn_QueuePrintMailingCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_UpdateProductStatusForContactCompleted As fn_UpdateProductStatusForContactCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetPrintMailingsCompleted As fn_GetPrintMailingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fn_GetReferralSourcesCompleted As fn_GetReferralSourcesCompletedEventHandler
        
    End Class
    
End Namespace
