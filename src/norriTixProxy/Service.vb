' Declares a SOAP client proxy. The class inherits the endpoint URL, credentials, and synchronous
' and asynchronous invoke machinery from SoapHttpClientProtocol, and adds a private
' SendOrPostCallback field and a public Completed event for each operation name, paired by name.
' The SoapInclude attributes register the listed data types with the XML serializer, so values of
' those types can be written and read in SOAP-encoded messages where a member is declared with a
' more general type. The binding attribute ties the class to MessagingServiceBinding in the
' fenmefenAPI/service namespace. Option Strict Off lets narrowing conversions and late binding
' compile, which defers such errors to run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace norriTixProxy
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="MessagingServiceBinding", [Namespace]:="fenmefenAPI/service"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(PhoneAThonList)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Persona)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SortOption)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(StateTaxRate)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(DefinedFieldValue)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Question)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(CartItemDiscount)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(CartParent)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SearchCriteria)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Attachment)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Phone))>  _
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each field below has the SendOrPostCallback delegate type, which is the form
        ''' SoapHttpClientProtocol.InvokeAsync accepts as its completion callback: a Sub taking one
        ''' Object state argument. As a reference-typed instance field, it holds Nothing until
        ''' something assigns it. Each Service instance keeps its own set, so a callback stored on
        ''' one proxy object is never seen by another.
        ''' </summary>
        Private addAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The field names follow one pattern: the operation name plus OperationCompleted. Each
        ''' matches the public event named with the operation name plus Completed, declared further
        ''' down; for example, addAndProcessGiftOperationCompleted goes with
        ''' addAndProcessGiftCompleted and its addAndProcessGiftCompletedEventHandler type. Keeping
        ''' this three-way naming intact when an operation is added or renamed keeps the callback,
        ''' the event and the handler type findable as one unit.
        ''' </summary>
        Private addAndProcessGiftOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addAndProcessPaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Because the class is declared Partial, these Private fields are reachable from every
        ''' declaration of Service in the same namespace and assembly, but not from derived classes
        ''' or outside callers. A rename therefore only has to agree with code inside Service
        ''' itself, and the compiler reports any remaining use of the old name.
        ''' </summary>
        Private addContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addDisbursementOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' When the base class finishes an asynchronous call, it posts the stored callback through
        ''' an AsyncOperation, which uses the SynchronizationContext that was current when the call
        ''' was started. In a Windows Forms or WPF program, the callback and anything it raises
        ''' therefore run on the user interface thread. On a host with no context, they run on a
        ''' thread-pool thread.
        ''' </summary>
        Private addGiftOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addLoginCredentialsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each asynchronous call started through the base class's InvokeAsync carries a
        ''' caller-supplied userState, which is handed back with the results. Two calls outstanding
        ''' at once on one proxy need distinct userState objects, because the base class uses that
        ''' object to track the pending operation and rejects a duplicate with an exception.
        ''' </summary>
        Private addNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addOutlookIntegrationEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addOutlookIntegrationErrorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' An asynchronous call does not throw a SOAP fault or a network failure to the code that
        ''' started it. The base class captures the exception and hands it to the stored callback
        ''' inside the InvokeCompletedEventArgs state argument, in its Error property. Code that
        ''' reads results from a completed call has to check Error and Cancelled first; reading the
        ''' results while Error is set throws instead of returning data.
        ''' </summary>
        Private addOutlookIntegrationStatsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addPaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addPledgeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A SendOrPostCallback holds only a target method and no per-call data. Everything
        ''' specific to one call arrives in its state argument, so a single stored delegate can
        ''' serve several overlapping calls of the same operation without them overwriting each
        ''' other's results.
        ''' </summary>
        Private addRecurringGiftOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addRecurringGiftScheduleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The events are declared with explicit delegate types rather than parameter lists, so
        ''' every subscriber must match that delegate's signature. RaiseEvent on an event with no
        ''' subscribers does nothing, so a completion nobody listens for produces no error and its
        ''' result, including any Error, goes unobserved.
        ''' </summary>
        Private addRelationshipOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addSegmentedDonationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The state argument of a SendOrPostCallback is typed Object. Under Option Strict Off,
        ''' code can use it late bound or assign it to a narrower type without an explicit cast. A
        ''' wrong type or missing member then shows up as an InvalidCastException or
        ''' MissingMemberException at run time, not as a compile error.
        ''' </summary>
        Private addSegmentedPledgeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addSoftCreditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private applyDefinedValuesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' connect, externalLogin, login and logout each have their own field and event. A handler
        ''' attached to loginCompleted receives nothing when connect or externalLogin finishes, so
        ''' code waiting on any of them must subscribe to the matching event.
        ''' </summary>
        Private connectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private externalLoginOperationCompleted As System.Threading.SendOrPostCallback
        
        Private findAccountsForOutlookIntegrationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' getAccount, getAccountById, getAccountByPersonaType and the other getAccount variants
        ''' are separate operations with separate callbacks and events. A handler on
        ''' getAccountCompleted is not notified when getAccountById returns, even though both names
        ''' share a prefix.
        ''' </summary>
        Private getAccountByIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAccountByPersonaTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAccountByUniqueDefinedValueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAccountFromPhoneAThonListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAccountInvolvePrivacySettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAccountRefOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getApproachesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCachedCartElementsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCachedDefinedFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCachedJournalEntriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A handler should be attached to a Completed event before the matching asynchronous call
        ''' starts. On a user interface thread, a handler added later in the same method still sees
        ''' the completion, because the post waits for that thread to be free. On a host with no
        ''' context, the callback may run on a pool thread before the handler exists, and the result
        ''' is then lost.
        ''' </summary>
        Private getCachedQueryResultsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCachedRelationshipsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCalendarItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCampaignsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCartCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCartElementsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCartItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCartPreferencesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getContactByUniqueDefinedValueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getContactRefOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDeclarationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDefinedFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDefinedFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDisbursementOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDonorLoginAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDonorLoginPreferencesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDuplicateAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDuplicateAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDynamicQueryResultStatsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDynamicQueryResultsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEntityRoleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getExistingQueryResultStatsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getExistingQueryResultsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getFundsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completions of different operations arrive in whatever order the service responds, not
        ''' the order in which the calls were started. When one call's result decides whether
        ''' another call is made, the second call has to be started from the first one's completion
        ''' rather than issued right after it.
        ''' </summary>
        Private getGiftOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getInvalidOrderDetailQuantitiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getInvitationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getJournalEntriesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getLettersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMyAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMyAccountByPersonaTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMyEntityRoleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMyJournalEntriesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMyJournalSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMyPrivacyPreferencesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNextCartElementsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNextDefinedFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNextJournalEntriesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNextQueryResultsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNextRelationshipsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNoteByUniqueDefinedValueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNoteRefOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getOrganizationPreferencesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getOutlookIntegrationContactMethodsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getOutlookIntegrationVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPhoneAThonListsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Because completions are posted to the captured context, a slow handler on a user
        ''' interface thread holds up the interface and every other completion queued behind it.
        ''' Long work triggered by a Completed event belongs off that thread.
        ''' </summary>
        Private getPledgeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPrivacyPreferencesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPurchaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getQueryResultStatsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRecurringGiftOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRecurringGiftScheduleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRelationshipOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRelationshipTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRelationshipsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSegmentedDonationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSegmentedOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSegmentedPledgeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getShippingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSoftCreditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSystemDefinedValuesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTaxOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransactionByUniqueDefinedValueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransactionProcessorsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransactionRefOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getUserDefinedSetValuesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The hasMore, getNext and getCached operations for one collection kind are independent
        ''' calls, each completing through its own field and event. The proxy keeps no cursor or
        ''' page position between them; any such position lives only in the arguments the caller
        ''' passes and in what the service returns.
        ''' </summary>
        Private hasMoreCartElementsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private hasMoreDefinedFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private hasMoreJournalEntriesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private hasMoreQueryResultsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private hasMoreRelationshipsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private initLinkedTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private isMyPasswordExpiredOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Data carried between calls in cookies, such as a session set up by a login response, is
        ''' kept by the base class only when its CookieContainer property holds a container. Without
        ''' one, each request goes out without cookies from earlier responses, and responses that
        ''' depend on them can fail.
        ''' </summary>
        Private loginOperationCompleted As System.Threading.SendOrPostCallback
        
        Private logoutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pingOkayOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pingTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private processAccountChangeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private processCartOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private processEcommerceRequestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private processForgottenPasswordEmailHelpOperationCompleted As System.Threading.SendOrPostCallback
        
        Private processForgottenPasswordResetHelpOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' For operations that change data, such as the process, reverse and update calls, a raised
        ''' Completed event only means a response or failure came back. The change can be treated as
        ''' made only after the handler has checked Error and Cancelled.
        ''' </summary>
        Private processTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeDefinedValuesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private reverseTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateForgottenPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateGiftOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateMyExpiredPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateMyLoginCredentialsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateMyPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updatePaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updatePledgeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updatePrivacyPreferencesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateRecurringGiftOperationCompleted As System.Threading.SendOrPostCallback
        
        Private validateCartLicenseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private validateDonorLoginLicenseOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' These fields are mutable and not ReadOnly, so code inside the class can assign them at
        ''' any time. If two threads assign the same field at nearly the same moment, the last
        ''' assignment wins. Delegates that target the same method on the same instance behave
        ''' alike, so which assignment wins does not change what runs on completion.
        ''' </summary>
        Private validateOutlookIntegrationLicenseOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Event addAccountCompleted As addAccountCompletedEventHandler
        
        '''<remarks/>
        Public Event addAndProcessGiftCompleted As addAndProcessGiftCompletedEventHandler
        
        '''<remarks/>
        Public Event addAndProcessPaymentCompleted As addAndProcessPaymentCompletedEventHandler
        
        '''<remarks/>
        Public Event addContactCompleted As addContactCompletedEventHandler
        
        '''<remarks/>
        Public Event addDisbursementCompleted As addDisbursementCompletedEventHandler
        
        '''<remarks/>
        Public Event addGiftCompleted As addGiftCompletedEventHandler
        
        '''<remarks/>
        Public Event addLoginCredentialsCompleted As addLoginCredentialsCompletedEventHandler
        
        '''<remarks/>
        Public Event addNoteCompleted As addNoteCompletedEventHandler
        
        '''<remarks/>
        Public Event addOutlookIntegrationEmailCompleted As addOutlookIntegrationEmailCompletedEventHandler
        
        '''<remarks/>
        Public Event addOutlookIntegrationErrorCompleted As addOutlookIntegrationErrorCompletedEventHandler
        
        '''<remarks/>
        Public Event addOutlookIntegrationStatsCompleted As addOutlookIntegrationStatsCompletedEventHandler
        
        '''<remarks/>
        Public Event addPaymentCompleted As addPaymentCompletedEventHandler
        
        '''<remarks/>
        Public Event addPledgeCompleted As addPledgeCompletedEventHandler
        
        '''<remarks/>
        Public Event addRecurringGiftCompleted As addRecurringGiftCompletedEventHandler
        
        '''<remarks/>
        Public Event addRecurringGiftScheduleCompleted As addRecurringGiftScheduleCompletedEventHandler
        
        '''<remarks/>
        Public Event addRelationshipCompleted As addRelationshipCompletedEventHandler
        
        '''<remarks/>
        Public Event addSegmentedDonationCompleted As addSegmentedDonationCompletedEventHandler
        
        '''<remarks/>
        Public Event addSegmentedPledgeCompleted As addSegmentedPledgeCompletedEventHandler
        
        '''<remarks/>
        Public Event addSoftCreditCompleted As addSoftCreditCompletedEventHandler
        
        '''<remarks/>
        Public Event applyDefinedValuesCompleted As applyDefinedValuesCompletedEventHandler
        
        '''<remarks/>
        Public Event connectCompleted As connectCompletedEventHandler
        
        '''<remarks/>
        Public Event externalLoginCompleted As externalLoginCompletedEventHandler
        
        '''<remarks/>
        Public Event findAccountsForOutlookIntegrationCompleted As findAccountsForOutlookIntegrationCompletedEventHandler
        
        '''<remarks/>
        Public Event getAccountCompleted As getAccountCompletedEventHandler
        
        '''<remarks/>
        Public Event getAccountByIdCompleted As getAccountByIdCompletedEventHandler
        
        '''<remarks/>
        Public Event getAccountByPersonaTypeCompleted As getAccountByPersonaTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event getAccountByUniqueDefinedValueCompleted As getAccountByUniqueDefinedValueCompletedEventHandler
        
        '''<remarks/>
        Public Event getAccountFromPhoneAThonListCompleted As getAccountFromPhoneAThonListCompletedEventHandler
        
        '''<remarks/>
        Public Event getAccountInvolvePrivacySettingsCompleted As getAccountInvolvePrivacySettingsCompletedEventHandler
        
        '''<remarks/>
        Public Event getAccountRefCompleted As getAccountRefCompletedEventHandler
        
        '''<remarks/>
        Public Event getApproachesCompleted As getApproachesCompletedEventHandler
        
        '''<remarks/>
        Public Event getCachedCartElementsCompleted As getCachedCartElementsCompletedEventHandler
        
        '''<remarks/>
        Public Event getCachedDefinedFieldsCompleted As getCachedDefinedFieldsCompletedEventHandler
        
        '''<remarks/>
        Public Event getCachedJournalEntriesCompleted As getCachedJournalEntriesCompletedEventHandler
        
        '''<remarks/>
        Public Event getCachedQueryResultsCompleted As getCachedQueryResultsCompletedEventHandler
        
        '''<remarks/>
        Public Event getCachedRelationshipsCompleted As getCachedRelationshipsCompletedEventHandler
        
        '''<remarks/>
        Public Event getCalendarItemCompleted As getCalendarItemCompletedEventHandler
        
        '''<remarks/>
        Public Event getCampaignsCompleted As getCampaignsCompletedEventHandler
        
        '''<remarks/>
        Public Event getCartCategoryCompleted As getCartCategoryCompletedEventHandler
        
        '''<remarks/>
        Public Event getCartElementsCompleted As getCartElementsCompletedEventHandler
        
        '''<remarks/>
        Public Event getCartItemCompleted As getCartItemCompletedEventHandler
        
        '''<remarks/>
        Public Event getCartPreferencesCompleted As getCartPreferencesCompletedEventHandler
        
        '''<remarks/>
        Public Event getContactCompleted As getContactCompletedEventHandler
        
        '''<remarks/>
        Public Event getContactByUniqueDefinedValueCompleted As getContactByUniqueDefinedValueCompletedEventHandler
        
        '''<remarks/>
        Public Event getContactRefCompleted As getContactRefCompletedEventHandler
        
        '''<remarks/>
        Public Event getDeclarationCompleted As getDeclarationCompletedEventHandler
        
        '''<remarks/>
        Public Event getDefinedFieldCompleted As getDefinedFieldCompletedEventHandler
        
        '''<remarks/>
        Public Event getDefinedFieldsCompleted As getDefinedFieldsCompletedEventHandler
        
        '''<remarks/>
        Public Event getDisbursementCompleted As getDisbursementCompletedEventHandler
        
        '''<remarks/>
        Public Event getDonorLoginAccountCompleted As getDonorLoginAccountCompletedEventHandler
        
        '''<remarks/>
        Public Event getDonorLoginPreferencesCompleted As getDonorLoginPreferencesCompletedEventHandler
        
        '''<remarks/>
        Public Event getDuplicateAccountCompleted As getDuplicateAccountCompletedEventHandler
        
        '''<remarks/>
        Public Event getDuplicateAccountsCompleted As getDuplicateAccountsCompletedEventHandler
        
        '''<remarks/>
        Public Event getDynamicQueryResultStatsCompleted As getDynamicQueryResultStatsCompletedEventHandler
        
        '''<remarks/>
        Public Event getDynamicQueryResultsCompleted As getDynamicQueryResultsCompletedEventHandler
        
        '''<remarks/>
        Public Event getEntityRoleCompleted As getEntityRoleCompletedEventHandler
        
        '''<remarks/>
        Public Event getExistingQueryResultStatsCompleted As getExistingQueryResultStatsCompletedEventHandler
        
        '''<remarks/>
        Public Event getExistingQueryResultsCompleted As getExistingQueryResultsCompletedEventHandler
        
        '''<remarks/>
        Public Event getFundsCompleted As getFundsCompletedEventHandler
        
        '''<remarks/>
        Public Event getGiftCompleted As getGiftCompletedEventHandler
        
        '''<remarks/>
        Public Event getInvalidOrderDetailQuantitiesCompleted As getInvalidOrderDetailQuantitiesCompletedEventHandler
        
        '''<remarks/>
        Public Event getInvitationCompleted As getInvitationCompletedEventHandler
        
        '''<remarks/>
        Public Event getJournalEntriesCompleted As getJournalEntriesCompletedEventHandler
        
        '''<remarks/>
        Public Event getLettersCompleted As getLettersCompletedEventHandler
        
        '''<remarks/>
        Public Event getMyAccountCompleted As getMyAccountCompletedEventHandler
        
        '''<remarks/>
        Public Event getMyAccountByPersonaTypeCompleted As getMyAccountByPersonaTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event getMyEntityRoleCompleted As getMyEntityRoleCompletedEventHandler
        
        '''<remarks/>
        Public Event getMyJournalEntriesCompleted As getMyJournalEntriesCompletedEventHandler
        
        '''<remarks/>
        Public Event getMyJournalSummaryCompleted As getMyJournalSummaryCompletedEventHandler
        
        '''<remarks/>
        Public Event getMyPrivacyPreferencesCompleted As getMyPrivacyPreferencesCompletedEventHandler
        
        '''<remarks/>
        Public Event getNextCartElementsCompleted As getNextCartElementsCompletedEventHandler
        
        '''<remarks/>
        Public Event getNextDefinedFieldsCompleted As getNextDefinedFieldsCompletedEventHandler
        
        '''<remarks/>
        Public Event getNextJournalEntriesCompleted As getNextJournalEntriesCompletedEventHandler
        
        '''<remarks/>
        Public Event getNextQueryResultsCompleted As getNextQueryResultsCompletedEventHandler
        
        '''<remarks/>
        Public Event getNextRelationshipsCompleted As getNextRelationshipsCompletedEventHandler
        
        '''<remarks/>
        Public Event getNoteCompleted As getNoteCompletedEventHandler
        
        '''<remarks/>
        Public Event getNoteByUniqueDefinedValueCompleted As getNoteByUniqueDefinedValueCompletedEventHandler
        
        '''<remarks/>
        Public Event getNoteRefCompleted As getNoteRefCompletedEventHandler
        
        '''<remarks/>
        Public Event getOrganizationPreferencesCompleted As getOrganizationPreferencesCompletedEventHandler
        
        '''<remarks/>
        Public Event getOutlookIntegrationContactMethodsCompleted As getOutlookIntegrationContactMethodsCompletedEventHandler
        
        '''<remarks/>
        Public Event getOutlookIntegrationVersionCompleted As getOutlookIntegrationVersionCompletedEventHandler
        
        '''<remarks/>
        Public Event getPaymentCompleted As getPaymentCompletedEventHandler
        
        '''<remarks/>
        Public Event getPhoneAThonListsCompleted As getPhoneAThonListsCompletedEventHandler
        
        '''<remarks/>
        Public Event getPledgeCompleted As getPledgeCompletedEventHandler
        
        '''<remarks/>
        Public Event getPrivacyPreferencesCompleted As getPrivacyPreferencesCompletedEventHandler
        
        '''<remarks/>
        Public Event getPurchaseCompleted As getPurchaseCompletedEventHandler
        
        '''<remarks/>
        Public Event getQueryResultStatsCompleted As getQueryResultStatsCompletedEventHandler
        
        '''<remarks/>
        Public Event getRecurringGiftCompleted As getRecurringGiftCompletedEventHandler
        
        '''<remarks/>
        Public Event getRecurringGiftScheduleCompleted As getRecurringGiftScheduleCompletedEventHandler
        
        '''<remarks/>
        Public Event getRelationshipCompleted As getRelationshipCompletedEventHandler
        
        '''<remarks/>
        Public Event getRelationshipTypesCompleted As getRelationshipTypesCompletedEventHandler
        
        '''<remarks/>
        Public Event getRelationshipsCompleted As getRelationshipsCompletedEventHandler
        
        '''<remarks/>
        Public Event getSegmentedDonationCompleted As getSegmentedDonationCompletedEventHandler
        
        '''<remarks/>
        Public Event getSegmentedOrderCompleted As getSegmentedOrderCompletedEventHandler
        
        '''<remarks/>
        Public Event getSegmentedPledgeCompleted As getSegmentedPledgeCompletedEventHandler
        
        '''<remarks/>
        Public Event getShippingCompleted As getShippingCompletedEventHandler
        
        '''<remarks/>
        Public Event getSoftCreditCompleted As getSoftCreditCompletedEventHandler
        
        '''<remarks/>
        Public Event getSystemDefinedValuesCompleted As getSystemDefinedValuesCompletedEventHandler
        
        '''<remarks/>
        Public Event getTaxCompleted As getTaxCompletedEventHandler
        
        '''<remarks/>
        Public Event getTransactionCompleted As getTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event getTransactionByUniqueDefinedValueCompleted As getTransactionByUniqueDefinedValueCompletedEventHandler
        
        '''<remarks/>
        Public Event getTransactionProcessorsCompleted As getTransactionProcessorsCompletedEventHandler
        
        '''<remarks/>
        Public Event getTransactionRefCompleted As getTransactionRefCompletedEventHandler
        
        '''<remarks/>
        Public Event getUserDefinedSetValuesCompleted As getUserDefinedSetValuesCompletedEventHandler
        
        '''<remarks/>
        Public Event hasMoreCartElementsCompleted As hasMoreCartElementsCompletedEventHandler
        
        '''<remarks/>
        Public Event hasMoreDefinedFieldsCompleted As hasMoreDefinedFieldsCompletedEventHandler
        
        '''<remarks/>
        Public Event hasMoreJournalEntriesCompleted As hasMoreJournalEntriesCompletedEventHandler
        
        '''<remarks/>
        Public Event hasMoreQueryResultsCompleted As hasMoreQueryResultsCompletedEventHandler
        
        '''<remarks/>
        Public Event hasMoreRelationshipsCompleted As hasMoreRelationshipsCompletedEventHandler
        
        '''<remarks/>
        Public Event initLinkedTransactionCompleted As initLinkedTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event isMyPasswordExpiredCompleted As isMyPasswordExpiredCompletedEventHandler
        
        '''<remarks/>
        Public Event loginCompleted As loginCompletedEventHandler
        
        '''<remarks/>
        Public Event logoutCompleted As logoutCompletedEventHandler
        
        '''<remarks/>
        Public Event pingOkayCompleted As pingOkayCompletedEventHandler
        
        '''<remarks/>
        Public Event pingTimeCompleted As pingTimeCompletedEventHandler
        
        '''<remarks/>
        Public Event processAccountChangeCompleted As processAccountChangeCompletedEventHandler
        
        '''<remarks/>
        Public Event processCartOrderCompleted As processCartOrderCompletedEventHandler
        
        '''<remarks/>
        Public Event processEcommerceRequestCompleted As processEcommerceRequestCompletedEventHandler
        
        '''<remarks/>
        Public Event processForgottenPasswordEmailHelpCompleted As processForgottenPasswordEmailHelpCompletedEventHandler
        
        '''<remarks/>
        Public Event processForgottenPasswordResetHelpCompleted As processForgottenPasswordResetHelpCompletedEventHandler
        
        '''<remarks/>
        Public Event processTransactionCompleted As processTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event removeDefinedValuesCompleted As removeDefinedValuesCompletedEventHandler
        
        '''<remarks/>
        Public Event reverseTransactionCompleted As reverseTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event sendEmailCompleted As sendEmailCompletedEventHandler
        
        '''<remarks/>
        Public Event updateAccountCompleted As updateAccountCompletedEventHandler
        
        '''<remarks/>
        Public Event updateContactCompleted As updateContactCompletedEventHandler
        
        '''<remarks/>
        Public Event updateForgottenPasswordCompleted As updateForgottenPasswordCompletedEventHandler
        
        '''<remarks/>
        Public Event updateGiftCompleted As updateGiftCompletedEventHandler
        
        '''<remarks/>
        Public Event updateMyExpiredPasswordCompleted As updateMyExpiredPasswordCompletedEventHandler
        
        '''<remarks/>
        Public Event updateMyLoginCredentialsCompleted As updateMyLoginCredentialsCompletedEventHandler
        
        '''<remarks/>
        Public Event updateMyPasswordCompleted As updateMyPasswordCompletedEventHandler
        
        '''<remarks/>
        Public Event updateNoteCompleted As updateNoteCompletedEventHandler
        
        '''<remarks/>
        Public Event updatePaymentCompleted As updatePaymentCompletedEventHandler
        
        '''<remarks/>
        Public Event updatePledgeCompleted As updatePledgeCompletedEventHandler
        
        '''<remarks/>
        Public Event updatePrivacyPreferencesCompleted As updatePrivacyPreferencesCompletedEventHandler
        
        '''<remarks/>
        Public Event updateRecurringGiftCompleted As updateRecurringGiftCompletedEventHandler
        
        '''<remarks/>
        Public Event validateCartLicenseCompleted As validateCartLicenseCompletedEventHandler
        
        '''<remarks/>
        Public Event validateDonorLoginLicenseCompleted As validateDonorLoginLicenseCompletedEventHandler
        
        '''<remarks/>
        Public Event validateOutlookIntegrationLicenseCompleted As validateOutlookIntegrationLicenseCompletedEventHandler
        
    End Class
    
End Namespace
