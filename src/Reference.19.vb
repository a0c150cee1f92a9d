' Defines three request messages that XmlSerializer turns into XML elements when a SOAP client
' sends them; each class inherits ApiRequest and adds only properties. Every property is a plain
' accessor over a private backing field, so whatever a caller assigns is serialized as is, with no
' validation, rounding or derived totals. Integer IDs are always written and default to 0.
' Nullable members are marked IsNullable, so when unset they go out as nil elements. String
' members carry no IsNullable flag, so a Nothing string is left out of the XML entirely, and no
' property depends on another being set first.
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
Partial Public Class UpdateOrderDetailRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' A plain Integer rather than Nullable, so XmlSerializer always writes an OrderID element; if
    ''' a caller never assigns it, the request carries 0 rather than an absent or nil value.
    ''' </summary>
    Private orderIDField As Integer
    
    ''' <summary>
    ''' Unset means Nothing, and because the ItemID property is marked IsNullable, Nothing is
    ''' serialized as an ItemID element carrying xsi:nil="true" instead of being dropped, so the
    ''' message holds an explicit nil rather than a missing element.
    ''' </summary>
    Private itemIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' A string with no IsNullable flag: Nothing omits the ItemCode element altogether, while an
    ''' empty string is written as an empty element, so the two cases produce different XML.
    ''' </summary>
    Private itemCodeField As String
    
    ''' <summary>
    ''' Also a plain Integer that defaults to 0 and is always sent; it pairs with OrderID here and
    ''' in DeleteOrderDetailRequest, and nothing in this class checks that the pair names an
    ''' existing line.
    ''' </summary>
    Private orderLineField As Integer
    
    ''' <summary>
    ''' Serialized as element text, so XmlSerializer escapes characters such as &lt; and &amp; on
    ''' the way out; no length limit is applied in this class.
    ''' </summary>
    Private descriptionField As String
    
    ''' <summary>
    ''' Qty, PriceEach and PriceExt are stored independently: setting Qty to 2 and PriceEach to 5
    ''' leaves PriceExt at Nothing, which is sent as a nil element rather than 10, because no
    ''' property computes another.
    ''' </summary>
    Private qtyField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' XmlSerializer writes members in declaration order, so the elements follow the order of these
    ''' properties, and moving a property moves where its element appears in the message.
    ''' </summary>
    Private priceEachField As System.Nullable(Of Decimal)
    
    Private priceExtField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' Decimal values are written through XmlConvert with invariant formatting, so 12.5 becomes
    ''' "12.5" whatever the thread culture is, and the decimal's scale is kept, so 1.50 is written
    ''' as "1.50".
    ''' </summary>
    Private bVEachField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' BusinessVolume is held apart from BVEach the same way PriceExt is from PriceEach; neither is
    ''' derived from Qty or from each other.
    ''' </summary>
    Private businessVolumeField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' CVEach and CommissionableVolume follow the same pattern as the BV pair: separate nullable
    ''' amounts, neither computed from the other.
    ''' </summary>
    Private cVEachField As System.Nullable(Of Decimal)
    
    Private commissionableVolumeField As System.Nullable(Of Decimal)
    
    Private shippingPriceEachField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' ChargeShippingOn is a Decimal, not a flag; whatever number is assigned is sent unchanged,
    ''' with no link to ShippingPriceEach.
    ''' </summary>
    Private chargeShippingOnField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' A Nullable Boolean gives three states: Nothing is sent as nil, which is a different XML
    ''' value from an explicit false.
    ''' </summary>
    Private isTaxedInRegionField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Set independently of IsTaxedInRegion, and the class does not keep the three flags
    ''' consistent, so True here alongside IsTaxedInRegion False is sent exactly as given.
    ''' </summary>
    Private isTaxedInRegionFedField As System.Nullable(Of Boolean)
    
    Private isTaxedInRegionStateField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' TaxablePriceEach and Taxable are unrelated in this code; Taxable is not recomputed when
    ''' TaxablePriceEach or Qty changes.
    ''' </summary>
    Private taxablePriceEachField As System.Nullable(Of Decimal)
    
    Private taxableField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' CombinedTax is not the sum of the component taxes below: with FedTax 1 and StateTax 2
    ''' assigned and CombinedTax untouched, the request still carries a nil CombinedTax.
    ''' </summary>
    Private combinedTaxField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' Each tax component from FedTax through CountyLocalTax is a separate nullable amount; values
    ''' below zero or larger than the price are not rejected here.
    ''' </summary>
    Private fedTaxField As System.Nullable(Of Decimal)
    
    Private stateTaxField As System.Nullable(Of Decimal)
    
    Private cityTaxField As System.Nullable(Of Decimal)
    
    Private cityLocalTaxField As System.Nullable(Of Decimal)
    
    Private countyTaxField As System.Nullable(Of Decimal)
    
    Private countyLocalTaxField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' ManualTax is another independent nullable amount; no code clears or adjusts the other tax
    ''' fields when it is set.
    ''' </summary>
    Private manualTaxField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' The same three-state rule as the other Boolean flags applies, so leaving it Nothing is not
    ''' the same as False in the output.
    ''' </summary>
    Private isBackOrderField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' No unit or range is enforced; the decimal is sent exactly as assigned.
    ''' </summary>
    Private weightEachField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' Other1Each through Other10 form ten per-unit and line-total pairs with one pattern: each is
    ''' an independent Nullable Decimal sent as nil when unset, and none is computed from its
    ''' partner or from Qty.
    ''' </summary>
    Private other1EachField As System.Nullable(Of Decimal)
    
    Private other1Field As System.Nullable(Of Decimal)
    
    Private other2EachField As System.Nullable(Of Decimal)
    
    Private other2Field As System.Nullable(Of Decimal)
    
    Private other3EachField As System.Nullable(Of Decimal)
    
    Private other3Field As System.Nullable(Of Decimal)
    
    Private other4EachField As System.Nullable(Of Decimal)
    
    Private other4Field As System.Nullable(Of Decimal)
    
    Private other5EachField As System.Nullable(Of Decimal)
    
    Private other5Field As System.Nullable(Of Decimal)
    
    Private other6EachField As System.Nullable(Of Decimal)
    
    Private other6Field As System.Nullable(Of Decimal)
    
    Private other7EachField As System.Nullable(Of Decimal)
    
    Private other7Field As System.Nullable(Of Decimal)
    
    Private other8EachField As System.Nullable(Of Decimal)
    
    Private other8Field As System.Nullable(Of Decimal)
    
    Private other9EachField As System.Nullable(Of Decimal)
    
    Private other9Field As System.Nullable(Of Decimal)
    
    Private other10EachField As System.Nullable(Of Decimal)
    
    Private other10Field As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' DiscountExt is not subtracted from PriceExt or any other field; it is sent alongside them
    ''' unchanged.
    ''' </summary>
    Private discountExtField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' The Original members are separate values rather than snapshots: assigning BVEach does not
    ''' copy anything into OriginalBVEach, and the reverse holds too.
    ''' </summary>
    Private originalTaxableEachField As System.Nullable(Of Decimal)
    
    Private originalBVEachField As System.Nullable(Of Decimal)
    
    Private originalCVEachField As System.Nullable(Of Decimal)
    
    Private stateTaxableField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' This flag is kept apart from StateTax and StateTaxable; setting it does not change either
    ''' amount.
    ''' </summary>
    Private isStateTaxOverrideField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' A Nullable Integer sent as nil when unset, unlike the plain Integer OrderID and OrderLine
    ''' above.
    ''' </summary>
    Private dynamicKitItemIDField As System.Nullable(Of Integer)
    
    Private handlingFeeField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' A plain String: Nothing drops the Reference1 element, while an empty string sends an empty
    ''' one.
    ''' </summary>
    Private reference1Field As String
    
    ''' <summary>
    ''' OrderKey is sent alongside OrderID, not instead of it: OrderID is a plain Integer, so a
    ''' request that fills in only OrderKey still carries OrderID 0, while an unset OrderKey is
    ''' omitted.
    ''' </summary>
    Private orderKeyField As String
    
    '''<remarks/>
    Public Property OrderID() As Integer
        Get
            ' Getters return the backing field as stored, with no default substituted, so an
            ' unassigned OrderID reads back as 0; the class-level DebuggerStepThrough attribute
            ' makes the debugger step over these accessors rather than into them.
            Return Me.orderIDField
        End Get
        Set
            ' Setters store the value with no range check, so negative or zero IDs are accepted
            ' and serialized as given.
            Me.orderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ItemID() As System.Nullable(Of Integer)
        Get
            ' Reads back Nothing until assigned; callers that use .Value without checking HasValue
            ' get an InvalidOperationException.
            Return Me.itemIDField
        End Get
        Set
            ' Assigning Nothing resets the member, so it goes out as a nil element again.
            Me.itemIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ItemCode() As String
        Get
            Return Me.itemCodeField
        End Get
        Set
            ' No trimming or case change is applied, so the code is serialized exactly as
            ' assigned.
            Me.itemCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderLine() As Integer
        Get
            Return Me.orderLineField
        End Get
        Set
            Me.orderLineField = value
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Qty() As System.Nullable(Of Decimal)
        Get
            ' A Qty of 0 is sent as 0, which differs from Nothing (nil); HasValue is the only way
            ' to tell the two apart here.
            Return Me.qtyField
        End Get
        Set
            ' Negative quantities are accepted; nothing in this setter rejects them.
            Me.qtyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PriceEach() As System.Nullable(Of Decimal)
        Get
            Return Me.priceEachField
        End Get
        Set
            Me.priceEachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PriceExt() As System.Nullable(Of Decimal)
        Get
            Return Me.priceExtField
        End Get
        Set
            Me.priceExtField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property BVEach() As System.Nullable(Of Decimal)
        Get
            Return Me.bVEachField
        End Get
        Set
            Me.bVEachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property BusinessVolume() As System.Nullable(Of Decimal)
        Get
            Return Me.businessVolumeField
        End Get
        Set
            Me.businessVolumeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CVEach() As System.Nullable(Of Decimal)
        Get
            Return Me.cVEachField
        End Get
        Set
            Me.cVEachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CommissionableVolume() As System.Nullable(Of Decimal)
        Get
            Return Me.commissionableVolumeField
        End Get
        Set
            Me.commissionableVolumeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ShippingPriceEach() As System.Nullable(Of Decimal)
        Get
            Return Me.shippingPriceEachField
        End Get
        Set
            Me.shippingPriceEachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ChargeShippingOn() As System.Nullable(Of Decimal)
        Get
            Return Me.chargeShippingOnField
        End Get
        Set
            Me.chargeShippingOnField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsTaxedInRegion() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored three-state value, so callers must handle Nothing as well as True
            ' and False.
            Return Me.isTaxedInRegionField
        End Get
        Set
            Me.isTaxedInRegionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsTaxedInRegionFed() As System.Nullable(Of Boolean)
        Get
            Return Me.isTaxedInRegionFedField
        End Get
        Set
            Me.isTaxedInRegionFedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsTaxedInRegionState() As System.Nullable(Of Boolean)
        Get
            Return Me.isTaxedInRegionStateField
        End Get
        Set
            Me.isTaxedInRegionStateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TaxablePriceEach() As System.Nullable(Of Decimal)
        Get
            Return Me.taxablePriceEachField
        End Get
        Set
            Me.taxablePriceEachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Taxable() As System.Nullable(Of Decimal)
        Get
            Return Me.taxableField
        End Get
        Set
            Me.taxableField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CombinedTax() As System.Nullable(Of Decimal)
        Get
            Return Me.combinedTaxField
        End Get
        Set
            Me.combinedTaxField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FedTax() As System.Nullable(Of Decimal)
        Get
            Return Me.fedTaxField
        End Get
        Set
            Me.fedTaxField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property StateTax() As System.Nullable(Of Decimal)
        Get
            Return Me.stateTaxField
        End Get
        Set
            Me.stateTaxField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CityTax() As System.Nullable(Of Decimal)
        Get
            Return Me.cityTaxField
        End Get
        Set
            Me.cityTaxField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CityLocalTax() As System.Nullable(Of Decimal)
        Get
            Return Me.cityLocalTaxField
        End Get
        Set
            Me.cityLocalTaxField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CountyTax() As System.Nullable(Of Decimal)
        Get
            Return Me.countyTaxField
        End Get
        Set
            Me.countyTaxField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CountyLocalTax() As System.Nullable(Of Decimal)
        Get
            Return Me.countyLocalTaxField
        End Get
        Set
            Me.countyLocalTaxField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ManualTax() As System.Nullable(Of Decimal)
        Get
            Return Me.manualTaxField
        End Get
        Set
            Me.manualTaxField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsBackOrder() As System.Nullable(Of Boolean)
        Get
            ' Nothing here is serialized as nil, not as false, so code reading a round-tripped
            ' object cannot treat an unset flag as False.
            Return Me.isBackOrderField
        End Get
        Set
            Me.isBackOrderField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property WeightEach() As System.Nullable(Of Decimal)
        Get
            Return Me.weightEachField
        End Get
        Set
            Me.weightEachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other1Each() As System.Nullable(Of Decimal)
        Get
            Return Me.other1EachField
        End Get
        Set
            Me.other1EachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other1() As System.Nullable(Of Decimal)
        Get
            Return Me.other1Field
        End Get
        Set
            Me.other1Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other2Each() As System.Nullable(Of Decimal)
        Get
            Return Me.other2EachField
        End Get
        Set
            Me.other2EachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other2() As System.Nullable(Of Decimal)
        Get
            Return Me.other2Field
        End Get
        Set
            Me.other2Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other3Each() As System.Nullable(Of Decimal)
        Get
            Return Me.other3EachField
        End Get
        Set
            Me.other3EachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other3() As System.Nullable(Of Decimal)
        Get
            Return Me.other3Field
        End Get
        Set
            Me.other3Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other4Each() As System.Nullable(Of Decimal)
        Get
            Return Me.other4EachField
        End Get
        Set
            Me.other4EachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other4() As System.Nullable(Of Decimal)
        Get
            Return Me.other4Field
        End Get
        Set
            Me.other4Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other5Each() As System.Nullable(Of Decimal)
        Get
            Return Me.other5EachField
        End Get
        Set
            Me.other5EachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other5() As System.Nullable(Of Decimal)
        Get
            Return Me.other5Field
        End Get
        Set
            Me.other5Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other6Each() As System.Nullable(Of Decimal)
        Get
            Return Me.other6EachField
        End Get
        Set
            Me.other6EachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other6() As System.Nullable(Of Decimal)
        Get
            Return Me.other6Field
        End Get
        Set
            Me.other6Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other7Each() As System.Nullable(Of Decimal)
        Get
            Return Me.other7EachField
        End Get
        Set
            Me.other7EachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other7() As System.Nullable(Of Decimal)
        Get
            Return Me.other7Field
        End Get
        Set
            Me.other7Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other8Each() As System.Nullable(Of Decimal)
        Get
            Return Me.other8EachField
        End Get
        Set
            Me.other8EachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other8() As System.Nullable(Of Decimal)
        Get
            Return Me.other8Field
        End Get
        Set
            Me.other8Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other9Each() As System.Nullable(Of Decimal)
        Get
            Return Me.other9EachField
        End Get
        Set
            Me.other9EachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other9() As System.Nullable(Of Decimal)
        Get
            Return Me.other9Field
        End Get
        Set
            Me.other9Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other10Each() As System.Nullable(Of Decimal)
        Get
            Return Me.other10EachField
        End Get
        Set
            Me.other10EachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Other10() As System.Nullable(Of Decimal)
        Get
            Return Me.other10Field
        End Get
        Set
            Me.other10Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DiscountExt() As System.Nullable(Of Decimal)
        Get
            Return Me.discountExtField
        End Get
        Set
            Me.discountExtField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OriginalTaxableEach() As System.Nullable(Of Decimal)
        Get
            ' Returns only the stored amount; reading it never falls back to TaxablePriceEach.
            Return Me.originalTaxableEachField
        End Get
        Set
            Me.originalTaxableEachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OriginalBVEach() As System.Nullable(Of Decimal)
        Get
            Return Me.originalBVEachField
        End Get
        Set
            Me.originalBVEachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OriginalCVEach() As System.Nullable(Of Decimal)
        Get
            Return Me.originalCVEachField
        End Get
        Set
            Me.originalCVEachField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property StateTaxable() As System.Nullable(Of Decimal)
        Get
            Return Me.stateTaxableField
        End Get
        Set
            Me.stateTaxableField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsStateTaxOverride() As System.Nullable(Of Boolean)
        Get
            Return Me.isStateTaxOverrideField
        End Get
        Set
            Me.isStateTaxOverrideField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DynamicKitItemID() As System.Nullable(Of Integer)
        Get
            Return Me.dynamicKitItemIDField
        End Get
        Set
            Me.dynamicKitItemIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property HandlingFee() As System.Nullable(Of Decimal)
        Get
            Return Me.handlingFeeField
        End Get
        Set
            ' Any decimal, including a negative one, is stored and later serialized unchanged.
            Me.handlingFeeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Reference1() As String
        Get
            ' Returns Nothing when unset, which is what makes the serializer skip the Reference1
            ' element.
            Return Me.reference1Field
        End Get
        Set
            Me.reference1Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            ' Assigning an empty string instead of Nothing makes the request carry an empty
            ' OrderKey element rather than none.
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
Partial Public Class DeleteOrderDetailRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' The same plain Integer as in UpdateOrderDetailRequest: always sent and 0 if unassigned, so a
    ''' delete request built without setting it carries OrderID 0 rather than raising an error in
    ''' this class.
    ''' </summary>
    Private orderIDField As Integer
    
    ''' <summary>
    ''' OrderLine together with OrderID is all the line data this request holds; no price, tax or
    ''' item fields are sent on delete.
    ''' </summary>
    Private orderLineField As Integer
    
    ''' <summary>
    ''' Omitted from the XML when Nothing, and present as an empty element when set to an empty
    ''' string.
    ''' </summary>
    Private orderKeyField As String
    
    '''<remarks/>
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            ' No validation on set, matching the update request, so any Integer including 0 or a
            ' negative value is stored.
            Me.orderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderLine() As Integer
        Get
            Return Me.orderLineField
        End Get
        Set
            Me.orderLineField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            ' Stored as given; this class does not check it against OrderID.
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
Partial Public Class GetApiWhitelistRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' The class's only member. When left Nothing it is still written, as a nil IpRangeID element,
    ''' because the property is marked IsNullable.
    ''' </summary>
    Private ipRangeIDField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IpRangeID() As System.Nullable(Of Integer)
        Get
            ' Reads Nothing until assigned; HasValue separates an explicit range ID from the unset
            ' case.
            Return Me.ipRangeIDField
        End Get
        Set
            ' Setting 0 sends 0, not nil; only Nothing produces the nil element.
            Me.ipRangeIDField = value
        End Set
    End Property
End Class
