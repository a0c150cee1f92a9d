' Defines XML request messages for customer direct-deposit lookup, order invoice rendering,
' address verification and a family of payment operations. Each class is a partial property bag
' deriving from ApiRequest. Every public property reads and writes one private field with no
' checks, so a caller fills properties and XmlSerializer turns the object into elements named
' after those properties. The payment types form an abstract hierarchy under
' BaseCreatePaymentRequest, whose XmlInclude list lets any listed subtype stand where the base is
' declared; the serializer tags it with xsi:type. Nullable members marked IsNullable become nil
' elements when empty, while plain Integer, Decimal, Boolean and Date members are always written,
' even at their defaults.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class GetAccountDirectDepositRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' This is a plain Integer with no Specified companion, so an unset CustomerID is still
    ''' serialized as 0 rather than left out of the request.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' This is a string identifier sent alongside CustomerID. When it is Nothing the serializer
    ''' writes no element for it, so setting only the numeric ID sends just that ID.
    ''' </summary>
    Private customerKeyField As String
    
    '''<remarks/>
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            ' Any Integer is accepted, including zero and negatives. Nothing here checks that it
            ' refers to a real record.
            Me.customerIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            Me.customerKeyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class GetOrderInvoiceRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' The order ID defaults to 0 and is always written, even when the caller identifies the order
    ''' only through OrderKey.
    ''' </summary>
    Private orderIDField As Integer
    
    ''' <summary>
    ''' The string order identifier is omitted from the XML when Nothing, unlike OrderID, which
    ''' always appears.
    ''' </summary>
    Private orderKeyField As String
    
    ''' <summary>
    ''' The element name is taken from the property name exactly, including its casing, so renaming
    ''' ReportlayoutID would change the message. Left unset, it is sent as 0.
    ''' </summary>
    Private reportlayoutIDField As Integer
    
    ''' <summary>
    ''' An enum field is serialized as the name of its current member. If Format is never assigned,
    ''' the field holds the enum's zero value, and that member is what gets sent.
    ''' </summary>
    Private formatField As InvoiceRenderFormat
    
    '''<remarks/>
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            Me.orderKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReportlayoutID() As Integer
        Get
            Return Me.reportlayoutIDField
        End Get
        Set
            Me.reportlayoutIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Format() As InvoiceRenderFormat
        Get
            Return Me.formatField
        End Get
        Set
            ' The setter stores the enum as given. A number cast to InvoiceRenderFormat that
            ' matches no defined member makes XmlSerializer throw when the request is written.
            Me.formatField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class VerifyAddressRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' The five address parts are independent strings with no trimming, splitting or validation.
    ''' Any part left Nothing is dropped from the serialized request rather than sent as an empty
    ''' element.
    ''' </summary>
    Private addressField As String
    
    Private cityField As String
    
    Private stateField As String
    
    ''' <summary>
    ''' Zip is a string, not a number, so leading zeros and letters survive unchanged. For example,
    ''' "02134" is sent as "02134", not 2134.
    ''' </summary>
    Private zipField As String
    
    ''' <summary>
    ''' The country is passed through exactly as the caller wrote it. No code, name or casing form
    ''' is enforced here.
    ''' </summary>
    Private countryField As String
    
    '''<remarks/>
    Public Property Address() As String
        Get
            Return Me.addressField
        End Get
        Set
            Me.addressField = value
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
            ' This is the last field of the address message. Its value is stored without
            ' normalization, like the other four address parts.
            Me.countryField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentPointAccountRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentCheckRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseCreatePaymentCreditCardRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundPriorCreditCardChargeRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseChargeCreditCardRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardOnFileRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardTokenRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardTokenOnFileRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentCreditCardRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargePriorAuthorizationRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentWalletRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundPriorWalletChargeRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseDebitBankAccountRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DebitBankAccountRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DebitBankAccountOnFileRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeWalletAccountOnFileRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseChargeWalletAccountRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeWalletAccountRequest))>  _
Partial Public MustInherit Class BaseCreatePaymentRequest
    Inherits ApiRequest
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreatePaymentPointAccountRequest
    Inherits BaseCreatePaymentRequest
    
    ''' <summary>
    ''' This is a concrete subtype of BaseCreatePaymentRequest. Because that base names this class
    ''' in XmlInclude, an instance can be held in a base-typed member and still serialize, marked
    ''' with xsi:type.
    ''' </summary>
    Private orderIDField As Integer
    
    Private pointAccountIDField As Integer
    
    ''' <summary>
    ''' A Date with no Nullable wrapper holds Date.MinValue (midnight, 1 January of year 1) until
    ''' assigned. That value is still written, so an unassigned PaymentDate reaches the XML.
    ''' </summary>
    Private paymentDateField As Date
    
    ''' <summary>
    ''' Decimal keeps the scale the caller used, so 12.50D is written as 12.50 and 12.5D as 12.5. An
    ''' unset amount is sent as 0.
    ''' </summary>
    Private amountField As Decimal
    
    ''' <summary>
    ''' The memo is free text passed through unchanged and omitted when Nothing.
    ''' </summary>
    Private memoField As String
    
    ''' <summary>
    ''' As in the other requests here, OrderKey travels with OrderID. OrderID is always present as a
    ''' number, while OrderKey appears only when set.
    ''' </summary>
    Private orderKeyField As String
    
    '''<remarks/>
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PointAccountID() As Integer
        Get
            Return Me.pointAccountIDField
        End Get
        Set
            Me.pointAccountIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PaymentDate() As Date
        Get
            Return Me.paymentDateField
        End Get
        Set
            Me.paymentDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Memo() As String
        Get
            Return Me.memoField
        End Get
        Set
            Me.memoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            Me.orderKeyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundPriorCreditCardChargeRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseChargeCreditCardRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardOnFileRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardTokenRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardTokenOnFileRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentCreditCardRequest))>  _
