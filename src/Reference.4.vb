' Plain serializable classes describing a data model: a Schema holds a name and a list of Entity
' records, and each Entity carries its Property columns, its Navigation links and a string-pair
' navigation list, along with sync, logging and archiving settings. The types are shaped for
' XmlSerializer, which maps each public property to an element of the same name within the
' namespace set on each type. No member validates or computes anything, because every property is
' a direct pass-through to its private field. Whatever the XML holds, including nulls and any
' integer, reaches callers unchanged.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Root of the model. Entities stays Nothing until it is assigned or read from XML, so callers must
''' check it before looping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class Schema

    Private nameField As String

    Private entitiesField() As Entity

    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes this as a wrapper element named Entities with one child per Entity. A
    ''' Nothing array writes no wrapper at all, while an empty array writes an empty one.
    ''' </summary>
    Public Property Entities() As Entity()
        Get
            Return Me.entitiesField
        End Get
        Set
            Me.entitiesField = value
        End Set
    End Property
End Class

''' <summary>
''' One table-like record of the model. The three arrays describe its columns and relations, and the
''' numeric and flag fields keep their defaults of 0 and False when the XML leaves them out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class Entity

    Private schemaNameField As String

    Private dbSchemaField As String

    Private entityNameField As String

    ''' <summary>
    ''' EntityName and EntitySetName are stored separately, and nothing here derives one from the
    ''' other.
    ''' </summary>
    Private entitySetNameField As String

    Private propertiesField() As [Property]

    Private navigationsField() As Navigation

    ''' <summary>
    ''' Kept apart from navigationsField; no code here keeps the two lists in step.
    ''' </summary>
    Private navigationListField() As KeyValuePairOfStringString

    ''' <summary>
    ''' Integer rather than nullable, so an absent element and an explicit 0 look the same once
    ''' read.
    ''' </summary>
    Private syncTypeIDField As Integer

    ''' <summary>
    ''' The logging and archiving settings are independent fields. Nothing requires LogDateField to
    ''' be set when IsLog is True, or ArchiveDateField when ArchiveEnabled is True.
    ''' </summary>
    Private isLogField As Boolean

    Private maxLogDaysField As Integer

    Private logDateFieldField As String

    Private archiveEnabledField As Boolean

    Private archiveDateFieldField As String

    Private daysBeforeArchiveField As Integer

    Public Property SchemaName() As String
        Get
            Return Me.schemaNameField
        End Get
        Set
            Me.schemaNameField = value
        End Set
    End Property

    Public Property DbSchema() As String
        Get
            Return Me.dbSchemaField
        End Get
        Set
            Me.dbSchemaField = value
        End Set
    End Property

    Public Property EntityName() As String
        Get
            Return Me.entityNameField
        End Get
        Set
            Me.entityNameField = value
        End Set
    End Property

    Public Property EntitySetName() As String
        Get
            Return Me.entitySetNameField
        End Get
        Set
            Me.entitySetNameField = value
        End Set
    End Property

    Public Property Properties() As [Property]()
        Get
            Return Me.propertiesField
        End Get
        Set
            Me.propertiesField = value
        End Set
    End Property

    Public Property Navigations() As Navigation()
        Get
            Return Me.navigationsField
        End Get
        Set
            Me.navigationsField = value
        End Set
    End Property

    ''' <summary>
    ''' IsNullable false on the items means a Nothing entry is skipped rather than written as an
    ''' xsi:nil item, so a round trip can shorten the array. For example, three entries with the
    ''' middle one Nothing serialize as two.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property NavigationList() As KeyValuePairOfStringString()
        Get
            Return Me.navigationListField
        End Get
        Set
            Me.navigationListField = value
        End Set
    End Property

    Public Property SyncTypeID() As Integer
        Get
            Return Me.syncTypeIDField
        End Get
        Set
            Me.syncTypeIDField = value
        End Set
    End Property

    Public Property IsLog() As Boolean
        Get
            Return Me.isLogField
        End Get
        Set
            Me.isLogField = value
        End Set
    End Property

    Public Property MaxLogDays() As Integer
        Get
            Return Me.maxLogDaysField
        End Get
        Set
            Me.maxLogDaysField = value
        End Set
    End Property

    Public Property LogDateField() As String
        Get
            Return Me.logDateFieldField
        End Get
        Set
            Me.logDateFieldField = value
        End Set
    End Property

    Public Property ArchiveEnabled() As Boolean
        Get
            Return Me.archiveEnabledField
        End Get
        Set
            Me.archiveEnabledField = value
        End Set
    End Property

    Public Property ArchiveDateField() As String
        Get
            Return Me.archiveDateFieldField
        End Get
        Set
            Me.archiveDateFieldField = value
        End Set
    End Property

    Public Property DaysBeforeArchive() As Integer
        Get
            Return Me.daysBeforeArchiveField
        End Get
        Set
            Me.daysBeforeArchiveField = value
        End Set
    End Property
End Class

''' <summary>
''' The brackets escape the Visual Basic keyword Property so the class keeps that name. Each
''' instance describes one column of an Entity: its name, key and auto-number flags, nullability,
''' type, default and size.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class [Property]

    Private nameField As String

    ''' <summary>
    ''' The flags are separate Booleans, and nothing here rejects combinations such as IsKey
    ''' together with AllowDbNull.
    ''' </summary>
    Private isKeyField As Boolean

    Private isNewField As Boolean

    Private isAutoNumberField As Boolean

    Private allowDbNullField As Boolean

    Private typeField As PropertyType

    Private defaultNameField As String

    Private defaultValueField As String

    ''' <summary>
    ''' Nullable so that an unknown size differs from a size of zero.
    ''' </summary>
    Private sizeField As System.Nullable(Of Integer)

    Private autoGenerateField As String

    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property

    Public Property IsKey() As Boolean
        Get
            Return Me.isKeyField
        End Get
        Set
            Me.isKeyField = value
        End Set
    End Property

    Public Property IsNew() As Boolean
        Get
            Return Me.isNewField
        End Get
        Set
            Me.isNewField = value
        End Set
    End Property

    Public Property IsAutoNumber() As Boolean
        Get
            Return Me.isAutoNumberField
        End Get
        Set
            Me.isAutoNumberField = value
        End Set
    End Property

    Public Property AllowDbNull() As Boolean
        Get
            Return Me.allowDbNullField
        End Get
        Set
            Me.allowDbNullField = value
        End Set
    End Property

    Public Property Type() As PropertyType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property

    Public Property DefaultName() As String
        Get
            Return Me.defaultNameField
        End Get
        Set
            Me.defaultNameField = value
        End Set
    End Property

    Public Property DefaultValue() As String
        Get
            Return Me.defaultValueField
        End Get
        Set
            Me.defaultValueField = value
        End Set
    End Property

    ''' <summary>
    ''' IsNullable true makes a Nothing value serialize as an element marked xsi:nil="true" instead
    ''' of dropping the element, and a nil element reads back as Nothing. For example, Size = 50
    ''' writes the number 50, while Size = Nothing writes the empty nil-marked element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Size() As System.Nullable(Of Integer)
        Get
            Return Me.sizeField
        End Get
        Set
            Me.sizeField = value
        End Set
    End Property

    Public Property AutoGenerate() As String
        Get
            Return Me.autoGenerateField
        End Get
        Set
            Me.autoGenerateField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds only a name. Entity keeps an array of these in Navigations and a separate string-pair list
''' in NavigationList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class Navigation

    Private nameField As String

    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
End Class
