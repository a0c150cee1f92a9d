' Defines request objects for web service operations, each deriving from ApiRequest, that
' XmlSerializer turns into SOAP body XML. Each class holds only private backing fields behind
' public Get/Set properties, with no validation or logic, so whatever a caller assigns is exactly
' what gets written. How a member appears on the wire depends on its type and attributes. Plain
' Integer members always produce an element, IsNullable members produce an xsi:nil element when
' empty, and other reference members are left out when Nothing. All types share one XML namespace
' through XmlType, and base ApiRequest members are written before each class's own members.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Holds the many optional arguments of one request, and callers set only the ones they need while
''' the rest stay Nothing. Most members are marked IsNullable, so an unset one still goes out as an
''' element with xsi:nil="true" rather than being dropped. CustomerTypes, CustomerStatuses and the
''' three Key strings are omitted entirely when Nothing. The attributes above also allow binary
''' serialization of the private fields, make the debugger step over these accessors, and open the
''' type in the code editor rather than a designer.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCustomersRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Nullable so that no value is distinct from 0. Together with IsNullable on the property, an
    ''' empty value serializes as &lt;CustomerID xsi:nil="true"/&gt; instead of
    ''' &lt;CustomerID&gt;0&lt;/CustomerID&gt; or no element.
    ''' </summary>
    Private customerIDField As System.Nullable(Of Integer)
    
    Private companyField As String
    
    Private firstNameField As String
    
    Private lastNameField As String
    
    Private emailField As String
    
    Private phoneField As String
    
    Private phone2Field As String
    
    Private mobilePhoneField As String
    
    Private faxField As String
    
    Private mainAddress1Field As String
    
    Private mainAddress2Field As String
    
    Private mainAddress3Field As String
    
    Private mainCityField As String
    
    Private mainStateField As String
    
    Private mainZipField As String
    
    Private mainCountryField As String
    
    Private taxIDField As String
    
    ''' <summary>
    ''' Holds whatever array reference the caller assigned, with no copy made, so changing the
    ''' caller's array after assignment changes what this request serializes.
    ''' </summary>
    Private customerTypesField() As Integer
    
    Private customerStatusesField() As Integer
    
    Private enrollerIDField As System.Nullable(Of Integer)
    
    Private sponsorIDField As System.Nullable(Of Integer)
    
    Private field1Field As String
    
    Private field10Field As String
    
    Private field11Field As String
    
    Private field12Field As String
    
    Private field13Field As String
    
    Private field14Field As String
    
    Private field15Field As String
    
    Private field2Field As String
    
    Private field3Field As String
    
    Private field4Field As String
    
    Private field5Field As String
    
    Private field6Field As String
    
    Private field7Field As String
    
    Private field8Field As String
    
    Private field9Field As String
    
    Private greaterThanCustomerIDField As System.Nullable(Of Integer)
    
    Private greaterThanModifiedDateField As System.Nullable(Of Date)
    
    Private batchSizeField As System.Nullable(Of Integer)
    
    Private loginNameField As String
    
    Private createdDateEndField As System.Nullable(Of Date)
    
    Private createdDateStartField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' The three Key fields are plain Strings whose properties carry no IsNullable attribute,
    ''' unlike most members here. Nothing leaves the element out of the XML entirely, while an empty
    ''' string "" still writes an empty &lt;CustomerKey/&gt; element.
    ''' </summary>
    Private customerKeyField As String
    
    Private enrollerKeyField As String
    
    Private sponsorKeyField As String
    
    Private salesTaxIDField As String
    
    ''' <summary>
    ''' IsNullable:=true keeps the element present even when unset. For example, a value of 42
    ''' writes &lt;CustomerID&gt;42&lt;/CustomerID&gt;, and Nothing writes the element with
    ''' xsi:nil="true".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CustomerID() As System.Nullable(Of Integer)
        Get
            ' Returns the stored Nullable unchanged, and HasValue stays False until a caller, or
            ' XmlSerializer reading XML into this type, assigns a value.
            Return Me.customerIDField
        End Get
        Set
            ' Accepts any Integer or Nothing without checks, so range or existence rules are left
            ' entirely to the receiving service.
            Me.customerIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' For String members with IsNullable, Nothing writes an element with xsi:nil while "" writes
    ''' an empty element. The two therefore reach the service as different XML and should not be
    ''' treated as interchangeable by callers.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Company() As String
        Get
            Return Me.companyField
        End Get
        Set
            Me.companyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastName() As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Phone2() As String
        Get
            Return Me.phone2Field
        End Get
        Set
            Me.phone2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MobilePhone() As String
        Get
            Return Me.mobilePhoneField
        End Get
        Set
            Me.mobilePhoneField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Fax() As String
        Get
            Return Me.faxField
        End Get
        Set
            Me.faxField = value
        End Set
    End Property
    
    ''' <summary>
    ''' MainAddress1 through MainCountry are independent strings. Nothing here combines, trims or
    ''' validates them, so partial addresses are sent exactly as set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MainAddress1() As String
        Get
            Return Me.mainAddress1Field
        End Get
        Set
            Me.mainAddress1Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MainAddress2() As String
        Get
            Return Me.mainAddress2Field
        End Get
        Set
            Me.mainAddress2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MainAddress3() As String
        Get
            Return Me.mainAddress3Field
        End Get
        Set
            Me.mainAddress3Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MainCity() As String
        Get
            Return Me.mainCityField
        End Get
        Set
            Me.mainCityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MainState() As String
        Get
            Return Me.mainStateField
        End Get
        Set
            Me.mainStateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MainZip() As String
        Get
            Return Me.mainZipField
        End Get
        Set
            Me.mainZipField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MainCountry() As String
        Get
            Return Me.mainCountryField
        End Get
        Set
            Me.mainCountryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' TaxID and SalesTaxID are separate members written at different positions in the XML: TaxID
    ''' before CustomerTypes, and SalesTaxID last of all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TaxID() As String
        Get
            Return Me.taxIDField
        End Get
        Set
            Me.taxIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Has no XmlElement attribute, so default array handling applies: a wrapper named after the
    ''' property with one &lt;int&gt; child per item. For example, {1, 3} becomes
    ''' &lt;CustomerTypes&gt;&lt;int&gt;1&lt;/int&gt;&lt;int&gt;3&lt;/int&gt;&lt;/CustomerTypes&gt;.
    ''' Nothing omits the element, while an empty array still writes an empty
    ''' &lt;CustomerTypes/&gt;.
    ''' </summary>
    Public Property CustomerTypes() As Integer()
        Get
            ' Returns the same array instance that is stored, so editing the returned array edits
            ' this request's contents in place.
            Return Me.customerTypesField
        End Get
        Set
            Me.customerTypesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same array handling as CustomerTypes: Nothing leaves the element out, a zero-length array
    ''' sends an empty wrapper, and items are written in array order.
    ''' </summary>
    Public Property CustomerStatuses() As Integer()
        Get
            Return Me.customerStatusesField
        End Get
        Set
            Me.customerStatusesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Enroller and sponsor each appear twice, as a nullable Integer here and as a String key
    ''' further down. Both forms are serialized independently, with the ID sent as nil and the key
    ''' omitted when unset, and nothing in this class ties the two together or checks that they
    ''' agree.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property EnrollerID() As System.Nullable(Of Integer)
        Get
            Return Me.enrollerIDField
        End Get
        Set
            Me.enrollerIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SponsorID() As System.Nullable(Of Integer)
        Get
            Return Me.sponsorIDField
        End Get
        Set
            Me.sponsorIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The custom fields run Field1, Field10 to Field15, then Field2 to Field9, which is text sort
    ''' order rather than numeric order. XmlSerializer writes elements in member order, so keep this
    ''' sequence when editing or the element order on the wire changes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field1() As String
        Get
            Return Me.field1Field
        End Get
        Set
            Me.field1Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field10() As String
        Get
            Return Me.field10Field
        End Get
        Set
            Me.field10Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field11() As String
        Get
            Return Me.field11Field
        End Get
        Set
            Me.field11Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field12() As String
        Get
            Return Me.field12Field
        End Get
        Set
            Me.field12Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field13() As String
        Get
            Return Me.field13Field
        End Get
        Set
            Me.field13Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field14() As String
        Get
            Return Me.field14Field
        End Get
        Set
            Me.field14Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field15() As String
        Get
            Return Me.field15Field
        End Get
        Set
            Me.field15Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field2() As String
        Get
            Return Me.field2Field
        End Get
        Set
            Me.field2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field3() As String
        Get
            Return Me.field3Field
        End Get
        Set
            Me.field3Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field4() As String
        Get
            Return Me.field4Field
        End Get
        Set
            Me.field4Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field5() As String
        Get
            Return Me.field5Field
        End Get
        Set
            Me.field5Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field6() As String
        Get
            Return Me.field6Field
        End Get
        Set
            Me.field6Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field7() As String
        Get
            Return Me.field7Field
        End Get
        Set
            Me.field7Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field8() As String
        Get
            Return Me.field8Field
        End Get
        Set
            Me.field8Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field9() As String
        Get
            Return Me.field9Field
        End Get
        Set
            Me.field9Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property GreaterThanCustomerID() As System.Nullable(Of Integer)
        Get
            Return Me.greaterThanCustomerIDField
        End Get
        Set
            Me.greaterThanCustomerIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Date is written as xs:dateTime according to its Kind. A Utc value gets a trailing Z, a
    ''' Local value gets the machine's offset such as +02:00, and an Unspecified value gets no zone
    ''' at all, so the same clock time can be read differently by the service depending on how the
    ''' Date was built.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property GreaterThanModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.greaterThanModifiedDateField
        End Get
        Set
            Me.greaterThanModifiedDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No range is checked here. Nothing sends xsi:nil, while 0 or a negative number is sent
    ''' exactly as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property BatchSize() As System.Nullable(Of Integer)
        Get
            Return Me.batchSizeField
        End Get
        Set
            Me.batchSizeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LoginName() As String
        Get
            Return Me.loginNameField
        End Get
        Set
            Me.loginNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared before CreatedDateStart, so the End element is written first in the XML. The class
    ''' does not check that start precedes end, so a reversed range passes through unchanged, and
    ''' the same Kind rules as GreaterThanModifiedDate apply to both dates.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDateEnd() As System.Nullable(Of Date)
        Get
            Return Me.createdDateEndField
        End Get
        Set
            Me.createdDateEndField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDateStart() As System.Nullable(Of Date)
        Get
            Return Me.createdDateStartField
        End Get
        Set
            Me.createdDateStartField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Without IsNullable, leaving this Nothing drops the element from the request instead of
    ''' sending nil. EnrollerKey and SponsorKey below behave the same way.
    ''' </summary>
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            Me.customerKeyField = value
        End Set
    End Property
    
    Public Property EnrollerKey() As String
        Get
            Return Me.enrollerKeyField
        End Get
        Set
            Me.enrollerKeyField = value
        End Set
    End Property
    
    Public Property SponsorKey() As String
        Get
            Return Me.sponsorKeyField
        End Get
        Set
            Me.sponsorKeyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Back to IsNullable, so unlike the three Key members just above, Nothing here is sent as an
    ''' element with xsi:nil="true".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SalesTaxID() As String
        Get
            Return Me.salesTaxIDField
        End Get
        Set
            Me.salesTaxIDField = value
        End Set
    End Property
