' Defines the response messages that XmlSerializer fills from, and writes to, XML replies. Each
' class is a plain holder whose public read/write properties map to child elements in one shared
' XML namespace. Every class inherits ApiResponse, directly or through BaseCreatePaymentResponse,
' so the serializer handles the inherited members before the ones declared here. Reading goes one
' way: the serializer builds an instance with the implicit parameterless constructor, then calls
' each setter with the matching element's value. The payment classes form a hierarchy whose
' XmlInclude lists let a reply name a derived type with xsi:type where only a base type is
' declared.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Every class repeats this attribute block. Serializable allows field-based runtime serialization.
''' DebuggerStepThrough makes the debugger step over these trivial accessors. DesignerCategory keeps
''' the file in code view. XmlType fixes the namespace of the XML type, and that namespace must
''' match the one the messages use or the serializer will not bind their elements to this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetGuestSocialNetworksResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' XmlSerializer writes an array as a wrapper element with one child per entry. It leaves the
    ''' wrapper out when the array is Nothing and emits an empty wrapper for a zero-length array, so
    ''' absent and empty stay distinct on the wire.
    ''' </summary>
    Private guestSocialNetworksField() As GuestSocialNetworksResponse
    
    ''' <summary>
    ''' The element is named after the property, not the private field, so renaming this property
    ''' changes the XML name that is read and written.
    ''' </summary>
    Public Property GuestSocialNetworks() As GuestSocialNetworksResponse()
        Get
            Return Me.guestSocialNetworksField
        End Get
        Set
            ' The setter keeps the caller's array reference itself, so later changes to that
            ' array's entries show through this property.
            Me.guestSocialNetworksField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetGuestsResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' When the reply has no Guests element this stays Nothing, so code that loops over Guests has
    ''' to test for Nothing first.
    ''' </summary>
    Private guestsField() As GuestResponse
    
    Public Property Guests() As GuestResponse()
        Get
            Return Me.guestsField
        End Get
        Set
            Me.guestsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetSchemaResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' A single nested object rather than an array. It stays Nothing when the element is missing,
    ''' and the serializer leaves the element out when it is Nothing on write.
    ''' </summary>
    Private schemaField As Schema
    
    Public Property Schema() As Schema
        Get
            Return Me.schemaField
        End Get
        Set
            Me.schemaField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetEntityResponse
    Inherits ApiResponse
    
    Private entityField As Entity
    
    ''' <summary>
    ''' The property shares its name with its type. In the As clause the name resolves to the type,
    ''' and the property still serializes under the element name Entity.
    ''' </summary>
    Public Property Entity() As Entity
        Get
            Return Me.entityField
        End Get
        Set
            Me.entityField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetEmailAttachmentResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Integer members default to 0 and have no companion Specified flag, so a reply that omits
    ''' CustomerID and one that sends 0 deserialize to the same value, and 0 is always written out.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Carried alongside the numeric CustomerID as an independent string; nothing in this class
    ''' keeps the two consistent.
    ''' </summary>
    Private customerKeyField As String
    
    ''' <summary>
    ''' MailID and CustomerID are separate integers; each defaults to 0 on its own when its element
    ''' is absent.
    ''' </summary>
    Private mailIDField As Integer
    
    ''' <summary>
    ''' Holds one nested attachment object, or Nothing when the reply carries none.
    ''' </summary>
    Private attachmentField As EmailAttachment
    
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
    
    Public Property MailID() As Integer
        Get
            Return Me.mailIDField
        End Get
        Set
            Me.mailIDField = value
        End Set
    End Property
    
    Public Property Attachment() As EmailAttachment
        Get
            Return Me.attachmentField
        End Get
        Set
            Me.attachmentField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetDownlineResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' The nodes exactly as received, in document order, with no sorting or filtering applied here.
    ''' </summary>
    Private nodesField() As NodeResponse
    
    ''' <summary>
    ''' Stored independently of Nodes. For example, a reply with three node entries and RecordCount
    ''' 0 deserializes to exactly that, so do not assume RecordCount equals Nodes.Length.
    ''' </summary>
    Private recordCountField As Integer
    
    Public Property Nodes() As NodeResponse()
        Get
            Return Me.nodesField
        End Get
        Set
            Me.nodesField = value
        End Set
    End Property
    
    Public Property RecordCount() As Integer
        Get
            Return Me.recordCountField
        End Get
        Set
            Me.recordCountField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCustomReportResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' DataSet implements IXmlSerializable, so XmlSerializer hands this element to the DataSet's
    ''' own reader and writer. Those carry an inline schema with the rows, so the tables and columns
    ''' come from the message rather than from this class.
    ''' </summary>
    Private reportDataField As Global.System.Data.DataSet
    
    Public Property ReportData() As Global.System.Data.DataSet
        Get
            Return Me.reportDataField
        End Get
        Set
            Me.reportDataField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCustomerSiteResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' In this class, as everywhere here, a String member is Nothing when its element is absent and
    ''' an empty string when the element is present but empty. Comparisons should allow for both.
    ''' </summary>
    Private customerIDField As Integer
    
    Private webAliasField As String
    
    Private firstNameField As String
    
    Private lastNameField As String
    
    Private companyField As String
    
    Private address1Field As String
    
    Private address2Field As String
    
    Private cityField As String
    
    Private stateField As String
    
    Private zipField As String
    
    Private countryField As String
    
    Private emailField As String
    
    Private phoneField As String
    
    Private phone2Field As String
    
    Private faxField As String
    
    Private notes1Field As String
    
    Private notes2Field As String
    
    Private notes3Field As String
    
    Private notes4Field As String
    
    ''' <summary>
    ''' Url1 to Url10 are ten separate members rather than an array. Each pairs with its description
    ''' only by number: Url3 is described by Url3Description. Supporting an eleventh link means
    ''' adding two properties.
    ''' </summary>
    Private url1Field As String
    
    Private url2Field As String
    
    Private url3Field As String
    
    Private url4Field As String
    
    Private url5Field As String
    
    Private url6Field As String
    
    Private url7Field As String
    
    Private url8Field As String
    
    Private url9Field As String
    
    Private url10Field As String
    
    ''' <summary>
    ''' Descriptions are stored apart from their URLs, so a description can arrive without its URL
    ''' or the other way round; nothing here enforces the pairing.
    ''' </summary>
    Private url1DescriptionField As String
    
    Private url2DescriptionField As String
    
    Private url3DescriptionField As String
    
    Private url4DescriptionField As String
    
    Private url5DescriptionField As String
    
    Private url6DescriptionField As String
    
    Private url7DescriptionField As String
    
    Private url8DescriptionField As String
    
    Private url9DescriptionField As String
    
    Private url10DescriptionField As String
    
    ''' <summary>
    ''' Image1 and Image2 are independent of ImageUrl1 and ImageUrl2; this class does not derive
    ''' either one from the other.
    ''' </summary>
    Private image1Field As String
    
    Private image2Field As String
    
    Private imageUrl1Field As String
    
    Private imageUrl2Field As String
    
    Private customerKeyField As String
    
    ''' <summary>
    ''' Because members are written in declaration order, CustomerID comes first in this class's own
    ''' members and CustomerKey last.
    ''' </summary>
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property WebAlias() As String
        Get
            Return Me.webAliasField
        End Get
        Set
            Me.webAliasField = value
        End Set
    End Property
    
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
        End Set
    End Property
    
    Public Property LastName() As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = value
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
    
    Public Property Phone2() As String
        Get
            Return Me.phone2Field
        End Get
        Set
            Me.phone2Field = value
        End Set
    End Property
    
    Public Property Fax() As String
        Get
            Return Me.faxField
        End Get
        Set
            Me.faxField = value
        End Set
    End Property
    
    Public Property Notes1() As String
        Get
            Return Me.notes1Field
        End Get
        Set
            Me.notes1Field = value
        End Set
    End Property
    
    Public Property Notes2() As String
        Get
            Return Me.notes2Field
        End Get
        Set
            Me.notes2Field = value
        End Set
    End Property
    
    Public Property Notes3() As String
        Get
            Return Me.notes3Field
        End Get
        Set
            Me.notes3Field = value
        End Set
    End Property
    
    Public Property Notes4() As String
        Get
            Return Me.notes4Field
        End Get
        Set
            Me.notes4Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer calls each setter once per element it finds, so a URL missing from the reply
    ''' simply keeps its default of Nothing.
    ''' </summary>
    Public Property Url1() As String
        Get
            Return Me.url1Field
        End Get
        Set
            Me.url1Field = value
        End Set
    End Property
    
    Public Property Url2() As String
        Get
            Return Me.url2Field
        End Get
        Set
            Me.url2Field = value
        End Set
    End Property
    
    Public Property Url3() As String
        Get
            Return Me.url3Field
        End Get
        Set
            Me.url3Field = value
        End Set
    End Property
    
    Public Property Url4() As String
        Get
            Return Me.url4Field
        End Get
        Set
            Me.url4Field = value
        End Set
    End Property
    
    Public Property Url5() As String
        Get
            Return Me.url5Field
        End Get
        Set
            Me.url5Field = value
        End Set
    End Property
    
    Public Property Url6() As String
        Get
            Return Me.url6Field
        End Get
        Set
            Me.url6Field = value
        End Set
    End Property
    
    Public Property Url7() As String
        Get
            Return Me.url7Field
        End Get
        Set
            Me.url7Field = value
        End Set
    End Property
    
    Public Property Url8() As String
        Get
            Return Me.url8Field
        End Get
        Set
            Me.url8Field = value
        End Set
    End Property
    
    Public Property Url9() As String
        Get
            Return Me.url9Field
        End Get
        Set
            Me.url9Field = value
        End Set
    End Property
    
    Public Property Url10() As String
        Get
            Return Me.url10Field
        End Get
        Set
            Me.url10Field = value
        End Set
    End Property
    
    Public Property Url1Description() As String
        Get
            Return Me.url1DescriptionField
        End Get
        Set
            Me.url1DescriptionField = value
        End Set
    End Property
    
    Public Property Url2Description() As String
        Get
            Return Me.url2DescriptionField
        End Get
        Set
            Me.url2DescriptionField = value
        End Set
    End Property
    
    Public Property Url3Description() As String
        Get
            Return Me.url3DescriptionField
        End Get
        Set
            Me.url3DescriptionField = value
        End Set
    End Property
    
    Public Property Url4Description() As String
        Get
            Return Me.url4DescriptionField
        End Get
        Set
            Me.url4DescriptionField = value
        End Set
    End Property
    
    Public Property Url5Description() As String
        Get
            Return Me.url5DescriptionField
        End Get
        Set
            Me.url5DescriptionField = value
        End Set
    End Property
    
    Public Property Url6Description() As String
        Get
            Return Me.url6DescriptionField
        End Get
        Set
            Me.url6DescriptionField = value
        End Set
    End Property
    
    Public Property Url7Description() As String
        Get
            Return Me.url7DescriptionField
        End Get
        Set
            Me.url7DescriptionField = value
        End Set
    End Property
    
    Public Property Url8Description() As String
        Get
            Return Me.url8DescriptionField
        End Get
        Set
            Me.url8DescriptionField = value
        End Set
    End Property
    
    Public Property Url9Description() As String
        Get
            Return Me.url9DescriptionField
        End Get
        Set
            Me.url9DescriptionField = value
        End Set
    End Property
    
    Public Property Url10Description() As String
        Get
            Return Me.url10DescriptionField
        End Get
        Set
            Me.url10DescriptionField = value
        End Set
    End Property
    
    Public Property Image1() As String
        Get
            Return Me.image1Field
        End Get
        Set
            Me.image1Field = value
        End Set
    End Property
    
    Public Property Image2() As String
        Get
            Return Me.image2Field
        End Get
        Set
            Me.image2Field = value
        End Set
    End Property
    
    Public Property ImageUrl1() As String
        Get
            Return Me.imageUrl1Field
        End Get
        Set
            Me.imageUrl1Field = value
        End Set
    End Property
    
    Public Property ImageUrl2() As String
        Get
            Return Me.imageUrl2Field
        End Get
        Set
            Me.imageUrl2Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared last, so its element is written after ImageUrl2. Moving this property changes the
    ''' element sequence the serializer produces.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCustomerNotesResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' An array of note records. A missing element gives Nothing, and an empty wrapper gives a
    ''' zero-length array.
    ''' </summary>
    Private customerNotesField() As CustomerNotesResponse
    
    Public Property CustomerNotes() As CustomerNotesResponse()
        Get
            Return Me.customerNotesField
        End Get
        Set
            Me.customerNotesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCustomerExtendedResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' The element name is Items, after the property, even though the entries are
    ''' CustomerExtendedResponse records.
    ''' </summary>
    Private itemsField() As CustomerExtendedResponse
    
    Public Property Items() As CustomerExtendedResponse()
        Get
            Return Me.itemsField
        End Get
        Set
            Me.itemsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCustomerBalancesResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Balances arrive as an array; this class does no totals or lookups over them.
    ''' </summary>
    Private customerBalancesField() As CustomerBalanceResponse
    
    Public Property CustomerBalances() As CustomerBalanceResponse()
        Get
            Return Me.customerBalancesField
        End Get
        Set
            Me.customerBalancesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCountryRegionsResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Countries, SelectedCountry and Regions are independent members. Nothing here checks that
    ''' SelectedCountry appears in Countries or that Regions belong to it.
    ''' </summary>
    Private countriesField() As CountryResponse
    
    ''' <summary>
    ''' A plain string, not a reference into Countries. Matching it against a CountryResponse entry
    ''' is up to the caller.
    ''' </summary>
    Private selectedCountryField As String
    
    ''' <summary>
    ''' Regions follow SelectedCountry in declaration order, so on write the serializer places this
    ''' wrapper after that element.
    ''' </summary>
    Private regionsField() As RegionResponse
    
    Public Property Countries() As CountryResponse()
        Get
            Return Me.countriesField
        End Get
        Set
            Me.countriesField = value
        End Set
    End Property
    
    Public Property SelectedCountry() As String
        Get
            Return Me.selectedCountryField
        End Get
        Set
            Me.selectedCountryField = value
        End Set
    End Property
    
    Public Property Regions() As RegionResponse()
        Get
            Return Me.regionsField
        End Get
        Set
            Me.regionsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCompanyNewsItemResponse
    Inherits ApiResponse
    
    Private descriptionField As String
    
    Private newsIDField As Integer
    
    ''' <summary>
    ''' Written in xs:dateTime text form. When the element is absent the field keeps the default
    ''' Date value, the minimum DateTime, which callers can check for.
    ''' </summary>
    Private createdDateField As Date
    
    ''' <summary>
    ''' WebSettings and CompanySettings are separate nested objects; either can be Nothing while the
    ''' other is filled.
    ''' </summary>
    Private webSettingsField As NewsWebSettings
    
    Private companySettingsField As NewsCompanySettings
    
    ''' <summary>
    ''' Content is a string, so any markup inside it travels as escaped text and is returned
    ''' unchanged.
    ''' </summary>
    Private contentField As String
    
    ''' <summary>
    ''' Departments is an array that follows the usual rules: Nothing when its element is missing,
    ''' zero-length when the wrapper is empty.
    ''' </summary>
    Private departmentsField() As DepartmentInfo
    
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
    
    Public Property Content() As String
        Get
            Return Me.contentField
        End Get
        Set
            Me.contentField = value
        End Set
    End Property
    
    Public Property Departments() As DepartmentInfo()
        Get
            Return Me.departmentsField
        End Get
        Set
            Me.departmentsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCompanyNewsResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' An array of news records; this class does not order or filter them.
    ''' </summary>
    Private companyNewsField() As CompanyNewsResponse
    
    Public Property CompanyNews() As CompanyNewsResponse()
        Get
            Return Me.companyNewsField
        End Get
        Set
            Me.companyNewsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetLanguagesResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' The XML element is CompanyLanguages, after the property name, even though the entries are
    ''' LanguageResponse records.
    ''' </summary>
    Private companyLanguagesField() As LanguageResponse
    
    Public Property CompanyLanguages() As LanguageResponse()
        Get
            Return Me.companyLanguagesField
        End Get
        Set
            Me.companyLanguagesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetBinaryPreferenceResponse
    Inherits ApiResponse
    
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Holds a BinaryPlacementType value under the element name PlacementType, placed between
    ''' CustomerID and CustomerKey in the written order.
    ''' </summary>
    Private placementTypeField As BinaryPlacementType
    
    ''' <summary>
    ''' CustomerKey sits beside the numeric CustomerID as it does in the other customer responses,
    ''' with no consistency check between them.
    ''' </summary>
    Private customerKeyField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property PlacementType() As BinaryPlacementType
        Get
            Return Me.placementTypeField
        End Get
        Set
            Me.placementTypeField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetAutoOrdersResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Auto orders arrive as an array that this class only holds.
    ''' </summary>
    Private autoOrdersField() As AutoOrderResponse
    
    Public Property AutoOrders() As AutoOrderResponse()
        Get
            Return Me.autoOrdersField
        End Get
        Set
            Me.autoOrdersField = value
        End Set
    End Property
End Class

''' <summary>
''' Declares no members of its own, so a reply of this type carries only what ApiResponse defines;
''' the separate type gives the operation its own named result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class SetItemPointAccountResponse
    Inherits ApiResponse
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetOrderInvoiceResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Raw bytes of the invoice exactly as decoded from the element text. Nothing here interprets
    ''' the content.
    ''' </summary>
    Private invoiceDataField() As Byte
    
    ''' <summary>
    ''' DataType base64Binary makes the serializer encode the bytes as base64 text. For example, the
    ''' three bytes 1, 2, 3 become the text AQID, and reading AQID restores those three bytes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property InvoiceData() As Byte()
        Get
            Return Me.invoiceDataField
        End Get
        Set
            ' Keeps the decoded byte array reference as is. Changing its entries afterward changes
            ' what a later write would encode.
            Me.invoiceDataField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class VerifyAddressResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' A single Address string, unlike the Address1 and Address2 pair in GetCustomerSiteResponse.
    ''' Moving values between the two classes has to be done field by field.
    ''' </summary>
    Private addressField As String
    
    Private cityField As String
    
    ''' <summary>
    ''' County appears only in this class among the address-bearing responses here, so it has no
    ''' counterpart to copy into GetCustomerSiteResponse.
    ''' </summary>
    Private countyField As String
    
    Private stateField As String
    
    Private zipField As String
    
    Private countryField As String
    
    Public Property Address() As String
        Get
            Return Me.addressField
        End Get
        Set
            Me.addressField = value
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
    
    Public Property County() As String
        Get
            Return Me.countyField
        End Get
        Set
            Me.countyField = value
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
    
    ''' <summary>
    ''' Zip is a string, so leading zeros and letters survive the round trip unchanged.
    ''' </summary>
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
End Class

