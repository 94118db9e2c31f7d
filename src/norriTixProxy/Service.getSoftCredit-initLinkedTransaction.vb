' Turns a set of remote SOAP operations into methods of a client proxy that derives from
' SoapHttpClientProtocol. Each call packs its arguments into an object array and sends them under
' the operation's wire name. Most operations come in three shapes that share that name and
' argument array: a blocking call through Invoke, a Begin/End pair built on IAsyncResult, and an
' event-based Async overload that reports through a private completion handler and a public
' Completed event. The Async shape keeps one SendOrPostCallback per operation in a field, built on
' first use. Every result arrives as an object array whose slot 0 is cast to the declared return
' type.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace norriTixProxy
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub getShippingAsync(ByVal String_1 As String, ByVal userState As Object)
            ' The completion delegate is bound only on the first async call for this operation and
            ' stays in the field, so later calls reuse the same SendOrPostCallback instead of
            ' creating a new one each time.
            If (Me.getShippingOperationCompleted Is Nothing) Then
                Me.getShippingOperationCompleted = AddressOf Me.OngetShippingOperationCompleted
            End If
            ' InvokeAsync returns at once. The array must match the server's parameter order for
            ' getShipping. userState comes back unchanged in the completion arguments, which lets
            ' a caller with several calls in flight tell them apart.
            Me.InvokeAsync("getShipping", New Object() {String_1}, Me.getShippingOperationCompleted, userState)
        End Sub
        
        Private Sub OngetShippingOperationCompleted(ByVal arg As Object)
            ' Runs once the asynchronous exchange has finished. Testing the event's implicit
            ' backing field skips building event arguments when nothing is subscribed, and in that
            ' case the outcome is dropped.
            If (Not (Me.getShippingCompletedEvent) Is Nothing) Then
                ' arg is typed Object because SendOrPostCallback takes Object. The base class
                ' hands over an InvokeCompletedEventArgs here; any other type would make this cast
                ' throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on as they stand. A server
                ' fault or transport failure therefore surfaces in Error for the subscriber, not
                ' as an exception thrown from getShippingAsync.
                RaiseEvent getShippingCompleted(Me, New getShippingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getSoftCredit(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> SoftCredit
            ' Blocks until the SOAP response arrives. A SOAP fault or HTTP failure is thrown out
            ' of Invoke, so nothing is returned in that case. The single string is sent as the one
            ' RPC parameter of getSoftCredit.
            Dim results() As Object = Me.Invoke("getSoftCredit", New Object() {String_1})
            ' Slot 0 holds the response element that the return attribute names result. If it is
            ' Nothing, the cast gives Nothing for this reference type. A value of any other type
            ' throws InvalidCastException.
            Return CType(results(0),SoftCredit)
        End Function
        
        '''<remarks/>
        Public Function BegingetSoftCredit(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request and returns without waiting. The returned IAsyncResult has to be
            ' passed to EndgetSoftCredit, which is where the result and any fault are collected.
            ' callback fires on completion, and asyncState is readable from the IAsyncResult.
            Return Me.BeginInvoke("getSoftCredit", New Object() {String_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetSoftCredit(ByVal asyncResult As System.IAsyncResult) As SoftCredit
            ' EndInvoke waits if the call is still running and rethrows any error from the
            ' exchange, so failures of a Begin call appear here rather than in BegingetSoftCredit.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SoftCredit)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getSoftCreditAsync(ByVal String_1 As String)
            ' Passing Nothing as userState means the completion arguments carry no caller token to
            ' match against.
            Me.getSoftCreditAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getSoftCreditAsync(ByVal String_1 As String, ByVal userState As Object)
            ' Each operation has its own cached callback field, so completions of getSoftCredit
            ' never run another operation's handler.
            If (Me.getSoftCreditOperationCompleted Is Nothing) Then
                Me.getSoftCreditOperationCompleted = AddressOf Me.OngetSoftCreditOperationCompleted
            End If
            ' The array must hold the same arguments, in the same order, as the blocking
            ' getSoftCredit call, since both paths reach the same remote operation.
            Me.InvokeAsync("getSoftCredit", New Object() {String_1}, Me.getSoftCreditOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSoftCreditOperationCompleted(ByVal arg As Object)
            ' With no subscriber on getSoftCreditCompleted, the async outcome is reported nowhere,
            ' and that includes any error.
            If (Not (Me.getSoftCreditCompletedEvent) Is Nothing) Then
                ' The cast relies on the base class passing InvokeCompletedEventArgs, exactly as
                ' in the other completion handlers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSoftCreditCompleted(Me, New getSoftCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getSystemDefinedValues(ByVal String_1 As String, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> DefinedValue()
            ' The string goes first and the Boolean second. The Object array is not checked
            ' against the remote signature, so its order alone decides which value fills which RPC
            ' parameter.
            Dim results() As Object = Me.Invoke("getSystemDefinedValues", New Object() {String_1, boolean_2})
            ' Expects an array of DefinedValue. When slot 0 is Nothing the caller receives Nothing
            ' rather than an empty array, so test for both before indexing.
            Return CType(results(0),DefinedValue())
        End Function
        
        '''<remarks/>
        Public Function BegingetSystemDefinedValues(ByVal String_1 As String, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same two-element array as the blocking form. Finish it with
            ' EndgetSystemDefinedValues on the IAsyncResult returned here.
            Return Me.BeginInvoke("getSystemDefinedValues", New Object() {String_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetSystemDefinedValues(ByVal asyncResult As System.IAsyncResult) As DefinedValue()
            ' Any fault raised by the remote call is rethrown at this point, before the cast is
            ' reached.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DefinedValue())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getSystemDefinedValuesAsync(ByVal String_1 As String, ByVal boolean_2 As Boolean)
            ' Forwards to the three-argument overload with no user token; the string and Boolean
            ' are passed through unchanged.
            Me.getSystemDefinedValuesAsync(String_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getSystemDefinedValuesAsync(ByVal String_1 As String, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' The callback field is filled only when empty, so it is bound once per proxy instance
            ' and reused afterwards.
            If (Me.getSystemDefinedValuesOperationCompleted Is Nothing) Then
                Me.getSystemDefinedValuesOperationCompleted = AddressOf Me.OngetSystemDefinedValuesOperationCompleted
            End If
            ' Completion is reported through OngetSystemDefinedValuesOperationCompleted, which the
            ' cached delegate points to.
            Me.InvokeAsync("getSystemDefinedValues", New Object() {String_1, boolean_2}, Me.getSystemDefinedValuesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSystemDefinedValuesOperationCompleted(ByVal arg As Object)
            ' Building the event arguments is skipped when no handler is attached to
            ' getSystemDefinedValuesCompleted.
            If (Not (Me.getSystemDefinedValuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The subscriber reads the DefinedValue array from the event arguments. It should
                ' check Error and Cancelled first, because on failure there is no usable result.
                RaiseEvent getSystemDefinedValuesCompleted(Me, New getSystemDefinedValuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getTax(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Tax
            ' Blocking call with one string argument. Faults are thrown here instead of being
            ' returned.
            Dim results() As Object = Me.Invoke("getTax", New Object() {String_1})
            ' Casts slot 0 to Tax. A Nothing slot yields Nothing, and a value of another type
            ' throws.
            Return CType(results(0),Tax)
        End Function
        
        '''<remarks/>
        Public Function BegingetTax(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pair this call with EndgetTax, using the IAsyncResult it returns.
            Return Me.BeginInvoke("getTax", New Object() {String_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTax(ByVal asyncResult As System.IAsyncResult) As Tax
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking getTax, applied after EndInvoke has rethrown any error.
            Return CType(results(0),Tax)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTaxAsync(ByVal String_1 As String)
            ' Shorthand overload with no userState.
            Me.getTaxAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTaxAsync(ByVal String_1 As String, ByVal userState As Object)
            ' Lazily binds OngetTaxOperationCompleted once for this proxy instance.
            If (Me.getTaxOperationCompleted Is Nothing) Then
                Me.getTaxOperationCompleted = AddressOf Me.OngetTaxOperationCompleted
            End If
            ' The argument array mirrors the blocking getTax call so that both paths send an
            ' identical request.
            Me.InvokeAsync("getTax", New Object() {String_1}, Me.getTaxOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTaxOperationCompleted(ByVal arg As Object)
            ' The Tax result reaches only subscribers of getTaxCompleted; with none, it is
            ' discarded.
            If (Not (Me.getTaxCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTaxCompleted(Me, New getTaxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getTransaction(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Object
            ' The declared return type is Object, so the response element may deserialize to
            ' whatever type the SOAP encoding names.
            Dim results() As Object = Me.Invoke("getTransaction", New Object() {String_1})
            ' Casting to Object changes nothing, so callers must test the runtime type themselves
            ' before using the value.
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Function BegingetTransaction(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the pattern. The result is collected by EndgetTransaction with this
            ' IAsyncResult.
            Return Me.BeginInvoke("getTransaction", New Object() {String_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransaction(ByVal asyncResult As System.IAsyncResult) As Object
            ' EndInvoke rethrows any fault from the call. A successful result is returned untyped,
            ' as in the blocking form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransactionAsync(ByVal String_1 As String)
            ' Forwards to the overload that takes userState, passing Nothing.
            Me.getTransactionAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransactionAsync(ByVal String_1 As String, ByVal userState As Object)
            ' Callback field for getTransaction, created on first use and then reused.
            If (Me.getTransactionOperationCompleted Is Nothing) Then
                Me.getTransactionOperationCompleted = AddressOf Me.OngetTransactionOperationCompleted
            End If
            ' Sends the single string, just as the blocking getTransaction does.
            Me.InvokeAsync("getTransaction", New Object() {String_1}, Me.getTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransactionOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached to getTransactionCompleted.
            If (Not (Me.getTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the untyped result inside the event arguments and must
                ' inspect its type just as synchronous callers do.
                RaiseEvent getTransactionCompleted(Me, New getTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getTransactionByUniqueDefinedValue(ByVal DefinedValue_1 As DefinedValue) As <System.Xml.Serialization.SoapElementAttribute("result")> Object
            ' The DefinedValue instance is serialized into the request during this blocking call,
            ' and the operation returns an untyped Object.
            Dim results() As Object = Me.Invoke("getTransactionByUniqueDefinedValue", New Object() {DefinedValue_1})
            ' The cast has no effect; the caller decides what the returned object is by checking
            ' its runtime type.
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Function BegingetTransactionByUniqueDefinedValue(ByVal DefinedValue_1 As DefinedValue, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the lookup; finish it with EndgetTransactionByUniqueDefinedValue using the
            ' returned IAsyncResult.
            Return Me.BeginInvoke("getTransactionByUniqueDefinedValue", New Object() {DefinedValue_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransactionByUniqueDefinedValue(ByVal asyncResult As System.IAsyncResult) As Object
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns slot 0 untyped once EndInvoke has rethrown any fault.
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransactionByUniqueDefinedValueAsync(ByVal DefinedValue_1 As DefinedValue)
            ' Overload with no caller token.
            Me.getTransactionByUniqueDefinedValueAsync(DefinedValue_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransactionByUniqueDefinedValueAsync(ByVal DefinedValue_1 As DefinedValue, ByVal userState As Object)
            ' Binds this operation's completion delegate only the first time an async call is
            ' made.
            If (Me.getTransactionByUniqueDefinedValueOperationCompleted Is Nothing) Then
                Me.getTransactionByUniqueDefinedValueOperationCompleted = AddressOf Me.OngetTransactionByUniqueDefinedValueOperationCompleted
            End If
            ' The array holds the single DefinedValue, matching the blocking form of the call.
            Me.InvokeAsync("getTransactionByUniqueDefinedValue", New Object() {DefinedValue_1}, Me.getTransactionByUniqueDefinedValueOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransactionByUniqueDefinedValueOperationCompleted(ByVal arg As Object)
            ' No event arguments are built when getTransactionByUniqueDefinedValueCompleted has no
            ' subscriber.
            If (Not (Me.getTransactionByUniqueDefinedValueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTransactionByUniqueDefinedValueCompleted(Me, New getTransactionByUniqueDefinedValueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getTransactionProcessors(ByVal boolean_1 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> TransactionProcessor()
            ' The Boolean is the only RPC parameter. It is boxed into the Object array before
            ' sending.
            Dim results() As Object = Me.Invoke("getTransactionProcessors", New Object() {boolean_1})
            ' Expects a TransactionProcessor array. A Nothing slot returns Nothing, not a
            ' zero-length array.
            Return CType(results(0),TransactionProcessor())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransactionProcessors(ByVal boolean_1 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half for getTransactionProcessors; the pairing End call must receive this
            ' IAsyncResult.
            Return Me.BeginInvoke("getTransactionProcessors", New Object() {boolean_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransactionProcessors(ByVal asyncResult As System.IAsyncResult) As TransactionProcessor()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Any remote fault is rethrown by EndInvoke before this cast runs.
            Return CType(results(0),TransactionProcessor())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransactionProcessorsAsync(ByVal boolean_1 As Boolean)
            ' Forwards the Boolean with no userState.
            Me.getTransactionProcessorsAsync(boolean_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransactionProcessorsAsync(ByVal boolean_1 As Boolean, ByVal userState As Object)
            ' The cached callback is created once and shared by every later
            ' getTransactionProcessorsAsync call on this instance.
            If (Me.getTransactionProcessorsOperationCompleted Is Nothing) Then
                Me.getTransactionProcessorsOperationCompleted = AddressOf Me.OngetTransactionProcessorsOperationCompleted
            End If
            ' The Boolean is boxed into a one-element array, the same as in the synchronous form.
            Me.InvokeAsync("getTransactionProcessors", New Object() {boolean_1}, Me.getTransactionProcessorsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransactionProcessorsOperationCompleted(ByVal arg As Object)
            ' Without a getTransactionProcessorsCompleted subscriber, the processor list from an
            ' async call is lost.
            If (Not (Me.getTransactionProcessorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTransactionProcessorsCompleted(Me, New getTransactionProcessorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getTransactionRef(ByVal DefinedValue_1 As DefinedValue) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Sends the DefinedValue and blocks until the server answers with a string.
            Dim results() As Object = Me.Invoke("getTransactionRef", New Object() {DefinedValue_1})
            ' A Nothing slot yields Nothing, so callers should test for it before using the
            ' string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegingetTransactionRef(ByVal DefinedValue_1 As DefinedValue, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Start of the Begin/End pair for getTransactionRef.
            Return Me.BeginInvoke("getTransactionRef", New Object() {DefinedValue_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransactionRef(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same string cast as the blocking form, applied after EndInvoke has rethrown any
            ' failure.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransactionRefAsync(ByVal DefinedValue_1 As DefinedValue)
            ' Passes Nothing as the user token.
            Me.getTransactionRefAsync(DefinedValue_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransactionRefAsync(ByVal DefinedValue_1 As DefinedValue, ByVal userState As Object)
            ' Binds OngetTransactionRefOperationCompleted on first use only.
            If (Me.getTransactionRefOperationCompleted Is Nothing) Then
                Me.getTransactionRefOperationCompleted = AddressOf Me.OngetTransactionRefOperationCompleted
            End If
            ' The array holds the one DefinedValue argument.
            Me.InvokeAsync("getTransactionRef", New Object() {DefinedValue_1}, Me.getTransactionRefOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransactionRefOperationCompleted(ByVal arg As Object)
            ' The string result reaches the caller only through getTransactionRefCompleted.
            If (Not (Me.getTransactionRefCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTransactionRefCompleted(Me, New getTransactionRefCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getUserDefinedSetValues(ByVal String_1 As String, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> DefinedValue()
            ' As with getSystemDefinedValues, the string comes before the Boolean, and the server
            ' reads them by position.
            Dim results() As Object = Me.Invoke("getUserDefinedSetValues", New Object() {String_1, boolean_2})
            ' Returns Nothing when slot 0 is Nothing. Otherwise the value must be a DefinedValue
            ' array, or the cast throws.
            Return CType(results(0),DefinedValue())
        End Function
        
        '''<remarks/>
        Public Function BegingetUserDefinedSetValues(ByVal String_1 As String, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same two-element argument array as the blocking call.
            Return Me.BeginInvoke("getUserDefinedSetValues", New Object() {String_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetUserDefinedSetValues(ByVal asyncResult As System.IAsyncResult) As DefinedValue()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows faults via EndInvoke, then casts the array.
            Return CType(results(0),DefinedValue())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getUserDefinedSetValuesAsync(ByVal String_1 As String, ByVal boolean_2 As Boolean)
            ' Forwards both arguments with no userState.
            Me.getUserDefinedSetValuesAsync(String_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getUserDefinedSetValuesAsync(ByVal String_1 As String, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' This operation's callback is created lazily, like those of the other operations.
            If (Me.getUserDefinedSetValuesOperationCompleted Is Nothing) Then
                Me.getUserDefinedSetValuesOperationCompleted = AddressOf Me.OngetUserDefinedSetValuesOperationCompleted
            End If
            ' The request body matches the synchronous getUserDefinedSetValues.
            Me.InvokeAsync("getUserDefinedSetValues", New Object() {String_1, boolean_2}, Me.getUserDefinedSetValuesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetUserDefinedSetValuesOperationCompleted(ByVal arg As Object)
            ' Only subscribers of getUserDefinedSetValuesCompleted see the result or the error.
            If (Not (Me.getUserDefinedSetValuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getUserDefinedSetValuesCompleted(Me, New getUserDefinedSetValuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function hasMoreCartElements() As <System.Xml.Serialization.SoapElementAttribute("result")> Boolean
            ' New Object(-1) {} has upper bound -1, which gives an array of length 0, so the
            ' request carries no parameters. Whatever the answer reflects is not sent by this
            ' call.
            Dim results() As Object = Me.Invoke("hasMoreCartElements", New Object(-1) {})
            ' If slot 0 is Nothing, VB conversion rules turn it into False, so a missing value
            ' reads the same as a false answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginhasMoreCartElements(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same empty argument array as the blocking form.
            Return Me.BeginInvoke("hasMoreCartElements", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndhasMoreCartElements(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Boolean conversion as the blocking call: Nothing becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub hasMoreCartElementsAsync()
            ' Overload with no userState.
            Me.hasMoreCartElementsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hasMoreCartElementsAsync(ByVal userState As Object)
            ' Binds the completion delegate once per instance.
            If (Me.hasMoreCartElementsOperationCompleted Is Nothing) Then
                Me.hasMoreCartElementsOperationCompleted = AddressOf Me.OnhasMoreCartElementsOperationCompleted
            End If
            ' No arguments go out; the empty array keeps the InvokeAsync signature satisfied.
            Me.InvokeAsync("hasMoreCartElements", New Object(-1) {}, Me.hasMoreCartElementsOperationCompleted, userState)
        End Sub
        
        Private Sub OnhasMoreCartElementsOperationCompleted(ByVal arg As Object)
            ' The Boolean answer reaches callers only through hasMoreCartElementsCompleted.
            If (Not (Me.hasMoreCartElementsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent hasMoreCartElementsCompleted(Me, New hasMoreCartElementsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function hasMoreDefinedFields() As <System.Xml.Serialization.SoapElementAttribute("result")> Boolean
            ' Sends a parameterless request. The empty array has length 0 because its upper bound
            ' is -1.
            Dim results() As Object = Me.Invoke("hasMoreDefinedFields", New Object(-1) {})
            ' A Nothing slot converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginhasMoreDefinedFields(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half; collect the answer with EndhasMoreDefinedFields.
            Return Me.BeginInvoke("hasMoreDefinedFields", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndhasMoreDefinedFields(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows faults first, then converts slot 0 to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub hasMoreDefinedFieldsAsync()
            ' Forwards with Nothing as userState.
            Me.hasMoreDefinedFieldsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hasMoreDefinedFieldsAsync(ByVal userState As Object)
            ' The completion callback is cached after the first async call.
            If (Me.hasMoreDefinedFieldsOperationCompleted Is Nothing) Then
                Me.hasMoreDefinedFieldsOperationCompleted = AddressOf Me.OnhasMoreDefinedFieldsOperationCompleted
            End If
            ' The empty argument array matches the synchronous form.
            Me.InvokeAsync("hasMoreDefinedFields", New Object(-1) {}, Me.hasMoreDefinedFieldsOperationCompleted, userState)
        End Sub
        
        Private Sub OnhasMoreDefinedFieldsOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.hasMoreDefinedFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent hasMoreDefinedFieldsCompleted(Me, New hasMoreDefinedFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function hasMoreJournalEntries() As <System.Xml.Serialization.SoapElementAttribute("result")> Boolean
            ' Parameterless blocking call that returns a Boolean.
            Dim results() As Object = Me.Invoke("hasMoreJournalEntries", New Object(-1) {})
            ' Nothing in slot 0 converts to False, not to an error.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginhasMoreJournalEntries(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Start of the Begin/End pair for hasMoreJournalEntries.
            Return Me.BeginInvoke("hasMoreJournalEntries", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndhasMoreJournalEntries(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows any failure before the Boolean conversion.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub hasMoreJournalEntriesAsync()
            ' Overload with no caller token.
            Me.hasMoreJournalEntriesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hasMoreJournalEntriesAsync(ByVal userState As Object)
            ' Lazily binds OnhasMoreJournalEntriesOperationCompleted.
            If (Me.hasMoreJournalEntriesOperationCompleted Is Nothing) Then
                Me.hasMoreJournalEntriesOperationCompleted = AddressOf Me.OnhasMoreJournalEntriesOperationCompleted
            End If
            ' No parameters are sent with this request.
            Me.InvokeAsync("hasMoreJournalEntries", New Object(-1) {}, Me.hasMoreJournalEntriesOperationCompleted, userState)
        End Sub
        
        Private Sub OnhasMoreJournalEntriesOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the Boolean result of the async call is discarded.
            If (Not (Me.hasMoreJournalEntriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent hasMoreJournalEntriesCompleted(Me, New hasMoreJournalEntriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function hasMoreQueryResults() As <System.Xml.Serialization.SoapElementAttribute("result")> Boolean
            ' Blocking, parameterless request that returns a Boolean.
            Dim results() As Object = Me.Invoke("hasMoreQueryResults", New Object(-1) {})
            ' A missing value in slot 0 converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginhasMoreQueryResults(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pair with EndhasMoreQueryResults using the returned IAsyncResult.
            Return Me.BeginInvoke("hasMoreQueryResults", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndhasMoreQueryResults(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same conversion as the blocking form, after EndInvoke has surfaced any error.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub hasMoreQueryResultsAsync()
            ' Passes Nothing as the user token.
            Me.hasMoreQueryResultsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hasMoreQueryResultsAsync(ByVal userState As Object)
            ' Completion delegate created on first use.
            If (Me.hasMoreQueryResultsOperationCompleted Is Nothing) Then
                Me.hasMoreQueryResultsOperationCompleted = AddressOf Me.OnhasMoreQueryResultsOperationCompleted
            End If
            ' Sends an empty argument array.
            Me.InvokeAsync("hasMoreQueryResults", New Object(-1) {}, Me.hasMoreQueryResultsOperationCompleted, userState)
        End Sub
        
        Private Sub OnhasMoreQueryResultsOperationCompleted(ByVal arg As Object)
            ' Raises hasMoreQueryResultsCompleted only when a handler is attached.
            If (Not (Me.hasMoreQueryResultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent hasMoreQueryResultsCompleted(Me, New hasMoreQueryResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function hasMoreRelationships() As <System.Xml.Serialization.SoapElementAttribute("result")> Boolean
            ' Parameterless blocking call that returns a Boolean.
            Dim results() As Object = Me.Invoke("hasMoreRelationships", New Object(-1) {})
            ' Nothing converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginhasMoreRelationships(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half; must be finished with EndhasMoreRelationships.
            Return Me.BeginInvoke("hasMoreRelationships", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndhasMoreRelationships(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Faults are rethrown by EndInvoke before the cast.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub hasMoreRelationshipsAsync()
            ' Forwards with no userState.
            Me.hasMoreRelationshipsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hasMoreRelationshipsAsync(ByVal userState As Object)
            ' Binds this operation's callback once per instance.
            If (Me.hasMoreRelationshipsOperationCompleted Is Nothing) Then
                Me.hasMoreRelationshipsOperationCompleted = AddressOf Me.OnhasMoreRelationshipsOperationCompleted
            End If
            ' No arguments are sent.
            Me.InvokeAsync("hasMoreRelationships", New Object(-1) {}, Me.hasMoreRelationshipsOperationCompleted, userState)
        End Sub
        
        Private Sub OnhasMoreRelationshipsOperationCompleted(ByVal arg As Object)
            ' The result is reported only to subscribers of hasMoreRelationshipsCompleted.
            If (Not (Me.hasMoreRelationshipsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent hasMoreRelationshipsCompleted(Me, New hasMoreRelationshipsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function initLinkedTransaction() As <System.Xml.Serialization.SoapElementAttribute("result")> LinkedTransaction
            ' Sends no arguments and blocks until a LinkedTransaction is returned.
            Dim results() As Object = Me.Invoke("initLinkedTransaction", New Object(-1) {})
            ' A Nothing slot gives Nothing; a value of another type throws InvalidCastException.
            Return CType(results(0),LinkedTransaction)
        End Function
        
        '''<remarks/>
        Public Function BegininitLinkedTransaction(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half for initLinkedTransaction; collect the result with
            ' EndinitLinkedTransaction.
            Return Me.BeginInvoke("initLinkedTransaction", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndinitLinkedTransaction(ByVal asyncResult As System.IAsyncResult) As LinkedTransaction
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same LinkedTransaction cast runs after EndInvoke has rethrown any fault.
            Return CType(results(0),LinkedTransaction)
        End Function
        
        '''<remarks/>
        Public Overloads Sub initLinkedTransactionAsync()
            ' Overload with no caller token.
            Me.initLinkedTransactionAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub initLinkedTransactionAsync(ByVal userState As Object)
            ' The callback field is filled on the first async call and reused after that.
            If (Me.initLinkedTransactionOperationCompleted Is Nothing) Then
                Me.initLinkedTransactionOperationCompleted = AddressOf Me.OninitLinkedTransactionOperationCompleted
            End If
            ' Sends the empty argument array, as the blocking form does.
            Me.InvokeAsync("initLinkedTransaction", New Object(-1) {}, Me.initLinkedTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OninitLinkedTransactionOperationCompleted(ByVal arg As Object)
            ' Builds event arguments only when initLinkedTransactionCompleted has a subscriber.
            If (Not (Me.initLinkedTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers should check Error and Cancelled before reading the
                ' LinkedTransaction result from these arguments.
                RaiseEvent initLinkedTransactionCompleted(Me, New initLinkedTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
