' Payment-related request messages for a SOAP web service, shaped so that XmlSerializer can turn
' each object into an XML element and back. Each concrete class only stores values in private
' fields behind public read/write properties, and the serializer writes those properties as child
' elements in the order they are declared. Members inherited from the unshown base request types
' are written before the derived class's own members. The empty MustInherit classes list their
' concrete subclasses through XmlInclude, so a property or array typed as the base can carry any
' listed subclass, marked with an xsi:type attribute. TransactionalRequest wraps several such
' requests into one message.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Records a payment against an order, with billing details. Integer, Date, Decimal and enum
''' members have no matching Specified flag, so they are always written. Unset values go out as 0,
''' Date.MinValue or the enum's zero value. String members left as Nothing are left out of the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreatePaymentRequest
    Inherits BaseCreatePaymentRequest
    
    ''' <summary>
    ''' Always serialized. It stays 0 unless the caller assigns it, even when only OrderKey is
    ''' filled in.
    ''' </summary>
    Private orderIDField As Integer
    
    ''' <summary>
    ''' Always written. An unset date is sent as Date.MinValue (0001-01-01T00:00:00), not left out.
    ''' </summary>
    Private paymentDateField As Date
    
    Private amountField As Decimal
    
    ''' <summary>
    ''' Written as the name of the enum member. If the value has no named member, serialization
    ''' fails.
    ''' </summary>
    Private paymentTypeField As PaymentType
    
    Private authorizationCodeField As String
    
    Private memoField As String
    
    Private billingNameField As String
    
    Private billingAddressField As String
    
    Private billingAddress2Field As String
    
    Private billingCityField As String
    
    Private billingStateField As String
    
    Private billingZipField As String
    
    Private billingCountryField As String
    
    ''' <summary>
    ''' Written only when not Nothing. It sits beside OrderID, which is always written, so a request
    ''' built from a key alone still carries OrderID 0.
    ''' </summary>
    Private orderKeyField As String
    
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    Public Property PaymentDate() As Date
        Get
            Return Me.paymentDateField
        End Get
        Set
            Me.paymentDateField = value
        End Set
    End Property
    
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    
    Public Property PaymentType() As PaymentType
        Get
            Return Me.paymentTypeField
        End Get
        Set
            Me.paymentTypeField = value
        End Set
    End Property
    
    Public Property AuthorizationCode() As String
        Get
            Return Me.authorizationCodeField
        End Get
        Set
            Me.authorizationCodeField = value
        End Set
    End Property
    
    Public Property Memo() As String
        Get
            Return Me.memoField
        End Get
        Set
            Me.memoField = value
        End Set
    End Property
    
    Public Property BillingName() As String
        Get
            Return Me.billingNameField
        End Get
        Set
            Me.billingNameField = value
        End Set
    End Property
    
    Public Property BillingAddress() As String
        Get
            Return Me.billingAddressField
        End Get
        Set
            Me.billingAddressField = value
        End Set
    End Property
    
    Public Property BillingAddress2() As String
        Get
            Return Me.billingAddress2Field
        End Get
        Set
            Me.billingAddress2Field = value
        End Set
    End Property
    
    Public Property BillingCity() As String
        Get
            Return Me.billingCityField
        End Get
        Set
            Me.billingCityField = value
        End Set
    End Property
    
    Public Property BillingState() As String
        Get
            Return Me.billingStateField
        End Get
        Set
            Me.billingStateField = value
        End Set
    End Property
    
    Public Property BillingZip() As String
        Get
            Return Me.billingZipField
        End Get
        Set
            Me.billingZipField = value
        End Set
    End Property
    
    Public Property BillingCountry() As String
        Get
            Return Me.billingCountryField
        End Get
        Set
            Me.billingCountryField = value
        End Set
    End Property
    
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            Me.orderKeyField = value
        End Set
    End Property
End Class

''' <summary>
''' Asks for a refund through a wallet account, tied to an earlier payment and an order. MaxAmount
''' is the only member of this class that can be sent empty as an explicit nil.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class RefundPriorWalletChargeRequest
    Inherits BaseCreatePaymentRequest
    
    ''' <summary>
    ''' A plain Integer, so an unassigned value serializes as 0 and the element is never left out.
    ''' </summary>
    Private returnPaymentIDField As Integer
    
    Private orderIDField As Integer
    
    ''' <summary>
    ''' Always serialized. When unset it goes out as false, so the element never means "not
    ''' specified".
    ''' </summary>
    Private refundOriginalOrderField As Boolean
    
    ''' <summary>
    ''' Nullable so that "no limit given" can be told apart from a limit of zero. Nothing is written
    ''' as an empty MaxAmount element with xsi:nil="true". A value of 25.50 is written as the
    ''' element text 25.50.
    ''' </summary>
    Private maxAmountField As System.Nullable(Of Decimal)
    
    Private orderKeyField As String
    
    Public Property ReturnPaymentID() As Integer
        Get
            Return Me.returnPaymentIDField
        End Get
        Set
            Me.returnPaymentIDField = value
        End Set
    End Property
    
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    Public Property RefundOriginalOrder() As Boolean
        Get
            Return Me.refundOriginalOrderField
        End Get
        Set
            Me.refundOriginalOrderField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable makes the serializer emit the nil element instead of leaving MaxAmount out. On
    ''' reading, a nil element sets the property back to Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property MaxAmount() As System.Nullable(Of Decimal)
        Get
            Return Me.maxAmountField
        End Get
        Set
            Me.maxAmountField = value
        End Set
    End Property
    
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            Me.orderKeyField = value
        End Set
    End Property
End Class

''' <summary>
''' Has no members of its own. It exists so that a property or array typed as this class can hold
''' either bank-debit request, with XmlInclude telling the serializer both subclasses.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DebitBankAccountRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DebitBankAccountOnFileRequest))>  _
Public MustInherit Class BaseDebitBankAccountRequest
    Inherits BaseCreatePaymentRequest
