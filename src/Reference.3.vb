' Defines plain data classes that the XML serializer maps to and from the service's SOAP messages.
' They cover commission bonuses, qualification overrides, party addresses, per-currency order
' totals, kit members with their items, and guest social network links. Each class keeps one
' private field per public property, and each accessor only reads or writes that field, with no
' validation or derived values. KitMemberResponse is the only class here that holds other classes
' from this set, as an array of KitMemberItemResponse. When a message omits an element, a
' value-type property stays at its default (0, False or Date.MinValue), so callers cannot tell a
' missing element from a real zero.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The namespace in XmlTypeAttribute qualifies this type's elements, so it must match what the
''' service sends or they will not bind; every class here carries the same attribute set.
''' SerializableAttribute lets binary formatters copy the private fields directly, bypassing the
''' properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CommissionBonusResponse
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Decimal keeps currency amounts exact in base ten, so 0.10 plus 0.20 is exactly 0.30; an
    ''' absent element leaves it at 0.
    ''' </summary>
    Private amountField As Decimal
    
    ''' <summary>
    ''' Integer with no Nullable wrapper, so a missing BonusID reads as 0, not as no value.
    ''' </summary>
    Private bonusIDField As Integer
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    
    Public Property BonusID() As Integer
        Get
            Return Me.bonusIDField
        End Get
        Set
            Me.bonusIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Only PeriodType, StartPeriodID and EndPeriodID can carry an explicit no-value; every other
''' member falls back to its type default when absent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetQualificationOverrideResponse
    
    Private customerIDField As Integer
    
    Private overrideIDField As Integer
    
    ''' <summary>
    ''' Defaults to False when the element is missing, which looks the same as an explicit False.
    ''' </summary>
    Private qualifiesField As Boolean
    
    ''' <summary>
    ''' The three period fields use Nullable(Of Integer) so an unset period stays Nothing instead of
    ''' collapsing to 0.
    ''' </summary>
    Private periodTypeField As System.Nullable(Of Integer)
    
    Private startPeriodIDField As System.Nullable(Of Integer)
    
    Private endPeriodIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' A missing element leaves Date.MinValue here, so compare against it before treating the value
    ''' as a real modification time.
    ''' </summary>
    Private modifiedDateField As Date
    
    Private modifiedByField As String
    
    Private amountField As Decimal
    
    ''' <summary>
    ''' String properties without IsNullable are left out of the XML when Nothing, rather than
    ''' written as nil.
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
    
    Public Property OverrideID() As Integer
        Get
            Return Me.overrideIDField
        End Get
        Set
            Me.overrideIDField = value
        End Set
    End Property
    
    Public Property Qualifies() As Boolean
        Get
            Return Me.qualifiesField
        End Get
        Set
            Me.qualifiesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable makes the serializer write Nothing as an empty element marked xsi:nil instead of
    ''' dropping it, and read a nil element back as Nothing. For example, with StartPeriodID = 5 and
    ''' EndPeriodID = Nothing, the message carries 5 and a nil EndPeriodID.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PeriodType() As System.Nullable(Of Integer)
        Get
            Return Me.periodTypeField
        End Get
        Set
            Me.periodTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same nil handling as PeriodType; nothing here checks that the start period comes before the
    ''' end period.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property StartPeriodID() As System.Nullable(Of Integer)
        Get
            Return Me.startPeriodIDField
        End Get
        Set
            Me.startPeriodIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property EndPeriodID() As System.Nullable(Of Integer)
        Get
            Return Me.endPeriodIDField
        End Get
        Set
            Me.endPeriodIDField = value
        End Set
    End Property
    
    Public Property ModifiedDate() As Date
        Get
            Return Me.modifiedDateField
        End Get
        Set
            Me.modifiedDateField = value
        End Set
    End Property
    
    Public Property ModifiedBy() As String
        Get
            Return Me.modifiedByField
        End Get
        Set
            Me.modifiedByField = value
        End Set
    End Property
    
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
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
''' All six members are strings and any may be Nothing; Zip, State and Country are stored as given
''' with no format or code check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class PartyAddress
    
    Private address1Field As String
    
    Private address2Field As String
    
    Private cityField As String
    
    Private stateField As String
    
    Private zipField As String
    
    Private countryField As String
    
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
End Class

''' <summary>
''' One instance holds a single currency's total; callers with several currencies get one object per
''' code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class OrderTotalByCurrency
    
    ''' <summary>
    ''' Stored as received; the class does not check it against any currency list.
    ''' </summary>
    Private currencyCodeField As String
    
    Private amountField As Decimal
    
    ''' <summary>
    ''' Count and Amount are independent fields, so nothing ties Amount to the number of orders
    ''' counted.
    ''' </summary>
    Private countField As Integer
    
    Public Property CurrencyCode() As String
        Get
            Return Me.currencyCodeField
        End Get
        Set
            Me.currencyCodeField = value
        End Set
    End Property
    
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    
    Public Property Count() As Integer
        Get
            Return Me.countField
        End Get
        Set
            Me.countField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one item inside a kit member group; instances reach callers through
''' KitMemberResponse.KitMemberItems.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class KitMemberItemResponse
    
    Private itemCodeField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Stored exactly as deserialized; this class does not interpret the status.
    ''' </summary>
    Private inventoryStatusField As InventoryStatusType
    
    Public Property ItemCode() As String
        Get
            Return Me.itemCodeField
        End Get
        Set
            Me.itemCodeField = value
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
    
    Public Property InventoryStatus() As InventoryStatusType
        Get
            Return Me.inventoryStatusField
        End Get
        Set
            Me.inventoryStatusField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class KitMemberResponse
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Serialized by default as a KitMemberItems element that wraps one KitMemberItemResponse
    ''' element per entry. An absent element leaves it Nothing, so check before iterating. The
    ''' getter returns the stored array itself, so changes to its elements show through this object.
    ''' </summary>
    Private kitMemberItemsField() As KitMemberItemResponse
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property KitMemberItems() As KitMemberItemResponse()
        Get
            Return Me.kitMemberItemsField
        End Get
        Set
            Me.kitMemberItemsField = value
        End Set
    End Property
End Class

''' <summary>
''' One instance per social network link; SocialNetworkID and SocialNetworkDescription travel side
''' by side with no lookup between them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GuestSocialNetworksResponse
    
    Private socialNetworkIDField As Integer
    
    Private socialNetworkDescriptionField As String
    
    ''' <summary>
    ''' The URL is kept as a plain string with no parsing or validation, so malformed values pass
    ''' through unchanged.
    ''' </summary>
    Private urlField As String
    
    Public Property SocialNetworkID() As Integer
        Get
            Return Me.socialNetworkIDField
        End Get
        Set
            Me.socialNetworkIDField = value
        End Set
    End Property
    
    Public Property SocialNetworkDescription() As String
        Get
            Return Me.socialNetworkDescriptionField
        End Get
        Set
            Me.socialNetworkDescriptionField = value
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
