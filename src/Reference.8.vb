' Defines plain data carriers for an XML web service: the response classes derive from ApiResponse
' and add result fields, while the request and detail classes hold values the caller fills in
' before a call. No property checks or transforms its input; each getter returns its private
' backing field and each setter stores the given value unchanged. XmlSerializer maps each public
' property to an XML element named after the property, in the namespace set by the class's
' XmlTypeAttribute. Properties marked IsNullable:=true are written as nil elements when empty,
' while unmarked reference-type properties that hold Nothing are left out of the XML. None of the
' types keep shared state or require any order of calls.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Serializable allows runtime serialization. XmlType places the type in the service's XML
''' namespace, so the element names must match what the service expects. DebuggerStepThrough makes
''' the debugger step over these members. The class adds no members, so a delete call's outcome can
''' only be read from what it inherits from ApiResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteResourceSetEnvironmentResponse
    Inherits ApiResponse
    
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetResourceSetEnvironmentsResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Starts as Nothing and stays Nothing until it is set or filled by deserialization, so check
    ''' for Nothing before looping over it.
    ''' </summary>
    Private environmentsField() As ResourceSetEnvironment
    
    ''' <summary>
    ''' The setter stores the array reference it receives, not a copy. Changes the caller later
    ''' makes to that array also show through this property.
    ''' </summary>
    Public Property Environments() As ResourceSetEnvironment()
        Get
            Return Me.environmentsField
        End Get
        Set
            Me.environmentsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateResourceSetEnvironmentResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' This is a plain Integer, so when the element is absent the value stays 0. A missing ID and a
    ''' real 0 look the same here.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' The string fields below have no IsNullable mark, so a field left as Nothing is dropped from
    ''' the XML instead of being written as a nil element.
    ''' </summary>
    Private environmentCodeField As String
    
    Private descriptionField As String
    
    Private versionField As String
    
    Private scheduledVersionField As String
    
    ''' <summary>
    ''' Nullable so the absence of a scheduled date can be told apart from a real date. Check
    ''' HasValue before reading Value, because Value throws when it is empty.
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
    
    ''' <summary>
    ''' With IsNullable set, an unset value is written as an explicit nil element. It is not
    ''' replaced by the default Date.
    ''' </summary>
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
''' Also reports the group's two IDs and its text after the create, next to the status fields
''' inherited from ApiResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateResourceSetGroupResponse
    Inherits ApiResponse
    
    Private resourceSetIDField As Integer
    
    Private resourceGroupIDField As Integer
    
    ''' <summary>
    ''' The field and property are named Decription exactly as they stand. The XML element takes the
    ''' property's name, so renaming either one changes the wire name, and the value will no longer
    ''' match the service's element.
    ''' </summary>
    Private decriptionField As String
    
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
    
    ''' <summary>
    ''' The XML element name comes from this property name, so it must stay Decription to round-trip
    ''' with the service.
    ''' </summary>
    Public Property Decription() As String
        Get
            Return Me.decriptionField
        End Get
        Set
            Me.decriptionField = value
        End Set
    End Property
End Class

