' Holds the request and result types one SOAP web service client uses to exchange calls with a
' remote API. The request classes are plain property bags whose values `XmlSerializer` turns into
' XML elements in the namespace set by each `XmlType` attribute. `ValidateRequest` is abstract,
' and its `XmlInclude` list tells the serializer which concrete subclasses a validate call may
' carry. Each `...CompletedEventArgs` class is built by the client's asynchronous call path with a
' results array, an error, a cancel flag and user state. Its `Result` property rethrows any stored
' failure before casting the first array slot to the response type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization



''' <summary>
''' Request for validating a credit card token, carrying card data, billing address, customer and
''' order references, ten free-form strings and contact data. `XmlSerializer` uses the public
''' read-write properties below to write one element each, under the namespace in the `XmlType`
''' attribute. `Serializable` also lets the private fields be copied by runtime serialization, and
''' `DebuggerStepThrough` makes the debugger step over these accessors.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class ValidateCreditCardTokenRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Every property in this class is a plain pass-through to one private backing field, with no
    ''' checks. Any value, including Nothing or an empty string, is stored and sent unchanged.
    ''' </summary>
    Private creditCardIdentifierField As String
    
    ''' <summary>
    ''' Nullable so that "no year given" can differ from a year of 0; when the serializer writes a
    ''' null here it writes an element marked `xsi:nil="true"` rather than dropping it.
    ''' </summary>
    Private expirationYearField As System.Nullable(Of Integer)
    
    Private expirationMonthField As System.Nullable(Of Integer)
    
    Private cvcCodeField As String
    
    Private billingNameField As String
    
    Private billingAddress1Field As String
    
    Private billingAddress2Field As String
    
    Private billingCityField As String
    
    Private billingStateField As String
    
    Private billingZipField As String
    
    Private billingCountryField As String
    
    ''' <summary>
    ''' Customer and order can be named by number (nullable) or by string key; this class does not
    ''' enforce that only one of the pair is set, so both are sent if both are filled.
    ''' </summary>
    Private customerIDField As System.Nullable(Of Integer)
    
    Private customerKeyField As String
    
    Private orderIDField As System.Nullable(Of Integer)
    
    Private orderKeyField As String
    
    Private other1Field As String
    
    Private other2Field As String
    
    Private other3Field As String
    
    Private other4Field As String
    
    Private other5Field As String
    
    Private other6Field As String
    
    Private other7Field As String
    
    Private other8Field As String
    
    Private other9Field As String
    
    Private other10Field As String
    
    ''' <summary>
    ''' A plain `Boolean`, so it starts as False and is serialized on every request, even when never
    ''' assigned.
    ''' </summary>
    Private validateTokenOnFileField As Boolean
    
    ''' <summary>
    ''' Nested object; if left as Nothing the serializer writes no element for it, otherwise its own
    ''' properties become child elements.
    ''' </summary>
    Private accountOnFileField As TokenAccount
    
    ''' <summary>
    ''' Unlike the nullable IDs above, this is a plain `Integer` with no "specified" companion
    ''' member here, so a request that never sets it still sends 0.
    ''' </summary>
    Private warehouseIDField As Integer
    
    Private currencyCodeField As String
    
    Private emailField As String
    
    Private phoneField As String
    
    Private clientIpAddressField As String
    
    ''' <summary>
    ''' `String` properties without an `IsNullable` setting are left out of the XML when they hold
    ''' Nothing, while an empty string is written as an empty element.
    ''' </summary>
    Public Property CreditCardIdentifier() As String
        Get
            Return Me.creditCardIdentifierField
        End Get
        Set
            Me.creditCardIdentifierField = value
        End Set
    End Property
    
    ''' <summary>
    ''' `IsNullable:=true` makes a null value go out as an explicit nil element. A receiver that
    ''' treats a missing element and a nil element differently will see a difference from the string
    ''' properties, which are simply omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ExpirationYear() As System.Nullable(Of Integer)
        Get
            Return Me.expirationYearField
        End Get
        Set
            Me.expirationYearField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ExpirationMonth() As System.Nullable(Of Integer)
        Get
            Return Me.expirationMonthField
        End Get
        Set
            Me.expirationMonthField = value
        End Set
    End Property
    
    Public Property CvcCode() As String
        Get
            Return Me.cvcCodeField
        End Get
        Set
            Me.cvcCodeField = value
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
    
    Public Property BillingAddress1() As String
        Get
            Return Me.billingAddress1Field
        End Get
        Set
            Me.billingAddress1Field = value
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
    
    ''' <summary>
    ''' Same nil-element rule as the expiration fields: a null customer number is sent as an
    ''' explicit nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CustomerID() As System.Nullable(Of Integer)
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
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
    
    ''' <summary>
    ''' Same nil-element rule: a null order number is sent as an explicit nil element rather than
    ''' omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OrderID() As System.Nullable(Of Integer)
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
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
    
    ''' <summary>
    ''' The ten `Other` properties are ten independent strings with no shared storage. Each one is
    ''' omitted from the XML when it is Nothing.
    ''' </summary>
    Public Property Other1() As String
        Get
            Return Me.other1Field
        End Get
        Set
            Me.other1Field = value
        End Set
    End Property
    
    Public Property Other2() As String
        Get
            Return Me.other2Field
        End Get
        Set
            Me.other2Field = value
        End Set
    End Property
    
    Public Property Other3() As String
        Get
            Return Me.other3Field
        End Get
        Set
            Me.other3Field = value
        End Set
    End Property
    
    Public Property Other4() As String
        Get
            Return Me.other4Field
        End Get
        Set
            Me.other4Field = value
        End Set
    End Property
    
    Public Property Other5() As String
        Get
            Return Me.other5Field
        End Get
        Set
            Me.other5Field = value
        End Set
    End Property
    
    Public Property Other6() As String
        Get
            Return Me.other6Field
        End Get
        Set
            Me.other6Field = value
        End Set
    End Property
    
    Public Property Other7() As String
        Get
            Return Me.other7Field
        End Get
        Set
            Me.other7Field = value
        End Set
    End Property
    
    Public Property Other8() As String
        Get
            Return Me.other8Field
        End Get
        Set
            Me.other8Field = value
        End Set
    End Property
    
    Public Property Other9() As String
        Get
            Return Me.other9Field
        End Get
        Set
            Me.other9Field = value
        End Set
    End Property
    
    Public Property Other10() As String
        Get
            Return Me.other10Field
        End Get
        Set
            Me.other10Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' When set, `AccountOnFile` can be carried along with the flag; this class does not tie the
    ''' flag to whether `AccountOnFile` is filled.
    ''' </summary>
    Public Property ValidateTokenOnFile() As Boolean
        Get
            Return Me.validateTokenOnFileField
        End Get
        Set
            Me.validateTokenOnFileField = value
        End Set
    End Property
    
    Public Property AccountOnFile() As TokenAccount
        Get
            Return Me.accountOnFileField
        End Get
        Set
            Me.accountOnFileField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to 0 when not assigned, and that 0 is still serialized because the type is not
    ''' nullable.
    ''' </summary>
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
    
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
        End Set
    End Property
    
    Public Property ClientIpAddress() As String
        Get
            Return Me.clientIpAddressField
        End Get
        Set
            Me.clientIpAddressField = value
        End Set
    End Property
