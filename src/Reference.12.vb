' Request message classes for an XML web service, each a set of properties that XmlSerializer
' turns into an XML element in the service's namespace. Every class derives from ApiRequest, so
' the serializer writes whatever members that base declares together with the ones here. A caller
' creates an instance, sets its properties and passes it to the code that sends the call. None of
' the classes holds logic or validation: each getter and setter only reads or writes its backing
' field. Value-type properties are always written, reference-type ones are left out when Nothing,
' and byte arrays travel as base64 text.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XmlType places the class in the service's XML namespace so its elements are qualified with it.
''' DebuggerStepThrough makes the debugger skip the trivial accessors, Serializable allows runtime
''' serialization, and the DesignerCategory makes design tools open the file as code. The same
''' attribute block comes before every class below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class StopSandboxRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' An Integer with no companion Specified flag, so the serializer always emits it; a request
    ''' whose SandboxID was never set sends 0.
    ''' </summary>
    Private sandboxIDField As Integer
    
    Public Property SandboxID() As Integer
        Get
            Return Me.sandboxIDField
        End Get
        Set
            Me.sandboxIDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class SetSessionRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' A string left as Nothing is left out of the XML, while an empty string produces an empty
    ''' element, so the two cases look different to the receiver.
    ''' </summary>
    Private sessionIDField As String
    
    ''' <summary>
    ''' Sent as ordinary element text; the serializer escapes characters such as &lt; and &amp;
    ''' rather than nesting them, so structured content arrives as a single string.
    ''' </summary>
    Private sessionDataField As String
    
    Public Property SessionID() As String
        Get
            Return Me.sessionIDField
        End Get
        Set
            Me.sessionIDField = value
        End Set
    End Property
    
    Public Property SessionData() As String
        Get
            Return Me.sessionDataField
        End Get
        Set
            Me.sessionDataField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds three independent name/data pairs, one for each image size; any pair can be filled or left
''' as Nothing without affecting the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class SetItemImageRequest
    Inherits ApiRequest
    
    Private itemCodeField As String
    
    Private tinyImageNameField As String
    
    ''' <summary>
    ''' Holds the image content itself, not a path; a Nothing array drops the element, while a
    ''' zero-length array writes an empty one.
    ''' </summary>
    Private tinyImageDataField() As Byte
    
    Private smallImageNameField As String
    
    Private smallImageDataField() As Byte
    
    Private largeImageNameField As String
    
    Private largeImageDataField() As Byte
    
    Public Property ItemCode() As String
        Get
            Return Me.itemCodeField
        End Get
        Set
            Me.itemCodeField = value
        End Set
    End Property
    
    Public Property TinyImageName() As String
        Get
            Return Me.tinyImageNameField
        End Get
        Set
            Me.tinyImageNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' base64Binary writes the bytes as base64 text, which turns every 3 bytes into 4 characters,
    ''' so a 30,000-byte image takes about 40,000 characters in the message body.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property TinyImageData() As Byte()
        Get
            Return Me.tinyImageDataField
        End Get
        Set
            Me.tinyImageDataField = value
        End Set
    End Property
    
    Public Property SmallImageName() As String
        Get
            Return Me.smallImageNameField
        End Get
        Set
            Me.smallImageNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same base64 encoding as the tiny image, so the message grows with the combined size
    ''' of all three arrays.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property SmallImageData() As Byte()
        Get
            Return Me.smallImageDataField
        End Get
        Set
            Me.smallImageDataField = value
        End Set
    End Property
    
    Public Property LargeImageName() As String
        Get
            Return Me.largeImageNameField
        End Get
        Set
            Me.largeImageNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Usually the biggest of the three payloads, so it drives the size of the serialized request.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property LargeImageData() As Byte()
        Get
            Return Me.largeImageDataField
        End Get
        Set
            Me.largeImageDataField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a destination Path and Name with raw image bytes; the class does not combine or check
''' them, so separators and extensions are sent exactly as given.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class SetImageFileRequest
    Inherits ApiRequest
    
    Private pathField As String
    
    Private nameField As String
    
    Private imageDataField() As Byte
    
    Public Property Path() As String
        Get
            Return Me.pathField
        End Get
        Set
            Me.pathField = value
        End Set
    End Property
    
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as base64 text like the item image arrays; a Nothing array drops the element
    ''' entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property ImageData() As Byte()
        Get
            Return Me.imageDataField
        End Get
        Set
            Me.imageDataField = value
        End Set
    End Property
End Class

''' <summary>
''' Associates an integer guest id with a list of nested GuestSocialNetworkRequest objects that are
''' serialized inside this request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class SetGuestSocialNetworksRequest
    Inherits ApiRequest
    
    Private guestIDField As Integer
    
    ''' <summary>
    ''' With no XmlArray attributes, the array becomes a GuestSocialNetworks wrapper element with
    ''' one GuestSocialNetworkRequest child per entry; Nothing drops the wrapper, and an empty array
    ''' writes it with no children.
    ''' </summary>
    Private guestSocialNetworksField() As GuestSocialNetworkRequest
    
    Public Property GuestID() As Integer
        Get
            Return Me.guestIDField
        End Get
        Set
            Me.guestIDField = value
        End Set
    End Property
    
    Public Property GuestSocialNetworks() As GuestSocialNetworkRequest()
        Get
            Return Me.guestSocialNetworksField
        End Get
        Set
            Me.guestSocialNetworksField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries one image together with the customer it belongs to and a CustomerSiteImageType selector;
