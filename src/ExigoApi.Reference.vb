' Defines plain data-holder classes for records that pass to and from a remote web service as XML:
' customer notes, extended customer fields, currency balances, regions, countries, departments,
' company news, languages and shipping methods. Each class keeps its values in private fields
' behind public read/write properties that do no validation, so whatever the XML reader sets is
' returned unchanged. The classes share no state and need no call order. An XmlSerializer creates
' an instance, fills its properties from matching elements, and reads them back when writing XML.
' Option Strict Off lets code in this file use implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On


''' <summary>
''' XmlType puts the class in the service's XML namespace, so incoming elements must carry that
''' namespace to bind. Serializable lets runtime serializers copy the private fields.
''' DebuggerStepThrough makes the debugger skip the one-line accessors. DesignerCategory "code"
''' keeps Visual Studio from opening the class in a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")> _
Public Class CustomerNotesResponse

    Inherits Object
    
    ''' <summary>
    ''' Integer defaults to 0, so a response with no CustomerID element reads as 0, the same as an
    ''' explicit zero.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Stays Nothing until set. XmlSerializer writes no element for a Nothing string, so an empty
    ''' note and an absent note differ only if the service sends an empty element.
    ''' </summary>
    Private notesField As String
    
    Private customerKeyField As String
    
    ''' <summary>
    ''' XmlSerializer maps public properties, not the private fields, and uses the property name as
    ''' the element name. Renaming a property therefore changes which XML element it binds to.
    ''' </summary>
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Read and written as text with no format check, so any key the service returns is kept as is.
    ''' </summary>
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
''' Carries the same attribute set as CustomerNotesResponse, so it binds in the same namespace. It
''' pairs a customer with a group of thirty free-form text slots and a modification time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")> _
Public Class CustomerExtendedResponse

    Inherits Object
    
    ''' <summary>
    ''' The three integer IDs below all default to 0 when their elements are missing, so 0 cannot be
    ''' told apart from "not supplied".
    ''' </summary>
    Private customerIDField As Integer
    
    Private extendedGroupIDField As Integer
    
    ''' <summary>
    ''' Held separately from CustomerID and ExtendedGroupID and never derived from them. The three
    ''' are set independently during deserialization.
    ''' </summary>
    Private customerExtendedIDField As Integer
    
    ''' <summary>
    ''' The thirty numbered string slots carry no meaning in this class. Each starts as Nothing and
    ''' is stored exactly as received.
    ''' </summary>
    Private field1Field As String
    
    Private field2Field As String
    
    Private field3Field As String
    
    Private field4Field As String
    
    Private field5Field As String
    
    Private field6Field As String
    
    Private field7Field As String
    
    Private field8Field As String
    
    Private field9Field As String
    
    Private field10Field As String
    
    Private field11Field As String
    
    Private field12Field As String
    
    Private field13Field As String
    
    Private field14Field As String
    
    Private field15Field As String
    
    Private field16Field As String
    
    Private field17Field As String
    
    Private field18Field As String
    
    Private field19Field As String
    
    Private field20Field As String
    
    Private field21Field As String
    
    Private field22Field As String
    
    Private field23Field As String
    
    Private field24Field As String
    
    Private field25Field As String
    
    Private field26Field As String
    
    Private field27Field As String
    
    Private field28Field As String
    
    Private field29Field As String
    
    Private field30Field As String
    
    ''' <summary>
    ''' Date is a value type, so a missing element leaves it at Date.MinValue rather than Nothing.
    ''' Check for that value before treating it as a real modification time.
    ''' </summary>
    Private modifiedDateField As Date
    
    Private customerKeyField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property ExtendedGroupID() As Integer
        Get
            Return Me.extendedGroupIDField
        End Get
        Set
            Me.extendedGroupIDField = value
        End Set
    End Property
    
    Public Property CustomerExtendedID() As Integer
        Get
            Return Me.customerExtendedIDField
        End Get
        Set
            Me.customerExtendedIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each FieldN property reads and writes only the backing field with the same number. Adding a
    ''' slot needs both a new private field and a matching property, or the value never reaches XML.
    ''' </summary>
    Public Property Field1() As String
        Get
            Return Me.field1Field
        End Get
        Set
            Me.field1Field = value
        End Set
    End Property
    
    Public Property Field2() As String
        Get
            Return Me.field2Field
        End Get
        Set
            Me.field2Field = value
        End Set
    End Property
    
    Public Property Field3() As String
        Get
            Return Me.field3Field
        End Get
        Set
            Me.field3Field = value
        End Set
    End Property
    
    Public Property Field4() As String
        Get
            Return Me.field4Field
        End Get
        Set
            Me.field4Field = value
        End Set
    End Property
    
    Public Property Field5() As String
        Get
            Return Me.field5Field
        End Get
        Set
            Me.field5Field = value
        End Set
    End Property
    
    Public Property Field6() As String
        Get
            Return Me.field6Field
        End Get
        Set
            Me.field6Field = value
        End Set
    End Property
    
    Public Property Field7() As String
        Get
            Return Me.field7Field
        End Get
        Set
            Me.field7Field = value
        End Set
    End Property
    
    Public Property Field8() As String
        Get
            Return Me.field8Field
        End Get
        Set
            Me.field8Field = value
        End Set
    End Property
    
    Public Property Field9() As String
        Get
            Return Me.field9Field
        End Get
        Set
            Me.field9Field = value
        End Set
    End Property
    
    Public Property Field10() As String
        Get
            Return Me.field10Field
        End Get
        Set
            Me.field10Field = value
        End Set
    End Property
    
    Public Property Field11() As String
        Get
            Return Me.field11Field
        End Get
        Set
            Me.field11Field = value
        End Set
    End Property
    
    Public Property Field12() As String
        Get
            Return Me.field12Field
        End Get
        Set
            Me.field12Field = value
        End Set
    End Property
    
    Public Property Field13() As String
        Get
            Return Me.field13Field
        End Get
        Set
            Me.field13Field = value
        End Set
    End Property
    
    Public Property Field14() As String
        Get
            Return Me.field14Field
        End Get
        Set
            Me.field14Field = value
        End Set
    End Property
    
    Public Property Field15() As String
        Get
            Return Me.field15Field
        End Get
        Set
            Me.field15Field = value
        End Set
    End Property
    
    Public Property Field16() As String
        Get
            Return Me.field16Field
        End Get
        Set
            Me.field16Field = value
        End Set
    End Property
    
    Public Property Field17() As String
        Get
            Return Me.field17Field
        End Get
        Set
            Me.field17Field = value
        End Set
    End Property
    
    Public Property Field18() As String
        Get
            Return Me.field18Field
        End Get
        Set
            Me.field18Field = value
        End Set
    End Property
    
    Public Property Field19() As String
        Get
            Return Me.field19Field
        End Get
        Set
            Me.field19Field = value
        End Set
    End Property
    
    Public Property Field20() As String
        Get
            Return Me.field20Field
        End Get
        Set
            Me.field20Field = value
        End Set
    End Property
    
    Public Property Field21() As String
        Get
            Return Me.field21Field
        End Get
        Set
            Me.field21Field = value
        End Set
    End Property
    
    Public Property Field22() As String
        Get
            Return Me.field22Field
        End Get
        Set
            Me.field22Field = value
        End Set
    End Property
    
    Public Property Field23() As String
        Get
            Return Me.field23Field
        End Get
        Set
            Me.field23Field = value
        End Set
    End Property
    
    Public Property Field24() As String
        Get
            Return Me.field24Field
        End Get
        Set
            Me.field24Field = value
        End Set
    End Property
    
    Public Property Field25() As String
        Get
            Return Me.field25Field
        End Get
        Set
            Me.field25Field = value
        End Set
    End Property
    
    Public Property Field26() As String
        Get
            Return Me.field26Field
        End Get
        Set
            Me.field26Field = value
        End Set
    End Property
    
    Public Property Field27() As String
        Get
            Return Me.field27Field
        End Get
        Set
            Me.field27Field = value
        End Set
    End Property
    
    Public Property Field28() As String
        Get
            Return Me.field28Field
        End Get
        Set
            Me.field28Field = value
        End Set
    End Property
    
    Public Property Field29() As String
        Get
            Return Me.field29Field
        End Get
        Set
            Me.field29Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The last numbered slot. Its element sits between Field29 and ModifiedDate because
    ''' XmlSerializer writes elements in declaration order.
    ''' </summary>
    Public Property Field30() As String
        Get
            Return Me.field30Field
        End Get
        Set
            Me.field30Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes this as an xs:dateTime, and the value's DateTimeKind decides whether a
    ''' time-zone offset appears in the output.
    ''' </summary>
    Public Property ModifiedDate() As Date
        Get
            Return Me.modifiedDateField
        End Get
        Set
            Me.modifiedDateField = value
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
''' Holds one balance per currency, so a customer with balances in two currencies needs two
''' instances.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")> _
Public Class CustomerBalanceResponse

    Inherits Object
    
    ''' <summary>
    ''' Kept as free text. Nothing ties it to CurrencyDescription, so the two can disagree if the
    ''' source data does.
    ''' </summary>
    Private currencyCodeField As String
    
    Private currencyDescriptionField As String
    
    ''' <summary>
    ''' Decimal stores base-10 amounts exactly. For example, 10.10 round-trips as 10.10 instead of a
    ''' binary approximation. A missing element reads as 0, the same as a true zero balance.
    ''' </summary>
    Private balanceField As Decimal
    
    Public Property CurrencyCode() As String
        Get
            Return Me.currencyCodeField
        End Get
        Set
            Me.currencyCodeField = value
        End Set
    End Property
    
    Public Property CurrencyDescription() As String
        Get
            Return Me.currencyDescriptionField
        End Get
        Set
            Me.currencyDescriptionField = value
        End Set
    End Property
    
    Public Property Balance() As Decimal
        Get
            Return Me.balanceField
        End Get
        Set
            Me.balanceField = value
        End Set
    End Property
End Class

''' <summary>
''' A code-and-name pair with no link to CountryResponse in this class. Any pairing of regions with
''' countries happens in the code that uses it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")> _
Public Class RegionResponse

    Inherits Object
    
    ''' <summary>
    ''' Both strings default to Nothing, and neither is trimmed or case-normalized on the way in.
    ''' </summary>
    Private regionCodeField As String
    
    Private regionNameField As String
    
    Public Property RegionCode() As String
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
        End Set
    End Property
    
    Public Property RegionName() As String
        Get
            Return Me.regionNameField
        End Get
        Set
            Me.regionNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as RegionResponse: a code and a display name, each a bare string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")> _
Public Class CountryResponse

    Inherits Object
    
    Private countryCodeField As String
    
    Private countryNameField As String
    
    ''' <summary>
    ''' Returned exactly as sent, so lookups by code must match the service's casing and padding.
    ''' </summary>
    Public Property CountryCode() As String
        Get
            Return Me.countryCodeField
        End Get
        Set
            Me.countryCodeField = value
        End Set
    End Property
    
    Public Property CountryName() As String
        Get
            Return Me.countryNameField
        End Get
        Set
            Me.countryNameField = value
        End Set
    End Property
