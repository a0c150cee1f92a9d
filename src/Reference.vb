' Wraps three SOAP operations of a remote payment API in a client proxy class, together with the
' serializable message types those calls carry. Each operation has a blocking method that hands
' the request object to Invoke and casts the first result. It also has a pair of async overloads
' that pass the same request to InvokeAsync with a cached completion delegate, and that delegate's
' handler turns the raw InvokeCompletedEventArgs into an operation-specific Completed event. Every
' operation sends the object held in ApiAuthenticationValue as a SOAP header of the
' ApiAuthentication shape. The remaining classes are field-backed property bags that XmlSerializer
' maps to elements in the service's XML namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ExigoApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The header attribute makes the proxy serialize whatever ApiAuthenticationValue holds into
    ''' this call's SOAP header. With the Bare parameter style, the request object itself becomes
    ''' the body element instead of being wrapped in an operation element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreatePaymentWallet", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreatePaymentWallet(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal CreatePaymentWalletRequest As CreatePaymentWalletRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> CreatePaymentResponse
        ' Invoke sends the request and blocks until the reply is deserialized; element 0 holds the
        ' response body. A SOAP fault is raised as an exception from Invoke and never reaches the
        ' cast.
        Dim results() As Object = Me.Invoke("CreatePaymentWallet", New Object() {CreatePaymentWalletRequest})
        Return CType(results(0),CreatePaymentResponse)
    End Function
    
    ''' <summary>
    ''' Passing Nothing as userState means this call cannot be singled out later through
    ''' CancelAsync.
    ''' </summary>
    Public Overloads Sub CreatePaymentWalletAsync(ByVal CreatePaymentWalletRequest As CreatePaymentWalletRequest)
        Me.CreatePaymentWalletAsync(CreatePaymentWalletRequest, Nothing)
    End Sub
    
    Public Overloads Sub CreatePaymentWalletAsync(ByVal CreatePaymentWalletRequest As CreatePaymentWalletRequest, ByVal userState As Object)
        ' The delegate is created on first use and kept in the field, so later calls reuse one
        ' callback instead of building a new one each time.
        If (Me.CreatePaymentWalletOperationCompleted Is Nothing) Then
            Me.CreatePaymentWalletOperationCompleted = AddressOf Me.OnCreatePaymentWalletOperationCompleted
        End If
        ' Returns at once; the outcome arrives in OnCreatePaymentWalletOperationCompleted, and
        ' userState comes back unchanged in the event args so callers can match replies to
        ' requests.
        Me.InvokeAsync("CreatePaymentWallet", New Object() {CreatePaymentWalletRequest}, Me.CreatePaymentWalletOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreatePaymentWalletOperationCompleted(ByVal arg As Object)
        ' CreatePaymentWalletCompletedEvent is the hidden backing field of the
        ' CreatePaymentWalletCompleted event; when no handler is attached, the finished result,
        ' including any error, is silently dropped.
        If (Not (Me.CreatePaymentWalletCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four values are forwarded exactly as the base class reported them, so a failed
            ' or cancelled call still raises the event, with Error or Cancelled set.
            RaiseEvent CreatePaymentWalletCompleted(Me, New CreatePaymentWalletCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same header and bare-body setup as CreatePaymentWallet, under its own SOAP action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DebitBankAccount", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DebitBankAccount(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal DebitBankAccountRequest As DebitBankAccountRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> DebitBankAccountResponse
        Dim results() As Object = Me.Invoke("DebitBankAccount", New Object() {DebitBankAccountRequest})
        ' DebitBankAccountResponse is also the reply type of DebitBankAccountOnFile, so both debit
        ' operations can be read with the same code.
        Return CType(results(0),DebitBankAccountResponse)
    End Function
    
    Public Overloads Sub DebitBankAccountAsync(ByVal DebitBankAccountRequest As DebitBankAccountRequest)
        Me.DebitBankAccountAsync(DebitBankAccountRequest, Nothing)
    End Sub
    
    Public Overloads Sub DebitBankAccountAsync(ByVal DebitBankAccountRequest As DebitBankAccountRequest, ByVal userState As Object)
        ' Same lazy, one-time delegate setup as the other async operations.
        If (Me.DebitBankAccountOperationCompleted Is Nothing) Then
            Me.DebitBankAccountOperationCompleted = AddressOf Me.OnDebitBankAccountOperationCompleted
        End If
        Me.InvokeAsync("DebitBankAccount", New Object() {DebitBankAccountRequest}, Me.DebitBankAccountOperationCompleted, userState)
    End Sub
    
    Private Sub OnDebitBankAccountOperationCompleted(ByVal arg As Object)
        ' No subscribers means the completed result is discarded here.
        If (Not (Me.DebitBankAccountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DebitBankAccountCompleted(Me, New DebitBankAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DebitBankAccountOnFile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DebitBankAccountOnFile(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal DebitBankAccountOnFileRequest As DebitBankAccountOnFileRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> DebitBankAccountResponse
        Dim results() As Object = Me.Invoke("DebitBankAccountOnFile", New Object() {DebitBankAccountOnFileRequest})
        ' Only the request shape differs from DebitBankAccount; the reply is deserialized into the
        ' same DebitBankAccountResponse type.
        Return CType(results(0),DebitBankAccountResponse)
    End Function
    
    Public Overloads Sub DebitBankAccountOnFileAsync(ByVal DebitBankAccountOnFileRequest As DebitBankAccountOnFileRequest)
        Me.DebitBankAccountOnFileAsync(DebitBankAccountOnFileRequest, Nothing)
    End Sub
    
    Public Overloads Sub DebitBankAccountOnFileAsync(ByVal DebitBankAccountOnFileRequest As DebitBankAccountOnFileRequest, ByVal userState As Object)
        ' The delegate field is separate per operation, so each async call routes only to its own
        ' completion handler.
        If (Me.DebitBankAccountOnFileOperationCompleted Is Nothing) Then
            Me.DebitBankAccountOnFileOperationCompleted = AddressOf Me.OnDebitBankAccountOnFileOperationCompleted
        End If
        Me.InvokeAsync("DebitBankAccountOnFile", New Object() {DebitBankAccountOnFileRequest}, Me.DebitBankAccountOnFileOperationCompleted, userState)
    End Sub
    
    Private Sub OnDebitBankAccountOnFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.DebitBankAccountOnFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards Results, Error, Cancelled and UserState unchanged, as the other two
            ' completion handlers do.
            RaiseEvent DebitBankAccountOnFileCompleted(Me, New DebitBankAccountOnFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows puts a public member over the base class's cancellation, so callers can stop a
    ''' pending async call by the userState they gave when starting it. Calls started through the
    ''' single-argument overloads carry Nothing as their state.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Reports whether a URL points at a port of 1024 or above on the local host.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Nothing or an empty string returns False before any parsing is tried.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' The Uri constructor accepts only absolute URIs, so a relative or malformed url throws
        ' UriFormatException here rather than returning False.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://api.exigo.com/", IsNullable:=false)>  _
Partial Public Class ApiAuthentication
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Each field backs one header element. String fields left as Nothing are omitted from the
    ''' serialized header, while requestTimeUtcField is a Date and is always written, as
    ''' Date.MinValue if never set.
    ''' </summary>
    Private loginNameField As String
    
    Private passwordField As String
    
    Private companyField As String
    
    Private identityField As String
    
    Private requestTimeUtcField As Date
    
    Private signatureField As String
    
    ''' <summary>
    ''' Holds any XML attributes on the header element that match no property, through
    ''' XmlAnyAttribute on AnyAttr, so they survive a read followed by a write.
    ''' </summary>
    Private anyAttrField()  As System.Xml.XmlAttribute
    
    Public Property LoginName() As String
        Get
            Return Me.loginNameField
        End Get
        Set
            Me.loginNameField = value
        End Set
    End Property
    
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property
    
    Public Property Company() As String
        Get
            Return Me.companyField
        End Get
        Set
            Me.companyField = value
        End Set
    End Property
    
    Public Property Identity() As String
        Get
            Return Me.identityField
        End Get
        Set
            Me.identityField = value
        End Set
    End Property
    
    Public Property RequestTimeUtc() As Date
        Get
            Return Me.requestTimeUtcField
        End Get
        Set
            Me.requestTimeUtcField = value
        End Set
    End Property
    
    Public Property Signature() As String
        Get
            Return Me.signatureField
        End Get
        Set
            Me.signatureField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set
            Me.anyAttrField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ForwardedAttachment
    
    ''' <summary>
    ''' Both IDs are value types with no matching Specified flag, so XmlSerializer always writes
    ''' them, as 0 when unset.
    ''' </summary>
    Private mailIDField As Integer
    
    Private attachmentIDField As Integer
    
    Public Property MailID() As Integer
        Get
            Return Me.mailIDField
        End Get
        Set
            Me.mailIDField = value
        End Set
    End Property
    
    Public Property AttachmentID() As Integer
        Get
            Return Me.attachmentIDField
        End Get
        Set
            Me.attachmentIDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class GuestSocialNetworkRequest
    
    ''' <summary>
    ''' Pairs a social network ID with a URL; a Url of Nothing is left out of the XML, while
    ''' SocialNetworkID is always written.
    ''' </summary>
    Private socialNetworkIDField As Integer
    
    Private urlField As String
    
    Public Property SocialNetworkID() As Integer
        Get
            Return Me.socialNetworkIDField
        End Get
        Set
            Me.socialNetworkIDField = value
        End Set
    End Property
    
    Public Property Url() As String
        Get
            Return Me.urlField
        End Get
        Set
            Me.urlField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ReportParameterRequest
    
    ''' <summary>
    ''' One named report parameter. Its value is always a string, so callers must format numbers or
    ''' dates themselves before assigning it.
    ''' </summary>
    Private parameterNameField As String
    
    Private valueField As String
    
    Public Property ParameterName() As String
        Get
            Return Me.parameterNameField
        End Get
        Set
            Me.parameterNameField = value
        End Set
    End Property
    
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class VolumeFilter
    
    ''' <summary>
    ''' VolumeID picks the volume, Compare holds the NumericCompareType and Value is the decimal
    ''' operand. All three are value types, so each is always serialized, defaulting to 0 or the
    ''' enum's zero value when unset.
    ''' </summary>
    Private volumeIDField As Integer
    
    Private compareField As NumericCompareType
    
    Private valueField As Decimal
    
    Public Property VolumeID() As Integer
        Get
            Return Me.volumeIDField
        End Get
        Set
            Me.volumeIDField = value
        End Set
    End Property
    
    Public Property Compare() As NumericCompareType
        Get
            Return Me.compareField
        End Get
        Set
            Me.compareField = value
        End Set
    End Property
    
    Public Property Value() As Decimal
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class
