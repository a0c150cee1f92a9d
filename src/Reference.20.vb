' Holds request payloads as plain fields behind get/set properties, which an XML serializer writes
' as elements in the API's namespace. Updates to resource set items start from an abstract base
' that carries the set ID, resource name, culture code and optional replacement values. Most
' derived classes add the fields for one kind of item, and the XmlInclude list on the base lets a
' serializer typed to the base handle the eleven subclasses it names. The other classes cover the
' cultures, environments, groups and releases of a resource set, and the subscriptions and point
' accounts of an item. No member validates or transforms input: each getter returns exactly what
' its setter stored, so empty, zero or missing values go out as set. Every Nullable member is
' marked IsNullable and goes out as a nil element when unset, while unset strings and arrays are
' left out of the XML.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Abstract base for every item-update request below, so callers build one of the subclasses and
''' may pass it wherever this type is expected. A serializer created for this base type throws on an
''' instance whose class is not named in an XmlInclude. With the include, it writes an xsi:type
''' attribute naming the concrete class, which is how the receiver tells the item kinds apart. A new
''' item kind therefore needs both a subclass and a matching XmlInclude line here. Serializable
''' allows runtime serialization of instances, and DebuggerStepThrough makes the debugger step over
''' these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateResourceSetCarouselItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateResourceSetWidgetItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateResourceSetBannerItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateResourceSetDataSetItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateResourceSetDropDownItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateResourceSetIntItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateResourceSetImageItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateResourceSetDateItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateResourceSetBooleanItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateResourceSetDecimalItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateResourceSetTextItemRequest)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public MustInherit Class BaseUpdateResourceSetItemRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Plain Integer rather than Nullable, so it is always written; a request built without setting
    ''' it sends 0 instead of omitting the element.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' Kept separate from NewResourceName, so the current name and a replacement name travel as two
    ''' distinct elements; a Nothing string is left out of the XML.
    ''' </summary>
    Private resourceNameField As String
    
    ''' <summary>
    ''' Sent exactly as given; no format or case check happens here.
    ''' </summary>
    Private cultureCodeField As String
    
    ''' <summary>
    ''' Stays Nothing unless set, in which case no element is written for it.
    ''' </summary>
    Private newResourceNameField As String
    
    ''' <summary>
    ''' Nullable so that "no value" can be expressed for a number. For example, a request that sets
    ''' only NewEnabled still carries a NewResourceGroupID element marked xsi:nil="true".
    ''' </summary>
    Private newResourceGroupIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Plain string with no length or content limit enforced here.
    ''' </summary>
    Private newCommentField As String
    
    ''' <summary>
    ''' Three-state: True, False, or Nothing, which is written as a nil element rather than as
    ''' False.
    ''' </summary>
    Private newEnabledField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Start and end are independent values. Nothing here checks that the start precedes the end,
    ''' or that either date is set when NewEnabled is.
    ''' </summary>
    Private newEnabledStartDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Written as xs:dateTime; the DateTime Kind decides whether a UTC marker, a local offset or no
    ''' zone at all appears in the text.
    ''' </summary>
    Private newEnabledEndDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Like every property in this file, the accessors read and write the backing field directly,
    ''' with no validation, copying or change notification.
    ''' </summary>
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    Public Property ResourceName() As String
        Get
            Return Me.resourceNameField
        End Get
        Set
            Me.resourceNameField = value
        End Set
    End Property
    
    Public Property CultureCode() As String
        Get
            Return Me.cultureCodeField
        End Get
        Set
            Me.cultureCodeField = value
        End Set
    End Property
    
    Public Property NewResourceName() As String
        Get
            Return Me.newResourceNameField
        End Get
        Set
            Me.newResourceNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=true makes the serializer emit an xsi:nil element for Nothing, so the element is
    ''' present even when no value is given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewResourceGroupID() As System.Nullable(Of Integer)
        Get
            Return Me.newResourceGroupIDField
        End Get
        Set
            Me.newResourceGroupIDField = value
        End Set
    End Property
    
    Public Property NewComment() As String
        Get
            Return Me.newCommentField
        End Get
        Set
            Me.newCommentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same nil handling as NewResourceGroupID; a Boolean value is written as lowercase "true" or
    ''' "false".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewEnabled() As System.Nullable(Of Boolean)
        Get
            Return Me.newEnabledField
        End Get
        Set
            Me.newEnabledField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing becomes a nil element, so an unset start date is still visible on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewEnabledStartDate() As System.Nullable(Of Date)
        Get
            Return Me.newEnabledStartDateField
        End Get
        Set
            Me.newEnabledStartDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with NewEnabledStartDate, with the same nil handling and no ordering check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewEnabledEndDate() As System.Nullable(Of Date)
        Get
            Return Me.newEnabledEndDateField
        End Get
        Set
            Me.newEnabledEndDateField = value
        End Set
    End Property
