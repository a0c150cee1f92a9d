' Holds the data for a request that stores a credit card on a customer account, as a plain
' XML-serializable object deriving from ApiRequest. Each private field backs exactly one public
' property whose getter and setter only read or write it, with no validation, so callers can fill
' the properties in any order and then hand the object to XmlSerializer or a SOAP client.
' Value-type members are always written to the XML, strings are left out when Nothing, and the two
' Nullable members are written as nil elements when unset.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Partial Public Class SetAccountCreditCardRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Integer, so an unset value is 0 and is still serialized as 0; nothing here tells an unset ID
    ''' apart from a real zero.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' An enum field that is never assigned holds the enum's zero value, and that value is always
    ''' emitted.
    ''' </summary>
    Private creditCardAccountTypeField As AccountCreditCardType
    
    Private creditCardNumberField As String
    
    ''' <summary>
    ''' Neither expiry part has a range check: setting ExpirationMonth to 13 or ExpirationYear to 5
    ''' is stored and sent unchanged.
    ''' </summary>
    Private expirationMonthField As Integer
    
    Private expirationYearField As Integer
    
    Private cvcCodeField As String
    
    Private issueCodeField As String
    
    ''' <summary>
    ''' Nullable, so leaving it Nothing differs from setting 0; because the property sets
    ''' IsNullable, Nothing is written as an element marked xsi:nil rather than being dropped.
    ''' </summary>
    Private creditCardTypeField As System.Nullable(Of Integer)
    
    Private billingNameField As String
    
    ''' <summary>
    ''' Defaults to False and, as a plain Boolean, is always written, so an unset flag reads the
    ''' same as an explicit False.
    ''' </summary>
    Private useMainAddressField As Boolean
    
    Private billingAddressField As String
    
    Private billingCityField As String
    
    Private billingStateField As String
    
    Private billingZipField As String
    
    Private billingCountryField As String
    
    Private hideFromWebField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' As with the other strings, Nothing here leaves the element out of the XML, while an empty
    ''' string still produces an empty element.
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
    Public Property CreditCardAccountType() As AccountCreditCardType
        Get
            Return Me.creditCardAccountTypeField
        End Get
        Set
            Me.creditCardAccountTypeField = value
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
    Public Property CvcCode() As String
        Get
            Return Me.cvcCodeField
        End Get
        Set
            Me.cvcCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IssueCode() As String
        Get
            Return Me.issueCodeField
        End Get
        Set
            Me.issueCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreditCardType() As System.Nullable(Of Integer)
        Get
            Return Me.creditCardTypeField
        End Get
        Set
            ' The setter accepts any integer or Nothing, and this class does no mapping to card
            ' kinds.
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
            ' Assigning Nothing puts HideFromWeb back into the nil state described for the
            ' Nullable fields above.
            Me.hideFromWebField = value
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
