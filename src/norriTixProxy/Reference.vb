' Defines a client for a SOAP web service and the data classes its messages use. The Service class
' calls the remote validateOutlookIntegrationLicense operation in two asynchronous styles. In the
' Begin/End style, the caller keeps the IAsyncResult from the Begin method and must pass it to the
' End method to read the Boolean answer. In the event style, the Async method starts the call, and
' a private callback later raises the completion event; CancelAsync stops a pending call by its
' user state. The other classes are plain field-and-property holders that the XML serializer turns
' into SOAP-encoded elements and back, and they nest one inside another, for example a request
' holding an Account.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace norriTixProxy
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Function BeginvalidateOutlookIntegrationLicense(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Both styles reach the base class through the operation name string, so it must match
            ' the remote operation exactly; a rename that leaves the string behind breaks the
            ' call. The empty object array is the argument list, because this operation takes no
            ' parameters. The base class calls the callback when the request finishes and exposes
            ' asyncState as the AsyncState of the returned IAsyncResult.
            Return Me.BeginInvoke("validateOutlookIntegrationLicense", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndvalidateOutlookIntegrationLicense(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke waits if the request is still running, and it rethrows any SOAP fault or
            ' transport error here rather than in the Begin call. Each IAsyncResult from the Begin
            ' method should be ended exactly once.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result array holds the operation's return value at index 0, since there are no
            ' out parameters. CType unboxes it to Boolean; a value of another type would raise an
            ' InvalidCastException at this point.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub validateOutlookIntegrationLicenseAsync()
            ' Passes Nothing as the user state. Because the base class tracks pending calls by
            ' user state, overlapping calls should use the overload below, each with its own
            ' distinct state object.
            Me.validateOutlookIntegrationLicenseAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub validateOutlookIntegrationLicenseAsync(ByVal userState As Object)
            ' The completion delegate is created on the first call only and then reused, so
            ' repeated calls don't allocate a new delegate each time.
            If (Me.validateOutlookIntegrationLicenseOperationCompleted Is Nothing) Then
                Me.validateOutlookIntegrationLicenseOperationCompleted = AddressOf Me.OnvalidateOutlookIntegrationLicenseOperationCompleted
            End If
            ' Returns at once. The base class records the caller's synchronization context, so the
            ' completion callback is posted back to that context (for example a UI thread) when
            ' one exists. The userState travels with the request and comes back in the event
            ' arguments, which lets the caller match a result to its call.
            Me.InvokeAsync("validateOutlookIntegrationLicense", New Object(-1) {}, Me.validateOutlookIntegrationLicenseOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The parameter is typed Object to fit the SendOrPostCallback signature; the base class
        ''' passes InvokeCompletedEventArgs in it.
        ''' </summary>
        Private Sub OnvalidateOutlookIntegrationLicenseOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field that Visual Basic creates for the event. When no
            ' handler is attached, the method does nothing: it builds no event arguments and drops
            ' the result.
            If (Not (Me.validateOutlookIntegrationLicenseCompletedEvent) Is Nothing) Then
                ' The cast is needed to reach Results, Error, Cancelled and UserState, none of
                ' which the plain Object parameter exposes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the base arguments as the event's own argument type. Handlers should
                ' check Error and Cancelled before reading the result, because after a failure or
                ' cancellation the results array does not hold a usable Boolean.
                RaiseEvent validateOutlookIntegrationLicenseCompleted(Me, New validateOutlookIntegrationLicenseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows puts a public method in place of the base class's protected CancelAsync, so
            ' callers can cancel a pending event-style call. The userState must be the same object
            ' given to the Async method; a cancelled call still completes through the event, with
            ' Cancelled set.
            MyBase.CancelAsync(userState)
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class Account
        
        ''' <summary>
        ''' Date is a value type, so a created date that is never set keeps Date's default value
        ''' (the first day of year 1). That default is still sent, because this class has no flag
        ''' that marks a date as absent.
        ''' </summary>
        Private accountCreatedDateField As Date
        
        ''' <summary>
        ''' Array of custom field entries kept at the account level. Nothing and a zero-length array
        ''' are different states, and code reading a response should handle both before it loops.
        ''' </summary>
        Private accountDefinedValuesField() As DefinedValue
        
        ''' <summary>
        ''' Kept apart from the persona created and modified dates further down, so account-level
        ''' and persona-level timestamps can differ for the same object.
        ''' </summary>
        Private accountLastModifiedDateField As Date
        
        ''' <summary>
        ''' Held as a bare Integer, with no enumeration in this file. Any number is accepted locally
        ''' and only the service gives it meaning; an unset value is sent as 0.
        ''' </summary>
        Private accountRoleTypeField As Integer
        
        ''' <summary>
        ''' A single free-text address string; nothing here splits it into lines or checks it
        ''' against city, state or postal code.
        ''' </summary>
        Private addressField As String
        
        Private cityField As String
        
        Private countryField As String
        
        Private countyField As String
        
        ''' <summary>
        ''' Independent of first, middle and last name; nothing in this class derives one name field
        ''' from another.
        ''' </summary>
        Private donorRecognitionNameField As String
        
        ''' <summary>
        ''' Another bare Integer code like the role type above, defaulting to 0 when never assigned.
        ''' </summary>
        Private donorRecognitionTypeField As Integer
        
        ''' <summary>
        ''' The donor, team, tribute and user role references are plain strings; nothing here checks
        ''' that they point at anything on the service.
        ''' </summary>
        Private donorRoleRefField As String
        
        ''' <summary>
        ''' Stored exactly as given, with no format check on this side.
        ''' </summary>
        Private emailField As String
        
        Private firstNameField As String
        
        ''' <summary>
        ''' Integer identifier that sits beside the string ref further down; the two are separate
        ''' fields, and setting one never fills the other. An unset id is sent as 0.
        ''' </summary>
        Private idField As Integer
        
        Private lastNameField As String
        
        Private longSalutationField As String
        
        Private middleNameField As String
        
        ''' <summary>
        ''' A separate whole-name field, not built from the first, middle and last name fields;
        ''' callers that want them to agree must set each one.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Free-text note with no length limit enforced locally.
        ''' </summary>
        Private noteField As String
        
        ''' <summary>
        ''' Independent of optedOut below: setting one never updates the other, so the caller keeps
        ''' the flag and the date consistent.
        ''' </summary>
        Private optOutDateField As Date
        
        ''' <summary>
        ''' Boolean defaulting to False, so a newly built Account is sent as not opted out unless
        ''' this is set.
        ''' </summary>
        Private optedOutField As Boolean
        
        ''' <summary>
        ''' Persona-level timestamp, distinct from the account-level created date above.
        ''' </summary>
        Private personaCreatedDateField As Date
        
        ''' <summary>
        ''' Persona-level custom fields, held in a separate array from accountDefinedValues, so the
        ''' same field can appear in both with different values.
        ''' </summary>
        Private personaDefinedValuesField() As DefinedValue
        
        Private personaLastModifiedDateField As Date
        
        ''' <summary>
        ''' A single type string that lives beside the personaTypes array below; the class does not
        ''' keep the two in step.
        ''' </summary>
        Private personaTypeField As String
        
        ''' <summary>
        ''' Array of type strings, which may be Nothing; nothing checks that it contains
        ''' personaType.
        ''' </summary>
        Private personaTypesField() As String
        
        ''' <summary>
        ''' Phone entries held as an array of Phone; Nothing means no phones were given.
        ''' </summary>
        Private phonesField() As Phone
        
        Private postalCodeField As String
        
        ''' <summary>
        ''' Defaults to False when not set.
        ''' </summary>
        Private primaryPersonaField As Boolean
        
        ''' <summary>
        ''' String reference, independent of the Integer id above.
        ''' </summary>
        Private refField As String
        
        Private shortSalutationField As String
        
        ''' <summary>
        ''' Not computed from the name fields here; whatever string is assigned is sent as is.
        ''' </summary>
        Private sortNameField As String
        
        Private stateField As String
        
        ''' <summary>
        ''' Plain string reference, like the other role refs, with no lookup done here.
        ''' </summary>
        Private teamRoleRefField As String
        
        Private titleField As String
        
        Private tributeRoleRefField As String
        
        Private userRoleRefField As String
        
        ''' <summary>
        ''' Held as text; no URL parsing or validation happens in this class.
        ''' </summary>
        Private webAddressField As String
        
        '''<remarks/>
        Public Property accountCreatedDate() As Date
            Get
                Return Me.accountCreatedDateField
            End Get
            Set
                ' Every setter in these classes stores the value directly, with no validation or
                ' conversion, so bad input only surfaces when the service processes it.
                Me.accountCreatedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountDefinedValues() As DefinedValue()
            Get
                Return Me.accountDefinedValuesField
            End Get
            Set
                ' Stores the caller's array reference rather than a copy, so later changes to that
                ' array show through this property and in any later serialization.
                Me.accountDefinedValuesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountLastModifiedDate() As Date
            Get
                Return Me.accountLastModifiedDateField
            End Get
            Set
                Me.accountLastModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountRoleType() As Integer
            Get
                Return Me.accountRoleTypeField
            End Get
            Set
                Me.accountRoleTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property city() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property county() As String
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property donorRecognitionName() As String
            Get
                Return Me.donorRecognitionNameField
            End Get
            Set
                Me.donorRecognitionNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property donorRecognitionType() As Integer
            Get
                Return Me.donorRecognitionTypeField
            End Get
            Set
                Me.donorRecognitionTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property donorRoleRef() As String
            Get
                Return Me.donorRoleRefField
            End Get
            Set
                Me.donorRoleRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property firstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                ' No uniqueness or range check; negative and zero ids are accepted.
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property longSalutation() As String
            Get
                Return Me.longSalutationField
            End Get
            Set
                Me.longSalutationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property middleName() As String
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property optOutDate() As Date
            Get
                Return Me.optOutDateField
            End Get
            Set
                ' Assigning a date here does not set optedOut to True.
                Me.optOutDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property optedOut() As Boolean
            Get
                Return Me.optedOutField
            End Get
            Set
                Me.optedOutField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property personaCreatedDate() As Date
            Get
                Return Me.personaCreatedDateField
            End Get
            Set
                Me.personaCreatedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property personaDefinedValues() As DefinedValue()
            Get
                Return Me.personaDefinedValuesField
            End Get
            Set
                ' Same reference semantics as the account-level array: the caller's array is kept,
                ' not copied.
                Me.personaDefinedValuesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property personaLastModifiedDate() As Date
            Get
                Return Me.personaLastModifiedDateField
            End Get
            Set
                Me.personaLastModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property personaType() As String
            Get
                Return Me.personaTypeField
            End Get
            Set
                Me.personaTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property personaTypes() As String()
            Get
                Return Me.personaTypesField
            End Get
            Set
                Me.personaTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property phones() As Phone()
            Get
                Return Me.phonesField
            End Get
            Set
                ' Replaces the whole array reference; to add one phone, the caller must build a
                ' new, longer array.
                Me.phonesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property postalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property primaryPersona() As Boolean
            Get
                Return Me.primaryPersonaField
            End Get
            Set
                Me.primaryPersonaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ref() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shortSalutation() As String
            Get
                Return Me.shortSalutationField
            End Get
            Set
                Me.shortSalutationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sortName() As String
            Get
                Return Me.sortNameField
            End Get
            Set
                Me.sortNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property state() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property teamRoleRef() As String
            Get
                Return Me.teamRoleRefField
            End Get
            Set
                Me.teamRoleRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tributeRoleRef() As String
            Get
                Return Me.tributeRoleRefField
            End Get
            Set
                Me.tributeRoleRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userRoleRef() As String
            Get
                Return Me.userRoleRefField
            End Get
            Set
                Me.userRoleRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property webAddress() As String
            Get
                Return Me.webAddressField
            End Get
            Set
                Me.webAddressField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class DefinedValue
        
        ''' <summary>
        ''' Integer type code with no enumeration here; the value field below stays a string
        ''' whatever this code says.
        ''' </summary>
        Private dataTypeField As Integer
        
        ''' <summary>
        ''' Another bare Integer code, with no meaning enforced locally.
        ''' </summary>
        Private displayTypeField As Integer
        
        ''' <summary>
        ''' The readable name and the fieldRef below are separate strings; nothing here keeps them
        ''' consistent.
        ''' </summary>
        Private fieldNameField As String
        
        Private fieldRefField As String
        
        ''' <summary>
        ''' Always a string, whatever dataType says, so numbers and dates must be formatted by the
        ''' caller before assignment and parsed after reading.
        ''' </summary>
        Private valueField As String
        
        ''' <summary>
        ''' Reference string that can accompany or replace the text value; this class does not
        ''' enforce either choice.
        ''' </summary>
        Private valueRefField As String
        
        '''<remarks/>
        Public Property dataType() As Integer
            Get
                Return Me.dataTypeField
            End Get
            Set
                Me.dataTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property displayType() As Integer
            Get
                Return Me.displayTypeField
            End Get
            Set
                Me.displayTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fieldName() As String
            Get
                Return Me.fieldNameField
            End Get
            Set
                Me.fieldNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fieldRef() As String
            Get
                Return Me.fieldRefField
            End Get
            Set
                Me.fieldRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter, value means the implicit setter parameter, not the property
                ' of the same name, because the parameter shadows the property; so the field gets
                ' the incoming value, not its current one.
                Me.valueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property valueRef() As String
            Get
                Return Me.valueRefField
            End Get
            Set
                Me.valueRefField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class SendEmailRequest
        
        ''' <summary>
        ''' Both an account reference and a raw email address can be set; this class does not
        ''' require either one or choose between them.
        ''' </summary>
        Private accountRefField As String
        
        Private emailField As String
        
        ''' <summary>
        ''' The HTML body and the plain-text body below are stored separately; nothing converts one
        ''' into the other.
        ''' </summary>
        Private htmlMessageField As String
        
        ''' <summary>
        ''' Free-form option string, passed through unchanged.
        ''' </summary>
        Private personaOptionField As String
        
        Private plainMessageField As String
        
        ''' <summary>
        ''' Sender address as text, with no format check.
        ''' </summary>
        Private senderField As String
        
        ''' <summary>
        ''' Subject line, stored as given.
        ''' </summary>
        Private subjectField As String
        
        '''<remarks/>
        Public Property accountRef() As String
            Get
                Return Me.accountRefField
            End Get
            Set
                Me.accountRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property htmlMessage() As String
            Get
                Return Me.htmlMessageField
            End Get
            Set
                Me.htmlMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property personaOption() As String
            Get
                Return Me.personaOptionField
            End Get
            Set
                Me.personaOptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property plainMessage() As String
            Get
                Return Me.plainMessageField
            End Get
            Set
                Me.plainMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sender() As String
            Get
                Return Me.senderField
            End Get
            Set
                Me.senderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class ProcessTransactionRequest
        
        ''' <summary>
        ''' The confirmation footer and header are raw strings, sent as given with no escaping or
        ''' templating applied here.
        ''' </summary>
        Private confirmationMessageFooterField As String
        
        Private confirmationMessageHeaderField As String
        
        Private confirmationSenderField As String
        
        ''' <summary>
        ''' Signature text, kept separate from the footer.
        ''' </summary>
        Private confirmationSignatureField As String
        
        Private confirmationSubjectField As String
        
        ''' <summary>
        ''' Boolean switch that defaults to False, so it is off unless explicitly set.
        ''' </summary>
        Private createFieldAndValuesField As Boolean
        
        ''' <summary>
        ''' The donor, failure and notification addresses are independent strings; any of them may
        ''' be Nothing.
        ''' </summary>
        Private donorEmailField As String
        
        Private failureEmailField As String
        
        Private notificationEmailField As String
        
        ''' <summary>
        ''' Free-form string naming how the transaction is to be handled; no list of allowed values
        ''' exists in this class.
        ''' </summary>
        Private processorField As String
        
        ''' <summary>
        ''' Typed as Object, so any object can be assigned. The serializer writes it using its
        ''' runtime type and can only handle types it was told about when the proxy was built; an
        ''' unknown type fails at serialization, not at assignment.
        ''' </summary>
        Private transactionField As Object
        
        '''<remarks/>
        Public Property confirmationMessageFooter() As String
            Get
                Return Me.confirmationMessageFooterField
            End Get
            Set
                Me.confirmationMessageFooterField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property confirmationMessageHeader() As String
            Get
                Return Me.confirmationMessageHeaderField
            End Get
            Set
                Me.confirmationMessageHeaderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property confirmationSender() As String
            Get
                Return Me.confirmationSenderField
            End Get
            Set
                Me.confirmationSenderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property confirmationSignature() As String
            Get
                Return Me.confirmationSignatureField
            End Get
            Set
                Me.confirmationSignatureField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property confirmationSubject() As String
            Get
                Return Me.confirmationSubjectField
            End Get
            Set
                Me.confirmationSubjectField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createFieldAndValues() As Boolean
            Get
                Return Me.createFieldAndValuesField
            End Get
            Set
                Me.createFieldAndValuesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property donorEmail() As String
            Get
                Return Me.donorEmailField
            End Get
            Set
                Me.donorEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property failureEmail() As String
            Get
                Return Me.failureEmailField
            End Get
            Set
                Me.failureEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property notificationEmail() As String
            Get
                Return Me.notificationEmailField
            End Get
            Set
                Me.notificationEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property processor() As String
            Get
                Return Me.processorField
            End Get
            Set
                Me.processorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [transaction]() As Object
            Get
                Return Me.transactionField
            End Get
            Set
                ' The setter accepts any object, and a wrong type is only caught when the request
                ' is serialized.
                Me.transactionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class ForgottenPasswordResetHelpRequest
        
        ''' <summary>
        ''' Code string stored exactly as received or given; this class does no comparison or expiry
        ''' check.
        ''' </summary>
        Private codeField As String
        
        ''' <summary>
        ''' Reference string that goes with the code above.
        ''' </summary>
        Private refField As String
        
        '''<remarks/>
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ref() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class ForgottenPasswordEmailHelpRequest
        
        ''' <summary>
        ''' Query text kept separate from the url field below; this class does not join them.
        ''' </summary>
        Private baseQueryField As String
        
        Private emailField As String
        
        ''' <summary>
        ''' An Integer count of hours with no range check. Left unset it is sent as 0, and a
        ''' negative value is sent unchanged.
        ''' </summary>
        Private expirationHoursField As Integer
        
        ''' <summary>
        ''' The sender address is kept separate from the recipient email above.
        ''' </summary>
        Private fromEmailField As String
        
        ''' <summary>
        ''' Login identifier string, independent of the email field.
        ''' </summary>
        Private loginIdField As String
        
        Private personaOptionField As String
        
        ''' <summary>
        ''' Stored as text; no URL validation happens here.
        ''' </summary>
        Private urlField As String
        
        '''<remarks/>
        Public Property baseQuery() As String
            Get
                Return Me.baseQueryField
            End Get
            Set
                Me.baseQueryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property expirationHours() As Integer
            Get
                Return Me.expirationHoursField
            End Get
            Set
                Me.expirationHoursField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fromEmail() As String
            Get
                Return Me.fromEmailField
            End Get
            Set
                Me.fromEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property loginId() As String
            Get
                Return Me.loginIdField
            End Get
            Set
                Me.loginIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property personaOption() As String
            Get
                Return Me.personaOptionField
            End Get
            Set
                Me.personaOptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class EcommerceResponse
        
        ''' <summary>
        ''' Numeric account number returned beside the string reference below; either one identifies
        ''' the account in later requests only as far as the service accepts it.
        ''' </summary>
        Private accountNumberField As Integer
        
        Private accountRefField As String
        
        ''' <summary>
        ''' True when the service reports that it created an account instead of matching an existing
        ''' one; it defaults to False if absent.
        ''' </summary>
        Private createdNewAccountField As Boolean
        
        ''' <summary>
        ''' Array of references returned by the service. It may be Nothing or empty, so check its
        ''' length before indexing, for example before reading element 0.
        ''' </summary>
        Private journalEntryRefsField() As String
        
        '''<remarks/>
        Public Property accountNumber() As Integer
            Get
                Return Me.accountNumberField
            End Get
            Set
                Me.accountNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountRef() As String
            Get
                Return Me.accountRefField
            End Get
            Set
                Me.accountRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdNewAccount() As Boolean
            Get
                Return Me.createdNewAccountField
            End Get
            Set
                Me.createdNewAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property journalEntryRefs() As String()
            Get
                Return Me.journalEntryRefsField
            End Get
            Set
                Me.journalEntryRefsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class EcommerceRequest
        
        ''' <summary>
        ''' The nested Account is serialized with all of its own fields and arrays, so everything
        ''' set on that object travels with this request.
        ''' </summary>
        Private accountField As Account
        
        ''' <summary>
        ''' Template string passed through to the service without being processed here.
        ''' </summary>
        Private confirmationEmailTemplateField As String
        
        Private confirmationSenderField As String
        
        Private confirmationSubjectField As String
        
        Private createFieldAndValuesField As Boolean
        
        Private failureEmailField As String
        
        ''' <summary>
        ''' Object array whose elements may each be of a different type; each is serialized by its
        ''' runtime type, under the same limits as any Object-typed member.
        ''' </summary>
        Private journalEntriesField() As Object
        
        Private notificationEmailField As String
        
        ''' <summary>
        ''' Subject for the notification message, separate from the confirmation subject above.
        ''' </summary>
        Private notificationSubjectField As String
        
        ''' <summary>
        ''' The Boolean switches in this class all default to False, so a new request has
        ''' populateDataSource, skipProcessing, skipSoftErrors, createFieldAndValues and
        ''' validateLicense all off until set.
        ''' </summary>
        Private populateDataSourceField As Boolean
        
        Private processorField As String
        
        ''' <summary>
        ''' False by default, so processing is not skipped unless this is set.
        ''' </summary>
        Private skipProcessingField As Boolean
        
        Private skipSoftErrorsField As Boolean
        
        ''' <summary>
        ''' Address string that goes with skipSoftErrors; this class does not link the two.
        ''' </summary>
        Private softErrorEmailField As String
        
        ''' <summary>
        ''' Independent of the separate license operation on Service; setting this flag makes no
        ''' call from the client.
        ''' </summary>
        Private validateLicenseField As Boolean
        
        '''<remarks/>
        Public Property account() As Account
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property confirmationEmailTemplate() As String
            Get
                Return Me.confirmationEmailTemplateField
            End Get
            Set
                Me.confirmationEmailTemplateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property confirmationSender() As String
            Get
                Return Me.confirmationSenderField
            End Get
            Set
                Me.confirmationSenderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property confirmationSubject() As String
            Get
                Return Me.confirmationSubjectField
            End Get
            Set
                Me.confirmationSubjectField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createFieldAndValues() As Boolean
            Get
                Return Me.createFieldAndValuesField
            End Get
            Set
                Me.createFieldAndValuesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property failureEmail() As String
            Get
                Return Me.failureEmailField
            End Get
            Set
                Me.failureEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property journalEntries() As Object()
            Get
                Return Me.journalEntriesField
            End Get
            Set
                Me.journalEntriesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property notificationEmail() As String
            Get
                Return Me.notificationEmailField
            End Get
            Set
                Me.notificationEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property notificationSubject() As String
            Get
                Return Me.notificationSubjectField
            End Get
            Set
                Me.notificationSubjectField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property populateDataSource() As Boolean
            Get
                Return Me.populateDataSourceField
            End Get
            Set
                Me.populateDataSourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property processor() As String
            Get
                Return Me.processorField
            End Get
            Set
                Me.processorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property skipProcessing() As Boolean
            Get
                Return Me.skipProcessingField
            End Get
            Set
                Me.skipProcessingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property skipSoftErrors() As Boolean
            Get
                Return Me.skipSoftErrorsField
            End Get
            Set
                Me.skipSoftErrorsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property softErrorEmail() As String
            Get
                Return Me.softErrorEmailField
            End Get
            Set
                Me.softErrorEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property validateLicense() As Boolean
            Get
                Return Me.validateLicenseField
            End Get
            Set
                Me.validateLicenseField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class CartOrderResponse
        
        ''' <summary>
        ''' Same shape as EcommerceResponse but a distinct class; the two cannot be assigned to each
        ''' other, and each must be copied field by field if needed.
        ''' </summary>
        Private accountNumberField As Integer
        
        Private accountRefField As String
        
        Private createdNewAccountField As Boolean
        
        ''' <summary>
        ''' May be Nothing or empty, as with the other response, so guard before indexing.
        ''' </summary>
        Private journalEntryRefsField() As String
        
        '''<remarks/>
        Public Property accountNumber() As Integer
            Get
                Return Me.accountNumberField
            End Get
            Set
                Me.accountNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountRef() As String
            Get
                Return Me.accountRefField
            End Get
            Set
                Me.accountRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdNewAccount() As Boolean
            Get
                Return Me.createdNewAccountField
            End Get
            Set
                Me.createdNewAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property journalEntryRefs() As String()
            Get
                Return Me.journalEntryRefsField
            End Get
            Set
                Me.journalEntryRefsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class CartOrderRequest
        
        ''' <summary>
        ''' Carries a full Account, serialized with all its nested arrays.
        ''' </summary>
        Private accountField As Account
        
        Private createFieldAndValuesField As Boolean
        
        ''' <summary>
        ''' Object array handled the same way as in EcommerceRequest, element by element, by runtime
        ''' type.
        ''' </summary>
        Private journalEntriesField() As Object
        
        ''' <summary>
        ''' This class has no confirmation, failure-email or skipProcessing fields, so those options
        ''' cannot be expressed in this request.
        ''' </summary>
        Private populateDataSourceField As Boolean
        
        Private processorField As String
        
        Private skipSoftErrorsField As Boolean
        
        Private softErrorEmailField As String
        
        ''' <summary>
        ''' Defaults to False like the other switches here.
        ''' </summary>
        Private validateLicenseField As Boolean
        
        '''<remarks/>
        Public Property account() As Account
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createFieldAndValues() As Boolean
            Get
                Return Me.createFieldAndValuesField
            End Get
            Set
                Me.createFieldAndValuesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property journalEntries() As Object()
            Get
                Return Me.journalEntriesField
            End Get
            Set
                Me.journalEntriesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property populateDataSource() As Boolean
            Get
                Return Me.populateDataSourceField
            End Get
            Set
                Me.populateDataSourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property processor() As String
            Get
                Return Me.processorField
            End Get
            Set
                Me.processorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property skipSoftErrors() As Boolean
            Get
                Return Me.skipSoftErrorsField
            End Get
            Set
                Me.skipSoftErrorsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property softErrorEmail() As String
            Get
                Return Me.softErrorEmailField
            End Get
            Set
                Me.softErrorEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property validateLicense() As Boolean
            Get
                Return Me.validateLicenseField
            End Get
            Set
                Me.validateLicenseField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class AccountChangeRequest
        
        ''' <summary>
        ''' The whole Account object is sent, not just the changed fields, so every field left at
        ''' its default goes out too.
        ''' </summary>
        Private accountField As Account
        
        ''' <summary>
        ''' Boolean defaulting to False.
        ''' </summary>
        Private createChangeNoteField As Boolean
        
        Private createFieldAndValuesField As Boolean
        
        Private notificationEmailField As String
        
        ''' <summary>
        ''' Defaults to False; this class does not interpret it or choose between creating and
        ''' updating.
        ''' </summary>
        Private updateField As Boolean
        
        '''<remarks/>
        Public Property account() As Account
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createChangeNote() As Boolean
            Get
                Return Me.createChangeNoteField
            End Get
            Set
                Me.createChangeNoteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createFieldAndValues() As Boolean
            Get
                Return Me.createFieldAndValuesField
            End Get
            Set
                Me.createFieldAndValuesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property notificationEmail() As String
            Get
                Return Me.notificationEmailField
            End Get
            Set
                Me.notificationEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property update() As Boolean
            Get
                Return Me.updateField
            End Get
            Set
                Me.updateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class LinkedTransaction
        
        ''' <summary>
        ''' This class holds three separate Account slots, for the soft credit, tribute and tribute
        ''' notificant; any of them may be Nothing, and each is serialized on its own if present.
        ''' </summary>
        Private softCreditAccountField As Account
        
        ''' <summary>
        ''' Object-typed like the other transaction members, with the same runtime-type limits at
        ''' serialization.
        ''' </summary>
        Private transactionField As Object
        
        Private tributeAccountField As Account
        
        Private tributeNotificantAccountField As Account
        
        ''' <summary>
        ''' Free-text relationship type, with no list of allowed values here.
        ''' </summary>
        Private tributeNotificantRelationshipTypeField As String
        
        '''<remarks/>
        Public Property softCreditAccount() As Account
            Get
                Return Me.softCreditAccountField
            End Get
            Set
                Me.softCreditAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [transaction]() As Object
            Get
                Return Me.transactionField
            End Get
            Set
                Me.transactionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tributeAccount() As Account
            Get
                Return Me.tributeAccountField
            End Get
            Set
                Me.tributeAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tributeNotificantAccount() As Account
            Get
                Return Me.tributeNotificantAccountField
            End Get
            Set
                Me.tributeNotificantAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tributeNotificantRelationshipType() As String
            Get
                Return Me.tributeNotificantRelationshipTypeField
            End Get
            Set
                Me.tributeNotificantRelationshipTypeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class Tax
        
        Private accountNameField As String
        
        Private accountRefField As String
        
        ''' <summary>
        ''' Double is binary floating point, so decimal amounts are not always exact; for example
        ''' 0.1 plus 0.2 does not equal 0.3 exactly, so round before comparing or summing currency.
        ''' </summary>
        Private amountField As Double
        
        Private approachField As String
        
        ''' <summary>
        ''' Array of Attachment objects, each holding its whole file content in memory, so large
        ''' attachments make the serialized message large.
        ''' </summary>
        Private attachmentsField() As Attachment
        
        Private campaignField As String
        
        Private createdDateField As Date
        
        ''' <summary>
        ''' The transaction date is kept separate from the created and last-modified dates, and all
        ''' three default to Date's default value when never set.
        ''' </summary>
        Private dateField As Date
        
        Private definedValuesField() As DefinedValue
        
        ''' <summary>
        ''' Defaults to False when not set.
        ''' </summary>
        Private finalField As Boolean
        
        Private fundField As String
        
        Private lastModifiedDateField As Date
        
        Private letterField As String
        
        ''' <summary>
        ''' A separate Double, with nothing here checking that it stays at or below amount.
        ''' </summary>
        Private nonDeductibleAmountField As Double
        
        Private noteField As String
        
        ''' <summary>
        ''' Reference strings such as this one and segmentedTransactionRef are stored as given;
        ''' nothing resolves them locally.
        ''' </summary>
        Private offsettingRefField As String
        
        Private receiptField As String
        
        Private recognitionNameField As String
        
        ''' <summary>
        ''' Bare Integer code that defaults to 0.
        ''' </summary>
        Private recognitionTypeField As Integer
        
        Private refField As String
        
        Private segmentedTransactionRefField As String
        
        ''' <summary>
        ''' SoftCredit object that may be Nothing when absent.
        ''' </summary>
        Private softCreditField As SoftCredit
        
        ''' <summary>
        ''' Stored beside amount, but this class computes nothing from the two. With an amount of
        ''' 100 and a rate of 0.07, no tax of 7 appears anywhere here, and this class does not say
        ''' whether a rate is a fraction or a percent.
        ''' </summary>
        Private taxRateField As Double
        
        Private taxRegionField As String
        
        ''' <summary>
        ''' Integer type code with no enumeration in this file; 0 when unset.
        ''' </summary>
        Private typeField As Integer
        
        ''' <summary>
        ''' Valuable object that may be Nothing.
        ''' </summary>
        Private valuableField As Valuable
        
        '''<remarks/>
        Public Property accountName() As String
            Get
                Return Me.accountNameField
            End Get
            Set
                Me.accountNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountRef() As String
            Get
                Return Me.accountRefField
            End Get
            Set
                Me.accountRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property approach() As String
            Get
                Return Me.approachField
            End Get
            Set
                Me.approachField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property attachments() As Attachment()
            Get
                Return Me.attachmentsField
            End Get
            Set
                Me.attachmentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property campaign() As String
            Get
                Return Me.campaignField
            End Get
            Set
                Me.campaignField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [date]() As Date
            Get
                ' Brackets escape the Visual Basic keyword Date so it can serve as the property
                ' name; callers still write obj.date.
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property definedValues() As DefinedValue()
            Get
                Return Me.definedValuesField
            End Get
            Set
                Me.definedValuesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property final() As Boolean
            Get
                Return Me.finalField
            End Get
            Set
                Me.finalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fund() As String
            Get
                Return Me.fundField
            End Get
            Set
                Me.fundField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property letter() As String
            Get
                Return Me.letterField
            End Get
            Set
                Me.letterField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nonDeductibleAmount() As Double
            Get
                Return Me.nonDeductibleAmountField
            End Get
            Set
                Me.nonDeductibleAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property offsettingRef() As String
            Get
                Return Me.offsettingRefField
            End Get
            Set
                Me.offsettingRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property receipt() As String
            Get
                Return Me.receiptField
            End Get
            Set
                Me.receiptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property recognitionName() As String
            Get
                Return Me.recognitionNameField
            End Get
            Set
                Me.recognitionNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property recognitionType() As Integer
            Get
                Return Me.recognitionTypeField
            End Get
            Set
                Me.recognitionTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ref() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property segmentedTransactionRef() As String
            Get
                Return Me.segmentedTransactionRefField
            End Get
            Set
                Me.segmentedTransactionRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property softCredit() As SoftCredit
            Get
                Return Me.softCreditField
            End Get
            Set
                Me.softCreditField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxRate() As Double
            Get
                Return Me.taxRateField
            End Get
            Set
                Me.taxRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxRegion() As String
            Get
                Return Me.taxRegionField
            End Get
            Set
                Me.taxRegionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [type]() As Integer
            Get
                ' Brackets escape the keyword Type in the same way, and callers access it as
                ' obj.type.
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property valuable() As Valuable
            Get
                Return Me.valuableField
            End Get
            Set
                Me.valuableField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class Attachment
        
        ''' <summary>
        ''' Date value that defaults to Date's default when never set.
        ''' </summary>
        Private dateField As Date
        
        ''' <summary>
        ''' Raw file bytes; Nothing and a zero-length array are different states.
        ''' </summary>
        Private fileContentField() As Byte
        
        Private filenameField As String
        
        ''' <summary>
        ''' Free-form text that is not checked against the actual content of fileContent.
        ''' </summary>
        Private mimeTypeField As String
        
        Private refField As String
        
        '''<remarks/>
        Public Property [date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")>  _
        Public Property fileContent() As Byte()
            Get
                ' The SoapElement attribute makes the serializer send these bytes as base64 text,
                ' which takes about four characters for every three bytes; a 3,000-byte file
                ' becomes 4,000 characters in the message.
                Return Me.fileContentField
            End Get
            Set
                ' Keeps the caller's byte array by reference, so changing that array before the
                ' request is sent changes what is sent.
                Me.fileContentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property filename() As String
            Get
                ' Name string only; no path handling or character checks are done here.
                Return Me.filenameField
            End Get
            Set
                Me.filenameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property mimeType() As String
            Get
                Return Me.mimeTypeField
            End Get
            Set
                Me.mimeTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ref() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property
    End Class
    
End Namespace
