' Holds request payloads for an XML web service: each class keeps private backing fields behind
' public read/write properties, and the XmlSerializer writes those properties as elements in the
' declared namespace, base class members first and then in declaration order. The accessors only
' store and return values, so nothing on this side validates, defaults or cross-checks fields;
' whatever the caller assigns is what gets sent. The abstract BaseCalculateOrderRequest adds no
' members and exists so that CreateOrderRequest, CreateAutoOrderRequest and CalculateOrderRequest
' can be serialized through a base-typed reference, each marked with its own xsi:type. Value-type
' properties are always written, Nothing strings and arrays are left out, and empty nullable
' properties with IsNullable go out as nil elements.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class SetAccountCreditCardTokenRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Starts at 0, and because value types are always serialized an unset ID is still sent as 0
    ''' rather than left out. The Serializable attribute makes formatters that work on fields use
    ''' these private names, so renaming a backing field changes that serialized form even though
    ''' the XML element names come from the properties.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Until assigned this holds the enum's zero value, which is serialized like any explicit
    ''' choice, so "not chosen" cannot be told apart from that member.
    ''' </summary>
    Private creditCardAccountTypeField As AccountCreditCardType
    
    ''' <summary>
    ''' The token is kept exactly as assigned, with no trimming or format check; while it is Nothing
    ''' the element is omitted.
    ''' </summary>
    Private creditCardTokenField As String
    
    ''' <summary>
    ''' No range is enforced here: a month of 0 or 13 is stored and serialized unchanged.
    ''' </summary>
    Private expirationMonthField As Integer
    
    ''' <summary>
    ''' The year is sent as given and never expanded, so assigning 25 sends 25, not a four-digit
    ''' year.
    ''' </summary>
    Private expirationYearField As Integer
    
    ''' <summary>
    ''' With IsNullable set on the property, the empty state is written as an element marked xsi:nil
    ''' rather than dropped, so the receiver always sees this element.
    ''' </summary>
    Private creditCardTypeField As System.Nullable(Of Integer)
    
    Private billingNameField As String
    
    ''' <summary>
    ''' Always serialized, False by default. Setting it to True does not clear the billing fields
    ''' below, so the flag and any billing values go out together.
    ''' </summary>
    Private useMainAddressField As Boolean
    
    ''' <summary>
    ''' Each billing string is independent: Nothing omits its element, while an empty string writes
    ''' an empty element, so the two are not interchangeable on the wire.
    ''' </summary>
    Private billingAddressField As String
    
    Private billingAddress2Field As String
    
    Private billingCityField As String
    
    Private billingStateField As String
    
    Private billingZipField As String
    
    Private billingCountryField As String
    
    ''' <summary>
    ''' Three states reach the XML: True, False, or a nil element when no value is set; leaving it
    ''' unset is therefore different from sending False.
    ''' </summary>
    Private hideFromWebField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Sent alongside CustomerID with no coupling between them: with CustomerID left at 0 and a key
    ''' set, both elements are written, the ID as 0.
    ''' </summary>
    Private customerKeyField As String
    
    ''' <summary>
    ''' Always written, False unless set, since a Boolean has no "unset" state here.
    ''' </summary>
    Private movePrimaryToSecondaryField As Boolean
    
    ''' <summary>
    ''' Like CreditCardType, an empty value serializes as a nil element rather than disappearing.
    ''' </summary>
    Private tokenTypeField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Not derived from CreditCardToken; nothing checks length or agreement with the token, so a
    ''' value of any length is stored and sent as given.
    ''' </summary>
    Private firstSixField As String
    
    ''' <summary>
    ''' Same as FirstSix: assigning "12345" keeps all five characters, with no check against the
    ''' token.
    ''' </summary>
    Private lastFourField As String
    
    '''<remarks/>
    Public Property CustomerID() As Integer
        Get
            ' Getters here return the field directly with no side effects, and DebuggerStepThrough
            ' makes the debugger step over these accessors instead of stopping inside them.
            Return Me.customerIDField
        End Get
        Set
            ' Any Integer is accepted, including negatives; nothing checks that the ID exists.
            Me.customerIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CreditCardAccountType() As AccountCreditCardType
        Get
            Return Me.creditCardAccountTypeField
        End Get
        Set
            ' Changing this does not reset any other field.
            Me.creditCardAccountTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CreditCardToken() As String
        Get
            Return Me.creditCardTokenField
        End Get
        Set
            ' Reassigning simply replaces the previous token; no other member tracks or clears it.
            Me.creditCardTokenField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExpirationMonth() As Integer
        Get
            Return Me.expirationMonthField
        End Get
        Set
            ' Month and year are separate fields, so setting one never adjusts the other; e.g.
            ' month 2 with year 0 is stored as is.
            Me.expirationMonthField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExpirationYear() As Integer
        Get
            Return Me.expirationYearField
        End Get
        Set
            Me.expirationYearField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreditCardType() As System.Nullable(Of Integer)
        Get
            Return Me.creditCardTypeField
        End Get
        Set
            ' Assigning Nothing clears HasValue, which switches the output back to a nil element.
            Me.creditCardTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BillingName() As String
        Get
            Return Me.billingNameField
        End Get
        Set
            Me.billingNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UseMainAddress() As Boolean
        Get
            Return Me.useMainAddressField
        End Get
        Set
            ' Toggling the flag leaves the billing fields as they were.
            Me.useMainAddressField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BillingAddress() As String
        Get
            Return Me.billingAddressField
        End Get
        Set
            Me.billingAddressField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BillingAddress2() As String
        Get
            Return Me.billingAddress2Field
        End Get
        Set
            Me.billingAddress2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BillingCity() As String
        Get
            Return Me.billingCityField
        End Get
        Set
            Me.billingCityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BillingState() As String
        Get
            Return Me.billingStateField
        End Get
        Set
            Me.billingStateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BillingZip() As String
        Get
            Return Me.billingZipField
        End Get
        Set
            Me.billingZipField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BillingCountry() As String
        Get
            Return Me.billingCountryField
        End Get
        Set
            Me.billingCountryField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property HideFromWeb() As System.Nullable(Of Boolean)
        Get
            Return Me.hideFromWebField
        End Get
        Set
            ' Assigning False is kept as a real value and is serialized as false, not as nil.
            Me.hideFromWebField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            ' Setting the key does not change CustomerID.
            Me.customerKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MovePrimaryToSecondary() As Boolean
        Get
            Return Me.movePrimaryToSecondaryField
        End Get
        Set
            ' The getter and setter do nothing beyond holding the Boolean.
            Me.movePrimaryToSecondaryField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TokenType() As System.Nullable(Of Integer)
        Get
            Return Me.tokenTypeField
        End Get
        Set
            Me.tokenTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FirstSix() As String
        Get
            Return Me.firstSixField
        End Get
        Set
            ' Nothing is derived from CreditCardToken when this is set.
            Me.firstSixField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LastFour() As String
        Get
            Return Me.lastFourField
        End Get
        Set
            ' Last property of this class, so its element is emitted last among this class's own
            ' members; reordering properties changes the element order.
            Me.lastFourField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class SetAccountDirectDepositRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Starts at 0 and is always serialized, just like CustomerID in the card request.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Kept verbatim; Nothing omits the element.
    ''' </summary>
    Private nameOnAccountField As String
    
    ''' <summary>
    ''' Held as a String, so leading zeros survive: "0012" is sent as "0012", where an Integer would
    ''' become 12.
    ''' </summary>
    Private bankAccountNumberField As String
    
    ''' <summary>
    ''' Also a String for the same reason, and not checked for length or digits.
    ''' </summary>
    Private bankRoutingNumberField As String
    
    ''' <summary>
    ''' This enum and BankAccountType are separate fields that are both always serialized, each
    ''' starting at its zero value; setting one never sets the other.
    ''' </summary>
    Private depositAccountTypeField As DepositAccountType
    
    Private bankNameField As String
    
    ''' <summary>
    ''' The bank address strings are independent, each omitted only while Nothing.
    ''' </summary>
    Private bankAddressField As String
    
    Private bankCityField As String
    
    Private bankStateField As String
    
    Private bankZipField As String
    
    Private bankCountryField As String
    
    ''' <summary>
    ''' Stored with whatever spacing or case the caller gives; no stripping or check is done.
    ''' </summary>
    Private ibanField As String
    
    ''' <summary>
    ''' No length or format check is done on the code.
    ''' </summary>
    Private swiftCodeField As String
    
    ''' <summary>
    ''' Always written, because an enum is a value type; see depositAccountTypeField for how the two
    ''' differ.
    ''' </summary>
    Private bankAccountTypeField As BankAccountType
    
    ''' <summary>
    ''' Sent independently of CustomerID; both can be set together.
    ''' </summary>
    Private customerKeyField As String
    
    '''<remarks/>
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NameOnAccount() As String
        Get
            Return Me.nameOnAccountField
        End Get
        Set
            Me.nameOnAccountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BankAccountNumber() As String
        Get
            Return Me.bankAccountNumberField
        End Get
        Set
            ' The setter stores the string reference as is; formatting is the caller's job.
            Me.bankAccountNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BankRoutingNumber() As String
        Get
            Return Me.bankRoutingNumberField
        End Get
        Set
            Me.bankRoutingNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DepositAccountType() As DepositAccountType
        Get
            Return Me.depositAccountTypeField
        End Get
        Set
            ' The property shares its name with its enum type; the XML element name comes from the
            ' property.
            Me.depositAccountTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BankName() As String
        Get
            Return Me.bankNameField
        End Get
        Set
            Me.bankNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BankAddress() As String
        Get
            Return Me.bankAddressField
        End Get
        Set
            Me.bankAddressField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BankCity() As String
        Get
            Return Me.bankCityField
        End Get
        Set
            Me.bankCityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BankState() As String
        Get
            Return Me.bankStateField
        End Get
        Set
            Me.bankStateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BankZip() As String
        Get
            Return Me.bankZipField
        End Get
        Set
            Me.bankZipField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BankCountry() As String
        Get
            Return Me.bankCountryField
        End Get
        Set
            Me.bankCountryField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Iban() As String
        Get
            Return Me.ibanField
        End Get
        Set
            Me.ibanField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SwiftCode() As String
        Get
            Return Me.swiftCodeField
        End Get
        Set
            Me.swiftCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BankAccountType() As BankAccountType
        Get
            Return Me.bankAccountTypeField
        End Get
        Set
            ' Assigning this never touches DepositAccountType.
            Me.bankAccountTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            ' No cross-check against CustomerID happens on assignment.
            Me.customerKeyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateOrderRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateAutoOrderRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CalculateOrderRequest))>  _