End Class

''' <summary>
''' ResponderID and CustomerID are plain Integer, so they can never be absent. A new instance sends
''' 0 for both until set, and the service sees 0 rather than a missing value. OrderID is the only
''' nullable member and writes xsi:nil when unset, while the two Key strings are omitted when
''' Nothing.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class FireResponderRequest
    Inherits ApiRequest
    
    Private responderIDField As Integer
    
    Private customerIDField As Integer
    
    Private orderIDField As System.Nullable(Of Integer)
    
    Private customerKeyField As String
    
    Private orderKeyField As String
    
    ''' <summary>
    ''' Nothing in this class requires ResponderID to be set before serialization, so forgetting it
    ''' silently sends &lt;ResponderID&gt;0&lt;/ResponderID&gt;.
    ''' </summary>
    Public Property ResponderID() As Integer
        Get
            Return Me.responderIDField
        End Get
        Set
            Me.responderIDField = value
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OrderID() As System.Nullable(Of Integer)
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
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
''' Carries a customer reference in two forms: an Integer ID that is always serialized, 0 by
''' default, and a String key that is omitted when Nothing. This class neither requires one of them
''' nor checks that both agree.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class EnsureMailFoldersRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private customerKeyField As String
    
    Public Property CustomerID() As Integer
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
End Class

