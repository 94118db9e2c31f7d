' Defines the SOAP-encoded record types a client exchanges with a web service, plus the
' event-argument types that carry the outcome of asynchronous add calls. The record classes are
' plain holders: each public property reads and writes one private backing field with no checks,
' and XmlSerializer turns those properties into XML in the namespace named by each
' SoapTypeAttribute. Each event-argument class is built from a results array and the error,
' cancellation flag and caller state of a finished call. Its Result property first rethrows any
' failure or cancellation, and only then casts element 0 of that array to the declared type.
' Value-type members (Date, Boolean, Integer, Double) can't be Nothing, so an unset one carries
' its type's default and looks the same as an explicit default.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace norriTixProxy
    
    ''' <summary>
    ''' Holds one email record: address lists as plain strings, with subject and body held as raw
    ''' bytes rather than text. Serializable lets runtime serialization carry the private fields.
    ''' DebuggerStepThrough makes the debugger step over these accessors. SoapTypeAttribute places
    ''' the type in the given namespace when XmlSerializer writes SOAP-encoded XML. The same
    ''' attribute set is repeated on each record class below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class OutlookIntegrationEmail
        
        ''' <summary>
        ''' BCC, CC, from and to each hold a single String. No splitting or address validation
        ''' happens here, so a list of several recipients goes out exactly as the caller wrote it,
        ''' separators included.
        ''' </summary>
        Private bCCField As String
        
        Private ccField As String
        
        ''' <summary>
        ''' Array of Attachment objects, Nothing until set. The setter stores the caller's array
        ''' reference rather than a copy, so changing an element of that array afterwards also
        ''' changes what this record will serialize.
        ''' </summary>
        Private attachmentsField() As Attachment
        
        ''' <summary>
        ''' Opaque string that is passed through untouched; nothing in this class reads it or checks
        ''' its format.
        ''' </summary>
        Private contactMethodRefField As String
        
        ''' <summary>
        ''' Date is a value type, so a record whose date is never assigned still carries
        ''' DateTime.MinValue rather than Nothing.
        ''' </summary>
        Private dateField As Date
        
        Private fromField As String
        
        ''' <summary>
        ''' Body bytes. With DataType base64Binary, the serializer writes the array as base64 text.
        ''' Every three bytes become four characters, so a 300-byte body goes out as 400 characters.
        ''' A 2-byte array still takes 4 characters, the last one being the = pad.
        ''' </summary>
        Private messageField() As Byte
        
        ''' <summary>
        ''' The subject is held as bytes, not a String. The receiver gets whatever text encoding the
        ''' caller used to produce those bytes, and this class neither knows nor records which
        ''' encoding that was.
        ''' </summary>
        Private subjectField() As Byte
        
        Private toField As String
        
        '''<remarks/>
        Public Property BCC() As String
            Get
                ' Returns the stored reference itself; Nothing if no value was ever assigned.
                Return Me.bCCField
            End Get
            Set
                Me.bCCField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CC() As String
            Get
                Return Me.ccField
            End Get
            Set
                Me.ccField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property attachments() As Attachment()
            Get
                ' Hands out the same array that was assigned, so a caller that edits the returned
                ' array edits this record as well.
                Return Me.attachmentsField
            End Get
            Set
                ' Accepts Nothing or an empty array without complaint. The two differ: an empty
                ' array means zero attachments, while Nothing means the field was never filled.
                Me.attachmentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactMethodRef() As String
            Get
                Return Me.contactMethodRefField
            End Get
            Set
                Me.contactMethodRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [date]() As Date
            Get
                ' The brackets on the declaration let the keyword Date serve as a property name.
                ' The identifier itself is date, which is also the element name the serializer
                ' uses.
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property from() As String
            Get
                Return Me.fromField
            End Get
            Set
                Me.fromField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")>  _
        Public Property message() As Byte()
            Get
                ' An empty array and Nothing differ here. An empty array is a zero-length body,
                ' while Nothing means no body was set.
                Return Me.messageField
            End Get
            Set
                ' Keeps the caller's byte array by reference, so bytes written into that array
                ' after this call change the body that gets serialized.
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")>  _
        Public Property subject() As Byte()
            Get
                Return Me.subjectField
            End Get
            Set
                ' Nothing turns the subject bytes into text here. Anything that needs the subject
                ' as a String must decode it with the same encoding that produced it.
                Me.subjectField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [to]() As String
            Get
                ' The brackets on the declaration let the keyword To be used as a property name;
                ' the serialized name is simply to.
                Return Me.toField
            End Get
            Set
                Me.toField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class Note
        
        ''' <summary>
        ''' First field of Note. Its account, attachment, date, definedValues, final, note, ref and
        ''' type fields recur under the same names in Contact, Disbursement, Payment and Gift. These
        ''' classes share no base type, so a change to one of those fields has to be repeated by
        ''' hand in each class. Note alone adds immutable.
        ''' </summary>
        Private accountNameField As String
        
        Private accountRefField As String
        
        ''' <summary>
        ''' Same Attachment array handling as in OutlookIntegrationEmail: Nothing by default, with
        ''' the reference shared with whoever assigned it.
        ''' </summary>
        Private attachmentsField() As Attachment
        
        ''' <summary>
        ''' createdDate, date and lastModifiedDate are three independent Date values. Nothing here
        ''' keeps them in order, so a lastModifiedDate earlier than createdDate is stored as given,
        ''' and any unset one reads as DateTime.MinValue.
        ''' </summary>
        Private createdDateField As Date
        
        Private dateField As Date
        
        ''' <summary>
        ''' Array of DefinedValue entries, Nothing until assigned; the assigned array is held by
        ''' reference, not copied.
        ''' </summary>
        Private definedValuesField() As DefinedValue
        
        ''' <summary>
        ''' final and immutable are separate Booleans with no link between them. Setting one leaves
        ''' the other unchanged, and both start as False.
        ''' </summary>
        Private finalField As Boolean
        
        Private immutableField As Boolean
        
        Private lastModifiedDateField As Date
        
        ''' <summary>
        ''' Free text held as a single String; no length limit or trimming is applied in this class.
        ''' </summary>
        Private noteField As String
        
        Private refField As String
        
        ''' <summary>
        ''' Integer code with no range check. An unset record sends 0, which can't be told apart
        ''' from a deliberate 0.
        ''' </summary>
        Private typeField As Integer
        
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
        Public Property attachments() As Attachment()
            Get
                Return Me.attachmentsField
            End Get
            Set
                Me.attachmentsField = value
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
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property definedValues() As DefinedValue()
            Get
                ' Returns the stored array as is, so a Nothing here means the values were never
                ' assigned rather than that there are none.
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
                ' No rule ties final to any other member, so this can be switched back to False
                ' after being True.
                Me.finalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property immutable() As Boolean
            Get
                Return Me.immutableField
            End Get
            Set
                ' Only Note has this flag among the record classes in this file.
                Me.immutableField = value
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
        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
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
        Public Property type() As Integer
            Get
                ' Reads back the raw code; the mapping from number to meaning isn't defined
                ' anywhere in this class.
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class LoginCredentialsResponse
        
        ''' <summary>
        ''' Reply shape for a login-credentials call: one account ref string and two flags. Both
        ''' flags default to False. A reply whose flags were never filled in therefore reads the
        ''' same as one reporting that no new account was made and no multiple match was found.
        ''' </summary>
        Private accountRefField As String
        
        Private createdNewAccountField As Boolean
        
        Private matchedMultiplesField As Boolean
        
        '''<remarks/>
        Public Property accountRef() As String
            Get
                ' Reaches callers through addLoginCredentialsCompletedEventArgs.Result, which
                ' casts result element 0 to this class.
                Return Me.accountRefField
            End Get
            Set
                Me.accountRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdNewAccount() As Boolean
            Get
                ' True and False are the only states. No third value separates "not reported" from
                ' "no".
                Return Me.createdNewAccountField
            End Get
            Set
                Me.createdNewAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property matchedMultiples() As Boolean
            Get
                ' Independent of createdNewAccount; the class doesn't forbid both being True at
                ' once.
                Return Me.matchedMultiplesField
            End Get
            Set
                Me.matchedMultiplesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class LoginCredentialsRequest
        
        ''' <summary>
        ''' First field of the input for a login-credentials call. The input holds an Account, the
        ''' login id and password, several confirmation-message text pieces, duplicate-search
        ''' settings and three integer action codes. Every member is optional as far as this class
        ''' is concerned.
        ''' </summary>
        Private accountField As Account
        
        ''' <summary>
        ''' confirmationLoginURL, Footer, Header, Sender, Signature and Subject are independent
        ''' strings. This class does not join them into a message or check that any are present.
        ''' </summary>
        Private confirmationLoginURLField As String
        
        Private confirmationMessageFooterField As String
        
        Private confirmationMessageHeaderField As String
        
        Private confirmationSenderField As String
        
        Private confirmationSignatureField As String
        
        Private confirmationSubjectField As String
        
        ''' <summary>
        ''' duplicateSearchCriteria is an array and duplicateSearchQuery a single string. Both can
        ''' be set at the same time, and nothing here chooses between them or requires either one.
        ''' </summary>
        Private duplicateSearchCriteriaField() As SearchCriteria
        
        Private duplicateSearchQueryField As String
        
        ''' <summary>
        ''' failureEmail and notificationEmail are single unvalidated strings, set independently of
        ''' each other.
        ''' </summary>
        Private failureEmailField As String
        
        Private loginIdField As String
        
        ''' <summary>
        ''' Three action codes, each an Integer defaulting to 0. Their accepted values aren't
        ''' defined in this class, so leaving one unset sends 0 just as if 0 had been chosen.
        ''' </summary>
        Private matchHasLoginIdActionTypeField As Integer
        
        Private matchMultipleActionTypeField As Integer
        
        Private matchNotFoundActionTypeField As Integer
        
        Private notificationEmailField As String
        
        ''' <summary>
        ''' Password string stored exactly as assigned. The getter returns the same string, and no
        ''' transformation happens in this class.
        ''' </summary>
        Private passwordField As String
        
        '''<remarks/>
        Public Property account() As Account
            Get
                ' Returns the Account instance that was assigned, not a copy, so later edits to
                ' that Account show up here.
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property confirmationLoginURL() As String
            Get
                Return Me.confirmationLoginURLField
            End Get
            Set
                Me.confirmationLoginURLField = value
            End Set
        End Property
        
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
        Public Property duplicateSearchCriteria() As SearchCriteria()
            Get
                Return Me.duplicateSearchCriteriaField
            End Get
            Set
                ' Stores the array reference; clearing the criteria means assigning Nothing or an
                ' empty array, which differ in the same way as for attachments.
                Me.duplicateSearchCriteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property duplicateSearchQuery() As String
            Get
                Return Me.duplicateSearchQueryField
            End Get
            Set
                Me.duplicateSearchQueryField = value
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
        Public Property loginId() As String
            Get
                Return Me.loginIdField
            End Get
            Set
                Me.loginIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property matchHasLoginIdActionType() As Integer
            Get
                Return Me.matchHasLoginIdActionTypeField
            End Get
            Set
                ' No validation on assignment: a negative number is kept just like any other.
                Me.matchHasLoginIdActionTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property matchMultipleActionType() As Integer
            Get
                Return Me.matchMultipleActionTypeField
            End Get
            Set
                Me.matchMultipleActionTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property matchNotFoundActionType() As Integer
            Get
                Return Me.matchNotFoundActionTypeField
            End Get
            Set
                Me.matchNotFoundActionTypeField = value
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
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class Disbursement
        
        ''' <summary>
        ''' First field of Disbursement. It holds an amount, fund and campaign strings, receipt and
        ''' letter strings, an optional Valuable and an offsetting ref, on top of the shared
        ''' account, date and flag fields. Payment and Gift declare every one of these same fields
        ''' again.
        ''' </summary>
        Private accountNameField As String
        
        Private accountRefField As String
        
        ''' <summary>
        ''' amount is a Double, so decimal fractions are approximate: 0.1 + 0.2 gives
        ''' 0.30000000000000004, and a total summed from many amounts can differ in its last digits.
        ''' No sign or range check is made, so zero or negative values pass through.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' approach, campaign, fund and fundraiser are plain strings with no lookup or format check
        ''' in this class.
        ''' </summary>
        Private approachField As String
        
        Private attachmentsField() As Attachment
        
        Private campaignField As String
        
        Private createdDateField As Date
        
        Private dateField As Date
        
        Private definedValuesField() As DefinedValue
        
        Private finalField As Boolean
        
        Private fundField As String
        
        Private fundraiserField As String
        
        Private lastModifiedDateField As Date
        
        Private letterField As String
        
        Private noteField As String
        
        ''' <summary>
        ''' offsettingRef is a plain string; nothing here checks that it matches any other record.
        ''' </summary>
        Private offsettingRefField As String
        
        Private receiptField As String
        
        Private refField As String
        
        Private typeField As Integer
        
        ''' <summary>
        ''' Valuable object reference, Nothing until set; the getter returns the same instance that
        ''' was assigned.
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
                ' Returns the stored Double unchanged, so any rounding for display has to happen
                ' in the caller.
                Return Me.amountField
            End Get
            Set
                ' Accepts NaN and infinities as well as ordinary numbers, since Double allows them
                ' and nothing here filters them.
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
        Public Property fundraiser() As String
            Get
                Return Me.fundraiserField
            End Get
            Set
                Me.fundraiserField = value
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
                ' receipt and letter are strings held as given; this class never generates or
                ' formats them.
                Return Me.receiptField
            End Get
            Set
                Me.receiptField = value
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
        Public Property type() As Integer
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property valuable() As Valuable
            Get
                ' A Disbursement with no Valuable returns Nothing here, so callers must test for
                ' Nothing before using members of the result.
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
    Public Class Contact
        
        ''' <summary>
        ''' First field of Contact, which adds method and subject strings to the shared account,
        ''' date and flag fields. Unlike OutlookIntegrationEmail, its subject is a String, so no
        ''' byte encoding is involved.
        ''' </summary>
        Private accountNameField As String
        
        Private accountRefField As String
        
        Private attachmentsField() As Attachment
        
        Private createdDateField As Date
        
        Private dateField As Date
        
        Private definedValuesField() As DefinedValue
        
        Private finalField As Boolean
        
        Private lastModifiedDateField As Date
        
        ''' <summary>
        ''' method is free text; nothing here restricts it to a fixed set of values.
        ''' </summary>
        Private methodField As String
        
        Private noteField As String
        
        Private refField As String
        
        ''' <summary>
        ''' A String subject, serialized as ordinary text rather than base64.
        ''' </summary>
        Private subjectField As String
        
        Private typeField As Integer
        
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
        Public Property attachments() As Attachment()
            Get
                Return Me.attachmentsField
            End Get
            Set
                Me.attachmentsField = value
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
                ' Unset dates read back as DateTime.MinValue, which a caller can use to tell
                ' "never assigned" apart from a real date, as long as no real date equals that
                ' value.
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
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property method() As String
            Get
                Return Me.methodField
            End Get
            Set
                ' Any string, including Nothing or "", is stored as is.
                Me.methodField = value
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
        Public Property ref() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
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
        
        '''<remarks/>
        Public Property type() As Integer
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class Payment
        
        ''' <summary>
        ''' First field of Payment, which repeats every Disbursement field. It adds original account
        ''' and transaction refs, pledge and segmented-transaction refs, a recognition name and
        ''' type, a SoftCredit, and a tribute account name and ref.
        ''' </summary>
        Private accountNameField As String
        
        Private accountRefField As String
        
        Private amountField As Double
        
        Private approachField As String
        
        Private attachmentsField() As Attachment
        
        Private campaignField As String
        
        Private createdDateField As Date
        
        Private dateField As Date
        
        Private definedValuesField() As DefinedValue
        
        Private finalField As Boolean
        
        Private fundField As String
        
        Private fundraiserField As String
        
        Private lastModifiedDateField As Date
        
        Private letterField As String
        
        Private noteField As String
        
        Private offsettingRefField As String
        
        ''' <summary>
        ''' originalAccountName, originalAccountRef and originalTransactionRef are kept apart from
        ''' accountName and accountRef. Nothing here requires them to be filled together or to
        ''' differ from the current values.
        ''' </summary>
        Private originalAccountNameField As String
        
        Private originalAccountRefField As String
        
        Private originalTransactionRefField As String
        
        ''' <summary>
        ''' pledgeRef exists on Payment only; Gift has no such field.
        ''' </summary>
        Private pledgeRefField As String
        
        Private receiptField As String
        
        ''' <summary>
        ''' recognitionName and recognitionType are set independently, so either can be present
        ''' without the other.
        ''' </summary>
        Private recognitionNameField As String
        
        Private recognitionTypeField As Integer
        
        Private refField As String
        
        ''' <summary>
        ''' segmentedTransactionRef is an opaque string, with no link to the other ref fields
        ''' enforced here.
        ''' </summary>
        Private segmentedTransactionRefField As String
        
        ''' <summary>
        ''' SoftCredit reference, Nothing by default and shared with whoever assigned it.
        ''' </summary>
        Private softCreditField As SoftCredit
        
        ''' <summary>
        ''' tributeAccountName and tributeAccountRef are two separate strings; setting one does not
        ''' fill in the other.
        ''' </summary>
        Private tributeAccountNameField As String
        
        Private tributeAccountRefField As String
        
        Private typeField As Integer
        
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
                ' Same Double behaviour as Disbursement.amount: approximate fractions and no range
                ' check.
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
        Public Property fundraiser() As String
            Get
                Return Me.fundraiserField
            End Get
            Set
                Me.fundraiserField = value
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
        Public Property originalAccountName() As String
            Get
                Return Me.originalAccountNameField
            End Get
            Set
                Me.originalAccountNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property originalAccountRef() As String
            Get
                Return Me.originalAccountRefField
            End Get
            Set
                Me.originalAccountRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property originalTransactionRef() As String
            Get
                Return Me.originalTransactionRefField
            End Get
            Set
                Me.originalTransactionRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pledgeRef() As String
            Get
                Return Me.pledgeRefField
            End Get
            Set
                ' Accepts any string; no existence check is made on the referenced pledge.
                Me.pledgeRefField = value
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
                ' An Integer default of 0 is sent when this is never set, indistinguishable from
                ' an explicit 0.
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
                ' Assigning Nothing removes the SoftCredit; no other field changes as a result.
                Me.softCreditField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tributeAccountName() As String
            Get
                Return Me.tributeAccountNameField
            End Get
            Set
                Me.tributeAccountNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tributeAccountRef() As String
            Get
                Return Me.tributeAccountRefField
            End Get
            Set
                Me.tributeAccountRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property type() As Integer
            Get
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
    Public Class Gift
        
        ''' <summary>
        ''' First field of Gift. It carries the same fields as Payment except pledgeRef, and adds
        ''' nonDeductibleAmount, orderDetail and orderInfo.
        ''' </summary>
        Private accountNameField As String
        
        Private accountRefField As String
        
        ''' <summary>
        ''' amount and nonDeductibleAmount are both Doubles with the usual binary-fraction rounding.
        ''' </summary>
        Private amountField As Double
        
        Private approachField As String
        
        Private attachmentsField() As Attachment
        
        Private campaignField As String
        
        Private createdDateField As Date
        
        Private dateField As Date
        
        Private definedValuesField() As DefinedValue
        
        Private finalField As Boolean
        
        Private fundField As String
        
        Private fundraiserField As String
        
        Private lastModifiedDateField As Date
        
        Private letterField As String
        
        ''' <summary>
        ''' Separate from amount. Nothing here keeps it at or below amount, so amount 100 with
        ''' nonDeductibleAmount 150 is stored as given.
        ''' </summary>
        Private nonDeductibleAmountField As Double
        
        Private noteField As String
        
        Private offsettingRefField As String
        
        ''' <summary>
        ''' orderDetail and orderInfo are independent object references, Nothing until assigned;
        ''' either may be set without the other.
        ''' </summary>
        Private orderDetailField As OrderDetail
        
        Private orderInfoField As OrderInfo
        
        Private originalAccountNameField As String
        
        Private originalAccountRefField As String
        
        Private originalTransactionRefField As String
        
        Private receiptField As String
        
        Private recognitionNameField As String
        
        Private recognitionTypeField As Integer
        
        Private refField As String
        
        Private segmentedTransactionRefField As String
        
        ''' <summary>
        ''' SoftCredit reference with the same by-reference behaviour as in Payment.
        ''' </summary>
        Private softCreditField As SoftCredit
        
        Private tributeAccountNameField As String
        
        Private tributeAccountRefField As String
        
        Private typeField As Integer
        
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
        Public Property fundraiser() As String
            Get
                Return Me.fundraiserField
            End Get
            Set
                Me.fundraiserField = value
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
                ' Reads back the stored value with no derivation from amount; a caller wanting the
                ' deductible part must compute it, e.g. 100 - 30 = 70.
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
        Public Property orderDetail() As OrderDetail
            Get
                ' Returns the assigned OrderDetail instance itself, or Nothing.
                Return Me.orderDetailField
            End Get
            Set
                Me.orderDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderInfo() As OrderInfo
            Get
                ' Returns the assigned OrderInfo instance itself, or Nothing.
                Return Me.orderInfoField
            End Get
            Set
                Me.orderInfoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property originalAccountName() As String
            Get
                Return Me.originalAccountNameField
            End Get
            Set
                Me.originalAccountNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property originalAccountRef() As String
            Get
                Return Me.originalAccountRefField
            End Get
            Set
                Me.originalAccountRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property originalTransactionRef() As String
            Get
                Return Me.originalTransactionRefField
            End Get
            Set
                Me.originalTransactionRefField = value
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
        Public Property tributeAccountName() As String
            Get
                Return Me.tributeAccountNameField
            End Get
            Set
                Me.tributeAccountNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tributeAccountRef() As String
            Get
                Return Me.tributeAccountRefField
            End Get
            Set
                Me.tributeAccountRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property type() As Integer
            Get
                ' Raw Integer code, as in the other record classes; its meaning isn't defined
                ' here.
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries the outcome of an asynchronous add-account call. AsyncCompletedEventArgs
        ''' supplies Error, Cancelled and UserState, and this class only adds the results array and
        ''' a typed Result reader. Every CompletedEventArgs class below has the same layout and
        ''' differs only in the type Result returns.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build one. The results array reference is
        ''' stored as passed, not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Hands error, cancellation flag and caller state to the base class, which is what
            ' RaiseExceptionIfNecessary inspects later.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws before results is touched. A failed call raises TargetInvocationException
                ' with the original error as its inner exception, and a cancelled one raises
                ' InvalidOperationException. A handler should therefore check Error and Cancelled,
                ' or catch, before reading Result.
                Me.RaiseExceptionIfNecessary
                ' Only element 0 is read. A Nothing element comes back as Nothing, and a Nothing
                ' or empty results array throws when indexed.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addAndProcessGiftCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as addAccountCompletedEventArgs, for the add-and-process-gift call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Restricted to the assembly; the caller's results array is kept by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Surfaces a stored error or cancellation as an exception, so a failed call never
                ' yields a Result value.
                Me.RaiseExceptionIfNecessary
                ' Reads the first result only; any further elements in the array are ignored.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addAndProcessPaymentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome holder for the add-and-process-payment call, with a String result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array exactly as given, so the call's results must be in place before the
        ''' args are handed to a handler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guard that must run first; without it, a failed call would reach the indexing
                ' with whatever results holds.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is returned as a String; Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addContactCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome holder for the add-contact call. Reading Result is the only place the results
        ''' array is used.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancelled flag and the caller's state object,
            ' and exposes them as Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' If Cancelled is True, this throws even when Error is Nothing.
                Me.RaiseExceptionIfNecessary
                ' Returns the first element as a String; an empty array throws
                ' IndexOutOfRangeException here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addDisbursementCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome holder for the add-disbursement call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor: code outside this assembly can only receive these args, not create
        ''' them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Failure or cancellation is turned into an exception here rather than into a
                ' Nothing result.
                Me.RaiseExceptionIfNecessary
                ' A successful call with a Nothing first element returns Nothing, so callers
                ' should not assume a non-empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addGiftCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome holder for the add-gift call, with a String result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The results array is not validated on construction; problems with it only show up when
        ''' Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Runs on every read, so repeated reads of a failed call throw each time.
                Me.RaiseExceptionIfNecessary
                ' Single-element read; the array length is not checked beforehand.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addLoginCredentialsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome holder for the add-login-credentials call. It is the one class here whose Result
        ''' is a LoginCredentialsResponse rather than a String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the other CompletedEventArgs classes; the array is kept by
        ''' reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LoginCredentialsResponse
            Get
                ' Throws on error or cancellation before any cast is attempted.
                Me.RaiseExceptionIfNecessary
                ' For this class type, CType acts as a cast, not a conversion. An element of
                ' another type raises InvalidCastException, while Nothing passes through as
                ' Nothing.
                Return CType(Me.results(0),LoginCredentialsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addNoteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome holder for the add-note call, with a String result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' UserState given here lets a handler match this completion to the call that started it
        ''' when several calls are in flight.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guard against reading results from a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as a String.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addOutlookIntegrationEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome holder for the add-Outlook-integration-email call, with a String result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The results array reference is stored unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Rethrows the stored failure, wrapped, or signals cancellation before any result
                ' is returned.
                Me.RaiseExceptionIfNecessary
                ' First element only, as a String; Nothing is returned unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addPaymentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome holder for the add-payment call, with a String result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the args from the call's results, error, cancellation flag and state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Failure and cancellation both surface here as exceptions.
                Me.RaiseExceptionIfNecessary
                ' Reads element 0; an empty or Nothing results array throws at this line.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addPledgeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome holder for the add-pledge call, with a String result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base class keeps the state object, so it is available as UserState even when the
        ''' call failed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Must precede the index read so errors are reported instead of a missing value.
                Me.RaiseExceptionIfNecessary
                ' Returns the first element as a String.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addRecurringGiftCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome holder for the add-recurring-gift call, the last of the String-result classes.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array by reference; the same construction is used by every CompletedEventArgs
        ''' class in this file.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws on a stored error or on cancellation, as in the other classes.
                Me.RaiseExceptionIfNecessary
                ' Element 0 returned as a String; no other element is read.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
