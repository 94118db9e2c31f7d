' Defines the data records a SOAP client sends to and receives from a remote service: shop
' settings, catalog items and categories, custom field definitions, calendar entries with
' invitations, and five paged result wrappers. Each class is a passive container. Every public
' property reads and writes its own private field, with no validation, defaulting or derived
' values, so whatever the serializer or a caller stores comes back unchanged. Records nest by
' reference: CartPreferences reaches questions, tax rates and a TransactionProcessor, a Question
' reaches a DefinedField and its DefinedFieldValue lists, and CalendarItem and Invitation point at
' each other, so an object graph can loop. The paged responses share one layout with an untyped
' Object array of rows, and PagedCartElementsRequest carries the offset, size and filter switches
' used to ask for a page.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace norriTixProxy
    
    ''' <summary>
    ''' SoapType places this type under the fenmefenAPI/service namespace in SOAP-encoded messages.
    ''' With no TypeName given, the class name itself is the name on the wire, and each property
    ''' name is its element name, matched case-sensitively. Renaming the class or any property
    ''' changes what is sent and read. DebuggerStepThrough makes the debugger step over these
    ''' accessors, so breakpoints belong in the calling code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class TransactionProcessor
        
        ''' <summary>
        ''' Each private field below backs exactly one public property. The SOAP serializer reads
        ''' and writes the public properties, while the Serializable attribute lets binary
        ''' serialization capture these private fields. Renaming a field therefore leaves the SOAP
        ''' message unchanged but breaks binary data already stored under the old field name, and
        ''' renaming a property does the reverse.
        ''' </summary>
        Private ccSupportedField As Boolean
        
        Private defaultField As Boolean
        
        Private disabledField As Boolean
        
        Private eftSupportedField As Boolean
        
        Private refField As String
        
        Private refNameField As String
        
        ''' <summary>
        ''' The type code is a bare Integer with no enumeration in this code, so any value is
        ''' accepted, including codes a caller does not recognise. Left unset it holds 0, and
        ''' because no companion member marks it as absent, that 0 is sent like any real code.
        ''' </summary>
        Private typeField As Integer
        
        '''<remarks/>
        Public Property ccSupported() As Boolean
            Get
                ' Boolean members start as False. The type offers no way to mark a value as
                ' absent, so a receiver cannot tell an explicit False from a flag the sender never
                ' set; the same holds for default, disabled and eftSupported.
                Return Me.ccSupportedField
            End Get
            Set
                Me.ccSupportedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [default]() As Boolean
            Get
                ' The square brackets let the VB keyword Default serve as a property name. They
                ' are only VB escaping, so the serialized element name is the plain word default.
                Return Me.defaultField
            End Get
            Set
                Me.defaultField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property disabled() As Boolean
            Get
                Return Me.disabledField
            End Get
            Set
                Me.disabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eftSupported() As Boolean
            Get
                Return Me.eftSupportedField
            End Get
            Set
                Me.eftSupportedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [ref]() As String
            Get
                ' ref is a String that stays Nothing until it is set, and the getter returns the
                ' stored reference as is, so code that compares or concatenates it must allow for
                ' Nothing. The brackets are VB identifier escaping and are not part of the element
                ' name.
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property refName() As String
            Get
                Return Me.refNameField
            End Get
            Set
                Me.refNameField = value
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
    Public Class StateTaxRate
        
        ''' <summary>
        ''' StateTaxRate pairs a country and a state with one rate. Both place names are free
        ''' strings with no lookup, casing rule or uniqueness check here, so two entries for the
        ''' same state can coexist, and code choosing between them decides which one wins.
        ''' </summary>
        Private countryField As String
        
        ''' <summary>
        ''' The rate is stored as received, and this code fixes no scale, so whether 7.5 or 0.075
        ''' means the same tax is settled outside this class. A Double holds binary fractions, so
        ''' 0.1 + 0.2 gives 0.30000000000000004, which matters when computed taxes are compared for
        ''' equality.
        ''' </summary>
        Private rateField As Double
        
        Private stateField As String
        
        '''<remarks/>
        Public Property country() As String
            Get
                ' country and state are returned exactly as stored, with no trimming or case
                ' change, so matching against them depends on how consistently the sender writes
                ' them.
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rate() As Double
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class CartPreferences
        
        ''' <summary>
        ''' CartPreferences gathers store-wide display text, locale codes, shipping prices and tax
        ''' settings into one record. Its array and object members start as Nothing, not as empty
        ''' arrays, so a message that omits them leaves Nothing behind. Any loop over
        ''' checkoutQuestions, discountPromoCodes, domesticCountries or stateTaxRates must test for
        ''' Nothing first.
        ''' </summary>
        Private categoryHeaderField As String
        
        ''' <summary>
        ''' Holds Question objects by reference. The same Question instance may also sit in a
        ''' CartItem.questions array, and nothing here copies it, so a change made through either
        ''' path is seen through both.
        ''' </summary>
        Private checkoutQuestionsField() As Question
        
        ''' <summary>
        ''' Locale codes are plain strings, not CultureInfo objects, and nothing parses them here.
        ''' Checking a code against the cultures the platform knows happens, if at all, wherever the
        ''' string is used.
        ''' </summary>
        Private currencyLocaleCodeField As String
        
        ''' <summary>
        ''' Promo codes arrive as a String array with no normalisation: duplicates, Nothing entries
        ''' and differing case are all kept exactly as received. Comparing a typed code against this
        ''' list is left to the caller.
        ''' </summary>
        Private discountPromoCodesField() As String
        
        Private domesticCountriesField() As String
        
        ''' <summary>
        ''' The shipping prices are independent Doubles. This class holds no rule for choosing among
        ''' regular, express, international or free-order pricing, and nothing stops a negative or
        ''' NaN value from being stored and sent.
        ''' </summary>
        Private expressShippingPriceField As Double
        
        Private freeOrderRegularShippingPriceField As Double
        
        Private hideSearchFeatureField As Boolean
        
        Private internationalShippingPriceField As Double
        
        Private languageLocaleCodeField As String
        
        ''' <summary>
        ''' This flag, stateTaxRates and salesTaxKey sit side by side with no logic connecting them.
        ''' Code that computes tax must read all three itself, because setting one never updates
        ''' another.
        ''' </summary>
        Private pricesIncludeTaxField As Boolean
        
        Private regularShippingPriceField As Double
        
        ''' <summary>
        ''' An Integer key with no enumeration here; its default of 0 cannot be told apart from a
        ''' deliberate 0.
        ''' </summary>
        Private salesTaxKeyField As Integer
        
        Private siteNameField As String
        
        Private siteTitleField As String
        
        Private soldOutLabelField As String
        
        ''' <summary>
        ''' An array of StateTaxRate references in whatever order the sender produced. Nothing sorts
        ''' it or indexes it by state, so finding a state's rate means scanning the array.
        ''' </summary>
        Private stateTaxRatesField() As StateTaxRate
        
        Private successMessageField As String
        
        ''' <summary>
        ''' A folder name kept as text. It is not combined with any path or checked for existence
        ''' here, and any path separators in it pass through unchanged.
        ''' </summary>
        Private templateSetFolderField As String
        
        ''' <summary>
        ''' A single TransactionProcessor reference, Nothing until it is assigned or received.
        ''' Reading ccSupported or eftSupported through it needs a Nothing check first.
        ''' </summary>
        Private transProcessorField As TransactionProcessor
        
        Private welcomeMessageField As String
        
        '''<remarks/>
        Public Property categoryHeader() As String
            Get
                ' The text members of CartPreferences, categoryHeader through welcomeMessage, are
                ' plain Strings passed through untouched. No encoding or escaping happens in these
                ' accessors, so any markup in the text reaches the reader intact.
                Return Me.categoryHeaderField
            End Get
            Set
                Me.categoryHeaderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property checkoutQuestions() As Question()
            Get
                ' Getters for array members return the stored array itself, not a copy. Assigning
                ' to an element of the result, as in prefs.checkoutQuestions(0) = q, changes this
                ' object's contents directly.
                Return Me.checkoutQuestionsField
            End Get
            Set
                ' The setter keeps the caller's array reference, so later edits the caller makes
                ' to that array also appear whenever this property is read.
                Me.checkoutQuestionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property currencyLocaleCode() As String
            Get
                Return Me.currencyLocaleCodeField
            End Get
            Set
                Me.currencyLocaleCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property discountPromoCodes() As String()
            Get
                Return Me.discountPromoCodesField
            End Get
            Set
                Me.discountPromoCodesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property domesticCountries() As String()
            Get
                Return Me.domesticCountriesField
            End Get
            Set
                Me.domesticCountriesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property expressShippingPrice() As Double
            Get
                Return Me.expressShippingPriceField
            End Get
            Set
                Me.expressShippingPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property freeOrderRegularShippingPrice() As Double
            Get
                Return Me.freeOrderRegularShippingPriceField
            End Get
            Set
                Me.freeOrderRegularShippingPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property hideSearchFeature() As Boolean
            Get
                Return Me.hideSearchFeatureField
            End Get
            Set
                Me.hideSearchFeatureField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internationalShippingPrice() As Double
            Get
                Return Me.internationalShippingPriceField
            End Get
            Set
                Me.internationalShippingPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property languageLocaleCode() As String
            Get
                Return Me.languageLocaleCodeField
            End Get
            Set
                Me.languageLocaleCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pricesIncludeTax() As Boolean
            Get
                Return Me.pricesIncludeTaxField
            End Get
            Set
                Me.pricesIncludeTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property regularShippingPrice() As Double
            Get
                Return Me.regularShippingPriceField
            End Get
            Set
                Me.regularShippingPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property salesTaxKey() As Integer
            Get
                Return Me.salesTaxKeyField
            End Get
            Set
                Me.salesTaxKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property siteName() As String
            Get
                ' siteName and siteTitle are separate fields; setting one never fills in the
                ' other.
                Return Me.siteNameField
            End Get
            Set
                Me.siteNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property siteTitle() As String
            Get
                Return Me.siteTitleField
            End Get
            Set
                Me.siteTitleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property soldOutLabel() As String
            Get
                Return Me.soldOutLabelField
            End Get
            Set
                Me.soldOutLabelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stateTaxRates() As StateTaxRate()
            Get
                Return Me.stateTaxRatesField
            End Get
            Set
                Me.stateTaxRatesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property successMessage() As String
            Get
                Return Me.successMessageField
            End Get
            Set
                Me.successMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property templateSetFolder() As String
            Get
                Return Me.templateSetFolderField
            End Get
            Set
                Me.templateSetFolderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transProcessor() As TransactionProcessor
            Get
                Return Me.transProcessorField
            End Get
            Set
                Me.transProcessorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property welcomeMessage() As String
            Get
                Return Me.welcomeMessageField
            End Get
            Set
                Me.welcomeMessageField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class Question
        
        ''' <summary>
        ''' A Question attaches a prompt and a required flag to a DefinedField. Its own required
        ''' member and the DefinedField's required member are separate fields, and nothing here
        ''' keeps them equal, so any check for whether an answer is mandatory has to decide which
        ''' one to read.
        ''' </summary>
        Private displayTextField As String
        
        ''' <summary>
        ''' Named fieldField because the property is called field and every backing field adds the
        ''' Field suffix. It holds a reference that stays Nothing until assigned.
        ''' </summary>
        Private fieldField As DefinedField
        
        Private refField As String
        
        Private requiredField As Boolean
        
        '''<remarks/>
        Public Property displayText() As String
            Get
                ' The prompt text lives on the Question, apart from the DefinedField's own name
                ' and desc, so different Questions can ask for the same field with different
                ' wording.
                Return Me.displayTextField
            End Get
            Set
                Me.displayTextField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property field() As DefinedField
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [ref]() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property required() As Boolean
            Get
                Return Me.requiredField
            End Get
            Set
                Me.requiredField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class DefinedField
        
        ''' <summary>
        ''' DefinedField describes one custom field: its name, category, type codes and the option
        ''' lists in values. applicationTypes is an Integer array that may be Nothing, empty or hold
        ''' repeats, and nothing here deduplicates or sorts it.
        ''' </summary>
        Private applicationTypesField() As Integer
        
        Private categoryField As String
        
        ''' <summary>
        ''' dataType and displayType are bare Integers with no enumeration in this code. A code this
        ''' program has not seen is stored without error, and code that switches on these values
        ''' will meet it too.
        ''' </summary>
        Private dataTypeField As Integer
        
        Private descField As String
        
        Private disabledField As Boolean
        
        Private displayTypeField As Integer
        
        Private nameField As String
        
        Private refField As String
        
        Private requiredField As Boolean
        
        ''' <summary>
        ''' securityRights and values share the element type DefinedFieldValue, so one instance can
        ''' appear in both arrays, and editing it through one array is seen through the other.
        ''' </summary>
        Private securityRightsField() As DefinedFieldValue
        
        ''' <summary>
        ''' Backs a property named system. VB names are case-insensitive and a class member is found
        ''' before a namespace, so any code added inside DefinedField that writes System.Something
        ''' would bind to this Boolean property; Global.System reaches the namespace instead.
        ''' </summary>
        Private systemField As Boolean
        
        Private valuesField() As DefinedFieldValue
        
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
        Public Property category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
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
        Public Property desc() As String
            Get
                Return Me.descField
            End Get
            Set
                Me.descField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property disabled() As Boolean
            Get
                Return Me.disabledField
            End Get
            Set
                Me.disabledField = value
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
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [ref]() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property required() As Boolean
            Get
                Return Me.requiredField
            End Get
            Set
                Me.requiredField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property securityRights() As DefinedFieldValue()
            Get
                Return Me.securityRightsField
            End Get
            Set
                Me.securityRightsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property system() As Boolean
            Get
                Return Me.systemField
            End Get
            Set
                Me.systemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property values() As DefinedFieldValue()
            Get
                Return Me.valuesField
            End Get
            Set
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
    Public Class DefinedFieldValue
        
        ''' <summary>
        ''' DefinedFieldValue holds one option of a DefinedField: a stored value string, a
        ''' description, a ref and a disabled flag. The disabled flag does not remove the entry, so
        ''' arrays still carry disabled options, and readers listing choices have to skip them.
        ''' </summary>
        Private descField As String
        
        Private disabledField As Boolean
        
        Private refField As String
        
        Private valueField As String
        
        '''<remarks/>
        Public Property desc() As String
            Get
                Return Me.descField
            End Get
            Set
                Me.descField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property disabled() As Boolean
            Get
                Return Me.disabledField
            End Get
            Set
                Me.disabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [ref]() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside Set, the bare word value is the setter's implicit parameter, which hides
                ' the property of the same name, so this line copies the incoming argument into
                ' the field. Writing Me.value here instead would call the setter again without
                ' end.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class CartItemDiscount
        
        ''' <summary>
        ''' CartItemDiscount records one discount as an amount, a promo code and a ref. amount is a
        ''' plain Double, and this code does not fix whether it is a currency sum or a fraction. It
        ''' is applied to no price here, so nothing keeps it within a CartItem's regularPrice.
        ''' </summary>
        Private amountField As Double
        
        Private promoCodeField As String
        
        Private refField As String
        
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
        Public Property promoCode() As String
            Get
                ' promoCode is kept verbatim. Comparing it, with or without case, to the strings
                ' in CartPreferences.discountPromoCodes is left to the code that applies
                ' discounts.
                Return Me.promoCodeField
            End Get
            Set
                Me.promoCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [ref]() As String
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
    Public Class CartItem
        
        ''' <summary>
        ''' CartItem carries a catalog item's text, pricing, stock, publishing window, images,
        ''' parent categories, discounts and questions. Its pricing figures (regularPrice,
        ''' bestCompDiscountPrice, shippingPrice, taxableAmount and nonDeductibleAmount) are each
        ''' stored as sent. Nothing here derives one from another, so changing regularPrice leaves
        ''' the other figures as they were.
        ''' </summary>
        Private bestCompDiscountPriceField As Double
        
        Private disabledField As Boolean
        
        ''' <summary>
        ''' discounts may be Nothing, empty, or hold several entries, including two with the same
        ''' promo code. This class neither orders them nor picks a best one.
        ''' </summary>
        Private discountsField() As CartItemDiscount
        
        Private longDescriptionField As String
        
        ''' <summary>
        ''' manageQuantity, publicizeQuantity and quantity are separate members. quantity keeps its
        ''' value whether or not manageQuantity is True, and as an Integer it accepts negative
        ''' numbers without complaint.
        ''' </summary>
        Private manageQuantityField As Boolean
        
        Private nameField As String
        
        Private nonDeductibleAmountField As Double
        
        Private parentsField() As CartParent
        
        Private pricingTypeField As Integer
        
        Private publicizeQuantityField As Boolean
        
        ''' <summary>
        ''' The publishing window dates are Strings, not Date values, so no parsing or time-zone
        ''' handling happens here. Code converting them must know the text format the sender uses,
        ''' and an empty or Nothing string reaches it unchanged.
        ''' </summary>
        Private publishEndDateField As String
        
        Private publishStartDateField As String
        
        ''' <summary>
        ''' publishableNow is stored beside the two date strings but is not computed from them. If
        ''' the dates are changed locally, this flag keeps its old value.
        ''' </summary>
        Private publishableNowField As Boolean
        
        Private quantityField As Integer
        
        ''' <summary>
        ''' Per-item Question references kept apart from CartPreferences.checkoutQuestions. Nothing
        ''' merges the two lists, so gathering every question for a checkout means reading both.
        ''' </summary>
        Private questionsField() As Question
        
        Private refField As String
        
        ''' <summary>
        ''' regularImages holds any number of CartImage references, while thumbImage holds one. The
        ''' thumbnail is not taken from the array, so either can be Nothing while the other is
        ''' filled.
        ''' </summary>
        Private regularImagesField() As CartImage
        
        Private regularPriceField As Double
        
        Private shippableField As Boolean
        
        Private shippingPriceField As Double
        
        Private shortDescriptionField As String
        
        Private taxableAmountField As Double
        
        Private thumbImageField As CartImage
        
        Private typeField As Integer
        
        '''<remarks/>
        Public Property bestCompDiscountPrice() As Double
            Get
                Return Me.bestCompDiscountPriceField
            End Get
            Set
                Me.bestCompDiscountPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property disabled() As Boolean
            Get
                Return Me.disabledField
            End Get
            Set
                Me.disabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property discounts() As CartItemDiscount()
            Get
                Return Me.discountsField
            End Get
            Set
                Me.discountsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property longDescription() As String
            Get
                Return Me.longDescriptionField
            End Get
            Set
                Me.longDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property manageQuantity() As Boolean
            Get
                Return Me.manageQuantityField
            End Get
            Set
                Me.manageQuantityField = value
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
        Public Property nonDeductibleAmount() As Double
            Get
                Return Me.nonDeductibleAmountField
            End Get
            Set
                Me.nonDeductibleAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property parents() As CartParent()
            Get
                Return Me.parentsField
            End Get
            Set
                Me.parentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pricingType() As Integer
            Get
                Return Me.pricingTypeField
            End Get
            Set
                Me.pricingTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property publicizeQuantity() As Boolean
            Get
                Return Me.publicizeQuantityField
            End Get
            Set
                Me.publicizeQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property publishEndDate() As String
            Get
                Return Me.publishEndDateField
            End Get
            Set
                Me.publishEndDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property publishStartDate() As String
            Get
                Return Me.publishStartDateField
            End Get
            Set
                Me.publishStartDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property publishableNow() As Boolean
            Get
                Return Me.publishableNowField
            End Get
            Set
                Me.publishableNowField = value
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
        Public Property questions() As Question()
            Get
                Return Me.questionsField
            End Get
            Set
                Me.questionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [ref]() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property regularImages() As CartImage()
            Get
                Return Me.regularImagesField
            End Get
            Set
                Me.regularImagesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property regularPrice() As Double
            Get
                ' Returns the stored Double unchanged. Any rounding to currency precision happens,
                ' if at all, where the value is shown or summed.
                Return Me.regularPriceField
            End Get
            Set
                Me.regularPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shippable() As Boolean
            Get
                Return Me.shippableField
            End Get
            Set
                Me.shippableField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shippingPrice() As Double
            Get
                Return Me.shippingPriceField
            End Get
            Set
                Me.shippingPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shortDescription() As String
            Get
                Return Me.shortDescriptionField
            End Get
            Set
                Me.shortDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxableAmount() As Double
            Get
                Return Me.taxableAmountField
            End Get
            Set
                Me.taxableAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property thumbImage() As CartImage
            Get
                Return Me.thumbImageField
            End Get
            Set
                Me.thumbImageField = value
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
    Public Class CartParent
        
        ''' <summary>
        ''' CartParent is a light reference to a containing category: just a name and a ref.
        ''' CartItem and CartCategory both keep arrays of it. A CartParent holds its own name and
        ''' ref rather than a link to a CartCategory object, so renaming a category does not change
        ''' names already held here.
        ''' </summary>
        Private nameField As String
        
        Private refField As String
        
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
        Public Property [ref]() As String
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
    Public Class CartImage
        
        ''' <summary>
        ''' CartImage keeps a description and a url, both plain Strings. The url is not parsed into
        ''' a Uri, so relative paths, empty strings and malformed addresses are all stored and
        ''' returned as given.
        ''' </summary>
        Private descriptionField As String
        
        Private urlField As String
        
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
    Public Class PagedCartElementsRequest
        
        ''' <summary>
        ''' PagedCartElementsRequest describes which page of cart elements to ask for. It holds a
        ''' window given by start and count, a cart ref, a category ref, a search string, an element
        ''' type mask and four include switches. All Boolean members default to False, so an
        ''' unconfigured request sends every include switch and clearCache as False.
        ''' </summary>
        Private clearCacheField As Boolean
        
        ''' <summary>
        ''' count and start both default to 0. Nothing validates them, so a negative start, a zero
        ''' count or a window past the end is sent exactly as written.
        ''' </summary>
        Private countField As Integer
        
        Private startField As Integer
        
        ''' <summary>
        ''' cartRef and categoryRef stay Nothing unless set, and the request does not check that
        ''' they refer to anything.
        ''' </summary>
        Private cartRefField As String
        
        Private categoryRefField As String
        
        ''' <summary>
        ''' An Integer sent unchanged. No flag values are declared in this code, and its default is
        ''' 0.
        ''' </summary>
        Private elementTypeMaskField As Integer
        
        Private includeDisabledItemsField As Boolean
        
        Private includeNoItemCategoriesField As Boolean
        
        Private includeNonPublishableCategoriesField As Boolean
        
        Private includeNonPublishableItemsField As Boolean
        
        ''' <summary>
        ''' Search text passes through exactly, with no trimming, case folding or escaping here.
        ''' Nothing and an empty string remain distinct values to this class.
        ''' </summary>
        Private searchTextField As String
        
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
        Public Property cartRef() As String
            Get
                Return Me.cartRefField
            End Get
            Set
                Me.cartRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property categoryRef() As String
            Get
                Return Me.categoryRefField
            End Get
            Set
                Me.categoryRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property elementTypeMask() As Integer
            Get
                Return Me.elementTypeMaskField
            End Get
            Set
                Me.elementTypeMaskField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property includeDisabledItems() As Boolean
            Get
                Return Me.includeDisabledItemsField
            End Get
            Set
                Me.includeDisabledItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property includeNoItemCategories() As Boolean
            Get
                Return Me.includeNoItemCategoriesField
            End Get
            Set
                Me.includeNoItemCategoriesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property includeNonPublishableCategories() As Boolean
            Get
                Return Me.includeNonPublishableCategoriesField
            End Get
            Set
                Me.includeNonPublishableCategoriesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property includeNonPublishableItems() As Boolean
            Get
                Return Me.includeNonPublishableItemsField
            End Get
            Set
                Me.includeNonPublishableItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property searchText() As String
            Get
                Return Me.searchTextField
            End Get
            Set
                Me.searchTextField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class CartCategory
        
        ''' <summary>
        ''' CartCategory describes one category: its text, image, publishing window, parent trail
        ''' and four counts. immediateCategories, immediateItems, nestedCategories and nestedItems
        ''' are independent Integers taken as sent. Nothing here derives them or checks, for
        ''' example, that nestedItems is at least immediateItems.
        ''' </summary>
        Private descriptionField As String
        
        Private disabledField As Boolean
        
        Private imageField As CartImage
        
        Private immediateCategoriesField As Integer
        
        Private immediateItemsField As Integer
        
        Private nameField As String
        
        Private nestedCategoriesField As Integer
        
        Private nestedItemsField As Integer
        
        ''' <summary>
        ''' The parent trail is an array of CartParent in whatever order the sender produced. The
        ''' code allows both an empty array and Nothing here.
        ''' </summary>
        Private parentsField() As CartParent
        
        ''' <summary>
        ''' As in CartItem, the publishing window is two Strings next to a separate publishableNow
        ''' flag, with no parsing and no link between them.
        ''' </summary>
        Private publishEndDateField As String
        
        Private publishStartDateField As String
        
        Private publishableNowField As Boolean
        
        Private refField As String
        
        Private typeField As Integer
        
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
        Public Property disabled() As Boolean
            Get
                Return Me.disabledField
            End Get
            Set
                Me.disabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property image() As CartImage
            Get
                ' A single CartImage reference, Nothing when none was set or received.
                Return Me.imageField
            End Get
            Set
                Me.imageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property immediateCategories() As Integer
            Get
                Return Me.immediateCategoriesField
            End Get
            Set
                Me.immediateCategoriesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property immediateItems() As Integer
            Get
                Return Me.immediateItemsField
            End Get
            Set
                Me.immediateItemsField = value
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
        Public Property nestedCategories() As Integer
            Get
                Return Me.nestedCategoriesField
            End Get
            Set
                Me.nestedCategoriesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nestedItems() As Integer
            Get
                Return Me.nestedItemsField
            End Get
            Set
                Me.nestedItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property parents() As CartParent()
            Get
                Return Me.parentsField
            End Get
            Set
                Me.parentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property publishEndDate() As String
            Get
                Return Me.publishEndDateField
            End Get
            Set
                Me.publishEndDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property publishStartDate() As String
            Get
                Return Me.publishStartDateField
            End Get
            Set
                Me.publishStartDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property publishableNow() As Boolean
            Get
                Return Me.publishableNowField
            End Get
            Set
                Me.publishableNowField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [ref]() As String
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class RecurringSchedule
        
        ''' <summary>
        ''' RecurringSchedule holds a repetition rule as two Integers and two Dates. frequency and
        ''' measure carry no enumeration here, so this class cannot say what a given pair means and
        ''' only stores what it is given.
        ''' </summary>
        Private frequencyField As Integer
        
        Private measureField As Integer
        
        ''' <summary>
        ''' startDate and stopDate are non-nullable Date values, so an unset one holds Date.MinValue
        ''' rather than Nothing, and a test for a missing stop date has to compare against that
        ''' value. Nothing checks that stopDate falls after startDate.
        ''' </summary>
        Private startDateField As Date
        
        Private stopDateField As Date
        
        '''<remarks/>
        Public Property frequency() As Integer
            Get
                Return Me.frequencyField
            End Get
            Set
                Me.frequencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property measure() As Integer
            Get
                Return Me.measureField
            End Get
            Set
                Me.measureField = value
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
        Public Property stopDate() As Date
            Get
                Return Me.stopDateField
            End Get
            Set
                Me.stopDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class Invitation
        
        ''' <summary>
        ''' Invitation links an account, given by name and ref, to a CalendarItem, with status,
        ''' type, a reminder flag and three Date members. Like the other Dates here, those members
        ''' hold Date.MinValue when never set.
        ''' </summary>
        Private accountNameField As String
        
        Private accountRefField As String
        
        ''' <summary>
        ''' This back-reference lets an Invitation and the CalendarItem that lists it in invitations
        ''' point at each other. Code that walks these objects recursively, for copying, printing or
        ''' comparing, needs to track visited instances or it will loop forever.
        ''' </summary>
        Private calendarItemField As CalendarItem
        
        Private createdDateField As Date
        
        ''' <summary>
        ''' The property is written [date] because Date is a VB keyword; the brackets are escaping
        ''' only, and the stored value is an ordinary Date.
        ''' </summary>
        Private dateField As Date
        
        Private lastModifiedDateField As Date
        
        Private refField As String
        
        Private remindField As Boolean
        
        Private statusField As Integer
        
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
        Public Property calendarItem() As CalendarItem
            Get
                Return Me.calendarItemField
            End Get
            Set
                Me.calendarItemField = value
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
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [ref]() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property remind() As Boolean
            Get
                Return Me.remindField
            End Get
            Set
                Me.remindField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property status() As Integer
            Get
                ' An Invitation's status and type are Integers independent of the CalendarItem's
                ' own status and type; changing one does not update the other.
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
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
    Public Class CalendarItem
        
        ''' <summary>
        ''' CalendarItem is the fullest record here. It holds the owner account, title, note, times,
        ''' priority, status, type, privacy and reminder flags, plus attachments, definedValues,
        ''' invitations and an optional recurringSchedule. Every reference member starts as Nothing,
        ''' so an item with no invitees may carry Nothing for both invitations and
        ''' recurringSchedule.
        ''' </summary>
        Private accountNameField As String
        
        Private accountRefField As String
        
        Private attachmentsField() As Attachment
        
        Private createdDateField As Date
        
        Private definedValuesField() As DefinedValue
        
        Private endTimeField As Date
        
        ''' <summary>
        ''' Invitations held here can point back to this item through Invitation.calendarItem, but
        ''' nothing sets that link automatically. Adding an Invitation to this array leaves its
        ''' calendarItem member untouched, so the two sides can disagree.
        ''' </summary>
        Private invitationsField() As Invitation
        
        Private lastModifiedDateField As Date
        
        Private noteField As String
        
        Private priorityField As Integer
        
        ''' <summary>
        ''' The property is written [private] because Private is a VB keyword; the stored value is
        ''' an ordinary Boolean that defaults to False.
        ''' </summary>
        Private privateField As Boolean
        
        ''' <summary>
        ''' recurringSchedule stays Nothing for an item built without one; no default schedule is
        ''' created.
        ''' </summary>
        Private recurringScheduleField As RecurringSchedule
        
        Private refField As String
        
        Private remindField As Boolean
        
        ''' <summary>
        ''' startTime and endTime are independent Dates. Nothing checks that endTime is later, and
        ''' an unset one is Date.MinValue. Their Kind, local or UTC, is whatever the deserializer or
        ''' caller gave them, and this class does not convert it.
        ''' </summary>
        Private startTimeField As Date
        
        Private statusField As Integer
        
        Private titleField As String
        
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
                ' attachments and definedValues are stored by reference like the other array
                ' members, so the same array object ends up shared between two items if a caller
                ' assigns it to both.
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
        Public Property definedValues() As DefinedValue()
            Get
                Return Me.definedValuesField
            End Get
            Set
                Me.definedValuesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property endTime() As Date
            Get
                Return Me.endTimeField
            End Get
            Set
                Me.endTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property invitations() As Invitation()
            Get
                Return Me.invitationsField
            End Get
            Set
                Me.invitationsField = value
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
        Public Property priority() As Integer
            Get
                Return Me.priorityField
            End Get
            Set
                Me.priorityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [private]() As Boolean
            Get
                Return Me.privateField
            End Get
            Set
                Me.privateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property recurringSchedule() As RecurringSchedule
            Get
                Return Me.recurringScheduleField
            End Get
            Set
                Me.recurringScheduleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [ref]() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property remind() As Boolean
            Get
                Return Me.remindField
            End Get
            Set
                Me.remindField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property startTime() As Date
            Get
                Return Me.startTimeField
            End Get
            Set
                Me.startTimeField = value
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
    Public Class PagedRelationshipsResponse
        
        ''' <summary>
        ''' PagedRelationshipsResponse wraps one page of results. start, count, total and pages
        ''' arrive as separate Integers and are never recomputed, either from data or from each
        ''' other. Code that expects them to agree, for example that data holds count entries,
        ''' depends on the sender.
        ''' </summary>
        Private countField As Integer
        
        ''' <summary>
        ''' data is typed Object(), so its rows carry no compile-time type. A caller checks an
        ''' element's runtime type, for instance with TypeOf ... Is, before treating it as a
        ''' particular record. The array may mix types or contain Nothing.
        ''' </summary>
        Private dataField() As Object
        
        Private pagesField As Integer
        
        Private startField As Integer
        
        Private totalField As Integer
        
        Private usedCacheField As Boolean
        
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
        Public Property data() As Object()
            Get
                ' Returns the held array itself. With Option Strict Off at the top, a caller can
                ' also reach members of an element through late binding, which turns a wrong-type
                ' mistake into a run-time MissingMemberException.
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pages() As Integer
            Get
                ' pages is reported by the sender, not computed here. For example, a total of 25
                ' with a count of 10 does not make this class produce 3.
                Return Me.pagesField
            End Get
            Set
                Me.pagesField = value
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
        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property usedCache() As Boolean
            Get
                Return Me.usedCacheField
            End Get
            Set
                Me.usedCacheField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class PagedQueryResultsResponse
        
        ''' <summary>
        ''' PagedQueryResultsResponse repeats the same six members as the other paged responses but
        ''' shares no base class or interface with them. Code written against one paged type cannot
        ''' accept another without duplication or late binding.
        ''' </summary>
        Private countField As Integer
        
        Private dataField() As Object
        
        Private pagesField As Integer
        
        Private startField As Integer
        
        Private totalField As Integer
        
        Private usedCacheField As Boolean
        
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
        Public Property data() As Object()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pages() As Integer
            Get
                Return Me.pagesField
            End Get
            Set
                Me.pagesField = value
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
        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property usedCache() As Boolean
            Get
                Return Me.usedCacheField
            End Get
            Set
                Me.usedCacheField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class PagedJournalEntriesResponse
        
        ''' <summary>
        ''' PagedJournalEntriesResponse has the identical layout; only its class name separates it
        ''' from the other paged responses, and its members are handled the same way.
        ''' </summary>
        Private countField As Integer
        
        Private dataField() As Object
        
        Private pagesField As Integer
        
        Private startField As Integer
        
        Private totalField As Integer
        
        Private usedCacheField As Boolean
        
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
        Public Property data() As Object()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pages() As Integer
            Get
                Return Me.pagesField
            End Get
            Set
                Me.pagesField = value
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
        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property usedCache() As Boolean
            Get
                Return Me.usedCacheField
            End Get
            Set
                Me.usedCacheField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class PagedDefinedFieldsResponse
        
        ''' <summary>
        ''' PagedDefinedFieldsResponse also types its rows as Object rather than DefinedField, even
        ''' though DefinedField exists in this namespace, so its rows need the same runtime type
        ''' check before use.
        ''' </summary>
        Private countField As Integer
        
        Private dataField() As Object
        
        Private pagesField As Integer
        
        Private startField As Integer
        
        Private totalField As Integer
        
        Private usedCacheField As Boolean
        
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
        Public Property data() As Object()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pages() As Integer
            Get
                Return Me.pagesField
            End Get
            Set
                Me.pagesField = value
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
        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property usedCache() As Boolean
            Get
                Return Me.usedCacheField
            End Get
            Set
                Me.usedCacheField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="fenmefenAPI/service")>  _
    Public Class PagedCartElementsResponse
        
        ''' <summary>
        ''' PagedCartElementsResponse shares the member names start and count with
        ''' PagedCartElementsRequest, but nothing here copies one into the other. The response
        ''' values are filled from the received message alone.
        ''' </summary>
        Private countField As Integer
        
        Private dataField() As Object
        
        Private pagesField As Integer
        
        Private startField As Integer
        
        Private totalField As Integer
        
        ''' <summary>
        ''' usedCache matches the request's clearCache flag in name only; neither class sets one
        ''' from the other, and its False default cannot be told apart from a received False.
        ''' </summary>
        Private usedCacheField As Boolean
        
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
        Public Property data() As Object()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pages() As Integer
            Get
                Return Me.pagesField
            End Get
            Set
                Me.pagesField = value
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
        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property usedCache() As Boolean
            Get
                Return Me.usedCacheField
            End Get
            Set
                Me.usedCacheField = value
            End Set
        End Property
    End Class
    

End Namespace