''' <summary>
''' All three members are set independently with no checks. MailFolderID defaults to 0 and is
''' written as &lt;MailFolderID&gt;0&lt;/MailFolderID&gt; if the caller never assigns it.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class EmptyMailFolderRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private mailFolderIDField As Integer
    
    Private customerKeyField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property MailFolderID() As Integer
        Get
            Return Me.mailFolderIDField
        End Get
        Set
            Me.mailFolderIDField = value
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
''' Declares no members, so its XML body contains only what ApiRequest contributes. The type still
''' matters because, with no TypeName given, the class name becomes the XML type name in the shared
''' namespace.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DequeueCustomerEventsRequest
    Inherits ApiRequest
End Class

''' <summary>
''' Both identifiers are plain Integer, so neither can be left out of the XML, and each goes out as
''' 0 when unset.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteWebCategoryRequest
    Inherits ApiRequest
    
    Private webIDField As Integer
    
    Private categoryIDField As Integer
    
    Public Property WebID() As Integer
        Get
            Return Me.webIDField
        End Get
        Set
            Me.webIDField = value
        End Set
    End Property
    
    Public Property CategoryID() As Integer
        Get
            Return Me.categoryIDField
        End Get
        Set
            Me.categoryIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Same ID-plus-key shape as the mail folder requests. CustomerID and OverrideID are always
''' written, while CustomerKey appears only when it is not Nothing.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteQualificationOverrideRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private overrideIDField As Integer
    
    Private customerKeyField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property OverrideID() As Integer
        Get
            Return Me.overrideIDField
        End Get
        Set
            Me.overrideIDField = value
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
''' ItemCode has no IsNullable attribute, so a Nothing item code drops that element and only WebID
''' and CategoryID are sent.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteProductFromCategoryRequest
    Inherits ApiRequest
    
    Private webIDField As Integer
    
    Private categoryIDField As Integer
    
    Private itemCodeField As String
    
    Public Property WebID() As Integer
        Get
            Return Me.webIDField
        End Get
        Set
            Me.webIDField = value
        End Set
    End Property
    
    Public Property CategoryID() As Integer
        Get
            Return Me.categoryIDField
        End Get
        Set
            Me.categoryIDField = value
        End Set
    End Property
    
    Public Property ItemCode() As String
        Get
            Return Me.itemCodeField
        End Get
        Set
            Me.itemCodeField = value
        End Set
    End Property