''' <summary>
''' MustInherit, so XmlSerializer cannot create this class itself. An element declared as this type
''' must carry xsi:type naming one of the nine types listed in the XmlInclude attributes, and those
''' attributes are what let the serializer recognize the names. A new payment response type must be
''' added here, or reading or writing it through this base type fails.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentPointAccountResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentCheckResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeWalletAccountResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentCreditCardResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundPriorCreditCardChargeResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundPriorWalletChargeResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DebitBankAccountResponse))>  _
Public MustInherit Class BaseCreatePaymentResponse
    Inherits ApiResponse
End Class

''' <summary>
''' Concrete, unlike its base, so an element declared as CreatePaymentResponse with no xsi:type
''' deserializes to this class. It repeats the other eight included types so they still resolve when
''' this is the declared type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentPointAccountResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentCheckResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeWalletAccountResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentCreditCardResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundPriorCreditCardChargeResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundPriorWalletChargeResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DebitBankAccountResponse))>  _
Public Class CreatePaymentResponse
    Inherits BaseCreatePaymentResponse
    
    ''' <summary>
    ''' PaymentID defaults to 0 when absent and is always written, since it is a value type with no
    ''' Specified flag.
    ''' </summary>
    Private paymentIDField As Integer
    
    ''' <summary>
    ''' Message and DisplayMessage are separate strings; nothing in this class derives one from the
    ''' other.
    ''' </summary>
    Private messageField As String
    
    Private displayMessageField As String
    
    Public Property PaymentID() As Integer
        Get
            Return Me.paymentIDField
        End Get
        Set
            Me.paymentIDField = value
        End Set
    End Property
    
    Public Property Message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
        End Set
    End Property
    
    Public Property DisplayMessage() As String
        Get
            Return Me.displayMessageField
        End Get
        Set
            Me.displayMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds no members. As a distinct type, xsi:type can name it, and all its values live in the
''' inherited PaymentID, Message, DisplayMessage and ApiResponse members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreatePaymentPointAccountResponse
    Inherits CreatePaymentResponse