''' <summary>
''' Like the other delete responses here, it adds nothing, and callers rely on the inherited
''' ApiResponse members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteResourceSetGroupResponse
    Inherits ApiResponse
    
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetResourceSetGroupsResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Holds the returned groups as an array reference. It stays Nothing when nothing has been
    ''' assigned, so callers must check before indexing.
    ''' </summary>
    Private groupsField() As ResourceGroup
    
    Public Property Groups() As ResourceGroup()
        Get
            Return Me.groupsField
        End Get
        Set
            Me.groupsField = value
        End Set
    End Property
End Class

''' <summary>
''' Has the same three members as CreateResourceSetGroupResponse. It is kept as a separate type so
''' each maps to its own XML type name, and a change to one does not carry over to the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateResourceSetGroupResponse
    Inherits ApiResponse
    
    Private resourceSetIDField As Integer
    
    Private resourceGroupIDField As Integer
    
    ''' <summary>
    ''' Keeps the Decription spelling, and its element name depends on it, just as in the create
    ''' response above.
    ''' </summary>
    Private decriptionField As String
    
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
    
    Public Property Decription() As String
        Get
            Return Me.decriptionField
        End Get
        Set
            Me.decriptionField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateReleaseResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Both ID fields are non-nullable Integers and read 0 when the element is missing.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' Date is a value type with no Nullable wrapper, so an absent element leaves Date's default
    ''' (midnight, 1 January of year 1) rather than an empty value.
    ''' </summary>
    Private releaseDateField As Date
    
    ''' <summary>
    ''' Version is a String and holds whatever text arrives. Nothing here parses it or compares it
    ''' as a number.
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
    
    Public Property ReleaseDate() As Date
        Get
            Return Me.releaseDateField
        End Get
        Set
            Me.releaseDateField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteReleaseResponse
    Inherits ApiResponse
    
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetReleasesResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' An array of ResourceSetRelease. Nothing means no array was assigned, so test for it before
    ''' using Length or For Each.
    ''' </summary>
    Private releasesField() As ResourceSetRelease
    
    Public Property Releases() As ResourceSetRelease()
        Get
            Return Me.releasesField
        End Get
        Set
            Me.releasesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeployReleaseResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Carries only the ID and version text. Unlike the create and revert responses, it has no
    ''' release date.
    ''' </summary>
    Private resourceSetIDField As Integer
    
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class RevertToRecentReleaseResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Has the same shape as CreateReleaseResponse but is a distinct type, so each response keeps
    ''' its own XML type name.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' Non-nullable Date, so a missing element gives Date's default value instead of Nothing.
    ''' </summary>
    Private releaseDateField As Date
    
    Private versionField As String
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    Public Property ReleaseDate() As Date
        Get
            Return Me.releaseDateField
        End Get
        Set
            Me.releaseDateField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class ValidateCreditCardTokenResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' The three string fields are independent. Nothing here ties Message or DisplayMessage to the
    ''' value of Success.
    ''' </summary>
    Private authorizationCodeField As String
    
    Private messageField As String
    
    ''' <summary>
    ''' Boolean defaults to False, so a response without this element reads the same as an explicit
    ''' False.
    ''' </summary>
    Private successField As Boolean
    
    Private displayMessageField As String
    
    Public Property AuthorizationCode() As String
        Get
            Return Me.authorizationCodeField
        End Get
        Set
            Me.authorizationCodeField = value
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
    
    ''' <summary>
    ''' Callers that branch on this value should keep in mind that False can also mean the element
    ''' was missing.
    ''' </summary>
    Public Property Success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class ValidateResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Defaults to False when unset, so an absent element cannot be told apart from an explicit
    ''' False.
    ''' </summary>
    Private isValidField As Boolean
    
    Public Property IsValid() As Boolean
        Get
            Return Me.isValidField
        End Get
        Set
            Me.isValidField = value
        End Set
    End Property
End Class

''' <summary>
''' A name/value pair sent to the service. It has no base class, so it is used as a nested element,
''' not as a top-level request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class ParameterRequest
    
    Private parameterNameField As String
    
    ''' <summary>
    ''' Typed as Object, so it can hold any value. XmlSerializer tags an Object member with its
    ''' runtime type, so the value has to be a type the serializer can write, such as a primitive.
    ''' </summary>
    Private valueField As Object
    
    Public Property ParameterName() As String
        Get
            Return Me.parameterNameField
        End Get
        Set
            Me.parameterNameField = value
        End Set
    End Property
    
    Public Property Value() As Object
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' One line of an order request. Each override field left without a value is sent as a nil element,
''' so only the overrides the caller sets carry values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class OrderDetailRequest
    
    Private itemCodeField As String
    
    ''' <summary>
    ''' Nullable Guid, marked IsNullable. When it has no value, a nil element is sent instead of an
    ''' empty Guid.
    ''' </summary>
    Private orderDetailIDField As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' Shares the same nil handling as OrderDetailID. Nothing here checks that it matches the
    ''' OrderDetailID of another line.
    ''' </summary>
    Private parentOrderDetailIDField As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' Decimal, not Nullable, so it is always written. Leaving it unset sends 0. Nothing here
    ''' rejects negative or fractional amounts.
    ''' </summary>
    Private quantityField As Decimal
    
    ''' <summary>
    ''' Marked IsNullable, so Nothing is sent as a nil element. ItemCode has no such mark, so when
    ''' it is Nothing its element is left out.
    ''' </summary>
    Private parentItemCodeField As String
    
    ''' <summary>
    ''' Every EachOverride field below is a Nullable Decimal with the same rule: HasValue False is
    ''' sent as nil, and any value, including 0 or a negative number, is passed on unchanged.
    ''' </summary>
    Private priceEachOverrideField As System.Nullable(Of Decimal)
    
    Private taxableEachOverrideField As System.Nullable(Of Decimal)
    
    Private shippingPriceEachOverrideField As System.Nullable(Of Decimal)
    
    Private businessVolumeEachOverrideField As System.Nullable(Of Decimal)
    
    Private commissionableVolumeEachOverrideField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' The ten OtherNEachOverride fields are separate storage slots with identical handling. They
    ''' differ only in their element names.
    ''' </summary>
    Private other1EachOverrideField As System.Nullable(Of Decimal)
    
    Private other2EachOverrideField As System.Nullable(Of Decimal)
    
    Private other3EachOverrideField As System.Nullable(Of Decimal)
    
    Private other4EachOverrideField As System.Nullable(Of Decimal)
    
    Private other5EachOverrideField As System.Nullable(Of Decimal)
    
    Private other6EachOverrideField As System.Nullable(Of Decimal)
    
    Private other7EachOverrideField As System.Nullable(Of Decimal)
    
    Private other8EachOverrideField As System.Nullable(Of Decimal)
    
    Private other9EachOverrideField As System.Nullable(Of Decimal)
    
    Private other10EachOverrideField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' DescriptionOverride and Reference1 are Strings marked IsNullable, so a Nothing value becomes
    ''' a nil element rather than being left out.
    ''' </summary>
    Private descriptionOverrideField As String
    
    Private reference1Field As String
    
    ''' <summary>
    ''' Holds a reference to a nested options object. It has no IsNullable mark, so when it is
    ''' Nothing the element is left out entirely.
    ''' </summary>
    Private advancedAutoOptionsField As AdvancedAutoOptionsRequest
    
    Public Property ItemCode() As String
        Get
            Return Me.itemCodeField
        End Get
        Set
            Me.itemCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OrderDetailID() As System.Nullable(Of System.Guid)
        Get
            Return Me.orderDetailIDField
        End Get
        Set
            Me.orderDetailIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentOrderDetailID() As System.Nullable(Of System.Guid)
        Get
            Return Me.parentOrderDetailIDField
        End Get
        Set
            Me.parentOrderDetailIDField = value
        End Set
    End Property
    
    Public Property Quantity() As Decimal
        Get
            Return Me.quantityField
        End Get
        Set
            Me.quantityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentItemCode() As String
        Get
            Return Me.parentItemCodeField
        End Get
        Set
            Me.parentItemCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PriceEachOverride() As System.Nullable(Of Decimal)
        Get
            Return Me.priceEachOverrideField
        End Get
        Set
            Me.priceEachOverrideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TaxableEachOverride() As System.Nullable(Of Decimal)
        Get
            Return Me.taxableEachOverrideField
        End Get
        Set
            Me.taxableEachOverrideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ShippingPriceEachOverride() As System.Nullable(Of Decimal)
        Get
            Return Me.shippingPriceEachOverrideField
        End Get
        Set
            Me.shippingPriceEachOverrideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property BusinessVolumeEachOverride() As System.Nullable(Of Decimal)
        Get
            Return Me.businessVolumeEachOverrideField
        End Get
        Set
            Me.businessVolumeEachOverrideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CommissionableVolumeEachOverride() As System.Nullable(Of Decimal)
        Get
            Return Me.commissionableVolumeEachOverrideField
        End Get
        Set
            Me.commissionableVolumeEachOverrideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other1EachOverride() As System.Nullable(Of Decimal)
        Get
            Return Me.other1EachOverrideField
        End Get
        Set
            Me.other1EachOverrideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other2EachOverride() As System.Nullable(Of Decimal)
        Get
            Return Me.other2EachOverrideField
        End Get
        Set
            Me.other2EachOverrideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other3EachOverride() As System.Nullable(Of Decimal)
        Get
            Return Me.other3EachOverrideField
        End Get
        Set
            Me.other3EachOverrideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other4EachOverride() As System.Nullable(Of Decimal)
        Get
            Return Me.other4EachOverrideField
        End Get
        Set
            Me.other4EachOverrideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other5EachOverride() As System.Nullable(Of Decimal)
        Get
            Return Me.other5EachOverrideField
        End Get
        Set
            Me.other5EachOverrideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other6EachOverride() As System.Nullable(Of Decimal)
        Get
            Return Me.other6EachOverrideField
        End Get
        Set
            Me.other6EachOverrideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other7EachOverride() As System.Nullable(Of Decimal)
        Get
            Return Me.other7EachOverrideField
        End Get
        Set
            Me.other7EachOverrideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other8EachOverride() As System.Nullable(Of Decimal)
        Get
            Return Me.other8EachOverrideField
        End Get
        Set
            Me.other8EachOverrideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other9EachOverride() As System.Nullable(Of Decimal)
        Get
            Return Me.other9EachOverrideField
        End Get
        Set
            Me.other9EachOverrideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other10EachOverride() As System.Nullable(Of Decimal)
        Get
            Return Me.other10EachOverrideField
        End Get
        Set
            Me.other10EachOverrideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DescriptionOverride() As String
        Get
            Return Me.descriptionOverrideField
        End Get
        Set
            Me.descriptionOverrideField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Reference1() As String
        Get
            Return Me.reference1Field
        End Get
        Set
            Me.reference1Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter stores the caller's object reference. Changing that object after assigning it
    ''' changes what gets serialized.
    ''' </summary>
    Public Property AdvancedAutoOptions() As AdvancedAutoOptionsRequest
        Get
            Return Me.advancedAutoOptionsField
        End Get
        Set
            Me.advancedAutoOptionsField = value
        End Set
    End Property
End Class

''' <summary>
''' A social-network link given by a numeric ID and a URL string. The URL is stored as given, with
''' no format check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CustomerSocialNetworkRequest
    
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

