Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global.IntegrationSuite.MsCrmMetadataService

''' <summary>
''' Client of the CRM metadata web service: the entities, their attributes, relationships and
''' privileges. Discover and Dispose are the ones SoapHttpClientProtocol brings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="MetadataServiceSoap", [Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class MetadataService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/crm/2006/WebServices/RetrieveMetadata", RequestNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", ResponseNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RetrieveMetadata(ByVal flags As MetadataFlags) As <System.Xml.Serialization.XmlElementAttribute("Metadata")> Metadata
        ' Invoke wraps flags in a RetrieveMetadata request element, posts it to Url with the
        ' SOAPAction named above, and hands back the deserialized response parts in order. Because
        ' MetadataFlags is a Flags enum, the serializer writes a combined value as a
        ' space-separated list of member names: IncludeAttributes Or IncludeRelationships is 2 Or
        ' 8 = 10 and goes out as "IncludeAttributes IncludeRelationships". All is 15, which is 1 +
        ' 2 + 4 + 8.
        Dim results() As Object = Me.Invoke("RetrieveMetadata", New Object() {flags})
        ' The method has no ByRef parameters, so the response carries only the return value, at
        ' index 0. A SOAP fault makes Invoke throw a SoapException before this cast is reached.
        Return CType(results(0), Metadata)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/crm/2006/WebServices/RetrieveEntityMetadata", RequestNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", ResponseNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RetrieveEntityMetadata(ByVal entityName As String, ByVal flags As EntityFlags) As <System.Xml.Serialization.XmlElementAttribute("EntityMetadata")> EntityMetadata
        ' The order of this array must match the parameter order in the signature, since Invoke
        ' pairs values with parameters by position. EntityFlags works like MetadataFlags:
        ' EntityOnly Or IncludePrivileges is 1 Or 4 = 5, and All is 15.
        Dim results() As Object = Me.Invoke("RetrieveEntityMetadata", New Object() {entityName, flags})
        ' The cast yields a single EntityMetadata. Which of its arrays are filled depends on what
        ' the response holds, so an array the response leaves out stays Nothing.
        Return CType(results(0), EntityMetadata)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/crm/2006/WebServices/RetrieveAttributeMetadata", RequestNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", ResponseNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RetrieveAttributeMetadata(ByVal entityName As String, ByVal attributeName As String) As <System.Xml.Serialization.XmlElementAttribute("AttributeMetadata")> AttributeMetadata
        ' Both names go out as plain strings in this order. Nothing is checked here, so an empty
        ' or unknown name only fails if the server answers with a fault.
        Dim results() As Object = Me.Invoke("RetrieveAttributeMetadata", New Object() {entityName, attributeName})
        ' Thanks to the XmlInclude list on AttributeMetadata, the object can be one of its derived
        ' classes, chosen by the xsi:type in the response. A caller tests it with TypeOf, for
        ' example to reach Options on a PicklistAttributeMetadata, before casting further.
        Return CType(results(0), AttributeMetadata)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class Metadata
    
    ''' <summary>
    ''' Stays Nothing when the response has no Entities element, so callers check it before looping.
    ''' </summary>
    Private entitiesField As EntityMetadata()
    
    ''' <summary>
    ''' IsNullable false makes each item an element without xsi:nil, so Nothing entries in the array
    ''' are skipped on output rather than written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property Entities() As EntityMetadata()
        Get
            Return Me.entitiesField
        End Get
        Set
            ' The setter keeps the caller's array itself, so later changes to that array show
            ' through this property.
            Me.entitiesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class EntityMetadata
    
    ''' <summary>
    ''' Every field here starts as Nothing and is only set when its element appears in the response.
    ''' </summary>
    Private nameField As String
    Private displayNameField As String
    Private descriptionField As String
    ''' <summary>
    ''' PrimaryKey is a plain string, not a reference into Attributes. Finding its AttributeMetadata
    ''' means comparing names across that array.
    ''' </summary>
    Private primaryKeyField As String
    ''' <summary>
    ''' Items may be derived AttributeMetadata types, chosen per element by xsi:type.
    ''' </summary>
    Private attributesField As AttributeMetadata()
    ''' <summary>
    ''' Each RelationshipMetadata here pairs an attribute name with an entity name, both as strings.
    ''' </summary>
    Private referencesFromField As RelationshipMetadata()
    ''' <summary>
    ''' Each entry carries only a PrivilegeType value.
    ''' </summary>
    Private privilegesField As SecurityPrivilegeMetadata()
    
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    Public Property DisplayName() As String
        Get
            Return Me.displayNameField
        End Get
        Set
            Me.displayNameField = value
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
    
    Public Property PrimaryKey() As String
        Get
            Return Me.primaryKeyField
        End Get
        Set
            Me.primaryKeyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing entries are dropped on output, as with Metadata.Entities. An absent wrapper element
    ''' leaves the property Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property Attributes() As AttributeMetadata()
        Get
            Return Me.attributesField
        End Get
        Set
            ' Stores the array by reference, without copying.
            Me.attributesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Has the same array rules as Attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property ReferencesFrom() As RelationshipMetadata()
        Get
            Return Me.referencesFromField
        End Get
        Set
            Me.referencesFromField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Has the same array rules as Attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property Privileges() As SecurityPrivilegeMetadata()
        Get
            Return Me.privilegesField
        End Get
        Set
            Me.privilegesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DecimalAttributeMetadata)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FloatAttributeMetadata)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(IntegerAttributeMetadata)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MoneyAttributeMetadata)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PicklistAttributeMetadata)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(StringAttributeMetadata)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class AttributeMetadata
    
    ''' <summary>
    ''' The string fields stay Nothing when their elements are absent.
    ''' </summary>
    Private nameField As String
    Private displayNameField As String
    Private descriptionField As String
    ''' <summary>
    ''' An absent Type element leaves the default 0, which is the first member, Boolean. So a
    ''' missing type reads the same as a real Boolean attribute. An element name that matches no
    ''' AttributeType member makes deserialization throw an InvalidOperationException.
    ''' </summary>
    Private typeField As AttributeType
    ''' <summary>
    ''' An absent element leaves 0, which reads as None, the first member of AttributeRequiredLevel.
    ''' </summary>
    Private requiredLevelField As AttributeRequiredLevel
    ''' <summary>
    ''' These are value types with no matching Specified flag, so an absent element and an explicit
    ''' false both read as False.
    ''' </summary>
    Private validForCreateField As Boolean
    Private validForUpdateField As Boolean
    
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    Public Property DisplayName() As String
        Get
            Return Me.displayNameField
        End Get
        Set
            Me.displayNameField = value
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
    ''' Type and the runtime class are separate values. Nothing here ties Type = Picklist to the
    ''' object being a PicklistAttributeMetadata, so code that relies on one should not assume the
    ''' other.
    ''' </summary>
    Public Property Type() As AttributeType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds one of the five AttributeRequiredLevel names, for example Required or ReadOnly.
    ''' </summary>
    Public Property RequiredLevel() As AttributeRequiredLevel
        Get
            Return Me.requiredLevelField
        End Get
        Set
            Me.requiredLevelField = value
        End Set
    End Property
    
    Public Property ValidForCreate() As Boolean
        Get
            Return Me.validForCreateField
        End Get
        Set
            Me.validForCreateField = value
        End Set
    End Property
    
    Public Property ValidForUpdate() As Boolean
        Get
            Return Me.validForUpdateField
        End Get
        Set
            Me.validForUpdateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class DecimalAttributeMetadata
    Inherits AttributeMetadata
    
    ''' <summary>
    ''' These four fields are value types, so an absent element leaves 0. MinValue 0 and MaxValue 0
    ''' then cannot be told apart from a real range of zero to zero.
    ''' </summary>
    Private maxValueField As Decimal
    Private minValueField As Decimal
    ''' <summary>
    ''' Precision is a plain Integer. Nothing here limits its range or ties it to the scale of the
    ''' Decimal values.
    ''' </summary>
    Private precisionField As Integer
    ''' <summary>
    ''' Defaults to 0 when absent, like the bounds above.
    ''' </summary>
    Private defaultValueField As Decimal
    
    ''' <summary>
    ''' Nothing here checks that MaxValue is at least MinValue.
    ''' </summary>
    Public Property MaxValue() As Decimal
        Get
            Return Me.maxValueField
        End Get
        Set
            Me.maxValueField = value
        End Set
    End Property
    
    Public Property MinValue() As Decimal
        Get
            Return Me.minValueField
        End Get
        Set
            Me.minValueField = value
        End Set
    End Property
    
    Public Property Precision() As Integer
        Get
            Return Me.precisionField
        End Get
        Set
            Me.precisionField = value
        End Set
    End Property
    
    Public Property DefaultValue() As Decimal
        Get
            Return Me.defaultValueField
        End Get
        Set
            Me.defaultValueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class FloatAttributeMetadata
    Inherits AttributeMetadata
    
    ''' <summary>
    ''' These are the same members as DecimalAttributeMetadata but held as Double, so bounds and
    ''' default carry binary floating-point rounding. Absent elements still read as 0.
    ''' </summary>
    Private maxValueField As Double
    Private minValueField As Double
    ''' <summary>
    ''' Precision is an Integer here too, with no range check.
    ''' </summary>
    Private precisionField As Integer
    Private defaultValueField As Double
    
    ''' <summary>
    ''' No ordering between MaxValue and MinValue is enforced.
    ''' </summary>
    Public Property MaxValue() As Double
        Get
            Return Me.maxValueField
        End Get
        Set
            Me.maxValueField = value
        End Set
    End Property
    
    Public Property MinValue() As Double
        Get
            Return Me.minValueField
        End Get
        Set
            Me.minValueField = value
        End Set
    End Property
    
    Public Property Precision() As Integer
        Get
            Return Me.precisionField
        End Get
        Set
            Me.precisionField = value
        End Set
    End Property
    
    Public Property DefaultValue() As Double
        Get
            Return Me.defaultValueField
        End Get
        Set
            Me.defaultValueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class IntegerAttributeMetadata
    Inherits AttributeMetadata
    
    ''' <summary>
    ''' Integer bounds and default also read as 0 when their elements are absent. MinValue and
    ''' MaxValue are not checked against each other or against DefaultValue.
    ''' </summary>
    Private maxValueField As Integer
    Private minValueField As Integer
    Private defaultValueField As Integer
    
    Public Property MaxValue() As Integer
        Get
            Return Me.maxValueField
        End Get
        Set
            Me.maxValueField = value
        End Set
    End Property
    
    Public Property MinValue() As Integer
        Get
            Return Me.minValueField
        End Get
        Set
            Me.minValueField = value
        End Set
    End Property
    
    Public Property DefaultValue() As Integer
        Get
            Return Me.defaultValueField
        End Get
        Set
            Me.defaultValueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class MoneyAttributeMetadata
    Inherits AttributeMetadata
    
    ''' <summary>
    ''' Unlike the Decimal and Float classes, this one carries no MinValue or MaxValue, only
    ''' Precision and a Decimal default.
    ''' </summary>
    Private precisionField As Integer
    ''' <summary>
    ''' An absent element reads as 0, the same as an explicit zero default.
    ''' </summary>
    Private defaultValueField As Decimal
    
    Public Property Precision() As Integer
        Get
            Return Me.precisionField
        End Get
        Set
            Me.precisionField = value
        End Set
    End Property
    
    Public Property DefaultValue() As Decimal
        Get
            Return Me.defaultValueField
        End Get
        Set
            Me.defaultValueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class StringAttributeMetadata
    Inherits AttributeMetadata
    
    ''' <summary>
    ''' An absent element leaves 0, which reads the same as a maximum length of zero.
    ''' </summary>
    Private maxLengthField As Integer
    ''' <summary>
    ''' Being a reference type, this stays Nothing when absent, which differs from an empty string
    ''' that the response sends.
    ''' </summary>
    Private defaultValueField As String
    
    Public Property MaxLength() As Integer
        Get
            Return Me.maxLengthField
        End Get
        Set
            Me.maxLengthField = value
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class PicklistAttributeMetadata
    Inherits AttributeMetadata
    
    ''' <summary>
    ''' Stays Nothing when the response has no Options element. Items go through the same non-nil
    ''' item rule as the other arrays.
    ''' </summary>
    Private optionsField As [Option]()
    
    ''' <summary>
    ''' Option is bracketed because it is a Visual Basic keyword. The brackets only escape the name
    ''' and change nothing in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property Options() As [Option]()
        Get
            Return Me.optionsField
        End Get
        Set
            Me.optionsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class [Option]
    
    ''' <summary>
    ''' The integer stored for this choice. It reads as 0 if the element is absent, so a real option
    ''' 0 and a missing value look alike.
    ''' </summary>
    Private optionValueField As Integer
    ''' <summary>
    ''' Description stays Nothing when absent.
    ''' </summary>
    Private descriptionField As String
    
    ''' <summary>
    ''' Nothing here keeps OptionValue unique within one Options array, so callers that key by it
    ''' should allow duplicates.
    ''' </summary>
    Public Property OptionValue() As Integer
        Get
            Return Me.optionValueField
        End Get
        Set
            Me.optionValueField = value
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class RelationshipMetadata
    
    ''' <summary>
    ''' Both fields are names, not object references. Resolving ReferencingAttribute means searching
    ''' the owning entity's Attributes, and resolving ReferencedEntity means searching
    ''' Metadata.Entities, each by Name.
    ''' </summary>
    Private referencingAttributeField As String
    Private referencedEntityField As String
    
    ''' <summary>
    ''' Stays Nothing when the element is missing from the response.
    ''' </summary>
    Public Property ReferencingAttribute() As String
        Get
            Return Me.referencingAttributeField
        End Get
        Set
            Me.referencingAttributeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stays Nothing when absent, like ReferencingAttribute.
    ''' </summary>
    Public Property ReferencedEntity() As String
        Get
            Return Me.referencedEntityField
        End Get
        Set
            Me.referencedEntityField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SecurityPrivilegeMetadata
    
    ''' <summary>
    ''' An absent element leaves 0, which is PrivilegeType.None, the first member. An unknown name
    ''' throws during deserialization.
    ''' </summary>
    Private privilegeTypeField As PrivilegeType
    
    ''' <summary>
    ''' The property shares its name with the PrivilegeType enum. Inside this class, references to
    ''' the type still resolve, because As clauses take a type name.
    ''' </summary>
    Public Property PrivilegeType() As PrivilegeType
        Get
            Return Me.privilegeTypeField
        End Get
        Set
            Me.privilegeTypeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Enum AttributeType
    
    '''<remarks/>
    [Boolean]
    
    '''<remarks/>
    Customer
    
    '''<remarks/>
    DateTime
    
    '''<remarks/>
    [Decimal]
    
    '''<remarks/>
    Float
    
    '''<remarks/>
    [Integer]
    
    '''<remarks/>
    Lookup
    
    '''<remarks/>
    Money
    
    '''<remarks/>
    Owner
    
    '''<remarks/>
    PartyList
    
    '''<remarks/>
    Picklist
    
    '''<remarks/>
    PrimaryKey
    
    '''<remarks/>
    State
    
    '''<remarks/>
    Status
    
    '''<remarks/>
    [String]
    
    '''<remarks/>
    UniqueIdentifier
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Enum AttributeRequiredLevel
    
    '''<remarks/>
    None
    
    '''<remarks/>
    SystemRequired
    
    '''<remarks/>
    Required
    
    '''<remarks/>
    Recommended
    
    '''<remarks/>
    [ReadOnly]
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.FlagsAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Enum EntityFlags
    
    '''<remarks/>
    EntityOnly = 1
    
    '''<remarks/>
    IncludeAttributes = 2
    
    '''<remarks/>
    IncludePrivileges = 4
    
    '''<remarks/>
    IncludeRelationships = 8
    
    '''<remarks/>
    All = 15
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.FlagsAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Enum MetadataFlags
    
    '''<remarks/>
    EntitiesOnly = 1
    
    '''<remarks/>
    IncludeAttributes = 2
    
    '''<remarks/>
    IncludePrivileges = 4
    
    '''<remarks/>
    IncludeRelationships = 8
    
    '''<remarks/>
    All = 15
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Enum PrivilegeType
    
    '''<remarks/>
    None
    
    '''<remarks/>
    Create
    
    '''<remarks/>
    Read
    
    '''<remarks/>
    Write
    
    '''<remarks/>
    Delete
End Enum

End Namespace
