' Client-side proxy members that send SOAP RPC requests to a remote service, one group per remote
' operation: entity role, journal entries and summary, privacy and organization preferences, paged
' cart, field, journal, query and relationship results, notes, and Outlook integration data. Each
' operation can be called three ways: a blocking call through Invoke, a Begin/End pair over
' BeginInvoke and EndInvoke, or a pair of Async overloads over InvokeAsync that report back
' through a per-operation completion callback. Within an operation, every path passes the same
' operation name string, and the base SoapHttpClientProtocol uses it to find the attributed
' synchronous method and its serialization settings. That makes the blocking method the single
' description of each operation's wire format. Across calls, the only state these members keep is
' a lazily created completion delegate per operation and the subscribers of each Completed event.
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
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getMyEntityRole() As <System.Xml.Serialization.SoapElementAttribute("result")> EntityRole
            ' Invoke serializes the arguments, posts the request and blocks until the response is
            ' parsed, then returns the output values as an array whose element 0 is the return
            ' value. The string must equal this method's own name, because Invoke looks up the
            ' SoapRpcMethod and SoapElement attributes on the method of that name; renaming one
            ' without the other breaks the blocking, Begin/End and Async paths alike. New
            ' Object(-1) {} declares an upper bound of -1, which gives a zero-length array and
            ' matches the empty parameter list.
            Dim results() As Object = Me.Invoke("getMyEntityRole", New Object(-1) {})
            ' If the response carried no value, results(0) is Nothing and the function returns
            ' Nothing; a value of an unrelated type raises InvalidCastException here. A SOAP fault
            ' never reaches this line, because Invoke throws it as a SoapException first.
            Return CType(results(0),EntityRole)
        End Function
        
        '''<remarks/>
        Public Function BegingetMyEntityRole(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns the IAsyncResult that the
            ' caller later hands to EndgetMyEntityRole. If a callback is given, it runs when the
            ' response arrives, and asyncState comes back unchanged through
            ' IAsyncResult.AsyncState.
            Return Me.BeginInvoke("getMyEntityRole", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetMyEntityRole(ByVal asyncResult As System.IAsyncResult) As EntityRole
            ' EndInvoke blocks until the request begun by BegingetMyEntityRole finishes, then
            ' rethrows any transport or SOAP fault from it, so errors on the Begin/End path
            ' surface here and not at Begin time.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),EntityRole)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getMyEntityRoleAsync()
            ' Passes Nothing as userState, so Completed handlers cannot tell apart calls started
            ' through this overload by their UserState.
            Me.getMyEntityRoleAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getMyEntityRoleAsync(ByVal userState As Object)
            ' The delegate is created on first use and kept in the field, so later calls on the
            ' same proxy instance reuse one callback instead of allocating a new delegate each
            ' time.
            If (Me.getMyEntityRoleOperationCompleted Is Nothing) Then
                Me.getMyEntityRoleOperationCompleted = AddressOf Me.OngetMyEntityRoleOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call ends, it calls the callback with an
            ' InvokeCompletedEventArgs holding the results array, any error, the cancellation flag
            ' and the userState. The callback is posted through the synchronization context
            ' captured at the start, for example a Windows Forms UI thread.
            Me.InvokeAsync("getMyEntityRole", New Object(-1) {}, Me.getMyEntityRoleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished getMyEntityRoleAsync call, whether it succeeded, failed or
        ''' was cancelled. It only relays the outcome and handles no errors itself.
        ''' </summary>
        Private Sub OngetMyEntityRoleOperationCompleted(ByVal arg As Object)
            ' getMyEntityRoleCompletedEvent is the hidden delegate field Visual Basic generates
            ' for the getMyEntityRoleCompleted event. When no handler is attached the check skips
            ' building event arguments, and the outcome of the call, including any error, is
            ' dropped silently.
            If (Not (Me.getMyEntityRoleCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs typed as Object, and
                ' this cast relies on that to reach Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are forwarded unchanged, so subscribers see exactly what
                ' InvokeAsync recorded. A failure arrives in Error and a cancellation in the
                ' Cancelled flag, not as a thrown exception.
                RaiseEvent getMyEntityRoleCompleted(Me, New getMyEntityRoleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getMyJournalEntries() As <System.Xml.Serialization.SoapElementAttribute("result")> Object()
            ' Unlike the typed operations, this one declares its result as Object(). Each element
            ' is whatever the SOAP deserializer produced for that array item, so callers must test
            ' element types themselves.
            Dim results() As Object = Me.Invoke("getMyJournalEntries", New Object(-1) {})
            ' Reference-type arrays convert covariantly, so this cast accepts any deserialized
            ' array of class instances and checks nothing about the individual elements.
            Return CType(results(0),Object())
        End Function
        
        '''<remarks/>
        Public Function BegingetMyJournalEntries(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult belongs to this operation and must be passed only to
            ' EndgetMyJournalEntries, which reads element 0 of that operation's results.
            Return Me.BeginInvoke("getMyJournalEntries", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetMyJournalEntries(ByVal asyncResult As System.IAsyncResult) As Object()
            ' Blocks the calling thread if the request has not finished yet, so calling this
            ' straight after Begin gives no gain over the synchronous getMyJournalEntries.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Object())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getMyJournalEntriesAsync()
            ' Same as the parameterless overloads of the other operations: userState is Nothing,
            ' and all completions look alike to subscribers.
            Me.getMyJournalEntriesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getMyJournalEntriesAsync(ByVal userState As Object)
            ' The field is separate from the other operations' completion fields, so each
            ' operation routes its completions only to its own handler and its own event.
            If (Me.getMyJournalEntriesOperationCompleted Is Nothing) Then
                Me.getMyJournalEntriesOperationCompleted = AddressOf Me.OngetMyJournalEntriesOperationCompleted
            End If
            ' Raises no exception for service faults; those arrive later in the Error property of
            ' getMyJournalEntriesCompleted.
            Me.InvokeAsync("getMyJournalEntries", New Object(-1) {}, Me.getMyJournalEntriesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMyJournalEntriesOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a finished call leaves no trace, because nothing else here reads
            ' or keeps its results.
            If (Not (Me.getMyJournalEntriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMyJournalEntriesCompleted(Me, New getMyJournalEntriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getMyJournalSummary() As <System.Xml.Serialization.SoapElementAttribute("result")> JournalSummary
            ' The operation takes no arguments, so the summary returned depends only on what the
            ' service decides for this request and the caller has no parameter to narrow it.
            Dim results() As Object = Me.Invoke("getMyJournalSummary", New Object(-1) {})
            ' A reply of another type raises InvalidCastException, and an empty result gives
            ' Nothing, which callers must check before reading summary fields.
            Return CType(results(0),JournalSummary)
        End Function
        
        '''<remarks/>
        Public Function BegingetMyJournalSummary(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin and End must be called on the same proxy instance, because the IAsyncResult is
            ' produced and consumed by that instance's BeginInvoke and EndInvoke.
            Return Me.BeginInvoke("getMyJournalSummary", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetMyJournalSummary(ByVal asyncResult As System.IAsyncResult) As JournalSummary
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),JournalSummary)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getMyJournalSummaryAsync()
            ' Convenience overload that delegates to the userState version, so both overloads
            ' share one completion path.
            Me.getMyJournalSummaryAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getMyJournalSummaryAsync(ByVal userState As Object)
            ' The check and the assignment are not synchronized. If two threads start their first
            ' call at once, each may create a delegate, and either one works, since both point to
            ' the same handler.
            If (Me.getMyJournalSummaryOperationCompleted Is Nothing) Then
                Me.getMyJournalSummaryOperationCompleted = AddressOf Me.OngetMyJournalSummaryOperationCompleted
            End If
            Me.InvokeAsync("getMyJournalSummary", New Object(-1) {}, Me.getMyJournalSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMyJournalSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMyJournalSummaryCompletedEvent) Is Nothing) Then
                ' arg comes from InvokeAsync, so its UserState is the object given to
                ' getMyJournalSummaryAsync, or Nothing from the parameterless overload.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMyJournalSummaryCompleted(Me, New getMyJournalSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getMyPrivacyPreferences() As <System.Xml.Serialization.SoapElementAttribute("result")> PrivacyPreferences
            ' The RPC request and response namespaces are fixed by the attribute above, so a
            ' service answering in another namespace will not bind to this result.
            Dim results() As Object = Me.Invoke("getMyPrivacyPreferences", New Object(-1) {})
            Return CType(results(0),PrivacyPreferences)
        End Function
        
        '''<remarks/>
        Public Function BegingetMyPrivacyPreferences(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The SOAPAction given in the attribute is empty, so the request is routed by the RPC
            ' element name and namespace and not by an action header.
            Return Me.BeginInvoke("getMyPrivacyPreferences", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetMyPrivacyPreferences(ByVal asyncResult As System.IAsyncResult) As PrivacyPreferences
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Like the other End methods, this returns Nothing when the response has no value and
            ' throws on a fault or a type mismatch.
            Return CType(results(0),PrivacyPreferences)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getMyPrivacyPreferencesAsync()
            ' A call through this overload cannot be picked out by UserState when the Completed
            ' event fires.
            Me.getMyPrivacyPreferencesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getMyPrivacyPreferencesAsync(ByVal userState As Object)
            ' The stored delegate is bound to this proxy instance with AddressOf Me, so
            ' completions always go back to the instance that started the call.
            If (Me.getMyPrivacyPreferencesOperationCompleted Is Nothing) Then
                Me.getMyPrivacyPreferencesOperationCompleted = AddressOf Me.OngetMyPrivacyPreferencesOperationCompleted
            End If
            ' Several calls may be in flight on one proxy. Each completion raises
            ' getMyPrivacyPreferencesCompleted separately, and only userState tells them apart.
            Me.InvokeAsync("getMyPrivacyPreferences", New Object(-1) {}, Me.getMyPrivacyPreferencesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMyPrivacyPreferencesOperationCompleted(ByVal arg As Object)
            ' Subscribers attached after the call started still receive its completion, because
            ' this check runs only when the call ends.
            If (Not (Me.getMyPrivacyPreferencesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMyPrivacyPreferencesCompleted(Me, New getMyPrivacyPreferencesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getNextCartElements() As <System.Xml.Serialization.SoapElementAttribute("result")> PagedCartElementsResponse
            ' No page position is sent, since the parameter array is empty; which page comes back
            ' is not set by anything in this call's arguments.
            Dim results() As Object = Me.Invoke("getNextCartElements", New Object(-1) {})
            ' The typed paged response is returned as deserialized. This method keeps no page
            ' counter or cursor, so repeated calls just repeat the same request.
            Return CType(results(0),PagedCartElementsResponse)
        End Function
        
        '''<remarks/>
        Public Function BegingetNextCartElements(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Overlapping Begin calls for paged results each send the same empty request, and
            ' nothing here orders their replies.
            Return Me.BeginInvoke("getNextCartElements", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetNextCartElements(ByVal asyncResult As System.IAsyncResult) As PagedCartElementsResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast expects a PagedCartElementsResponse. A fault raised by the service throws
            ' from EndInvoke before this line runs.
            Return CType(results(0),PagedCartElementsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getNextCartElementsAsync()
            Me.getNextCartElementsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getNextCartElementsAsync(ByVal userState As Object)
            ' Lazy delegate setup as for the other operations, kept in a field used only by
            ' getNextCartElements.
            If (Me.getNextCartElementsOperationCompleted Is Nothing) Then
                Me.getNextCartElementsOperationCompleted = AddressOf Me.OngetNextCartElementsOperationCompleted
            End If
            Me.InvokeAsync("getNextCartElements", New Object(-1) {}, Me.getNextCartElementsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetNextCartElementsOperationCompleted(ByVal arg As Object)
            ' The event field is read each time a call finishes, so handlers added or removed
            ' between calls take effect at once.
            If (Not (Me.getNextCartElementsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getNextCartElementsCompleted(Me, New getNextCartElementsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getNextDefinedFields() As <System.Xml.Serialization.SoapElementAttribute("result")> PagedDefinedFieldsResponse
            ' Sends an empty RPC request for the next block of defined fields. The result element
            ' is mapped by the SoapElement name "result" on the return value.
            Dim results() As Object = Me.Invoke("getNextDefinedFields", New Object(-1) {})
            Return CType(results(0),PagedDefinedFieldsResponse)
        End Function
        
        '''<remarks/>
        Public Function BegingetNextDefinedFields(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getNextDefinedFields", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetNextDefinedFields(ByVal asyncResult As System.IAsyncResult) As PagedDefinedFieldsResponse
            ' Rethrows faults from the asynchronous request, so a caller using Begin/End must wrap
            ' this call and not the Begin call to catch service errors.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),PagedDefinedFieldsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getNextDefinedFieldsAsync()
            Me.getNextDefinedFieldsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getNextDefinedFieldsAsync(ByVal userState As Object)
            ' Without this assignment, InvokeAsync would not route completion to
            ' OngetNextDefinedFieldsOperationCompleted, and getNextDefinedFieldsCompleted would
            ' never fire.
            If (Me.getNextDefinedFieldsOperationCompleted Is Nothing) Then
                Me.getNextDefinedFieldsOperationCompleted = AddressOf Me.OngetNextDefinedFieldsOperationCompleted
            End If
            Me.InvokeAsync("getNextDefinedFields", New Object(-1) {}, Me.getNextDefinedFieldsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetNextDefinedFieldsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getNextDefinedFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getNextDefinedFieldsCompleted(Me, New getNextDefinedFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getNextJournalEntries() As <System.Xml.Serialization.SoapElementAttribute("result")> PagedJournalEntriesResponse
            ' Journal entries here come back as a PagedJournalEntriesResponse, unlike
            ' getMyJournalEntries, which returns an untyped Object() array.
            Dim results() As Object = Me.Invoke("getNextJournalEntries", New Object(-1) {})
            Return CType(results(0),PagedJournalEntriesResponse)
        End Function
        
        '''<remarks/>
        Public Function BegingetNextJournalEntries(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getNextJournalEntries", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetNextJournalEntries(ByVal asyncResult As System.IAsyncResult) As PagedJournalEntriesResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),PagedJournalEntriesResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getNextJournalEntriesAsync()
            Me.getNextJournalEntriesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getNextJournalEntriesAsync(ByVal userState As Object)
            ' Shared by both getNextJournalEntriesAsync overloads, since the parameterless one
            ' forwards with Nothing.
            If (Me.getNextJournalEntriesOperationCompleted Is Nothing) Then
                Me.getNextJournalEntriesOperationCompleted = AddressOf Me.OngetNextJournalEntriesOperationCompleted
            End If
            Me.InvokeAsync("getNextJournalEntries", New Object(-1) {}, Me.getNextJournalEntriesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetNextJournalEntriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getNextJournalEntriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getNextJournalEntriesCompleted(Me, New getNextJournalEntriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getNextQueryResults() As <System.Xml.Serialization.SoapElementAttribute("result")> PagedQueryResultsResponse
            ' Requests the next query results with no arguments, so the query they belong to is
            ' not named in this request.
            Dim results() As Object = Me.Invoke("getNextQueryResults", New Object(-1) {})
            Return CType(results(0),PagedQueryResultsResponse)
        End Function
        
        '''<remarks/>
        Public Function BegingetNextQueryResults(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getNextQueryResults", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetNextQueryResults(ByVal asyncResult As System.IAsyncResult) As PagedQueryResultsResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If the reply is not a PagedQueryResultsResponse, the cast throws
            ' InvalidCastException on the thread that calls End.
            Return CType(results(0),PagedQueryResultsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getNextQueryResultsAsync()
            Me.getNextQueryResultsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getNextQueryResultsAsync(ByVal userState As Object)
            If (Me.getNextQueryResultsOperationCompleted Is Nothing) Then
                Me.getNextQueryResultsOperationCompleted = AddressOf Me.OngetNextQueryResultsOperationCompleted
            End If
            Me.InvokeAsync("getNextQueryResults", New Object(-1) {}, Me.getNextQueryResultsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetNextQueryResultsOperationCompleted(ByVal arg As Object)
            ' No subscriber means the paged query result of this call is discarded.
            If (Not (Me.getNextQueryResultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getNextQueryResultsCompleted(Me, New getNextQueryResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getNextRelationships() As <System.Xml.Serialization.SoapElementAttribute("result")> PagedRelationshipsResponse
            ' Follows the same empty-argument paged pattern as the other getNext operations,
            ' returning a PagedRelationshipsResponse.
            Dim results() As Object = Me.Invoke("getNextRelationships", New Object(-1) {})
            Return CType(results(0),PagedRelationshipsResponse)
        End Function
        
        '''<remarks/>
        Public Function BegingetNextRelationships(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getNextRelationships", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetNextRelationships(ByVal asyncResult As System.IAsyncResult) As PagedRelationshipsResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),PagedRelationshipsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getNextRelationshipsAsync()
            Me.getNextRelationshipsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getNextRelationshipsAsync(ByVal userState As Object)
            ' As for each operation, the handler delegate is created on first use and reused on
            ' every later call of this operation.
            If (Me.getNextRelationshipsOperationCompleted Is Nothing) Then
                Me.getNextRelationshipsOperationCompleted = AddressOf Me.OngetNextRelationshipsOperationCompleted
            End If
            Me.InvokeAsync("getNextRelationships", New Object(-1) {}, Me.getNextRelationshipsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetNextRelationshipsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getNextRelationshipsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getNextRelationshipsCompleted(Me, New getNextRelationshipsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getNote(ByVal String_1 As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Note
            ' Parameters travel as a positional array that Invoke maps onto this method's
            ' parameter list. A one-element array holds String_1, and the slot stays present even
            ' when String_1 is Nothing.
            Dim results() As Object = Me.Invoke("getNote", New Object() {String_1})
            Return CType(results(0),Note)
        End Function
        
        '''<remarks/>
        Public Function BegingetNote(ByVal String_1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array is built the same way as in the blocking call, so the same
            ' serialization applies on the Begin/End path.
            Return Me.BeginInvoke("getNote", New Object() {String_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetNote(ByVal asyncResult As System.IAsyncResult) As Note
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Note)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getNoteAsync(ByVal String_1 As String)
            ' Forwards String_1 unchanged with a Nothing userState.
            Me.getNoteAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getNoteAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.getNoteOperationCompleted Is Nothing) Then
                Me.getNoteOperationCompleted = AddressOf Me.OngetNoteOperationCompleted
            End If
            ' String_1 is captured in the argument array when the call starts, so later changes to
            ' the caller's variable do not affect the request.
            Me.InvokeAsync("getNote", New Object() {String_1}, Me.getNoteOperationCompleted, userState)
        End Sub
        
        Private Sub OngetNoteOperationCompleted(ByVal arg As Object)
            If (Not (Me.getNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises getNoteCompleted with the same results array layout as Invoke, where
                ' element 0 holds the Note.
                RaiseEvent getNoteCompleted(Me, New getNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getNoteByUniqueDefinedValue(ByVal DefinedValue_1 As DefinedValue) As <System.Xml.Serialization.SoapElementAttribute("result")> Note
            ' Sends a DefinedValue object and not a plain key. It is serialized as a SOAP-encoded
            ' value under the operation's request namespace, and the service returns the matching
            ' Note.
            Dim results() As Object = Me.Invoke("getNoteByUniqueDefinedValue", New Object() {DefinedValue_1})
            Return CType(results(0),Note)
        End Function
        
        '''<remarks/>
        Public Function BegingetNoteByUniqueDefinedValue(ByVal DefinedValue_1 As DefinedValue, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin path for the lookup by defined value. The object is placed in the argument
            ' array, so it should not be changed until the request has been sent.
            Return Me.BeginInvoke("getNoteByUniqueDefinedValue", New Object() {DefinedValue_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetNoteByUniqueDefinedValue(ByVal asyncResult As System.IAsyncResult) As Note
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns Nothing when the service answers with no Note, so callers must handle an
            ' empty result apart from a fault.
            Return CType(results(0),Note)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getNoteByUniqueDefinedValueAsync(ByVal DefinedValue_1 As DefinedValue)
            Me.getNoteByUniqueDefinedValueAsync(DefinedValue_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getNoteByUniqueDefinedValueAsync(ByVal DefinedValue_1 As DefinedValue, ByVal userState As Object)
            If (Me.getNoteByUniqueDefinedValueOperationCompleted Is Nothing) Then
                Me.getNoteByUniqueDefinedValueOperationCompleted = AddressOf Me.OngetNoteByUniqueDefinedValueOperationCompleted
            End If
            ' The same DefinedValue_1 reference goes into the argument array that InvokeAsync
            ' serializes.
            Me.InvokeAsync("getNoteByUniqueDefinedValue", New Object() {DefinedValue_1}, Me.getNoteByUniqueDefinedValueOperationCompleted, userState)
        End Sub
        
        Private Sub OngetNoteByUniqueDefinedValueOperationCompleted(ByVal arg As Object)
            If (Not (Me.getNoteByUniqueDefinedValueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards outcome and userState, so callers can match a completion to the
                ' DefinedValue they sent by passing it, or a key, as userState.
                RaiseEvent getNoteByUniqueDefinedValueCompleted(Me, New getNoteByUniqueDefinedValueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getNoteRef(ByVal DefinedValue_1 As DefinedValue) As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Takes the same DefinedValue input as getNoteByUniqueDefinedValue but returns only a
            ' String reference and not the full Note.
            Dim results() As Object = Me.Invoke("getNoteRef", New Object() {DefinedValue_1})
            ' CType of a Nothing object to String yields Nothing and not an empty string, so
            ' callers must test for Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegingetNoteRef(ByVal DefinedValue_1 As DefinedValue, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getNoteRef", New Object() {DefinedValue_1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetNoteRef(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same String cast on the Begin/End path: no reference gives Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getNoteRefAsync(ByVal DefinedValue_1 As DefinedValue)
            Me.getNoteRefAsync(DefinedValue_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getNoteRefAsync(ByVal DefinedValue_1 As DefinedValue, ByVal userState As Object)
            If (Me.getNoteRefOperationCompleted Is Nothing) Then
                Me.getNoteRefOperationCompleted = AddressOf Me.OngetNoteRefOperationCompleted
            End If
            ' Uses the getNoteRef operation name, so this call is serialized by getNoteRef's
            ' attributes and not by getNoteByUniqueDefinedValue's.
            Me.InvokeAsync("getNoteRef", New Object() {DefinedValue_1}, Me.getNoteRefOperationCompleted, userState)
        End Sub
        
        Private Sub OngetNoteRefOperationCompleted(ByVal arg As Object)
            If (Not (Me.getNoteRefCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getNoteRefCompleted(Me, New getNoteRefCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getOrganizationPreferences() As <System.Xml.Serialization.SoapElementAttribute("result")> OrganizationPreferences
            ' Returns organization-wide preferences, fetched with an empty parameter list in the
            ' same RPC style as the caller-level getMyPrivacyPreferences.
            Dim results() As Object = Me.Invoke("getOrganizationPreferences", New Object(-1) {})
            Return CType(results(0),OrganizationPreferences)
        End Function
        
        '''<remarks/>
        Public Function BegingetOrganizationPreferences(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getOrganizationPreferences", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetOrganizationPreferences(ByVal asyncResult As System.IAsyncResult) As OrganizationPreferences
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),OrganizationPreferences)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getOrganizationPreferencesAsync()
            Me.getOrganizationPreferencesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getOrganizationPreferencesAsync(ByVal userState As Object)
            If (Me.getOrganizationPreferencesOperationCompleted Is Nothing) Then
                Me.getOrganizationPreferencesOperationCompleted = AddressOf Me.OngetOrganizationPreferencesOperationCompleted
            End If
            ' Reports completion through getOrganizationPreferencesCompleted, which carries the
            ' full InvokeCompletedEventArgs data.
            Me.InvokeAsync("getOrganizationPreferences", New Object(-1) {}, Me.getOrganizationPreferencesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetOrganizationPreferencesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getOrganizationPreferencesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getOrganizationPreferencesCompleted(Me, New getOrganizationPreferencesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getOutlookIntegrationContactMethods() As <System.Xml.Serialization.SoapElementAttribute("result")> DefinedValue()
            ' Returns a typed DefinedValue array, so the deserialized reply must be an array of
            ' DefinedValue or a derived type.
            Dim results() As Object = Me.Invoke("getOutlookIntegrationContactMethods", New Object(-1) {})
            ' Array covariance lets an array of a type derived from DefinedValue pass this cast,
            ' while an array of any other element type throws InvalidCastException.
            Return CType(results(0),DefinedValue())
        End Function
        
        '''<remarks/>
        Public Function BegingetOutlookIntegrationContactMethods(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin path for the contact methods. The result is typed only when
            ' EndgetOutlookIntegrationContactMethods casts element 0.
            Return Me.BeginInvoke("getOutlookIntegrationContactMethods", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetOutlookIntegrationContactMethods(ByVal asyncResult As System.IAsyncResult) As DefinedValue()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DefinedValue())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getOutlookIntegrationContactMethodsAsync()
            Me.getOutlookIntegrationContactMethodsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getOutlookIntegrationContactMethodsAsync(ByVal userState As Object)
            If (Me.getOutlookIntegrationContactMethodsOperationCompleted Is Nothing) Then
                Me.getOutlookIntegrationContactMethodsOperationCompleted = AddressOf Me.OngetOutlookIntegrationContactMethodsOperationCompleted
            End If
            ' Started with an empty argument array, matching the blocking call.
            Me.InvokeAsync("getOutlookIntegrationContactMethods", New Object(-1) {}, Me.getOutlookIntegrationContactMethodsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetOutlookIntegrationContactMethodsOperationCompleted(ByVal arg As Object)
            ' Like every handler here, it raises its event only when at least one subscriber is
            ' attached.
            If (Not (Me.getOutlookIntegrationContactMethodsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getOutlookIntegrationContactMethodsCompleted(Me, New getOutlookIntegrationContactMethodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="fenmefenAPI/service", ResponseNamespace:="fenmefenAPI/service")>  _
        Public Function getOutlookIntegrationVersion() As <System.Xml.Serialization.SoapElementAttribute("result")> String
            ' Returns the version string reported by the service, sent as an empty RPC request
            ' with the response element named "result".
            Dim results() As Object = Me.Invoke("getOutlookIntegrationVersion", New Object(-1) {})
            ' A missing value gives Nothing, which callers comparing versions must handle before
            ' any string comparison.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegingetOutlookIntegrationVersion(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin path for the version query. asyncState is returned through
            ' IAsyncResult.AsyncState for the caller's callback.
            Return Me.BeginInvoke("getOutlookIntegrationVersion", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetOutlookIntegrationVersion(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows any fault from the version request, then casts element 0 to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getOutlookIntegrationVersionAsync()
            ' Parameterless overload that forwards with Nothing as userState.
            Me.getOutlookIntegrationVersionAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getOutlookIntegrationVersionAsync(ByVal userState As Object)
            ' The completion delegate is created once per proxy instance and bound to
            ' OngetOutlookIntegrationVersionOperationCompleted.
            If (Me.getOutlookIntegrationVersionOperationCompleted Is Nothing) Then
                Me.getOutlookIntegrationVersionOperationCompleted = AddressOf Me.OngetOutlookIntegrationVersionOperationCompleted
            End If
            ' Returns immediately. The outcome reaches the caller only through the completion
            ' callback stored in getOutlookIntegrationVersionOperationCompleted.
            Me.InvokeAsync("getOutlookIntegrationVersion", New Object(-1) {}, Me.getOutlookIntegrationVersionOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