''' <summary>
''' Has the same two members as CustomerSocialNetworkRequest, but is a separate type so it
''' serializes under its own XML type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CustomerLeadSocialNetworkRequest
    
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
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GroupOrder
    
    ''' <summary>
    ''' OrderID is a plain Integer and reads 0 when unset.
    ''' </summary>
    Private orderIDField As Integer
    
    ''' <summary>
    ''' Nullable and marked IsNullable, so leaving it empty sends a nil element instead of 0.
    ''' Setting 0 sends an actual zero amount.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MaxAmount() As System.Nullable(Of Decimal)
        Get
            Return Me.maxAmountField
        End Get
        Set
            Me.maxAmountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' OrderKey has no IsNullable mark, so when it is Nothing its element is left out.
    ''' </summary>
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
''' One member of a kit. Here Quantity is an Integer, unlike OrderDetailRequest's Decimal Quantity,
''' so it can only hold whole numbers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class KitMember
    
    ''' <summary>
    ''' ItemID and ItemCode are stored separately. Nothing here keeps them consistent with each
    ''' other.
    ''' </summary>
    Private itemIDField As Integer
    
    Private itemCodeField As String
    
    Private quantityField As Integer
    
    Public Property ItemID() As Integer
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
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
    
    Public Property Quantity() As Integer
        Get
            Return Me.quantityField
        End Get
        Set
            Me.quantityField = value
        End Set
    End Property