End Class

''' <summary>
''' Carousel item update. The serializer writes the inherited base elements first and then the two
''' members declared here, in declaration order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateResourceSetCarouselItemRequest
    Inherits BaseUpdateResourceSetItemRequest
    
    ''' <summary>
    ''' Nothing leaves the element out, while an empty array writes an empty NewCarouselSlides
    ''' element, so the two states can be told apart. Each entry becomes a child element named
    ''' string.
    ''' </summary>
    Private newCarouselSlidesField() As String
    
    ''' <summary>
    ''' The serializer writes the enum by its member name, not its numeric value, so renaming a
    ''' CarouselType member changes the text sent.
    ''' </summary>
    Private newCarouselTypeField As System.Nullable(Of CarouselType)
    
    Public Property NewCarouselSlides() As String()
        Get
            Return Me.newCarouselSlidesField
        End Get
        Set
            Me.newCarouselSlidesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nil when unset, as with the other Nullable members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewCarouselType() As System.Nullable(Of CarouselType)
        Get
            Return Me.newCarouselTypeField
        End Get
        Set
            Me.newCarouselTypeField = value
        End Set
    End Property
End Class

''' <summary>
''' Widget item update carrying markup, script and style as three separate strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateResourceSetWidgetItemRequest
    Inherits BaseUpdateResourceSetItemRequest
    
    ''' <summary>
    ''' The serializer escapes characters such as &lt; and &amp; when writing, so the markup arrives
    ''' as the same text that was stored.
    ''' </summary>
    Private newHtmlField As String
    
    ''' <summary>
    ''' Any String value, including an empty one, is written as an element; only Nothing is left
    ''' out.
    ''' </summary>
    Private newJavascriptField As String
    
    ''' <summary>
    ''' Stored and sent unchanged, just like NewHtml.
    ''' </summary>
    Private newCssField As String
    
    Public Property NewHtml() As String
        Get
            Return Me.newHtmlField
        End Get
        Set
            Me.newHtmlField = value
        End Set
    End Property
    
    Public Property NewJavascript() As String
        Get
            Return Me.newJavascriptField
        End Get
        Set
            Me.newJavascriptField = value
        End Set
    End Property
    
    Public Property NewCss() As String
        Get
            Return Me.newCssField
        End Get
        Set
            Me.newCssField = value
        End Set
    End Property
End Class

''' <summary>
''' Banner item update. It adds display text, image content, link and behaviour settings, and a list
''' of associated data set names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateResourceSetBannerItemRequest
    Inherits BaseUpdateResourceSetItemRequest
    
    ''' <summary>
    ''' A Nothing title is left out of the XML.
    ''' </summary>
    Private newTitleField As String
    
    Private newDescriptionField As String
    
    ''' <summary>
    ''' Holds the image as text. Nothing here checks that it is valid Base64, and a large image
    ''' makes the request body large by the same amount.
    ''' </summary>
    Private newBannerImageBase64Field As String
    
    Private newBannerHoverTextField As String
    
    ''' <summary>
    ''' Sent as a plain string; nothing here parses or checks it as a URL.
    ''' </summary>
    Private newBannerURLField As String
    
    ''' <summary>
    ''' Written by enum member name; nil when unset.
    ''' </summary>
    Private newBannerClickEventField As System.Nullable(Of BannerClickEvent)
    
    ''' <summary>
    ''' Written by enum member name; nil when unset, independent of NewBannerClickEvent.
    ''' </summary>
    Private newBannerTypeField As System.Nullable(Of BannerType)
    
    ''' <summary>
    ''' Nothing omits the element, while an empty array sends an empty list element.
    ''' </summary>
    Private newAssociatedDataSetsField() As String
    
    Public Property NewTitle() As String
        Get
            Return Me.newTitleField
        End Get
        Set
            Me.newTitleField = value
        End Set
    End Property
    
    Public Property NewDescription() As String
        Get
            Return Me.newDescriptionField
        End Get
        Set
            Me.newDescriptionField = value
        End Set
    End Property
    
    Public Property NewBannerImageBase64() As String
        Get
            Return Me.newBannerImageBase64Field
        End Get
        Set
            Me.newBannerImageBase64Field = value
        End Set
    End Property
    
    Public Property NewBannerHoverText() As String
        Get
            Return Me.newBannerHoverTextField
        End Get
        Set
            Me.newBannerHoverTextField = value
        End Set
    End Property
    
    Public Property NewBannerURL() As String
        Get
            Return Me.newBannerURLField
        End Get
        Set
            Me.newBannerURLField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewBannerClickEvent() As System.Nullable(Of BannerClickEvent)
        Get
            Return Me.newBannerClickEventField
        End Get
        Set
            Me.newBannerClickEventField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewBannerType() As System.Nullable(Of BannerType)
        Get
            Return Me.newBannerTypeField
        End Get
        Set
            Me.newBannerTypeField = value
        End Set
    End Property
    
    Public Property NewAssociatedDataSets() As String()
        Get
            Return Me.newAssociatedDataSetsField
        End Get
        Set
            Me.newAssociatedDataSetsField = value
        End Set
    End Property
End Class

''' <summary>
''' Data set item update made of a type string and a list of values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateResourceSetDataSetItemRequest
    Inherits BaseUpdateResourceSetItemRequest
    
    ''' <summary>
    ''' A free string rather than an enum, so no set of allowed values is checked on this side.
    ''' </summary>
    Private newDataSetTypeField As String
    
    ''' <summary>
    ''' Each entry is written as its own string child element, in array order.
    ''' </summary>
    Private newDataSetValuesField() As String
    
    Public Property NewDataSetType() As String
        Get
            Return Me.newDataSetTypeField
        End Get
        Set
            Me.newDataSetTypeField = value
        End Set
    End Property
    
    Public Property NewDataSetValues() As String()
        Get
            Return Me.newDataSetValuesField
        End Get
        Set
            Me.newDataSetValuesField = value
        End Set
    End Property
End Class

''' <summary>
''' Drop-down item update.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateResourceSetDropDownItemRequest
    Inherits BaseUpdateResourceSetItemRequest
    
    ''' <summary>
    ''' A single string, unlike the arrays used for data set values and carousel slides, so any list
    ''' structure inside it must already be encoded by the caller.
    ''' </summary>
    Private newDropDownValuesField As String
    
    ''' <summary>
    ''' Nothing here checks that this value appears among NewDropDownValues.
    ''' </summary>
    Private newDefaultSelectedValueField As String
    
    Public Property NewDropDownValues() As String
        Get
            Return Me.newDropDownValuesField
        End Get
        Set
            Me.newDropDownValuesField = value
        End Set
    End Property
    
    Public Property NewDefaultSelectedValue() As String
        Get
            Return Me.newDefaultSelectedValueField
        End Get
        Set
            Me.newDefaultSelectedValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Integer item update with one optional value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateResourceSetIntItemRequest
    Inherits BaseUpdateResourceSetItemRequest
    
    ''' <summary>
    ''' Nullable, so the caller can send a nil value instead of 0.
    ''' </summary>
    Private newIntegerValueField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewIntegerValue() As System.Nullable(Of Integer)
        Get
            Return Me.newIntegerValueField
        End Get
        Set
            Me.newIntegerValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds no members, so an image update carries only the base fields. Its xsi:type is the only thing
''' that marks the request as an image update.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateResourceSetImageItemRequest
    Inherits BaseUpdateResourceSetItemRequest