End Class

''' <summary>
''' Has the same properties as EmptyMailFolderRequest but is a separate XML type, so one cannot
''' stand in for the other on the wire even though their members match.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteMailFolderRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private mailFolderIDField As Integer
    
    Private customerKeyField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property MailFolderID() As Integer
        Get
            Return Me.mailFolderIDField
        End Get
        Set
            Me.mailFolderIDField = value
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
''' The single String member has no IsNullable attribute, so a request built without setting
''' SchemaName serializes with no SchemaName element at all.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteSchemaRequest
    Inherits ApiRequest
    
    Private schemaNameField As String
    
    Public Property SchemaName() As String
        Get
            Return Me.schemaNameField
        End Get
        Set
            Me.schemaNameField = value
        End Set
    End Property
End Class

''' <summary>
''' SchemaName is written before EntityName because serialization follows member order. Either one
''' can be Nothing and is then simply left out.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteEntityRequest
    Inherits ApiRequest
    
    Private schemaNameField As String
    
    Private entityNameField As String
    
    Public Property SchemaName() As String
        Get
            Return Me.schemaNameField
        End Get
        Set
            Me.schemaNameField = value
        End Set
    End Property
    
    Public Property EntityName() As String
        Get
            Return Me.entityNameField
        End Get
        Set
            Me.entityNameField = value
        End Set
    End Property