End Class

''' <summary>
''' A record of one subscription's installed state. Every field except InstalledReleaseDate is a
''' String with no IsNullable mark, so unset fields are left out of the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class ResourceSetSubscriptionCheckIn
    
    Private subscriptionKeyField As String
    
    Private environmentCodeField As String
    
    Private installedVersionField As String
    
    ''' <summary>
    ''' Nullable Date marked IsNullable. With no value it is sent as nil rather than as Date's
    ''' default.
    ''' </summary>
    Private installedReleaseDateField As System.Nullable(Of Date)
    
    Private machineNameField As String
    
    Private hostAssemblyNameField As String
    
    ''' <summary>
    ''' Version fields here are free text. Nothing parses or compares them.
    ''' </summary>
    Private componentVersionField As String
    
    Public Property SubscriptionKey() As String
        Get
            Return Me.subscriptionKeyField
        End Get
        Set
            Me.subscriptionKeyField = value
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
    
    Public Property InstalledVersion() As String
        Get
            Return Me.installedVersionField
        End Get
        Set
            Me.installedVersionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property InstalledReleaseDate() As System.Nullable(Of Date)
        Get
            Return Me.installedReleaseDateField
        End Get
        Set
            Me.installedReleaseDateField = value
        End Set
    End Property
    
    Public Property MachineName() As String
        Get
            Return Me.machineNameField
        End Get
        Set
            Me.machineNameField = value
        End Set
    End Property
    
    Public Property HostAssemblyName() As String
        Get
            Return Me.hostAssemblyNameField
        End Get
        Set
            Me.hostAssemblyNameField = value
        End Set
    End Property
    
    Public Property ComponentVersion() As String
        Get
            Return Me.componentVersionField
        End Get
        Set
            Me.componentVersionField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class Subscription
    
    Private subscriptionIDField As Integer
    
    ''' <summary>
    ''' A signed Integer with no range check, so negative values and 0 are stored and sent as given.
    ''' </summary>
    Private timeAdjustmentDaysField As Integer
    
    Public Property SubscriptionID() As Integer
        Get
            Return Me.subscriptionIDField
        End Get
        Set
            Me.subscriptionIDField = value
        End Set
    End Property
    
    Public Property TimeAdjustmentDays() As Integer
        Get
            Return Me.timeAdjustmentDaysField
        End Get
        Set
            Me.timeAdjustmentDaysField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class PointAccount
    
    Private pointAccountIDField As Integer
    
    ''' <summary>
    ''' A Decimal with no bounds check. Negative values pass through unchanged, and an unset field
    ''' sends 0.
    ''' </summary>
    Private incrementField As Decimal
    
    Public Property PointAccountID() As Integer
        Get
            Return Me.pointAccountIDField
        End Get
        Set
            Me.pointAccountIDField = value
        End Set
    End Property
    
    Public Property Increment() As Decimal
        Get
            Return Me.incrementField
        End Get
        Set
            Me.incrementField = value
        End Set
    End Property
End Class

''' <summary>
''' Unlike the nested detail types above, it inherits ApiRequest, so it also carries whatever
''' members that base class defines.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class ChangeAutoOrderStatusRequest
    Inherits ApiRequest
    
    Private autoOrderIDField As Integer
    
    ''' <summary>
    ''' The enum field starts at the enum's zero value when not set. XmlSerializer writes enum
    ''' values by member name, not by number.
    ''' </summary>
    Private autoOrderStatusField As AutoOrderStatusType
    
    Public Property AutoOrderID() As Integer
        Get
            Return Me.autoOrderIDField
        End Get
        Set
            Me.autoOrderIDField = value
        End Set
    End Property
    
    Public Property AutoOrderStatus() As AutoOrderStatusType
        Get
            Return Me.autoOrderStatusField
        End Get
        Set
            Me.autoOrderStatusField = value
        End Set
    End Property
End Class
