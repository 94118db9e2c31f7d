Namespace norriTixProxy

    ''' <summary>
    ''' Each delegate below is the only signature a handler may have to attach to events of its
    ''' type. Changing e to an unrelated type breaks every AddHandler or Handles clause written
    ''' against the old one. sender is typed Object, so a handler must cast it before calling
    ''' anything on it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getNoteCompletedEventHandler(ByVal sender As Object, ByVal e As getNoteCompletedEventArgs)

    ''' <summary>
    ''' The GeneratedCode attribute on each delegate is metadata only and has no effect on how
    ''' handlers are attached or invoked. It mainly lets analysis and coverage tools treat the
    ''' declaration as tool-produced. getNoteRef has its own args type, so a handler whose e is
    ''' typed getNoteCompletedEventArgs will not bind here; declare e as
    ''' getNoteRefCompletedEventArgs or as Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getNoteRefCompletedEventHandler(ByVal sender As Object, ByVal e As getNoteRefCompletedEventArgs)

    ''' <summary>
    ''' Visual Basic relaxed delegate conversion lets a handler omit both parameters when it needs
    ''' neither sender nor e. The compiler then builds the wrapper for Handles or AddHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getOrganizationPreferencesCompletedEventHandler(ByVal sender As Object, ByVal e As getOrganizationPreferencesCompletedEventArgs)

    ''' <summary>
    ''' When several handlers are attached, invoking the delegate runs them in attachment order. An
    ''' exception thrown by one stops the handlers after it from running.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getOutlookIntegrationContactMethodsCompletedEventHandler(ByVal sender As Object, ByVal e As getOutlookIntegrationContactMethodsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getOutlookIntegrationVersionCompletedEventHandler(ByVal sender As Object, ByVal e As getOutlookIntegrationVersionCompletedEventArgs)

    ''' <summary>
    ''' getPayment and updatePayment take different args types, so each needs its own handler method
    ''' unless e is widened to Object and cast inside.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getPaymentCompletedEventHandler(ByVal sender As Object, ByVal e As getPaymentCompletedEventArgs)

    ''' <summary>
    ''' RemoveHandler only detaches the exact delegate that was added. A lambda written a second
    ''' time in RemoveHandler is a new delegate and leaves the first one attached, so keep the
    ''' reference from AddHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getPhoneAThonListsCompletedEventHandler(ByVal sender As Object, ByVal e As getPhoneAThonListsCompletedEventArgs)

    ''' <summary>
    ''' getPledge, getSegmentedPledge and updatePledge each use a distinct args type. Attaching a
    ''' handler meant for one to another fails at compile time rather than at run time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getPledgeCompletedEventHandler(ByVal sender As Object, ByVal e As getPledgeCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getPrivacyPreferencesCompletedEventHandler(ByVal sender As Object, ByVal e As getPrivacyPreferencesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getPurchaseCompletedEventHandler(ByVal sender As Object, ByVal e As getPurchaseCompletedEventArgs)

    ''' <summary>
    ''' getQueryResultStats and hasMoreQueryResults are separate signatures, so a handler for one
    ''' cannot serve the other without widening e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getQueryResultStatsCompletedEventHandler(ByVal sender As Object, ByVal e As getQueryResultStatsCompletedEventArgs)

    ''' <summary>
    ''' getRecurringGift and getRecurringGiftSchedule use different args types despite the shared
    ''' prefix, so check which event is being wired before reusing a handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getRecurringGiftCompletedEventHandler(ByVal sender As Object, ByVal e As getRecurringGiftCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getRecurringGiftScheduleCompletedEventHandler(ByVal sender As Object, ByVal e As getRecurringGiftScheduleCompletedEventArgs)

    ''' <summary>
    ''' getRelationship, getRelationships and getRelationshipTypes differ by a letter or a word but
    ''' each has its own args type. The compiler catches a mismatch when a handler is wired to the
    ''' wrong one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getRelationshipCompletedEventHandler(ByVal sender As Object, ByVal e As getRelationshipCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getRelationshipTypesCompletedEventHandler(ByVal sender As Object, ByVal e As getRelationshipTypesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getRelationshipsCompletedEventHandler(ByVal sender As Object, ByVal e As getRelationshipsCompletedEventArgs)

    ''' <summary>
    ''' The three Segmented delegates for donation, order and pledge are not interchangeable with
    ''' each other or with the plain getPledge signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getSegmentedDonationCompletedEventHandler(ByVal sender As Object, ByVal e As getSegmentedDonationCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getSegmentedOrderCompletedEventHandler(ByVal sender As Object, ByVal e As getSegmentedOrderCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getSegmentedPledgeCompletedEventHandler(ByVal sender As Object, ByVal e As getSegmentedPledgeCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getShippingCompletedEventHandler(ByVal sender As Object, ByVal e As getShippingCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getSoftCreditCompletedEventHandler(ByVal sender As Object, ByVal e As getSoftCreditCompletedEventArgs)

    ''' <summary>
    ''' getSystemDefinedValues and getUserDefinedSetValues both take their own args type, unlike
    ''' removeDefinedValues further down, which yields no result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getSystemDefinedValuesCompletedEventHandler(ByVal sender As Object, ByVal e As getSystemDefinedValuesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getTaxCompletedEventHandler(ByVal sender As Object, ByVal e As getTaxCompletedEventArgs)

    ''' <summary>
    ''' Three transaction lookups (by unique defined value, plain, and Ref) each have a separate
    ''' args type, so one shared handler needs e typed as Object and a cast per case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getTransactionByUniqueDefinedValueCompletedEventHandler(ByVal sender As Object, ByVal e As getTransactionByUniqueDefinedValueCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As getTransactionCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getTransactionProcessorsCompletedEventHandler(ByVal sender As Object, ByVal e As getTransactionProcessorsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getTransactionRefCompletedEventHandler(ByVal sender As Object, ByVal e As getTransactionRefCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub getUserDefinedSetValuesCompletedEventHandler(ByVal sender As Object, ByVal e As getUserDefinedSetValuesCompletedEventArgs)

    ''' <summary>
    ''' Five hasMore delegates follow, each with its own args type. A single method covering them
    ''' all must take e As Object and cast it to the concrete type before reading anything.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub hasMoreCartElementsCompletedEventHandler(ByVal sender As Object, ByVal e As hasMoreCartElementsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub hasMoreDefinedFieldsCompletedEventHandler(ByVal sender As Object, ByVal e As hasMoreDefinedFieldsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub hasMoreJournalEntriesCompletedEventHandler(ByVal sender As Object, ByVal e As hasMoreJournalEntriesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub hasMoreQueryResultsCompletedEventHandler(ByVal sender As Object, ByVal e As hasMoreQueryResultsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub hasMoreRelationshipsCompletedEventHandler(ByVal sender As Object, ByVal e As hasMoreRelationshipsCompletedEventArgs)

    ''' <summary>
    ''' ByVal on sender and e only copies the references. A handler that assigns a new object to e
    ''' does not change what other attached handlers receive.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub initLinkedTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As initLinkedTransactionCompletedEventArgs)

    ''' <summary>
    ''' isMyPasswordExpired has a result-bearing args type, while the password updates further down
    ''' all use the plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub isMyPasswordExpiredCompletedEventHandler(ByVal sender As Object, ByVal e As isMyPasswordExpiredCompletedEventArgs)

    ''' <summary>
    ''' login carries its own args type, whereas logout just below gives a handler nothing beyond
    ''' Error, Cancelled and UserState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub loginCompletedEventHandler(ByVal sender As Object, ByVal e As loginCompletedEventArgs)

    ''' <summary>
    ''' Here e is the plain AsyncCompletedEventArgs, so the call yields no value a handler can read;
    ''' it learns only Error, Cancelled and UserState. Check Error and Cancelled before treating the
    ''' call as done, since a non-null Error marks a failed call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub logoutCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' pingOkay and pingTime share a prefix but not an args type, so their handlers cannot be
    ''' swapped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub pingOkayCompletedEventHandler(ByVal sender As Object, ByVal e As pingOkayCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub pingTimeCompletedEventHandler(ByVal sender As Object, ByVal e As pingTimeCompletedEventArgs)

    ''' <summary>
    ''' Result-less like logout and with the very same signature, so one handler method can be
    ''' attached to both events; UserState or sender is then the only way to tell them apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub processAccountChangeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' processCartOrder, processEcommerceRequest and processTransaction each use a distinct args
    ''' type, unlike processAccountChange above, which yields no value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub processCartOrderCompletedEventHandler(ByVal sender As Object, ByVal e As processCartOrderCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub processEcommerceRequestCompletedEventHandler(ByVal sender As Object, ByVal e As processEcommerceRequestCompletedEventArgs)

    ''' <summary>
    ''' The two forgotten-password helpers use different args types from each other and from
    ''' updateForgottenPassword, which returns nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub processForgottenPasswordEmailHelpCompletedEventHandler(ByVal sender As Object, ByVal e As processForgottenPasswordEmailHelpCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub processForgottenPasswordResetHelpCompletedEventHandler(ByVal sender As Object, ByVal e As processForgottenPasswordResetHelpCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub processTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As processTransactionCompletedEventArgs)

    ''' <summary>
    ''' No result here either; a handler only learns whether the call failed or was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub removeDefinedValuesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' reverseTransaction has its own args type, so a handler written for processTransaction cannot
    ''' be attached here without widening e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub reverseTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As reverseTransactionCompletedEventArgs)

    ''' <summary>
    ''' sendEmail uses its own args type. A handler that ignores e can rely on relaxed conversion
    ''' and omit the parameters entirely.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub sendEmailCompletedEventHandler(ByVal sender As Object, ByVal e As sendEmailCompletedEventArgs)

    ''' <summary>
    ''' updateAccount carries a typed args object, while processAccountChange uses
    ''' AsyncCompletedEventArgs, so handlers for the two are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub updateAccountCompletedEventHandler(ByVal sender As Object, ByVal e As updateAccountCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub updateContactCompletedEventHandler(ByVal sender As Object, ByVal e As updateContactCompletedEventArgs)

    ''' <summary>
    ''' This and the password updates below share the logout signature; since nothing comes back,
    ''' the only sign a change took effect is Error being Nothing and Cancelled being False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub updateForgottenPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' updateGift and updateRecurringGift use separate args types, mirroring the split between
    ''' getRecurringGift and the other gift lookups above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub updateGiftCompletedEventHandler(ByVal sender As Object, ByVal e As updateGiftCompletedEventArgs)

    ''' <summary>
    ''' updateMyExpiredPassword shares the AsyncCompletedEventArgs signature with logout and the
    ''' other result-less updates. Reading Error on that type does not throw, so a handler can test
    ''' it safely before acting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub updateMyExpiredPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' Because these updates share one signature, a single handler can serve them all. Pass a
    ''' distinct userState when starting each call, because sender alone cannot tell which operation
    ''' completed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub updateMyLoginCredentialsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' A non-null Error and a True Cancelled can each be checked independently on
    ''' AsyncCompletedEventArgs. Treat only Error Is Nothing with Cancelled False as a finished
    ''' update.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub updateMyPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' updateNote has a typed args object, unlike the result-less password updates just above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub updateNoteCompletedEventHandler(ByVal sender As Object, ByVal e As updateNoteCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub updatePaymentCompletedEventHandler(ByVal sender As Object, ByVal e As updatePaymentCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub updatePledgeCompletedEventHandler(ByVal sender As Object, ByVal e As updatePledgeCompletedEventArgs)

    ''' <summary>
    ''' updatePrivacyPreferences returns nothing, while getPrivacyPreferences has its own args type,
    ''' so the two delegates are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub updatePrivacyPreferencesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' updateRecurringGift returns through its own args type, so its handler must not be declared
    ''' with AsyncCompletedEventArgs like the privacy update just above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub updateRecurringGiftCompletedEventHandler(ByVal sender As Object, ByVal e As updateRecurringGiftCompletedEventArgs)

    ''' <summary>
    ''' The three license checks for cart, donor login and integration each use a separate args
    ''' type. A handler shared across them must widen e to Object and cast it per event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub validateCartLicenseCompletedEventHandler(ByVal sender As Object, ByVal e As validateCartLicenseCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub validateDonorLoginLicenseCompletedEventHandler(ByVal sender As Object, ByVal e As validateDonorLoginLicenseCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1")>
    Public Delegate Sub validateOutlookIntegrationLicenseCompletedEventHandler(ByVal sender As Object, ByVal e As validateOutlookIntegrationLicenseCompletedEventArgs)

End Namespace
