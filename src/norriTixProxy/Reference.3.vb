' Defines the data types that carry order lines, discounts, account roles, personas, privacy
' settings, giving figures, preferences and paged or criteria-based query requests as SOAP-encoded
' messages in the fenmefenAPI/service namespace. Each class is a set of private fields behind
' public read/write properties with no logic, validation or defaults beyond those of the runtime,
' so each value is returned exactly as it was set or deserialized. XmlSerializer, guided by
' SoapTypeAttribute, maps each public property to an encoded member with the same name as the
' property, and the types nest by reference: OrderDetail holds a DiscountApplied,
' PrivacyPreferences holds PrivacyPreference objects, Persona holds Phone entries, EntityRole
' holds Persona entries, and the query requests hold SearchCriteria and SortOption arrays. No call
' order is needed, because objects can be filled in any order, and two objects share state only
' when they are given the same referenced object or array.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace norriTixProxy
    
    ''' <summary>
    ''' Describes one order line as the encoded type OrderDetail in the fenmefenAPI/service
    ''' namespace. Renaming the class or any public property changes the XML names the serializer
    ''' reads and writes, so a rename stops this type from matching messages shaped the old way.
    ''' SerializableAttribute lets runtime formatters copy the private fields, which ties that kind
    ''' of stored data to the field names. DebuggerStepThroughAttribute makes the debugger step over
    ''' these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class OrderDetail
        
        ''' <summary>
        ''' Holds one DiscountApplied object rather than an array, and stays Nothing until it is
        ''' assigned. Code that reads amount or promoCode through it must therefore check for
        ''' Nothing first.
        ''' </summary>
        Private discountAppliedField As DiscountApplied
        
        ''' <summary>
        ''' itemName and itemRef are independent strings. Nothing here keeps them consistent, and
        ''' nothing requires either one to be set or non-empty.
        ''' </summary>
        Private itemNameField As String
        
        Private itemRefField As String
        
        ''' <summary>
        ''' Integer with no range check, so a quantity of zero or a negative quantity is kept and
        ''' serialized as given. It reads 0 when it has never been set.
        ''' </summary>
        Private quantityField As Integer
        
        ''' <summary>
        ''' The three unit amounts are per-item Doubles, and no line total is stored or computed in
        ''' this class. For example, quantity 3 and unitRetailPrice 12.5 stay two separate values,
        ''' and any 37.5 must be worked out by whoever uses them.
        ''' </summary>
        Private unitRetailPriceField As Double
        
        ''' <summary>
        ''' Kept apart from the retail price. It defaults to 0.0, which cannot be told apart from an
        ''' explicit zero shipping charge on this object.
        ''' </summary>
        Private unitShippingPriceField As Double
        
        ''' <summary>
        ''' Stored independently of unitRetailPrice, and nothing relates the two, so the taxable
        ''' amount may be any value, larger or smaller than the price.
        ''' </summary>
        Private unitTaxableAmountField As Double
        
        '''<remarks/>
        Public Property discountApplied() As DiscountApplied
            Get
                ' Returns the stored reference itself, so changes made through the returned object
                ' also change this line's discount.
                Return Me.discountAppliedField
            End Get
            Set
                ' Stores the given object without copying it. Assigning Nothing removes the
                ' discount from the line.
                Me.discountAppliedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemName() As String
            Get
                Return Me.itemNameField
            End Get
            Set
                Me.itemNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemRef() As String
            Get
                Return Me.itemRefField
            End Get
            Set
                Me.itemRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantity() As Integer
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property unitRetailPrice() As Double
            Get
                Return Me.unitRetailPriceField
            End Get
            Set
                Me.unitRetailPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property unitShippingPrice() As Double
            Get
                Return Me.unitShippingPriceField
            End Get
            Set
                Me.unitShippingPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property unitTaxableAmount() As Double
            Get
                Return Me.unitTaxableAmountField
            End Get
            Set
                Me.unitTaxableAmountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class DiscountApplied
        
        ''' <summary>
        ''' Describes a discount as the encoded type DiscountApplied, which
        ''' OrderDetail.discountApplied refers to. amount is a Double with no sign or range check,
        ''' and 0.0 is both its default and a value that can be stored deliberately.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' discountName, discountRef and promoCode are independent strings with no format or
        ''' presence checks. Any of them may be Nothing, including after deserialization.
        ''' </summary>
        Private discountNameField As String
        
        Private discountRefField As String
        
        ''' <summary>
        ''' Nothing unless assigned. An empty string and Nothing are different values here, and the
        ''' serializer keeps them apart.
        ''' </summary>
        Private promoCodeField As String
        
        '''<remarks/>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                ' Accepts any Double, including negative values, and stores it unchanged.
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property discountName() As String
            Get
                Return Me.discountNameField
            End Get
            Set
                Me.discountNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property discountRef() As String
            Get
                Return Me.discountRefField
            End Get
            Set
                Me.discountRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property promoCode() As String
            Get
                Return Me.promoCodeField
            End Get
            Set
                Me.promoCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class PhoneAThonList
        
        ''' <summary>
        ''' Describes a list as the encoded type PhoneAThonList. currentCount and initialCount are
        ''' separate Integers: nothing here derives one from the other or keeps currentCount at or
        ''' below initialCount.
        ''' </summary>
        Private currentCountField As Integer
        
        ''' <summary>
        ''' description and name are free strings with no length or content limits in this class.
        ''' </summary>
        Private descriptionField As String
        
        ''' <summary>
        ''' Defaults to False, so a newly constructed list reads as not enabled until this is set to
        ''' True.
        ''' </summary>
        Private enabledField As Boolean
        
        ''' <summary>
        ''' Defaults to 0 and accepts negative values, because the setter performs no check.
        ''' </summary>
        Private initialCountField As Integer
        
        ''' <summary>
        ''' Date is a value type, so this field can never be Nothing. When it has never been set it
        ''' holds Date.MinValue (1 January 0001), and that value is written out like any real date,
        ''' because no companion member marks it as unset.
        ''' </summary>
        Private lastGeneratedField As Date
        
        Private nameField As String
        
        ''' <summary>
        ''' A plain string. Nothing in this class enforces uniqueness or a format.
        ''' </summary>
        Private refField As String
        
        '''<remarks/>
        Public Property currentCount() As Integer
            Get
                Return Me.currentCountField
            End Get
            Set
                ' Stored as given, with no comparison against initialCount.
                Me.currentCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property enabled() As Boolean
            Get
                Return Me.enabledField
            End Get
            Set
                Me.enabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property initialCount() As Integer
            Get
                Return Me.initialCountField
            End Get
            Set
                Me.initialCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastGenerated() As Date
            Get
                Return Me.lastGeneratedField
            End Get
            Set
                Me.lastGeneratedField = value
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
    Public Class OrganizationPreferences
        
        ''' <summary>
        ''' Carries two password settings as the encoded type OrganizationPreferences.
        ''' passwordMinimumLength is stored without a range check, so 0 or a negative number is kept
        ''' as given.
        ''' </summary>
        Private passwordMinimumLengthField As Integer
        
        ''' <summary>
        ''' Defaults to False when it is not set. On this object that default looks the same as a
        ''' False received from a message.
        ''' </summary>
        Private passwordRequireComplexityField As Boolean
        
        '''<remarks/>
        Public Property passwordMinimumLength() As Integer
            Get
                Return Me.passwordMinimumLengthField
            End Get
            Set
                ' Accepts any Integer. Code that enforces a length rule has to do its own bounds
                ' checks.
                Me.passwordMinimumLengthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property passwordRequireComplexity() As Boolean
            Get
                Return Me.passwordRequireComplexityField
            End Get
            Set
                Me.passwordRequireComplexityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class PrivacyPreference
        
        ''' <summary>
        ''' Describes one privacy setting as the encoded type PrivacyPreference. PrivacyPreferences
        ''' uses it both singly and in an array. accountDefined defaults to False.
        ''' </summary>
        Private accountDefinedField As Boolean
        
        ''' <summary>
        ''' A free string. DynamicQuery and PagedDynamicQueryResultsRequest have their own
        ''' applicationGroup strings, and nothing links those to this one.
        ''' </summary>
        Private applicationGroupField As String
        
        ''' <summary>
        ''' String array that stays Nothing until assigned. Readers should handle both Nothing and
        ''' an empty array, since the default gives the first and an assignment can give the second.
        ''' </summary>
        Private hiddenFieldsField() As String
        
        ''' <summary>
        ''' A free string. Persona.type is also a string, but nothing here ties the two together.
        ''' </summary>
        Private personaTypeField As String
        
        ''' <summary>
        ''' A bare Integer with no named values defined in this class, defaulting to 0.
        ''' </summary>
        Private statusField As Integer
        
        '''<remarks/>
        Public Property accountDefined() As Boolean
            Get
                Return Me.accountDefinedField
            End Get
            Set
                Me.accountDefinedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property applicationGroup() As String
            Get
                Return Me.applicationGroupField
            End Get
            Set
                Me.applicationGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property hiddenFields() As String()
            Get
                ' Returns the array itself, not a copy, so writing to its elements changes this
                ' object's contents.
                Return Me.hiddenFieldsField
            End Get
            Set
                ' Keeps the caller's array rather than a copy, so later changes to that array show
                ' up through this property.
                Me.hiddenFieldsField = value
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
        Public Property status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class PrivacyPreferences
        
        ''' <summary>
        ''' Groups the privacy settings for one account as the encoded type PrivacyPreferences. It
        ''' holds one account-level PrivacyPreference and an array of further PrivacyPreference
        ''' objects. The single reference is Nothing until assigned.
        ''' </summary>
        Private accountPrivacyPreferenceField As PrivacyPreference
        
        ''' <summary>
        ''' A free string. Nothing here checks that it matches accountRef in any other object.
        ''' </summary>
        Private accountRefField As String
        
        ''' <summary>
        ''' Array of PrivacyPreference that is Nothing until set. Its elements may themselves be
        ''' Nothing, and no rule here ties an element to any particular Persona.
        ''' </summary>
        Private personaPrivacyPreferencesField() As PrivacyPreference
        
        '''<remarks/>
        Public Property accountPrivacyPreference() As PrivacyPreference
            Get
                ' Returns the shared reference, so edits made through it change this object.
                Return Me.accountPrivacyPreferenceField
            End Get
            Set
                Me.accountPrivacyPreferenceField = value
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
        Public Property personaPrivacyPreferences() As PrivacyPreference()
            Get
                ' Returns the live array, and the serializer writes its elements in index order.
                Return Me.personaPrivacyPreferencesField
            End Get
            Set
                ' Stores the reference unchanged, so the same array may end up shared with other
                ' objects.
                Me.personaPrivacyPreferencesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class JournalSummary
        
        ''' <summary>
        ''' Holds giving figures for one account as the encoded type JournalSummary. Each total and
        ''' count is stored exactly as received: nothing here computes any of them, and nothing
        ''' checks relations between them, such as year-to-date not exceeding lifetime.
        ''' </summary>
        Private accountNameField As String
        
        ''' <summary>
        ''' accountRef and accountName are independent strings, and either can be set without the
        ''' other.
        ''' </summary>
        Private accountRefField As String
        
        ''' <summary>
        ''' Lifetime amounts are Doubles that default to 0.0, so an account with no data and a
        ''' summary that was never filled in look the same.
        ''' </summary>
        Private lifetimeGivingTotalField As Double
        
        ''' <summary>
        ''' Kept separate from the giving total. Pledged and given amounts are never added together
        ''' or compared here.
        ''' </summary>
        Private lifetimePledgedTotalField As Double
        
        ''' <summary>
        ''' Integer count with no check against the amounts. A count of 0 may sit beside a non-zero
        ''' total.
        ''' </summary>
        Private lifetimeTransactionCountField As Integer
        
        ''' <summary>
        ''' The one-year-ago figures mirror the lifetime and year-to-date figures in shape, but this
        ''' class never derives them from those figures.
        ''' </summary>
        Private oneYearAgoGivingAmountField As Double
        
        Private oneYearAgoPledgedAmountField As Double
        
        ''' <summary>
        ''' Defaults to 0, like every Integer in this class.
        ''' </summary>
        Private oneYearAgoTransactionCountField As Integer
        
        ''' <summary>
        ''' Year-to-date figures are stored independently. For example, a yearToDateGivingTotal of
        ''' 500 beside a lifetimeGivingTotal of 300 is accepted without complaint.
        ''' </summary>
        Private yearToDateGivingTotalField As Double
        
        Private yearToDatePledgedTotalField As Double
        
        ''' <summary>
        ''' Stored as received, with no link to the lifetime count.
        ''' </summary>
        Private yearToDateTransactionCountField As Integer
        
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
        Public Property lifetimeGivingTotal() As Double
            Get
                Return Me.lifetimeGivingTotalField
            End Get
            Set
                Me.lifetimeGivingTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lifetimePledgedTotal() As Double
            Get
                Return Me.lifetimePledgedTotalField
            End Get
            Set
                Me.lifetimePledgedTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lifetimeTransactionCount() As Integer
            Get
                Return Me.lifetimeTransactionCountField
            End Get
            Set
                Me.lifetimeTransactionCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property oneYearAgoGivingAmount() As Double
            Get
                Return Me.oneYearAgoGivingAmountField
            End Get
            Set
                Me.oneYearAgoGivingAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property oneYearAgoPledgedAmount() As Double
            Get
                Return Me.oneYearAgoPledgedAmountField
            End Get
            Set
                Me.oneYearAgoPledgedAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property oneYearAgoTransactionCount() As Integer
            Get
                Return Me.oneYearAgoTransactionCountField
            End Get
            Set
                Me.oneYearAgoTransactionCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property yearToDateGivingTotal() As Double
            Get
                Return Me.yearToDateGivingTotalField
            End Get
            Set
                Me.yearToDateGivingTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property yearToDatePledgedTotal() As Double
            Get
                Return Me.yearToDatePledgedTotalField
            End Get
            Set
                Me.yearToDatePledgedTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property yearToDateTransactionCount() As Integer
            Get
                Return Me.yearToDateTransactionCountField
            End Get
            Set
                Me.yearToDateTransactionCountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class PagedJournalEntriesRequest
        
        ''' <summary>
        ''' Requests one page of journal entries as the encoded type PagedJournalEntriesRequest.
        ''' clearCache, count and start also appear in the other paged requests, but each class
        ''' declares them separately, so a change to one class does not carry over to the others.
        ''' </summary>
        Private clearCacheField As Boolean
        
        ''' <summary>
        ''' Has no range check and defaults to 0, so a request built without setting count sends 0.
        ''' </summary>
        Private countField As Integer
        
        ''' <summary>
        ''' Defaults to 0 and is passed on unchecked, including negative values.
        ''' </summary>
        Private startField As Integer
        
        ''' <summary>
        ''' A free string, sent as given, including Nothing.
        ''' </summary>
        Private accountRefField As String
        
        ''' <summary>
        ''' A free string. This class does not parse or validate it.
        ''' </summary>
        Private baseQueryField As String
        
        ''' <summary>
        ''' endDate and startDate are value-type Dates that default to Date.MinValue. Nothing checks
        ''' that startDate comes before endDate, so a reversed range is sent as given.
        ''' </summary>
        Private endDateField As Date
        
        Private startDateField As Date
        
        ''' <summary>
        ''' Integer array that is Nothing until assigned. Nothing and an empty array are different
        ''' values to the serializer, so leaving it unset is not the same as assigning New Integer()
        ''' {}.
        ''' </summary>
        Private typesField() As Integer
        
        '''<remarks/>
        Public Property clearCache() As Boolean
            Get
                Return Me.clearCacheField
            End Get
            Set
                ' Stored as a plain Boolean that defaults to False. The class attaches no side
                ' effect to setting it.
                Me.clearCacheField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property count() As Integer
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property start() As Integer
            Get
                Return Me.startField
            End Get
            Set
                Me.startField = value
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
        Public Property baseQuery() As String
            Get
                Return Me.baseQueryField
            End Get
            Set
                Me.baseQueryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property endDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property startDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property types() As Integer()
            Get
                ' Returns the live array, so changing an element after assignment changes the
                ' request.
                Return Me.typesField
            End Get
            Set
                Me.typesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class PagedExistingQueryResultsRequest
        
        ''' <summary>
        ''' Requests one page of results for an existing query as the encoded type
        ''' PagedExistingQueryResultsRequest. It carries the same clearCache, count and start
        ''' members as the other paged requests, declared again in this class.
        ''' </summary>
        Private clearCacheField As Boolean
        
        ''' <summary>
        ''' Defaults to 0 and has no range check.
        ''' </summary>
        Private countField As Integer
        
        ''' <summary>
        ''' Defaults to 0 and is sent even when it was never set.
        ''' </summary>
        Private startField As Integer
        
        ''' <summary>
        ''' A bare Integer with no named values in this class. DynamicQuery and
        ''' PagedDynamicQueryResultsRequest each have their own accountType member.
        ''' </summary>
        Private accountTypeField As Integer
        
        ''' <summary>
        ''' A free string that this class neither parses nor checks.
        ''' </summary>
        Private queryField As String
        
        ''' <summary>
        ''' Array of SortOption that is Nothing until assigned. The serializer writes the elements
        ''' in index order, so the order callers put them in is the order that is sent.
        ''' </summary>
        Private sortOptionsField() As SortOption
        
        '''<remarks/>
        Public Property clearCache() As Boolean
            Get
                Return Me.clearCacheField
            End Get
            Set
                Me.clearCacheField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property count() As Integer
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property start() As Integer
            Get
                Return Me.startField
            End Get
            Set
                Me.startField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountType() As Integer
            Get
                Return Me.accountTypeField
            End Get
            Set
                Me.accountTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property query() As String
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sortOptions() As SortOption()
            Get
                Return Me.sortOptionsField
            End Get
            Set
                ' Keeps the caller's array, so rearranging that array afterwards also rearranges
                ' the sort keys in this request.
                Me.sortOptionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class SortOption
        
        ''' <summary>
        ''' Names one sort key as the encoded type SortOption, used in arrays by
        ''' PagedExistingQueryResultsRequest and PagedDynamicQueryResultsRequest. ascending defaults
        ''' to False, so a SortOption built without setting it sends False.
        ''' </summary>
        Private ascendingField As Boolean
        
        ''' <summary>
        ''' A free string. Nothing here checks it against the members of any other type.
        ''' </summary>
        Private fieldField As String
        
        '''<remarks/>
        Public Property ascending() As Boolean
            Get
                Return Me.ascendingField
            End Get
            Set
                Me.ascendingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class Persona
        
        ''' <summary>
        ''' Describes a persona as the encoded type Persona, held in arrays by EntityRole.personas.
        ''' Its contact members are independent strings with no format checks, and its two Dates
        ''' default to Date.MinValue until they are set.
        ''' </summary>
        Private addressField As String
        
        ''' <summary>
        ''' city, county, state, postalCode and country are separate strings. Nothing here combines
        ''' them with address or checks that they agree.
        ''' </summary>
        Private cityField As String
        
        Private countryField As String
        
        Private countyField As String
        
        ''' <summary>
        ''' Nothing checks that createdDate is earlier than lastModifiedDate, so any pair of values
        ''' is kept.
        ''' </summary>
        Private createdDateField As Date
        
        ''' <summary>
        ''' Array of DefinedValue that is Nothing until assigned. EntityRole has its own
        ''' definedValues array, and the two are only shared if the same array is assigned to both.
        ''' </summary>
        Private definedValuesField() As DefinedValue
        
        ''' <summary>
        ''' Stored as given, with no address format check.
        ''' </summary>
        Private emailField As String
        
        Private lastModifiedDateField As Date
        
        ''' <summary>
        ''' longSalutation and shortSalutation are independent strings, and neither is derived from
        ''' name-like members.
        ''' </summary>
        Private longSalutationField As String
        
        ''' <summary>
        ''' A free-text string with no length limit in this class.
        ''' </summary>
        Private noteField As String
        
        ''' <summary>
        ''' Array of Phone that is Nothing until set. Each element pairs a number with a type
        ''' string, and duplicate entries are allowed.
        ''' </summary>
        Private phonesField() As Phone
        
        Private postalCodeField As String
        
        ''' <summary>
        ''' Defaults to False. Nothing in this class or in EntityRole makes sure exactly one persona
        ''' in an array is primary, so none, one or several may be.
        ''' </summary>
        Private primaryField As Boolean
        
        ''' <summary>
        ''' A free string, with no uniqueness enforced among personas.
        ''' </summary>
        Private refField As String
        
        Private shortSalutationField As String
        
        Private stateField As String
        
        ''' <summary>
        ''' A free string, with no list of allowed values here.
        ''' </summary>
        Private stickyNoteTypeField As String
        
        ''' <summary>
        ''' A String here, unlike the Integer type member in Declaration. Each class keeps its own
        ''' type and nothing converts between them.
        ''' </summary>
        Private typeField As String
        
        ''' <summary>
        ''' Stored as given, without URI parsing.
        ''' </summary>
        Private webAddressField As String
        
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
        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property definedValues() As DefinedValue()
            Get
                ' Returns the live array, so element edits made through it change this persona.
                Return Me.definedValuesField
            End Get
            Set
                Me.definedValuesField = value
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
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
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
        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property phones() As Phone()
            Get
                ' Returns the stored array itself, not a copy.
                Return Me.phonesField
            End Get
            Set
                ' Stores the reference as passed. Assigning Nothing leaves the persona with no
                ' phones array at all, which is different from an empty array.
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
        Public Property primary() As Boolean
            Get
                Return Me.primaryField
            End Get
            Set
                Me.primaryField = value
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
        Public Property state() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stickyNoteType() As String
            Get
                Return Me.stickyNoteTypeField
            End Get
            Set
                Me.stickyNoteTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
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
    Public Class Phone
        
        ''' <summary>
        ''' Pairs a number with a type label as the encoded type Phone, used by Persona.phones.
        ''' number is kept as a string, so leading zeros, spaces and symbols survive unchanged.
        ''' </summary>
        Private numberField As String
        
        ''' <summary>
        ''' A free string. Nothing here limits it to a set of labels.
        ''' </summary>
        Private typeField As String
        
        '''<remarks/>
        Public Property number() As String
            Get
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property type() As String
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
    Public Class EntityRole
        
        ''' <summary>
        ''' Describes an account role as the encoded type EntityRole, which nests an array of
        ''' Persona and an array of DefinedValue. Its Integer members have no named values in this
        ''' class and all default to 0, while its Dates default to Date.MinValue.
        ''' </summary>
        Private accountRoleTypeField As Integer
        
        ''' <summary>
        ''' No ordering against lastModifiedDate is checked.
        ''' </summary>
        Private createdDateField As Date
        
        ''' <summary>
        ''' DefinedValue array that is Nothing until assigned. It is separate from each persona's
        ''' definedValues unless the same array is assigned to both.
        ''' </summary>
        Private definedValuesField() As DefinedValue
        
        ''' <summary>
        ''' donorRecognitionName and donorRecognitionType are stored independently, so either can be
        ''' set without the other.
        ''' </summary>
        Private donorRecognitionNameField As String
        
        Private donorRecognitionTypeField As Integer
        
        ''' <summary>
        ''' donorRoleRef, teamRoleRef, tributeRoleRef and userRoleRef are four separate strings. Any
        ''' number of them may be Nothing at the same time.
        ''' </summary>
        Private donorRoleRefField As String
        
        ''' <summary>
        ''' A bare Integer with no named values here, defaulting to 0.
        ''' </summary>
        Private emailStatusField As Integer
        
        ''' <summary>
        ''' A bare Integer, stored as given.
        ''' </summary>
        Private householdStatusField As Integer
        
        ''' <summary>
        ''' id is an Integer and ref is a String. Both identify something, but nothing here ties one
        ''' to the other.
        ''' </summary>
        Private idField As Integer
        
        Private lastModifiedDateField As Date
        
        ''' <summary>
        ''' A free string, stored and returned unchanged.
        ''' </summary>
        Private loginIdField As String
        
        ''' <summary>
        ''' Has no range check, so any Integer, including a negative one, is kept.
        ''' </summary>
        Private loyaltyRatingField As Integer
        
        ''' <summary>
        ''' name and sortName are independent. sortName is not derived from name in this class.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Array of Persona that is Nothing until assigned. The serializer writes nested personas
        ''' together with their own phones and definedValues arrays.
        ''' </summary>
        Private personasField() As Persona
        
        ''' <summary>
        ''' String array with no URI checks. It is Nothing until set.
        ''' </summary>
        Private photoLinksField() As String
        
        ''' <summary>
        ''' A plain string, with no format enforced.
        ''' </summary>
        Private refField As String
        
        Private sortNameField As String
        
        Private teamRoleRefField As String
        
        Private tributeRoleRefField As String
        
        Private userRoleRefField As String
        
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
        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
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
        Public Property emailStatus() As Integer
            Get
                Return Me.emailStatusField
            End Get
            Set
                Me.emailStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property householdStatus() As Integer
            Get
                Return Me.householdStatusField
            End Get
            Set
                Me.householdStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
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
        Public Property loginId() As String
            Get
                Return Me.loginIdField
            End Get
            Set
                Me.loginIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property loyaltyRating() As Integer
            Get
                Return Me.loyaltyRatingField
            End Get
            Set
                Me.loyaltyRatingField = value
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
        Public Property personas() As Persona()
            Get
                ' Returns the live array, so edits to a returned Persona change this role's data.
                Return Me.personasField
            End Get
            Set
                ' Stores the caller's array without copying it, so the same Persona objects may
                ' also belong to other EntityRole instances.
                Me.personasField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property photoLinks() As String()
            Get
                Return Me.photoLinksField
            End Get
            Set
                Me.photoLinksField = value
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
        Public Property sortName() As String
            Get
                Return Me.sortNameField
            End Get
            Set
                Me.sortNameField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class PagedDynamicQueryResultsRequest
        
        ''' <summary>
        ''' Requests one page of results for a criteria-based query as the encoded type
        ''' PagedDynamicQueryResultsRequest. It repeats every member of DynamicQuery and adds
        ''' clearCache, count, start and sortOptions, but it does not inherit from DynamicQuery, so
        ''' copying between the two must be done member by member.
        ''' </summary>
        Private clearCacheField As Boolean
        
        ''' <summary>
        ''' Defaults to 0 and is sent unchecked.
        ''' </summary>
        Private countField As Integer
        
        ''' <summary>
        ''' Defaults to 0, and negative values are kept.
        ''' </summary>
        Private startField As Integer
        
        ''' <summary>
        ''' A bare Integer, separate from the accountType members in the other request classes.
        ''' </summary>
        Private accountTypeField As Integer
        
        ''' <summary>
        ''' A free string, with no link to PrivacyPreference.applicationGroup.
        ''' </summary>
        Private applicationGroupField As String
        
        ''' <summary>
        ''' A free string that is not parsed here.
        ''' </summary>
        Private baseQueryField As String
        
        ''' <summary>
        ''' Defaults to False.
        ''' </summary>
        Private involvePrivacySettingsField As Boolean
        
        ''' <summary>
        ''' Defaults to False. This class stores the flag and does nothing else with it; whatever
        ''' effect it has on the criteria is decided elsewhere.
        ''' </summary>
        Private matchAnyField As Boolean
        
        ''' <summary>
        ''' A free string, with no list of allowed values here.
        ''' </summary>
        Private personaOptionField As String
        
        ''' <summary>
        ''' A bare Integer that defaults to 0.
        ''' </summary>
        Private returnTypeField As Integer
        
        ''' <summary>
        ''' Array of SearchCriteria that is Nothing until assigned. Its elements are written in
        ''' index order, and Nothing differs from an empty array when serialized.
        ''' </summary>
        Private searchCriteriaField() As SearchCriteria
        
        ''' <summary>
        ''' Array of SortOption, handled like the one in PagedExistingQueryResultsRequest but
        ''' declared separately.
        ''' </summary>
        Private sortOptionsField() As SortOption
        
        '''<remarks/>
        Public Property clearCache() As Boolean
            Get
                Return Me.clearCacheField
            End Get
            Set
                Me.clearCacheField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property count() As Integer
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property start() As Integer
            Get
                Return Me.startField
            End Get
            Set
                Me.startField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountType() As Integer
            Get
                Return Me.accountTypeField
            End Get
            Set
                Me.accountTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property applicationGroup() As String
            Get
                Return Me.applicationGroupField
            End Get
            Set
                Me.applicationGroupField = value
            End Set
        End Property
        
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
        Public Property involvePrivacySettings() As Boolean
            Get
                Return Me.involvePrivacySettingsField
            End Get
            Set
                Me.involvePrivacySettingsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property matchAny() As Boolean
            Get
                Return Me.matchAnyField
            End Get
            Set
                Me.matchAnyField = value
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
        Public Property returnType() As Integer
            Get
                Return Me.returnTypeField
            End Get
            Set
                Me.returnTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property searchCriteria() As SearchCriteria()
            Get
                ' Returns the live array, so changing a criterion afterwards changes the request.
                Return Me.searchCriteriaField
            End Get
            Set
                ' Stores the reference without copying it.
                Me.searchCriteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sortOptions() As SortOption()
            Get
                Return Me.sortOptionsField
            End Get
            Set
                Me.sortOptionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class SearchCriteria
        
        ''' <summary>
        ''' Describes one search condition as the encoded type SearchCriteria, used in arrays by
        ''' DynamicQuery and PagedDynamicQueryResultsRequest. action, field and type are free
        ''' strings that nothing here checks against each other or against any list.
        ''' </summary>
        Private actionField As String
        
        ''' <summary>
        ''' Its name matches SortOption.field, but the two are separate members on separate types.
        ''' </summary>
        Private fieldField As String
        
        ''' <summary>
        ''' A free string, stored as given.
        ''' </summary>
        Private typeField As String
        
        ''' <summary>
        ''' String array that is Nothing until set. Nothing ties its length to action, so one value,
        ''' several values or none are all accepted.
        ''' </summary>
        Private valuesField() As String
        
        '''<remarks/>
        Public Property action() As String
            Get
                Return Me.actionField
            End Get
            Set
                Me.actionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property values() As String()
            Get
                ' Returns the stored array, not a copy.
                Return Me.valuesField
            End Get
            Set
                ' Keeps the caller's array, so changes the caller makes to it later show through
                ' this property.
                Me.valuesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class QueryResultStats
        
        ''' <summary>
        ''' Holds summary figures for query results as the encoded type QueryResultStats: four
        ''' Double amounts and two Integer counts, each stored as received with no sum or
        ''' cross-check.
        ''' </summary>
        Private giftedField As Double
        
        ''' <summary>
        ''' journalEntryCount and transactionCount are separate Integers, and neither is derived
        ''' from the other.
        ''' </summary>
        Private journalEntryCountField As Integer
        
        ''' <summary>
        ''' No arithmetic links the amounts. For example, gifted 100 and pledged 50 do not produce a
        ''' raised value of 150 here; raised holds whatever was set.
        ''' </summary>
        Private pledgedField As Double
        
        ''' <summary>
        ''' Defaults to 0.0.
        ''' </summary>
        Private raisedField As Double
        
        ''' <summary>
        ''' Stored independently of pledged and gifted.
        ''' </summary>
        Private receivedField As Double
        
        ''' <summary>
        ''' Defaults to 0, the same as an explicit count of zero.
        ''' </summary>
        Private transactionCountField As Integer
        
        '''<remarks/>
        Public Property gifted() As Double
            Get
                Return Me.giftedField
            End Get
            Set
                Me.giftedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property journalEntryCount() As Integer
            Get
                Return Me.journalEntryCountField
            End Get
            Set
                Me.journalEntryCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pledged() As Double
            Get
                Return Me.pledgedField
            End Get
            Set
                Me.pledgedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property raised() As Double
            Get
                Return Me.raisedField
            End Get
            Set
                Me.raisedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property received() As Double
            Get
                Return Me.receivedField
            End Get
            Set
                Me.receivedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transactionCount() As Integer
            Get
                Return Me.transactionCountField
            End Get
            Set
                Me.transactionCountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class DynamicQuery
        
        ''' <summary>
        ''' Describes a criteria-based query as the encoded type DynamicQuery, without paging or
        ''' sorting. PagedDynamicQueryResultsRequest declares the same members again and adds paging
        ''' and sorting.
        ''' </summary>
        Private accountTypeField As Integer
        
        ''' <summary>
        ''' A free string, separate from the members of the same name in other classes.
        ''' </summary>
        Private applicationGroupField As String
        
        ''' <summary>
        ''' Not parsed or combined with searchCriteria in this class.
        ''' </summary>
        Private baseQueryField As String
        
        ''' <summary>
        ''' Defaults to False.
        ''' </summary>
        Private involvePrivacySettingsField As Boolean
        
        ''' <summary>
        ''' Defaults to False, stored only as a flag.
        ''' </summary>
        Private matchAnyField As Boolean
        
        ''' <summary>
        ''' A free string with no allowed-value list here.
        ''' </summary>
        Private personaOptionField As String
        
        ''' <summary>
        ''' A bare Integer that defaults to 0.
        ''' </summary>
        Private returnTypeField As Integer
        
        ''' <summary>
        ''' Array of SearchCriteria that is Nothing until assigned, written in index order when
        ''' serialized.
        ''' </summary>
        Private searchCriteriaField() As SearchCriteria
        
        '''<remarks/>
        Public Property accountType() As Integer
            Get
                Return Me.accountTypeField
            End Get
            Set
                Me.accountTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property applicationGroup() As String
            Get
                Return Me.applicationGroupField
            End Get
            Set
                Me.applicationGroupField = value
            End Set
        End Property
        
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
        Public Property involvePrivacySettings() As Boolean
            Get
                Return Me.involvePrivacySettingsField
            End Get
            Set
                Me.involvePrivacySettingsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property matchAny() As Boolean
            Get
                Return Me.matchAnyField
            End Get
            Set
                Me.matchAnyField = value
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
        Public Property returnType() As Integer
            Get
                Return Me.returnTypeField
            End Get
            Set
                Me.returnTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property searchCriteria() As SearchCriteria()
            Get
                ' Returns the stored array, so edits made through it change this query.
                Return Me.searchCriteriaField
            End Get
            Set
                Me.searchCriteriaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class DuplicateAccountSearch
        
        ''' <summary>
        ''' Describes a search for possible duplicate accounts as the encoded type
        ''' DuplicateAccountSearch. accountRoleTypes holds a single Integer, unlike the Integer
        ''' arrays used for types in other requests, and it defaults to 0.
        ''' </summary>
        Private accountRoleTypesField As Integer
        
        ''' <summary>
        ''' A free string, with no parsing into city or postal members.
        ''' </summary>
        Private addressField As String
        
        ''' <summary>
        ''' Defaults to False.
        ''' </summary>
        Private allowEmailOnlyMatchField As Boolean
        
        ''' <summary>
        ''' email, name and phoneNumber are independent strings. None of them is required by this
        ''' class, so any of them may be Nothing.
        ''' </summary>
        Private emailField As String
        
        Private nameField As String
        
        ''' <summary>
        ''' Kept as a string, so formatting characters are kept as they are.
        ''' </summary>
        Private phoneNumberField As String
        
        '''<remarks/>
        Public Property accountRoleTypes() As Integer
            Get
                Return Me.accountRoleTypesField
            End Get
            Set
                Me.accountRoleTypesField = value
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
        Public Property allowEmailOnlyMatch() As Boolean
            Get
                Return Me.allowEmailOnlyMatchField
            End Get
            Set
                Me.allowEmailOnlyMatchField = value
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
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property phoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class DonorLoginPreferences
        
        ''' <summary>
        ''' Carries one setting as the encoded type DonorLoginPreferences. welcomePageHtml is kept
        ''' as a plain string; the XML serializer escapes characters such as &lt; and &amp; when
        ''' writing, so the markup travels as text and is restored unchanged on reading.
        ''' </summary>
        Private welcomePageHtmlField As String
        
        '''<remarks/>
        Public Property welcomePageHtml() As String
            Get
                Return Me.welcomePageHtmlField
            End Get
            Set
                ' Stores any string, including Nothing, without checking its markup.
                Me.welcomePageHtmlField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class PagedDefinedFieldsRequest
        
        ''' <summary>
        ''' Requests one page of defined fields as the encoded type PagedDefinedFieldsRequest. It
        ''' has the same clearCache, count and start members as the other paged requests, plus three
        ''' filter arrays.
        ''' </summary>
        Private clearCacheField As Boolean
        
        ''' <summary>
        ''' Defaults to 0 and has no range check.
        ''' </summary>
        Private countField As Integer
        
        ''' <summary>
        ''' Defaults to 0 and is sent even when never set.
        ''' </summary>
        Private startField As Integer
        
        ''' <summary>
        ''' Integer array that is Nothing until assigned. Nothing and an empty array are different
        ''' values to the serializer.
        ''' </summary>
        Private applicationTypesField() As Integer
        
        ''' <summary>
        ''' String array that is Nothing until assigned.
        ''' </summary>
        Private categoriesField() As String
        
        ''' <summary>
        ''' includeDisabledFields and includeDisabledValues are separate flags that both default to
        ''' False. Setting one does not affect the other.
        ''' </summary>
        Private includeDisabledFieldsField As Boolean
        
        Private includeDisabledValuesField As Boolean
        
        ''' <summary>
        ''' String array with no uniqueness check, so duplicate names are kept.
        ''' </summary>
        Private namesField() As String
        
        '''<remarks/>
        Public Property clearCache() As Boolean
            Get
                Return Me.clearCacheField
            End Get
            Set
                Me.clearCacheField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property count() As Integer
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property start() As Integer
            Get
                Return Me.startField
            End Get
            Set
                Me.startField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property applicationTypes() As Integer()
            Get
                Return Me.applicationTypesField
            End Get
            Set
                Me.applicationTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property categories() As String()
            Get
                Return Me.categoriesField
            End Get
            Set
                Me.categoriesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property includeDisabledFields() As Boolean
            Get
                Return Me.includeDisabledFieldsField
            End Get
            Set
                Me.includeDisabledFieldsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property includeDisabledValues() As Boolean
            Get
                Return Me.includeDisabledValuesField
            End Get
            Set
                Me.includeDisabledValuesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property names() As String()
            Get
                ' Returns the live array, not a copy.
                Return Me.namesField
            End Get
            Set
                ' Stores the caller's array as given.
                Me.namesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class Declaration
        
        ''' <summary>
        ''' Describes a declaration as the encoded type Declaration, with account, address,
        ''' attachment and date members. Its six Dates are value types that default to
        ''' Date.MinValue, and no ordering among them is checked.
        ''' </summary>
        Private accountNameField As String
        
        ''' <summary>
        ''' accountRef and accountName are independent strings, and either may be Nothing.
        ''' </summary>
        Private accountRefField As String
        
        ''' <summary>
        ''' address, city, state, postalCode and country are separate strings, with no format checks
        ''' or consistency between them.
        ''' </summary>
        Private addressField As String
        
        ''' <summary>
        ''' Array of Attachment that is Nothing until assigned. Its elements are written in index
        ''' order.
        ''' </summary>
        Private attachmentsField() As Attachment
        
        Private cityField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue, which looks the same as an explicit 1 January 0001.
        ''' </summary>
        Private confirmationDateField As Date
        
        Private countryField As String
        
        Private createdDateField As Date
        
        ''' <summary>
        ''' Backs the property [date], which needs brackets because Date is a Visual Basic keyword.
        ''' The brackets are not part of the name, so the serialized member is date.
        ''' </summary>
        Private dateField As Date
        
        ''' <summary>
        ''' Nothing checks endDate against startDate, so an end date before the start date is stored
        ''' as given.
        ''' </summary>
        Private endDateField As Date
        
        Private lastModifiedDateField As Date
        
        Private nameField As String
        
        ''' <summary>
        ''' A free-text string.
        ''' </summary>
        Private noteField As String
        
        Private postalCodeField As String
        
        ''' <summary>
        ''' A plain string, with no uniqueness enforced.
        ''' </summary>
        Private refField As String
        
        Private startDateField As Date
        
        Private stateField As String
        
        ''' <summary>
        ''' An Integer here, whereas Persona.type is a String. Each class keeps its own member.
        ''' </summary>
        Private typeField As Integer
        
        ''' <summary>
        ''' Defaults to False.
        ''' </summary>
        Private verbalField As Boolean
        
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
        Public Property address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property attachments() As Attachment()
            Get
                ' Returns the stored array itself.
                Return Me.attachmentsField
            End Get
            Set
                ' Keeps the caller's array without copying it.
                Me.attachmentsField = value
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
        Public Property confirmationDate() As Date
            Get
                Return Me.confirmationDateField
            End Get
            Set
                Me.confirmationDateField = value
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
                ' Returns the value-type date, so the caller gets a copy and changing it does not
                ' change this object.
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property endDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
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
        Public Property postalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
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
        Public Property startDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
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
        Public Property type() As Integer
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property verbal() As Boolean
            Get
                Return Me.verbalField
            End Get
            Set
                Me.verbalField = value
            End Set
        End Property
    End Class
    
End Namespace