End Class

''' <summary>
''' CustomerID and TemplateID default to 0 and are always sent, while CustomerKey is optional in the
''' XML. No combination is rejected by this class.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteEmailTemplateRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private templateIDField As Integer
    
    Private customerKeyField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property TemplateID() As Integer
        Get
            Return Me.templateIDField
        End Get
        Set
            Me.templateIDField = value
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
''' Follows the same pattern: two Integers that are always present and a key String that is dropped
''' when Nothing.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteEmailRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private mailIDField As Integer
    
    Private customerKeyField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property MailID() As Integer
        Get
            Return Me.mailIDField
        End Get
        Set
            Me.mailIDField = value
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
''' Same three-member pattern as the other customer-scoped deletes. CustomerContactID sits between
''' CustomerID and CustomerKey in the written XML.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteCustomerContactRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private customerContactIDField As Integer
    
    Private customerKeyField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property CustomerContactID() As Integer
        Get
            Return Me.customerContactIDField
        End Get
        Set
            Me.customerContactIDField = value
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
''' Three Integer members with no String key alternative, unlike the customer-scoped delete
''' requests. All three are always written, as 0 when unset.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteCalendarItemRequest
    Inherits ApiRequest
    
    Private userIDField As Integer
    
    Private calendarIDField As Integer
    
    Private calendarItemIDField As Integer
    
    Public Property UserID() As Integer
        Get
            Return Me.userIDField
        End Get
        Set
            Me.userIDField = value
        End Set
    End Property
    
    Public Property CalendarID() As Integer
        Get
            Return Me.calendarIDField
        End Get
        Set
            Me.calendarIDField = value
        End Set
    End Property
    
    Public Property CalendarItemID() As Integer
        Get
            Return Me.calendarItemIDField
        End Get
        Set
            Me.calendarItemIDField = value
        End Set
    End Property
End Class

''' <summary>
''' ParentID is a plain Integer, so there is no way to send it as a missing or nil element; an unset
''' parent goes out as 0. Description is omitted when Nothing and sent as an empty element when "".
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateWebCategoryRequest
    Inherits ApiRequest
    
    Private webIDField As Integer
    
    Private parentIDField As Integer
    
    Private descriptionField As String
    
    Public Property WebID() As Integer
        Get
            Return Me.webIDField
        End Get
        Set
            Me.webIDField = value
        End Set
    End Property
    
    Public Property ParentID() As Integer
        Get
            Return Me.parentIDField
        End Get
        Set
            Me.parentIDField = value
        End Set
    End Property
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
End Class

''' <summary>
''' Every address member is a String with no IsNullable attribute, so each one left as Nothing
''' disappears from the XML rather than being sent as nil. Order on the wire is Description, the
''' address parts, then Currencies.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateWarehouseRequest
    Inherits ApiRequest
    
    Private descriptionField As String
    
    Private address1Field As String
    
    Private address2Field As String
    
    Private cityField As String
    
    Private stateField As String
    
    Private zipField As String
    
    Private countryField As String
    
    ''' <summary>
    ''' Stores the caller's array reference as is. With default array handling, each entry becomes a
    ''' &lt;string&gt; child of &lt;Currencies&gt;, so {"USD", "EUR"} gives two children in that
    ''' order, and Nothing omits the element.
    ''' </summary>
    Private currenciesField() As String
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property Address1() As String
        Get
            Return Me.address1Field
        End Get
        Set
            Me.address1Field = value
        End Set
    End Property
    
    Public Property Address2() As String
        Get
            Return Me.address2Field
        End Get
        Set
            Me.address2Field = value
        End Set
    End Property
    
    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
        End Set
    End Property
    
    Public Property State() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property
    
    Public Property Zip() As String
        Get
            Return Me.zipField
        End Get
        Set
            Me.zipField = value
        End Set
    End Property
    
    Public Property Country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property
    
    Public Property Currencies() As String()
        Get
            ' Returns the stored instance, not a copy, so a caller that edits the returned array
            ' changes what this request will serialize.
            Return Me.currenciesField
        End Get
        Set
            Me.currenciesField = value
        End Set
    End Property
End Class