End Class

''' <summary>
''' The one class here whose name does not end in Response, but it uses the same namespace and
''' attributes, so it serializes the same way.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")> _
Public Class DepartmentInfo

    Inherits Object
    
    Private descriptionField As String
    
    ''' <summary>
    ''' An Integer whose values are not named in this class. 0 means either an explicit 0 or a
    ''' missing element.
    ''' </summary>
    Private departmentTypeField As Integer
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property DepartmentType() As Integer
        Get
            Return Me.departmentTypeField
        End Get
        Set
            Me.departmentTypeField = value
        End Set
    End Property
End Class

''' <summary>
''' Combines scalar news data with two nested objects whose types are not declared in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")> _
Public Class CompanyNewsResponse

    Inherits Object
    
    Private descriptionField As String
    
    Private newsIDField As Integer
    
    ''' <summary>
    ''' Like ModifiedDate, this defaults to Date.MinValue when the element is absent.
    ''' </summary>
    Private createdDateField As Date
    
    ''' <summary>
    ''' Reference-typed and Nothing until set. When it is Nothing, XmlSerializer writes no element
    ''' for it, and reading XML without it leaves it Nothing, so callers must check before
    ''' dereferencing.
    ''' </summary>
    Private webSettingsField As NewsWebSettings
    
    ''' <summary>
    ''' Follows the same Nothing-until-set rule as WebSettings and is filled independently of it.
    ''' One may be present while the other is Nothing.
    ''' </summary>
    Private companySettingsField As NewsCompanySettings
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property NewsID() As Integer
        Get
            Return Me.newsIDField
        End Get
        Set
            Me.newsIDField = value
        End Set
    End Property
    
    Public Property CreatedDate() As Date
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the same object reference it holds, so changes made through it affect this response.
    ''' </summary>
    Public Property WebSettings() As NewsWebSettings
        Get
            Return Me.webSettingsField
        End Get
        Set
            Me.webSettingsField = value
        End Set
    End Property
    
    Public Property CompanySettings() As NewsCompanySettings
        Get
            Return Me.companySettingsField
        End Get
        Set
            Me.companySettingsField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a numeric language ID with a description and a culture code. The class does not check that
