' Adds fourteen SOAP operations to the Service client proxy. Each one sends its arguments
' RPC-style in the fenmefenAPI/service namespace and hands back the deserialized result. Every
' operation has the same set of entry points: a blocking call through Invoke, a Begin/End pair
' over BeginInvoke and EndInvoke, and two Async overloads that go through InvokeAsync. The Async
' overloads report back through a private handler that raises a matching Completed event. All
' entry points of one operation pass the same operation name string to the base class. Each
' operation keeps its own lazily created completion delegate in a per-instance field.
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
        ''' Invoke finds the proxy method by the name string it is given and reads this attribute
        ''' from it. The Begin and Async variants below pass the same string, so all of them depend
        ''' on this function keeping the name getDuplicateAccounts. The empty action leaves the
        ''' SOAPAction header blank. RPC style wraps the arguments, in order, inside a request
        ''' element in the fenmefenAPI/service namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getDuplicateAccounts(ByVal DuplicateAccountSearch_1 As DuplicateAccountSearch) As <System.Xml.Serialization.SoapElementAttribute("result")> Account()
            ' Invoke blocks until the response arrives and returns an object array whose element 0
            ' is the return value. A SOAP fault or transport error is thrown from here as an
            ' exception rather than returned. The search object is wrapped as the single element
            ' of a new array, matching the one parameter of the request.
            Dim results() As Object = Me.Invoke("getDuplicateAccounts", New Object() {DuplicateAccountSearch_1})
            ' CType passes Nothing through unchanged, so a nil result comes back as Nothing rather
            ' than as an empty array, and callers iterating it need a Nothing check.
            Return CType(results(0),Account())
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking the caller. The callback runs once the response
        ''' or an error is in, and asyncState rides along on the returned IAsyncResult. That
        ''' IAsyncResult is what EndgetDuplicateAccounts needs to fetch the accounts.
        ''' </summary>
        Public Function BegingetDuplicateAccounts(ByVal DuplicateAccountSearch_1 As DuplicateAccountSearch, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getDuplicateAccounts", New Object() {DuplicateAccountSearch_1}, callback, asyncState)
        End Function
        
        Public Function EndgetDuplicateAccounts(ByVal asyncResult As System.IAsyncResult) As Account()
            ' EndInvoke waits if the call is still running, and rethrows any fault or transport
            ' error from the request. Errors from the Begin form therefore appear at this point,
            ' not when Begin is called.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Only an IAsyncResult from BegingetDuplicateAccounts belongs here. One from an
            ' operation with a different return type would leave a value in results(0) that this
            ' cast cannot convert to Account().
            Return CType(results(0),Account())
        End Function
        
        Public Overloads Sub getDuplicateAccountsAsync(ByVal DuplicateAccountSearch_1 As DuplicateAccountSearch)
            ' Forwards Nothing as the state object, so handlers of getDuplicateAccountsCompleted
            ' see Nothing in UserState for calls made through this overload.
            Me.getDuplicateAccountsAsync(DuplicateAccountSearch_1, Nothing)
        End Sub
        
        Public Overloads Sub getDuplicateAccountsAsync(ByVal DuplicateAccountSearch_1 As DuplicateAccountSearch, ByVal userState As Object)
            ' The handler delegate is built on the first Async call and then kept in the field.
            ' Every later call on this instance reuses it instead of making a new delegate.
            If (Me.getDuplicateAccountsOperationCompleted Is Nothing) Then
                Me.getDuplicateAccountsOperationCompleted = AddressOf Me.OngetDuplicateAccountsOperationCompleted
            End If
            ' InvokeAsync returns at once. The outcome, including any exception, reaches
            ' OngetDuplicateAccountsOperationCompleted packed into InvokeCompletedEventArgs
            ' instead of being thrown here. userState is also the value that CancelAsync on this
            ' instance takes to pick out this call.
            Me.InvokeAsync("getDuplicateAccounts", New Object() {DuplicateAccountSearch_1}, Me.getDuplicateAccountsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this handler when the request ends, passing its
        ''' InvokeCompletedEventArgs typed as Object, which is why the cast below is needed.
        ''' </summary>
        Private Sub OngetDuplicateAccountsOperationCompleted(ByVal arg As Object)
            ' getDuplicateAccountsCompletedEvent is the backing field VB creates for the
            ' getDuplicateAccountsCompleted event. Testing it for Nothing avoids building event
            ' args when nobody is subscribed.
            If (Not (Me.getDuplicateAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed on unchanged; no cast to Account() happens in
                ' this handler. Error and Cancelled are copied as they are, so a failed call still
                ' raises the event.
                RaiseEvent getDuplicateAccountsCompleted(Me, New getDuplicateAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request element is named after the method under RPC style. Renaming this function
        ''' changes the element sent, as well as the name string every variant below passes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getDynamicQueryResultStats(ByVal DynamicQuery_1 As DynamicQuery) As <System.Xml.Serialization.SoapElementAttribute("result")> QueryResultStats
            ' The DynamicQuery goes as the only argument. The response is read back as
            ' QueryResultStats, the same type getExistingQueryResultStats returns.
            Dim results() As Object = Me.Invoke("getDynamicQueryResultStats", New Object() {DynamicQuery_1})
            ' A nil result yields Nothing from this cast, so stats are not guaranteed to be
            ' present.
            Return CType(results(0),QueryResultStats)
        End Function
        
        Public Function BegingetDynamicQueryResultStats(ByVal DynamicQuery_1 As DynamicQuery, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string must stay identical to the synchronous method's name, or the base
            ' class cannot find the serialization settings for this call.
            Return Me.BeginInvoke("getDynamicQueryResultStats", New Object() {DynamicQuery_1}, callback, asyncState)
        End Function
        
        Public Function EndgetDynamicQueryResultStats(ByVal asyncResult As System.IAsyncResult) As QueryResultStats
            ' Blocks on an unfinished call and rethrows the request's failure. It must receive the
            ' IAsyncResult from BegingetDynamicQueryResultStats.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),QueryResultStats)
        End Function
        
        Public Overloads Sub getDynamicQueryResultStatsAsync(ByVal DynamicQuery_1 As DynamicQuery)
            ' Delegates to the two-argument overload with no state object.
            Me.getDynamicQueryResultStatsAsync(DynamicQuery_1, Nothing)
        End Sub
        
        Public Overloads Sub getDynamicQueryResultStatsAsync(ByVal DynamicQuery_1 As DynamicQuery, ByVal userState As Object)
            ' Lazy creation of the handler delegate, shared by every later
            ' getDynamicQueryResultStatsAsync call on this instance.
            If (Me.getDynamicQueryResultStatsOperationCompleted Is Nothing) Then
                Me.getDynamicQueryResultStatsOperationCompleted = AddressOf Me.OngetDynamicQueryResultStatsOperationCompleted
            End If
            ' Errors do not surface as exceptions from this line. They arrive through Error on the
            ' event args raised in OngetDynamicQueryResultStatsOperationCompleted.
            Me.InvokeAsync("getDynamicQueryResultStats", New Object() {DynamicQuery_1}, Me.getDynamicQueryResultStatsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDynamicQueryResultStatsOperationCompleted(ByVal arg As Object)
            ' Skips the work when no handler is attached to getDynamicQueryResultStatsCompleted;
            ' the request has still completed on the wire.
            If (Not (Me.getDynamicQueryResultStatsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState unchanged into
                ' getDynamicQueryResultStatsCompletedEventArgs.
                RaiseEvent getDynamicQueryResultStatsCompleted(Me, New getDynamicQueryResultStatsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Paged form of the dynamic query. It takes a PagedDynamicQueryResultsRequest rather than
        ''' the bare DynamicQuery the stats call uses.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getDynamicQueryResults(ByVal PagedDynamicQueryResultsRequest_1 As PagedDynamicQueryResultsRequest) As <System.Xml.Serialization.SoapElementAttribute("result")> PagedQueryResultsResponse
            ' One request object is sent per call, so each page of results costs a separate round
            ' trip through Invoke.
            Dim results() As Object = Me.Invoke("getDynamicQueryResults", New Object() {PagedDynamicQueryResultsRequest_1})
            ' The response type is PagedQueryResultsResponse, also returned by
            ' getExistingQueryResults, so code that reads pages can serve both operations.
            Return CType(results(0),PagedQueryResultsResponse)
        End Function
        
        Public Function BegingetDynamicQueryResults(ByVal PagedDynamicQueryResultsRequest_1 As PagedDynamicQueryResultsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same single-argument array as the blocking form. The request object is referenced
            ' from that array until the call is sent.
            Return Me.BeginInvoke("getDynamicQueryResults", New Object() {PagedDynamicQueryResultsRequest_1}, callback, asyncState)
        End Function
        
        Public Function EndgetDynamicQueryResults(ByVal asyncResult As System.IAsyncResult) As PagedQueryResultsResponse
            ' EndInvoke rethrows here any fault raised by the server for this paged request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),PagedQueryResultsResponse)
        End Function
        
        Public Overloads Sub getDynamicQueryResultsAsync(ByVal PagedDynamicQueryResultsRequest_1 As PagedDynamicQueryResultsRequest)
            ' Nothing becomes UserState, so several calls made this way cannot be told apart by
            ' state in the Completed handler.
            Me.getDynamicQueryResultsAsync(PagedDynamicQueryResultsRequest_1, Nothing)
        End Sub
        
        Public Overloads Sub getDynamicQueryResultsAsync(ByVal PagedDynamicQueryResultsRequest_1 As PagedDynamicQueryResultsRequest, ByVal userState As Object)
            ' Creates the completion delegate once for getDynamicQueryResults and stores it for
            ' reuse.
            If (Me.getDynamicQueryResultsOperationCompleted Is Nothing) Then
                Me.getDynamicQueryResultsOperationCompleted = AddressOf Me.OngetDynamicQueryResultsOperationCompleted
            End If
            ' The request is queued and the method returns at once; the page arrives later through
            ' getDynamicQueryResultsCompleted.
            Me.InvokeAsync("getDynamicQueryResults", New Object() {PagedDynamicQueryResultsRequest_1}, Me.getDynamicQueryResultsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDynamicQueryResultsOperationCompleted(ByVal arg As Object)
            ' The backing field of getDynamicQueryResultsCompleted is Nothing when no handler is
            ' attached, and then nothing is raised.
            If (Not (Me.getDynamicQueryResultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results still holds the raw response array; casting it to
                ' PagedQueryResultsResponse is not done in this handler.
                RaiseEvent getDynamicQueryResultsCompleted(Me, New getDynamicQueryResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two parameters become two child elements of the request in declaration order: the string
        ''' first, then the boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getEntityRole(ByVal String_1 As String, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> EntityRole
            ' The argument array must keep the same order as the parameters. For
            ' getEntityRole("a", True) it holds {"a", True}, and the Boolean is boxed into Object.
            ' Swapping the elements would pair each value with the wrong element.
            Dim results() As Object = Me.Invoke("getEntityRole", New Object() {String_1, boolean_2})
            ' A nil role in the response gives Nothing here.
            Return CType(results(0),EntityRole)
        End Function
        
        Public Function BegingetEntityRole(ByVal String_1 As String, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same two-element array as the blocking form, with callback and asyncState
            ' appended after it.
            Return Me.BeginInvoke("getEntityRole", New Object() {String_1, boolean_2}, callback, asyncState)
        End Function
        
        Public Function EndgetEntityRole(ByVal asyncResult As System.IAsyncResult) As EntityRole
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads element 0 of the array EndInvoke returns; the call has no output parameters,
            ' so that is the whole answer.
            Return CType(results(0),EntityRole)
        End Function
        
        Public Overloads Sub getEntityRoleAsync(ByVal String_1 As String, ByVal boolean_2 As Boolean)
            ' Forwards both arguments unchanged and Nothing as the state object.
            Me.getEntityRoleAsync(String_1, boolean_2, Nothing)
        End Sub
        
        Public Overloads Sub getEntityRoleAsync(ByVal String_1 As String, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' First call per instance stores the handler; later calls skip the assignment.
            If (Me.getEntityRoleOperationCompleted Is Nothing) Then
                Me.getEntityRoleOperationCompleted = AddressOf Me.OngetEntityRoleOperationCompleted
            End If
            ' Two-element argument array, same order as the synchronous form, with userState kept
            ' for the Completed event and for CancelAsync.
            Me.InvokeAsync("getEntityRole", New Object() {String_1, boolean_2}, Me.getEntityRoleOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEntityRoleOperationCompleted(ByVal arg As Object)
            ' Guards against raising getEntityRoleCompleted with no subscribers.
            If (Not (Me.getEntityRoleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is copied through, so a call stopped with CancelAsync still raises
                ' this event with Cancelled set.
                RaiseEvent getEntityRoleCompleted(Me, New getEntityRoleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single String instead of a query object. The result type is the same
        ''' QueryResultStats as getDynamicQueryResultStats.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getExistingQueryResultStats(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> QueryResultStats
            ' A Nothing String_1 still fills one slot of the argument array, so the element count
            ' always matches the single parameter.
            Dim results() As Object = Me.Invoke("getExistingQueryResultStats", New Object() {String_1})
            ' Nothing comes back when the response carries a nil result.
            Return CType(results(0),QueryResultStats)
        End Function
        
        Public Function BegingetExistingQueryResultStats(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start; the string sits in the argument array until the request is
            ' serialized.
            Return Me.BeginInvoke("getExistingQueryResultStats", New Object() {String_1}, callback, asyncState)
        End Function
        
        Public Function EndgetExistingQueryResultStats(ByVal asyncResult As System.IAsyncResult) As QueryResultStats
            ' Waits for and rethrows the outcome of the matching BegingetExistingQueryResultStats
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),QueryResultStats)
        End Function
        
        Public Overloads Sub getExistingQueryResultStatsAsync(ByVal String_1 As String)
            ' Adds Nothing as userState and reuses the full overload.
            Me.getExistingQueryResultStatsAsync(String_1, Nothing)
        End Sub
        
        Public Overloads Sub getExistingQueryResultStatsAsync(ByVal String_1 As String, ByVal userState As Object)
            ' The delegate field is shared by every getExistingQueryResultStatsAsync call on this
            ' instance.
            If (Me.getExistingQueryResultStatsOperationCompleted Is Nothing) Then
                Me.getExistingQueryResultStatsOperationCompleted = AddressOf Me.OngetExistingQueryResultStatsOperationCompleted
            End If
            ' Completion is reported only through getExistingQueryResultStatsCompleted, never by a
            ' return value.
            Me.InvokeAsync("getExistingQueryResultStats", New Object() {String_1}, Me.getExistingQueryResultStatsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetExistingQueryResultStatsOperationCompleted(ByVal arg As Object)
            ' Nothing is built or raised when the event has no handlers.
            If (Not (Me.getExistingQueryResultStatsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState lets one handler match each event to the Async call that started it.
                RaiseEvent getExistingQueryResultStatsCompleted(Me, New getExistingQueryResultStatsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The paged counterpart of getExistingQueryResultStats. It takes a request object rather
        ''' than a bare string and returns the same page type as getDynamicQueryResults.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getExistingQueryResults(ByVal PagedExistingQueryResultsRequest_1 As PagedExistingQueryResultsRequest) As <System.Xml.Serialization.SoapElementAttribute("result")> PagedQueryResultsResponse
            ' Blocks for one page; a server fault surfaces as an exception thrown from Invoke.
            Dim results() As Object = Me.Invoke("getExistingQueryResults", New Object() {PagedExistingQueryResultsRequest_1})
            ' The cast expects PagedQueryResultsResponse and yields Nothing for a nil result.
            Return CType(results(0),PagedQueryResultsResponse)
        End Function
        
        Public Function BegingetExistingQueryResults(ByVal PagedExistingQueryResultsRequest_1 As PagedExistingQueryResultsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the paged request asynchronously with the caller's callback and state.
            Return Me.BeginInvoke("getExistingQueryResults", New Object() {PagedExistingQueryResultsRequest_1}, callback, asyncState)
        End Function
        
        Public Function EndgetExistingQueryResults(ByVal asyncResult As System.IAsyncResult) As PagedQueryResultsResponse
            ' EndInvoke here must get the IAsyncResult returned by BegingetExistingQueryResults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),PagedQueryResultsResponse)
        End Function
        
        Public Overloads Sub getExistingQueryResultsAsync(ByVal PagedExistingQueryResultsRequest_1 As PagedExistingQueryResultsRequest)
            ' State is Nothing for calls made through this shorter overload.
            Me.getExistingQueryResultsAsync(PagedExistingQueryResultsRequest_1, Nothing)
        End Sub
        
        Public Overloads Sub getExistingQueryResultsAsync(ByVal PagedExistingQueryResultsRequest_1 As PagedExistingQueryResultsRequest, ByVal userState As Object)
            ' The handler delegate is set up lazily, once per instance.
            If (Me.getExistingQueryResultsOperationCompleted Is Nothing) Then
                Me.getExistingQueryResultsOperationCompleted = AddressOf Me.OngetExistingQueryResultsOperationCompleted
            End If
            ' Returns without waiting; the page arrives through getExistingQueryResultsCompleted.
            Me.InvokeAsync("getExistingQueryResults", New Object() {PagedExistingQueryResultsRequest_1}, Me.getExistingQueryResultsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetExistingQueryResultsOperationCompleted(ByVal arg As Object)
            ' Raising is skipped when no handler is subscribed.
            If (Not (Me.getExistingQueryResultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raw response values are forwarded unchanged into
                ' getExistingQueryResultsCompletedEventArgs.
                RaiseEvent getExistingQueryResultsCompleted(Me, New getExistingQueryResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The single Boolean parameter becomes one request element; the reply is read as an array
        ''' of strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getFunds(ByVal boolean_1 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String()
            ' The Boolean is boxed into the argument array; False is sent as a value, not dropped.
            Dim results() As Object = Me.Invoke("getFunds", New Object() {boolean_1})
            ' An empty list and a nil list differ here: the first gives a zero-length array, the
            ' second gives Nothing.
            Return CType(results(0),String())
        End Function
        
        Public Function BegingetFunds(ByVal boolean_1 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of getFunds; callback and asyncState are passed through to
            ' BeginInvoke unchanged.
            Return Me.BeginInvoke("getFunds", New Object() {boolean_1}, callback, asyncState)
        End Function
        
        Public Function EndgetFunds(ByVal asyncResult As System.IAsyncResult) As String()
            ' Throws here if the server faulted, and waits if the call is still running.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub getFundsAsync(ByVal boolean_1 As Boolean)
            ' Uses Nothing as the state object.
            Me.getFundsAsync(boolean_1, Nothing)
        End Sub
        
        Public Overloads Sub getFundsAsync(ByVal boolean_1 As Boolean, ByVal userState As Object)
            ' Stores the completion delegate on first use.
            If (Me.getFundsOperationCompleted Is Nothing) Then
                Me.getFundsOperationCompleted = AddressOf Me.OngetFundsOperationCompleted
            End If
            ' Same one-element Boolean array as the blocking form, with the cached handler and
            ' userState.
            Me.InvokeAsync("getFunds", New Object() {boolean_1}, Me.getFundsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetFundsOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before building event args.
            If (Not (Me.getFundsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on as received.
                RaiseEvent getFundsCompleted(Me, New getFundsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up by one String and returns a Gift.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getGift(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Gift
            ' The string is the only argument; Nothing is still sent as a value in the request.
            Dim results() As Object = Me.Invoke("getGift", New Object() {String_1})
            ' A nil response yields Nothing rather than an exception.
            Return CType(results(0),Gift)
        End Function
        
        Public Function BegingetGift(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument packing matches getGift so the base class serializes the same request.
            Return Me.BeginInvoke("getGift", New Object() {String_1}, callback, asyncState)
        End Function
        
        Public Function EndgetGift(ByVal asyncResult As System.IAsyncResult) As Gift
            ' Must pair with a BegingetGift result; the cast expects Gift.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Gift)
        End Function
        
        Public Overloads Sub getGiftAsync(ByVal String_1 As String)
            ' Shorter overload with no state object.
            Me.getGiftAsync(String_1, Nothing)
        End Sub
        
        Public Overloads Sub getGiftAsync(ByVal String_1 As String, ByVal userState As Object)
            ' Lazy creation of the getGift handler delegate.
            If (Me.getGiftOperationCompleted Is Nothing) Then
                Me.getGiftOperationCompleted = AddressOf Me.OngetGiftOperationCompleted
            End If
            ' Asynchronous getGift; the outcome arrives through getGiftCompleted.
            Me.InvokeAsync("getGift", New Object() {String_1}, Me.getGiftOperationCompleted, userState)
        End Sub
        
        Private Sub OngetGiftOperationCompleted(ByVal arg As Object)
            ' Raising is skipped with no subscribers.
            If (Not (Me.getGiftCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Event args receive the raw Results array, with Error and Cancelled unchanged.
                RaiseEvent getGiftCompleted(Me, New getGiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an array of OrderDetail and gets back an array of CartItem; the request carries
        ''' the whole array as one parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getInvalidOrderDetailQuantities(ByVal arrayOfOrderDetail_1() As OrderDetail) As <System.Xml.Serialization.SoapElementAttribute("result")> CartItem()
            ' The OrderDetail array is wrapped as the single element of a new Object array. That
            ' keeps it one argument, matching the one parameter, instead of spreading its items as
            ' separate arguments. With three details, the outer array still has length 1.
            Dim results() As Object = Me.Invoke("getInvalidOrderDetailQuantities", New Object() {arrayOfOrderDetail_1})
            ' A nil reply becomes Nothing, distinct from an empty CartItem array.
            Return CType(results(0),CartItem())
        End Function
        
        Public Function BegingetInvalidOrderDetailQuantities(ByVal arrayOfOrderDetail_1() As OrderDetail, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Wraps the detail array the same way as the blocking form, so the argument count
            ' stays at one.
            Return Me.BeginInvoke("getInvalidOrderDetailQuantities", New Object() {arrayOfOrderDetail_1}, callback, asyncState)
        End Function
        
        Public Function EndgetInvalidOrderDetailQuantities(ByVal asyncResult As System.IAsyncResult) As CartItem()
            ' Rethrows any failure from the matching BegingetInvalidOrderDetailQuantities call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),CartItem())
        End Function
        
        Public Overloads Sub getInvalidOrderDetailQuantitiesAsync(ByVal arrayOfOrderDetail_1() As OrderDetail)
            ' Adds Nothing as userState.
            Me.getInvalidOrderDetailQuantitiesAsync(arrayOfOrderDetail_1, Nothing)
        End Sub
        
        Public Overloads Sub getInvalidOrderDetailQuantitiesAsync(ByVal arrayOfOrderDetail_1() As OrderDetail, ByVal userState As Object)
            ' The handler delegate is created once and reused.
            If (Me.getInvalidOrderDetailQuantitiesOperationCompleted Is Nothing) Then
                Me.getInvalidOrderDetailQuantitiesOperationCompleted = AddressOf Me.OngetInvalidOrderDetailQuantitiesOperationCompleted
            End If
            ' Same one-element wrapping of the detail array for the asynchronous path.
            Me.InvokeAsync("getInvalidOrderDetailQuantities", New Object() {arrayOfOrderDetail_1}, Me.getInvalidOrderDetailQuantitiesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetInvalidOrderDetailQuantitiesOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when getInvalidOrderDetailQuantitiesCompleted has no handlers.
            If (Not (Me.getInvalidOrderDetailQuantitiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data unchanged into
                ' getInvalidOrderDetailQuantitiesCompletedEventArgs.
                RaiseEvent getInvalidOrderDetailQuantitiesCompleted(Me, New getInvalidOrderDetailQuantitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getInvitation(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Invitation
            ' One String argument; the reply is read as an Invitation.
            Dim results() As Object = Me.Invoke("getInvitation", New Object() {String_1})
            ' Nothing if the server returns a nil Invitation.
            Return CType(results(0),Invitation)
        End Function
        
        Public Function BegingetInvitation(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking counterpart of getInvitation.
            Return Me.BeginInvoke("getInvitation", New Object() {String_1}, callback, asyncState)
        End Function
        
        Public Function EndgetInvitation(ByVal asyncResult As System.IAsyncResult) As Invitation
            ' Blocks until done and rethrows the request's exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Invitation)
        End Function
        
        Public Overloads Sub getInvitationAsync(ByVal String_1 As String)
            ' No state object for calls made through this overload.
            Me.getInvitationAsync(String_1, Nothing)
        End Sub
        
        Public Overloads Sub getInvitationAsync(ByVal String_1 As String, ByVal userState As Object)
            ' Caches the handler delegate on the first asynchronous call.
            If (Me.getInvitationOperationCompleted Is Nothing) Then
                Me.getInvitationOperationCompleted = AddressOf Me.OngetInvitationOperationCompleted
            End If
            ' Returns at once; results arrive through getInvitationCompleted.
            Me.InvokeAsync("getInvitation", New Object() {String_1}, Me.getInvitationOperationCompleted, userState)
        End Sub
        
        Private Sub OngetInvitationOperationCompleted(ByVal arg As Object)
            ' No event args are built when nobody is subscribed.
            If (Not (Me.getInvitationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raw completion values are passed through unchanged.
                RaiseEvent getInvitationCompleted(Me, New getInvitationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One paged request in, one PagedJournalEntriesResponse out, so fetching several pages
        ''' takes several calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getJournalEntries(ByVal PagedJournalEntriesRequest_1 As PagedJournalEntriesRequest) As <System.Xml.Serialization.SoapElementAttribute("result")> PagedJournalEntriesResponse
            ' The request object is the single argument of the call.
            Dim results() As Object = Me.Invoke("getJournalEntries", New Object() {PagedJournalEntriesRequest_1})
            ' A nil reply gives Nothing.
            Return CType(results(0),PagedJournalEntriesResponse)
        End Function
        
        Public Function BegingetJournalEntries(ByVal PagedJournalEntriesRequest_1 As PagedJournalEntriesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start with the same single-argument packing.
            Return Me.BeginInvoke("getJournalEntries", New Object() {PagedJournalEntriesRequest_1}, callback, asyncState)
        End Function
        
        Public Function EndgetJournalEntries(ByVal asyncResult As System.IAsyncResult) As PagedJournalEntriesResponse
            ' Pairs only with BegingetJournalEntries; failures are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),PagedJournalEntriesResponse)
        End Function
        
        Public Overloads Sub getJournalEntriesAsync(ByVal PagedJournalEntriesRequest_1 As PagedJournalEntriesRequest)
            ' Forwards with Nothing as userState.
            Me.getJournalEntriesAsync(PagedJournalEntriesRequest_1, Nothing)
        End Sub
        
        Public Overloads Sub getJournalEntriesAsync(ByVal PagedJournalEntriesRequest_1 As PagedJournalEntriesRequest, ByVal userState As Object)
            ' Lazy, per-instance creation of the completion delegate.
            If (Me.getJournalEntriesOperationCompleted Is Nothing) Then
                Me.getJournalEntriesOperationCompleted = AddressOf Me.OngetJournalEntriesOperationCompleted
            End If
            ' Errors come back through the Completed event rather than as thrown exceptions.
            Me.InvokeAsync("getJournalEntries", New Object() {PagedJournalEntriesRequest_1}, Me.getJournalEntriesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetJournalEntriesOperationCompleted(ByVal arg As Object)
            ' Guards the raise on whether getJournalEntriesCompleted has subscribers.
            If (Not (Me.getJournalEntriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as received.
                RaiseEvent getJournalEntriesCompleted(Me, New getJournalEntriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shares its shape with getFunds: one Boolean in, a string array out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getLetters(ByVal boolean_1 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String()
            ' The Boolean is boxed as the sole argument.
            Dim results() As Object = Me.Invoke("getLetters", New Object() {boolean_1})
            ' Zero-length array for an empty list, Nothing for a nil one.
            Return CType(results(0),String())
        End Function
        
        Public Function BegingetLetters(ByVal boolean_1 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form; callback and asyncState are passed to BeginInvoke as given.
            Return Me.BeginInvoke("getLetters", New Object() {boolean_1}, callback, asyncState)
        End Function
        
        Public Function EndgetLetters(ByVal asyncResult As System.IAsyncResult) As String()
            ' Waits for and rethrows the outcome of BegingetLetters.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub getLettersAsync(ByVal boolean_1 As Boolean)
            ' Uses Nothing as the state object.
            Me.getLettersAsync(boolean_1, Nothing)
        End Sub
        
        Public Overloads Sub getLettersAsync(ByVal boolean_1 As Boolean, ByVal userState As Object)
            ' Stores the handler once per instance.
            If (Me.getLettersOperationCompleted Is Nothing) Then
                Me.getLettersOperationCompleted = AddressOf Me.OngetLettersOperationCompleted
            End If
            ' Asynchronous call; the result is delivered through getLettersCompleted.
            Me.InvokeAsync("getLetters", New Object() {boolean_1}, Me.getLettersOperationCompleted, userState)
        End Sub
        
        Private Sub OngetLettersOperationCompleted(ByVal arg As Object)
            ' Raising is skipped when no handler is attached.
            If (Not (Me.getLettersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards completion data unchanged.
                RaiseEvent getLettersCompleted(Me, New getLettersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no parameters, so the RPC request element has no children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getMyAccount() As <System.Xml.Serialization.SoapElementAttribute("result")> Account
            ' New Object(-1) {} is a zero-length array, since an upper bound of -1 gives no
            ' elements. It matches the empty parameter list.
            Dim results() As Object = Me.Invoke("getMyAccount", New Object(-1) {})
            ' Nothing if the server returns a nil account.
            Return CType(results(0),Account)
        End Function
        
        Public Function BegingetMyAccount(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Also passes an empty argument array; only the callback and state differ from the
            ' blocking form.
            Return Me.BeginInvoke("getMyAccount", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndgetMyAccount(ByVal asyncResult As System.IAsyncResult) As Account
            ' EndInvoke still returns an array, and element 0 holds the account.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Account)
        End Function
        
        Public Overloads Sub getMyAccountAsync()
            ' Nothing here binds to the userState overload, the only one-argument form.
            Me.getMyAccountAsync(Nothing)
        End Sub
        
        Public Overloads Sub getMyAccountAsync(ByVal userState As Object)
            ' Creates the handler delegate on first use.
            If (Me.getMyAccountOperationCompleted Is Nothing) Then
                Me.getMyAccountOperationCompleted = AddressOf Me.OngetMyAccountOperationCompleted
            End If
            ' Empty argument array plus the cached handler and userState.
            Me.InvokeAsync("getMyAccount", New Object(-1) {}, Me.getMyAccountOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMyAccountOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event args are built.
            If (Not (Me.getMyAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion values unchanged into getMyAccountCompletedEventArgs.
                RaiseEvent getMyAccountCompleted(Me, New getMyAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like getMyAccount, it returns an Account, but it also sends a string and a boolean, in
        ''' that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getMyAccountByPersonaType(ByVal String_1 As String, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> Account
            ' The argument array order must match the parameters: String_1 at index 0, boolean_2
            ' at index 1.
            Dim results() As Object = Me.Invoke("getMyAccountByPersonaType", New Object() {String_1, boolean_2})
            ' The cast to Account yields Nothing for a nil reply.
            Return CType(results(0),Account)
        End Function
        
        Public Function BegingetMyAccountByPersonaType(ByVal String_1 As String, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two-element packing as the blocking form.
            Return Me.BeginInvoke("getMyAccountByPersonaType", New Object() {String_1, boolean_2}, callback, asyncState)
        End Function
        
        Public Function EndgetMyAccountByPersonaType(ByVal asyncResult As System.IAsyncResult) As Account
            ' Rethrows the failure of the matching BegingetMyAccountByPersonaType call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Account)
        End Function
        
        Public Overloads Sub getMyAccountByPersonaTypeAsync(ByVal String_1 As String, ByVal boolean_2 As Boolean)
            ' Forwards both arguments and Nothing as the state object.
            Me.getMyAccountByPersonaTypeAsync(String_1, boolean_2, Nothing)
        End Sub
        
        Public Overloads Sub getMyAccountByPersonaTypeAsync(ByVal String_1 As String, ByVal boolean_2 As Boolean, ByVal userState As Object)
            ' The completion delegate is created once and reused.
            If (Me.getMyAccountByPersonaTypeOperationCompleted Is Nothing) Then
                Me.getMyAccountByPersonaTypeOperationCompleted = AddressOf Me.OngetMyAccountByPersonaTypeOperationCompleted
            End If
            ' Returns at once; the account arrives through getMyAccountByPersonaTypeCompleted.
            Me.InvokeAsync("getMyAccountByPersonaType", New Object() {String_1, boolean_2}, Me.getMyAccountByPersonaTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMyAccountByPersonaTypeOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without subscribers.
            If (Not (Me.getMyAccountByPersonaTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged.
                RaiseEvent getMyAccountByPersonaTypeCompleted(Me, New getMyAccountByPersonaTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
