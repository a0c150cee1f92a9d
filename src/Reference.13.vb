' Declares request message classes that a caller fills in before the object is turned into XML for
' one service call. Each class derives from ApiRequest and keeps every value in a private backing
' field, reached only through a matching public property, with no logic and no state shared
' between instances. XmlSerializer writes each object as an element in the service namespace,
' using property names as element names, so the names, types and nullability here decide the exact
' XML that is sent. Non-nullable numbers, flags and dates are always written, even when never
' assigned, while String properties left as Nothing are dropped. Option Strict forbids implicit
' narrowing conversions and late binding in the setters below.
Option Strict On
Option Explicit On



''' <summary>
''' GeneratedCode tags the type as tool output and Serializable also permits runtime binary
''' serialization. DebuggerStepThrough makes the debugger step over these accessors, and
''' DesignerCategory "code" opens the file in the code editor rather than a designer. XmlType places
''' the element in the service namespace, and every later class in this file carries the same set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetUserPermissionsRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Holds the login name as given; when it is Nothing, XmlSerializer leaves the LoginName
    ''' element out of the request instead of sending an empty one.
    ''' </summary>
    Private loginNameField As String
    
    '''<remarks/>
    Public Property LoginName() As String
        Get
            ' Returns the stored reference unchanged; no default text is substituted when nothing
            ' was assigned.
            Return Me.loginNameField
        End Get
        Set
            ' No trimming or validation happens here, so an empty string is sent as an empty
            ' element, unlike Nothing, which is omitted.
            Me.loginNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetSubscriptionsRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' CustomerID and CustomerKey are independent; setting one neither clears nor fills the other,
    ''' and CustomerID is still written as 0 when only the key is assigned.
    ''' </summary>
    Private customerIDField As Integer
    
    Private customerKeyField As String
    
    ''' <summary>
    ''' A Boolean has no unset state, so an untouched request still sends IncludeInactive as false.
    ''' </summary>
    Private includeInactiveField As Boolean
    
    '''<remarks/>
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            ' No range check here; 0 and negative values are stored and sent unchanged.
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
    
    '''<remarks/>
    Public Property IncludeInactive() As Boolean
        Get
            Return Me.includeInactiveField
        End Get
        Set
            Me.includeInactiveField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetSubscriptionRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Both integers in this class are written as 0 when they are not assigned, while CustomerKey
    ''' is only written when it is not Nothing.
    ''' </summary>
    Private subscriptionIDField As Integer
    
    Private customerIDField As Integer
    
    Private customerKeyField As String
    
    '''<remarks/>
    Public Property SubscriptionID() As Integer
        Get
            Return Me.subscriptionIDField
        End Get
        Set
            Me.subscriptionIDField = value
        End Set
    End Property
    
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
Public Class GetShoppingCartRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' ShoppingID is a String, not a number, so any text, including leading zeros such as "007", is
    ''' passed through exactly as stored.
    ''' </summary>
    Private shoppingIDField As String
    
    '''<remarks/>
    Public Property ShoppingID() As String
        Get
            Return Me.shoppingIDField
        End Get
        Set
            Me.shoppingIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetShipMethodsRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' WarehouseID, OrderSubTotal and OrderWieght are value types with no unset state, so a new
    ''' request sends 0 for each until assigned; only CurrencyCode can be left out, by keeping it
    ''' Nothing.
    ''' </summary>
    Private warehouseIDField As Integer
    
    Private currencyCodeField As String
    
    ''' <summary>
    ''' Decimal keeps the exact base-ten amount, so a subtotal of 19.99 is written as 19.99 rather
    ''' than as a binary floating-point approximation.
    ''' </summary>
    Private orderSubTotalField As Decimal
    
    ''' <summary>
    ''' The XML element name comes from the property name OrderWieght, so renaming the property
    ''' changes the element name the service receives.
    ''' </summary>
    Private orderWieghtField As Decimal
    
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
    Public Property CurrencyCode() As String
        Get
            Return Me.currencyCodeField
        End Get
        Set
            Me.currencyCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderSubTotal() As Decimal
        Get
            Return Me.orderSubTotalField
        End Get
        Set
            Me.orderSubTotalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderWieght() As Decimal
        Get
            Return Me.orderWieghtField
        End Get
        Set
            Me.orderWieghtField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetSessionRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Has the same shape as GetLoginSessionRequest further down, but it is a separate type that
    ''' serializes under its own type name, so the two are not interchangeable as parameter types.
    ''' </summary>
    Private sessionIDField As String
    
    '''<remarks/>
    Public Property SessionID() As String
        Get
            Return Me.sessionIDField
        End Get
        Set
            Me.sessionIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetSandboxRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Nullable lets the caller leave the ID unset; with IsNullable true on the property, the
    ''' serializer then writes a SandboxID element flagged xsi:nil instead of omitting it, so the
    ''' element is always present.
    ''' </summary>
    Private sandboxIDField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SandboxID() As System.Nullable(Of Integer)
        Get
            ' A caller checks HasValue on the returned value before reading Value, because reading
            ' Value when no ID was set throws InvalidOperationException.
            Return Me.sandboxIDField
        End Get
        Set
            Me.sandboxIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCommissionReportRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' PeriodType is a plain Integer and is always sent, while PeriodID may stay Nothing, so a
    ''' request can give a period type without a specific period.
    ''' </summary>
    Private periodTypeField As Integer
    
    Private periodIDField As System.Nullable(Of Integer)
    
    Private reportNameField As String
    
    ''' <summary>
    ''' ParameterData is passed through as opaque text with no format check; characters such as &lt;
    ''' or &amp; in it are escaped by the serializer rather than embedded as markup.
    ''' </summary>
    Private parameterDataField As String
    
    '''<remarks/>
    Public Property PeriodType() As Integer
        Get
            Return Me.periodTypeField
        End Get
        Set
            Me.periodTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PeriodID() As System.Nullable(Of Integer)
        Get
            Return Me.periodIDField
        End Get
        Set
            Me.periodIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReportName() As String
        Get
            Return Me.reportNameField
        End Get
        Set
            Me.reportNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ParameterData() As String
        Get
            Return Me.parameterDataField
        End Get
        Set
            Me.parameterDataField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetReportRequest
    Inherits ApiRequest
    
    Private reportIDField As Integer
    
    ''' <summary>
    ''' By default XmlSerializer writes a Parameters wrapper with one ReportParameterRequest child
    ''' per entry, omits the wrapper when the array is Nothing, and writes an empty wrapper for a
    ''' zero-length array.
    ''' </summary>
    Private parametersField() As ReportParameterRequest
    
    '''<remarks/>
    Public Property ReportID() As Integer
        Get
            Return Me.reportIDField
        End Get
        Set
            Me.reportIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Parameters() As ReportParameterRequest()
        Get
            Return Me.parametersField
        End Get
        Set
            ' The setter keeps the caller's array reference, so changes the caller makes to that
            ' array before serialization appear in the request.
            Me.parametersField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetRealTimeCommissionsRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Holds the same customer number and key pair as the other requests here; nothing in the class
    ''' ensures that either one is set before sending.
    ''' </summary>
    Private customerIDField As Integer
    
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
Public Class GetRealTimeCommissionDetailRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Unlike GetRankQualificationsRequest, every ID here is a plain Integer, so PeriodID and
    ''' BonusID cannot be left unset and are sent as 0 by default.
    ''' </summary>
    Private customerIDField As Integer
    
    Private periodTypeField As Integer
    
    Private periodIDField As Integer
    
    Private bonusIDField As Integer
    
    ''' <summary>
    ''' CustomerKey is the only member of this request that can be omitted from the XML.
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
    Public Property PeriodType() As Integer
        Get
            Return Me.periodTypeField
        End Get
        Set
            Me.periodTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PeriodID() As Integer
        Get
            Return Me.periodIDField
        End Get
        Set
            Me.periodIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BonusID() As Integer
        Get
            Return Me.bonusIDField
        End Get
        Set
            Me.bonusIDField = value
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
Public Class GetRankQualificationsRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Mixes plain and nullable integers: CustomerID, RankID and PeriodType always go out, PeriodID
    ''' and RankGroupID may be sent as nil, and the two strings may be omitted.
    ''' </summary>
    Private customerIDField As Integer
    
    Private rankIDField As Integer
    
    Private periodTypeField As Integer
    
    Private periodIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' CultureCode is plain text with no format check, so a value such as "en-US" is passed through
    ''' unchanged.
    ''' </summary>
    Private cultureCodeField As String
    
    ''' <summary>
    ''' Declared nullable like PeriodID: a caller who assigns 5 sends 5, and one who leaves it alone
    ''' sends a nil element, not 0.
    ''' </summary>
    Private rankGroupIDField As System.Nullable(Of Integer)
    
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
    Public Property RankID() As Integer
        Get
            Return Me.rankIDField
        End Get
        Set
            Me.rankIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PeriodType() As Integer
        Get
            Return Me.periodTypeField
        End Get
        Set
            Me.periodTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PeriodID() As System.Nullable(Of Integer)
        Get
            Return Me.periodIDField
        End Get
        Set
            Me.periodIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CultureCode() As String
        Get
            Return Me.cultureCodeField
        End Get
        Set
            Me.cultureCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property RankGroupID() As System.Nullable(Of Integer)
        Get
            Return Me.rankGroupIDField
        End Get
        Set
            Me.rankGroupIDField = value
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
Public Class GetRandomMessageRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' LanguageID defaults to 0 and is always sent, so a request that never sets it still carries a
    ''' language value of 0.
    ''' </summary>
    Private languageIDField As Integer
    
    '''<remarks/>
    Public Property LanguageID() As Integer
        Get
            Return Me.languageIDField
        End Get
        Set
            Me.languageIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetQualificationOverridesRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Every numeric filter in this class is nullable, so a fresh request sends three nil elements
    ''' and no CustomerKey; nothing here limits BatchSize to a positive value.
    ''' </summary>
    Private customerIDField As System.Nullable(Of Integer)
    
    Private overrideIDField As System.Nullable(Of Integer)
    
    Private batchSizeField As System.Nullable(Of Integer)
    
    Private customerKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CustomerID() As System.Nullable(Of Integer)
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OverrideID() As System.Nullable(Of Integer)
        Get
            Return Me.overrideIDField
        End Get
        Set
            Me.overrideIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property BatchSize() As System.Nullable(Of Integer)
        Get
            Return Me.batchSizeField
        End Get
        Set
            Me.batchSizeField = value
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
Public Class GetPointAccountRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Follows the same pattern as GetSubscriptionRequest: two integers that are always written and
    ''' one string that is dropped when Nothing.
    ''' </summary>
    Private pointAccountIDField As Integer
    
    Private customerIDField As Integer
    
    Private customerKeyField As String
    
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
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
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
Public Class GetPaymentsRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Both IDs are nullable and both keys are strings, so any mix of the four may be left unset;
    ''' the class enforces no combination.
    ''' </summary>
    Private customerIDField As System.Nullable(Of Integer)
    
    Private orderIDField As System.Nullable(Of Integer)
    
    Private customerKeyField As String
    
    Private orderKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CustomerID() As System.Nullable(Of Integer)
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OrderID() As System.Nullable(Of Integer)
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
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
Public Class GetPartyGuestsRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' PartyID is a plain Integer, so 0 is sent when it has not been set.
    ''' </summary>
    Private partyIDField As Integer
    
    '''<remarks/>
    Public Property PartyID() As Integer
        Get
            Return Me.partyIDField
        End Get
        Set
            Me.partyIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetOrderTotalsRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Date is a value type, so an unset StartDate goes out as Date.MinValue rather than being
    ''' omitted.
    ''' </summary>
    Private startDateField As Date
    
    ''' <summary>
    ''' Nothing here ensures that EndDate is not before StartDate. The Kind of each Date changes how
    ''' XmlSerializer writes it: Utc values end in Z, Local values carry the machine's offset, and
    ''' Unspecified values carry none.
    ''' </summary>
    Private endDateField As Date
    
    '''<remarks/>
    Public Property StartDate() As Date
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EndDate() As Date
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetLoginSessionRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' A Nothing SessionID drops the element, leaving the request with no session identifier at
    ''' all.
    ''' </summary>
    Private sessionIDField As String
    
    '''<remarks/>
    Public Property SessionID() As String
        Get
            Return Me.sessionIDField
        End Get
        Set
            Me.sessionIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetItemCountryRegionRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' ItemCode is free text; when it is Nothing the element is omitted, and the request then
    ''' carries no item code.
    ''' </summary>
    Private itemCodeField As String
    
    '''<remarks/>
    Public Property ItemCode() As String
        Get
            Return Me.itemCodeField
        End Get
        Set
            Me.itemCodeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetGuestSocialNetworksRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' GuestID defaults to 0 and is always serialized, whether or not a caller assigned it.
    ''' </summary>
    Private guestIDField As Integer
    
    '''<remarks/>
    Public Property GuestID() As Integer
        Get
            Return Me.guestIDField
        End Get
        Set
            Me.guestIDField = value
        End Set
    End Property
End Class
