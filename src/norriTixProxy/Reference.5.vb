' Declares the data types exchanged with a SOAP web service in the fenmefenAPI/service namespace.
' Two are request bodies that carry connection and login credentials. The rest are records for
' pledges, segmented pledges and donations, recurring gifts and their schedules, payment
' schedules, and account relationships. Every class keeps private backing fields behind
' pass-through properties, with no validation, defaults or computed values, so what a caller
' assigns is exactly what gets serialized, and what a response fills in is exactly what callers
' read. Types nest by reference: pledges, gifts and schedules point at payment schedule objects,
' and a Relationship points at a RelationshipType. No call order is needed between members: an
' object is filled one property at a time and then serialized as a whole.
Option Strict On
Option Explicit On


Namespace norriTixProxy

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Partial Public Class ExternalLoginRequest

        ''' <summary>
        ''' Request body for the login call. Each public property is serialized as a SOAP element
        ''' with the same name in the fenmefenAPI/service namespace, because no element attribute
        ''' renames it. Renaming a property therefore changes the name sent on the wire. The
        ''' GeneratedCode attribute marks this class as tool output, so added members belong in a
        ''' separate Partial Class file that regeneration leaves alone. Serializable makes runtime
        ''' serialization work on the private backing fields, so renaming a field affects that form
        ''' even when the XML stays the same. DebuggerStepThrough makes the debugger step over these
        ''' accessors, so set breakpoints in calling code instead.
        ''' </summary>
        Private applicationContextField As String

        ''' <summary>
        ''' No constructor is declared in this class, so every String field starts as Nothing until
        ''' a setter runs. A request sent without setting, for example, applicationName carries that
        ''' Nothing through to serialization unchanged, because no property here substitutes a
        ''' default value.
        ''' </summary>
        Private applicationNameField As String

        Private databaseIdField As String

        Private loginIdField As String

        Private passwordField As String

        ''' <summary>
        ''' XML names are case-sensitive but VB identifiers are not. Renaming this property to
        ''' ApplicationContext still compiles at every call site, yet it changes the element name
        ''' the service receives. Keep the exact casing of every property in this file.
        ''' </summary>
        Public Property applicationContext() As String
            Get
                Return Me.applicationContextField
            End Get
            Set
                Me.applicationContextField = value
            End Set
        End Property

        Public Property applicationName() As String
            Get
                Return Me.applicationNameField
            End Get
            Set
                ' The setter stores the value as given. It does not trim, check length or reject
                ' Nothing, so any checks on the login values must happen before assignment.
                Me.applicationNameField = value
            End Set
        End Property

        Public Property databaseId() As String
            Get
                Return Me.databaseIdField
            End Get
            Set
                Me.databaseIdField = value
            End Set
        End Property

        Public Property loginId() As String
            Get
                Return Me.loginIdField
            End Get
            Set
                Me.loginIdField = value
            End Set
        End Property

        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                ' The value is held in memory as an ordinary String field for the life of the
                ' object. Any copy or log of this object therefore includes the text as assigned.
                Me.passwordField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Partial Public Class ConnectRequest

        ''' <summary>
        ''' The three properties declared here match three of ExternalLoginRequest's in name and
        ''' type, but the two classes declare them separately. Filling one request from the other
        ''' means copying each property by hand, for example connect.databaseId = login.databaseId.
        ''' Adding a member to one class does not add it to the other.
        ''' </summary>
        Private applicationContextField As String

        Private databaseIdField As String

        Private passwordField As String

        Public Property applicationContext() As String
            Get
                Return Me.applicationContextField
            End Get
            Set
                ' A plain assignment of the caller's reference. A String cannot be changed in
                ' place, so later edits to the caller's variable do not reach this field.
                Me.applicationContextField = value
            End Set
        End Property

        Public Property databaseId() As String
            Get
                Return Me.databaseIdField
            End Get
            Set
                Me.databaseIdField = value
            End Set
        End Property

        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Partial Public Class SegmentedPledge

        ''' <summary>
        ''' The record carries identity strings (ref, accountRef, offsettingRef), stored money
        ''' amounts, dates, flags and a heterogeneous segments array. No property reads another, so
        ''' the object holds no invariant between its fields. For example, setting totalAmount to
        ''' 100 leaves outstandingBalance at whatever it held before.
        ''' </summary>
        Private accountNameField As String

        Private accountRefField As String

        ''' <summary>
        ''' Money is stored as Double, a binary floating-point type, so decimal amounts are often
        ''' not exact. 0.1 + 0.2 gives 0.30000000000000004, not 0.3. Compare amounts with a
        ''' tolerance or convert them to Decimal before summing, rather than testing them for
        ''' equality.
        ''' </summary>
        Private arrearsAmountField As Double

        ''' <summary>
        ''' The field holds a reference to a CustomPaymentSchedule, or Nothing when unset. The
        ''' getter hands back that same instance, so changing installmentAmounts through
        ''' pledge.consolidatedCustomSchedule changes this pledge's schedule too. Assigning one
        ''' schedule object to two pledges makes them share it.
        ''' </summary>
        Private consolidatedCustomScheduleField As CustomPaymentSchedule

        ''' <summary>
        ''' Date is a value type and cannot be Nothing. An unset date holds Date.MinValue. The class
        ''' has no companion "Specified" flag for any of its members, so the serializer cannot leave
        ''' a date out: a record built without createdDate still sends a value, namely
        ''' Date.MinValue.
        ''' </summary>
        Private createdDateField As Date

        ''' <summary>
        ''' The backing field can use an ordinary name, but the property below needs brackets. Date
        ''' is a VB keyword, and the brackets keep the exact name "date" for the serialized element.
        ''' </summary>
        Private dateField As Date

        ''' <summary>
        ''' A Boolean defaults to False, so after a new object is built, an unset final cannot be
        ''' told apart from one explicitly set to False. Code that needs to know whether it was
        ''' assigned must track that itself.
        ''' </summary>
        Private finalField As Boolean

        Private lastModifiedDateField As Date

        Private nextPaymentAmountField As Double

        Private nextPaymentDateField As Date

        Private offsettingRefField As String

        Private outstandingBalanceField As Double

        Private refField As String

        ''' <summary>
        ''' The array is typed Object, so each item keeps its own runtime type. When the array is
        ''' serialized, the serializer must recognise each item's type. An item of a type it has not
        ''' been told about makes serialization throw InvalidOperationException instead of being
        ''' skipped.
        ''' </summary>
        Private segmentsField() As Object

        ''' <summary>
        ''' totalAmount and totalNonDeductibleAmount are stored, not computed from segments.
        ''' Replacing or editing the segments array leaves both totals unchanged, so a caller that
        ''' changes the segments must update the totals too if they are meant to agree.
        ''' </summary>
        Private totalAmountField As Double

        Private totalNonDeductibleAmountField As Double

        ''' <summary>
        ''' The type code is a bare Integer with no enumeration, so any Integer is accepted,
        ''' including zero or a negative number. Because Option Strict is on, assigning a Double
        ''' needs an explicit CInt, which rounds halves to even: CInt(2.5) gives 2 and CInt(3.5)
        ''' gives 4.
        ''' </summary>
        Private typeField As Integer

        Private upgradedField As Boolean

        Public Property accountName() As String
            Get
                Return Me.accountNameField
            End Get
            Set
                Me.accountNameField = value
            End Set
        End Property

        Public Property accountRef() As String
            Get
                Return Me.accountRefField
            End Get
            Set
                Me.accountRefField = value
            End Set
        End Property

        Public Property arrearsAmount() As Double
            Get
                Return Me.arrearsAmountField
            End Get
            Set
                Me.arrearsAmountField = value
            End Set
        End Property

        Public Property consolidatedCustomSchedule() As CustomPaymentSchedule
            Get
                Return Me.consolidatedCustomScheduleField
            End Get
            Set
                Me.consolidatedCustomScheduleField = value
            End Set
        End Property

        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property

        ''' <summary>
        ''' Outside the class, callers can write pledge.date without brackets, because VB allows a
        ''' keyword as a member name after the dot. Brackets are needed only where the name stands
        ''' alone, as in this declaration.
        ''' </summary>
        Public Property [date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property

        Public Property final() As Boolean
            Get
                Return Me.finalField
            End Get
            Set
                Me.finalField = value
            End Set
        End Property

        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property

        Public Property nextPaymentAmount() As Double
            Get
                Return Me.nextPaymentAmountField
            End Get
            Set
                Me.nextPaymentAmountField = value
            End Set
        End Property

        Public Property nextPaymentDate() As Date
            Get
                Return Me.nextPaymentDateField
            End Get
            Set
                Me.nextPaymentDateField = value
            End Set
        End Property

        Public Property offsettingRef() As String
            Get
                Return Me.offsettingRefField
            End Get
            Set
                Me.offsettingRefField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored number and does no arithmetic. The value is neither
        ''' totalAmount minus anything nor the sum of the segments unless whoever filled the object
        ''' made it so.
        ''' </summary>
        Public Property outstandingBalance() As Double
            Get
                Return Me.outstandingBalanceField
            End Get
            Set
                Me.outstandingBalanceField = value
            End Set
        End Property

        Public Property ref() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored array itself, not a copy. Assigning to an element, such as
        ''' pledge.segments(0) = x, changes this object's data. The setter likewise keeps the
        ''' caller's array, so the caller's later edits show up here.
        ''' </summary>
        Public Property segments() As Object()
            Get
                Return Me.segmentsField
            End Get
            Set
                Me.segmentsField = value
            End Set
        End Property

        Public Property totalAmount() As Double
            Get
                Return Me.totalAmountField
            End Get
            Set
                Me.totalAmountField = value
            End Set
        End Property

        Public Property totalNonDeductibleAmount() As Double
            Get
                Return Me.totalNonDeductibleAmountField
            End Get
            Set
                Me.totalNonDeductibleAmountField = value
            End Set
        End Property

        Public Property type() As Integer
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        ''' <summary>
        ''' Like final, this Boolean reads False both when it was never set and when it was set to
        ''' False.
        ''' </summary>
        Public Property upgraded() As Boolean
            Get
                Return Me.upgradedField
            End Get
            Set
                Me.upgradedField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Partial Public Class CustomPaymentSchedule

        ''' <summary>
        ''' installmentAmounts and installmentDates are two independent arrays, and nothing here
        ''' keeps their lengths equal. With three amounts and two dates, reading installmentDates(2)
        ''' while walking the amounts throws IndexOutOfRangeException. Code that pairs them by index
        ''' should loop only to the smaller upper bound, or check the lengths first.
        ''' </summary>
        Private installmentAmountsField() As Double

        ''' <summary>
        ''' Each element is a Date value. A slot that was allocated but never filled, for example
        ''' after ReDim installmentDates(4), holds Date.MinValue rather than Nothing.
        ''' </summary>
        Private installmentDatesField() As Date

        Private noteField As String

        ''' <summary>
        ''' An untyped Integer code. Its meaning is not defined here, and any value, including 0
        ''' from an unset field, passes through unchanged.
        ''' </summary>
        Private processTypeField As Integer

        Public Property installmentAmounts() As Double()
            Get
                Return Me.installmentAmountsField
            End Get
            Set
                ' The setter stores the caller's array reference. Calling ReDim Preserve on the
                ' caller's variable afterwards creates a new array, so this field keeps pointing
                ' at the old one and does not see the resize.
                Me.installmentAmountsField = value
            End Set
        End Property

        Public Property installmentDates() As Date()
            Get
                Return Me.installmentDatesField
            End Get
            Set
                Me.installmentDatesField = value
            End Set
        End Property

        ''' <summary>
        ''' A free-text note. No length limit or trimming is applied, so the text goes into
        ''' serialization exactly as assigned.
        ''' </summary>
        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property

        Public Property processType() As Integer
            Get
                Return Me.processTypeField
            End Get
            Set
                Me.processTypeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Partial Public Class SegmentedDonation

        ''' <summary>
        ''' The record has the same identity, date, flag, segments and total members as
        ''' SegmentedPledge, with the same names and types. It lacks the schedule, arrears,
        ''' next-payment, outstanding-balance and upgraded members. The two classes share no
        ''' declarations, so code that handles both must access each one separately.
        ''' </summary>
        Private accountNameField As String

        Private accountRefField As String

        Private createdDateField As Date

        Private dateField As Date

        Private finalField As Boolean

        Private lastModifiedDateField As Date

        Private offsettingRefField As String

        Private refField As String

        ''' <summary>
        ''' As in SegmentedPledge, the items are typed Object. Each item's runtime type must be one
        ''' the serializer recognises, or serialization throws.
        ''' </summary>
        Private segmentsField() As Object

        ''' <summary>
        ''' A stored figure, not recomputed when segments changes. An empty or Nothing segments
        ''' array does not force this to zero.
        ''' </summary>
        Private totalAmountField As Double

        Private totalNonDeductibleAmountField As Double

        Private typeField As Integer

        Public Property accountName() As String
            Get
                Return Me.accountNameField
            End Get
            Set
                Me.accountNameField = value
            End Set
        End Property

        Public Property accountRef() As String
            Get
                Return Me.accountRefField
            End Get
            Set
                Me.accountRefField = value
            End Set
        End Property

        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property

        ''' <summary>
        ''' Brackets again escape the Date keyword so the property keeps the exact name "date". The
        ''' field it wraps starts at Date.MinValue until set.
        ''' </summary>
        Public Property [date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property

        Public Property final() As Boolean
            Get
                Return Me.finalField
            End Get
            Set
                Me.finalField = value
            End Set
        End Property

        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property

        Public Property offsettingRef() As String
            Get
                Return Me.offsettingRefField
            End Get
            Set
                Me.offsettingRefField = value
            End Set
        End Property

        Public Property ref() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property

        Public Property segments() As Object()
            Get
                Return Me.segmentsField
            End Get
            Set
                Me.segmentsField = value
            End Set
        End Property

        Public Property totalAmount() As Double
            Get
                Return Me.totalAmountField
            End Get
            Set
                Me.totalAmountField = value
            End Set
        End Property

        Public Property totalNonDeductibleAmount() As Double
            Get
                Return Me.totalNonDeductibleAmountField
            End Get
            Set
                Me.totalNonDeductibleAmountField = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer code, with no check on its range and no link to SegmentedPledge.type beyond
        ''' the shared name.
        ''' </summary>
        Public Property type() As Integer
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Partial Public Class RelationshipType

        ''' <summary>
        ''' The record holds an identity string, audit dates, a disabled flag and two role strings.
        ''' The disabled flag is only stored: no code in this class reads it or changes its
        ''' behaviour, so filtering out disabled types is up to whoever reads the records.
        ''' </summary>
        Private createdDateField As Date

        Private disabledField As Boolean

        Private lastModifiedDateField As Date

        Private refField As String

        ''' <summary>
        ''' role1 and role2 are two separate String properties with no ordering rule between them.
        ''' Swapping the values sends each string under the other element name, and the class cannot
        ''' detect that.
        ''' </summary>
        Private role1Field As String

        Private role2Field As String

        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property

        ''' <summary>
        ''' A Boolean that defaults to False, so a freshly built RelationshipType reads as not
        ''' disabled until told otherwise.
        ''' </summary>
        Public Property disabled() As Boolean
            Get
                Return Me.disabledField
            End Get
            Set
                Me.disabledField = value
            End Set
        End Property

        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property

        Public Property ref() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property

        Public Property role1() As String
            Get
                Return Me.role1Field
            End Get
            Set
                Me.role1Field = value
            End Set
        End Property

        Public Property role2() As String
            Get
                Return Me.role2Field
            End Get
            Set
                Me.role2Field = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Partial Public Class Relationship

        ''' <summary>
        ''' A relationship pairs two accounts, each given as a name and a ref string. Nothing keeps
        ''' a name consistent with its ref: changing account1Ref leaves account1Name as it was. Code
        ''' that rekeys a relationship should update both members of the pair.
        ''' </summary>
        Private account1NameField As String

        Private account1RefField As String

        Private account2NameField As String

        Private account2RefField As String

        Private createdDateField As Date

        ''' <summary>
        ''' A reference to an array of DefinedValue. The field starts as Nothing, which is distinct
        ''' from a zero-length array. A loop such as For Each v In rel.definedValues throws
        ''' NullReferenceException until an array, even an empty one, has been assigned.
        ''' </summary>
        Private definedValuesField() As DefinedValue

        ''' <summary>
        ''' startDate and endDate are independent Date values, and nothing checks their order. An
        ''' unset endDate holds Date.MinValue, which is earlier than any real startDate. A test such
        ''' as endDate &lt; Today therefore reads an unset end date as already past, unless it first
        ''' compares against Date.MinValue.
        ''' </summary>
        Private endDateField As Date

        ''' <summary>
        ''' Unlike account1Ref and account2Ref, which are Strings, hohAccount and
        ''' matchingGiftAccount are Integers. Under Option Strict, a String must be converted with
        ''' CInt, which throws InvalidCastException for text that does not parse, such as "12a".
        ''' </summary>
        Private hohAccountField As Integer

        Private lastModifiedDateField As Date

        Private matchingGiftAccountField As Integer

        Private matchingGiftTermsField As String

        Private noteField As String

        Private refField As String

        Private startDateField As Date

        ''' <summary>
        ''' Here type is a RelationshipType object, not the Integer code used by the other record
        ''' classes in this file. It is Nothing until assigned, so rel.type.role1 throws
        ''' NullReferenceException on a relationship whose type was never set.
        ''' </summary>
        Private typeField As RelationshipType

        Public Property account1Name() As String
            Get
                Return Me.account1NameField
            End Get
            Set
                Me.account1NameField = value
            End Set
        End Property

        Public Property account1Ref() As String
            Get
                Return Me.account1RefField
            End Get
            Set
                Me.account1RefField = value
            End Set
        End Property

        Public Property account2Name() As String
            Get
                Return Me.account2NameField
            End Get
            Set
                Me.account2NameField = value
            End Set
        End Property

        Public Property account2Ref() As String
            Get
                Return Me.account2RefField
            End Get
            Set
                Me.account2RefField = value
            End Set
        End Property

        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property

        Public Property definedValues() As DefinedValue()
            Get
                Return Me.definedValuesField
            End Get
            Set
                Me.definedValuesField = value
            End Set
        End Property

        Public Property endDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property

        Public Property hohAccount() As Integer
            Get
                Return Me.hohAccountField
            End Get
            Set
                Me.hohAccountField = value
            End Set
        End Property

        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property

        Public Property matchingGiftAccount() As Integer
            Get
                Return Me.matchingGiftAccountField
            End Get
            Set
                Me.matchingGiftAccountField = value
            End Set
        End Property

        ''' <summary>
        ''' A free-text String alongside the Integer matchingGiftAccount. The two members are stored
        ''' separately and nothing here ties one to the other.
        ''' </summary>
        Public Property matchingGiftTerms() As String
            Get
                Return Me.matchingGiftTermsField
            End Get
            Set
                Me.matchingGiftTermsField = value
            End Set
        End Property

        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property

        Public Property ref() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property

        Public Property startDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the shared RelationshipType instance. Setting rel.type.disabled =
        ''' True through it changes that object for every Relationship holding the same reference.
        ''' </summary>
        Public Property type() As RelationshipType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Partial Public Class RecurringGiftSchedule

        ''' <summary>
        ''' A recurring gift schedule combines money amounts, text classification fields (approach,
        ''' campaign, fund, fundraiser, letter, receipt), three original* fields, a tribute account
        ''' pair, and references to a StandardPaymentSchedule, a Valuable and a SoftCredit. Every
        ''' member is an independent stored value. The class applies no rule between amount, the
        ''' schedule's installmentAmount and nextGiftAmount.
        ''' </summary>
        Private accountNameField As String

        Private accountRefField As String

        ''' <summary>
        ''' amount, linkedGiftsAmount, nextGiftAmount and nonDeductibleAmount are four separate
        ''' Doubles, all starting at 0. Setting amount to 50 does not change nextGiftAmount, which
        ''' stays 0 and is sent as 0 unless set explicitly.
        ''' </summary>
        Private amountField As Double

        Private approachField As String

        ''' <summary>
        ''' An array reference that is Nothing until assigned. The getter and setter pass the same
        ''' array object through, so adding an attachment means building a new array with one more
        ''' slot, for example with ReDim Preserve on a local copy, and assigning it back.
        ''' </summary>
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

        Private linkedGiftsAmountField As Double

        Private nextGiftAmountField As Double

        Private nextGiftDateField As Date

        Private nonDeductibleAmountField As Double

        Private noteField As String

        ''' <summary>
        ''' The three original* Strings are stored independently of accountName and accountRef.
        ''' Nothing here copies or compares them, so both sets of values must be filled
        ''' deliberately.
        ''' </summary>
        Private originalAccountNameField As String

        Private originalAccountRefField As String

        Private originalTransactionRefField As String

        Private receiptField As String

        Private recognitionNameField As String

        ''' <summary>
        ''' An Integer code with no enumeration, accepted as given. An unset value reads as 0 and is
        ''' sent as 0, just as an explicit 0 would be.
        ''' </summary>
        Private recognitionTypeField As Integer

        Private refField As String

        ''' <summary>
        ''' A reference to a StandardPaymentSchedule, or Nothing. Two RecurringGiftSchedule objects
        ''' given the same instance share it, so a later change to frequency through one shows up in
        ''' the other.
        ''' </summary>
        Private scheduleField As StandardPaymentSchedule

        ''' <summary>
        ''' A reference to a Valuable object that starts as Nothing. Like the other object-typed
        ''' members, the getter returns the stored instance itself, not a copy.
        ''' </summary>
        Private scheduledValuableField As Valuable

        Private softCreditField As SoftCredit

        ''' <summary>
        ''' tributeAccountName and tributeAccountRef form a name-and-ref pair with no consistency
        ''' check between them, as with the account pairs in Relationship.
        ''' </summary>
        Private tributeAccountNameField As String

        Private tributeAccountRefField As String

        Private typeField As Integer

        Public Property accountName() As String
            Get
                Return Me.accountNameField
            End Get
            Set
                Me.accountNameField = value
            End Set
        End Property

        Public Property accountRef() As String
            Get
                Return Me.accountRefField
            End Get
            Set
                Me.accountRefField = value
            End Set
        End Property

        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property

        Public Property approach() As String
            Get
                Return Me.approachField
            End Get
            Set
                Me.approachField = value
            End Set
        End Property

        Public Property attachments() As Attachment()
            Get
                Return Me.attachmentsField
            End Get
            Set
                Me.attachmentsField = value
            End Set
        End Property

        Public Property campaign() As String
            Get
                Return Me.campaignField
            End Get
            Set
                Me.campaignField = value
            End Set
        End Property

        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property

        Public Property [date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property

        Public Property definedValues() As DefinedValue()
            Get
                Return Me.definedValuesField
            End Get
            Set
                Me.definedValuesField = value
            End Set
        End Property

        Public Property final() As Boolean
            Get
                Return Me.finalField
            End Get
            Set
                Me.finalField = value
            End Set
        End Property

        Public Property fund() As String
            Get
                Return Me.fundField
            End Get
            Set
                Me.fundField = value
            End Set
        End Property

        Public Property fundraiser() As String
            Get
                Return Me.fundraiserField
            End Get
            Set
                Me.fundraiserField = value
            End Set
        End Property

        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property

        Public Property letter() As String
            Get
                Return Me.letterField
            End Get
            Set
                Me.letterField = value
            End Set
        End Property

        Public Property linkedGiftsAmount() As Double
            Get
                Return Me.linkedGiftsAmountField
            End Get
            Set
                Me.linkedGiftsAmountField = value
            End Set
        End Property

        Public Property nextGiftAmount() As Double
            Get
                Return Me.nextGiftAmountField
            End Get
            Set
                Me.nextGiftAmountField = value
            End Set
        End Property

        Public Property nextGiftDate() As Date
            Get
                Return Me.nextGiftDateField
            End Get
            Set
                Me.nextGiftDateField = value
            End Set
        End Property

        Public Property nonDeductibleAmount() As Double
            Get
                Return Me.nonDeductibleAmountField
            End Get
            Set
                Me.nonDeductibleAmountField = value
            End Set
        End Property

        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property

        Public Property originalAccountName() As String
            Get
                Return Me.originalAccountNameField
            End Get
            Set
                Me.originalAccountNameField = value
            End Set
        End Property

        Public Property originalAccountRef() As String
            Get
                Return Me.originalAccountRefField
            End Get
            Set
                Me.originalAccountRefField = value
            End Set
        End Property

        Public Property originalTransactionRef() As String
            Get
                Return Me.originalTransactionRefField
            End Get
            Set
                Me.originalTransactionRefField = value
            End Set
        End Property

        Public Property receipt() As String
            Get
                Return Me.receiptField
            End Get
            Set
                Me.receiptField = value
            End Set
        End Property

        Public Property recognitionName() As String
            Get
                Return Me.recognitionNameField
            End Get
            Set
                Me.recognitionNameField = value
            End Set
        End Property

        Public Property recognitionType() As Integer
            Get
                Return Me.recognitionTypeField
            End Get
            Set
                Me.recognitionTypeField = value
            End Set
        End Property

        Public Property ref() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property

        ''' <summary>
        ''' Reading schedule on an object that never had one assigned returns Nothing. Guard before
        ''' reading members such as schedule.frequency.
        ''' </summary>
        Public Property schedule() As StandardPaymentSchedule
            Get
                Return Me.scheduleField
            End Get
            Set
                Me.scheduleField = value
            End Set
        End Property

        Public Property scheduledValuable() As Valuable
            Get
                Return Me.scheduledValuableField
            End Get
            Set
                Me.scheduledValuableField = value
            End Set
        End Property

        Public Property softCredit() As SoftCredit
            Get
                Return Me.softCreditField
            End Get
            Set
                Me.softCreditField = value
            End Set
        End Property

        Public Property tributeAccountName() As String
            Get
                Return Me.tributeAccountNameField
            End Get
            Set
                Me.tributeAccountNameField = value
            End Set
        End Property

        Public Property tributeAccountRef() As String
            Get
                Return Me.tributeAccountRefField
            End Get
            Set
                Me.tributeAccountRefField = value
            End Set
        End Property

        Public Property type() As Integer
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Partial Public Class StandardPaymentSchedule

        ''' <summary>
        ''' A regular schedule described by a start date, an Integer frequency code, one installment
        ''' amount, an Integer process-type code, a stop date and a note. Nothing here computes
        ''' installment dates from these values, and nothing checks that stopDate falls after
        ''' firstInstallmentDate. An unset stopDate is Date.MinValue, which is earlier than any real
        ''' start date.
        ''' </summary>
        Private firstInstallmentDateField As Date

        ''' <summary>
        ''' An Integer code whose meaning is not defined here. Any Integer is stored, including 0
        ''' from an unset field. Under Option Strict, assigning a Long or a Double needs an explicit
        ''' conversion.
        ''' </summary>
        Private frequencyField As Integer

        ''' <summary>
        ''' A single Double per installment, where CustomPaymentSchedule holds arrays of amounts and
        ''' dates. An object of this class therefore describes equal installments only by what its
        ''' fields hold. The Double rounding caveat applies: three installments of 33.33 sum to
        ''' 99.99, not 100.
        ''' </summary>
        Private installmentAmountField As Double

        Private noteField As String

        Private processTypeField As Integer

        Private stopDateField As Date

        Public Property firstInstallmentDate() As Date
            Get
                Return Me.firstInstallmentDateField
            End Get
            Set
                Me.firstInstallmentDateField = value
            End Set
        End Property

        Public Property frequency() As Integer
            Get
                Return Me.frequencyField
            End Get
            Set
                Me.frequencyField = value
            End Set
        End Property

        Public Property installmentAmount() As Double
            Get
                Return Me.installmentAmountField
            End Get
            Set
                Me.installmentAmountField = value
            End Set
        End Property

        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property

        Public Property processType() As Integer
            Get
                Return Me.processTypeField
            End Get
            Set
                Me.processTypeField = value
            End Set
        End Property

        Public Property stopDate() As Date
            Get
                Return Me.stopDateField
            End Get
            Set
                ' The setter stores the date as given, with no comparison against
                ' firstInstallmentDate, so the relation between the two is not enforced here.
                Me.stopDateField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Partial Public Class RecurringGift

        ''' <summary>
        ''' Most of this class's members share their names and types with RecurringGiftSchedule. It
        ''' adds copyRgsElements, offsettingRef, recurringGiftScheduleRef and valuable, and it lacks
        ''' the schedule, next-gift and linked-gifts members. The classes are declared separately,
        ''' so an object of one cannot be assigned to a variable of the other.
        ''' </summary>
        Private accountNameField As String

        Private accountRefField As String

        Private amountField As Double

        Private approachField As String

        Private attachmentsField() As Attachment

        Private campaignField As String

        ''' <summary>
        ''' A Boolean that defaults to False. It is serialized whether or not it was set, so False
        ''' goes out unless a caller sets it to True.
        ''' </summary>
        Private copyRgsElementsField As Boolean

        Private createdDateField As Date

        Private dateField As Date

        Private definedValuesField() As DefinedValue

        Private finalField As Boolean

        Private fundField As String

        Private fundraiserField As String

        Private lastModifiedDateField As Date

        Private letterField As String

        Private nonDeductibleAmountField As Double

        Private noteField As String

        Private offsettingRefField As String

        Private originalAccountNameField As String

        Private originalAccountRefField As String

        Private originalTransactionRefField As String

        Private receiptField As String

        Private recognitionNameField As String

        Private recognitionTypeField As Integer

        ''' <summary>
        ''' recurringGiftScheduleRef is a plain String. Nothing in this class looks it up or checks
        ''' it against a RecurringGiftSchedule object's ref, so a mistyped value is stored and sent
        ''' without complaint.
        ''' </summary>
        Private recurringGiftScheduleRefField As String

        Private refField As String

        Private softCreditField As SoftCredit

        Private tributeAccountNameField As String

        Private tributeAccountRefField As String

        Private typeField As Integer

        ''' <summary>
        ''' A reference to a Valuable that starts as Nothing. This class names the member valuable,
        ''' while RecurringGiftSchedule uses scheduledValuable. Code copying between the two classes
        ''' must map one name onto the other by hand.
        ''' </summary>
        Private valuableField As Valuable

        Public Property accountName() As String
            Get
                Return Me.accountNameField
            End Get
            Set
                Me.accountNameField = value
            End Set
        End Property

        Public Property accountRef() As String
            Get
                Return Me.accountRefField
            End Get
            Set
                Me.accountRefField = value
            End Set
        End Property

        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property

        Public Property approach() As String
            Get
                Return Me.approachField
            End Get
            Set
                Me.approachField = value
            End Set
        End Property

        Public Property attachments() As Attachment()
            Get
                Return Me.attachmentsField
            End Get
            Set
                Me.attachmentsField = value
            End Set
        End Property

        Public Property campaign() As String
            Get
                Return Me.campaignField
            End Get
            Set
                Me.campaignField = value
            End Set
        End Property

        Public Property copyRgsElements() As Boolean
            Get
                Return Me.copyRgsElementsField
            End Get
            Set
                Me.copyRgsElementsField = value
            End Set
        End Property

        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property

        ''' <summary>
        ''' The bracketed name again keeps the serialized element called "date". Date.MinValue
        ''' remains in the field until a caller sets a real date.
        ''' </summary>
        Public Property [date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property

        Public Property definedValues() As DefinedValue()
            Get
                Return Me.definedValuesField
            End Get
            Set
                Me.definedValuesField = value
            End Set
        End Property

        Public Property final() As Boolean
            Get
                Return Me.finalField
            End Get
            Set
                Me.finalField = value
            End Set
        End Property

        Public Property fund() As String
            Get
                Return Me.fundField
            End Get
            Set
                Me.fundField = value
            End Set
        End Property

        Public Property fundraiser() As String
            Get
                Return Me.fundraiserField
            End Get
            Set
                Me.fundraiserField = value
            End Set
        End Property

        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property

        Public Property letter() As String
            Get
                Return Me.letterField
            End Get
            Set
                Me.letterField = value
            End Set
        End Property

        Public Property nonDeductibleAmount() As Double
            Get
                Return Me.nonDeductibleAmountField
            End Get
            Set
                Me.nonDeductibleAmountField = value
            End Set
        End Property

        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property

        Public Property offsettingRef() As String
            Get
                Return Me.offsettingRefField
            End Get
            Set
                Me.offsettingRefField = value
            End Set
        End Property

        Public Property originalAccountName() As String
            Get
                Return Me.originalAccountNameField
            End Get
            Set
                Me.originalAccountNameField = value
            End Set
        End Property

        Public Property originalAccountRef() As String
            Get
                Return Me.originalAccountRefField
            End Get
            Set
                Me.originalAccountRefField = value
            End Set
        End Property

        Public Property originalTransactionRef() As String
            Get
                Return Me.originalTransactionRefField
            End Get
            Set
                Me.originalTransactionRefField = value
            End Set
        End Property

        Public Property receipt() As String
            Get
                Return Me.receiptField
            End Get
            Set
                Me.receiptField = value
            End Set
        End Property

        Public Property recognitionName() As String
            Get
                Return Me.recognitionNameField
            End Get
            Set
                Me.recognitionNameField = value
            End Set
        End Property

        Public Property recognitionType() As Integer
            Get
                Return Me.recognitionTypeField
            End Get
            Set
                Me.recognitionTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns whatever String was last assigned, possibly Nothing. Test it before
        ''' using it as a lookup key.
        ''' </summary>
        Public Property recurringGiftScheduleRef() As String
            Get
                Return Me.recurringGiftScheduleRefField
            End Get
            Set
                Me.recurringGiftScheduleRefField = value
            End Set
        End Property

        Public Property ref() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property

        Public Property softCredit() As SoftCredit
            Get
                Return Me.softCreditField
            End Get
            Set
                Me.softCreditField = value
            End Set
        End Property

        Public Property tributeAccountName() As String
            Get
                Return Me.tributeAccountNameField
            End Get
            Set
                Me.tributeAccountNameField = value
            End Set
        End Property

        Public Property tributeAccountRef() As String
            Get
                Return Me.tributeAccountRefField
            End Get
            Set
                Me.tributeAccountRefField = value
            End Set
        End Property

        Public Property type() As Integer
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        Public Property valuable() As Valuable
            Get
                Return Me.valuableField
            End Get
            Set
                ' The setter keeps the caller's object, so changes the caller later makes to that
                ' Valuable are visible through this property.
                Me.valuableField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Partial Public Class Pledge

        ''' <summary>
        ''' Pledge is the widest record in this file. It can hold both a standardSchedule and a
        ''' customSchedule, both a paymentValuable and a scheduledValuable, stored balance figures,
        ''' and a write-off flag with its date. No member here enforces that only one schedule is
        ''' set or that the balances add up. Any such rule lives with the code that fills or reads
        ''' the object.
        ''' </summary>
        Private accountNameField As String

        Private accountRefField As String

        Private amountField As Double

        Private approachField As String

        ''' <summary>
        ''' arrearsAmount, initialPaymentAmount, linkedPaymentsAmount, nextPaymentAmount and
        ''' outstandingBalance are separate stored Doubles. With amount = 120 and
        ''' linkedPaymentsAmount = 40, outstandingBalance still reads whatever was assigned to it,
        ''' not 80, because nothing subtracts one from the other.
        ''' </summary>
        Private arrearsAmountField As Double

        Private attachmentsField() As Attachment

        Private campaignField As String

        ''' <summary>
        ''' A Boolean that defaults to False and is always part of the serialized object, so an
        ''' unset value goes out as False.
        ''' </summary>
        Private copyUDFsToFuturePaymentsField As Boolean

        Private createdDateField As Date

        ''' <summary>
        ''' A CustomPaymentSchedule reference, Nothing until set. Its amount and date arrays are
        ''' independent, so check both lengths before pairing installments by index.
        ''' </summary>
        Private customScheduleField As CustomPaymentSchedule

        Private dateField As Date

        Private definedValuesField() As DefinedValue

        Private finalField As Boolean

        Private fundField As String

        Private fundraiserField As String

        Private initialPaymentAmountField As Double

        Private lastModifiedDateField As Date

        Private letterField As String

        Private linkedPaymentsAmountField As Double

        Private nextPaymentAmountField As Double

        Private nextPaymentDateField As Date

        Private nonDeductibleAmountField As Double

        Private noteField As String

        Private offsettingRefField As String

        Private originalAccountNameField As String

        Private originalAccountRefField As String

        Private originalTransactionRefField As String

        Private outstandingBalanceField As Double

        ''' <summary>
        ''' paymentValuable and scheduledValuable are two separate Valuable references. Assigning
        ''' one object to both makes them the same instance, so a change through either property
        ''' shows in the other.
        ''' </summary>
        Private paymentValuableField As Valuable

        Private receiptField As String

        Private recognitionNameField As String

        Private recognitionTypeField As Integer

        Private refField As String

        Private scheduledValuableField As Valuable

        ''' <summary>
        ''' A String reference to another transaction. It is stored as given and never resolved or
        ''' validated here.
        ''' </summary>
        Private segmentedTransactionRefField As String

        Private softCreditField As SoftCredit

        ''' <summary>
        ''' A StandardPaymentSchedule reference alongside customSchedule. Both can be set at once or
        ''' both left as Nothing, and the class treats each combination the same way, because it
        ''' only stores them.
        ''' </summary>
        Private standardScheduleField As StandardPaymentSchedule

        Private tributeAccountNameField As String

        Private tributeAccountRefField As String

        Private typeField As Integer

        ''' <summary>
        ''' writeOff and writeOffDate are independent. A pledge with writeOff = False still carries
        ''' and sends a writeOffDate, which is Date.MinValue when never set. Read the flag before
        ''' trusting the date.
        ''' </summary>
        Private writeOffField As Boolean

        Private writeOffDateField As Date

        Public Property accountName() As String
            Get
                Return Me.accountNameField
            End Get
            Set
                Me.accountNameField = value
            End Set
        End Property

        Public Property accountRef() As String
            Get
                Return Me.accountRefField
            End Get
            Set
                Me.accountRefField = value
            End Set
        End Property

        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property

        Public Property approach() As String
            Get
                Return Me.approachField
            End Get
            Set
                Me.approachField = value
            End Set
        End Property

        Public Property arrearsAmount() As Double
            Get
                Return Me.arrearsAmountField
            End Get
            Set
                Me.arrearsAmountField = value
            End Set
        End Property

        Public Property attachments() As Attachment()
            Get
                Return Me.attachmentsField
            End Get
            Set
                Me.attachmentsField = value
            End Set
        End Property

        Public Property campaign() As String
            Get
                Return Me.campaignField
            End Get
            Set
                Me.campaignField = value
            End Set
        End Property

        Public Property copyUDFsToFuturePayments() As Boolean
            Get
                Return Me.copyUDFsToFuturePaymentsField
            End Get
            Set
                Me.copyUDFsToFuturePaymentsField = value
            End Set
        End Property

        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property

        Public Property customSchedule() As CustomPaymentSchedule
            Get
                Return Me.customScheduleField
            End Get
            Set
                Me.customScheduleField = value
            End Set
        End Property

        Public Property [date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property

        Public Property definedValues() As DefinedValue()
            Get
                Return Me.definedValuesField
            End Get
            Set
                Me.definedValuesField = value
            End Set
        End Property

        Public Property final() As Boolean
            Get
                Return Me.finalField
            End Get
            Set
                Me.finalField = value
            End Set
        End Property

        Public Property fund() As String
            Get
                Return Me.fundField
            End Get
            Set
                Me.fundField = value
            End Set
        End Property

        Public Property fundraiser() As String
            Get
                Return Me.fundraiserField
            End Get
            Set
                Me.fundraiserField = value
            End Set
        End Property

        ''' <summary>
        ''' A Double that starts at 0. A pledge serialized without this being set sends 0, exactly
        ''' as if 0 had been assigned on purpose.
        ''' </summary>
        Public Property initialPaymentAmount() As Double
            Get
                Return Me.initialPaymentAmountField
            End Get
            Set
                Me.initialPaymentAmountField = value
            End Set
        End Property

        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property

        Public Property letter() As String
            Get
                Return Me.letterField
            End Get
            Set
                Me.letterField = value
            End Set
        End Property

        Public Property linkedPaymentsAmount() As Double
            Get
                Return Me.linkedPaymentsAmountField
            End Get
            Set
                Me.linkedPaymentsAmountField = value
            End Set
        End Property

        Public Property nextPaymentAmount() As Double
            Get
                Return Me.nextPaymentAmountField
            End Get
            Set
                Me.nextPaymentAmountField = value
            End Set
        End Property

        Public Property nextPaymentDate() As Date
            Get
                Return Me.nextPaymentDateField
            End Get
            Set
                Me.nextPaymentDateField = value
            End Set
        End Property

        Public Property nonDeductibleAmount() As Double
            Get
                Return Me.nonDeductibleAmountField
            End Get
            Set
                Me.nonDeductibleAmountField = value
            End Set
        End Property

        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property

        Public Property offsettingRef() As String
            Get
                Return Me.offsettingRefField
            End Get
            Set
                Me.offsettingRefField = value
            End Set
        End Property

        Public Property originalAccountName() As String
            Get
                Return Me.originalAccountNameField
            End Get
            Set
                Me.originalAccountNameField = value
            End Set
        End Property

        Public Property originalAccountRef() As String
            Get
                Return Me.originalAccountRefField
            End Get
            Set
                Me.originalAccountRefField = value
            End Set
        End Property

        Public Property originalTransactionRef() As String
            Get
                Return Me.originalTransactionRefField
            End Get
            Set
                Me.originalTransactionRefField = value
            End Set
        End Property

        Public Property outstandingBalance() As Double
            Get
                Return Me.outstandingBalanceField
            End Get
            Set
                Me.outstandingBalanceField = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored Valuable instance or Nothing. Guard before reading any of its
        ''' members.
        ''' </summary>
        Public Property paymentValuable() As Valuable
            Get
                Return Me.paymentValuableField
            End Get
            Set
                Me.paymentValuableField = value
            End Set
        End Property

        Public Property receipt() As String
            Get
                Return Me.receiptField
            End Get
            Set
                Me.receiptField = value
            End Set
        End Property

        Public Property recognitionName() As String
            Get
                Return Me.recognitionNameField
            End Get
            Set
                Me.recognitionNameField = value
            End Set
        End Property

        Public Property recognitionType() As Integer
            Get
                Return Me.recognitionTypeField
            End Get
            Set
                Me.recognitionTypeField = value
            End Set
        End Property

        Public Property ref() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property

        Public Property scheduledValuable() As Valuable
            Get
                Return Me.scheduledValuableField
            End Get
            Set
                Me.scheduledValuableField = value
            End Set
        End Property

        Public Property segmentedTransactionRef() As String
            Get
                Return Me.segmentedTransactionRefField
            End Get
            Set
                Me.segmentedTransactionRefField = value
            End Set
        End Property

        Public Property softCredit() As SoftCredit
            Get
                Return Me.softCreditField
            End Get
            Set
                Me.softCreditField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored schedule instance, so editing installmentAmount through
        ''' pledge.standardSchedule changes the schedule that any other object sharing it also sees.
        ''' </summary>
        Public Property standardSchedule() As StandardPaymentSchedule
            Get
                Return Me.standardScheduleField
            End Get
            Set
                Me.standardScheduleField = value
            End Set
        End Property

        Public Property tributeAccountName() As String
            Get
                Return Me.tributeAccountNameField
            End Get
            Set
                Me.tributeAccountNameField = value
            End Set
        End Property

        Public Property tributeAccountRef() As String
            Get
                Return Me.tributeAccountRefField
            End Get
            Set
                Me.tributeAccountRefField = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer code shared in name with the other record classes but with no enumeration or
        ''' range check. Under Option Strict, converting from a Double uses CInt, so 1.5 becomes 2
        ''' and 0.5 becomes 0.
        ''' </summary>
        Public Property type() As Integer
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        Public Property writeOff() As Boolean
            Get
                Return Me.writeOffField
            End Get
            Set
                Me.writeOffField = value
            End Set
        End Property

        ''' <summary>
        ''' writeOffDate is a Date value, so it cannot be Nothing. The class has no way to mark it
        ''' absent other than leaving Date.MinValue in place, which is what an unset field holds.
        ''' </summary>
        Public Property writeOffDate() As Date
            Get
                Return Me.writeOffDateField
            End Get
            Set
                Me.writeOffDateField = value
            End Set
        End Property
    End Class

End Namespace