End Class

''' <summary>
''' Abstract base for the validate operation's payloads, so a caller must pick one concrete
''' subclass. Each `XmlInclude` lists a subclass the serializer may meet where a `ValidateRequest`
''' is expected. The serializer then writes an `xsi:type` naming the actual class so the receiver
''' can tell which check is asked for. A new subclass that is not added to this list cannot be
''' serialized through a `ValidateRequest` member.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(IsMatrixChildValidateRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(IsUniLevelChildValidateRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(IsEnrollerChildValidateRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(IsLoginNameAvailableValidateRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(IsTaxIDAvailableValidateRequest)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public MustInherit Class ValidateRequest
    Inherits ApiRequest
End Class

''' <summary>
''' Validate payload holding a parent number and a child number, both plain integers.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class IsMatrixChildValidateRequest
    Inherits ValidateRequest
    
    ''' <summary>
    ''' Both IDs default to 0 and are always serialized, so an unset ID reaches the service as 0
    ''' rather than being left out.
    ''' </summary>
    Private parentIDField As Integer
    
    Private childIDField As Integer
    
    Public Property ParentID() As Integer
        Get
            Return Me.parentIDField
        End Get
        Set
            Me.parentIDField = value
        End Set
    End Property
    
    Public Property ChildID() As Integer
        Get
            Return Me.childIDField
        End Get
        Set
            Me.childIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Validate payload that can name the parent and child either by integer ID or by string key. The
''' integers are always sent, 0 if unset, while the keys are omitted when Nothing.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class IsUniLevelChildValidateRequest
    Inherits ValidateRequest
    
    ''' <summary>
    ''' Nothing here keeps the ID and key of one side consistent; a caller setting both for the same
    ''' side sends both as given.
    ''' </summary>
    Private parentIDField As Integer
    
    Private parentKeyField As String
    
    Private childIDField As Integer
    
    Private childKeyField As String
    
    Public Property ParentID() As Integer
        Get
            Return Me.parentIDField
        End Get
        Set
            Me.parentIDField = value
        End Set
    End Property
    
    Public Property ParentKey() As String
        Get
            Return Me.parentKeyField
        End Get
        Set
            Me.parentKeyField = value
        End Set
    End Property
    
    Public Property ChildID() As Integer
        Get
            Return Me.childIDField
        End Get
        Set
            Me.childIDField = value
        End Set
    End Property
    
    Public Property ChildKey() As String
        Get
            Return Me.childKeyField
        End Get
        Set
            Me.childKeyField = value
        End Set
    End Property
End Class

''' <summary>
''' Same two-integer shape as `IsMatrixChildValidateRequest`, but a distinct type so that its
''' `xsi:type` selects a different validation.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class IsEnrollerChildValidateRequest
    Inherits ValidateRequest
    
    ''' <summary>
    ''' Unset IDs go out as 0 because these are non-nullable integers.
    ''' </summary>
    Private parentIDField As Integer
    
    Private childIDField As Integer
    
    Public Property ParentID() As Integer
        Get
            Return Me.parentIDField
        End Get
        Set
            Me.parentIDField = value
        End Set
    End Property
    
    Public Property ChildID() As Integer
        Get
            Return Me.childIDField
        End Get
        Set
            Me.childIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Validate payload carrying a single login name; if `LoginName` is Nothing, the element is simply
''' absent from the request.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class IsLoginNameAvailableValidateRequest
    Inherits ValidateRequest
    
    Private loginNameField As String
    
    Public Property LoginName() As String
        Get
            Return Me.loginNameField
        End Get
        Set
            Me.loginNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Validate payload carrying a tax number string, an integer tax type and an integer customer
''' number.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class IsTaxIDAvailableValidateRequest
    Inherits ValidateRequest
    
    Private taxIDField As String
    
    Private taxTypeIDField As Integer
    
    ''' <summary>
    ''' A plain `Integer`, so "no customer to exclude" can only be expressed as 0, which is what an
    ''' unset value sends.
    ''' </summary>
    Private excludeCustomerIDField As Integer
    
    Public Property TaxID() As String
        Get
            Return Me.taxIDField
        End Get
        Set
            Me.taxIDField = value
        End Set
    End Property
    
    Public Property TaxTypeID() As Integer
        Get
            Return Me.taxTypeIDField
        End Get
        Set
            Me.taxTypeIDField = value
        End Set
    End Property
    
    Public Property ExcludeCustomerID() As Integer
        Get
            Return Me.excludeCustomerIDField
        End Get
        Set
            Me.excludeCustomerIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Event data for a finished asynchronous validate call. The `Friend` constructor means only code
''' in this assembly can build it, normally the client's completion callback. It stores the raw
''' results array that the SOAP call returned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ValidateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Untyped array from the SOAP invoke; slot 0 is the response object, and the typed `Result`
    ''' property below casts it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The error, cancel flag and user state go to `AsyncCompletedEventArgs`, which exposes them as
    ''' `Error`, `Cancelled` and `UserState`; only the results array is kept here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading `Result` throws if the call failed or was cancelled, so handlers should check
    ''' `Error` or `Cancelled` first when they want to avoid an exception.
    ''' </summary>
    Public ReadOnly Property Result() As ValidateResponse
        Get
            ' `RaiseExceptionIfNecessary` throws a `TargetInvocationException` wrapping `Error`
            ' when one was stored, or an `InvalidOperationException` when the call was cancelled.
            ' Because of that, `results` is only indexed for a successful call.
            Me.RaiseExceptionIfNecessary
            ' `CType` from `Object` returns Nothing if slot 0 is Nothing, and throws
            ' `InvalidCastException` if slot 0 holds some other type.
            Return CType(Me.results(0),ValidateResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the address verification call, with the same pattern as
''' `ValidateCompletedEventArgs`: failure is rethrown first, then slot 0 is cast to
''' `VerifyAddressResponse`.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VerifyAddressCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws on a stored error or cancellation; otherwise it returns the first result cast to the
    ''' response type.
    ''' </summary>
    Public ReadOnly Property Result() As VerifyAddressResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),VerifyAddressResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the order invoice call. `Result` checks for failure, then casts slot 0 to
''' `GetOrderInvoiceResponse`.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOrderInvoiceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetOrderInvoiceResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetOrderInvoiceResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for reading the admin whitelist. Only slot 0 of the stored array is ever read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAdminWhitelistCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetAdminWhitelistResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetAdminWhitelistResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for creating an admin whitelist entry. `Result` throws on error or cancellation
''' before touching the array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateAdminWhitelistCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CreateAdminWhitelistResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CreateAdminWhitelistResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for removing an admin whitelist entry. The response is cast from slot 0 of the
''' stored results.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RemoveAdminWhitelistCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As RemoveAdminWhitelistResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),RemoveAdminWhitelistResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the item subscription call. A cancelled call makes `Result` throw
''' `InvalidOperationException` instead of returning.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetItemSubscriptionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SetItemSubscriptionResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetItemSubscriptionResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the item point account call. `Result` rethrows a stored error wrapped in
''' `TargetInvocationException`.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetItemPointAccountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SetItemPointAccountResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetItemPointAccountResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the payment card funding call. `Result` casts slot 0 to
''' `FundPaymentCardResponse` only after the failure check passes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FundPaymentCardCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As FundPaymentCardResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),FundPaymentCardResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for reading account direct deposit details. Like its siblings, it keeps the
''' results array only through the `Friend` constructor.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAccountDirectDepositCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetAccountDirectDepositResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetAccountDirectDepositResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for reading the API whitelist. `Result` throws first on error or cancellation,
''' then casts slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetApiWhitelistCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetApiWhitelistResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetApiWhitelistResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the auto order query. The typed result comes from slot 0 of the stored
''' array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAutoOrdersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetAutoOrdersResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetAutoOrdersResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the binary preference query. `Result` follows the same check-then-cast order
''' as the other event data classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetBinaryPreferenceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetBinaryPreferenceResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetBinaryPreferenceResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the company languages call. Note that the operation and response names
''' differ: `Result` casts to `GetLanguagesResponse`, not a type named after the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCompanyLanguagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Casting to a different response type here would throw `InvalidCastException` at read time,
    ''' not at construction.
    ''' </summary>
    Public ReadOnly Property Result() As GetLanguagesResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetLanguagesResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the company news list call. `Result` rethrows failures before casting slot
''' 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCompanyNewsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCompanyNewsResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCompanyNewsResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fetching a single company news item. `Result` casts slot 0 to
''' `GetCompanyNewsItemResponse`.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCompanyNewsItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCompanyNewsItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCompanyNewsItemResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the country regions call. An error or cancellation surfaces only when
''' `Result` is read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCountryRegionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCountryRegionsResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCountryRegionsResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the customer balances call. `Result` checks for failure, then casts the
''' first result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustomerBalancesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCustomerBalancesResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCustomerBalancesResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the customer billing call. The stored array is indexed only after
''' `RaiseExceptionIfNecessary` returns normally.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustomerBillingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCustomerBillingResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCustomerBillingResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the extended customer data call. `Result` casts slot 0 to
''' `GetCustomerExtendedResponse`.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustomerExtendedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCustomerExtendedResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCustomerExtendedResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the customer folders call. It uses the same check-then-cast pattern as the
''' rest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustomerFoldersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCustomerFoldersResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCustomerFoldersResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the customer leads call. `Result` throws on a stored error or cancellation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustomerLeadsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCustomerLeadsResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCustomerLeadsResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the lead social networks call. `Result` rethrows any failure, then casts
''' slot 0 to `GetCustomerLeadSocialNetworksResponse`.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustomerLeadSocialNetworksCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCustomerLeadSocialNetworksResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 comes back as Nothing here rather than raising an error, so
            ' handlers should allow for a null response.
            Return CType(Me.results(0),GetCustomerLeadSocialNetworksResponse)
        End Get
    End Property
End Class
