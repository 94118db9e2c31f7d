' Client-side calls to a remote SOAP service, where each operation is offered as a blocking call,
' as a Begin/End pair built on the IAsyncResult pattern, and as an event-based Async form. Every
' form packs the caller's arguments, in declared order, into an Object array and hands it to the
' base SoapHttpClientProtocol along with the operation name. The base class sends that array as an
' RPC request and returns the reply's values as another Object array. Typed methods read element 0
' of that array and cast it to the declared return type. The event-based forms share per-operation
' delegate fields that are filled on first use and then reused, and their completion handlers
' raise the matching Completed event only when a handler is attached. An End method must be given
' the IAsyncResult returned by the Begin method of the same operation.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace norriTixProxy
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the call without blocking the caller. The seven values go out in this order: the
        ''' string, the date, then the five integers, so reordering the array changes which remote
        ''' parameter each value lands in. The returned IAsyncResult must later be passed to
        ''' EndaddOutlookIntegrationStats, and callback, when not Nothing, runs once the reply
        ''' arrives.
        ''' </summary>
        Public Function BeginaddOutlookIntegrationStats(ByVal String_1 As String, ByVal Date_2 As Date, ByVal int_3 As Integer, ByVal int_4 As Integer, ByVal int_5 As Integer, ByVal int_6 As Integer, ByVal int_7 As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("addOutlookIntegrationStats", New Object() {String_1, Date_2, int_3, int_4, int_5, int_6, int_7}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns no value but still has to be called. EndInvoke waits for a call that is still
        ''' running and rethrows any failure the asynchronous request hit, such as a SOAP fault, so
        ''' skipping it hides errors.
        ''' </summary>
        Public Sub EndaddOutlookIntegrationStats(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completion event carries no caller token that could
        ''' tell this call apart from other pending ones.
        ''' </summary>
        Public Overloads Sub addOutlookIntegrationStatsAsync(ByVal String_1 As String, ByVal Date_2 As Date, ByVal int_3 As Integer, ByVal int_4 As Integer, ByVal int_5 As Integer, ByVal int_6 As Integer, ByVal int_7 As Integer)
            Me.addOutlookIntegrationStatsAsync(String_1, Date_2, int_3, int_4, int_5, int_6, int_7, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reports the outcome through the addOutlookIntegrationStatsCompleted event instead of a
        ''' return value. userState comes back unchanged in the event args, and the same object is
        ''' the token CancelAsync accepts to cancel this particular call.
        ''' </summary>
        Public Overloads Sub addOutlookIntegrationStatsAsync(ByVal String_1 As String, ByVal Date_2 As Date, ByVal int_3 As Integer, ByVal int_4 As Integer, ByVal int_5 As Integer, ByVal int_6 As Integer, ByVal int_7 As Integer, ByVal userState As Object)
            ' The completion delegate is built on the first event-based call and reused by every
            ' later call on this instance. If the field is found as Nothing, it is simply created
            ' again.
            If (Me.addOutlookIntegrationStatsOperationCompleted Is Nothing) Then
                Me.addOutlookIntegrationStatsOperationCompleted = AddressOf Me.OnaddOutlookIntegrationStatsOperationCompleted
            End If
            ' InvokeAsync returns at once. When the exchange ends, the cached delegate is called
            ' with an InvokeCompletedEventArgs that holds the results, any error, the cancelled
            ' flag and the userState.
            Me.InvokeAsync("addOutlookIntegrationStats", New Object() {String_1, Date_2, int_3, int_4, int_5, int_6, int_7}, Me.addOutlookIntegrationStatsOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddOutlookIntegrationStatsOperationCompleted(ByVal arg As Object)
            ' Visual Basic keeps each event's handlers in a backing field named after the event
            ' plus Event. That field is Nothing while no handler is attached, and in that case the
            ' outcome of the call, including any error, is dropped without notice.
            If (Not (Me.addOutlookIntegrationStatsCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this CType
                ' succeeds. An argument of any other type would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This operation returns nothing, so a plain AsyncCompletedEventArgs is raised and
                ' invokeArgs.Results is not passed on. Handlers learn of failure or cancellation
                ' only through Error and Cancelled.
                RaiseEvent addOutlookIntegrationStatsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds the method as an RPC-style SOAP call with an empty action string, and qualifies
        ''' the request and response elements with the given namespace. The SoapElementAttribute on
        ''' the return type names the reply element that carries the value result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addPayment(ByVal Payment_1 As Payment, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Invoke blocks until the reply arrives and throws on failure, for instance a
            ' SoapException for a SOAP fault, rather than returning a value. For addPayment(p,
            ' True) the array sent is {p, True}, two RPC parameters in that order.
            Dim results() As Object = Me.Invoke("addPayment", New Object() {Payment_1, boolean_2})
            ' The reply carries its single return value at index 0. CType to String gives Nothing
            ' when that slot is Nothing, and otherwise the string the service sent.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Sends the same two arguments in the same order as addPayment. Only EndaddPayment can
        ''' collect the string result.
        ''' </summary>
        Public Function BeginaddPayment(ByVal Payment_1 As Payment, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("addPayment", New Object() {Payment_1, boolean_2}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if the call has not finished and rethrows its failure. It then unpacks the string
        ''' at index 0 exactly as the synchronous form does.
        ''' </summary>
        Public Function EndaddPayment(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Delegates to the three-argument overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub addPaymentAsync(ByVal Payment_1 As Payment, ByVal boolean_2 As Boolean)
            Me.addPaymentAsync(Payment_1, boolean_2, Nothing)
        End Sub
        
        Public Overloads Sub addPaymentAsync(ByVal Payment_1 As Payment, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' Lazily caches the delegate for OnaddPaymentOperationCompleted, so repeated calls do
            ' not each allocate a new one.
            If (Me.addPaymentOperationCompleted Is Nothing) Then
                Me.addPaymentOperationCompleted = AddressOf Me.OnaddPaymentOperationCompleted
            End If
            ' Multiple calls may be pending at once. Each one completes through the same cached
            ' delegate, and userState is what tells them apart.
            Me.InvokeAsync("addPayment", New Object() {Payment_1, boolean_2}, Me.addPaymentOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddPaymentOperationCompleted(ByVal arg As Object)
            ' With no handler subscribed, the string the service returned is discarded.
            If (Not (Me.addPaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the operations that return nothing, this one passes the whole Results
                ' array into addPaymentCompletedEventArgs so that handlers can reach the returned
                ' string.
                RaiseEvent addPaymentCompleted(Me, New addPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same RPC shape as addPayment: an entity object plus a Boolean, answered by one
        ''' string named result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addPledge(ByVal Pledge_1 As Pledge, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Serializes Pledge_1 as the first RPC parameter and boolean_2 as the second. A fault
            ' from the service surfaces here as an exception, not as a returned value.
            Dim results() As Object = Me.Invoke("addPledge", New Object() {Pledge_1, boolean_2})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Returns immediately; the IAsyncResult is the only handle for collecting the result
        ''' later.
        ''' </summary>
        Public Function BeginaddPledge(ByVal Pledge_1 As Pledge, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("addPledge", New Object() {Pledge_1, boolean_2}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calling this with an IAsyncResult from another operation's Begin method mismatches the
        ''' reply with the expected result type.
        ''' </summary>
        Public Function EndaddPledge(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub addPledgeAsync(ByVal Pledge_1 As Pledge, ByVal boolean_2 As Boolean)
            Me.addPledgeAsync(Pledge_1, boolean_2, Nothing)
        End Sub
        
        ''' <summary>
        ''' The event-based form here reuses one cached delegate per instance, the same way the
        ''' other operations do.
        ''' </summary>
        Public Overloads Sub addPledgeAsync(ByVal Pledge_1 As Pledge, ByVal boolean_2 As Boolean, ByVal userState As Object)
            If (Me.addPledgeOperationCompleted Is Nothing) Then
                Me.addPledgeOperationCompleted = AddressOf Me.OnaddPledgeOperationCompleted
            End If
            Me.InvokeAsync("addPledge", New Object() {Pledge_1, boolean_2}, Me.addPledgeOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddPledgeOperationCompleted(ByVal arg As Object)
            ' Skips the cast and the event construction entirely when no handler is attached.
            If (Not (Me.addPledgeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addPledgeCompleted(Me, New addPledgeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one RecurringGift plus a Boolean and receives a single string in the result
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addRecurringGift(ByVal RecurringGift_1 As RecurringGift, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Blocks the calling thread for the whole network round trip.
            Dim results() As Object = Me.Invoke("addRecurringGift", New Object() {RecurringGift_1, boolean_2})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginaddRecurringGift(ByVal RecurringGift_1 As RecurringGift, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("addRecurringGift", New Object() {RecurringGift_1, boolean_2}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the string from index 0 of the array that EndInvoke returns. A failed call throws
        ''' before that point is reached.
        ''' </summary>
        Public Function EndaddRecurringGift(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub addRecurringGiftAsync(ByVal RecurringGift_1 As RecurringGift, ByVal boolean_2 As Boolean)
            Me.addRecurringGiftAsync(RecurringGift_1, boolean_2, Nothing)
        End Sub
        
        Public Overloads Sub addRecurringGiftAsync(ByVal RecurringGift_1 As RecurringGift, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' The delegate field for addRecurringGift is separate from the other operations'
            ' fields, so each operation caches its own completion callback.
            If (Me.addRecurringGiftOperationCompleted Is Nothing) Then
                Me.addRecurringGiftOperationCompleted = AddressOf Me.OnaddRecurringGiftOperationCompleted
            End If
            Me.InvokeAsync("addRecurringGift", New Object() {RecurringGift_1, boolean_2}, Me.addRecurringGiftOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddRecurringGiftOperationCompleted(ByVal arg As Object)
            ' The reply for this operation reaches code only through addRecurringGiftCompleted.
            ' Without a subscriber, the async call still runs but its result is lost.
            If (Not (Me.addRecurringGiftCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addRecurringGiftCompleted(Me, New addRecurringGiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a RecurringGiftSchedule and a Boolean as RPC parameters and expects one string
        ''' back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addRecurringGiftSchedule(ByVal RecurringGiftSchedule_1 As RecurringGiftSchedule, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            Dim results() As Object = Me.Invoke("addRecurringGiftSchedule", New Object() {RecurringGiftSchedule_1, boolean_2})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginaddRecurringGiftSchedule(ByVal RecurringGiftSchedule_1 As RecurringGiftSchedule, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("addRecurringGiftSchedule", New Object() {RecurringGiftSchedule_1, boolean_2}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same unpacking as the synchronous addRecurringGiftSchedule: index 0 cast to String.
        ''' </summary>
        Public Function EndaddRecurringGiftSchedule(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub addRecurringGiftScheduleAsync(ByVal RecurringGiftSchedule_1 As RecurringGiftSchedule, ByVal boolean_2 As Boolean)
            Me.addRecurringGiftScheduleAsync(RecurringGiftSchedule_1, boolean_2, Nothing)
        End Sub
        
        Public Overloads Sub addRecurringGiftScheduleAsync(ByVal RecurringGiftSchedule_1 As RecurringGiftSchedule, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' The delegate is created only on the first event-based call and is kept for the
            ' lifetime of this client instance.
            If (Me.addRecurringGiftScheduleOperationCompleted Is Nothing) Then
                Me.addRecurringGiftScheduleOperationCompleted = AddressOf Me.OnaddRecurringGiftScheduleOperationCompleted
            End If
            Me.InvokeAsync("addRecurringGiftSchedule", New Object() {RecurringGiftSchedule_1, boolean_2}, Me.addRecurringGiftScheduleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call completes and forwards results, error, cancellation flag
        ''' and userState into one typed event args object.
        ''' </summary>
        Private Sub OnaddRecurringGiftScheduleOperationCompleted(ByVal arg As Object)
            If (Not (Me.addRecurringGiftScheduleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addRecurringGiftScheduleCompleted(Me, New addRecurringGiftScheduleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same RPC binding and namespace as the other add operations, with a Relationship
        ''' as the first parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addRelationship(ByVal Relationship_1 As Relationship, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' The argument order in this array must match the remote signature: the Relationship
            ' first, then the Boolean.
            Dim results() As Object = Me.Invoke("addRelationship", New Object() {Relationship_1, boolean_2})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginaddRelationship(ByVal Relationship_1 As Relationship, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("addRelationship", New Object() {Relationship_1, boolean_2}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Throws here, not in the Begin call, when the remote call failed.
        ''' </summary>
        Public Function EndaddRelationship(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Uses Nothing as userState.
        ''' </summary>
        Public Overloads Sub addRelationshipAsync(ByVal Relationship_1 As Relationship, ByVal boolean_2 As Boolean)
            Me.addRelationshipAsync(Relationship_1, boolean_2, Nothing)
        End Sub
        
        Public Overloads Sub addRelationshipAsync(ByVal Relationship_1 As Relationship, ByVal boolean_2 As Boolean, ByVal userState As Object)
            If (Me.addRelationshipOperationCompleted Is Nothing) Then
                Me.addRelationshipOperationCompleted = AddressOf Me.OnaddRelationshipOperationCompleted
            End If
            Me.InvokeAsync("addRelationship", New Object() {Relationship_1, boolean_2}, Me.addRelationshipOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of addRelationshipAsync.
        ''' </summary>
        Private Sub OnaddRelationshipOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the result and any error are silently ignored.
            If (Not (Me.addRelationshipCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addRelationshipCompleted(Me, New addRelationshipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a SegmentedDonation and a Boolean and returns one string, just like the other add
        ''' operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addSegmentedDonation(ByVal SegmentedDonation_1 As SegmentedDonation, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' The blocking call and the asynchronous forms below all send the same two-element
            ' array, so their requests are identical.
            Dim results() As Object = Me.Invoke("addSegmentedDonation", New Object() {SegmentedDonation_1, boolean_2})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginaddSegmentedDonation(ByVal SegmentedDonation_1 As SegmentedDonation, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("addSegmentedDonation", New Object() {SegmentedDonation_1, boolean_2}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginaddSegmentedDonation.
        ''' </summary>
        Public Function EndaddSegmentedDonation(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub addSegmentedDonationAsync(ByVal SegmentedDonation_1 As SegmentedDonation, ByVal boolean_2 As Boolean)
            Me.addSegmentedDonationAsync(SegmentedDonation_1, boolean_2, Nothing)
        End Sub
        
        Public Overloads Sub addSegmentedDonationAsync(ByVal SegmentedDonation_1 As SegmentedDonation, ByVal boolean_2 As Boolean, ByVal userState As Object)
            If (Me.addSegmentedDonationOperationCompleted Is Nothing) Then
                Me.addSegmentedDonationOperationCompleted = AddressOf Me.OnaddSegmentedDonationOperationCompleted
            End If
            ' The call is identified by userState if the caller supplied one, and the completion
            ' goes through the cached addSegmentedDonation delegate.
            Me.InvokeAsync("addSegmentedDonation", New Object() {SegmentedDonation_1, boolean_2}, Me.addSegmentedDonationOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddSegmentedDonationOperationCompleted(ByVal arg As Object)
            If (Not (Me.addSegmentedDonationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object wraps Results so that handlers can read the returned
                ' string.
                RaiseEvent addSegmentedDonationCompleted(Me, New addSegmentedDonationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a SegmentedPledge and a Boolean in an RPC call and expects a string result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addSegmentedPledge(ByVal SegmentedPledge_1 As SegmentedPledge, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            Dim results() As Object = Me.Invoke("addSegmentedPledge", New Object() {SegmentedPledge_1, boolean_2})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The callback, when given, runs once the call finishes. It should then call
        ''' EndaddSegmentedPledge to obtain the string or the exception.
        ''' </summary>
        Public Function BeginaddSegmentedPledge(ByVal SegmentedPledge_1 As SegmentedPledge, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("addSegmentedPledge", New Object() {SegmentedPledge_1, boolean_2}, callback, asyncState)
        End Function
        
        Public Function EndaddSegmentedPledge(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub addSegmentedPledgeAsync(ByVal SegmentedPledge_1 As SegmentedPledge, ByVal boolean_2 As Boolean)
            Me.addSegmentedPledgeAsync(SegmentedPledge_1, boolean_2, Nothing)
        End Sub
        
        Public Overloads Sub addSegmentedPledgeAsync(ByVal SegmentedPledge_1 As SegmentedPledge, ByVal boolean_2 As Boolean, ByVal userState As Object)
            If (Me.addSegmentedPledgeOperationCompleted Is Nothing) Then
                Me.addSegmentedPledgeOperationCompleted = AddressOf Me.OnaddSegmentedPledgeOperationCompleted
            End If
            ' Starts the event-based call. Its outcome is reported only through
            ' addSegmentedPledgeCompleted.
            Me.InvokeAsync("addSegmentedPledge", New Object() {SegmentedPledge_1, boolean_2}, Me.addSegmentedPledgeOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddSegmentedPledgeOperationCompleted(ByVal arg As Object)
            If (Not (Me.addSegmentedPledgeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addSegmentedPledgeCompleted(Me, New addSegmentedPledgeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a SoftCredit and a Boolean and receives one string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function addSoftCredit(ByVal SoftCredit_1 As SoftCredit, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Blocks until the reply arrives and throws if the service returns a fault.
            Dim results() As Object = Me.Invoke("addSoftCredit", New Object() {SoftCredit_1, boolean_2})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginaddSoftCredit(ByVal SoftCredit_1 As SoftCredit, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("addSoftCredit", New Object() {SoftCredit_1, boolean_2}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call if needed, then reads index 0 as a string.
        ''' </summary>
        Public Function EndaddSoftCredit(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub addSoftCreditAsync(ByVal SoftCredit_1 As SoftCredit, ByVal boolean_2 As Boolean)
            Me.addSoftCreditAsync(SoftCredit_1, boolean_2, Nothing)
        End Sub
        
        Public Overloads Sub addSoftCreditAsync(ByVal SoftCredit_1 As SoftCredit, ByVal boolean_2 As Boolean, ByVal userState As Object)
            If (Me.addSoftCreditOperationCompleted Is Nothing) Then
                Me.addSoftCreditOperationCompleted = AddressOf Me.OnaddSoftCreditOperationCompleted
            End If
            Me.InvokeAsync("addSoftCredit", New Object() {SoftCredit_1, boolean_2}, Me.addSoftCreditOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for addSoftCreditAsync, invoked through the cached delegate.
        ''' </summary>
        Private Sub OnaddSoftCreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.addSoftCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addSoftCreditCompleted(Me, New addSoftCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A void RPC operation whose reply carries no return value, so no SoapElementAttribute
        ''' naming a result is needed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Sub applyDefinedValues(ByVal String_1 As String, ByVal arrayOfDefinedValue_2 As DefinedValue(), ByVal boolean_3 As Boolean)
            ' The DefinedValue array travels as a single element of the argument array. With three
            ' DefinedValue items, the array sent is still three slots long: {String_1, the
            ' three-item array, boolean_3}. The returned Object array is ignored because there is
            ' nothing to read.
            Me.Invoke("applyDefinedValues", New Object() {String_1, arrayOfDefinedValue_2, boolean_3})
        End Sub
        
        Public Function BeginapplyDefinedValues(ByVal String_1 As String, ByVal arrayOfDefinedValue_2 As DefinedValue(), ByVal boolean_3 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("applyDefinedValues", New Object() {String_1, arrayOfDefinedValue_2, boolean_3}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns nothing but must still be called to observe failures, since EndInvoke rethrows
        ''' them.
        ''' </summary>
        Public Sub EndapplyDefinedValues(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub applyDefinedValuesAsync(ByVal String_1 As String, ByVal arrayOfDefinedValue_2 As DefinedValue(), ByVal boolean_3 As Boolean)
            Me.applyDefinedValuesAsync(String_1, arrayOfDefinedValue_2, boolean_3, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the same three-slot argument array as the blocking form.
        ''' </summary>
        Public Overloads Sub applyDefinedValuesAsync(ByVal String_1 As String, ByVal arrayOfDefinedValue_2 As DefinedValue(), ByVal boolean_3 As Boolean, ByVal userState As Object)
            If (Me.applyDefinedValuesOperationCompleted Is Nothing) Then
                Me.applyDefinedValuesOperationCompleted = AddressOf Me.OnapplyDefinedValuesOperationCompleted
            End If
            Me.InvokeAsync("applyDefinedValues", New Object() {String_1, arrayOfDefinedValue_2, boolean_3}, Me.applyDefinedValuesOperationCompleted, userState)
        End Sub
        
        Private Sub OnapplyDefinedValuesOperationCompleted(ByVal arg As Object)
            If (Not (Me.applyDefinedValuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No return value exists, so a plain AsyncCompletedEventArgs without Results is
                ' raised.
                RaiseEvent applyDefinedValuesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' An RPC operation with a single ConnectRequest parameter, answered by one string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function connect(ByVal ConnectRequest_1 As ConnectRequest) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Sends a one-element argument array holding only the ConnectRequest.
            Dim results() As Object = Me.Invoke("connect", New Object() {ConnectRequest_1})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginconnect(ByVal ConnectRequest_1 As ConnectRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("connect", New Object() {ConnectRequest_1}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the connect string at index 0 after EndInvoke has rethrown any failure.
        ''' </summary>
        Public Function Endconnect(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Calls the two-argument overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub connectAsync(ByVal ConnectRequest_1 As ConnectRequest)
            Me.connectAsync(ConnectRequest_1, Nothing)
        End Sub
        
        Public Overloads Sub connectAsync(ByVal ConnectRequest_1 As ConnectRequest, ByVal userState As Object)
            If (Me.connectOperationCompleted Is Nothing) Then
                Me.connectOperationCompleted = AddressOf Me.OnconnectOperationCompleted
            End If
            Me.InvokeAsync("connect", New Object() {ConnectRequest_1}, Me.connectOperationCompleted, userState)
        End Sub
        
        Private Sub OnconnectOperationCompleted(ByVal arg As Object)
            If (Not (Me.connectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results in connectCompletedEventArgs so handlers can reach the returned
                ' string.
                RaiseEvent connectCompleted(Me, New connectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one ExternalLoginRequest and returns one string, using the same binding as
        ''' connect.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function externalLogin(ByVal ExternalLoginRequest_1 As ExternalLoginRequest) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            Dim results() As Object = Me.Invoke("externalLogin", New Object() {ExternalLoginRequest_1})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts externalLogin without blocking. Pair it with EndexternalLogin.
        ''' </summary>
        Public Function BeginexternalLogin(ByVal ExternalLoginRequest_1 As ExternalLoginRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("externalLogin", New Object() {ExternalLoginRequest_1}, callback, asyncState)
        End Function
        
        Public Function EndexternalLogin(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub externalLoginAsync(ByVal ExternalLoginRequest_1 As ExternalLoginRequest)
            Me.externalLoginAsync(ExternalLoginRequest_1, Nothing)
        End Sub
        
        Public Overloads Sub externalLoginAsync(ByVal ExternalLoginRequest_1 As ExternalLoginRequest, ByVal userState As Object)
            ' The externalLogin completion delegate is created once and reused on later calls.
            If (Me.externalLoginOperationCompleted Is Nothing) Then
                Me.externalLoginOperationCompleted = AddressOf Me.OnexternalLoginOperationCompleted
            End If
            Me.InvokeAsync("externalLogin", New Object() {ExternalLoginRequest_1}, Me.externalLoginOperationCompleted, userState)
        End Sub
        
        Private Sub OnexternalLoginOperationCompleted(ByVal arg As Object)
            If (Not (Me.externalLoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only raised when a handler is attached; otherwise the returned string is
                ' dropped.
                RaiseEvent externalLoginCompleted(Me, New externalLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two strings and a Boolean and returns an array of Account objects instead of a
        ''' single string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function findAccountsForOutlookIntegration(ByVal String_1 As String, ByVal String_2 As String, ByVal boolean_3 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> Account()
            ' The three arguments are sent in declared order, so swapping String_1 and String_2
            ' changes the request.
            Dim results() As Object = Me.Invoke("findAccountsForOutlookIntegration", New Object() {String_1, String_2, boolean_3})
            ' The reply's single value at index 0 is the whole Account array. It comes back as
            ' whatever the service sent, whether that is an empty array or Nothing.
            Return CType(results(0),Account())
        End Function
        
        Public Function BeginfindAccountsForOutlookIntegration(ByVal String_1 As String, ByVal String_2 As String, ByVal boolean_3 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("findAccountsForOutlookIntegration", New Object() {String_1, String_2, boolean_3}, callback, asyncState)
        End Function
        
        Public Function EndfindAccountsForOutlookIntegration(ByVal asyncResult As System.IAsyncResult) As Account()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same array cast as the synchronous form. It runs only after EndInvoke has confirmed
            ' the call succeeded.
            Return CType(results(0),Account())
        End Function
        
        Public Overloads Sub findAccountsForOutlookIntegrationAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal boolean_3 As Boolean)
            Me.findAccountsForOutlookIntegrationAsync(String_1, String_2, boolean_3, Nothing)
        End Sub
        
        Public Overloads Sub findAccountsForOutlookIntegrationAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal boolean_3 As Boolean, ByVal userState As Object)
            If (Me.findAccountsForOutlookIntegrationOperationCompleted Is Nothing) Then
                Me.findAccountsForOutlookIntegrationOperationCompleted = AddressOf Me.OnfindAccountsForOutlookIntegrationOperationCompleted
            End If
            ' The three-element argument array is identical to the one sent by the blocking
            ' findAccountsForOutlookIntegration.
            Me.InvokeAsync("findAccountsForOutlookIntegration", New Object() {String_1, String_2, boolean_3}, Me.findAccountsForOutlookIntegrationOperationCompleted, userState)
        End Sub
        
        Private Sub OnfindAccountsForOutlookIntegrationOperationCompleted(ByVal arg As Object)
            If (Not (Me.findAccountsForOutlookIntegrationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object receives Results, so handlers can read the Account array
                ' from it.
                RaiseEvent findAccountsForOutlookIntegrationCompleted(Me, New findAccountsForOutlookIntegrationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' An RPC operation with one string parameter that returns a single Account.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getAccount(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Account
            ' Blocks for the round trip and throws on a SOAP fault. The only value sent is
            ' String_1.
            Dim results() As Object = Me.Invoke("getAccount", New Object() {String_1})
            ' Casts the single value at index 0 to Account. If that slot is Nothing, the method
            ' returns Nothing.
            Return CType(results(0),Account)
        End Function
        
    End Class
    
End Namespace