Public MustInherit Class BaseCalculateOrderRequest
    Inherits ApiRequest
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateAutoOrderRequest
    Inherits BaseCalculateOrderRequest
    
    ''' <summary>
    ''' Because of BaseCalculateOrderRequest's XmlInclude, this class can be serialized through that
    ''' base type, with xsi:type naming it; its own elements follow the inherited ones.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Defaults to the enum's zero value and is always sent, so it cannot be left unspecified.
    ''' </summary>
    Private frequencyField As FrequencyType
    
    ''' <summary>
    ''' Defaults to Date.MinValue and, as a value type, is always serialized, so forgetting to set
    ''' it sends that minimum value rather than omitting the element. XmlSerializer writes it as
    ''' xs:dateTime, and the Date's Kind affects whether an offset is written.
    ''' </summary>
    Private startDateField As Date
    
    ''' <summary>
    ''' Nothing means no stop date and is written as a nil element. Nothing checks that it falls
    ''' after StartDate.
    ''' </summary>
    Private stopDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Optional; nil when unset. No link to Frequency is enforced here.
    ''' </summary>
    Private specificDayIntervalField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Free text with no check against any currency list.
    ''' </summary>
    Private currencyCodeField As String
    
    ''' <summary>
    ''' WarehouseID, ShipMethodID and PriceType are Integers that default to 0 and are always sent,
    ''' so unset values reach the service as 0.
    ''' </summary>
    Private warehouseIDField As Integer
    
    Private shipMethodIDField As Integer
    
    Private priceTypeField As Integer
    
    ''' <summary>
    ''' A non-nullable enum, so unlike ProcessType it is always present in the output.
    ''' </summary>
    Private paymentTypeField As AutoOrderPaymentType
    
    ''' <summary>
    ''' A nullable enum: unset gives a nil element, otherwise the member's name is written.
    ''' </summary>
    Private processTypeField As System.Nullable(Of AutoOrderProcessType)
    
    ''' <summary>
    ''' The name and address strings that follow are independent and unvalidated; each is omitted
    ''' while Nothing.
    ''' </summary>
    Private firstNameField As String
    
    Private middleNameField As String
    
    Private lastNameField As String
    
    Private nameSuffixField As String
    
    Private companyField As String
    
    Private address1Field As String
    
    Private address2Field As String
    
    Private address3Field As String
    
    Private cityField As String
    
    Private stateField As String
    
    Private zipField As String
    
    Private countryField As String
    
    Private countyField As String
    
    Private emailField As String
    
    Private phoneField As String
    
    Private notesField As String
    
    ''' <summary>
    ''' Other11 through Other20 are ten free-form strings handled alike: stored verbatim and omitted
    ''' while Nothing.
    ''' </summary>
    Private other11Field As String
    
    Private other12Field As String
    
    Private other13Field As String
    
    Private other14Field As String
    
    Private other15Field As String
    
    Private other16Field As String
    
    Private other17Field As String
    
    Private other18Field As String
    
    Private other19Field As String
    
    Private other20Field As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Always serialized. Setting it does not require or fill ExistingAutoOrderID, so True with an
    ''' ID of 0 is sent exactly like that.
    ''' </summary>
    Private overwriteExistingAutoOrderField As Boolean
    
    ''' <summary>
    ''' Defaults to 0 and is always written, whether or not OverwriteExistingAutoOrder is set.
    ''' </summary>
    Private existingAutoOrderIDField As Integer
    
    ''' <summary>
    ''' Serialized as a Details wrapper element holding one OrderDetailRequest element per item.
    ''' Nothing omits the wrapper, while an empty array writes an empty wrapper.
    ''' </summary>
    Private detailsField() As OrderDetailRequest
    
    Private customerKeyField As String
    
    ''' <summary>
    ''' Optional and nil when unset; it is not tied to Frequency here.
    ''' </summary>
    Private customFrequencyTyField As System.Nullable(Of Integer)
    
    '''<remarks/>
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Frequency() As FrequencyType
        Get
            Return Me.frequencyField
        End Get
        Set
            Me.frequencyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StartDate() As Date
        Get
            ' Returns the stored Date unchanged, with no time-zone conversion on read.
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property StopDate() As System.Nullable(Of Date)
        Get
            Return Me.stopDateField
        End Get
        Set
            ' Assigning Nothing resets it to the no-value state, which serializes as nil.
            Me.stopDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SpecificDayInterval() As System.Nullable(Of Integer)
        Get
            Return Me.specificDayIntervalField
        End Get
        Set
            ' Zero or negative values are accepted.
            Me.specificDayIntervalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CurrencyCode() As String
        Get
            Return Me.currencyCodeField
        End Get
        Set
            Me.currencyCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property WarehouseID() As Integer
        Get
            Return Me.warehouseIDField
        End Get
        Set
            Me.warehouseIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShipMethodID() As Integer
        Get
            Return Me.shipMethodIDField
        End Get
        Set
            Me.shipMethodIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PriceType() As Integer
        Get
            Return Me.priceTypeField
        End Get
        Set
            Me.priceTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PaymentType() As AutoOrderPaymentType
        Get
            Return Me.paymentTypeField
        End Get
        Set
            Me.paymentTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessType() As System.Nullable(Of AutoOrderProcessType)
        Get
            Return Me.processTypeField
        End Get
        Set
            ' Assigning Nothing clears the selection and brings back the nil element.
            Me.processTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MiddleName() As String
        Get
            Return Me.middleNameField
        End Get
        Set
            Me.middleNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LastName() As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NameSuffix() As String
        Get
            Return Me.nameSuffixField
        End Get
        Set
            Me.nameSuffixField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Company() As String
        Get
            Return Me.companyField
        End Get
        Set
            Me.companyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Address1() As String
        Get
            Return Me.address1Field
        End Get
        Set
            Me.address1Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Address2() As String
        Get
            Return Me.address2Field
        End Get
        Set
            Me.address2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Address3() As String
        Get
            Return Me.address3Field
        End Get
        Set
            Me.address3Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property State() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Zip() As String
        Get
            Return Me.zipField
        End Get
        Set
            Me.zipField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property County() As String
        Get
            Return Me.countyField
        End Get
        Set
            Me.countyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Other11() As String
        Get
            Return Me.other11Field
        End Get
        Set
            ' Each OtherNN setter only replaces its own field.
            Me.other11Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Other12() As String
        Get
            Return Me.other12Field
        End Get
        Set
            Me.other12Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Other13() As String
        Get
            Return Me.other13Field
        End Get
        Set
            Me.other13Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Other14() As String
        Get
            Return Me.other14Field
        End Get
        Set
            Me.other14Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Other15() As String
        Get
            Return Me.other15Field
        End Get
        Set
            Me.other15Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Other16() As String
        Get
            Return Me.other16Field
        End Get
        Set
            Me.other16Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Other17() As String
        Get
            Return Me.other17Field
        End Get
        Set
            Me.other17Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Other18() As String
        Get
            Return Me.other18Field
        End Get
        Set
            Me.other18Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Other19() As String
        Get
            Return Me.other19Field
        End Get
        Set
            Me.other19Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Other20() As String
        Get
            Return Me.other20Field
        End Get
        Set
            Me.other20Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OverwriteExistingAutoOrder() As Boolean
        Get
            Return Me.overwriteExistingAutoOrderField
        End Get
        Set
            ' Only the flag changes; ExistingAutoOrderID keeps its value.
            Me.overwriteExistingAutoOrderField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExistingAutoOrderID() As Integer
        Get
            Return Me.existingAutoOrderIDField
        End Get
        Set
            ' No lookup or existence check happens on assignment.
            Me.existingAutoOrderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Details() As OrderDetailRequest()
        Get
            ' Returns the same array the caller assigned, so changes made through the result
            ' change what gets serialized.
            Return Me.detailsField
        End Get
        Set
            ' Only the array reference is stored, not a copy: later edits to the caller's array or
            ' its items show up in this request.
            Me.detailsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            ' Set independently of CustomerID; both go out if both are set.
            Me.customerKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CustomFrequencyTy() As System.Nullable(Of Integer)
        Get
            Return Me.customFrequencyTyField
        End Get
        Set
            ' Last property, so its element comes last in this class's serialized output; an empty
            ' value is written as nil.
            Me.customFrequencyTyField = value
        End Set
    End Property
End Class