End Class

''' <summary>
''' Date item update with one optional date.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateResourceSetDateItemRequest
    Inherits BaseUpdateResourceSetItemRequest
    
    ''' <summary>
    ''' Nil when Nothing; a set value is written as xs:dateTime, including its time part.
    ''' </summary>
    Private newDateField As System.Nullable(Of Date)
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewDate() As System.Nullable(Of Date)
        Get
            Return Me.newDateField
        End Get
        Set
            Me.newDateField = value
        End Set
    End Property
End Class

''' <summary>
''' Boolean item update.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateResourceSetBooleanItemRequest
    Inherits BaseUpdateResourceSetItemRequest
    
    ''' <summary>
    ''' Three-state, so an unset value is sent as nil rather than as False.
    ''' </summary>
    Private newBooleanValueField As System.Nullable(Of Boolean)
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewBooleanValue() As System.Nullable(Of Boolean)
        Get
            Return Me.newBooleanValueField
        End Get
        Set
            Me.newBooleanValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Decimal item update.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateResourceSetDecimalItemRequest
    Inherits BaseUpdateResourceSetItemRequest
    
    ''' <summary>
    ''' Written in invariant format with a period as the separator, keeping the value's scale; for
    ''' example, 12.50 goes out as "12.50".
    ''' </summary>
    Private newDecimalValueField As System.Nullable(Of Decimal)
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewDecimalValue() As System.Nullable(Of Decimal)
        Get
            Return Me.newDecimalValueField
        End Get
        Set
            Me.newDecimalValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Text item update.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateResourceSetTextItemRequest
    Inherits BaseUpdateResourceSetItemRequest
    
    ''' <summary>
    ''' An empty string is sent as an empty element, while Nothing sends no element at all.
    ''' </summary>
    Private newTextField As String
    
    Public Property NewText() As String
        Get
            Return Me.newTextField
        End Get
        Set
            Me.newTextField = value
        End Set
    End Property
End Class

''' <summary>
''' Derives from ApiRequest directly, not from the item-update base, so it carries only a set ID and
''' a culture code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateResourceSetCultureRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Non-nullable, so 0 is sent when it is left unset.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' Passed through as given; a Nothing value leaves the element out.
    ''' </summary>
    Private cultureCodeField As String
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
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
''' Has the same two members as CreateResourceSetCultureRequest; only the class, and so the
''' serialized type, tells the operations apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteResourceSetCultureRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Always written, with 0 as the unset value.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    Private cultureCodeField As String
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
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
''' The only request here whose ResourceSetID is Nullable; it also carries its own SubscriptionKey
''' and Version strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetResourceSetCulturesRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Sent as a plain element; nothing here checks or masks it.
    ''' </summary>
    Private subscriptionKeyField As String
    
    ''' <summary>
    ''' A free string, with no format check here.
    ''' </summary>
    Private versionField As String
    
    ''' <summary>
    ''' Nullable, unlike the ResourceSetID of every other request here, so it may be left unset and
    ''' is then sent as a nil element.
    ''' </summary>
    Private resourceSetIDField As System.Nullable(Of Integer)
    
    Public Property SubscriptionKey() As String
        Get
            Return Me.subscriptionKeyField
        End Get
        Set
            Me.subscriptionKeyField = value
        End Set
    End Property
    
    Public Property Version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ResourceSetID() As System.Nullable(Of Integer)
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Identifies an item and supplies its full list of Subscription entries in a single request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class SetItemSubscriptionRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' ItemCode and ItemID are two independent ways to name the item; nothing here requires one or
    ''' forbids sending both.
    ''' </summary>
    Private itemCodeField As String
    
    ''' <summary>
    ''' Nil when unset, so a request naming the item only by ItemCode still carries an ItemID
    ''' element.
    ''' </summary>
    Private itemIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Nothing omits the element, while an empty array writes an empty one; the two are therefore
    ''' distinct requests on the wire.
    ''' </summary>
    Private subscriptionsField() As Subscription
    
    Public Property ItemCode() As String
        Get
            Return Me.itemCodeField
        End Get
        Set
            Me.itemCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ItemID() As System.Nullable(Of Integer)
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
    
    Public Property Subscriptions() As Subscription()
        Get
            Return Me.subscriptionsField
        End Get
        Set
            Me.subscriptionsField = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as SetItemSubscriptionRequest, but the list holds PointAccount entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class SetItemPointAccountRequest
    Inherits ApiRequest
    
    Private itemCodeField As String
    
    ''' <summary>
    ''' Nullable item number, sent as nil when the item is named only by ItemCode.
    ''' </summary>
    Private itemIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Serialized in array order; Nothing and an empty array produce different XML.
    ''' </summary>
    Private pointAccountsField() As PointAccount
    
    Public Property ItemCode() As String
        Get
            Return Me.itemCodeField
        End Get
        Set
            Me.itemCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ItemID() As System.Nullable(Of Integer)
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
    
    Public Property PointAccounts() As PointAccount()
        Get
            Return Me.pointAccountsField
        End Get
        Set
            Me.pointAccountsField = value
        End Set
    End Property
End Class

''' <summary>
''' Creates an environment of a resource set with its code, description, current version and an
''' optional scheduled version.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateResourceSetEnvironmentRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Always written, with 0 as the unset value.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' Sent unchanged; no format or uniqueness check happens here.
    ''' </summary>
    Private environmentCodeField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' A free string, with no check that it matches any existing release.
    ''' </summary>
    Private versionField As String
    
    ''' <summary>
    ''' Independent of ScheduledVersionDate; nothing here requires both to be set together.
    ''' </summary>
    Private scheduledVersionField As String
    
    ''' <summary>
    ''' Nil when unset; a set value is written as xs:dateTime.
    ''' </summary>
    Private scheduledVersionDateField As System.Nullable(Of Date)
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    Public Property EnvironmentCode() As String
        Get
            Return Me.environmentCodeField
        End Get
        Set
            Me.environmentCodeField = value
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
    
    Public Property Version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    Public Property ScheduledVersion() As String
        Get
            Return Me.scheduledVersionField
        End Get
        Set
            Me.scheduledVersionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ScheduledVersionDate() As System.Nullable(Of Date)
        Get
            Return Me.scheduledVersionDateField
        End Get
        Set
            Me.scheduledVersionDateField = value
        End Set
    End Property
