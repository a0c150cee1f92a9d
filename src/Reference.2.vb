' Defines two XML-serializable data holders for order data exchanged with a web service: an order
' record, OrderResponse, and its line records, OrderDetailResponse. Neither class computes,
' validates or reconciles anything. Each property only reads or writes one private backing field,
' so values arrive through XmlSerializer deserialization or direct assignment by callers. An
' OrderResponse owns its lines through the Details array, next to payment arrays and a customer
' object, so data flows from the XML into one order object and then out to callers. The members
' have no required call order and share no state.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The XmlType namespace must match the namespace the service puts on these elements. XmlSerializer
''' maps each public read/write property to a child element named after the property. It ignores XML
''' elements that match no property, so renaming a property or changing the namespace makes incoming
''' data stop binding without an error, and the affected members keep their defaults. Serializable
''' lets runtime serializers copy the private fields. DebuggerStepThrough makes the debugger skip
''' these trivial accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class OrderResponse
    
    ''' <summary>
    ''' Plain Integer, not Nullable. If the OrderID element is absent the field stays 0, so 0 cannot
    ''' be told apart from a missing ID. By contrast, AutoOrderID reads Nothing in that case.
    ''' </summary>
    Private orderIDField As Integer
    
    Private customerIDField As Integer
    
    ''' <summary>
    ''' If the element is absent this holds the enum's zero value, which may or may not be a named
    ''' member. If the text matches no member name of OrderStatusType, XmlSerializer throws while
    ''' deserializing instead of storing a fallback.
    ''' </summary>
    Private orderStatusField As OrderStatusType
    
    ''' <summary>
    ''' A missing element leaves Date.MinValue here. Check against that value before treating it as
    ''' a real order date; unlike ShippedDate, this field cannot be Nothing.
    ''' </summary>
    Private orderDateField As Date
    
    ''' <summary>
    ''' Strings stay Nothing when their element is absent and become an empty string when the
    ''' element is present but empty. Callers must handle both cases for this field and every other
    ''' String field below.
    ''' </summary>
    Private currencyCodeField As String
    
    ''' <summary>
    ''' WarehouseID, ShipMethodID and PriceType are bare Integers with no lookup or range check
    ''' here. A value of 0 may mean either a real ID or a missing element.
    ''' </summary>
    Private warehouseIDField As Integer
    
    Private shipMethodIDField As Integer
    
    Private priceTypeField As Integer
    
    ''' <summary>
    ''' The name, company and address strings are independent slots. Nothing here requires any of
    ''' them, trims them, or checks their length or format, so they carry exactly what the XML held.
    ''' </summary>
    Private firstNameField As String
    
    Private lastNameField As String
    
    Private companyField As String
    
    Private address1Field As String
    
    Private address2Field As String
    
    Private address3Field As String
    
    Private cityField As String
    
    Private stateField As String
    
    Private zipField As String
    
    Private countryField As String
    
    Private countyField As String
    
    ''' <summary>
    ''' Email and Phone are stored as free text with no format validation in this class.
    ''' </summary>
    Private emailField As String
    
    Private phoneField As String
    
    Private notesField As String
    
    ''' <summary>
    ''' The order-level money amounts are stored as delivered. Nothing in this class keeps Total
    ''' consistent with SubTotal, TaxTotal, ShippingTotal or DiscountTotal, so code that needs the
    ''' relationship must check it itself rather than assume it.
    ''' </summary>
    Private totalField As Decimal
    
    Private subTotalField As Decimal
    
    Private taxTotalField As Decimal
    
    Private shippingTotalField As Decimal
    
    Private discountTotalField As Decimal
    
    ''' <summary>
    ''' Stored exactly as given, with no range check. This class fixes neither whether the value is
    ''' a fraction or a whole-number percent nor any bounds on it.
    ''' </summary>
    Private discountPercentField As Decimal
    
    ''' <summary>
    ''' Order-level weight and volume totals are stored separately from the per-line Weight and
    ''' volume values in Details. They are not summed from those lines here, so the two can
    ''' disagree.
    ''' </summary>
    Private weightTotalField As Decimal
    
    Private businessVolumeTotalField As Decimal
    
    Private commissionableVolumeTotalField As Decimal
    
    ''' <summary>
    ''' There are five fixed tracking slots rather than an array. Each slot can independently be
    ''' Nothing or empty, so scan all five instead of stopping at the first blank.
    ''' </summary>
    Private trackingNumber1Field As String
    
    Private trackingNumber2Field As String
    
    Private trackingNumber3Field As String
    
    Private trackingNumber4Field As String
    
    Private trackingNumber5Field As String
    
    ''' <summary>
    ''' Other1Total through Other10Total are untyped numeric slots. Each defaults to 0 when its
    ''' element is absent, so 0 does not prove the service sent a value.
    ''' </summary>
    Private other1TotalField As Decimal
    
    Private other2TotalField As Decimal
    
    Private other3TotalField As Decimal
    
    Private other4TotalField As Decimal
    
    Private other5TotalField As Decimal
    
    Private other6TotalField As Decimal
    
    Private other7TotalField As Decimal
    
    Private other8TotalField As Decimal
    
    Private other9TotalField As Decimal
    
    Private other10TotalField As Decimal
    
    ''' <summary>
    ''' The tax breakdown amounts are stored independently of TaxTotal. Summing the federal, state,
    ''' city and county parts here is not guaranteed to reproduce TaxTotal.
    ''' </summary>
    Private shippingTaxField As Decimal
    
    Private orderTaxField As Decimal
    
    Private fedTaxTotalField As Decimal
    
    Private stateTaxTotalField As Decimal
    
    Private fedShippingTaxField As Decimal
    
    Private stateShippingTaxField As Decimal
    
    Private cityShippingTaxField As Decimal
    
    Private cityLocalShippingTaxField As Decimal
    
    Private countyShippingTaxField As Decimal
    
    Private countyLocalShippingTaxField As Decimal
    
    ''' <summary>
    ''' Other11 through Other20 are String slots, unlike the Decimal Other1Total to Other10Total
    ''' above. They follow the string rule of Nothing when absent and an empty string when the
    ''' element is empty.
    ''' </summary>
    Private other11Field As String
    
    Private other12Field As String
    
    Private other13Field As String
    
    Private other14Field As String
    
    Private other15Field As String
    
    Private other16Field As String
    
    Private other17Field As String
    
    Private other18Field As String
    
    Private other19Field As String
    
    Private other20Field As String
    
    ''' <summary>
    ''' Like OrderDate, ModifiedDate and CreatedDate are non-nullable Dates and read Date.MinValue
    ''' when the XML omits them.
    ''' </summary>
    Private modifiedDateField As Date
    
    ''' <summary>
    ''' The property of the same name exposes this field. XmlSerializer maps it by enum member name,
    ''' and unknown text makes deserialization throw.
    ''' </summary>
    Private orderTypeField As OrderType
    
    ''' <summary>
    ''' The only Nullable Date on the order. Nothing means no shipped date was sent, so test
    ''' HasValue before reading Value, or an InvalidOperationException follows.
    ''' </summary>
    Private shippedDateField As System.Nullable(Of Date)
    
    Private createdDateField As Date
    
    Private createdByField As String
    
    Private modifiedByField As String
    
    ''' <summary>
    ''' These are per-jurisdiction rates, stored alongside the tax amounts above. Nothing recomputes
    ''' an amount from a rate. For example, a TaxStateRate of 0.06 on a SubTotal of 100 does not
    ''' make StateTaxTotal 6 here; it stays whatever the XML carried.
    ''' </summary>
    Private taxFedRateField As Decimal
    
    Private taxStateRateField As Decimal
    
    Private taxCityRateField As Decimal
    
    Private taxCityLocalRateField As Decimal
    
    Private taxCountyRateField As Decimal
    
    Private taxCountyLocalRateField As Decimal
    
    Private taxManualRateField As Decimal
    
    ''' <summary>
    ''' TaxCity, TaxCounty, TaxState, TaxZip and TaxCountry are kept apart from City, County, State,
    ''' Zip and Country. The two sets can hold different values, and code must pick the set it
    ''' means.
    ''' </summary>
    Private taxCityField As String
    
    Private taxCountyField As String
    
    Private taxStateField As String
    
    Private taxZipField As String
    
    Private taxCountryField As String
    
    ''' <summary>
    ''' Booleans default to False when their element is absent. TaxIsExempt, TaxIsOverRide, IsRMA
    ''' and SuppressPackSlipPrice therefore cannot show the difference between false and not sent.
    ''' </summary>
    Private taxIsExemptField As Boolean
    
    Private taxIsOverRideField As Boolean
    
    ''' <summary>
    ''' Holds the line records for this order. The field starts as Nothing and only changes when
    ''' deserialization or a caller assigns it, so guard against Nothing before iterating.
    ''' </summary>
    Private detailsField() As OrderDetailResponse
    
    ''' <summary>
    ''' Payments and ExpectedPayments follow the same rules as Details: they are arrays that may be
    ''' Nothing, and the setter stores the reference it is given.
    ''' </summary>
    Private paymentsField() As PaymentResponse
    
    Private expectedPaymentsField() As ExpectedPaymentResponse
    
    ''' <summary>
    ''' A nested customer object, stored by reference. It may be Nothing if the XML has no Customer
    ''' element. Nothing here keeps it consistent with CustomerID or CustomerKey.
    ''' </summary>
    Private customerField As CustomerResponse
    
    Private middleNameField As String
    
    Private nameSuffixField As String
    
    ''' <summary>
    ''' AutoOrderID, PartyID, BackOrderFromID, TransferToID, ReturnOrderID and ReplacementOrderID
    ''' are Nullable Integers. Nothing means no related order or party was given, which is distinct
    ''' from an ID of 0.
    ''' </summary>
    Private autoOrderIDField As System.Nullable(Of Integer)
    
    Private partyIDField As System.Nullable(Of Integer)
    
    Private reference1Field As String
    
    Private isRMAField As Boolean
    
    Private backOrderFromIDField As System.Nullable(Of Integer)
    
    Private transferToIDField As System.Nullable(Of Integer)
    
    Private suppressPackSlipPriceField As Boolean
    
    Private returnOrderIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' OrderKey and CustomerKey are String identifiers stored next to the Integer OrderID and
    ''' CustomerID. No code here derives one from the other.
    ''' </summary>
    Private orderKeyField As String
    
    Private customerKeyField As String
    
    Private replacementOrderIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' This getter and setter pair is the pattern for every property in both classes: return the
    ''' field, or overwrite it with value, with no validation, events or side effects.
    ''' </summary>
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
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
    
    ''' <summary>
    ''' The setter accepts any OrderStatusType value, including numbers outside the named members.
    ''' Only XML deserialization rejects unknown names.
    ''' </summary>
    Public Property OrderStatus() As OrderStatusType
        Get
            Return Me.orderStatusField
        End Get
        Set
            Me.orderStatusField = value
        End Set
    End Property
    
    Public Property OrderDate() As Date
        Get
            Return Me.orderDateField
        End Get
        Set
            Me.orderDateField = value
        End Set
    End Property
    
    Public Property CurrencyCode() As String
        Get
            Return Me.currencyCodeField
        End Get
        Set
            Me.currencyCodeField = value
        End Set
    End Property
    
    Public Property WarehouseID() As Integer
        Get
            Return Me.warehouseIDField
        End Get
        Set
            Me.warehouseIDField = value
        End Set
    End Property
    
    Public Property ShipMethodID() As Integer
        Get
            Return Me.shipMethodIDField
        End Get
        Set
            Me.shipMethodIDField = value
        End Set
    End Property
    
    Public Property PriceType() As Integer
        Get
            Return Me.priceTypeField
        End Get
        Set
            Me.priceTypeField = value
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
    
    Public Property Address3() As String
        Get
            Return Me.address3Field
        End Get
        Set
            Me.address3Field = value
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
    
    Public Property County() As String
        Get
            Return Me.countyField
        End Get
        Set
            Me.countyField = value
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
    
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Total is a Decimal, so arithmetic on it avoids binary floating-point rounding. No rounding
    ''' or currency scale is enforced; CurrencyCode is kept separately and not applied.
    ''' </summary>
    Public Property Total() As Decimal
        Get
            Return Me.totalField
        End Get
        Set
            Me.totalField = value
        End Set
    End Property
    
    Public Property SubTotal() As Decimal
        Get
            Return Me.subTotalField
        End Get
        Set
            Me.subTotalField = value
        End Set
    End Property
    
    Public Property TaxTotal() As Decimal
        Get
            Return Me.taxTotalField
        End Get
        Set
            Me.taxTotalField = value
        End Set
    End Property
    
    Public Property ShippingTotal() As Decimal
        Get
            Return Me.shippingTotalField
        End Get
        Set
            Me.shippingTotalField = value
        End Set
    End Property
    
    Public Property DiscountTotal() As Decimal
        Get
            Return Me.discountTotalField
        End Get
        Set
            Me.discountTotalField = value
        End Set
    End Property
    
    Public Property DiscountPercent() As Decimal
        Get
            Return Me.discountPercentField
        End Get
        Set
            Me.discountPercentField = value
        End Set
    End Property
    
    Public Property WeightTotal() As Decimal
        Get
            Return Me.weightTotalField
        End Get
        Set
            Me.weightTotalField = value
        End Set
    End Property
    
    Public Property BusinessVolumeTotal() As Decimal
        Get
            Return Me.businessVolumeTotalField
        End Get
        Set
            Me.businessVolumeTotalField = value
        End Set
    End Property
    
    Public Property CommissionableVolumeTotal() As Decimal
        Get
            Return Me.commissionableVolumeTotalField
        End Get
        Set
            Me.commissionableVolumeTotalField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The tracking setters accept any string, including Nothing, which clears the slot.
    ''' </summary>
    Public Property TrackingNumber1() As String
        Get
            Return Me.trackingNumber1Field
        End Get
        Set
            Me.trackingNumber1Field = value
        End Set
    End Property
    
    Public Property TrackingNumber2() As String
        Get
            Return Me.trackingNumber2Field
        End Get
        Set
            Me.trackingNumber2Field = value
        End Set
    End Property
    
    Public Property TrackingNumber3() As String
        Get
            Return Me.trackingNumber3Field
        End Get
        Set
            Me.trackingNumber3Field = value
        End Set
    End Property
    
    Public Property TrackingNumber4() As String
        Get
            Return Me.trackingNumber4Field
        End Get
        Set
            Me.trackingNumber4Field = value
        End Set
    End Property
    
    Public Property TrackingNumber5() As String
        Get
            Return Me.trackingNumber5Field
        End Get
        Set
            Me.trackingNumber5Field = value
        End Set
    End Property
    
    Public Property Other1Total() As Decimal
        Get
            Return Me.other1TotalField
        End Get
        Set
            Me.other1TotalField = value
        End Set
    End Property
    
    Public Property Other2Total() As Decimal
        Get
            Return Me.other2TotalField
        End Get
        Set
            Me.other2TotalField = value
        End Set
    End Property
    
    Public Property Other3Total() As Decimal
        Get
            Return Me.other3TotalField
        End Get
        Set
            Me.other3TotalField = value
        End Set
    End Property
    
    Public Property Other4Total() As Decimal
        Get
            Return Me.other4TotalField
        End Get
        Set
            Me.other4TotalField = value
        End Set
    End Property
    
    Public Property Other5Total() As Decimal
        Get
            Return Me.other5TotalField
        End Get
        Set
            Me.other5TotalField = value
        End Set
    End Property
    
    Public Property Other6Total() As Decimal
        Get
            Return Me.other6TotalField
        End Get
        Set
            Me.other6TotalField = value
        End Set
    End Property
    
    Public Property Other7Total() As Decimal
        Get
            Return Me.other7TotalField
        End Get
        Set
            Me.other7TotalField = value
        End Set
    End Property
    
    Public Property Other8Total() As Decimal
        Get
            Return Me.other8TotalField
        End Get
        Set
            Me.other8TotalField = value
        End Set
    End Property
    
    Public Property Other9Total() As Decimal
        Get
            Return Me.other9TotalField
        End Get
        Set
            Me.other9TotalField = value
        End Set
    End Property
    
    Public Property Other10Total() As Decimal
        Get
            Return Me.other10TotalField
        End Get
        Set
            Me.other10TotalField = value
        End Set
    End Property
    
    Public Property ShippingTax() As Decimal
        Get
            Return Me.shippingTaxField
        End Get
        Set
            Me.shippingTaxField = value
        End Set
    End Property
    
    Public Property OrderTax() As Decimal
        Get
            Return Me.orderTaxField
        End Get
        Set
            Me.orderTaxField = value
        End Set
    End Property
    
    Public Property FedTaxTotal() As Decimal
        Get
            Return Me.fedTaxTotalField
        End Get
        Set
            Me.fedTaxTotalField = value
        End Set
    End Property
    
    Public Property StateTaxTotal() As Decimal
        Get
            Return Me.stateTaxTotalField
        End Get
        Set
            Me.stateTaxTotalField = value
        End Set
    End Property
    
    Public Property FedShippingTax() As Decimal
        Get
            Return Me.fedShippingTaxField
        End Get
        Set
            Me.fedShippingTaxField = value
        End Set
    End Property
    
    Public Property StateShippingTax() As Decimal
        Get
            Return Me.stateShippingTaxField
        End Get
        Set
            Me.stateShippingTaxField = value
        End Set
    End Property
    
    Public Property CityShippingTax() As Decimal
        Get
            Return Me.cityShippingTaxField
        End Get
        Set
            Me.cityShippingTaxField = value
        End Set
    End Property
    
    Public Property CityLocalShippingTax() As Decimal
        Get
            Return Me.cityLocalShippingTaxField
        End Get
        Set
            Me.cityLocalShippingTaxField = value
        End Set
    End Property
    
    Public Property CountyShippingTax() As Decimal
        Get
            Return Me.countyShippingTaxField
        End Get
        Set
            Me.countyShippingTaxField = value
        End Set
    End Property
    
    Public Property CountyLocalShippingTax() As Decimal
        Get
            Return Me.countyLocalShippingTaxField
        End Get
        Set
            Me.countyLocalShippingTaxField = value
        End Set
    End Property
    
    Public Property Other11() As String
        Get
            Return Me.other11Field
        End Get
        Set
            Me.other11Field = value
        End Set
    End Property
    
    Public Property Other12() As String
        Get
            Return Me.other12Field
        End Get
        Set
            Me.other12Field = value
        End Set
    End Property
    
    Public Property Other13() As String
        Get
            Return Me.other13Field
        End Get
        Set
            Me.other13Field = value
        End Set
    End Property
    
    Public Property Other14() As String
        Get
            Return Me.other14Field
        End Get
        Set
            Me.other14Field = value
        End Set
    End Property
    
    Public Property Other15() As String
        Get
            Return Me.other15Field
        End Get
        Set
            Me.other15Field = value
        End Set
    End Property
    
    Public Property Other16() As String
        Get
            Return Me.other16Field
        End Get
        Set
            Me.other16Field = value
        End Set
    End Property
    
    Public Property Other17() As String
        Get
            Return Me.other17Field
        End Get
        Set
            Me.other17Field = value
        End Set
    End Property
    
    Public Property Other18() As String
        Get
            Return Me.other18Field
        End Get
        Set
            Me.other18Field = value
        End Set
    End Property
    
    Public Property Other19() As String
        Get
            Return Me.other19Field
        End Get
        Set
            Me.other19Field = value
        End Set
    End Property
    
    Public Property Other20() As String
        Get
            Return Me.other20Field
        End Get
        Set
            Me.other20Field = value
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
    
    Public Property OrderType() As OrderType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=true makes a Nothing value serialize as an empty element marked xsi:nil instead
    ''' of being omitted. An element with xsi:nil="true" deserializes back to Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ShippedDate() As System.Nullable(Of Date)
        Get
            Return Me.shippedDateField
        End Get
        Set
            Me.shippedDateField = value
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
    
    Public Property CreatedBy() As String
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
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
    
    Public Property TaxFedRate() As Decimal
        Get
            Return Me.taxFedRateField
        End Get
        Set
            Me.taxFedRateField = value
        End Set
    End Property
    
    Public Property TaxStateRate() As Decimal
        Get
            Return Me.taxStateRateField
        End Get
        Set
            Me.taxStateRateField = value
        End Set
    End Property
    
    Public Property TaxCityRate() As Decimal
        Get
            Return Me.taxCityRateField
        End Get
        Set
            Me.taxCityRateField = value
        End Set
    End Property
    
    Public Property TaxCityLocalRate() As Decimal
        Get
            Return Me.taxCityLocalRateField
        End Get
        Set
            Me.taxCityLocalRateField = value
        End Set
    End Property
    
    Public Property TaxCountyRate() As Decimal
        Get
            Return Me.taxCountyRateField
        End Get
        Set
            Me.taxCountyRateField = value
        End Set
    End Property
    
    Public Property TaxCountyLocalRate() As Decimal
        Get
            Return Me.taxCountyLocalRateField
        End Get
        Set
            Me.taxCountyLocalRateField = value
        End Set
    End Property
    
    Public Property TaxManualRate() As Decimal
        Get
            Return Me.taxManualRateField
        End Get
        Set
            Me.taxManualRateField = value
        End Set
    End Property
    
    Public Property TaxCity() As String
        Get
            Return Me.taxCityField
        End Get
        Set
            Me.taxCityField = value
        End Set
    End Property
    
    Public Property TaxCounty() As String
        Get
            Return Me.taxCountyField
        End Get
        Set
            Me.taxCountyField = value
        End Set
    End Property
    
    Public Property TaxState() As String
        Get
            Return Me.taxStateField
        End Get
        Set
            Me.taxStateField = value
        End Set
    End Property
    
    Public Property TaxZip() As String
        Get
            Return Me.taxZipField
        End Get
        Set
            Me.taxZipField = value
        End Set
    End Property
    
    Public Property TaxCountry() As String
        Get
            Return Me.taxCountryField
        End Get
        Set
            Me.taxCountryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' TaxIsExempt is a flag stored independently. Setting it does not clear any tax amount or rate
    ''' on the order or its lines.
    ''' </summary>
    Public Property TaxIsExempt() As Boolean
        Get
            Return Me.taxIsExemptField
        End Get
        Set
            Me.taxIsExemptField = value
        End Set
    End Property
    
    Public Property TaxIsOverRide() As Boolean
        Get
            Return Me.taxIsOverRideField
        End Get
        Set
            Me.taxIsOverRideField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the stored array reference itself, not a copy. Changing an element through this
    ''' array changes what every other holder of the order sees. To change the number of lines,
    ''' assign a new array.
    ''' </summary>
    Public Property Details() As OrderDetailResponse()
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
        End Set
    End Property
    
    Public Property Payments() As PaymentResponse()
        Get
            Return Me.paymentsField
        End Get
        Set
            Me.paymentsField = value
        End Set
    End Property
    
    Public Property ExpectedPayments() As ExpectedPaymentResponse()
        Get
            Return Me.expectedPaymentsField
        End Get
        Set
            Me.expectedPaymentsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning here replaces the whole nested object reference. Fields of the previous
    ''' CustomerResponse are not merged in.
    ''' </summary>
    Public Property Customer() As CustomerResponse
        Get
            Return Me.customerField
        End Get
        Set
            Me.customerField = value
        End Set
    End Property
    
    Public Property MiddleName() As String
        Get
            Return Me.middleNameField
        End Get
        Set
            Me.middleNameField = value
        End Set
    End Property
    
    Public Property NameSuffix() As String
        Get
            Return Me.nameSuffixField
        End Get
        Set
            Me.nameSuffixField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With IsNullable set, a Nothing AutoOrderID is written as xsi:nil rather than dropped. This
    ''' lets a reader see that the element was present but empty.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AutoOrderID() As System.Nullable(Of Integer)
        Get
            Return Me.autoOrderIDField
        End Get
        Set
            Me.autoOrderIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PartyID() As System.Nullable(Of Integer)
        Get
            Return Me.partyIDField
        End Get
        Set
            Me.partyIDField = value
        End Set
    End Property
    
    Public Property Reference1() As String
        Get
            Return Me.reference1Field
        End Get
        Set
            Me.reference1Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsRMA is a plain Boolean flag. This class ties it neither to ReturnOrderID nor to
    ''' ReplacementOrderID, so the flag and those IDs can disagree.
    ''' </summary>
    Public Property IsRMA() As Boolean
        Get
            Return Me.isRMAField
        End Get
        Set
            Me.isRMAField = value
        End Set
    End Property
    
    ''' <summary>
    ''' BackOrderFromID and TransferToID are Nullable IDs. Read them with HasValue checks, since
    ''' Value on Nothing throws.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property BackOrderFromID() As System.Nullable(Of Integer)
        Get
            Return Me.backOrderFromIDField
        End Get
        Set
            Me.backOrderFromIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TransferToID() As System.Nullable(Of Integer)
        Get
            Return Me.transferToIDField
        End Get
        Set
            Me.transferToIDField = value
        End Set
    End Property
    
    Public Property SuppressPackSlipPrice() As Boolean
        Get
            Return Me.suppressPackSlipPriceField
        End Get
        Set
            Me.suppressPackSlipPriceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ReturnOrderID() As System.Nullable(Of Integer)
        Get
            Return Me.returnOrderIDField
        End Get
        Set
            Me.returnOrderIDField = value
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
    
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            Me.customerKeyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The last property of the order class. Like the other nullable IDs, it round-trips Nothing as
    ''' xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ReplacementOrderID() As System.Nullable(Of Integer)
        Get
            Return Me.replacementOrderIDField
        End Get
        Set
            Me.replacementOrderIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Uses the same serialization attributes and namespace as OrderResponse. Instances normally arrive
