' Defines request objects that each hold the values for one call and are written to XML by
' XmlSerializer in the service's namespace, together with the members they inherit from
' ApiRequest. Every property passes straight through to one private field. The setter stores the
' value without any check and the getter returns it unchanged, so properties can be filled in any
' order and no state is shared between instances. What reaches the wire depends on each property's
' type and attributes. Integer and other plain value-type properties read as their default when
' unset. Nothing strings and arrays are left out. Nullable properties marked IsNullable write an
' explicit nil element.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class AddProductsToCategoryRequest
    Inherits ImportCommissionAdjustments.com.exigo.api.ApiRequest
    
    ''' <summary>
    ''' An Integer has no empty state, so a request whose WebID is never set reads back 0 and is
    ''' serialized as &lt;WebID&gt;0&lt;/WebID&gt; instead of being left out.
    ''' </summary>
    Private webIDField As Integer
    
    ''' <summary>
    ''' Follows the same rule as WebID: an unset value means 0 on the wire. No range or existence
    ''' check happens in this class, so the caller must fill it in before sending.
    ''' </summary>
    Private categoryIDField As Integer
    
    ''' <summary>
    ''' Stays Nothing until assigned, and XmlSerializer omits a Nothing array. An empty array is
    ''' written as a bare &lt;ItemCodes /&gt; element, and {"A1","B2"} becomes
    ''' &lt;ItemCodes&gt;&lt;string&gt;A1&lt;/string&gt;&lt;string&gt;B2&lt;/string&gt;&lt;/ItemCodes&gt;,
    ''' with order and duplicates kept.
    ''' </summary>
    Private itemCodesField() As String
    
    '''<remarks/>
    Public Property WebID() As Integer
        Get
            ' Returns the stored number with no fallback, so a caller testing for an unset WebID
            ' can only treat 0 as that case.
            Return Me.webIDField
        End Get
        Set
            ' Accepts any Integer, negatives included; the serializer writes whatever was stored
            ' last.
            Me.webIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CategoryID() As Integer
        Get
            Return Me.categoryIDField
        End Get
        Set
            ' Assigning twice keeps only the second value; nothing here records earlier values or
            ' tracks changes.
            Me.categoryIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ItemCodes() As String()
        Get
            ' Hands back the stored array reference itself, so writing to an element of the result
            ' changes what this request will send.
            Return Me.itemCodesField
        End Get
        Set
            ' Keeps the caller's array by reference. Edits the caller makes to that array after
            ' this point still appear in the request when it is serialized.
            Me.itemCodesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class AddPartyGuestsRequest
    Inherits ImportCommissionAdjustments.com.exigo.api.ApiRequest
    
    ''' <summary>
    ''' An Integer with no absent state, so a party ID that was never given cannot be told apart
    ''' from 0, whether it is read back or written out.
    ''' </summary>
    Private partyIDField As Integer
    
    ''' <summary>
    ''' Written as one &lt;int&gt; child per element, so {3, 7} becomes
    ''' &lt;GuestIDs&gt;&lt;int&gt;3&lt;/int&gt;&lt;int&gt;7&lt;/int&gt;&lt;/GuestIDs&gt;. A
    ''' repeated ID is sent as many times as it occurs, and a Nothing array drops the element.
    ''' </summary>
    Private guestIDsField() As Integer
    
    '''<remarks/>
    Public Property PartyID() As Integer
        Get
            Return Me.partyIDField
        End Get
        Set
            Me.partyIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property GuestIDs() As Integer()
        Get
            ' Shares the stored array with the caller rather than handing out a separate one.
            Return Me.guestIDsField
        End Get
        Set
            ' Replacing the array swaps the whole list. Arrays have a fixed length, so adding one
            ' guest means building a new, longer array and assigning it here.
            Me.guestIDsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class UpdateWebCategoryRequest
    Inherits ImportCommissionAdjustments.com.exigo.api.ApiRequest
    
    ''' <summary>
    ''' Reads 0 until set and is serialized as that number, because an Integer cannot be Nothing.
    ''' </summary>
    Private webIDField As Integer
    
    ''' <summary>
    ''' Written as a separate element next to WebID; neither value constrains the other in this
    ''' class.
    ''' </summary>
    Private categoryIDField As Integer
    
    ''' <summary>
    ''' This property has no IsNullable marker, so Nothing omits &lt;Description&gt; entirely while
    ''' "" writes an empty &lt;Description /&gt; element. The two cases reach the service
    ''' differently.
    ''' </summary>
    Private descriptionField As String
    
    '''<remarks/>
    Public Property WebID() As Integer
        Get
            Return Me.webIDField
        End Get
        Set
            Me.webIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CategoryID() As Integer
        Get
            Return Me.categoryIDField
        End Get
        Set
            Me.categoryIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Description() As String
        Get
            ' Returns exactly what was stored, including Nothing, so callers cannot assume a
            ' non-empty string.
            Return Me.descriptionField
        End Get
        Set
            ' No trimming or length limit is applied here; the text goes to the serializer as
            ' given.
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
Partial Public Class UpdateMailFolderRequest
    Inherits ImportCommissionAdjustments.com.exigo.api.ApiRequest
    
    ''' <summary>
    ''' An Integer with no unset state, so 0 is sent when the caller never assigns it.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Follows the same default rule as CustomerID: a folder ID that was never assigned reads and
    ''' serializes as 0.
    ''' </summary>
    Private mailFolderIDField As Integer
    
    ''' <summary>
    ''' Nothing leaves the folder name out of the XML, while "" writes an empty element instead.
    ''' </summary>
    Private mailFolderNameField As String
    
    ''' <summary>
    ''' Sent as an independent element beside CustomerID. When CustomerKey is Nothing it is dropped
    ''' but CustomerID still goes out, as 0 if unset, so the two can never both be absent.
    ''' </summary>
    Private customerKeyField As String
    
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
    Public Property MailFolderID() As Integer
        Get
            Return Me.mailFolderIDField
        End Get
        Set
            Me.mailFolderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MailFolderName() As String
        Get
            Return Me.mailFolderNameField
        End Get
        Set
            ' The serializer escapes characters such as & and <, so "A&B" travels as A&amp;B and
            ' parses back unchanged.
            Me.mailFolderNameField = value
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
Partial Public Class UpdateItemRequest
    Inherits ImportCommissionAdjustments.com.exigo.api.ApiRequest
    
    ''' <summary>
    ''' None of the String properties in this class carry IsNullable. Each Nothing string, this one
    ''' included, is left out of the XML rather than sent as nil.
    ''' </summary>
    Private itemCodeField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' A Nullable Decimal marked IsNullable. No value writes &lt;Weight xsi:nil="true" /&gt;, and
    ''' 2.5 writes &lt;Weight&gt;2.5&lt;/Weight&gt; in invariant format, so a comma-decimal culture
    ''' on the calling machine does not change the text.
    ''' </summary>
    Private weightField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' A plain string: Nothing omits the element, and "" sends an empty one.
    ''' </summary>
    Private notesField As String
    
    ''' <summary>
    ''' Has three states on the wire: Nothing gives a nil element, True gives true and False gives
    ''' false. An unset flag is therefore not the same as False.
    ''' </summary>
    Private availableInAllCountryRegionsField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Follows the same three-state rule as AvailableInAllCountryRegions.
    ''' </summary>
    Private taxedInAllCountryRegionsField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Uses the same three-state rule; setting False sends an explicit false rather than leaving
    ''' the element out.
    ''' </summary>
    Private availableInAllWarehousesField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Reading Value while this holds no value throws InvalidOperationException, so callers check
    ''' HasValue first.
    ''' </summary>
    Private isVirtualField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' A Nullable Integer, so unlike the plain Integer IDs elsewhere in these requests it can go
    ''' out as nil. A value of 0 and no value produce different XML.
    ''' </summary>
    Private itemTypeIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' ShortDetail through ShortDetail4 are four independent strings. Filling ShortDetail3 while
    ''' ShortDetail2 is Nothing just omits the ShortDetail2 element; no values shift position.
    ''' </summary>
    Private shortDetailField As String
    
    Private shortDetail2Field As String
    
    Private shortDetail3Field As String
    
    Private shortDetail4Field As String
    
    ''' <summary>
    ''' LongDetail through LongDetail4 behave like the short details. No length limit is enforced
    ''' here, so text of any size is passed on to the XML writer.
    ''' </summary>
    Private longDetailField As String
    
    Private longDetail2Field As String
    
    Private longDetail3Field As String
    
    Private longDetail4Field As String
    
    ''' <summary>
    ''' OtherCheck1 to OtherCheck5 are separate Nullable flags. Each unset one is written as a nil
    ''' element, so all five elements appear even when none is set.
    ''' </summary>
    Private otherCheck1Field As System.Nullable(Of Boolean)
    
    Private otherCheck2Field As System.Nullable(Of Boolean)
    
    Private otherCheck3Field As System.Nullable(Of Boolean)
    
    Private otherCheck4Field As System.Nullable(Of Boolean)
    
    Private otherCheck5Field As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Field1 through Field10 are plain strings without the nil marker the Boolean properties use,
    ''' so an unset field disappears from the XML.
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
    
    ''' <summary>
    ''' An unset value is written as nil, while True and False are sent as the literals true and
    ''' false.
    ''' </summary>
    Private hideFromSearchField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Follows the same Nullable Boolean rule; only an assigned value carries true or false.
    ''' </summary>
    Private isSubscriptionUpdateField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' A Nullable Boolean like the other flags in this class; Nothing and False produce different
    ''' elements.
    ''' </summary>
    Private isPointIncrementField As System.Nullable(Of Boolean)
    
    '''<remarks/>
    Public Property ItemCode() As String
        Get
            Return Me.itemCodeField
        End Get
        Set
            Me.itemCodeField = value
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
    Public Property Weight() As System.Nullable(Of Decimal)
        Get
            ' Returns the Nullable as stored. An unset weight has HasValue False, and calling
            ' Value on it throws.
            Return Me.weightField
        End Get
        Set
            ' Assigning Nothing clears a weight set earlier, so the next serialization writes nil
            ' again.
            Me.weightField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AvailableInAllCountryRegions() As System.Nullable(Of Boolean)
        Get
            Return Me.availableInAllCountryRegionsField
        End Get
        Set
            Me.availableInAllCountryRegionsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TaxedInAllCountryRegions() As System.Nullable(Of Boolean)
        Get
            Return Me.taxedInAllCountryRegionsField
        End Get
        Set
            Me.taxedInAllCountryRegionsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AvailableInAllWarehouses() As System.Nullable(Of Boolean)
        Get
            Return Me.availableInAllWarehousesField
        End Get
        Set
            Me.availableInAllWarehousesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsVirtual() As System.Nullable(Of Boolean)
        Get
            Return Me.isVirtualField
        End Get
        Set
            Me.isVirtualField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ItemTypeID() As System.Nullable(Of Integer)
        Get
            Return Me.itemTypeIDField
        End Get
        Set
            ' Setting 0 is kept as a real value, separate from Nothing, and is written as
            ' <ItemTypeID>0</ItemTypeID>.
            Me.itemTypeIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShortDetail() As String
        Get
            Return Me.shortDetailField
        End Get
        Set
            Me.shortDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShortDetail2() As String
        Get
            Return Me.shortDetail2Field
        End Get
        Set
            Me.shortDetail2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShortDetail3() As String
        Get
            Return Me.shortDetail3Field
        End Get
        Set
            Me.shortDetail3Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShortDetail4() As String
        Get
            Return Me.shortDetail4Field
        End Get
        Set
            Me.shortDetail4Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LongDetail() As String
        Get
            Return Me.longDetailField
        End Get
        Set
            Me.longDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LongDetail2() As String
        Get
            Return Me.longDetail2Field
        End Get
        Set
            Me.longDetail2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LongDetail3() As String
        Get
            Return Me.longDetail3Field
        End Get
        Set
            Me.longDetail3Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LongDetail4() As String
        Get
            Return Me.longDetail4Field
        End Get
        Set
            Me.longDetail4Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OtherCheck1() As System.Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable unchanged; GetValueOrDefault() yields False for a check
            ' that was never set.
            Return Me.otherCheck1Field
        End Get
        Set
            Me.otherCheck1Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OtherCheck2() As System.Nullable(Of Boolean)
        Get
            Return Me.otherCheck2Field
        End Get
        Set
            Me.otherCheck2Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OtherCheck3() As System.Nullable(Of Boolean)
        Get
            Return Me.otherCheck3Field
        End Get
        Set
            Me.otherCheck3Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OtherCheck4() As System.Nullable(Of Boolean)
        Get
            Return Me.otherCheck4Field
        End Get
        Set
            Me.otherCheck4Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OtherCheck5() As System.Nullable(Of Boolean)
        Get
            Return Me.otherCheck5Field
        End Get
        Set
            Me.otherCheck5Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Field1() As String
        Get
            Return Me.field1Field
        End Get
        Set
            ' Storing "" differs from storing Nothing: the first writes <Field1 />, the second
            ' writes no element at all.
            Me.field1Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Field2() As String
        Get
            Return Me.field2Field
        End Get
        Set
            Me.field2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Field3() As String
        Get
            Return Me.field3Field
        End Get
        Set
            Me.field3Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Field4() As String
        Get
            Return Me.field4Field
        End Get
        Set
            Me.field4Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Field5() As String
        Get
            Return Me.field5Field
        End Get
        Set
            Me.field5Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Field6() As String
        Get
            Return Me.field6Field
        End Get
        Set
            Me.field6Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Field7() As String
        Get
            Return Me.field7Field
        End Get
        Set
            Me.field7Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Field8() As String
        Get
            Return Me.field8Field
        End Get
        Set
            Me.field8Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Field9() As String
        Get
            Return Me.field9Field
        End Get
        Set
            Me.field9Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Field10() As String
        Get
            Return Me.field10Field
        End Get
        Set
            Me.field10Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property HideFromSearch() As System.Nullable(Of Boolean)
        Get
            Return Me.hideFromSearchField
        End Get
        Set
            Me.hideFromSearchField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsSubscriptionUpdate() As System.Nullable(Of Boolean)
        Get
            Return Me.isSubscriptionUpdateField
        End Get
        Set
            ' Assigning Nothing after True returns the flag to nil, not to False.
            Me.isSubscriptionUpdateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsPointIncrement() As System.Nullable(Of Boolean)
        Get
            Return Me.isPointIncrementField
        End Get
        Set
            Me.isPointIncrementField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class UpdateGuestRequest
    Inherits ImportCommissionAdjustments.com.exigo.api.ApiRequest
    
    ''' <summary>
    ''' A plain Integer, the only ID in this class without a Nullable wrapper, so it reads and
    ''' serializes as 0 until assigned.
    ''' </summary>
    Private guestIDField As Integer
    
    ''' <summary>
    ''' Nullable and marked IsNullable, so an unset CustomerID goes out as &lt;CustomerID
    ''' xsi:nil="true" /&gt; rather than 0. The Integer CustomerID in the other request classes here
    ''' behaves differently.
    ''' </summary>
    Private customerIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The one string in this class without IsNullable, so a Nothing key is left out of the XML
    ''' instead of being sent as nil.
    ''' </summary>
    Private customerKeyField As String
    
    ''' <summary>
    ''' Every name, address, phone and field string from here on carries IsNullable, which gives
    ''' three outcomes. Nothing writes &lt;FirstName xsi:nil="true" /&gt;, "" writes &lt;FirstName
    ''' /&gt;, and "abc" writes &lt;FirstName&gt;abc&lt;/FirstName&gt;.
    ''' </summary>
    Private firstNameField As String
    
    ''' <summary>
    ''' Follows the same nil, empty or text rule as FirstName.
    ''' </summary>
    Private middleNameField As String
    
    Private lastNameField As String
    
    ''' <summary>
    ''' Has the same three outcomes; a Nothing suffix is still sent, as a nil element.
    ''' </summary>
    Private nameSuffixField As String
    
    ''' <summary>
    ''' A Nothing company is written as nil, and "" gives an empty element.
    ''' </summary>
    Private companyField As String
    
    ''' <summary>
    ''' Nullable(Of T) requires a value type, so Gender is a structure or enum here. With no value
    ''' the element is written as nil rather than omitted.
    ''' </summary>
    Private genderField As System.Nullable(Of Gender)
    
    ''' <summary>
    ''' A Nullable Integer: 0 and unset produce different XML, a number versus a nil element.
    ''' </summary>
    Private guestStatusField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Nullable, so a caller can send nil instead of choosing a number.
    ''' </summary>
    Private languageIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Address1 to Address3 are independent, and each one left as Nothing becomes its own nil
    ''' element.
    ''' </summary>
    Private address1Field As String
    
    Private address2Field As String
    
    Private address3Field As String
    
    Private cityField As String
    
    Private countyField As String
    
    Private stateField As String
    
    ''' <summary>
    ''' Kept as a string, so leading zeros such as 01234 survive, which would be lost as a number.
    ''' </summary>
    Private zipField As String
    
    ''' <summary>
    ''' Free text; nothing in this class checks it against a list of countries.
    ''' </summary>
    Private countryField As String
    
    ''' <summary>
    ''' Phone strings are stored exactly as given, with no format or digit check.
    ''' </summary>
    Private phoneField As String
    
    Private phone2Field As String
    
    Private mobilePhoneField As String
    
    ''' <summary>
    ''' No address format check happens here; malformed text is sent unchanged.
    ''' </summary>
    Private emailField As String
    
    ''' <summary>
    ''' Field1 through Field15 all carry IsNullable, so an unset one is written as nil instead of
    ''' being dropped. Field1 to Field10 in the item request behave the other way.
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
    
    ''' <summary>
    ''' Date1 to Date5 are Nullable Date values marked IsNullable. An unset one gives a nil element,
    ''' and a set one is written as xs:dateTime text.
    ''' </summary>
    Private date1Field As System.Nullable(Of Date)
    
    Private date2Field As System.Nullable(Of Date)
    
    Private date3Field As System.Nullable(Of Date)
    
    Private date4Field As System.Nullable(Of Date)
    
    Private date5Field As System.Nullable(Of Date)
    
    ''' <summary>
    ''' A string marked IsNullable, written as a nil element when Nothing.
    ''' </summary>
    Private notesField As String
    
    '''<remarks/>
    Public Property GuestID() As Integer
        Get
            Return Me.guestIDField
        End Get
        Set
            ' Any Integer is accepted, and an assigned 0 cannot be told apart from a value that
            ' was never set.
            Me.guestIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CustomerID() As System.Nullable(Of Integer)
        Get
            ' Callers check HasValue before Value, because Value throws on an unset CustomerID.
            Return Me.customerIDField
        End Get
        Set
            ' Assigning Nothing returns the ID to the nil state.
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            ' Assigning "" and assigning Nothing are kept distinct; they reach the XML as an empty
            ' element and a nil element respectively.
            Me.firstNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MiddleName() As String
        Get
            Return Me.middleNameField
        End Get
        Set
            Me.middleNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastName() As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NameSuffix() As String
        Get
            Return Me.nameSuffixField
        End Get
        Set
            Me.nameSuffixField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Company() As String
        Get
            Return Me.companyField
        End Get
        Set
            Me.companyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Gender() As System.Nullable(Of Gender)
        Get
            Return Me.genderField
        End Get
        Set
            ' Setting Nothing clears any Gender value stored earlier.
            Me.genderField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property GuestStatus() As System.Nullable(Of Integer)
        Get
            Return Me.guestStatusField
        End Get
        Set
            Me.guestStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LanguageID() As System.Nullable(Of Integer)
        Get
            Return Me.languageIDField
        End Get
        Set
            Me.languageIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Address1() As String
        Get
            Return Me.address1Field
        End Get
        Set
            Me.address1Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Address2() As String
        Get
            Return Me.address2Field
        End Get
        Set
            Me.address2Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Address3() As String
        Get
            Return Me.address3Field
        End Get
        Set
            Me.address3Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property County() As String
        Get
            Return Me.countyField
        End Get
        Set
            Me.countyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property State() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Zip() As String
        Get
            Return Me.zipField
        End Get
        Set
            Me.zipField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Phone2() As String
        Get
            Return Me.phone2Field
        End Get
        Set
            Me.phone2Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MobilePhone() As String
        Get
            Return Me.mobilePhoneField
        End Get
        Set
            Me.mobilePhoneField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field1() As String
        Get
            Return Me.field1Field
        End Get
        Set
            Me.field1Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field2() As String
        Get
            Return Me.field2Field
        End Get
        Set
            Me.field2Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field3() As String
        Get
            Return Me.field3Field
        End Get
        Set
            Me.field3Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field4() As String
        Get
            Return Me.field4Field
        End Get
        Set
            Me.field4Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field5() As String
        Get
            Return Me.field5Field
        End Get
        Set
            Me.field5Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field6() As String
        Get
            Return Me.field6Field
        End Get
        Set
            Me.field6Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field7() As String
        Get
            Return Me.field7Field
        End Get
        Set
            Me.field7Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field8() As String
        Get
            Return Me.field8Field
        End Get
        Set
            Me.field8Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field9() As String
        Get
            Return Me.field9Field
        End Get
        Set
            Me.field9Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field10() As String
        Get
            Return Me.field10Field
        End Get
        Set
            Me.field10Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field11() As String
        Get
            Return Me.field11Field
        End Get
        Set
            Me.field11Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field12() As String
        Get
            Return Me.field12Field
        End Get
        Set
            Me.field12Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field13() As String
        Get
            Return Me.field13Field
        End Get
        Set
            Me.field13Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field14() As String
        Get
            Return Me.field14Field
        End Get
        Set
            Me.field14Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field15() As String
        Get
            Return Me.field15Field
        End Get
        Set
            Me.field15Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Date1() As System.Nullable(Of Date)
        Get
            Return Me.date1Field
        End Get
        Set
            ' The Date is stored with its Kind untouched; no conversion to UTC or local time
            ' happens in this class.
            Me.date1Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Date2() As System.Nullable(Of Date)
        Get
            Return Me.date2Field
        End Get
        Set
            Me.date2Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Date3() As System.Nullable(Of Date)
        Get
            Return Me.date3Field
        End Get
        Set
            Me.date3Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Date4() As System.Nullable(Of Date)
        Get
            Return Me.date4Field
        End Get
        Set
            Me.date4Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Date5() As System.Nullable(Of Date)
        Get
            Return Me.date5Field
        End Get
        Set
            Me.date5Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class UpdateEntityRequest
    Inherits ImportCommissionAdjustments.com.exigo.api.ApiRequest
    
    ''' <summary>
    ''' Stored as assigned with no check. The contents written under &lt;Entity&gt; come from the
    ''' Entity type's own serializable members.
    ''' </summary>
    Private entityField As Entity
    
    ''' <summary>
    ''' A separate string sent next to Entity. Nothing in this class checks that it matches the
    ''' object held in Entity, and a Nothing value omits the element.
    ''' </summary>
    Private entityNameField As String
    
    '''<remarks/>
    Public Property Entity() As Entity
        Get
            Return Me.entityField
        End Get
        Set
            ' Assigning a new Entity replaces the reference held before; only the latest one is
            ' serialized.
            Me.entityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EntityName() As String
        Get
            Return Me.entityNameField
        End Get
        Set
            Me.entityNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class UpdateEmailTemplateRequest
    Inherits ImportCommissionAdjustments.com.exigo.api.ApiRequest
    
    ''' <summary>
    ''' An Integer with no unset state, so it reads 0 until assigned.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Also 0 until set, and nothing here checks that the template relates to CustomerID.
    ''' </summary>
    Private templateIDField As Integer
    
    ''' <summary>
    ''' Nothing omits the element, and "" sends it empty.
    ''' </summary>
    Private descriptionField As String
    
    ''' <summary>
    ''' Content travels as escaped element text. For example, &lt;b&gt;Hi&lt;/b&gt; is written as
    ''' &amp;lt;b&amp;gt;Hi&amp;lt;/b&amp;gt; and reads back as the original markup after parsing.
    ''' </summary>
    Private contentField As String
    
    ''' <summary>
    ''' An optional string sent beside the numeric CustomerID; Nothing drops only this element.
    ''' </summary>
    Private customerKeyField As String
    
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
    Public Property TemplateID() As Integer
        Get
            Return Me.templateIDField
        End Get
        Set
            Me.templateIDField = value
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
    Public Property Content() As String
        Get
            Return Me.contentField
        End Get
        Set
            ' No size limit is applied before the text is handed to the serializer.
            Me.contentField = value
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
Partial Public Class UpdateEmailStatusRequest
    Inherits ImportCommissionAdjustments.com.exigo.api.ApiRequest
    
    ''' <summary>
    ''' An Integer defaulting to 0, written as its own element alongside MailID.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Reads 0 until assigned, and no range check is made.
    ''' </summary>
    Private mailIDField As Integer
    
    ''' <summary>
    ''' Has neither a Nullable wrapper nor an IsNullable attribute, so the serializer writes
    ''' whatever this field holds, its default included when the property was never set.
    ''' </summary>
    Private mailStatusTypeField As MailStatusType
    
    ''' <summary>
    ''' Dropped from the XML when Nothing, while CustomerID is sent regardless.
    ''' </summary>
    Private customerKeyField As String
    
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
    Public Property MailID() As Integer
        Get
            Return Me.mailIDField
        End Get
        Set
            Me.mailIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MailStatusType() As MailStatusType
        Get
            ' The property shares its name with its type; inside this class, As MailStatusType
            ' still resolves to the type.
            Return Me.mailStatusTypeField
        End Get
        Set
            Me.mailStatusTypeField = value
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
Partial Public Class UpdateCustomerContactRequest
    Inherits ImportCommissionAdjustments.com.exigo.api.ApiRequest
    
    ''' <summary>
    ''' An Integer that reads 0 until set.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Reads 0 until set; nothing in this class ties it to CustomerID.
    ''' </summary>
    Private customerContactIDField As Integer
    
    ''' <summary>
    ''' Unlike in the guest request, these contact strings have no IsNullable. A Nothing FirstName
    ''' is omitted rather than sent as nil, while "" still writes an empty element.
    ''' </summary>
    Private firstNameField As String
    
    Private lastNameField As String
    
    Private middleNameField As String
    
    Private companyField As String
    
    ''' <summary>
    ''' BusinessPhone, HomePhone, Mobile and Fax are separate free-text strings with no format
    ''' check.
    ''' </summary>
    Private businessPhoneField As String
    
    Private homePhoneField As String
    
    Private mobileField As String
    
    Private faxField As String
    
    ''' <summary>
    ''' Stored as given; no address syntax check happens here.
    ''' </summary>
    Private emailField As String
    
    Private address1Field As String
    
    Private address2Field As String
    
    ''' <summary>
    ''' City, State, Zip and Country are independent strings, and each is left out when Nothing.
    ''' </summary>
    Private cityField As String
    
    Private stateField As String
    
    Private zipField As String
    
    Private countryField As String
    
    ''' <summary>
    ''' The only Nullable member of this class. No value writes &lt;BirthDate xsi:nil="true" /&gt;,
    ''' and a set Date is written as xs:dateTime text.
    ''' </summary>
    Private birthDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' A plain string, omitted from the XML when Nothing.
    ''' </summary>
    Private notesField As String
    
    ''' <summary>
    ''' The six social profile strings from here to Twitter accept any text, a handle or a full
    ''' profile address alike. Each is left out when Nothing.
    ''' </summary>
    Private linkedInField As String
    
    Private facebookField As String
    
    Private blogField As String
    
    Private mySpaceField As String
    
    Private googlePlusField As String
    
    Private twitterField As String
    
    ''' <summary>
    ''' Omitted when Nothing, while CustomerID is still sent.
    ''' </summary>
    Private customerKeyField As String
    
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
    Public Property CustomerContactID() As Integer
        Get
            Return Me.customerContactIDField
        End Get
        Set
            Me.customerContactIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LastName() As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MiddleName() As String
        Get
            Return Me.middleNameField
        End Get
        Set
            Me.middleNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Company() As String
        Get
            Return Me.companyField
        End Get
        Set
            Me.companyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BusinessPhone() As String
        Get
            Return Me.businessPhoneField
        End Get
        Set
            Me.businessPhoneField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HomePhone() As String
        Get
            Return Me.homePhoneField
        End Get
        Set
            Me.homePhoneField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Mobile() As String
        Get
            Return Me.mobileField
        End Get
        Set
            Me.mobileField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Fax() As String
        Get
            Return Me.faxField
        End Get
        Set
            Me.faxField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Address1() As String
        Get
            Return Me.address1Field
        End Get
        Set
            Me.address1Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Address2() As String
        Get
            Return Me.address2Field
        End Get
        Set
            Me.address2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property State() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Zip() As String
        Get
            Return Me.zipField
        End Get
        Set
            Me.zipField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property BirthDate() As System.Nullable(Of Date)
        Get
            ' Reading Value while unset throws, so callers check HasValue first.
            Return Me.birthDateField
        End Get
        Set
            ' Assigning Nothing clears a stored birth date, so the next serialization writes nil.
            Me.birthDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LinkedIn() As String
        Get
            Return Me.linkedInField
        End Get
        Set
            Me.linkedInField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Facebook() As String
        Get
            Return Me.facebookField
        End Get
        Set
            Me.facebookField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Blog() As String
        Get
            Return Me.blogField
        End Get
        Set
            Me.blogField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MySpace() As String
        Get
            Return Me.mySpaceField
        End Get
        Set
            Me.mySpaceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property GooglePlus() As String
        Get
            Return Me.googlePlusField
        End Get
        Set
            Me.googlePlusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Twitter() As String
        Get
            Return Me.twitterField
        End Get
        Set
            Me.twitterField = value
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
