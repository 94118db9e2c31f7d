' Wraps a remote SOAP RPC service and offers each operation here in three calling styles, covering
' payments, pledges, purchases, privacy preferences, relationships, segmented records, shipping
' and more. The blocking method passes the operation name and an argument array to the inherited
' Invoke, then casts the first returned element to the typed result. A Begin/End pair does the
' same work split across the IAsyncResult pattern. The Async overloads call InvokeAsync with a
' cached callback delegate, and that callback raises a typed Completed event only when a handler
' is attached. Operation names are string literals, so they must match the remote operation names
' exactly.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace norriTixProxy
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs when an InvokeAsync call for the Outlook integration version operation finishes.
        ''' The framework passes the outcome as an untyped object, and this method turns it into the
        ''' typed event for subscribers.
        ''' </summary>
        Private Sub OngetOutlookIntegrationVersionOperationCompleted(ByVal arg As Object)
            ' getOutlookIntegrationVersionCompletedEvent is the hidden delegate field that Visual
            ' Basic creates for the event. Not binds more loosely than Is, so the test means "not
            ' (field Is Nothing)". When no handler is attached, the cast and the allocation are
            ' skipped.
            If (Not (Me.getOutlookIntegrationVersionCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast matches
                ' what the framework posts. Any other object here would throw
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four parts of the outcome are forwarded: Results, Error, Cancelled and
                ' UserState. A failed or cancelled call still raises the event, so handlers must
                ' check Error and Cancelled before they use Results.
                RaiseEvent getOutlookIntegrationVersionCompleted(Me, New getOutlookIntegrationVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses RPC style with an empty SOAPAction. Both the request wrapper and the response
        ''' wrapper are qualified with the fenmefenAPI/service namespace, and the return value is
        ''' read from an element named "result". If any of these strings differs from the service,
        ''' the call will not match.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getPayment(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Payment
            ' Invoke serializes String_1 as the only parameter, sends the request and blocks until
            ' the reply arrives. A SOAP fault surfaces as a SoapException and a transport failure
            ' as a WebException, so the cast below runs only on success.
            Dim results() As Object = Me.Invoke("getPayment", New Object() {String_1})
            ' Invoke returns the return value at index 0, followed by any out parameters. If the
            ' server returns a null, CType yields Nothing; if it returns an object of another
            ' type, CType throws InvalidCastException.
            Return CType(results(0),Payment)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. callback fires when the call completes, and
        ''' asyncState comes back through IAsyncResult.AsyncState. The returned IAsyncResult must
        ''' later be passed to EndgetPayment to collect the result.
        ''' </summary>
        Public Function BegingetPayment(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getPayment", New Object() {String_1}, callback, asyncState)
        End Function
        
        Public Function EndgetPayment(ByVal asyncResult As System.IAsyncResult) As Payment
            ' EndInvoke waits if the call is still running. Any fault or transport error is
            ' rethrown here, in the caller of End, not inside the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Payment)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. The Payment result, or any error, arrives through the
        ''' getPaymentCompleted event rather than a return value.
        ''' </summary>
        Public Overloads Sub getPaymentAsync(ByVal String_1 As String)
            Me.getPaymentAsync(String_1, Nothing)
        End Sub
        
        Public Overloads Sub getPaymentAsync(ByVal String_1 As String, ByVal userState As Object)
            ' The SendOrPostCallback is created on first use and then kept in this field. Later
            ' calls reuse that one delegate, and it always points at the matching completion
            ' method below.
            If (Me.getPaymentOperationCompleted Is Nothing) Then
                Me.getPaymentOperationCompleted = AddressOf Me.OngetPaymentOperationCompleted
            End If
            ' InvokeAsync returns at once. The completion callback is posted through the
            ' synchronization context that was current at this call, so a call started on a UI
            ' thread raises getPaymentCompleted on that same thread.
            Me.InvokeAsync("getPayment", New Object() {String_1}, Me.getPaymentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getPayment. It only raises the event; the raw Results array goes
        ''' to getPaymentCompletedEventArgs, where index 0 holds the Payment.
        ''' </summary>
        Private Sub OngetPaymentOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPaymentCompleted(Me, New getPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' boolean_1 is boxed into the argument array as the single RPC parameter. The response is
        ''' an array of PhoneAThonList rather than a single object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getPhoneAThonLists(ByVal boolean_1 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> PhoneAThonList()
            Dim results() As Object = Me.Invoke("getPhoneAThonLists", New Object() {boolean_1})
            ' CType to PhoneAThonList() succeeds only if the deserializer produced exactly that
            ' array type; Option Strict Off does not loosen an explicit CType. A null result gives
            ' Nothing, not an empty array, so callers should test for Nothing before looping.
            Return CType(results(0),PhoneAThonList())
        End Function
        
        ''' <summary>
        ''' Same request as getPhoneAThonLists, but started asynchronously. The Boolean travels the
        ''' same way, boxed as the only element of the argument array.
        ''' </summary>
        Public Function BegingetPhoneAThonLists(ByVal boolean_1 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getPhoneAThonLists", New Object() {boolean_1}, callback, asyncState)
        End Function
        
        Public Function EndgetPhoneAThonLists(ByVal asyncResult As System.IAsyncResult) As PhoneAThonList()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Repeats the array cast from the blocking method, so the Nothing-versus-empty rule
            ' applies to callers of End as well.
            Return CType(results(0),PhoneAThonList())
        End Function
        
        Public Overloads Sub getPhoneAThonListsAsync(ByVal boolean_1 As Boolean)
            Me.getPhoneAThonListsAsync(boolean_1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each operation has its own delegate field and its own event. A pending PhoneAThon call
        ''' and a pending payment call complete independently and never raise each other's events.
        ''' </summary>
        Public Overloads Sub getPhoneAThonListsAsync(ByVal boolean_1 As Boolean, ByVal userState As Object)
            If (Me.getPhoneAThonListsOperationCompleted Is Nothing) Then
                Me.getPhoneAThonListsOperationCompleted = AddressOf Me.OngetPhoneAThonListsOperationCompleted
            End If
            Me.InvokeAsync("getPhoneAThonLists", New Object() {boolean_1}, Me.getPhoneAThonListsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises getPhoneAThonListsCompleted only if someone has subscribed. The array result
        ''' stays inside the Results array until the event args expose it.
        ''' </summary>
        Private Sub OngetPhoneAThonListsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPhoneAThonListsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPhoneAThonListsCompleted(Me, New getPhoneAThonListsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one string, sent as parameter String_1, and returns a single Pledge deserialized
        ''' from the "result" element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getPledge(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Pledge
            ' Blocking call, with the same failure behaviour as the other synchronous operations:
            ' exceptions propagate before the cast runs.
            Dim results() As Object = Me.Invoke("getPledge", New Object() {String_1})
            Return CType(results(0),Pledge)
        End Function
        
        Public Function BegingetPledge(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getPledge", New Object() {String_1}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndgetPledge must receive the IAsyncResult returned by BegingetPledge, because EndInvoke
        ''' uses it to find that particular request.
        ''' </summary>
        Public Function EndgetPledge(ByVal asyncResult As System.IAsyncResult) As Pledge
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Pledge)
        End Function
        
        Public Overloads Sub getPledgeAsync(ByVal String_1 As String)
            Me.getPledgeAsync(String_1, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed to InvokeAsync and returned in the Completed event. It is also the
        ''' key CancelAsync uses to identify this call, so it tells apart several outstanding pledge
        ''' requests.
        ''' </summary>
        Public Overloads Sub getPledgeAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.getPledgeOperationCompleted Is Nothing) Then
                Me.getPledgeOperationCompleted = AddressOf Me.OngetPledgeOperationCompleted
            End If
            Me.InvokeAsync("getPledge", New Object() {String_1}, Me.getPledgeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same completion pattern as the other operations, here feeding
        ''' getPledgeCompletedEventArgs.
        ''' </summary>
        Private Sub OngetPledgeOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPledgeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPledgeCompleted(Me, New getPledgeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches a PrivacyPreferences object for the given string argument, using the same RPC
        ''' attribute settings and namespace as every other operation here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getPrivacyPreferences(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> PrivacyPreferences
            Dim results() As Object = Me.Invoke("getPrivacyPreferences", New Object() {String_1})
            Return CType(results(0),PrivacyPreferences)
        End Function
        
        Public Function BegingetPrivacyPreferences(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getPrivacyPreferences", New Object() {String_1}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The cast to PrivacyPreferences runs only after EndInvoke has succeeded. If the server
        ''' returns null, the caller gets Nothing.
        ''' </summary>
        Public Function EndgetPrivacyPreferences(ByVal asyncResult As System.IAsyncResult) As PrivacyPreferences
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),PrivacyPreferences)
        End Function
        
        Public Overloads Sub getPrivacyPreferencesAsync(ByVal String_1 As String)
            Me.getPrivacyPreferencesAsync(String_1, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback delegate is cached lazily, just as for the earlier operations, and the
        ''' userState is passed through unchanged.
        ''' </summary>
        Public Overloads Sub getPrivacyPreferencesAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.getPrivacyPreferencesOperationCompleted Is Nothing) Then
                Me.getPrivacyPreferencesOperationCompleted = AddressOf Me.OngetPrivacyPreferencesOperationCompleted
            End If
            Me.InvokeAsync("getPrivacyPreferences", New Object() {String_1}, Me.getPrivacyPreferencesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPrivacyPreferencesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPrivacyPreferencesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPrivacyPreferencesCompleted(Me, New getPrivacyPreferencesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-string operation returning a Purchase. The string is the only value placed in the
        ''' argument array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getPurchase(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Purchase
            Dim results() As Object = Me.Invoke("getPurchase", New Object() {String_1})
            Return CType(results(0),Purchase)
        End Function
        
        Public Function BegingetPurchase(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getPurchase", New Object() {String_1}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the result of BegingetPurchase, rethrowing any fault that the background call
        ''' recorded.
        ''' </summary>
        Public Function EndgetPurchase(ByVal asyncResult As System.IAsyncResult) As Purchase
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Purchase)
        End Function
        
        Public Overloads Sub getPurchaseAsync(ByVal String_1 As String)
            Me.getPurchaseAsync(String_1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Stores OngetPurchaseOperationCompleted on first use. Results are always delivered
        ''' through getPurchaseCompleted, never returned from this Sub.
        ''' </summary>
        Public Overloads Sub getPurchaseAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.getPurchaseOperationCompleted Is Nothing) Then
                Me.getPurchaseOperationCompleted = AddressOf Me.OngetPurchaseOperationCompleted
            End If
            Me.InvokeAsync("getPurchase", New Object() {String_1}, Me.getPurchaseOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPurchaseOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPurchaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPurchaseCompleted(Me, New getPurchaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two strings, sent in array order as the first and second RPC parameters. The
        ''' element order must match this signature, or the server receives the values swapped.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getQueryResultStats(ByVal String_1 As String, ByVal String_2 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> QueryResultStats
            ' The argument array here has two elements, {String_1, String_2}. Every other
            ' operation in this file sends one.
            Dim results() As Object = Me.Invoke("getQueryResultStats", New Object() {String_1, String_2})
            Return CType(results(0),QueryResultStats)
        End Function
        
        ''' <summary>
        ''' The asynchronous start keeps the same two-element argument order as the blocking method.
        ''' </summary>
        Public Function BegingetQueryResultStats(ByVal String_1 As String, ByVal String_2 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getQueryResultStats", New Object() {String_1, String_2}, callback, asyncState)
        End Function
        
        Public Function EndgetQueryResultStats(ByVal asyncResult As System.IAsyncResult) As QueryResultStats
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),QueryResultStats)
        End Function
        
        ''' <summary>
        ''' The two-argument overload forwards both strings, plus Nothing as userState, to the
        ''' three-argument overload.
        ''' </summary>
        Public Overloads Sub getQueryResultStatsAsync(ByVal String_1 As String, ByVal String_2 As String)
            Me.getQueryResultStatsAsync(String_1, String_2, Nothing)
        End Sub
        
        Public Overloads Sub getQueryResultStatsAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal userState As Object)
            If (Me.getQueryResultStatsOperationCompleted Is Nothing) Then
                Me.getQueryResultStatsOperationCompleted = AddressOf Me.OngetQueryResultStatsOperationCompleted
            End If
            ' Both strings are packed into the array in the same order used by the other call
            ' styles, so all three styles send an identical request body.
            Me.InvokeAsync("getQueryResultStats", New Object() {String_1, String_2}, Me.getQueryResultStatsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetQueryResultStatsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getQueryResultStatsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getQueryResultStatsCompleted(Me, New getQueryResultStatsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-string operation returning a RecurringGift, read from index 0 of Invoke's
        ''' results.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getRecurringGift(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> RecurringGift
            Dim results() As Object = Me.Invoke("getRecurringGift", New Object() {String_1})
            Return CType(results(0),RecurringGift)
        End Function
        
        Public Function BegingetRecurringGift(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getRecurringGift", New Object() {String_1}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke blocks until the recurring-gift request has finished, then the first result
        ''' element is cast.
        ''' </summary>
        Public Function EndgetRecurringGift(ByVal asyncResult As System.IAsyncResult) As RecurringGift
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),RecurringGift)
        End Function
        
        Public Overloads Sub getRecurringGiftAsync(ByVal String_1 As String)
            Me.getRecurringGiftAsync(String_1, Nothing)
        End Sub
        
        Public Overloads Sub getRecurringGiftAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.getRecurringGiftOperationCompleted Is Nothing) Then
                Me.getRecurringGiftOperationCompleted = AddressOf Me.OngetRecurringGiftOperationCompleted
            End If
            Me.InvokeAsync("getRecurringGift", New Object() {String_1}, Me.getRecurringGiftOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises getRecurringGiftCompleted with the framework's outcome; the handler decides how
        ''' to treat Error and Cancelled.
        ''' </summary>
        Private Sub OngetRecurringGiftOperationCompleted(ByVal arg As Object)
            If (Not (Me.getRecurringGiftCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRecurringGiftCompleted(Me, New getRecurringGiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a RecurringGiftSchedule for one string argument. It is a separate remote
        ''' operation from getRecurringGift, with its own delegate field and event.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getRecurringGiftSchedule(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> RecurringGiftSchedule
            Dim results() As Object = Me.Invoke("getRecurringGiftSchedule", New Object() {String_1})
            Return CType(results(0),RecurringGiftSchedule)
        End Function
        
        Public Function BegingetRecurringGiftSchedule(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getRecurringGiftSchedule", New Object() {String_1}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result is cast to RecurringGiftSchedule, so a schedule result must be collected here
        ''' and not through EndgetRecurringGift.
        ''' </summary>
        Public Function EndgetRecurringGiftSchedule(ByVal asyncResult As System.IAsyncResult) As RecurringGiftSchedule
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),RecurringGiftSchedule)
        End Function
        
        Public Overloads Sub getRecurringGiftScheduleAsync(ByVal String_1 As String)
            Me.getRecurringGiftScheduleAsync(String_1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the schedule completion delegate, then starts the call without blocking.
        ''' </summary>
        Public Overloads Sub getRecurringGiftScheduleAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.getRecurringGiftScheduleOperationCompleted Is Nothing) Then
                Me.getRecurringGiftScheduleOperationCompleted = AddressOf Me.OngetRecurringGiftScheduleOperationCompleted
            End If
            Me.InvokeAsync("getRecurringGiftSchedule", New Object() {String_1}, Me.getRecurringGiftScheduleOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRecurringGiftScheduleOperationCompleted(ByVal arg As Object)
            If (Not (Me.getRecurringGiftScheduleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRecurringGiftScheduleCompleted(Me, New getRecurringGiftScheduleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches one Relationship for a string argument through the same Invoke path.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getRelationship(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Relationship
            Dim results() As Object = Me.Invoke("getRelationship", New Object() {String_1})
            Return CType(results(0),Relationship)
        End Function
        
        Public Function BegingetRelationship(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getRelationship", New Object() {String_1}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing if the server sent a null relationship, and throws if the call failed.
        ''' </summary>
        Public Function EndgetRelationship(ByVal asyncResult As System.IAsyncResult) As Relationship
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Relationship)
        End Function
        
        Public Overloads Sub getRelationshipAsync(ByVal String_1 As String)
            Me.getRelationshipAsync(String_1, Nothing)
        End Sub
        
        Public Overloads Sub getRelationshipAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.getRelationshipOperationCompleted Is Nothing) Then
                Me.getRelationshipOperationCompleted = AddressOf Me.OngetRelationshipOperationCompleted
            End If
            Me.InvokeAsync("getRelationship", New Object() {String_1}, Me.getRelationshipOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRelationshipOperationCompleted(ByVal arg As Object)
            If (Not (Me.getRelationshipCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRelationshipCompleted(Me, New getRelationshipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a Boolean and returns an array of RelationshipType. As with the other array
        ''' results, Nothing is possible in place of an empty array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getRelationshipTypes(ByVal boolean_1 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> RelationshipType()
            Dim results() As Object = Me.Invoke("getRelationshipTypes", New Object() {boolean_1})
            Return CType(results(0),RelationshipType())
        End Function
        
        Public Function BegingetRelationshipTypes(ByVal boolean_1 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getRelationshipTypes", New Object() {boolean_1}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts the first result element to RelationshipType(), so the array type must match
        ''' exactly.
        ''' </summary>
        Public Function EndgetRelationshipTypes(ByVal asyncResult As System.IAsyncResult) As RelationshipType()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),RelationshipType())
        End Function
        
        Public Overloads Sub getRelationshipTypesAsync(ByVal boolean_1 As Boolean)
            Me.getRelationshipTypesAsync(boolean_1, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Boolean is boxed into the single-element argument array for the async call, the same
        ''' as in the blocking form.
        ''' </summary>
        Public Overloads Sub getRelationshipTypesAsync(ByVal boolean_1 As Boolean, ByVal userState As Object)
            If (Me.getRelationshipTypesOperationCompleted Is Nothing) Then
                Me.getRelationshipTypesOperationCompleted = AddressOf Me.OngetRelationshipTypesOperationCompleted
            End If
            Me.InvokeAsync("getRelationshipTypes", New Object() {boolean_1}, Me.getRelationshipTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRelationshipTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getRelationshipTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRelationshipTypesCompleted(Me, New getRelationshipTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole PagedRelationshipsRequest object as the single parameter. The SOAP
        ''' serializer encodes its public fields and properties, so those members define what the
        ''' server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getRelationships(ByVal PagedRelationshipsRequest_1 As PagedRelationshipsRequest) As <System.Xml.Serialization.SoapElementAttribute("result")> PagedRelationshipsResponse
            ' Only the request object's reference goes into the array. Its contents are read when
            ' Invoke serializes the request, so changing the object afterwards does not affect a
            ' call that has already been sent.
            Dim results() As Object = Me.Invoke("getRelationships", New Object() {PagedRelationshipsRequest_1})
            Return CType(results(0),PagedRelationshipsResponse)
        End Function
        
        Public Function BegingetRelationships(ByVal PagedRelationshipsRequest_1 As PagedRelationshipsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getRelationships", New Object() {PagedRelationshipsRequest_1}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the PagedRelationshipsResponse that BegingetRelationships obtained. The response
        ''' is a single object, not an array.
        ''' </summary>
        Public Function EndgetRelationships(ByVal asyncResult As System.IAsyncResult) As PagedRelationshipsResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),PagedRelationshipsResponse)
        End Function
        
        Public Overloads Sub getRelationshipsAsync(ByVal PagedRelationshipsRequest_1 As PagedRelationshipsRequest)
            Me.getRelationshipsAsync(PagedRelationshipsRequest_1, Nothing)
        End Sub
        
        ''' <summary>
        ''' The request object is captured in the argument array at this point. The async call then
        ''' serializes it on its own schedule, so the caller should not change it until
        ''' getRelationshipsCompleted fires.
        ''' </summary>
        Public Overloads Sub getRelationshipsAsync(ByVal PagedRelationshipsRequest_1 As PagedRelationshipsRequest, ByVal userState As Object)
            If (Me.getRelationshipsOperationCompleted Is Nothing) Then
                Me.getRelationshipsOperationCompleted = AddressOf Me.OngetRelationshipsOperationCompleted
            End If
            Me.InvokeAsync("getRelationships", New Object() {PagedRelationshipsRequest_1}, Me.getRelationshipsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRelationshipsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getRelationshipsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRelationshipsCompleted(Me, New getRelationshipsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-string operation returning a SegmentedDonation through the standard
        ''' Invoke-and-cast sequence.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getSegmentedDonation(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> SegmentedDonation
            Dim results() As Object = Me.Invoke("getSegmentedDonation", New Object() {String_1})
            Return CType(results(0),SegmentedDonation)
        End Function
        
        Public Function BegingetSegmentedDonation(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getSegmentedDonation", New Object() {String_1}, callback, asyncState)
        End Function
        
        Public Function EndgetSegmentedDonation(ByVal asyncResult As System.IAsyncResult) As SegmentedDonation
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SegmentedDonation)
        End Function
        
        Public Overloads Sub getSegmentedDonationAsync(ByVal String_1 As String)
            Me.getSegmentedDonationAsync(String_1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches OngetSegmentedDonationOperationCompleted on first use, then starts the call.
        ''' </summary>
        Public Overloads Sub getSegmentedDonationAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.getSegmentedDonationOperationCompleted Is Nothing) Then
                Me.getSegmentedDonationOperationCompleted = AddressOf Me.OngetSegmentedDonationOperationCompleted
            End If
            Me.InvokeAsync("getSegmentedDonation", New Object() {String_1}, Me.getSegmentedDonationOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSegmentedDonationOperationCompleted(ByVal arg As Object)
            If (Not (Me.getSegmentedDonationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSegmentedDonationCompleted(Me, New getSegmentedDonationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches a SegmentedOrder. The pattern is identical to SegmentedDonation; only the
        ''' operation name literal and the result type differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getSegmentedOrder(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> SegmentedOrder
            Dim results() As Object = Me.Invoke("getSegmentedOrder", New Object() {String_1})
            Return CType(results(0),SegmentedOrder)
        End Function
        
        Public Function BegingetSegmentedOrder(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getSegmentedOrder", New Object() {String_1}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke rethrows any failure before the cast to SegmentedOrder is attempted.
        ''' </summary>
        Public Function EndgetSegmentedOrder(ByVal asyncResult As System.IAsyncResult) As SegmentedOrder
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SegmentedOrder)
        End Function
        
        Public Overloads Sub getSegmentedOrderAsync(ByVal String_1 As String)
            Me.getSegmentedOrderAsync(String_1, Nothing)
        End Sub
        
        Public Overloads Sub getSegmentedOrderAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.getSegmentedOrderOperationCompleted Is Nothing) Then
                Me.getSegmentedOrderOperationCompleted = AddressOf Me.OngetSegmentedOrderOperationCompleted
            End If
            Me.InvokeAsync("getSegmentedOrder", New Object() {String_1}, Me.getSegmentedOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSegmentedOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.getSegmentedOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSegmentedOrderCompleted(Me, New getSegmentedOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches a SegmentedPledge. It is a different remote operation from getPledge, with a
        ''' different result type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getSegmentedPledge(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> SegmentedPledge
            Dim results() As Object = Me.Invoke("getSegmentedPledge", New Object() {String_1})
            Return CType(results(0),SegmentedPledge)
        End Function
        
        Public Function BegingetSegmentedPledge(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getSegmentedPledge", New Object() {String_1}, callback, asyncState)
        End Function
        
        Public Function EndgetSegmentedPledge(ByVal asyncResult As System.IAsyncResult) As SegmentedPledge
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SegmentedPledge)
        End Function
        
        Public Overloads Sub getSegmentedPledgeAsync(ByVal String_1 As String)
            Me.getSegmentedPledgeAsync(String_1, Nothing)
        End Sub
        
        ''' <summary>
        ''' This call's completion is raised only through getSegmentedPledgeCompleted, so getPledge
        ''' handlers never see it.
        ''' </summary>
        Public Overloads Sub getSegmentedPledgeAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.getSegmentedPledgeOperationCompleted Is Nothing) Then
                Me.getSegmentedPledgeOperationCompleted = AddressOf Me.OngetSegmentedPledgeOperationCompleted
            End If
            Me.InvokeAsync("getSegmentedPledge", New Object() {String_1}, Me.getSegmentedPledgeOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSegmentedPledgeOperationCompleted(ByVal arg As Object)
            If (Not (Me.getSegmentedPledgeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSegmentedPledgeCompleted(Me, New getSegmentedPledgeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a Shipping object for a string argument, read from the "result" response element
        ''' like every other operation in this file.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getShipping(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Shipping
            ' The blocking call sends "getShipping" as the operation name, which must match the
            ' server's name for it exactly.
            Dim results() As Object = Me.Invoke("getShipping", New Object() {String_1})
            Return CType(results(0),Shipping)
        End Function
        
        Public Function BegingetShipping(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getShipping", New Object() {String_1}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BegingetShipping call and casts the first result element to Shipping.
        ''' </summary>
        Public Function EndgetShipping(ByVal asyncResult As System.IAsyncResult) As Shipping
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Shipping)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing, so the Shipping result arrives through
        ''' the getShippingCompleted event.
        ''' </summary>
        Public Overloads Sub getShippingAsync(ByVal String_1 As String)
            Me.getShippingAsync(String_1, Nothing)
        End Sub
        
    End Class
    
End Namespace