''' inside an OrderResponse.Details array, where each array item is one of these records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class OrderDetailResponse
    
    ''' <summary>
    ''' A Nullable Guid. Nothing means the line carried no identifier, so code that looks lines up
    ''' by ID must skip those lines or handle them separately.
    ''' </summary>
    Private orderDetailIDField As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' Nothing here checks that a ParentOrderDetailID matches the OrderDetailID of another line in
    ''' the same Details array, or that ParentItemCode matches a sibling's ItemCode.
    ''' </summary>
    Private parentOrderDetailIDField As System.Nullable(Of System.Guid)
    
    Private itemCodeField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Quantity is a Decimal, so fractional quantities are representable. No minimum or sign check
    ''' is applied.
    ''' </summary>
    Private quantityField As Decimal
    
    ''' <summary>
    ''' PriceEach and PriceTotal are both stored rather than derived. For example, Quantity 3 with
    ''' PriceEach 2.50 does not make PriceTotal 7.50 here; PriceTotal keeps the XML value, or 0 if
    ''' the element is absent.
    ''' </summary>
    Private priceEachField As Decimal
    
    Private priceTotalField As Decimal
    
    Private taxField As Decimal
    
    ''' <summary>
    ''' The same each-versus-line pattern holds for weight, the two volume values and every OtherN
    ''' pair: both numbers are stored as received, and the line value is never computed from the
    ''' each value and Quantity.
    ''' </summary>
    Private weightEachField As Decimal
    
    Private weightField As Decimal
    
    Private businessVolumeEachField As Decimal
    
    ''' <summary>
    ''' This field backs the BusinesVolume property, which defines the XML element name exactly as
    ''' spelled.
    ''' </summary>
    Private businesVolumeField As Decimal
    
    Private commissionableVolumeEachField As Decimal
    
    Private commissionableVolumeField As Decimal
    
    ''' <summary>
    ''' Other1Each through Other10Each pair with Other1 through Other10. In this class these are
    ''' Decimals, unlike the String Other11 to Other20 slots on the order.
    ''' </summary>
    Private other1EachField As Decimal
    
    Private other1Field As Decimal
    
    Private other2EachField As Decimal
    
    Private other2Field As Decimal
    
    Private other3EachField As Decimal
    
    Private other3Field As Decimal
    
    Private other4EachField As Decimal
    
    Private other4Field As Decimal
    
    Private other5EachField As Decimal
    
    Private other5Field As Decimal
    
    Private other6EachField As Decimal
    
    Private other6Field As Decimal
    
    Private other7EachField As Decimal
    
    Private other7Field As Decimal
    
    Private other8EachField As Decimal
    
    Private other8Field As Decimal
    
    Private other9EachField As Decimal
    
    Private other9Field As Decimal
    
    Private other10EachField As Decimal
    
    Private other10Field As Decimal
    
    Private parentItemCodeField As String
    
    ''' <summary>
    ''' Typed Decimal, so the XML must carry a numeric value here. Non-numeric text such as a
    ''' boolean word makes deserialization throw.
    ''' </summary>
    Private taxableField As Decimal
    
    ''' <summary>
    ''' The per-line tax amounts by jurisdiction are independent numbers. Tax is not computed from
    ''' them, and no rate from the order is applied to Taxable here.
    ''' </summary>
    Private fedTaxField As Decimal
    
    Private stateTaxField As Decimal
    
    Private cityTaxField As Decimal
    
    Private cityLocalTaxField As Decimal
    
    Private countyTaxField As Decimal
    
    Private countyLocalTaxField As Decimal
    
    Private manualTaxField As Decimal
    
    ''' <summary>
    ''' IsStateTaxOverride is a per-line flag, separate from the order-level TaxIsOverRide. Setting
    ''' one does not change the other.
    ''' </summary>
    Private isStateTaxOverrideField As Boolean
    
    ''' <summary>
    ''' OrderLine is a stored Integer, 0 when absent. It is not tied to the item's index in Details,
    ''' so sort by it explicitly when line order matters.
    ''' </summary>
    Private orderLineField As Integer
    
    Private reference1Field As String
    
    ''' <summary>
    ''' ShippingPriceEach and HandlingFee are extra per-line charges. Nothing here adds them into
    ''' PriceTotal or into the order's ShippingTotal.
    ''' </summary>
    Private shippingPriceEachField As Decimal
    
    Private handlingFeeField As Decimal
    
    ''' <summary>
    ''' IsNullable:=true on this Guid makes a missing identifier appear as xsi:nil when written, and
    ''' makes xsi:nil read back as Nothing.
    ''' </summary>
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
    
    ''' <summary>
    ''' The setter stores any Decimal, including zero or negative values. The sign is not checked on
    ''' any line amount.
    ''' </summary>
    Public Property Quantity() As Decimal
        Get
            Return Me.quantityField
        End Get
        Set
            Me.quantityField = value
        End Set
    End Property
    
    Public Property PriceEach() As Decimal
        Get
            Return Me.priceEachField
        End Get
        Set
            Me.priceEachField = value
        End Set
    End Property
    
    Public Property PriceTotal() As Decimal
        Get
            Return Me.priceTotalField
        End Get
        Set
            Me.priceTotalField = value
        End Set
    End Property
    
    Public Property Tax() As Decimal
        Get
            Return Me.taxField
        End Get
        Set
            Me.taxField = value
        End Set
    End Property
    
    Public Property WeightEach() As Decimal
        Get
            Return Me.weightEachField
        End Get
        Set
            Me.weightEachField = value
        End Set
    End Property
    
    Public Property Weight() As Decimal
        Get
            Return Me.weightField
        End Get
        Set
            Me.weightField = value
        End Set
    End Property
    
    Public Property BusinessVolumeEach() As Decimal
        Get
            Return Me.businessVolumeEachField
        End Get
        Set
            Me.businessVolumeEachField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer matches element names case-sensitively against the property name. XML spelled
    ''' any other way leaves this value at 0 without an error.
    ''' </summary>
    Public Property BusinesVolume() As Decimal
        Get
            Return Me.businesVolumeField
        End Get
        Set
            Me.businesVolumeField = value
        End Set
    End Property
    
    Public Property CommissionableVolumeEach() As Decimal
        Get
            Return Me.commissionableVolumeEachField
        End Get
        Set
            Me.commissionableVolumeEachField = value
        End Set
    End Property
    
    Public Property CommissionableVolume() As Decimal
        Get
            Return Me.commissionableVolumeField
        End Get
        Set
            Me.commissionableVolumeField = value
        End Set
    End Property
    
    Public Property Other1Each() As Decimal
        Get
            Return Me.other1EachField
        End Get
        Set
            Me.other1EachField = value
        End Set
    End Property
    
    Public Property Other1() As Decimal
        Get
            Return Me.other1Field
        End Get
        Set
            Me.other1Field = value
        End Set
    End Property
    
    Public Property Other2Each() As Decimal
        Get
            Return Me.other2EachField
        End Get
        Set
            Me.other2EachField = value
        End Set
    End Property
    
    Public Property Other2() As Decimal
        Get
            Return Me.other2Field
        End Get
        Set
            Me.other2Field = value
        End Set
    End Property
    
    Public Property Other3Each() As Decimal
        Get
            Return Me.other3EachField
        End Get
        Set
            Me.other3EachField = value
        End Set
    End Property
    
    Public Property Other3() As Decimal
        Get
            Return Me.other3Field
        End Get
        Set
            Me.other3Field = value
        End Set
    End Property
    
    Public Property Other4Each() As Decimal
        Get
            Return Me.other4EachField
        End Get
        Set
            Me.other4EachField = value
        End Set
    End Property
    
    Public Property Other4() As Decimal
        Get
            Return Me.other4Field
        End Get
        Set
            Me.other4Field = value
        End Set
    End Property
    
    Public Property Other5Each() As Decimal
        Get
            Return Me.other5EachField
        End Get
        Set
            Me.other5EachField = value
        End Set
    End Property
    
    Public Property Other5() As Decimal
        Get
            Return Me.other5Field
        End Get
        Set
            Me.other5Field = value
        End Set
    End Property
    
    Public Property Other6Each() As Decimal
        Get
            Return Me.other6EachField
        End Get
        Set
            Me.other6EachField = value
        End Set
    End Property
    
    Public Property Other6() As Decimal
        Get
            Return Me.other6Field
        End Get
        Set
            Me.other6Field = value
        End Set
    End Property
    
    Public Property Other7Each() As Decimal
        Get
            Return Me.other7EachField
        End Get
        Set
            Me.other7EachField = value
        End Set
    End Property
    
    Public Property Other7() As Decimal
        Get
            Return Me.other7Field
        End Get
        Set
            Me.other7Field = value
        End Set
    End Property
    
    Public Property Other8Each() As Decimal
        Get
            Return Me.other8EachField
        End Get
        Set
            Me.other8EachField = value
        End Set
    End Property
    
    Public Property Other8() As Decimal
        Get
            Return Me.other8Field
        End Get
        Set
            Me.other8Field = value
        End Set
    End Property
    
    Public Property Other9Each() As Decimal
        Get
            Return Me.other9EachField
        End Get
        Set
            Me.other9EachField = value
        End Set
    End Property
    
    Public Property Other9() As Decimal
        Get
            Return Me.other9Field
        End Get
        Set
            Me.other9Field = value
        End Set
    End Property
    
    Public Property Other10Each() As Decimal
        Get
            Return Me.other10EachField
        End Get
        Set
            Me.other10EachField = value
        End Set
    End Property
    
    Public Property Other10() As Decimal
        Get
            Return Me.other10Field
        End Get
        Set
            Me.other10Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' ParentItemCode is free text. It may be Nothing or empty on lines that have no parent, and
    ''' nothing resolves it to another line object.
    ''' </summary>
    Public Property ParentItemCode() As String
        Get
            Return Me.parentItemCodeField
        End Get
        Set
            Me.parentItemCodeField = value
        End Set
    End Property
    
    Public Property Taxable() As Decimal
        Get
            Return Me.taxableField
        End Get
        Set
            Me.taxableField = value
        End Set
    End Property
    
    Public Property FedTax() As Decimal
        Get
            Return Me.fedTaxField
        End Get
        Set
            Me.fedTaxField = value
        End Set
    End Property
    
    Public Property StateTax() As Decimal
        Get
            Return Me.stateTaxField
        End Get
        Set
            Me.stateTaxField = value
        End Set
    End Property
    
    Public Property CityTax() As Decimal
        Get
            Return Me.cityTaxField
        End Get
        Set
            Me.cityTaxField = value
        End Set
    End Property
    
    Public Property CityLocalTax() As Decimal
        Get
            Return Me.cityLocalTaxField
        End Get
        Set
            Me.cityLocalTaxField = value
        End Set
    End Property
    
    Public Property CountyTax() As Decimal
        Get
            Return Me.countyTaxField
        End Get
        Set
            Me.countyTaxField = value
        End Set
    End Property
    
    Public Property CountyLocalTax() As Decimal
        Get
            Return Me.countyLocalTaxField
        End Get
        Set
            Me.countyLocalTaxField = value
        End Set
    End Property
    
    Public Property ManualTax() As Decimal
        Get
            Return Me.manualTaxField
        End Get
        Set
            Me.manualTaxField = value
        End Set
    End Property
    
    Public Property IsStateTaxOverride() As Boolean
        Get
            Return Me.isStateTaxOverrideField
        End Get
        Set
            Me.isStateTaxOverrideField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter does not renumber other lines or check for duplicates, so two lines can share an
    ''' OrderLine value.
    ''' </summary>
    Public Property OrderLine() As Integer
        Get
            Return Me.orderLineField
        End Get
        Set
            Me.orderLineField = value
        End Set
    End Property
    
    Public Property Reference1() As String
        Get
            Return Me.reference1Field
        End Get
        Set
            Me.reference1Field = value
        End Set
    End Property
    
    Public Property ShippingPriceEach() As Decimal
        Get
            Return Me.shippingPriceEachField
        End Get
        Set
            Me.shippingPriceEachField = value
        End Set
    End Property
    
    ''' <summary>
    ''' HandlingFee is the last property of the line record. Like every Decimal here, it reads 0
    ''' when the XML omits it, and that cannot be told apart from a real zero fee.
    ''' </summary>
    Public Property HandlingFee() As Decimal
        Get
            Return Me.handlingFeeField
        End Get
        Set
            Me.handlingFeeField = value
        End Set
    End Property
End Class