''' CustomerID and CustomerKey are both sent whenever they hold values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class SetCustomerSiteImageRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private imageNameField As String
    
    Private imageDataField() As Byte
    
    ''' <summary>
    ''' An enum is serialized by member name, not number, and with no Specified flag it is always
    ''' sent, so an unset request transmits the enum's default value.
    ''' </summary>
    Private customerSiteImageTypeField As CustomerSiteImageType
    
    ''' <summary>
    ''' Unlike CustomerID, which is always written (as 0 when unset), this key is left out when
    ''' Nothing; nothing in the class makes the caller pick one or the other.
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
    
    Public Property ImageName() As String
        Get
            Return Me.imageNameField
        End Get
        Set
            Me.imageNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property ImageData() As Byte()
        Get
            Return Me.imageDataField
        End Get
        Set
            Me.imageDataField = value
        End Set
    End Property
    
    Public Property CustomerSiteImageType() As CustomerSiteImageType
        Get
            Return Me.customerSiteImageTypeField
        End Get
        Set
            Me.customerSiteImageTypeField = value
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
''' Sends one placement preference for a customer; the enum and the integer id are always present in
''' the XML, and only the key can be absent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class SetBinaryPreferenceRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Uses the same BinaryPlacementType enum as PlaceBinaryNodeRequest, so both requests share one
    ''' set of allowed member names.
    ''' </summary>
    Private placementTypeField As BinaryPlacementType
    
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

''' <summary>
''' Message and Phone are plain strings with no length or format checks here, so any limits are
''' enforced only by the receiver.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class SendSmsRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private messageField As String
    
    ''' <summary>
    ''' Sent exactly as typed; no digits are stripped and no prefix is added before serialization.
    ''' </summary>
    Private phoneField As String
    
    Private customerKeyField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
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
    
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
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
''' Targets one party id and a list of guest ids to remove in a single call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class RemovePartyGuestsRequest
    Inherits ApiRequest
    
    Private partyIDField As Integer
    
    ''' <summary>
    ''' Written as a GuestIDs wrapper element holding one int child per entry; duplicates and order
    ''' are kept as given, and Nothing drops the wrapper.
    ''' </summary>
    Private guestIDsField() As Integer
    
    Public Property PartyID() As Integer
        Get
            Return Me.partyIDField
        End Get
        Set
            Me.partyIDField = value
        End Set
    End Property
    
    Public Property GuestIDs() As Integer()
        Get
            Return Me.guestIDsField
        End Get
        Set
            Me.guestIDsField = value
        End Set
    End Property
End Class

''' <summary>
''' Has the same shape as StopSandboxRequest, one always-sent integer id, so the two differ on the
''' wire only by their element name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class RefreshSandboxRequest
    Inherits ApiRequest
    
    Private sandboxIDField As Integer
    
    Public Property SandboxID() As Integer
        Get
            Return Me.sandboxIDField
        End Get
        Set
            Me.sandboxIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Moves one customer under a new sponsor; both sides can be named by an integer id, which is
''' always sent, or by a string key, which is sent only when set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class PlaceUniLevelNodeRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private toSponsorIDField As Integer
    
    Private reasonField As String
    
    ''' <summary>
    ''' Despite its name, a plain Integer with no Specified companion, so it is always serialized;
    ''' leaving it unset sends 0 rather than leaving the element out.
    ''' </summary>
    Private optionalPlacementField As Integer
    
    ''' <summary>
    ''' A Boolean is always written, as true or false; if never set it sends false.
    ''' </summary>
    Private optionalFindAvailableField As Boolean
    
    ''' <summary>
    ''' Another always-sent Integer, so an unset value reaches the receiver as 0, indistinguishable
    ''' from an explicit 0.
    ''' </summary>
    Private optionalUnilevelBuildTypeIDField As Integer
    
    Private customerKeyField As String
    
    ''' <summary>
    ''' Sent only when not Nothing, which lets a caller leave the sponsor key out and rely on
    ''' ToSponsorID instead.
    ''' </summary>
    Private toSponsorKeyField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property ToSponsorID() As Integer
        Get
            Return Me.toSponsorIDField
        End Get
        Set
            Me.toSponsorIDField = value
        End Set
    End Property
    
    Public Property Reason() As String
        Get
            Return Me.reasonField
        End Get
        Set
            Me.reasonField = value
        End Set
    End Property
    
    Public Property OptionalPlacement() As Integer
        Get
            Return Me.optionalPlacementField
        End Get
        Set
            Me.optionalPlacementField = value
        End Set
    End Property
    
    Public Property OptionalFindAvailable() As Boolean
        Get
            Return Me.optionalFindAvailableField
        End Get
        Set
            Me.optionalFindAvailableField = value
        End Set
    End Property
    
    Public Property OptionalUnilevelBuildTypeID() As Integer
        Get
            Return Me.optionalUnilevelBuildTypeIDField
        End Get
        Set
            Me.optionalUnilevelBuildTypeIDField = value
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
    
    Public Property ToSponsorKey() As String
        Get
            Return Me.toSponsorKeyField
        End Get
        Set
            Me.toSponsorKeyField = value
        End Set
    End Property