End Class

''' <summary>
''' Like the point-account type, it adds no members and differs from its base only by the type name
''' carried in xsi:type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreatePaymentCheckResponse
    Inherits CreatePaymentResponse
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class ChargeWalletAccountResponse
    Inherits CreatePaymentResponse
    
    ''' <summary>
    ''' Amount is Decimal, so it is read and written as xs:decimal text with no binary
    ''' floating-point rounding. For example, 19.99 round-trips exactly, where a Double could not
    ''' hold it exactly.
    ''' </summary>
    Private amountField As Decimal
    
    ''' <summary>
    ''' Written after Amount and after all the inherited members, so a full reply of this type lists
    ''' PaymentID, Message and DisplayMessage before Amount and AuthorizationCode.
    ''' </summary>
    Private authorizationCodeField As String
    
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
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
End Class

''' <summary>
''' Includes only its two listed subtypes. Together with the matching entries in
''' CreatePaymentResponse and BaseCreatePaymentResponse, this lets a charge or refund reply resolve
''' at any of the three declared levels.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundPriorCreditCardChargeResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardResponse))>  _
Public Class CreatePaymentCreditCardResponse
    Inherits CreatePaymentResponse
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class RefundPriorCreditCardChargeResponse
    Inherits CreatePaymentCreditCardResponse
    
    ''' <summary>
    ''' Declared here rather than inherited. The same pair appears separately in
    ''' ChargeWalletAccountResponse and ChargeCreditCardResponse, so code holding a
    ''' CreatePaymentResponse must cast to the concrete type before reading either member.
    ''' </summary>
    Private amountField As Decimal
    
    ''' <summary>
    ''' Stored as received and independent of Amount; this class does not check that both are
    ''' present.
    ''' </summary>
    Private authorizationCodeField As String
    
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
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
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class ChargeCreditCardResponse
    Inherits CreatePaymentCreditCardResponse
    
    ''' <summary>
    ''' Separate from the identically named members of its sibling
    ''' RefundPriorCreditCardChargeResponse. Changing the type here does not affect that class, and
    ''' the XML shapes of the two can drift apart.
    ''' </summary>
    Private amountField As Decimal
    
    Private authorizationCodeField As String
    
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' When this object is written, the element order is: ApiResponse members, then PaymentID,
    ''' Message, DisplayMessage, then Amount, then this AuthorizationCode last.
    ''' </summary>
    Public Property AuthorizationCode() As String
        Get
            Return Me.authorizationCodeField
        End Get
        Set
            Me.authorizationCodeField = value
        End Set
    End Property
End Class
