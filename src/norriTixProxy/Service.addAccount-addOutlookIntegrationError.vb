' Client-side SOAP RPC stubs for the operations of the fenmefenAPI/service endpoint, with a set of
' calling styles for each operation: a blocking call, a Begin/End pair for the IAsyncResult
' pattern, and event-based Async overloads that report through a Completed event. Every path hands
' the operation name and an Object array of arguments, in parameter order, to the inherited
' SoapHttpClientProtocol machinery, which serializes the request and deserializes the reply.
' Blocking and End methods read the first element of the returned array as the result. The Async
' overloads lazily create one cached callback delegate per operation, and that callback repackages
' the InvokeCompletedEventArgs before raising the operation's own event. Operations declared as
' Sub return nothing and report completion with plain AsyncCompletedEventArgs.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace norriTixProxy
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addAccount(ByVal Account_1 As Account, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Invoke finds the proxy method whose name matches this string and reads its
            ' SoapRpcMethodAttribute to build the RPC request in the fenmefenAPI/service
            ' namespace. Renaming the Function without changing the string breaks the lookup. The
            ' array order must match the parameter order, because the values are sent by position.
            ' A SOAP fault from the service is thrown here as an exception.
            Dim results() As Object = Me.Invoke("addAccount", New Object() {Account_1, boolean_2})
            ' Invoke returns the decoded reply values with the return value first, so index 0 is
            ' the element named "result" by the SoapElementAttribute on the return type; if that
            ' element is Nothing, CType passes Nothing through rather than throwing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginaddAccount(ByVal Account_1 As Account, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same request without blocking and returns at once. The returned
            ' IAsyncResult must later go to EndaddAccount, and callback, if given, runs when the
            ' reply arrives, possibly on a thread other than the caller's.
            Return Me.BeginInvoke("addAccount", New Object() {Account_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndaddAccount(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call has not finished yet and rethrows any fault or transport
            ' error from the request, so failures of a Begin call surface here rather than in
            ' BeginaddAccount.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the blocking call: the string result sits at index 0 of the reply
            ' array.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addAccountAsync(ByVal Account_1 As Account, ByVal boolean_2 As Boolean)
            ' Passing Nothing as userState leaves this call with no state object of its own, so
            ' its completed event cannot be told apart by UserState from other pending calls that
            ' also passed Nothing.
            Me.addAccountAsync(Account_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addAccountAsync(ByVal Account_1 As Account, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous call and kept in this
            ' field, so later calls reuse the same delegate instead of allocating a new one each
            ' time.
            If (Me.addAccountOperationCompleted Is Nothing) Then
                Me.addAccountOperationCompleted = AddressOf Me.OnaddAccountOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the request ends, it calls the cached delegate
            ' through the synchronization context that was current here, so a call made on a UI
            ' thread gets its event on that thread. Errors are not thrown to the caller but handed
            ' over inside the completion arguments.
            Me.InvokeAsync("addAccount", New Object() {Account_1, boolean_2}, Me.addAccountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped completion callback to the typed addAccountCompleted event; arg is
        ''' the InvokeCompletedEventArgs that InvokeAsync supplies.
        ''' </summary>
        Private Sub OnaddAccountOperationCompleted(ByVal arg As Object)
            ' addAccountCompletedEvent is the hidden delegate field behind the addAccountCompleted
            ' event. Checking it first skips the cast and the new event-args object when nobody
            ' has subscribed, since RaiseEvent alone would simply do nothing in that case.
            If (Not (Me.addAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed through unchanged, so the event args hold the same kind of
                ' array a blocking call returns. A handler should check Error and Cancelled before
                ' relying on it.
                RaiseEvent addAccountCompleted(Me, New addAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addAndProcessGift(ByVal Gift_1 As Gift, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' The argument array mirrors the parameter list, Gift first and the Boolean second.
            ' Swapping them would send each value in the other's position.
            Dim results() As Object = Me.Invoke("addAndProcessGift", New Object() {Gift_1, boolean_2})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginaddAndProcessGift(ByVal Gift_1 As Gift, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same Begin shape as BeginaddAccount, but only EndaddAndProcessGift may finish the
            ' IAsyncResult returned here.
            Return Me.BeginInvoke("addAndProcessGift", New Object() {Gift_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndaddAndProcessGift(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply is cast to String exactly as in the blocking addAndProcessGift, so both
            ' styles give the caller the same value for the same reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addAndProcessGiftAsync(ByVal Gift_1 As Gift, ByVal boolean_2 As Boolean)
            Me.addAndProcessGiftAsync(Gift_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addAndProcessGiftAsync(ByVal Gift_1 As Gift, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' This operation keeps its own cached delegate, separate from the other operations'
            ' delegates, so each completion is routed only to its own handler and event.
            If (Me.addAndProcessGiftOperationCompleted Is Nothing) Then
                Me.addAndProcessGiftOperationCompleted = AddressOf Me.OnaddAndProcessGiftOperationCompleted
            End If
            Me.InvokeAsync("addAndProcessGift", New Object() {Gift_1, boolean_2}, Me.addAndProcessGiftOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddAndProcessGiftOperationCompleted(ByVal arg As Object)
            If (Not (Me.addAndProcessGiftCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers attached to other operations' Completed events never see this
                ' completion; only addAndProcessGiftCompleted is raised.
                RaiseEvent addAndProcessGiftCompleted(Me, New addAndProcessGiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addAndProcessPayment(ByVal Payment_1 As Payment, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Blocking: the calling thread waits for the whole HTTP round trip, bounded by the
            ' proxy's Timeout, before the string result comes back.
            Dim results() As Object = Me.Invoke("addAndProcessPayment", New Object() {Payment_1, boolean_2})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginaddAndProcessPayment(ByVal Payment_1 As Payment, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState is never sent to the service. It is only kept in the returned
            ' IAsyncResult as AsyncState, for the callback or the caller to read back.
            Return Me.BeginInvoke("addAndProcessPayment", New Object() {Payment_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndaddAndProcessPayment(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addAndProcessPaymentAsync(ByVal Payment_1 As Payment, ByVal boolean_2 As Boolean)
            ' The short overload forwards with Nothing as userState, giving the same behaviour as
            ' the three-argument form without a state object.
            Me.addAndProcessPaymentAsync(Payment_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addAndProcessPaymentAsync(ByVal Payment_1 As Payment, ByVal boolean_2 As Boolean, ByVal userState As Object)
            If (Me.addAndProcessPaymentOperationCompleted Is Nothing) Then
                Me.addAndProcessPaymentOperationCompleted = AddressOf Me.OnaddAndProcessPaymentOperationCompleted
            End If
            ' Two overlapping calls given different userState objects can be told apart in
            ' addAndProcessPaymentCompleted by comparing the UserState of each event's args with
            ' the objects passed here.
            Me.InvokeAsync("addAndProcessPayment", New Object() {Payment_1, boolean_2}, Me.addAndProcessPaymentOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddAndProcessPaymentOperationCompleted(ByVal arg As Object)
            If (Not (Me.addAndProcessPaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args are built from the four InvokeCompletedEventArgs values in a
                ' fixed order: results, error, cancelled flag, user state.
                RaiseEvent addAndProcessPaymentCompleted(Me, New addAndProcessPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addContact(ByVal Contact_1 As Contact, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Contact_1 and the flag are the two message parts, sent in this order; the reply's
            ' string result is read from index 0 like the other add operations.
            Dim results() As Object = Me.Invoke("addContact", New Object() {Contact_1, boolean_2})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginaddContact(ByVal Contact_1 As Contact, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult returned here is the only handle to the pending call; losing it
            ' leaves no way to call EndaddContact and collect the result or error.
            Return Me.BeginInvoke("addContact", New Object() {Contact_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndaddContact(ByVal asyncResult As System.IAsyncResult) As String
            ' Calling EndaddContact before the request finishes blocks the caller until it does,
            ' which undoes the point of the Begin call on a UI thread.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addContactAsync(ByVal Contact_1 As Contact, ByVal boolean_2 As Boolean)
            Me.addContactAsync(Contact_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addContactAsync(ByVal Contact_1 As Contact, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' The delegate field is tested and set without a lock; two threads racing here would
            ' at worst each assign an equivalent delegate to the same handler.
            If (Me.addContactOperationCompleted Is Nothing) Then
                Me.addContactOperationCompleted = AddressOf Me.OnaddContactOperationCompleted
            End If
            Me.InvokeAsync("addContact", New Object() {Contact_1, boolean_2}, Me.addContactOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.addContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completed event is raised on the thread chosen by the captured
                ' synchronization context, not necessarily the thread that started the call.
                RaiseEvent addContactCompleted(Me, New addContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addDisbursement(ByVal Disbursement_1 As Disbursement, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Same two-part RPC call, with a Disbursement object in place of the other entity
            ' types; the reply is a string at index 0.
            Dim results() As Object = Me.Invoke("addDisbursement", New Object() {Disbursement_1, boolean_2})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginaddDisbursement(ByVal Disbursement_1 As Disbursement, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin and End must be paired per operation: an IAsyncResult from
            ' BeginaddDisbursement is meant only for EndaddDisbursement.
            Return Me.BeginInvoke("addDisbursement", New Object() {Disbursement_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndaddDisbursement(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addDisbursementAsync(ByVal Disbursement_1 As Disbursement, ByVal boolean_2 As Boolean)
            Me.addDisbursementAsync(Disbursement_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addDisbursementAsync(ByVal Disbursement_1 As Disbursement, ByVal boolean_2 As Boolean, ByVal userState As Object)
            If (Me.addDisbursementOperationCompleted Is Nothing) Then
                Me.addDisbursementOperationCompleted = AddressOf Me.OnaddDisbursementOperationCompleted
            End If
            ' Any exception from the request is delivered in invokeArgs.Error to the completion
            ' handler rather than thrown from this Sub.
            Me.InvokeAsync("addDisbursement", New Object() {Disbursement_1, boolean_2}, Me.addDisbursementOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddDisbursementOperationCompleted(ByVal arg As Object)
            If (Not (Me.addDisbursementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addDisbursementCompleted(Me, New addDisbursementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addGift(ByVal Gift_1 As Gift, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Same Gift type and flag as addAndProcessGift, but under the operation name addGift,
            ' which the service sees as a different call.
            Dim results() As Object = Me.Invoke("addGift", New Object() {Gift_1, boolean_2})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginaddGift(ByVal Gift_1 As Gift, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("addGift", New Object() {Gift_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndaddGift(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addGiftAsync(ByVal Gift_1 As Gift, ByVal boolean_2 As Boolean)
            Me.addGiftAsync(Gift_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addGiftAsync(ByVal Gift_1 As Gift, ByVal boolean_2 As Boolean, ByVal userState As Object)
            If (Me.addGiftOperationCompleted Is Nothing) Then
                Me.addGiftOperationCompleted = AddressOf Me.OnaddGiftOperationCompleted
            End If
            ' The operation name string must match the blocking addGift method, because the
            ' inherited protocol uses it to find that method's SoapRpcMethodAttribute.
            Me.InvokeAsync("addGift", New Object() {Gift_1, boolean_2}, Me.addGiftOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddGiftOperationCompleted(ByVal arg As Object)
            If (Not (Me.addGiftCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addGiftCompleted(Me, New addGiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addLoginCredentials(ByVal LoginCredentialsRequest_1 As LoginCredentialsRequest) As <System.Xml.Serialization.SoapElementAttribute("result")> LoginCredentialsResponse
            ' This operation sends one request object and gets back a LoginCredentialsResponse, so
            ' the argument array has a single element and index 0 is cast to that type; a reply of
            ' any other type would make CType throw InvalidCastException.
            Dim results() As Object = Me.Invoke("addLoginCredentials", New Object() {LoginCredentialsRequest_1})
            Return CType(results(0),LoginCredentialsResponse)
        End Function
        
        '''<remarks/>
        Public Function BeginaddLoginCredentials(ByVal LoginCredentialsRequest_1 As LoginCredentialsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("addLoginCredentials", New Object() {LoginCredentialsRequest_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndaddLoginCredentials(ByVal asyncResult As System.IAsyncResult) As LoginCredentialsResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking call; the typed response object is returned as
            ' deserialized from the reply.
            Return CType(results(0),LoginCredentialsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addLoginCredentialsAsync(ByVal LoginCredentialsRequest_1 As LoginCredentialsRequest)
            ' With no Boolean part, this overload forwards just the request and Nothing as
            ' userState.
            Me.addLoginCredentialsAsync(LoginCredentialsRequest_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addLoginCredentialsAsync(ByVal LoginCredentialsRequest_1 As LoginCredentialsRequest, ByVal userState As Object)
            If (Me.addLoginCredentialsOperationCompleted Is Nothing) Then
                Me.addLoginCredentialsOperationCompleted = AddressOf Me.OnaddLoginCredentialsOperationCompleted
            End If
            Me.InvokeAsync("addLoginCredentials", New Object() {LoginCredentialsRequest_1}, Me.addLoginCredentialsOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddLoginCredentialsOperationCompleted(ByVal arg As Object)
            If (Not (Me.addLoginCredentialsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event args receive the raw results array, so the
                ' LoginCredentialsResponse sits at index 0 of it as in the blocking call.
                RaiseEvent addLoginCredentialsCompleted(Me, New addLoginCredentialsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addNote(ByVal Note_1 As Note, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' The Note object and the flag go out as two positional parts, and the string result
            ' comes back at index 0.
            Dim results() As Object = Me.Invoke("addNote", New Object() {Note_1, boolean_2})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginaddNote(ByVal Note_1 As Note, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("addNote", New Object() {Note_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndaddNote(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addNoteAsync(ByVal Note_1 As Note, ByVal boolean_2 As Boolean)
            Me.addNoteAsync(Note_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addNoteAsync(ByVal Note_1 As Note, ByVal boolean_2 As Boolean, ByVal userState As Object)
            If (Me.addNoteOperationCompleted Is Nothing) Then
                Me.addNoteOperationCompleted = AddressOf Me.OnaddNoteOperationCompleted
            End If
            ' As with the other Async overloads, completion arrives only through the
            ' addNoteCompleted event; nothing is returned here.
            Me.InvokeAsync("addNote", New Object() {Note_1, boolean_2}, Me.addNoteOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddNoteOperationCompleted(ByVal arg As Object)
            If (Not (Me.addNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addNoteCompleted(Me, New addNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addOutlookIntegrationEmail(ByVal OutlookIntegrationEmail_1 As OutlookIntegrationEmail, ByVal arrayOfAccount_2() As Account) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' The second part is an Account array passed as one element of the argument array, not
            ' spread out. Example: sending three accounts gives an argument array of length 2,
            ' whose second element is the three-item array.
            Dim results() As Object = Me.Invoke("addOutlookIntegrationEmail", New Object() {OutlookIntegrationEmail_1, arrayOfAccount_2})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginaddOutlookIntegrationEmail(ByVal OutlookIntegrationEmail_1 As OutlookIntegrationEmail, ByVal arrayOfAccount_2() As Account, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("addOutlookIntegrationEmail", New Object() {OutlookIntegrationEmail_1, arrayOfAccount_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndaddOutlookIntegrationEmail(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addOutlookIntegrationEmailAsync(ByVal OutlookIntegrationEmail_1 As OutlookIntegrationEmail, ByVal arrayOfAccount_2() As Account)
            Me.addOutlookIntegrationEmailAsync(OutlookIntegrationEmail_1, arrayOfAccount_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addOutlookIntegrationEmailAsync(ByVal OutlookIntegrationEmail_1 As OutlookIntegrationEmail, ByVal arrayOfAccount_2() As Account, ByVal userState As Object)
            If (Me.addOutlookIntegrationEmailOperationCompleted Is Nothing) Then
                Me.addOutlookIntegrationEmailOperationCompleted = AddressOf Me.OnaddOutlookIntegrationEmailOperationCompleted
            End If
            ' The Account array is passed by reference into the argument array, so changing its
            ' items before the request is serialized could change what gets sent.
            Me.InvokeAsync("addOutlookIntegrationEmail", New Object() {OutlookIntegrationEmail_1, arrayOfAccount_2}, Me.addOutlookIntegrationEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddOutlookIntegrationEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.addOutlookIntegrationEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addOutlookIntegrationEmailCompleted(Me, New addOutlookIntegrationEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Sub addOutlookIntegrationError(ByVal String_1 As String)
            ' Declared as Sub, so the returned array is discarded. The call still blocks until the
            ' reply arrives, and a SOAP fault is still thrown as an exception.
            Me.Invoke("addOutlookIntegrationError", New Object() {String_1})
        End Sub
        
        '''<remarks/>
        Public Function BeginaddOutlookIntegrationError(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("addOutlookIntegrationError", New Object() {String_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndaddOutlookIntegrationError(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke is still required to complete the call and to surface any fault, even
            ' though there is no result to return.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addOutlookIntegrationErrorAsync(ByVal String_1 As String)
            Me.addOutlookIntegrationErrorAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addOutlookIntegrationErrorAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.addOutlookIntegrationErrorOperationCompleted Is Nothing) Then
                Me.addOutlookIntegrationErrorOperationCompleted = AddressOf Me.OnaddOutlookIntegrationErrorOperationCompleted
            End If
            ' Only the single string part is sent; completion is reported through
            ' addOutlookIntegrationErrorCompleted.
            Me.InvokeAsync("addOutlookIntegrationError", New Object() {String_1}, Me.addOutlookIntegrationErrorOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddOutlookIntegrationErrorOperationCompleted(ByVal arg As Object)
            If (Not (Me.addOutlookIntegrationErrorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result for this operation, so plain AsyncCompletedEventArgs is used,
                ' carrying only Error, Cancelled and UserState; invokeArgs.Results is not passed
                ' on.
                RaiseEvent addOutlookIntegrationErrorCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Sub addOutlookIntegrationStats(ByVal String_1 As String, ByVal Date_2 As Date, ByVal int_3 As Integer, ByVal int_4 As Integer, ByVal int_5 As Integer, ByVal int_6 As Integer, ByVal int_7 As Integer)
            ' Invoke pairs values with parameters by position, so the array must keep the declared
            ' order: the string, the Date, then five Integers. Example: passing 1, 2, 3, 4, 5 as
            ' the Integers puts 1 in int_3 and 5 in int_7. Because those five share one type,
            ' swapping two of them still compiles and runs but sends each count under the wrong
            ' parameter.
            Me.Invoke("addOutlookIntegrationStats", New Object() {String_1, Date_2, int_3, int_4, int_5, int_6, int_7})
        End Sub
        
    End Class
    
End Namespace
