' Exposes the operations of a remote SOAP web service as ordinary methods on the Service client,
' and offers each operation in three calling styles: blocking, a Begin/End pair, and an
' event-based Async overload. Each style passes the operation name and an object array of
' arguments to the inherited SoapHttpClientProtocol machinery (Invoke, BeginInvoke/EndInvoke or
' InvokeAsync), with the arguments in the order the remote operation expects. Operations that
' return a value read element zero of the returned array and convert it to String or Boolean. Each
' Async overload stores its completion callback once in a per-operation field. That callback turns
' the library's InvokeCompletedEventArgs into the operation's Completed event, and raises it only
' when a handler is attached. An End method must be given the IAsyncResult from its own Begin
' call.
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
        Public Function updateAccount(ByVal Account_1 As Account, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Invoke serializes Account_1 and then boolean_2 as RPC-encoded parameters in this
            ' array order, blocks until the response arrives, and returns the response's output
            ' values as an array; a SOAP fault or transport failure surfaces here as an exception,
            ' not as a return value.
            Dim results() As Object = Me.Invoke("updateAccount", New Object() {Account_1, boolean_2})
            ' The single "result" element sits at index zero; CType converts it, and if it
            ' deserializes to Nothing the method returns Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginupdateAccount(ByVal Account_1 As Account, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same request without blocking; callback, if not Nothing, runs when the
            ' exchange finishes or fails, and asyncState comes back unchanged as the AsyncState of
            ' the returned IAsyncResult.
            Return Me.BeginInvoke("updateAccount", New Object() {Account_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndupdateAccount(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the request is still running and rethrows any fault or transport
            ' error, so failures of a BeginupdateAccount call become visible only here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same index-zero conversion as the blocking call, so both styles give the
            ' same string for the same response.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updateAccountAsync(ByVal Account_1 As Account, ByVal boolean_2 As Boolean)
            ' Passing Nothing as userState means every completion event from this overload carries
            ' a null UserState, so handlers cannot tell overlapping calls started this way apart.
            Me.updateAccountAsync(Account_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateAccountAsync(ByVal Account_1 As Account, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' The delegate is created on first use and then reused, so every later
            ' updateAccountAsync call on this instance shares one callback instead of building a
            ' new one.
            If (Me.updateAccountOperationCompleted Is Nothing) Then
                Me.updateAccountOperationCompleted = AddressOf Me.OnupdateAccountOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so the completion
            ' callback runs there, for example on a UI thread. Errors are reported through the
            ' event args instead of being thrown, and userState is the token that CancelAsync
            ' accepts to cancel this call.
            Me.InvokeAsync("updateAccount", New Object() {Account_1, boolean_2}, Me.updateAccountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the library's completion argument, typed as Object, and relays it to
        ''' subscribers of updateAccountCompleted.
        ''' </summary>
        Private Sub OnupdateAccountOperationCompleted(ByVal arg As Object)
            ' updateAccountCompletedEvent is the hidden backing field Visual Basic creates for the
            ' updateAccountCompleted event; it is Nothing while no handler is attached, and then
            ' the outcome is dropped without building event args.
            If (Not (Me.updateAccountCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, which carries the
                ' Results array, Error, Cancelled and UserState that are copied into the typed
                ' args below.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole so the typed args can expose the string at index zero;
                ' when Error is set or Cancelled is True that array holds no usable result, so
                ' handlers need to check those two first.
                RaiseEvent updateAccountCompleted(Me, New updateAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function updateContact(ByVal Contact_1 As Contact, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Same call shape as updateAccount, but sends a Contact object and the flag as two
            ' positional parameters; reordering the array would send a request the server cannot
            ' match to its signature.
            Dim results() As Object = Me.Invoke("updateContact", New Object() {Contact_1, boolean_2})
            ' As with updateAccount, a result that deserializes to Nothing comes back as Nothing,
            ' not as an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginupdateContact(ByVal Contact_1 As Contact, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the updateContact exchange on a background request and returns at once;
            ' callback and asyncState behave as in BeginupdateAccount.
            Return Me.BeginInvoke("updateContact", New Object() {Contact_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndupdateContact(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the matching BeginupdateContact finishes and rethrows any error it hit;
            ' pass only the IAsyncResult that BeginupdateContact returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updateContactAsync(ByVal Contact_1 As Contact, ByVal boolean_2 As Boolean)
            ' Shortcut overload that forwards with a null userState, so overlapping calls cannot
            ' be told apart in the completed event.
            Me.updateContactAsync(Contact_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateContactAsync(ByVal Contact_1 As Contact, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' The callback field for updateContact is filled only once per instance; later calls
            ' reuse the same delegate.
            If (Me.updateContactOperationCompleted Is Nothing) Then
                Me.updateContactOperationCompleted = AddressOf Me.OnupdateContactOperationCompleted
            End If
            ' Queues the request and returns at once; its outcome, including any error, arrives
            ' only through updateContactCompleted, which the callback below raises.
            Me.InvokeAsync("updateContact", New Object() {Contact_1, boolean_2}, Me.updateContactOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateContactOperationCompleted(ByVal arg As Object)
            ' Skips all work when nothing subscribes to updateContactCompleted, because its
            ' backing field is then Nothing.
            If (Not (Me.updateContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the library args in typed args that carry the results array, so handlers
                ' can read the returned string once Error and Cancelled have been checked.
                RaiseEvent updateContactCompleted(Me, New updateContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Sub updateForgottenPassword(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String)
            ' The returned array is discarded because this operation declares no result, but the
            ' call still blocks, and still throws if the server faults; String_1, String_2 and
            ' String_3 are sent in that positional order.
            Me.Invoke("updateForgottenPassword", New Object() {String_1, String_2, String_3})
        End Sub
        
        '''<remarks/>
        Public Function BeginupdateForgottenPassword(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the three-string request without blocking; because there is no result, the
            ' End call is only there to finish the call and surface errors.
            Return Me.BeginInvoke("updateForgottenPassword", New Object() {String_1, String_2, String_3}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndupdateForgottenPassword(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke is still required here, because it waits for completion and rethrows any
            ' error even though there is no value to return.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateForgottenPasswordAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String)
            ' Forwards with a null userState, so handlers see no way to match the event to a
            ' particular call.
            Me.updateForgottenPasswordAsync(String_1, String_2, String_3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateForgottenPasswordAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String, ByVal userState As Object)
            ' The delegate is created on the first call and then shared by later calls on this
            ' instance.
            If (Me.updateForgottenPasswordOperationCompleted Is Nothing) Then
                Me.updateForgottenPasswordOperationCompleted = AddressOf Me.OnupdateForgottenPasswordOperationCompleted
            End If
            ' Any failure goes into the Error property of the completion args instead of being
            ' thrown from this method.
            Me.InvokeAsync("updateForgottenPassword", New Object() {String_1, String_2, String_3}, Me.updateForgottenPasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateForgottenPasswordOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateForgottenPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no result to carry, the plain AsyncCompletedEventArgs is enough: it holds
                ' only Error, Cancelled and UserState, and Results from the library args is
                ' ignored.
                RaiseEvent updateForgottenPasswordCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function updateGift(ByVal Gift_1 As Gift, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Sends the Gift object and the flag positionally, blocks, and throws on a fault, just
            ' like the other update operations that return a string.
            Dim results() As Object = Me.Invoke("updateGift", New Object() {Gift_1, boolean_2})
            ' Reads the "result" element at index zero; Nothing stays Nothing after the CType
            ' conversion.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginupdateGift(ByVal Gift_1 As Gift, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts updateGift without blocking; asyncState is returned untouched through the
            ' IAsyncResult for the callback to use.
            Return Me.BeginInvoke("updateGift", New Object() {Gift_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndupdateGift(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for and finishes the call begun by BeginupdateGift, rethrowing any error
            ' before indexing the results.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updateGiftAsync(ByVal Gift_1 As Gift, ByVal boolean_2 As Boolean)
            ' Null userState overload; use the three-argument form when several updateGift calls
            ' may be in flight at once.
            Me.updateGiftAsync(Gift_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateGiftAsync(ByVal Gift_1 As Gift, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' The callback delegate is created once and then reused for every later
            ' updateGiftAsync call on this instance.
            If (Me.updateGiftOperationCompleted Is Nothing) Then
                Me.updateGiftOperationCompleted = AddressOf Me.OnupdateGiftOperationCompleted
            End If
            ' The completion is marshalled back to the context captured here, and errors appear in
            ' updateGiftCompleted rather than as exceptions.
            Me.InvokeAsync("updateGift", New Object() {Gift_1, boolean_2}, Me.updateGiftOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateGiftOperationCompleted(ByVal arg As Object)
            ' Builds no event args unless at least one handler is attached to updateGiftCompleted.
            If (Not (Me.updateGiftCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the full results array; handlers should check Error and
                ' Cancelled before reading the result.
                RaiseEvent updateGiftCompleted(Me, New updateGiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Sub updateMyExpiredPassword(ByVal String_1 As String)
            ' The single string is the only parameter; the operation returns nothing, so Invoke's
            ' result array is ignored while its exceptions still propagate.
            Me.Invoke("updateMyExpiredPassword", New Object() {String_1})
        End Sub
        
        '''<remarks/>
        Public Function BeginupdateMyExpiredPassword(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of updateMyExpiredPassword; callback runs once the request
            ' completes or fails.
            Return Me.BeginInvoke("updateMyExpiredPassword", New Object() {String_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndupdateMyExpiredPassword(ByVal asyncResult As System.IAsyncResult)
            ' Completes the call and rethrows any error, and is the only place a
            ' BeginupdateMyExpiredPassword failure becomes visible.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateMyExpiredPasswordAsync(ByVal String_1 As String)
            ' Passes Nothing as userState, so every completion event from this overload carries a
            ' null UserState.
            Me.updateMyExpiredPasswordAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateMyExpiredPasswordAsync(ByVal String_1 As String, ByVal userState As Object)
            ' The delegate field starts as Nothing and is set on the first call only.
            If (Me.updateMyExpiredPasswordOperationCompleted Is Nothing) Then
                Me.updateMyExpiredPasswordOperationCompleted = AddressOf Me.OnupdateMyExpiredPasswordOperationCompleted
            End If
            ' The parameter array holds one element here; its length must match the remote
            ' operation's parameter count.
            Me.InvokeAsync("updateMyExpiredPassword", New Object() {String_1}, Me.updateMyExpiredPasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateMyExpiredPasswordOperationCompleted(ByVal arg As Object)
            ' Returns quietly when no handler is attached to updateMyExpiredPasswordCompleted.
            If (Not (Me.updateMyExpiredPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result, so only Error, Cancelled and UserState are forwarded to
                ' handlers.
                RaiseEvent updateMyExpiredPasswordCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Sub updateMyLoginCredentials(ByVal String_1 As String, ByVal String_2 As String)
            ' Sends String_1 then String_2 in that order; because parameters are positional,
            ' swapping the two values would swap their meaning on the server.
            Me.Invoke("updateMyLoginCredentials", New Object() {String_1, String_2})
        End Sub
        
        '''<remarks/>
        Public Function BeginupdateMyLoginCredentials(ByVal String_1 As String, ByVal String_2 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the two-string request without blocking; pair it with
            ' EndupdateMyLoginCredentials.
            Return Me.BeginInvoke("updateMyLoginCredentials", New Object() {String_1, String_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndupdateMyLoginCredentials(ByVal asyncResult As System.IAsyncResult)
            ' Waits for completion and rethrows any error; nothing is returned because the
            ' operation has no result.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateMyLoginCredentialsAsync(ByVal String_1 As String, ByVal String_2 As String)
            ' Forwards with a null userState.
            Me.updateMyLoginCredentialsAsync(String_1, String_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateMyLoginCredentialsAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal userState As Object)
            ' The completion delegate is created once per instance and reused afterwards.
            If (Me.updateMyLoginCredentialsOperationCompleted Is Nothing) Then
                Me.updateMyLoginCredentialsOperationCompleted = AddressOf Me.OnupdateMyLoginCredentialsOperationCompleted
            End If
            ' Any failure is delivered through updateMyLoginCredentialsCompleted, never thrown
            ' from this call.
            Me.InvokeAsync("updateMyLoginCredentials", New Object() {String_1, String_2}, Me.updateMyLoginCredentialsOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateMyLoginCredentialsOperationCompleted(ByVal arg As Object)
            ' The backing field of updateMyLoginCredentialsCompleted is Nothing when there are no
            ' subscribers, and then nothing is raised.
            If (Not (Me.updateMyLoginCredentialsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses the plain AsyncCompletedEventArgs because there is no returned value to
                ' expose.
                RaiseEvent updateMyLoginCredentialsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Sub updateMyPassword(ByVal String_1 As String)
            ' A single string parameter and no result; the call blocks and throws on a fault,
            ' otherwise it returns silently.
            Me.Invoke("updateMyPassword", New Object() {String_1})
        End Sub
        
        '''<remarks/>
        Public Function BeginupdateMyPassword(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts updateMyPassword without blocking; the IAsyncResult must be handed back to
            ' EndupdateMyPassword.
            Return Me.BeginInvoke("updateMyPassword", New Object() {String_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndupdateMyPassword(ByVal asyncResult As System.IAsyncResult)
            ' Completion point for the Begin call; exceptions from the request are rethrown here.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateMyPasswordAsync(ByVal String_1 As String)
            ' Null userState shortcut.
            Me.updateMyPasswordAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateMyPasswordAsync(ByVal String_1 As String, ByVal userState As Object)
            ' The delegate is assigned once, so repeated calls do not allocate a new callback.
            If (Me.updateMyPasswordOperationCompleted Is Nothing) Then
                Me.updateMyPasswordOperationCompleted = AddressOf Me.OnupdateMyPasswordOperationCompleted
            End If
            ' Returns immediately; subscribe to updateMyPasswordCompleted before calling, or the
            ' outcome, including any error, is discarded.
            Me.InvokeAsync("updateMyPassword", New Object() {String_1}, Me.updateMyPasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateMyPasswordOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.updateMyPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Error, Cancelled and UserState are forwarded, since the operation has no
                ' result.
                RaiseEvent updateMyPasswordCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function updateNote(ByVal Note_1 As Note, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Sends the Note object and the flag in that positional order and returns the string
            ' from the "result" element.
            Dim results() As Object = Me.Invoke("updateNote", New Object() {Note_1, boolean_2})
            ' Index zero holds the only output value; a nil element converts to Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginupdateNote(ByVal Note_1 As Note, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts updateNote without blocking; callback and asyncState behave as in the other
            ' Begin methods.
            Return Me.BeginInvoke("updateNote", New Object() {Note_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndupdateNote(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the request finishes and rethrows its error before the result is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updateNoteAsync(ByVal Note_1 As Note, ByVal boolean_2 As Boolean)
            ' Forwards with a null userState.
            Me.updateNoteAsync(Note_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateNoteAsync(ByVal Note_1 As Note, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' The callback delegate is built on the first call and reused afterwards.
            If (Me.updateNoteOperationCompleted Is Nothing) Then
                Me.updateNoteOperationCompleted = AddressOf Me.OnupdateNoteOperationCompleted
            End If
            ' The outcome arrives through updateNoteCompleted on the captured synchronization
            ' context.
            Me.InvokeAsync("updateNote", New Object() {Note_1, boolean_2}, Me.updateNoteOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateNoteOperationCompleted(ByVal arg As Object)
            ' Skips building event args when updateNoteCompleted has no subscribers.
            If (Not (Me.updateNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args hold the whole results array, from which the string at index zero
                ' is exposed.
                RaiseEvent updateNoteCompleted(Me, New updateNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function updatePayment(ByVal Payment_1 As Payment, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Sends the Payment object and the flag positionally, blocks, and returns the string
            ' result or throws on a fault.
            Dim results() As Object = Me.Invoke("updatePayment", New Object() {Payment_1, boolean_2})
            ' A result that deserializes to Nothing is returned as Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginupdatePayment(ByVal Payment_1 As Payment, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of updatePayment; the matching End call produces the string.
            Return Me.BeginInvoke("updatePayment", New Object() {Payment_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndupdatePayment(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke rethrows any error, so no result is read from a failed call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updatePaymentAsync(ByVal Payment_1 As Payment, ByVal boolean_2 As Boolean)
            ' Null userState overload.
            Me.updatePaymentAsync(Payment_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updatePaymentAsync(ByVal Payment_1 As Payment, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' The delegate field is filled once and then reused.
            If (Me.updatePaymentOperationCompleted Is Nothing) Then
                Me.updatePaymentOperationCompleted = AddressOf Me.OnupdatePaymentOperationCompleted
            End If
            ' Errors go into the event args of updatePaymentCompleted instead of being thrown.
            Me.InvokeAsync("updatePayment", New Object() {Payment_1, boolean_2}, Me.updatePaymentOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdatePaymentOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached.
            If (Not (Me.updatePaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is passed through so handlers can read the returned string
                ' after checking Error and Cancelled.
                RaiseEvent updatePaymentCompleted(Me, New updatePaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function updatePledge(ByVal Pledge_1 As Pledge, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Sends the Pledge object and the flag in this order and returns the string from index
            ' zero.
            Dim results() As Object = Me.Invoke("updatePledge", New Object() {Pledge_1, boolean_2})
            ' Nothing stays Nothing through CType, so callers should allow for a null string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginupdatePledge(ByVal Pledge_1 As Pledge, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts updatePledge without blocking.
            Return Me.BeginInvoke("updatePledge", New Object() {Pledge_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndupdatePledge(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the matching Begin call and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updatePledgeAsync(ByVal Pledge_1 As Pledge, ByVal boolean_2 As Boolean)
            ' Forwards with a null userState.
            Me.updatePledgeAsync(Pledge_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updatePledgeAsync(ByVal Pledge_1 As Pledge, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' Created on the first call only, then shared by later calls.
            If (Me.updatePledgeOperationCompleted Is Nothing) Then
                Me.updatePledgeOperationCompleted = AddressOf Me.OnupdatePledgeOperationCompleted
            End If
            ' The result or error comes back through updatePledgeCompleted.
            Me.InvokeAsync("updatePledge", New Object() {Pledge_1, boolean_2}, Me.updatePledgeOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdatePledgeOperationCompleted(ByVal arg As Object)
            ' Raises nothing without subscribers.
            If (Not (Me.updatePledgeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive Results along with the error and cancellation state.
                RaiseEvent updatePledgeCompleted(Me, New updatePledgeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Sub updatePrivacyPreferences(ByVal PrivacyPreferences_1 As PrivacyPreferences, ByVal boolean_2 As Boolean)
            ' Sends the PrivacyPreferences object and the flag; unlike the similar update calls
            ' there is no result, so Invoke's returned array is ignored.
            Me.Invoke("updatePrivacyPreferences", New Object() {PrivacyPreferences_1, boolean_2})
        End Sub
        
        '''<remarks/>
        Public Function BeginupdatePrivacyPreferences(ByVal PrivacyPreferences_1 As PrivacyPreferences, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start; because no value comes back, the End call serves only to finish
            ' the call and surface errors.
            Return Me.BeginInvoke("updatePrivacyPreferences", New Object() {PrivacyPreferences_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndupdatePrivacyPreferences(ByVal asyncResult As System.IAsyncResult)
            ' Waits for completion and rethrows any error from the request.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updatePrivacyPreferencesAsync(ByVal PrivacyPreferences_1 As PrivacyPreferences, ByVal boolean_2 As Boolean)
            ' Null userState overload.
            Me.updatePrivacyPreferencesAsync(PrivacyPreferences_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updatePrivacyPreferencesAsync(ByVal PrivacyPreferences_1 As PrivacyPreferences, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' The completion delegate is assigned once per instance.
            If (Me.updatePrivacyPreferencesOperationCompleted Is Nothing) Then
                Me.updatePrivacyPreferencesOperationCompleted = AddressOf Me.OnupdatePrivacyPreferencesOperationCompleted
            End If
            ' Failures arrive in updatePrivacyPreferencesCompleted rather than as exceptions.
            Me.InvokeAsync("updatePrivacyPreferences", New Object() {PrivacyPreferences_1, boolean_2}, Me.updatePrivacyPreferencesOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdatePrivacyPreferencesOperationCompleted(ByVal arg As Object)
            ' Returns without work when nothing subscribes.
            If (Not (Me.updatePrivacyPreferencesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, because this operation returns nothing even
                ' though it takes the same object-and-flag shape as the others.
                RaiseEvent updatePrivacyPreferencesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function updateRecurringGift(ByVal RecurringGift_1 As RecurringGift, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Sends the RecurringGift object and the flag positionally and returns the string from
            ' the "result" element.
            Dim results() As Object = Me.Invoke("updateRecurringGift", New Object() {RecurringGift_1, boolean_2})
            ' A nil result converts to Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginupdateRecurringGift(ByVal RecurringGift_1 As RecurringGift, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts updateRecurringGift without blocking.
            Return Me.BeginInvoke("updateRecurringGift", New Object() {RecurringGift_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndupdateRecurringGift(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until done and rethrows any error before the string is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updateRecurringGiftAsync(ByVal RecurringGift_1 As RecurringGift, ByVal boolean_2 As Boolean)
            ' Forwards with a null userState.
            Me.updateRecurringGiftAsync(RecurringGift_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateRecurringGiftAsync(ByVal RecurringGift_1 As RecurringGift, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' The delegate is built on the first call and reused.
            If (Me.updateRecurringGiftOperationCompleted Is Nothing) Then
                Me.updateRecurringGiftOperationCompleted = AddressOf Me.OnupdateRecurringGiftOperationCompleted
            End If
            ' Completion is marshalled to the captured context through
            ' updateRecurringGiftCompleted.
            Me.InvokeAsync("updateRecurringGift", New Object() {RecurringGift_1, boolean_2}, Me.updateRecurringGiftOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateRecurringGiftOperationCompleted(ByVal arg As Object)
            ' Skips building event args when there are no handlers.
            If (Not (Me.updateRecurringGiftCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the string from these typed args after checking Error and
                ' Cancelled.
                RaiseEvent updateRecurringGiftCompleted(Me, New updateRecurringGiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function validateCartLicense() As <System.Xml.Serialization.SoapElementAttribute("result")> Boolean
            ' New Object(-1) {} has upper bound -1, so the array is empty and the request carries
            ' no parameters at all.
            Dim results() As Object = Me.Invoke("validateCartLicense", New Object(-1) {})
            ' CType(Nothing, Boolean) gives False, so a result that deserializes to Nothing cannot
            ' be told apart from a real False reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginvalidateCartLicense(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the parameterless request without blocking; an empty array is passed because
            ' the argument list cannot be omitted.
            Return Me.BeginInvoke("validateCartLicense", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvalidateCartLicense(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Rethrows any failure before the Boolean is read, so a transport error is never
            ' mistaken for False.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same Nothing-to-False conversion as the blocking call applies here.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub validateCartLicenseAsync()
            ' Forwards with a null userState.
            Me.validateCartLicenseAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub validateCartLicenseAsync(ByVal userState As Object)
            ' The delegate is created once and reused by later calls.
            If (Me.validateCartLicenseOperationCompleted Is Nothing) Then
                Me.validateCartLicenseOperationCompleted = AddressOf Me.OnvalidateCartLicenseOperationCompleted
            End If
            ' Empty argument array, with the result delivered only through
            ' validateCartLicenseCompleted.
            Me.InvokeAsync("validateCartLicense", New Object(-1) {}, Me.validateCartLicenseOperationCompleted, userState)
        End Sub
        
        Private Sub OnvalidateCartLicenseOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.validateCartLicenseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the Results array holding the Boolean at index zero; check
                ' Error first, because a failed call has no Boolean to read.
                RaiseEvent validateCartLicenseCompleted(Me, New validateCartLicenseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function validateDonorLoginLicense() As <System.Xml.Serialization.SoapElementAttribute("result")> Boolean
            ' Parameterless like validateCartLicense: the empty array sends no arguments, and the
            ' reply's Boolean is read from index zero.
            Dim results() As Object = Me.Invoke("validateDonorLoginLicense", New Object(-1) {})
            ' A Nothing result becomes False through CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginvalidateDonorLoginLicense(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts validateDonorLoginLicense without blocking.
            Return Me.BeginInvoke("validateDonorLoginLicense", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvalidateDonorLoginLicense(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for completion and rethrows any error, so an exception rather than False
            ' signals a failed request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub validateDonorLoginLicenseAsync()
            ' Null userState overload.
            Me.validateDonorLoginLicenseAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub validateDonorLoginLicenseAsync(ByVal userState As Object)
            ' The delegate field is filled on the first call only.
            If (Me.validateDonorLoginLicenseOperationCompleted Is Nothing) Then
                Me.validateDonorLoginLicenseOperationCompleted = AddressOf Me.OnvalidateDonorLoginLicenseOperationCompleted
            End If
            ' The outcome arrives through validateDonorLoginLicenseCompleted.
            Me.InvokeAsync("validateDonorLoginLicense", New Object(-1) {}, Me.validateDonorLoginLicenseOperationCompleted, userState)
        End Sub
        
        Private Sub OnvalidateDonorLoginLicenseOperationCompleted(ByVal arg As Object)
            ' Returns without raising when nobody subscribes.
            If (Not (Me.validateDonorLoginLicenseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results through so handlers can read the Boolean after checking Error and
                ' Cancelled.
                RaiseEvent validateDonorLoginLicenseCompleted(Me, New validateDonorLoginLicenseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function validateOutlookIntegrationLicense() As <System.Xml.Serialization.SoapElementAttribute("result")> Boolean
            ' Only a blocking form of this parameterless operation exists here; the empty array
            ' sends no arguments and the call throws on a fault.
            Dim results() As Object = Me.Invoke("validateOutlookIntegrationLicense", New Object(-1) {})
            ' Index zero holds the reply, and a Nothing result reads as False through CType.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