End Class

''' <summary>
''' Bank debit using an account already on file. It names the order and an optional cap on the
''' amount, and carries no account details of its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DebitBankAccountOnFileRequest
    Inherits BaseDebitBankAccountRequest
    
    Private orderIDField As Integer
    
    ''' <summary>
    ''' Nothing is sent as xsi:nil rather than left out, the same as in the refund request.
    ''' </summary>
    Private maxAmountField As System.Nullable(Of Decimal)
    
    Private orderKeyField As String
    
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property MaxAmount() As System.Nullable(Of Decimal)
        Get
            Return Me.maxAmountField
        End Get
        Set
            Me.maxAmountField = value
        End Set
    End Property
    
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            Me.orderKeyField = value
        End Set
    End Property
End Class

''' <summary>
''' Charges a wallet account on file. The type of account is picked through the AccountWalletType
''' enum, and an optional cap on the amount can be given.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class ChargeWalletAccountOnFileRequest
    Inherits BaseCreatePaymentRequest
    
    ''' <summary>
    ''' Serialized as the enum member name. An unassigned value sends whichever member has the value
    ''' zero.
    ''' </summary>
    Private walletAccountTypeField As AccountWalletType
    
    Private orderIDField As Integer
    
    ''' <summary>
    ''' A Nothing memo is left out of the XML entirely, while an empty string is written as an empty
    ''' element.
    ''' </summary>
    Private memoField As String
    
    Private maxAmountField As System.Nullable(Of Decimal)
    
    Private orderKeyField As String
    
    Public Property WalletAccountType() As AccountWalletType
        Get
            Return Me.walletAccountTypeField
        End Get
        Set
            Me.walletAccountTypeField = value
        End Set
    End Property
    
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    Public Property Memo() As String
        Get
            Return Me.memoField
        End Get
        Set
            Me.memoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable gives the same nil encoding as the other MaxAmount properties, so a missing cap
    ''' shows up on the wire as an explicit nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property MaxAmount() As System.Nullable(Of Decimal)
        Get
            Return Me.maxAmountField
        End Get
        Set
            Me.maxAmountField = value
        End Set
    End Property
    
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            Me.orderKeyField = value
        End Set
    End Property
End Class

''' <summary>
''' Abstract base with a single XmlInclude. A new wallet charge request type must be added to the
''' attribute list here, or the serializer rejects it when it is passed as this base.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeWalletAccountRequest))>  _
Public MustInherit Class BaseChargeWalletAccountRequest
    Inherits BaseCreatePaymentRequest
End Class

''' <summary>
''' Unlike the payment bases above, this one derives straight from ApiRequest, so its subclasses do
''' not pick up the members of BaseCreatePaymentRequest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AuthorizeOnlyCreditCardTokenRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AuthorizeOnlyCreditCardTokenOnFileRequest))>  _
Public MustInherit Class BaseAuthorizeOnlyCreditCardTokenRequest
    Inherits ApiRequest
End Class