End Class

''' <summary>
''' The properties are declared in a different order here (key right after each id) than in
''' PlaceBinaryNodeRequest; XmlSerializer writes elements in the order it reflects them, so
''' reordering these declarations can change the element order on the wire.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class PlaceStackNodeRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private customerKeyField As String
    
    ''' <summary>
    ''' Always serialized; an unset parent id goes out as 0.
    ''' </summary>
    Private toParentIDField As Integer
    
    Private toParentKeyField As String
    
    Private reasonField As String
    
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
    
    Public Property ToParentID() As Integer
        Get
            Return Me.toParentIDField
        End Get
        Set
            Me.toParentIDField = value
        End Set
    End Property
    
    Public Property ToParentKey() As String
        Get
            Return Me.toParentKeyField
        End Get
        Set
            Me.toParentKeyField = value
        End Set
    End Property
    
    Public Property Reason() As String
        Get
            Return Me.reasonField
        End Get
        Set
            Me.reasonField = value
        End Set
    End Property
End Class

''' <summary>
''' Combines a target parent, a BinaryPlacementType and an optional reason; as in the other
''' placement requests, the integer ids are always written and the keys only when set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class PlaceBinaryNodeRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private toParentIDField As Integer
    
    ''' <summary>
    ''' Always written by member name; there is no way to leave the placement type out of the XML.
    ''' </summary>
    Private placementTypeField As BinaryPlacementType
    
    Private reasonField As String
    
    Private customerKeyField As String
    
    Private toParentKeyField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property ToParentID() As Integer
        Get
            Return Me.toParentIDField
        End Get
        Set
            Me.toParentIDField = value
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
    
    Public Property Reason() As String
        Get
            Return Me.reasonField
        End Get
        Set
            Me.reasonField = value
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
    
    Public Property ToParentKey() As String
        Get
            Return Me.toParentKeyField
        End Get
        Set
            Me.toParentKeyField = value
        End Set
    End Property
End Class

''' <summary>
''' The only request in this group where the customer id is nullable, so the caller can leave the id
''' empty and send only a phone number or key.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class OptOutSmsRequest
    Inherits ApiRequest
    
    Private customerIDField As System.Nullable(Of Integer)
    
    Private phoneNumberField As String
    
    Private customerKeyField As String
    
    ''' <summary>
    ''' IsNullable:=true turns Nothing into an empty element marked xsi:nil="true" instead of
    ''' dropping it, so the receiver sees an explicit absence; a value such as 42 is written as 42.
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
    
    Public Property PhoneNumber() As String
        Get
            Return Me.phoneNumberField
        End Get
        Set
            Me.phoneNumberField = value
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
''' Carries a single email string; Nothing leaves the request body with only the ApiRequest members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class OptOutEmailRequest
    Inherits ApiRequest
    
    Private emailField As String
    
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
End Class

''' <summary>
''' Names one mail item and the folder to move it into; all three integers are always sent, so an
''' unset folder id goes out as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class MoveEmailRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private mailIDField As Integer
    
    Private toMailFolderIDField As Integer
    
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
    
    Public Property ToMailFolderID() As Integer
        Get
            Return Me.toMailFolderIDField
        End Get
        Set
            Me.toMailFolderIDField = value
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
''' Carries a login name and password along with an integer id and a key; every value set is written
''' as element text, and the id is sent as 0 when unset.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class LoginCustomerRequest
    Inherits ApiRequest
    
    Private loginNameField As String
    
    Private passwordField As String
    
    Private customerIDField As Integer
    
    Private customerKeyField As String
    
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
''' Declares no members of its own, so its serialized body holds only what ApiRequest contributes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetWarehousesRequest
    Inherits ApiRequest
End Class

''' <summary>
''' Mixes an always-sent PeriodType with a nullable PeriodID and CustomerID, so a caller can send a
''' period type while marking the period or customer explicitly empty.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetVolumesRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' A plain Integer that is always written, even when the nullable fields beside it are sent as
    ''' nil.
    ''' </summary>
    Private periodTypeField As Integer
    
    Private periodIDField As System.Nullable(Of Integer)
    
    Private customerIDField As System.Nullable(Of Integer)
    
    Private customerKeyField As String
    
    Public Property PeriodType() As Integer
        Get
            Return Me.periodTypeField
        End Get
        Set
            Me.periodTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' When Nothing, written as an xsi:nil element rather than left out, so leaving the period
    ''' unset is distinct from sending period 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PeriodID() As System.Nullable(Of Integer)
        Get
            Return Me.periodIDField
        End Get
        Set
            Me.periodIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same nil handling as PeriodID; if CustomerKey is also Nothing, the key element is
    ''' left out while this one still appears as nil.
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
End Class
