' Calls remote SOAP operations through the SoapHttpClientProtocol base, offering each operation in
' several call styles that all lead into Invoke, BeginInvoke/EndInvoke or InvokeAsync, with the
' operation name and an object array of arguments. The synchronous and End functions cast the
' first element of the returned array to the operation's result type. The Async overloads cache
' one completion delegate per operation in an instance field and hand it to InvokeAsync. When the
' reply arrives, that delegate raises a typed Completed event, so handlers must be attached before
' the Async call is made.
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
        Public Overloads Sub getCampaignsAsync(ByVal boolean_1 As Boolean, ByVal userState As Object)
            ' The completion delegate is built on first use and kept in a field. Later
            ' getCampaigns Async calls on this instance reuse the same SendOrPostCallback instead
            ' of allocating a new one each time.
            If (Me.getCampaignsOperationCompleted Is Nothing) Then
                ' AddressOf turns the private handler into the callback that InvokeAsync expects.
                ' The handler runs once per call, whether the reply succeeded, faulted or was
                ' cancelled.
                Me.getCampaignsOperationCompleted = AddressOf Me.OngetCampaignsOperationCompleted
            End If
            ' The single Boolean is wrapped in a one-element array, and InvokeAsync returns at
            ' once, so the result reaches the caller only through the completed handler. The name
            ' string must match an attributed method of this class, because the base looks up the
            ' SOAP mapping by that name. userState is returned untouched in the event args and is
            ' the key CancelAsync uses.
            Me.InvokeAsync("getCampaigns", New Object() {boolean_1}, Me.getCampaignsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The parameter is typed Object because the callback signature requires it. In practice it
        ''' is always the InvokeCompletedEventArgs that the base builds for this call.
        ''' </summary>
        Private Sub OngetCampaignsOperationCompleted(ByVal arg As Object)
            ' getCampaignsCompletedEvent is the hidden backing field Visual Basic creates for the
            ' getCampaignsCompleted event. It is Nothing while no handler is attached, and in that
            ' case the cast and the event-args allocation are skipped.
            If (Not (Me.getCampaignsCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always reports completion with this type. Any
                ' other argument would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A server
                ' fault or a cancellation therefore reaches handlers as data on the args, not as
                ' an exception thrown on this path.
                RaiseEvent getCampaignsCompleted(Me, New getCampaignsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getCartCategory(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> CartCategory
            ' Invoke blocks the calling thread until the reply is parsed, sending String_1 as the
            ' only parameter. A SOAP fault from the server surfaces as a thrown SoapException, not
            ' as a return value.
            Dim results() As Object = Me.Invoke("getCartCategory", New Object() {String_1})
            ' results(0) holds the value read from the element named "result" by the attribute on
            ' the return type. If that value deserializes to Nothing, CType passes Nothing
            ' through, so callers must allow for a missing CartCategory.
            Return CType(results(0),CartCategory)
        End Function
        
        '''<remarks/>
        Public Function BegingetCartCategory(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same request without blocking. callback is invoked when the reply is
            ' ready, and asyncState comes back as the AsyncState of the returned IAsyncResult.
            Return Me.BeginInvoke("getCartCategory", New Object() {String_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetCartCategory(ByVal asyncResult As System.IAsyncResult) As CartCategory
            ' EndInvoke waits if the call has not finished and rethrows any error from the
            ' exchange. Failures of an asynchronous call therefore appear here, not in
            ' BegingetCartCategory.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The IAsyncResult must come from BegingetCartCategory, because the first result
            ' element is cast to CartCategory. A handle from an operation with a different result
            ' type would fail this cast.
            Return CType(results(0),CartCategory)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCartCategoryAsync(ByVal String_1 As String)
            ' Delegates to the full overload with Nothing as userState, so handlers see UserState
            ' as Nothing and cannot tell concurrent calls apart by it.
            Me.getCartCategoryAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCartCategoryAsync(ByVal String_1 As String, ByVal userState As Object)
            ' The cache check must run before InvokeAsync, because the base needs a non-null
            ' callback at the moment the call starts.
            If (Me.getCartCategoryOperationCompleted Is Nothing) Then
                Me.getCartCategoryOperationCompleted = AddressOf Me.OngetCartCategoryOperationCompleted
            End If
            ' The string argument is sent as a one-element array. Its position must match the
            ' parameter order of the attributed getCartCategory method, since the base maps array
            ' elements to parameters by index.
            Me.InvokeAsync("getCartCategory", New Object() {String_1}, Me.getCartCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCartCategoryOperationCompleted(ByVal arg As Object)
            ' Skips all work when nothing subscribes to getCartCategoryCompleted. This is also why
            ' a handler attached after the reply arrives never sees that reply.
            If (Not (Me.getCartCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw Results array. Reading the CartCategory from it is
                ' the job of getCartCategoryCompletedEventArgs.
                RaiseEvent getCartCategoryCompleted(Me, New getCartCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getCartElements(ByVal PagedCartElementsRequest_1 As PagedCartElementsRequest) As <System.Xml.Serialization.SoapElementAttribute("result")> PagedCartElementsResponse
            ' The whole PagedCartElementsRequest object is the single parameter, and the base
            ' serializes its members with SOAP encoding. Paging choices therefore travel inside
            ' that object, not as separate arguments.
            Dim results() As Object = Me.Invoke("getCartElements", New Object() {PagedCartElementsRequest_1})
            ' The reply deserializes to one PagedCartElementsResponse. Fetching further pages
            ' means calling again with another request object.
            Return CType(results(0),PagedCartElementsResponse)
        End Function
        
        '''<remarks/>
        Public Function BegingetCartElements(ByVal PagedCartElementsRequest_1 As PagedCartElementsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same request as getCartElements, started without blocking. The request object is
            ' captured in the argument array when the call starts.
            Return Me.BeginInvoke("getCartElements", New Object() {PagedCartElementsRequest_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetCartElements(ByVal asyncResult As System.IAsyncResult) As PagedCartElementsResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Pairs only with BegingetCartElements. Any exception raised during the exchange is
            ' rethrown by EndInvoke on the line above before this cast runs.
            Return CType(results(0),PagedCartElementsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCartElementsAsync(ByVal PagedCartElementsRequest_1 As PagedCartElementsRequest)
            ' Convenience overload that forwards with userState Nothing.
            Me.getCartElementsAsync(PagedCartElementsRequest_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCartElementsAsync(ByVal PagedCartElementsRequest_1 As PagedCartElementsRequest, ByVal userState As Object)
            If (Me.getCartElementsOperationCompleted Is Nothing) Then
                Me.getCartElementsOperationCompleted = AddressOf Me.OngetCartElementsOperationCompleted
            End If
            ' One shared cached delegate serves every pending getCartElements call on this
            ' instance. Calls are told apart only by the userState each carries.
            Me.InvokeAsync("getCartElements", New Object() {PagedCartElementsRequest_1}, Me.getCartElementsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCartElementsOperationCompleted(ByVal arg As Object)
            ' As in the other handlers, the hidden event field is tested so that no args object is
            ' built when no one listens.
            If (Not (Me.getCartElementsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCartElementsCompleted(Me, New getCartElementsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getCartItem(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> CartItem
            ' Sends the string argument and blocks for the reply. Invoke throws on transport
            ' failure or SOAP fault, so no CartItem is returned in those cases.
            Dim results() As Object = Me.Invoke("getCartItem", New Object() {String_1})
            ' CType converts the deserialized element. If the server returns a different type,
            ' this line throws InvalidCastException.
            Return CType(results(0),CartItem)
        End Function
        
        '''<remarks/>
        Public Function BegingetCartItem(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts getCartItem asynchronously. Completion is reported through callback, or by
            ' polling or waiting on the returned handle.
            Return Me.BeginInvoke("getCartItem", New Object() {String_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetCartItem(ByVal asyncResult As System.IAsyncResult) As CartItem
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Matches BegingetCartItem; the result cast here is to CartItem.
            Return CType(results(0),CartItem)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCartItemAsync(ByVal String_1 As String)
            Me.getCartItemAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCartItemAsync(ByVal String_1 As String, ByVal userState As Object)
            ' The getCartItem completion delegate is created on first use only and reused
            ' afterwards.
            If (Me.getCartItemOperationCompleted Is Nothing) Then
                Me.getCartItemOperationCompleted = AddressOf Me.OngetCartItemOperationCompleted
            End If
            ' The operation name, the one-element argument array and the cached callback are
            ' handed to the base. The call runs in the background and reports back through
            ' OngetCartItemOperationCompleted.
            Me.InvokeAsync("getCartItem", New Object() {String_1}, Me.getCartItemOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCartItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCartItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw completion data to getCartItemCompleted subscribers, with this
                ' instance as sender.
                RaiseEvent getCartItemCompleted(Me, New getCartItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getCartPreferences(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> CartPreferences
            ' Blocks while the string argument is sent to getCartPreferences. The first returned
            ' element is the CartPreferences result.
            Dim results() As Object = Me.Invoke("getCartPreferences", New Object() {String_1})
            Return CType(results(0),CartPreferences)
        End Function
        
        '''<remarks/>
        Public Function BegingetCartPreferences(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the getCartPreferences pair. The returned IAsyncResult must later be
            ' passed to EndgetCartPreferences.
            Return Me.BeginInvoke("getCartPreferences", New Object() {String_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetCartPreferences(ByVal asyncResult As System.IAsyncResult) As CartPreferences
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' An error from the call is rethrown by EndInvoke, so this cast runs only on success.
            Return CType(results(0),CartPreferences)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCartPreferencesAsync(ByVal String_1 As String)
            Me.getCartPreferencesAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCartPreferencesAsync(ByVal String_1 As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate, the same as for the other operations.
            If (Me.getCartPreferencesOperationCompleted Is Nothing) Then
                Me.getCartPreferencesOperationCompleted = AddressOf Me.OngetCartPreferencesOperationCompleted
            End If
            ' Returns immediately; the outcome arrives as getCartPreferencesCompleted.
            Me.InvokeAsync("getCartPreferences", New Object() {String_1}, Me.getCartPreferencesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCartPreferencesOperationCompleted(ByVal arg As Object)
            ' Handlers must subscribe before the Async call returns a reply, since this check runs
            ' once when the reply arrives.
            If (Not (Me.getCartPreferencesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCartPreferencesCompleted(Me, New getCartPreferencesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getContact(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Contact
            ' Sends the string argument and returns the Contact read from the "result" element,
            ' blocking meanwhile.
            Dim results() As Object = Me.Invoke("getContact", New Object() {String_1})
            Return CType(results(0),Contact)
        End Function
        
        '''<remarks/>
        Public Function BegingetContact(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of getContact. Only EndgetContact should consume the returned
            ' handle.
            Return Me.BeginInvoke("getContact", New Object() {String_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetContact(ByVal asyncResult As System.IAsyncResult) As Contact
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Both getContact and getContactByUniqueDefinedValue return Contact, so this cast
            ' cannot detect a handle taken from the other operation's Begin call. Keeping each
            ' Begin matched with its own End is left to the caller.
            Return CType(results(0),Contact)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getContactAsync(ByVal String_1 As String)
            Me.getContactAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getContactAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.getContactOperationCompleted Is Nothing) Then
                Me.getContactOperationCompleted = AddressOf Me.OngetContactOperationCompleted
            End If
            ' The string is sent as the single element of the argument array, together with the
            ' cached completion delegate.
            Me.InvokeAsync("getContact", New Object() {String_1}, Me.getContactOperationCompleted, userState)
        End Sub
        
        Private Sub OngetContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.getContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises getContactCompleted with this instance as sender and the raw results
                ' wrapped in typed args.
                RaiseEvent getContactCompleted(Me, New getContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getContactByUniqueDefinedValue(ByVal DefinedValue_1 As DefinedValue) As <System.Xml.Serialization.SoapElementAttribute("result")> Contact
            ' Unlike getContact, the lookup value here is a DefinedValue object, which is
            ' serialized as the single parameter. The reply is still a single Contact.
            Dim results() As Object = Me.Invoke("getContactByUniqueDefinedValue", New Object() {DefinedValue_1})
            Return CType(results(0),Contact)
        End Function
        
        '''<remarks/>
        Public Function BegingetContactByUniqueDefinedValue(ByVal DefinedValue_1 As DefinedValue, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of the DefinedValue lookup. asyncState is carried through for the
            ' caller's own use.
            Return Me.BeginInvoke("getContactByUniqueDefinedValue", New Object() {DefinedValue_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetContactByUniqueDefinedValue(ByVal asyncResult As System.IAsyncResult) As Contact
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows any failure; on success, the first element is cast to Contact.
            Return CType(results(0),Contact)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getContactByUniqueDefinedValueAsync(ByVal DefinedValue_1 As DefinedValue)
            Me.getContactByUniqueDefinedValueAsync(DefinedValue_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getContactByUniqueDefinedValueAsync(ByVal DefinedValue_1 As DefinedValue, ByVal userState As Object)
            If (Me.getContactByUniqueDefinedValueOperationCompleted Is Nothing) Then
                Me.getContactByUniqueDefinedValueOperationCompleted = AddressOf Me.OngetContactByUniqueDefinedValueOperationCompleted
            End If
            ' The DefinedValue is wrapped in a one-element array and the call is queued without
            ' blocking.
            Me.InvokeAsync("getContactByUniqueDefinedValue", New Object() {DefinedValue_1}, Me.getContactByUniqueDefinedValueOperationCompleted, userState)
        End Sub
        
        Private Sub OngetContactByUniqueDefinedValueOperationCompleted(ByVal arg As Object)
            If (Not (Me.getContactByUniqueDefinedValueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No args object is built unless the hidden event field shows at least one
                ' subscriber.
                RaiseEvent getContactByUniqueDefinedValueCompleted(Me, New getContactByUniqueDefinedValueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getContactRef(ByVal DefinedValue_1 As DefinedValue) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Takes a DefinedValue and returns a plain String rather than an object.
            Dim results() As Object = Me.Invoke("getContactRef", New Object() {DefinedValue_1})
            ' CType of Nothing to String yields Nothing. An absent result therefore comes back as
            ' Nothing, not as an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegingetContactRef(ByVal DefinedValue_1 As DefinedValue, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of getContactRef. The request is identical to the synchronous form.
            Return Me.BeginInvoke("getContactRef", New Object() {DefinedValue_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetContactRef(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same String conversion as the synchronous call, applied to the array returned by
            ' EndInvoke.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getContactRefAsync(ByVal DefinedValue_1 As DefinedValue)
            Me.getContactRefAsync(DefinedValue_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getContactRefAsync(ByVal DefinedValue_1 As DefinedValue, ByVal userState As Object)
            If (Me.getContactRefOperationCompleted Is Nothing) Then
                Me.getContactRefOperationCompleted = AddressOf Me.OngetContactRefOperationCompleted
            End If
            ' Starts getContactRef in the background. The String result reaches handlers through
            ' getContactRefCompletedEventArgs.
            Me.InvokeAsync("getContactRef", New Object() {DefinedValue_1}, Me.getContactRefOperationCompleted, userState)
        End Sub
        
        Private Sub OngetContactRefOperationCompleted(ByVal arg As Object)
            If (Not (Me.getContactRefCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getContactRefCompleted(Me, New getContactRefCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getDeclaration(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Declaration
            ' Sends one string and blocks for a Declaration result.
            Dim results() As Object = Me.Invoke("getDeclaration", New Object() {String_1})
            Return CType(results(0),Declaration)
        End Function
        
        '''<remarks/>
        Public Function BegingetDeclaration(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start. Exceptions are deferred until EndgetDeclaration.
            Return Me.BeginInvoke("getDeclaration", New Object() {String_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetDeclaration(ByVal asyncResult As System.IAsyncResult) As Declaration
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Cast of the first element to Declaration after EndInvoke completes or rethrows.
            Return CType(results(0),Declaration)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDeclarationAsync(ByVal String_1 As String)
            Me.getDeclarationAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDeclarationAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.getDeclarationOperationCompleted Is Nothing) Then
                Me.getDeclarationOperationCompleted = AddressOf Me.OngetDeclarationOperationCompleted
            End If
            ' The one-element argument array and the cached delegate are passed together, so the
            ' call completes through OngetDeclarationOperationCompleted.
            Me.InvokeAsync("getDeclaration", New Object() {String_1}, Me.getDeclarationOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDeclarationOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDeclarationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Error and Cancelled through, so handlers must test them before reading
                ' the result.
                RaiseEvent getDeclarationCompleted(Me, New getDeclarationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getDefinedField(ByVal String_1 As String, ByVal boolean_2 As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> DefinedField
            ' Two parameters, sent in array order. For example, ("abc", True) becomes a
            ' two-element array with "abc" at index 0 and True at index 1. Swapping them would
            ' misbind the operation's parameters.
            Dim results() As Object = Me.Invoke("getDefinedField", New Object() {String_1, boolean_2})
            Return CType(results(0),DefinedField)
        End Function
        
        '''<remarks/>
        Public Function BegingetDefinedField(ByVal String_1 As String, ByVal boolean_2 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Must build the same two-element array, in the same order, as the synchronous call.
            Return Me.BeginInvoke("getDefinedField", New Object() {String_1, boolean_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetDefinedField(ByVal asyncResult As System.IAsyncResult) As DefinedField
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the DefinedField from index 0 of the reply array.
            Return CType(results(0),DefinedField)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDefinedFieldAsync(ByVal String_1 As String, ByVal boolean_2 As Boolean)
            ' Forwards both arguments unchanged, adding Nothing as userState.
            Me.getDefinedFieldAsync(String_1, boolean_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDefinedFieldAsync(ByVal String_1 As String, ByVal boolean_2 As Boolean, ByVal userState As Object)
            If (Me.getDefinedFieldOperationCompleted Is Nothing) Then
                Me.getDefinedFieldOperationCompleted = AddressOf Me.OngetDefinedFieldOperationCompleted
            End If
            ' Both arguments keep their positions in the array sent with the asynchronous request.
            Me.InvokeAsync("getDefinedField", New Object() {String_1, boolean_2}, Me.getDefinedFieldOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDefinedFieldOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDefinedFieldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDefinedFieldCompleted(Me, New getDefinedFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getDefinedFields(ByVal PagedDefinedFieldsRequest_1 As PagedDefinedFieldsRequest) As <System.Xml.Serialization.SoapElementAttribute("result")> PagedDefinedFieldsResponse
            ' A single PagedDefinedFieldsRequest carries all query inputs. The reply is one
            ' PagedDefinedFieldsResponse holding the page.
            Dim results() As Object = Me.Invoke("getDefinedFields", New Object() {PagedDefinedFieldsRequest_1})
            Return CType(results(0),PagedDefinedFieldsResponse)
        End Function
        
        '''<remarks/>
        Public Function BegingetDefinedFields(ByVal PagedDefinedFieldsRequest_1 As PagedDefinedFieldsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start with the request object wrapped in a one-element array.
            Return Me.BeginInvoke("getDefinedFields", New Object() {PagedDefinedFieldsRequest_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetDefinedFields(ByVal asyncResult As System.IAsyncResult) As PagedDefinedFieldsResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Cast to PagedDefinedFieldsResponse after EndInvoke has succeeded.
            Return CType(results(0),PagedDefinedFieldsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDefinedFieldsAsync(ByVal PagedDefinedFieldsRequest_1 As PagedDefinedFieldsRequest)
            Me.getDefinedFieldsAsync(PagedDefinedFieldsRequest_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDefinedFieldsAsync(ByVal PagedDefinedFieldsRequest_1 As PagedDefinedFieldsRequest, ByVal userState As Object)
            If (Me.getDefinedFieldsOperationCompleted Is Nothing) Then
                Me.getDefinedFieldsOperationCompleted = AddressOf Me.OngetDefinedFieldsOperationCompleted
            End If
            ' Queues the paged request. Several pages may be pending at once, distinguished by
            ' their userState values.
            Me.InvokeAsync("getDefinedFields", New Object() {PagedDefinedFieldsRequest_1}, Me.getDefinedFieldsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDefinedFieldsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDefinedFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDefinedFieldsCompleted(Me, New getDefinedFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getDisbursement(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Disbursement
            ' Sends one string and blocks until the Disbursement reply is parsed.
            Dim results() As Object = Me.Invoke("getDisbursement", New Object() {String_1})
            Return CType(results(0),Disbursement)
        End Function
        
        '''<remarks/>
        Public Function BegingetDisbursement(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form. The returned handle belongs only to EndgetDisbursement.
            Return Me.BeginInvoke("getDisbursement", New Object() {String_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetDisbursement(ByVal asyncResult As System.IAsyncResult) As Disbursement
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Cast to Disbursement; errors were already rethrown by EndInvoke.
            Return CType(results(0),Disbursement)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDisbursementAsync(ByVal String_1 As String)
            Me.getDisbursementAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDisbursementAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.getDisbursementOperationCompleted Is Nothing) Then
                Me.getDisbursementOperationCompleted = AddressOf Me.OngetDisbursementOperationCompleted
            End If
            ' Starts getDisbursement in the background using the cached completion delegate.
            Me.InvokeAsync("getDisbursement", New Object() {String_1}, Me.getDisbursementOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDisbursementOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDisbursementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDisbursementCompleted(Me, New getDisbursementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getDonorLoginAccount(ByVal String_1 As String, ByVal String_2 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Account
            ' Two strings are sent with String_1 at index 0 and String_2 at index 1. Their order
            ' must match the attributed method's parameter order.
            Dim results() As Object = Me.Invoke("getDonorLoginAccount", New Object() {String_1, String_2})
            Return CType(results(0),Account)
        End Function
        
        '''<remarks/>
        Public Function BegingetDonorLoginAccount(ByVal String_1 As String, ByVal String_2 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the two-element array in the same order as the synchronous call.
            Return Me.BeginInvoke("getDonorLoginAccount", New Object() {String_1, String_2}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetDonorLoginAccount(ByVal asyncResult As System.IAsyncResult) As Account
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The first element is cast to Account.
            Return CType(results(0),Account)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDonorLoginAccountAsync(ByVal String_1 As String, ByVal String_2 As String)
            ' Forwards both strings unchanged, with userState Nothing.
            Me.getDonorLoginAccountAsync(String_1, String_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDonorLoginAccountAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal userState As Object)
            If (Me.getDonorLoginAccountOperationCompleted Is Nothing) Then
                Me.getDonorLoginAccountOperationCompleted = AddressOf Me.OngetDonorLoginAccountOperationCompleted
            End If
            ' Both strings are sent in order with the cached callback. The Account arrives through
            ' getDonorLoginAccountCompleted.
            Me.InvokeAsync("getDonorLoginAccount", New Object() {String_1, String_2}, Me.getDonorLoginAccountOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDonorLoginAccountOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDonorLoginAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDonorLoginAccountCompleted(Me, New getDonorLoginAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getDonorLoginPreferences() As <System.Xml.Serialization.SoapElementAttribute("result")> DonorLoginPreferences
            ' New Object(-1) {} has upper bound -1 and so length 0, which means the operation is
            ' invoked with no parameters at all.
            Dim results() As Object = Me.Invoke("getDonorLoginPreferences", New Object(-1) {})
            Return CType(results(0),DonorLoginPreferences)
        End Function
        
        '''<remarks/>
        Public Function BegingetDonorLoginPreferences(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same empty argument array. Only the callback and the state vary between
            ' calls.
            Return Me.BeginInvoke("getDonorLoginPreferences", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetDonorLoginPreferences(ByVal asyncResult As System.IAsyncResult) As DonorLoginPreferences
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply still puts its return value at index 0, so the cast works the same way as
            ' for operations that take arguments.
            Return CType(results(0),DonorLoginPreferences)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDonorLoginPreferencesAsync()
            ' The parameterless operation still accepts a userState. This overload supplies
            ' Nothing for it.
            Me.getDonorLoginPreferencesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDonorLoginPreferencesAsync(ByVal userState As Object)
            If (Me.getDonorLoginPreferencesOperationCompleted Is Nothing) Then
                Me.getDonorLoginPreferencesOperationCompleted = AddressOf Me.OngetDonorLoginPreferencesOperationCompleted
            End If
            ' Sends the empty argument array with the cached callback.
            Me.InvokeAsync("getDonorLoginPreferences", New Object(-1) {}, Me.getDonorLoginPreferencesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDonorLoginPreferencesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDonorLoginPreferencesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDonorLoginPreferencesCompleted(Me, New getDonorLoginPreferencesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getDuplicateAccount(ByVal DuplicateAccountSearch_1 As DuplicateAccountSearch) As <System.Xml.Serialization.SoapElementAttribute("result")> Account
            ' A DuplicateAccountSearch object holds the search criteria, and the reply is a single
            ' Account.
            Dim results() As Object = Me.Invoke("getDuplicateAccount", New Object() {DuplicateAccountSearch_1})
            Return CType(results(0),Account)
        End Function
        
        '''<remarks/>
        Public Function BegingetDuplicateAccount(ByVal DuplicateAccountSearch_1 As DuplicateAccountSearch, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the duplicate search. Completion is signalled through callback
            ' or the returned handle.
            Return Me.BeginInvoke("getDuplicateAccount", New Object() {DuplicateAccountSearch_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetDuplicateAccount(ByVal asyncResult As System.IAsyncResult) As Account
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' getDonorLoginAccount also returns Account, so this cast would not reject a handle
            ' from that operation's Begin call. Each End call must receive its own Begin handle.
            Return CType(results(0),Account)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDuplicateAccountAsync(ByVal DuplicateAccountSearch_1 As DuplicateAccountSearch)
            ' Forwards the search with userState Nothing.
            Me.getDuplicateAccountAsync(DuplicateAccountSearch_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDuplicateAccountAsync(ByVal DuplicateAccountSearch_1 As DuplicateAccountSearch, ByVal userState As Object)
            If (Me.getDuplicateAccountOperationCompleted Is Nothing) Then
                Me.getDuplicateAccountOperationCompleted = AddressOf Me.OngetDuplicateAccountOperationCompleted
            End If
            ' Queues the search with the cached getDuplicateAccount delegate, so the result
            ' arrives through getDuplicateAccountCompleted.
            Me.InvokeAsync("getDuplicateAccount", New Object() {DuplicateAccountSearch_1}, Me.getDuplicateAccountOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDuplicateAccountOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDuplicateAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results and status, then raises the event with this instance as
                ' sender.
                RaiseEvent getDuplicateAccountCompleted(Me, New getDuplicateAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