''' the culture code is a valid .NET culture name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")> _
Public Class LanguageResponse

    Inherits Object
    
    Private languageIDField As Integer
    
    Private descriptionField As String
    
    Private cultureCodeField As String
    
    Public Property LanguageID() As Integer
        Get
            Return Me.languageIDField
        End Get
        Set
            Me.languageIDField = value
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
    
    ''' <summary>
    ''' Stored as raw text. Passing it to CultureInfo can throw if the service returns a name the
    ''' runtime does not know.
    ''' </summary>
    Public Property CultureCode() As String
        Get
            Return Me.cultureCodeField
        End Get
        Set
            Me.cultureCodeField = value
        End Set
    End Property
End Class

''' <summary>
''' Joins a ship method ID and its description with a monetary amount. No currency is recorded, so
''' the amount's currency comes from the calling code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")> _
Public Class ShipMethodResponse

    Inherits Object
    
    ''' <summary>
    ''' Defaults to 0 when missing, like the other Integer IDs in this file.
    ''' </summary>
    Private shipMethodIDField As Integer
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Decimal, like Balance, so shipping amounts keep exact cents. For example, 4.95 stays 4.95
    ''' through a serialize and deserialize round trip.
    ''' </summary>
    Private shippingAmountField As Decimal
    
    Public Property ShipMethodID() As Integer
        Get
            Return Me.shipMethodIDField
        End Get
        Set
            Me.shipMethodIDField = value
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
    
    ''' <summary>
    ''' Takes any Decimal, including negative values. No range is enforced here.
    ''' </summary>
    Public Property ShippingAmount() As Decimal
        Get
            Return Me.shippingAmountField
        End Get
        Set
            Me.shippingAmountField = value
        End Set
    End Property
End Class
