Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.Xml.XPath

Namespace norriTixProxy

    ''' <summary>
    ''' Signature of the handler for the addAccountCompleted event, raised when an asynchronous
    ''' addAccount call finishes. Under the event-based async pattern, check e.Error and e.Cancelled
    ''' before reading the result. A failed or cancelled call leaves no usable result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addAccountCompletedEventHandler(ByVal sender As Object, ByVal e As addAccountCompletedEventArgs)

    ''' <summary>
    ''' Each completion handler pairs with exactly one args class of the same operation name.
    ''' Passing a handler built for one operation to another operation's event does not compile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addAndProcessGiftCompletedEventHandler(ByVal sender As Object, ByVal e As addAndProcessGiftCompletedEventArgs)

    ''' <summary>
    ''' addAndProcessPayment has its own delegate, separate from addPayment further down, so a
    ''' handler written for one cannot be attached to the other's event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addAndProcessPaymentCompletedEventHandler(ByVal sender As Object, ByVal e As addAndProcessPaymentCompletedEventArgs)

    ''' <summary>
    ''' sender is typed Object, so a handler has to cast it before calling any member on it. The
    ''' delegate itself does not fix what type the sender is.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addContactCompletedEventHandler(ByVal sender As Object, ByVal e As addContactCompletedEventArgs)

    ''' <summary>
    ''' Declaring a delegate makes VB generate a class with Invoke, BeginInvoke and EndInvoke
    ''' methods, all taking this sender and e pair.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addDisbursementCompletedEventHandler(ByVal sender As Object, ByVal e As addDisbursementCompletedEventArgs)

    ''' <summary>
    ''' addGift and addAndProcessGift complete through different delegates with different args
    ''' classes, so code that reacts to both needs one handler per delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addGiftCompletedEventHandler(ByVal sender As Object, ByVal e As addGiftCompletedEventArgs)

    ''' <summary>
    ''' The GeneratedCodeAttribute on every delegate here names the wsdl tool. Code-analysis tools
    ''' treat such members as generated code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addLoginCredentialsCompletedEventHandler(ByVal sender As Object, ByVal e As addLoginCredentialsCompletedEventArgs)

    ''' <summary>
    ''' Several handlers can be combined on one delegate. They run in the order they were attached,
    ''' and an exception thrown by one stops the handlers after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addNoteCompletedEventHandler(ByVal sender As Object, ByVal e As addNoteCompletedEventArgs)

    ''' <summary>
    ''' The args type is specific to addOutlookIntegrationEmail and carries a result, unlike the
    ''' error and stats handlers below. Changing the args type of any delegate here breaks every
    ''' handler method wired to it, because VB requires matching signatures for AddHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addOutlookIntegrationEmailCompletedEventHandler(ByVal sender As Object, ByVal e As addOutlookIntegrationEmailCompletedEventArgs)

    ''' <summary>
    ''' This handler takes plain AsyncCompletedEventArgs, so e has no Result to read. A handler can
    ''' only learn whether the call failed (e.Error), was cancelled (e.Cancelled), and which call it
    ''' was (e.UserState).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addOutlookIntegrationErrorCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' Like addOutlookIntegrationError, this handler gets no result payload. Success is only the
    ''' absence of e.Error and e.Cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addOutlookIntegrationStatsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' The addPayment handler receives addPaymentCompletedEventArgs, not the addAndProcessPayment
    ''' args, even though both operations share the payment name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addPaymentCompletedEventHandler(ByVal sender As Object, ByVal e As addPaymentCompletedEventArgs)

    ''' <summary>
    ''' A lambda given to AddHandler for this event takes its parameter types from this delegate, so
    ''' Sub(s, e) needs no type annotations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addPledgeCompletedEventHandler(ByVal sender As Object, ByVal e As addPledgeCompletedEventArgs)

    ''' <summary>
    ''' addRecurringGift and addRecurringGiftSchedule raise separate completion types. A handler on
    ''' the gift event never sees completions from the schedule call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addRecurringGiftCompletedEventHandler(ByVal sender As Object, ByVal e As addRecurringGiftCompletedEventArgs)

    ''' <summary>
    ''' Renaming a delegate here breaks every field, parameter and AddHandler call that names it,
    ''' because code refers to the type by its exact name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addRecurringGiftScheduleCompletedEventHandler(ByVal sender As Object, ByVal e As addRecurringGiftScheduleCompletedEventArgs)

    ''' <summary>
    ''' The delegate is declared directly in the norriTixProxy namespace rather than nested in a
    ''' class, so callers reach it through that namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addRelationshipCompletedEventHandler(ByVal sender As Object, ByVal e As addRelationshipCompletedEventArgs)

    ''' <summary>
    ''' addSegmentedDonation and addSegmentedPledge each have their own delegate and args class,
    ''' like the plain addGift and addPledge pair above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addSegmentedDonationCompletedEventHandler(ByVal sender As Object, ByVal e As addSegmentedDonationCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addSegmentedPledgeCompletedEventHandler(ByVal sender As Object, ByVal e As addSegmentedPledgeCompletedEventArgs)

    ''' <summary>
    ''' e is passed ByVal, so assigning a new object to e inside one handler does not change the
    ''' args that later handlers on the same delegate receive.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub addSoftCreditCompletedEventHandler(ByVal sender As Object, ByVal e As addSoftCreditCompletedEventArgs)

    ''' <summary>
    ''' This handler also takes plain AsyncCompletedEventArgs. A handler cannot read back any values
    ''' from it, only success, failure or cancellation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub applyDefinedValuesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' RemoveHandler only detaches a handler when it is given a delegate for the same method and
    ''' the same target instance that was attached.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub connectCompletedEventHandler(ByVal sender As Object, ByVal e As connectCompletedEventArgs)

    ''' <summary>
    ''' externalLogin and connect complete through separate delegates, so code waiting on either
    ''' outcome must subscribe to both events.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub externalLoginCompletedEventHandler(ByVal sender As Object, ByVal e As externalLoginCompletedEventArgs)

    ''' <summary>
    ''' Handler for the completion of the account search used by the Outlook integration. Treat a
    ''' failed call (e.Error set) separately from a successful call that found no accounts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub findAccountsForOutlookIntegrationCompletedEventHandler(ByVal sender As Object, ByVal e As findAccountsForOutlookIntegrationCompletedEventArgs)

    ''' <summary>
    ''' When several getAccountById calls run at once, their completions can arrive in any order.
    ''' Use e.UserState to tell them apart rather than relying on call order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getAccountByIdCompletedEventHandler(ByVal sender As Object, ByVal e As getAccountByIdCompletedEventArgs)

    ''' <summary>
    ''' getAccountByPersonaType and getMyAccountByPersonaType further down have different delegates
    ''' and args classes, so their handlers are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getAccountByPersonaTypeCompletedEventHandler(ByVal sender As Object, ByVal e As getAccountByPersonaTypeCompletedEventArgs)

    ''' <summary>
    ''' getAccount, getContact and getNote each have a ByUniqueDefinedValue lookup with its own
    ''' delegate, so one shared handler method cannot serve all three.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getAccountByUniqueDefinedValueCompletedEventHandler(ByVal sender As Object, ByVal e As getAccountByUniqueDefinedValueCompletedEventArgs)

    ''' <summary>
    ''' The plain getAccount completion is a different type from the ById, ByPersonaType and
    ''' ByUniqueDefinedValue lookups. Each lookup raises its own event type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getAccountCompletedEventHandler(ByVal sender As Object, ByVal e As getAccountCompletedEventArgs)

    ''' <summary>
    ''' getAccountFromPhoneAThonList completes through its own args class, so its handler must not
    ''' be wired to the other account lookups.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getAccountFromPhoneAThonListCompletedEventHandler(ByVal sender As Object, ByVal e As getAccountFromPhoneAThonListCompletedEventArgs)

    ''' <summary>
    ''' getAccountInvolvePrivacySettings and getMyPrivacyPreferences are separate operations, and
    ''' each has a separate completion delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getAccountInvolvePrivacySettingsCompletedEventHandler(ByVal sender As Object, ByVal e As getAccountInvolvePrivacySettingsCompletedEventArgs)

    ''' <summary>
    ''' getAccountRef has a delegate of its own, apart from getAccount. getContactRef below pairs
    ''' the same way with getContact.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getAccountRefCompletedEventHandler(ByVal sender As Object, ByVal e As getAccountRefCompletedEventArgs)

    ''' <summary>
    ''' Every delegate here is a Sub, so a handler returns nothing. Results reach it only through
    ''' the args object e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getApproachesCompletedEventHandler(ByVal sender As Object, ByVal e As getApproachesCompletedEventArgs)

    ''' <summary>
    ''' Cart elements complete through three delegates, for the cached, plain and next calls. Each
    ''' one needs its own handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getCachedCartElementsCompletedEventHandler(ByVal sender As Object, ByVal e As getCachedCartElementsCompletedEventArgs)

    ''' <summary>
    ''' Defined fields have cached, plain, next and singular getDefinedField delegates, and each of
    ''' these has a distinct args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getCachedDefinedFieldsCompletedEventHandler(ByVal sender As Object, ByVal e As getCachedDefinedFieldsCompletedEventArgs)

    ''' <summary>
    ''' Journal entries complete through cached, plain, next and my variants. A handler attached to
    ''' one never fires for the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getCachedJournalEntriesCompletedEventHandler(ByVal sender As Object, ByVal e As getCachedJournalEntriesCompletedEventArgs)

    ''' <summary>
    ''' The Cached and Next variants of an operation each have their own delegate and args class. A
    ''' handler written for one cannot be attached to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getCachedQueryResultsCompletedEventHandler(ByVal sender As Object, ByVal e As getCachedQueryResultsCompletedEventArgs)

    ''' <summary>
    ''' getCachedRelationships and getNextRelationships have separate delegates, and both are
    ''' distinct from the addRelationship completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getCachedRelationshipsCompletedEventHandler(ByVal sender As Object, ByVal e As getCachedRelationshipsCompletedEventArgs)

    ''' <summary>
    ''' getCalendarItem has a single delegate. Completions of concurrent calls to it arrive through
    ''' the same event and are distinguished only by the state passed with each call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getCalendarItemCompletedEventHandler(ByVal sender As Object, ByVal e As getCalendarItemCompletedEventArgs)

    ''' <summary>
    ''' getCampaigns and getFunds each have their own delegate, so code that loads both lists must
    ''' attach two handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getCampaignsCompletedEventHandler(ByVal sender As Object, ByVal e As getCampaignsCompletedEventArgs)

    ''' <summary>
    ''' getCartCategory, getCartItem and getCartPreferences each complete with a separate args
    ''' class, even though all three concern the cart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getCartCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As getCartCategoryCompletedEventArgs)

    ''' <summary>
    ''' The plain getCartElements handler type differs from both the cached and next variants, so a
    ''' single method cannot be attached to all three.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getCartElementsCompletedEventHandler(ByVal sender As Object, ByVal e As getCartElementsCompletedEventArgs)

    ''' <summary>
    ''' A delegate can also be invoked directly with Invoke. This runs the attached handlers
    ''' synchronously on the calling thread.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getCartItemCompletedEventHandler(ByVal sender As Object, ByVal e As getCartItemCompletedEventArgs)

    ''' <summary>
    ''' The args class named in e fixes what a handler can read. Changing that class alters every
    ''' handler that uses it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getCartPreferencesCompletedEventHandler(ByVal sender As Object, ByVal e As getCartPreferencesCompletedEventArgs)

    ''' <summary>
    ''' getContactByUniqueDefinedValue mirrors the account and note lookups of the same kind but
    ''' keeps its own delegate and args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getContactByUniqueDefinedValueCompletedEventHandler(ByVal sender As Object, ByVal e As getContactByUniqueDefinedValueCompletedEventArgs)

    ''' <summary>
    ''' The getContact handler is distinct from the getContactRef and getContactByUniqueDefinedValue
    ''' handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getContactCompletedEventHandler(ByVal sender As Object, ByVal e As getContactCompletedEventArgs)

    ''' <summary>
    ''' getContactRef pairs with getAccountRef above. Each has its own args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getContactRefCompletedEventHandler(ByVal sender As Object, ByVal e As getContactRefCompletedEventArgs)

    ''' <summary>
    ''' getDeclaration has a single delegate and a single args class, with no cached or next variant
    ''' here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getDeclarationCompletedEventHandler(ByVal sender As Object, ByVal e As getDeclarationCompletedEventArgs)

    ''' <summary>
    ''' getDefinedField, in the singular, differs from getDefinedFields on the next line. A handler
    ''' for one will not compile against the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getDefinedFieldCompletedEventHandler(ByVal sender As Object, ByVal e As getDefinedFieldCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getDefinedFieldsCompletedEventHandler(ByVal sender As Object, ByVal e As getDefinedFieldsCompletedEventArgs)

    ''' <summary>
    ''' getDisbursement completes through a different delegate from addDisbursement, so adding and
    ''' reading disbursements need separate handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getDisbursementCompletedEventHandler(ByVal sender As Object, ByVal e As getDisbursementCompletedEventArgs)

    ''' <summary>
    ''' getDonorLoginAccount and getDonorLoginPreferences are separate completions with separate
    ''' args classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getDonorLoginAccountCompletedEventHandler(ByVal sender As Object, ByVal e As getDonorLoginAccountCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getDonorLoginPreferencesCompletedEventHandler(ByVal sender As Object, ByVal e As getDonorLoginPreferencesCompletedEventArgs)

    ''' <summary>
    ''' getDuplicateAccount and getDuplicateAccounts are separate operations with separate args
    ''' classes. Keep each handler on the delegate of the same name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getDuplicateAccountCompletedEventHandler(ByVal sender As Object, ByVal e As getDuplicateAccountCompletedEventArgs)

    ''' <summary>
    ''' This is the plural form. Its args class is getDuplicateAccountsCompletedEventArgs, not the
    ''' singular one above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getDuplicateAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As getDuplicateAccountsCompletedEventArgs)

    ''' <summary>
    ''' The Stats and Results variants of the dynamic query have distinct args classes. A handler
    ''' for one cannot read the other's result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getDynamicQueryResultStatsCompletedEventHandler(ByVal sender As Object, ByVal e As getDynamicQueryResultStatsCompletedEventArgs)

    ''' <summary>
    ''' The Results handler for the dynamic query differs from the Stats handler. Code that needs
    ''' both must attach two handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getDynamicQueryResultsCompletedEventHandler(ByVal sender As Object, ByVal e As getDynamicQueryResultsCompletedEventArgs)

    ''' <summary>
    ''' getEntityRole and getMyEntityRole have separate delegates, and so do getJournalEntries and
    ''' getMyJournalEntries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getEntityRoleCompletedEventHandler(ByVal sender As Object, ByVal e As getEntityRoleCompletedEventArgs)

    ''' <summary>
    ''' The existing-query Stats and Results pair follows the same split as the dynamic-query pair
    ''' above, with one delegate each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getExistingQueryResultStatsCompletedEventHandler(ByVal sender As Object, ByVal e As getExistingQueryResultStatsCompletedEventArgs)

    ''' <summary>
    ''' getExistingQueryResults uses its own args class, distinct from getDynamicQueryResults and
    ''' from the cached and next query results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getExistingQueryResultsCompletedEventHandler(ByVal sender As Object, ByVal e As getExistingQueryResultsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getFundsCompletedEventHandler(ByVal sender As Object, ByVal e As getFundsCompletedEventArgs)

    ''' <summary>
    ''' getGift completes separately from addGift, so reading and adding gifts raise different event
    ''' types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getGiftCompletedEventHandler(ByVal sender As Object, ByVal e As getGiftCompletedEventArgs)

    ''' <summary>
    ''' getInvalidOrderDetailQuantities has a single delegate and args class of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getInvalidOrderDetailQuantitiesCompletedEventHandler(ByVal sender As Object, ByVal e As getInvalidOrderDetailQuantitiesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getInvitationCompletedEventHandler(ByVal sender As Object, ByVal e As getInvitationCompletedEventArgs)

    ''' <summary>
    ''' The plain getJournalEntries handler is separate from the cached, next and my variants
    ''' declared around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getJournalEntriesCompletedEventHandler(ByVal sender As Object, ByVal e As getJournalEntriesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getLettersCompletedEventHandler(ByVal sender As Object, ByVal e As getLettersCompletedEventArgs)

    ''' <summary>
    ''' getMyAccountByPersonaType is distinct from getAccountByPersonaType above, even though both
    ''' names end the same way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getMyAccountByPersonaTypeCompletedEventHandler(ByVal sender As Object, ByVal e As getMyAccountByPersonaTypeCompletedEventArgs)

    ''' <summary>
    ''' getMyAccount and getAccount are separate operations, each with its own completion delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getMyAccountCompletedEventHandler(ByVal sender As Object, ByVal e As getMyAccountCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getMyEntityRoleCompletedEventHandler(ByVal sender As Object, ByVal e As getMyEntityRoleCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getMyJournalEntriesCompletedEventHandler(ByVal sender As Object, ByVal e As getMyJournalEntriesCompletedEventArgs)

    ''' <summary>
    ''' getMyJournalSummary has an args class separate from getMyJournalEntries, so a summary
    ''' handler cannot read entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getMyJournalSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As getMyJournalSummaryCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getMyPrivacyPreferencesCompletedEventHandler(ByVal sender As Object, ByVal e As getMyPrivacyPreferencesCompletedEventArgs)

    ''' <summary>
    ''' The next-page delegates, from here to getNextRelationships, each take their own args class.
    ''' None share a handler type with their cached counterpart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getNextCartElementsCompletedEventHandler(ByVal sender As Object, ByVal e As getNextCartElementsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getNextDefinedFieldsCompletedEventHandler(ByVal sender As Object, ByVal e As getNextDefinedFieldsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getNextJournalEntriesCompletedEventHandler(ByVal sender As Object, ByVal e As getNextJournalEntriesCompletedEventArgs)

    ''' <summary>
    ''' getNextQueryResults completes separately from getCachedQueryResults and from both the
    ''' dynamic and existing query results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getNextQueryResultsCompletedEventHandler(ByVal sender As Object, ByVal e As getNextQueryResultsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getNextRelationshipsCompletedEventHandler(ByVal sender As Object, ByVal e As getNextRelationshipsCompletedEventArgs)

    ''' <summary>
    ''' getNoteByUniqueDefinedValue completes through a different delegate from addNote, so reading
    ''' and adding notes need separate handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")> _
    Public Delegate Sub getNoteByUniqueDefinedValueCompletedEventHandler(ByVal sender As Object, ByVal e As getNoteByUniqueDefinedValueCompletedEventArgs)

End Namespace