End Class

''' <summary>
''' Names an environment by set ID and environment code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteResourceSetEnvironmentRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Always written, with 0 as the unset value.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    Private environmentCodeField As String
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    Public Property EnvironmentCode() As String
        Get
            Return Me.environmentCodeField
        End Get
        Set
            Me.environmentCodeField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries only the set ID, which is always written, even when it is 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetResourceSetEnvironmentsRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Non-nullable, unlike GetResourceSetCulturesRequest.ResourceSetID.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Names an environment by its current code and carries optional replacements, each held in a New*
''' member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateResourceSetEnvironmentRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Always written, with 0 as the unset value.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' Current code, sent separately from NewEnvironmentCode, so a rename carries both.
    ''' </summary>
    Private environmentCodeField As String
    
    ''' <summary>
    ''' Left out of the XML when Nothing.
    ''' </summary>
    Private newEnvironmentCodeField As String
    
    Private newDescriptionField As String
    
    ''' <summary>
    ''' Plain string with no format check here.
    ''' </summary>
    Private newVersionField As String
    
    Private newScheduledVersionField As String
    
    ''' <summary>
    ''' Nil when unset, paired with NewScheduledVersion without any check that both are set.
    ''' </summary>
    Private newScheduledVersionDateField As System.Nullable(Of Date)
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    Public Property EnvironmentCode() As String
        Get
            Return Me.environmentCodeField
        End Get
        Set
            Me.environmentCodeField = value
        End Set
    End Property
    
    Public Property NewEnvironmentCode() As String
        Get
            Return Me.newEnvironmentCodeField
        End Get
        Set
            Me.newEnvironmentCodeField = value
        End Set
    End Property
    
    Public Property NewDescription() As String
        Get
            Return Me.newDescriptionField
        End Get
        Set
            Me.newDescriptionField = value
        End Set
    End Property
    
    Public Property NewVersion() As String
        Get
            Return Me.newVersionField
        End Get
        Set
            Me.newVersionField = value
        End Set
    End Property
    
    Public Property NewScheduledVersion() As String
        Get
            Return Me.newScheduledVersionField
        End Get
        Set
            Me.newScheduledVersionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewScheduledVersionDate() As System.Nullable(Of Date)
        Get
            Return Me.newScheduledVersionDateField
        End Get
        Set
            Me.newScheduledVersionDateField = value
        End Set
    End Property
End Class

''' <summary>
''' Creates a group in a resource set, carrying only a description.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateResourceSetGroupRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Always written, with 0 as the unset value.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    Private descriptionField As String
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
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
''' Names a group by set ID and group ID, plus a flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteResourceSetGroupRequest
    Inherits ApiRequest
    
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' Non-nullable, so an unset group ID goes out as 0.
    ''' </summary>
    Private resourceGroupIDField As Integer
    
    ''' <summary>
    ''' Plain Boolean, so the flag is always sent and defaults to False when not set.
    ''' </summary>
    Private deleteResourcesField As Boolean
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    Public Property ResourceGroupID() As Integer
        Get
            Return Me.resourceGroupIDField
        End Get
        Set
            Me.resourceGroupIDField = value
        End Set
    End Property
    
    Public Property DeleteResources() As Boolean
        Get
            Return Me.deleteResourcesField
        End Get
        Set
            Me.deleteResourcesField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries only the set ID.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetResourceSetGroupsRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Always written, with 0 as the unset value.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Names a group by set ID and group ID and carries a replacement description.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateResourceSetGroupRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Always written, with 0 as the unset value.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' Non-nullable, like the group ID in DeleteResourceSetGroupRequest.
    ''' </summary>
    Private resourceGroupIDField As Integer
    
    ''' <summary>
    ''' Left out of the XML when Nothing.
    ''' </summary>
    Private newDescriptionField As String
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    Public Property ResourceGroupID() As Integer
        Get
            Return Me.resourceGroupIDField
        End Get
        Set
            Me.resourceGroupIDField = value
        End Set
    End Property
    
    Public Property NewDescription() As String
        Get
            Return Me.newDescriptionField
        End Get
        Set
            Me.newDescriptionField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries only the set ID; no version string is part of this request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateReleaseRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Always written, with 0 as the unset value.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Names a release by set ID and version string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteReleaseRequest
    Inherits ApiRequest
    
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' A free string, with no format check here.
    ''' </summary>
    Private versionField As String
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    Public Property Version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries only the set ID.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetReleasesRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Always written, with 0 as the unset value.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a release version with a target environment of the same resource set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeployReleaseRequest
    Inherits ApiRequest
    
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' Sent unchanged, with no check against existing environment codes here.
    ''' </summary>
    Private environmentCodeField As String
    
    ''' <summary>
    ''' A free string; nothing here checks that it matches an existing release.
    ''' </summary>
    Private versionField As String
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    Public Property EnvironmentCode() As String
        Get
            Return Me.environmentCodeField
        End Get
        Set
            Me.environmentCodeField = value
        End Set
    End Property
    
    Public Property Version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries only the set ID and names no version or environment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class RevertToRecentReleaseRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Always written, with 0 as the unset value.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
End Class
