' Plain data classes that XmlSerializer reads from and writes to XML in the service's namespace.
' Each class keeps its values in private fields, exposed through get/set properties that do no
' checks. Response types for customer files, folders, social networks, payments and IP whitelist
' ranges are flat records. ResourceItem is a base type whose XmlInclude list lets derived items
' such as ResourceBanner, ResourceCarousel, ResourceWidget and ResourceDataSet travel in a
' CultureCodeItem's ResourceItems array, marked with xsi:type. ResourceSubscriptionUpdate nests
' one ResourceSubscription with CultureCodeItem arrays. No member calls another, so no call order
' is required, and Option Strict Off allows implicit narrowing conversions within this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CustomerSocialNetworksResponse
    
    ''' <summary>
    ''' Integer fields start at zero, so when the element is missing from the XML the property stays
    ''' 0. Callers cannot tell a missing ID from a real 0.
    ''' </summary>
    Private socialNetworkIDField As Integer
    
    ''' <summary>
    ''' Strings stay Nothing when the element is absent. Setting one to Nothing makes the serializer
    ''' leave the element out on output, because no IsNullable flag is set here.
    ''' </summary>
    Private socialNetworkDescriptionField As String
    
    ''' <summary>
    ''' Stored as given, with no URL format check, so any text round-trips, including an empty
    ''' string.
    ''' </summary>
    Private urlField As String
    
    '''<remarks/>
    Public Property SocialNetworkID() As Integer
        Get
            Return Me.socialNetworkIDField
        End Get
        Set
            ' The setter only assigns, with no validation or change notification. Every property
            ' in these classes follows this pattern, so any checks must be done by callers.
            Me.socialNetworkIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SocialNetworkDescription() As String
        Get
            Return Me.socialNetworkDescriptionField
        End Get
        Set
            Me.socialNetworkDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Url() As String
        Get
            Return Me.urlField
        End Get
        Set
            Me.urlField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CustomerLeadSocialNetworksResponse
    
    ''' <summary>
    ''' Has the same fields as CustomerSocialNetworksResponse, but the two classes share no base
    ''' type. Code that handles both must map each property separately.
    ''' </summary>
    Private socialNetworkIDField As Integer
    
    Private socialNetworkDescriptionField As String
    
    Private urlField As String
    
    '''<remarks/>
    Public Property SocialNetworkID() As Integer
        Get
            Return Me.socialNetworkIDField
        End Get
        Set
            Me.socialNetworkIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SocialNetworkDescription() As String
        Get
            Return Me.socialNetworkDescriptionField
        End Get
        Set
            Me.socialNetworkDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Url() As String
        Get
            Return Me.urlField
        End Get
        Set
            Me.urlField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class PaymentsResponse
    
    ''' <summary>
    ''' The leading underscore is part of the property name, and XmlSerializer uses the property
    ''' name as the element name, so the element is written as _PaymentID. Renaming the property
    ''' changes the name on the wire.
    ''' </summary>
    Private _PaymentIDField As Integer
    
    ''' <summary>
    ''' As with _PaymentID, the underscore is kept, so the element is named _OrderID.
    ''' </summary>
    Private _OrderIDField As Integer
    
    '''<remarks/>
    Public Property _PaymentID() As Integer
        Get
            Return Me._PaymentIDField
        End Get
        Set
            Me._PaymentIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property _OrderID() As Integer
        Get
            Return Me._OrderIDField
        End Get
        Set
            Me._OrderIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CustomerFilesResponse
    
    ''' <summary>
    ''' FileName is plain text. Nothing here ties it to FileID or checks that it names an existing
    ''' file.
    ''' </summary>
    Private fileNameField As String
    
    Private fileIDField As Integer
    
    ''' <summary>
    ''' CustomerID and CustomerKey are independent fields, and nothing in this class keeps them
    ''' consistent with each other.
    ''' </summary>
    Private customerIDField As Integer
    
    Private customerKeyField As String
    
    '''<remarks/>
    Public Property FileName() As String
        Get
            Return Me.fileNameField
        End Get
        Set
            Me.fileNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FileID() As Integer
        Get
            Return Me.fileIDField
        End Get
        Set
            Me.fileIDField = value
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
Partial Public Class ApiWhitelistResponse
    
    ''' <summary>
    ''' Each whitelist entry has an integer ID, and its range is held in MinIP and MaxIP below.
    ''' </summary>
    Private ipRangeIDField As Integer
    
    Private descriptionField As String
    
    ''' <summary>
    ''' The range ends are text. Nothing here parses them as addresses or checks that MinIP sorts
    ''' before MaxIP, so a reversed or malformed pair is stored and serialized exactly as given.
    ''' </summary>
    Private minIPField As String
    
    ''' <summary>
    ''' MaxIP is stored separately and does not depend on MinIP. Any range test has to parse both
    ''' values outside this class.
    ''' </summary>
    Private maxIPField As String
    
    '''<remarks/>
    Public Property IpRangeID() As Integer
        Get
            Return Me.ipRangeIDField
        End Get
        Set
            Me.ipRangeIDField = value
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
    Public Property MinIP() As String
        Get
            Return Me.minIPField
        End Get
        Set
            Me.minIPField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MaxIP() As String
        Get
            Return Me.maxIPField
        End Get
        Set
            Me.maxIPField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CustomerFoldersResponse
    
    ''' <summary>
    ''' FolderID and the counts below are values read from the response, not computed from any
    ''' collection in this class.
    ''' </summary>
    Private folderIDField As Integer
    
    Private folderNameField As String
    
    ''' <summary>
    ''' SubFoldersCount and SubFilesCount accept any Integer, including negatives, without error.
    ''' </summary>
    Private subFoldersCountField As Integer
    
    Private subFilesCountField As Integer
    
    '''<remarks/>
    Public Property FolderID() As Integer
        Get
            Return Me.folderIDField
        End Get
        Set
            Me.folderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FolderName() As String
        Get
            Return Me.folderNameField
        End Get
        Set
            Me.folderNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubFoldersCount() As Integer
        Get
            Return Me.subFoldersCountField
        End Get
        Set
            Me.subFoldersCountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubFilesCount() As Integer
        Get
            Return Me.subFilesCountField
        End Get
        Set
            Me.subFilesCountField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class AdminWhitelistResponse
    
    ''' <summary>
    ''' Holds the same range fields as ApiWhitelistResponse but has no Description. The two classes
    ''' share no base type, so one cannot stand in for the other.
    ''' </summary>
    Private ipRangeIDField As Integer
    
    Private minIPField As String
    
    Private maxIPField As String
    
    '''<remarks/>
    Public Property IpRangeID() As Integer
        Get
            Return Me.ipRangeIDField
        End Get
        Set
            Me.ipRangeIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MinIP() As String
        Get
            Return Me.minIPField
        End Get
        Set
            Me.minIPField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MaxIP() As String
        Get
            Return Me.maxIPField
        End Get
        Set
            Me.maxIPField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CultureCodeItem
    
    ''' <summary>
    ''' CultureCode is free text. It is not checked against CultureInfo or against the CultureCode
    ''' carried by each ResourceItem in the array below.
    ''' </summary>
    Private cultureCodeField As String
    
    ''' <summary>
    ''' Array slots are typed as ResourceItem. Derived items are written with an xsi:type attribute
    ''' naming the subclass and read back as that subclass, because of ResourceItem's XmlInclude
    ''' list. A Nothing array leaves the ResourceItems element out; an empty array writes an empty
    ''' wrapper element.
    ''' </summary>
    Private resourceItemsField() As ResourceItem
    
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
    Public Property ResourceItems() As ResourceItem()
        Get
            ' Returns the stored array itself, so writing into its slots changes this object's
            ' contents without going through the setter.
            Return Me.resourceItemsField
        End Get
        Set
            Me.resourceItemsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceString)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceNumber)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceDate)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceDecimal)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceImage)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceCheckBox)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceBanner)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceCarousel)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceWidget)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceDataSet)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceDropDown))>  _
Partial Public Class ResourceItem
    
    ''' <summary>
    ''' ResourceItem is the shared base of the resource subclasses. Its XmlInclude attributes let
    ''' the serializer accept and emit those subtypes in ResourceItem slots. Removing one makes
    ''' serializing that subtype through a base-typed reference fail with an unexpected-type error.
    ''' </summary>
    Private resourceNameField As String
    
    ''' <summary>
    ''' InvariantValue is always a string, whatever ResourceTypeID says. Any conversion to a number
    ''' or date is left to callers.
    ''' </summary>
    Private invariantValueField As String
    
    Private commentField As String
    
    ''' <summary>
    ''' Enabled and the two optional dates are independent fields. Nothing here checks that the
    ''' start precedes the end or combines them into one effective state.
    ''' </summary>
    Private enabledField As Boolean
    
    ''' <summary>
    ''' Because IsNullable is set, a Nothing value is written as an empty element marked
    ''' xsi:nil="true" rather than left out. Such an element reads back as Nothing.
    ''' </summary>
    Private enabledStartDateField As System.Nullable(Of Date)
    
    Private enabledEndDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' This is a plain Date, so a missing element leaves Date.MinValue, which cannot be told apart
    ''' from a real minimum date.
    ''' </summary>
    Private modifiedDateField As Date
    
    ''' <summary>
    ''' ResourceTypeID is an enum, so the serializer writes the member's name as text. An incoming
    ''' name that matches no member makes deserialization throw.
    ''' </summary>
    Private resourceTypeIDField As ResourceType
    
    ''' <summary>
    ''' ResourceSetID is a plain integer, so an item without one reads as 0.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    Private cultureCodeField As String
    
    ''' <summary>
    ''' Nullable with IsNullable set, so an item with no group round-trips as xsi:nil instead of
    ''' being turned into group 0.
    ''' </summary>
    Private resourceGroupIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' DropDownValues is a single string. Any splitting into separate options happens outside this
    ''' class.
    ''' </summary>
    Private dropDownValuesField As String
    
    '''<remarks/>
    Public Property ResourceName() As String
        Get
            Return Me.resourceNameField
        End Get
        Set
            Me.resourceNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property InvariantValue() As String
        Get
            Return Me.invariantValueField
        End Get
        Set
            Me.invariantValueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Enabled() As Boolean
        Get
            Return Me.enabledField
        End Get
        Set
            Me.enabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property EnabledStartDate() As System.Nullable(Of Date)
        Get
            Return Me.enabledStartDateField
        End Get
        Set
            Me.enabledStartDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property EnabledEndDate() As System.Nullable(Of Date)
        Get
            Return Me.enabledEndDateField
        End Get
        Set
            Me.enabledEndDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ModifiedDate() As Date
        Get
            Return Me.modifiedDateField
        End Get
        Set
            Me.modifiedDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ResourceTypeID() As ResourceType
        Get
            Return Me.resourceTypeIDField
        End Get
        Set
            Me.resourceTypeIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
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
    Public Property ResourceGroupID() As System.Nullable(Of Integer)
        Get
            Return Me.resourceGroupIDField
        End Get
        Set
            Me.resourceGroupIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DropDownValues() As String
        Get
            Return Me.dropDownValuesField
        End Get
        Set
            Me.dropDownValuesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ResourceBanner
    Inherits ResourceItem
    
    ''' <summary>
    ''' ResourceBanner adds presentation fields to everything in ResourceItem. When it sits in a
    ''' ResourceItem slot, it is written with xsi:type="ResourceBanner".
    ''' </summary>
    Private titleField As String
    
    ''' <summary>
    ''' Declared on ResourceBanner only. ResourceItem has Comment but no Description, so this hides
    ''' no base member.
    ''' </summary>
    Private descriptionField As String
    
    ''' <summary>
    ''' The image travels as Base64 text inside the XML. It is not decoded or size-checked here.
    ''' Base64 turns every 3 bytes into 4 characters, so a 3,000-byte image becomes a
    ''' 4,000-character element.
    ''' </summary>
    Private bannerImageBase64Field As String
    
    Private bannerHoverTextField As String
    
    Private bannerUrlField As String
    
    ''' <summary>
    ''' BannerClickEvent and BannerType are enum fields with the same names as their types. As with
    ''' ResourceTypeID, only member names the enums define can be read back.
    ''' </summary>
    Private bannerClickEventField As BannerClickEvent
    
    Private bannerTypeField As BannerType
    
    ''' <summary>
    ''' Each entry is written as a string child element. Nothing here links the entries to
    ''' ResourceDataSet objects.
    ''' </summary>
    Private associatedDataSetsField() As String
    
    '''<remarks/>
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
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
    Public Property BannerImageBase64() As String
        Get
            Return Me.bannerImageBase64Field
        End Get
        Set
            Me.bannerImageBase64Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BannerHoverText() As String
        Get
            Return Me.bannerHoverTextField
        End Get
        Set
            Me.bannerHoverTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BannerUrl() As String
        Get
            Return Me.bannerUrlField
        End Get
        Set
            Me.bannerUrlField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BannerClickEvent() As BannerClickEvent
        Get
            Return Me.bannerClickEventField
        End Get
        Set
            Me.bannerClickEventField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BannerType() As BannerType
        Get
            Return Me.bannerTypeField
        End Get
        Set
            Me.bannerTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AssociatedDataSets() As String()
        Get
            Return Me.associatedDataSetsField
        End Get
        Set
            Me.associatedDataSetsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ResourceCarousel
    Inherits ResourceItem
    
    ''' <summary>
    ''' Slides are plain strings. Nothing serializes as no element at all, while an empty array
    ''' serializes as an empty wrapper.
    ''' </summary>
    Private carouselSlidesField() As String
    
    ''' <summary>
    ''' CarouselType is an enum and follows the same name-matching rule as the other enum fields on
    ''' reading.
    ''' </summary>
    Private carouselTypeField As CarouselType
    
    '''<remarks/>
    Public Property CarouselSlides() As String()
        Get
            Return Me.carouselSlidesField
        End Get
        Set
            Me.carouselSlidesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CarouselType() As CarouselType
        Get
            Return Me.carouselTypeField
        End Get
        Set
            Me.carouselTypeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ResourceWidget
    Inherits ResourceItem
    
    ''' <summary>
    ''' Html, Javascript and Css are stored as raw text. When written, the serializer escapes
    ''' characters such as &lt; and &amp; so the markup does not break the enclosing XML. Nothing
    ''' here checks or runs the content.
    ''' </summary>
    Private htmlField As String
    
    Private javascriptField As String
    
    Private cssField As String
    
    '''<remarks/>
    Public Property Html() As String
        Get
            Return Me.htmlField
        End Get
        Set
            Me.htmlField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Javascript() As String
        Get
            Return Me.javascriptField
        End Get
        Set
            Me.javascriptField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Css() As String
        Get
            Return Me.cssField
        End Get
        Set
            Me.cssField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ResourceDataSet
    Inherits ResourceItem
    
    ''' <summary>
    ''' DataSetType is free text rather than an enum, so unknown values pass through without error.
    ''' </summary>
    Private dataSetTypeField As String
    
    ''' <summary>
    ''' Holds values as strings only. A null array and an empty array serialize differently, so
    ''' callers reading it should handle both.
    ''' </summary>
    Private dataSetValuesField() As String
    
    '''<remarks/>
    Public Property DataSetType() As String
        Get
            Return Me.dataSetTypeField
        End Get
        Set
            Me.dataSetTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DataSetValues() As String()
        Get
            Return Me.dataSetValuesField
        End Get
        Set
            Me.dataSetValuesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ResourceSubscription
    
    ''' <summary>
    ''' SubscriptionKey is an ordinary string, stored and serialized as given.
    ''' </summary>
    Private subscriptionKeyField As String
    
    Private environmentCodeField As String
    
    ''' <summary>
    ''' Version is text, so ordering versions needs parsing elsewhere. A plain string compare puts
    ''' "10" before "9".
    ''' </summary>
    Private versionField As String
    
    ''' <summary>
    ''' ReleaseDate is non-nullable, so an absent element leaves Date.MinValue.
    ''' </summary>
    Private releaseDateField As Date
    
    Private classNameField As String
    
    ''' <summary>
    ''' This field backs the bracketed [Namespace] property. The brackets are needed only because
    ''' Namespace is a Visual Basic keyword; the element is still named Namespace.
    ''' </summary>
    Private namespaceField As String
    
    '''<remarks/>
    Public Property SubscriptionKey() As String
        Get
            Return Me.subscriptionKeyField
        End Get
        Set
            Me.subscriptionKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EnvironmentCode() As String
        Get
            Return Me.environmentCodeField
        End Get
        Set
            Me.environmentCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReleaseDate() As Date
        Get
            Return Me.releaseDateField
        End Get
        Set
            Me.releaseDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClassName() As String
        Get
            Return Me.classNameField
        End Get
        Set
            Me.classNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Namespace]() As String
        Get
            Return Me.namespaceField
        End Get
        Set
            Me.namespaceField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ResourceSubscriptionUpdate
    
    ''' <summary>
    ''' Either member may be Nothing, and in that case its element is left out of the XML.
    ''' </summary>
    Private subscriptionField As ResourceSubscription
    
    ''' <summary>
    ''' Each CultureCodeItem carries its own ResourceItems array, so an update forms a two-level
    ''' tree: cultures, then the items within each culture.
    ''' </summary>
    Private cultureCodeItemsField() As CultureCodeItem
    
    '''<remarks/>
    Public Property Subscription() As ResourceSubscription
        Get
            Return Me.subscriptionField
        End Get
        Set
            Me.subscriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CultureCodeItems() As CultureCodeItem()
        Get
            Return Me.cultureCodeItemsField
        End Get
        Set
            Me.cultureCodeItemsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ResourceSet
    
    ''' <summary>
    ''' ResourceSetID is the same integer that ResourceItem, ResourceSetCulture,
    ''' ResourceSetEnvironment and ResourceGroup each carry. Nothing in these classes enforces that
    ''' the values match.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    Private descriptionField As String
    
    Private classNameField As String
    
    Private namespaceField As String
    
    Private subscriptionKeyField As String
    
    ''' <summary>
    ''' IsDeleted is only a stored flag. Setting it changes this object's value and removes nothing.
    ''' </summary>
    Private isDeletedField As Boolean
    
    ''' <summary>
    ''' Unlike the Date fields elsewhere, ModifiedDate here is a DateTimeOffset, which keeps the UTC
    ''' offset alongside the time.
    ''' </summary>
    Private modifiedDateField As DateTimeOffset
    
    '''<remarks/>
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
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
    Public Property ClassName() As String
        Get
            Return Me.classNameField
        End Get
        Set
            Me.classNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Namespace]() As String
        Get
            Return Me.namespaceField
        End Get
        Set
            Me.namespaceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubscriptionKey() As String
        Get
            Return Me.subscriptionKeyField
        End Get
        Set
            Me.subscriptionKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IsDeleted() As Boolean
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ModifiedDate() As DateTimeOffset
        Get
            Return Me.modifiedDateField
        End Get
        Set
            Me.modifiedDateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ResourceSetCulture
    
    ''' <summary>
    ''' Pairs a ResourceSetID with a CultureCode. Nothing here enforces that the pair is unique.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    Private cultureCodeField As String
    
    Private descriptionField As String
    
    '''<remarks/>
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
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
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ResourceSetEnvironment
    
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' EnvironmentCode is free text with the same form as ResourceSubscription.EnvironmentCode. No
    ''' comparison between the two happens here.
    ''' </summary>
    Private environmentCodeField As String
    
    Private descriptionField As String
    
    Private versionField As String
    
    ''' <summary>
    ''' ScheduledVersion is text and its date is optional. Nothing requires the date when a
    ''' scheduled version is present, or the reverse.
    ''' </summary>
    Private scheduledVersionField As String
    
    Private scheduledVersionDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' ModifiedDate is Nullable(Of Date) here, while ResourceItem uses a plain Date and ResourceSet
    ''' a DateTimeOffset. Code moving values between them must convert types and handle Nothing.
    ''' </summary>
    Private modifiedDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' ModifiedBy is plain text with no format rule, so it stays Nothing when the element is
    ''' absent.
    ''' </summary>
    Private modifiedByField As String
    
    '''<remarks/>
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EnvironmentCode() As String
        Get
            Return Me.environmentCodeField
        End Get
        Set
            Me.environmentCodeField = value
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
    Public Property Version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ScheduledVersion() As String
        Get
            Return Me.scheduledVersionField
        End Get
        Set
            Me.scheduledVersionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ScheduledVersionDate() As System.Nullable(Of Date)
        Get
            Return Me.scheduledVersionDateField
        End Get
        Set
            Me.scheduledVersionDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.modifiedDateField
        End Get
        Set
            Me.modifiedDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ModifiedBy() As String
        Get
            Return Me.modifiedByField
        End Get
        Set
            Me.modifiedByField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ResourceGroup
    
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' ResourceGroupID is a plain Integer here but Nullable(Of Integer) on ResourceItem. Mapping an
    ''' item with no group onto this type needs an explicit rule, because this field cannot hold
    ''' Nothing as a distinct value.
    ''' </summary>
    Private resourceGroupIDField As Integer
    
    Private descriptionField As String
    
    '''<remarks/>
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ResourceGroupID() As Integer
        Get
            Return Me.resourceGroupIDField
        End Get
        Set
            Me.resourceGroupIDField = value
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
End Class