''' <summary>
''' Card authorization using an account on file for a customer. It carries amount, currency and
''' warehouse values but no order reference.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class AuthorizeOnlyCreditCardTokenOnFileRequest
    Inherits BaseAuthorizeOnlyCreditCardTokenRequest
    
    Private creditCardAccountTypeField As AccountCreditCardType
    
    ''' <summary>
    ''' Always serialized. When left unset it is sent as 0.
    ''' </summary>
    Private warehouseIDField As Integer
    
    ''' <summary>
    ''' Left out when Nothing. No format check is done here, so whatever string is assigned is sent
    ''' as it is.
    ''' </summary>
    Private currencyCodeField As String
    
    ''' <summary>
    ''' Written next to CustomerKey. The Integer is always present, with 0 when unset, while the key
    ''' appears only when it is not Nothing.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' A Decimal keeps the exact value assigned, so 19.99 is written as 19.99 with no binary
    ''' rounding.
    ''' </summary>
    Private amountField As Decimal
    
    Private customerKeyField As String
    
    Public Property CreditCardAccountType() As AccountCreditCardType
        Get
            Return Me.creditCardAccountTypeField
        End Get
        Set
            Me.creditCardAccountTypeField = value
        End Set
    End Property
    
    Public Property WarehouseID() As Integer
        Get
            Return Me.warehouseIDField
        End Get
        Set
            Me.warehouseIDField = value
        End Set
    End Property
    
    Public Property CurrencyCode() As String
        Get
            Return Me.currencyCodeField
        End Get
        Set
            Me.currencyCodeField = value
        End Set
    End Property
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            Me.customerKeyField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups the three expected-payment request types under one abstract base that derives from
''' ApiRequest. XmlInclude lists every one of them, so any of the three can be sent where this base
''' is expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateExpectedPaymentRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateExpectedCODRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateExpectedBankWireRequest))>  _
Public MustInherit Class BaseCreateExpectedPaymentRequest
    Inherits ApiRequest
End Class

''' <summary>
''' Expected payment with a payment type and authorization code. Its members are a subset of
''' CreatePaymentRequest, and it has no billing address or memo.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateExpectedPaymentRequest
    Inherits BaseCreateExpectedPaymentRequest
    
    Private orderIDField As Integer
    
    Private paymentDateField As Date
    
    Private amountField As Decimal
    
    Private paymentTypeField As PaymentType
    
    ''' <summary>
    ''' A string left out of the XML when Nothing. It is stored and sent as given.
    ''' </summary>
    Private authorizationCodeField As String
    
    Private orderKeyField As String
    
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    Public Property PaymentDate() As Date
        Get
            Return Me.paymentDateField
        End Get
        Set
            Me.paymentDateField = value
        End Set
    End Property
    
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    
    Public Property PaymentType() As PaymentType
        Get
            Return Me.paymentTypeField
        End Get
        Set
            Me.paymentTypeField = value
        End Set
    End Property
    
    Public Property AuthorizationCode() As String
        Get
            Return Me.authorizationCodeField
        End Get
        Set
            Me.authorizationCodeField = value
        End Set
    End Property
    
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            Me.orderKeyField = value
        End Set
    End Property
End Class

''' <summary>
''' Expected cash-on-delivery payment. It has the same order, date, amount and key members as the
''' general expected payment, but no payment type or authorization code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateExpectedCODRequest
    Inherits BaseCreateExpectedPaymentRequest
    
    Private orderIDField As Integer
    
    ''' <summary>
    ''' Always written, with Date.MinValue when not assigned.
    ''' </summary>
    Private paymentDateField As Date
    
    Private amountField As Decimal
    
    Private orderKeyField As String
    
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    Public Property PaymentDate() As Date
        Get
            Return Me.paymentDateField
        End Get
        Set
            Me.paymentDateField = value
        End Set
    End Property
    
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            Me.orderKeyField = value
        End Set
    End Property
End Class

''' <summary>
''' Bundles several requests into one message. Each array element is serialized by its runtime type,
''' which the serializer can only do for types it knows, such as those made known through
''' XmlInclude.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class TransactionalRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' The array is held by reference and not copied, so changes the caller makes to it after
    ''' assignment are seen when the request is serialized. A Nothing array is left out of the XML,
    ''' and an empty array is written as an empty container element.
    ''' </summary>
    Private transactionRequestsField() As ApiRequest
    
    ''' <summary>
    ''' Elements are written in array order, so the order of entries in the array is the order in
    ''' which the requests appear in the message.
    ''' </summary>
    Public Property TransactionRequests() As ApiRequest()
        Get
            Return Me.transactionRequestsField
        End Get
        Set
            Me.transactionRequestsField = value
        End Set
    End Property
End Class