Partial Public MustInherit Class BaseCreatePaymentCreditCardRequest
    Inherits BaseCreatePaymentRequest
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class RefundPriorCreditCardChargeRequest
    Inherits BaseCreatePaymentCreditCardRequest
    
    ''' <summary>
    ''' This class sits two levels below BaseCreatePaymentRequest, through
    ''' BaseCreatePaymentCreditCardRequest. Both abstract bases list it in XmlInclude, so it
    ''' serializes when declared as either base.
    ''' </summary>
    Private returnPaymentIDField As Integer
    
    Private orderIDField As Integer
    
    ''' <summary>
    ''' A Boolean defaults to False and is always written. Not setting RefundOriginalOrder therefore
    ''' sends an explicit false value rather than leaving the element out.
    ''' </summary>
    Private refundOriginalOrderField As Boolean
    
    ''' <summary>
    ''' MaxAmount is the only optional number here. The IsNullable attribute on its property makes
    ''' Nothing serialize as an element carrying xsi:nil="true", while a value such as 40.00 is
    ''' written as 40.00.
    ''' </summary>
    Private maxAmountField As System.Nullable(Of Decimal)
    
    Private orderKeyField As String
    
    '''<remarks/>
    Public Property ReturnPaymentID() As Integer
        Get
            Return Me.returnPaymentIDField
        End Get
        Set
            Me.returnPaymentIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RefundOriginalOrder() As Boolean
        Get
            Return Me.refundOriginalOrderField
        End Get
        Set
            Me.refundOriginalOrderField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MaxAmount() As System.Nullable(Of Decimal)
        Get
            ' The getter returns the Nullable wrapper itself. Callers must test HasValue before
            ' reading Value, because Value throws InvalidOperationException when no amount was
            ' set.
            Return Me.maxAmountField
        End Get
        Set
            Me.maxAmountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            Me.orderKeyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardOnFileRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardTokenRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardTokenOnFileRequest))>  _
Partial Public MustInherit Class BaseChargeCreditCardRequest
    Inherits BaseCreatePaymentCreditCardRequest
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ChargeCreditCardOnFileRequest
    Inherits BaseChargeCreditCardRequest
    
    ''' <summary>
    ''' This class inherits through BaseChargeCreditCardRequest, BaseCreatePaymentCreditCardRequest
    ''' and BaseCreatePaymentRequest, and all three list it in XmlInclude. The card is identified
    ''' only by an AccountCreditCardType member, serialized by name, and the enum's zero member is
    ''' sent when unset.
    ''' </summary>
    Private creditCardAccountTypeField As AccountCreditCardType
    
    ''' <summary>
    ''' OrderID defaults to 0 and is always serialized. OrderKey below is the optional string
    ''' counterpart.
    ''' </summary>
    Private orderIDField As Integer
    
    ''' <summary>
    ''' This field follows the same IsNullable rule as the other MaxAmount fields: when empty it is
    ''' written as a nil element, not omitted.
    ''' </summary>
    Private maxAmountField As System.Nullable(Of Decimal)
    
    Private orderKeyField As String
    
    '''<remarks/>
    Public Property CreditCardAccountType() As AccountCreditCardType
        Get
            Return Me.creditCardAccountTypeField
        End Get
        Set
            Me.creditCardAccountTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MaxAmount() As System.Nullable(Of Decimal)
        Get
            Return Me.maxAmountField
        End Get
        Set
            Me.maxAmountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            Me.orderKeyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ChargeCreditCardTokenOnFileRequest
    Inherits BaseChargeCreditCardRequest
    
    ''' <summary>
    ''' This class repeats CreditCardAccountType, OrderID, MaxAmount and OrderKey from
    ''' ChargeCreditCardOnFileRequest as its own fields instead of sharing them through
    ''' BaseChargeCreditCardRequest. A change to one class's members does not carry over to the
    ''' other.
    ''' </summary>
    Private creditCardAccountTypeField As AccountCreditCardType
    
    Private orderIDField As Integer
    
    ''' <summary>
    ''' CvcCode is held as a string, so a code such as "012" keeps its leading zero. When Nothing it
    ''' is omitted from the XML.
    ''' </summary>
    Private cvcCodeField As String
    
    Private maxAmountField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' This is a Nullable(Of Integer) marked IsNullable. Nothing is written as a nil element, and
    ''' any set value, including 0, is sent as that number.
    ''' </summary>
    Private merchantWarehouseIDOverrideField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The IP address is an unvalidated string. Neither IPv4 nor IPv6 form is checked, and Nothing
    ''' is omitted.
    ''' </summary>
    Private clientIPAddressField As String
    
    ''' <summary>
    ''' OtherData1 through OtherData10 are ten independent free-form string slots. Each is
    ''' serialized as its own element named after its property and dropped when Nothing; nothing in
    ''' this class assigns them a meaning.
    ''' </summary>
    Private otherData1Field As String
    
    Private otherData2Field As String
    
    Private otherData3Field As String
    
    Private otherData4Field As String
    
    Private otherData5Field As String
    
    Private otherData6Field As String
    
    Private otherData7Field As String
    
    Private otherData8Field As String
    
    Private otherData9Field As String
    
    Private otherData10Field As String
    
    ''' <summary>
    ''' OrderKey is the optional string identifier that pairs with the always-serialized OrderID
    ''' above.
    ''' </summary>
    Private orderKeyField As String
    
    '''<remarks/>
    Public Property CreditCardAccountType() As AccountCreditCardType
        Get
            Return Me.creditCardAccountTypeField
        End Get
        Set
            Me.creditCardAccountTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CvcCode() As String
        Get
            Return Me.cvcCodeField
        End Get
        Set
            Me.cvcCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MaxAmount() As System.Nullable(Of Decimal)
        Get
            Return Me.maxAmountField
        End Get
        Set
            Me.maxAmountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MerchantWarehouseIDOverride() As System.Nullable(Of Integer)
        Get
            ' The getter returns the Nullable(Of Integer) wrapper. Its Value throws when no
            ' override was set, so check HasValue first.
            Return Me.merchantWarehouseIDOverrideField
        End Get
        Set
            Me.merchantWarehouseIDOverrideField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClientIPAddress() As String
        Get
            Return Me.clientIPAddressField
        End Get
        Set
            Me.clientIPAddressField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OtherData1() As String
        Get
            Return Me.otherData1Field
        End Get
        Set
            Me.otherData1Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OtherData2() As String
        Get
            Return Me.otherData2Field
        End Get
        Set
            Me.otherData2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OtherData3() As String
        Get
            Return Me.otherData3Field
        End Get
        Set
            Me.otherData3Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OtherData4() As String
        Get
            Return Me.otherData4Field
        End Get
        Set
            Me.otherData4Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OtherData5() As String
        Get
            Return Me.otherData5Field
        End Get
        Set
            Me.otherData5Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OtherData6() As String
        Get
            Return Me.otherData6Field
        End Get
        Set
            Me.otherData6Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OtherData7() As String
        Get
            Return Me.otherData7Field
        End Get
        Set
            Me.otherData7Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OtherData8() As String
        Get
            Return Me.otherData8Field
        End Get
        Set
            Me.otherData8Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OtherData9() As String
        Get
            Return Me.otherData9Field
        End Get
        Set
            Me.otherData9Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OtherData10() As String
        Get
            Return Me.otherData10Field
        End Get
        Set
            Me.otherData10Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            Me.orderKeyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreatePaymentCreditCardRequest
    Inherits BaseCreatePaymentCreditCardRequest
    
    ''' <summary>
    ''' This is a concrete sibling of BaseChargeCreditCardRequest under
    ''' BaseCreatePaymentCreditCardRequest. It carries raw card and billing data, whereas the
    ''' on-file classes reference stored accounts. It is listed in the XmlInclude of both of its
    ''' abstract bases.
    ''' </summary>
    Private orderIDField As Integer
    
    ''' <summary>
    ''' The payment date is always written and defaults to Date.MinValue when never assigned.
    ''' </summary>
    Private paymentDateField As Date
    
    ''' <summary>
    ''' The amount is always written, as 0 if unset. Decimal keeps the caller's scale, so 100.00D
    ''' goes out as 100.00.
    ''' </summary>
    Private amountField As Decimal
    
    ''' <summary>
    ''' The card number is a string, so no digits or leading zeros are lost. It is stored and
    ''' written exactly as given, with no format or checksum test in this class.
    ''' </summary>
    Private creditCardNumberField As String
    
    ''' <summary>
    ''' The month is an Integer with no range check. Values such as 0 or 13 are stored and sent
    ''' unchanged, and 0 is what an unset month sends.
    ''' </summary>
    Private expirationMonthField As Integer
    
    ''' <summary>
    ''' The year is stored exactly as supplied. A caller passing 27 sends 27 and a caller passing
    ''' 2027 sends 2027; no conversion between two and four digits happens here.
    ''' </summary>
    Private expirationYearField As Integer
    
    ''' <summary>
    ''' The billing name and the address fields that follow are optional strings. Each is omitted
    ''' from the XML when Nothing and sent verbatim otherwise.
    ''' </summary>
    Private billingNameField As String
    
    Private billingAddressField As String
    
    ''' <summary>
    ''' This second address line is a separate element. Empty-versus-missing follows the string
    ''' rule: "" is written as an empty element, while Nothing is left out.
    ''' </summary>
    Private billingAddress2Field As String
    
    Private billingCityField As String
    
    Private billingStateField As String
    
    Private billingZipField As String
    
    Private billingCountryField As String
    
    ''' <summary>
    ''' The card type is a Nullable(Of Integer) with IsNullable, so when left Nothing the request
    ''' carries an explicit nil element instead of a number.
    ''' </summary>
    Private creditCardTypeField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The authorization code is an optional string, passed through unchanged and dropped when
    ''' Nothing.
    ''' </summary>
    Private authorizationCodeField As String
    
    Private memoField As String
    
    Private orderKeyField As String
    
    ''' <summary>
    ''' The same MerchantTransactionKey property also appears on ChargePriorAuthorizationRequest.
    ''' The two are separate fields in unrelated branches of the hierarchy.
    ''' </summary>
    Private merchantTransactionKeyField As String
    
    '''<remarks/>
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PaymentDate() As Date
        Get
            Return Me.paymentDateField
        End Get
        Set
            Me.paymentDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CreditCardNumber() As String
        Get
            Return Me.creditCardNumberField
        End Get
        Set
            Me.creditCardNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExpirationMonth() As Integer
        Get
            Return Me.expirationMonthField
        End Get
        Set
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
    Public Property BillingName() As String
        Get
            Return Me.billingNameField
        End Get
        Set
            Me.billingNameField = value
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
    Public Property CreditCardType() As System.Nullable(Of Integer)
        Get
            Return Me.creditCardTypeField
        End Get
        Set
            Me.creditCardTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AuthorizationCode() As String
        Get
            Return Me.authorizationCodeField
        End Get
        Set
            Me.authorizationCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Memo() As String
        Get
            Return Me.memoField
        End Get
        Set
            Me.memoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            Me.orderKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MerchantTransactionKey() As String
        Get
            Return Me.merchantTransactionKeyField
        End Get
        Set
            Me.merchantTransactionKeyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ChargePriorAuthorizationRequest
    Inherits BaseCreatePaymentRequest
    
    ''' <summary>
    ''' This class inherits BaseCreatePaymentRequest directly, not through the credit-card bases, so
    ''' only the top-level XmlInclude list names it. A member typed as
    ''' BaseCreatePaymentCreditCardRequest cannot hold it.
    ''' </summary>
    Private merchantTransactionKeyField As String
    
    Private orderIDField As Integer
    
    ''' <summary>
    ''' The cap is optional and follows the IsNullable rule: Nothing is written as nil, and a set
    ''' value such as 15.00 is sent as 15.00.
    ''' </summary>
    Private maxAmountField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' OrderKey is omitted when Nothing, while OrderID above is always sent, as 0 if unset.
    ''' </summary>
    Private orderKeyField As String
    
    '''<remarks/>
    Public Property MerchantTransactionKey() As String
        Get
            Return Me.merchantTransactionKeyField
        End Get
        Set
            Me.merchantTransactionKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MaxAmount() As System.Nullable(Of Decimal)
        Get
            Return Me.maxAmountField
        End Get
        Set
            Me.maxAmountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            Me.orderKeyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreatePaymentWalletRequest
    Inherits BaseCreatePaymentRequest
    
    ''' <summary>
    ''' This is a direct subtype of BaseCreatePaymentRequest, reached only through that base's
    ''' XmlInclude entry. Like the other request classes, it holds its own copies of OrderID,
    ''' PaymentDate, Amount, Memo and OrderKey.
    ''' </summary>
    Private orderIDField As Integer
    
    ''' <summary>
    ''' The payment date is sent as Date.MinValue if never assigned, because Date is a value type
    ''' with no Specified flag.
    ''' </summary>
    Private paymentDateField As Date
    
    Private amountField As Decimal
    
    ''' <summary>
    ''' WalletType is a bare Integer, not an enum, so any number is accepted and sent as is. An
    ''' unset value goes out as 0.
    ''' </summary>
    Private walletTypeField As Integer
    
    ''' <summary>
    ''' The wallet account is an unvalidated string, omitted from the XML when Nothing.
    ''' </summary>
    Private walletAccountField As String
    
    ''' <summary>
    ''' The authorization code and memo below are optional strings, each dropped from the request
    ''' when Nothing.
    ''' </summary>
    Private authorizationCodeField As String
    
    Private memoField As String
    
    ''' <summary>
    ''' This class carries only a billing name, with none of the address fields found on
    ''' CreatePaymentCreditCardRequest.
    ''' </summary>
    Private billingNameField As String
    
    Private orderKeyField As String
    
    '''<remarks/>
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PaymentDate() As Date
        Get
            Return Me.paymentDateField
        End Get
        Set
            Me.paymentDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property WalletType() As Integer
        Get
            Return Me.walletTypeField
        End Get
        Set
            Me.walletTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property WalletAccount() As String
        Get
            Return Me.walletAccountField
        End Get
        Set
            Me.walletAccountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AuthorizationCode() As String
        Get
            Return Me.authorizationCodeField
        End Get
        Set
            Me.authorizationCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Memo() As String
        Get
            Return Me.memoField
        End Get
        Set
            Me.memoField = value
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
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            ' Like every setter in these classes, this stores the value directly with no
            ' validation, event or side effect. The object holds exactly what the caller last
            ' assigned.
            Me.orderKeyField = value
        End Set
    End Property
End Class
