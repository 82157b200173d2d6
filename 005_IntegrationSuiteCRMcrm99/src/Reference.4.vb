' Defines the XML-serializable response types for a web service's operations, one class per
' operation, and most of them derive from Response. Most response classes add nothing to Response,
' so the concrete type alone shows which operation answered. A few carry one payload property,
' such as a single BusinessEntity, a BusinessEntityCollection, a SearchResults, a RolePrivilege
' array, a Guid or a string. BusinessEntityCollection and RolePrivilege are payload types rather
' than responses, and the response classes that hold them reuse them. Every type keeps a public
' parameterless constructor and read/write properties over private fields, which is what
' XmlSerializer needs to create instances and fill them member by member. Option Strict Off allows
' implicit narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Every class in this file carries this same attribute set. XmlType puts the type in the service's
''' WebServices XML namespace, and because no TypeName is given, the class name itself becomes the
''' XML type name. Renaming a class or changing its namespace therefore breaks the match with the
''' service's messages. Serializable allows runtime serialization, DebuggerStepThrough makes the
''' debugger step over the members, and DesignerCategory("code") keeps designer tooling from
''' treating the class as a visual component.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateQuoteCloseResponse
    Inherits Response
    
    ''' <summary>
    ''' XmlSerializer can only create instances through a public parameterless constructor, so this
    ''' one must stay public and take no arguments. DebuggerNonUserCode hides it from Just My Code
    ''' debugging.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' Runs Response's parameterless constructor, so whatever Response sets up on construction
        ' also happens for every instance of this class.
        MyBase.New
    End Sub
End Class

''' <summary>
''' Adds no members, so an instance serializes to an element holding only what it inherits from
''' Response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateProductResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Empty beyond Response; on the wire, only the class name SetStatePriceLevelResponse sets this
''' reply apart from its siblings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStatePriceLevelResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Same shape as the other empty SetState responses: no fields, only inherited Response members and
''' a public constructor.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStatePhoneCallResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Carries no result data; a caller that only needs to know the call returned can test for this
''' type and read nothing further.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateOrderCloseResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Another payload-free reply. Adding a property here would add a child element to its serialized
''' form, which the service's messages would then need to match.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateOpportunityResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateOpportunityCloseResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Empty; its constructor is kept only so that XmlSerializer can instantiate the type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateMailMergeTemplateResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateListResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateLetterResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' No members of its own, like the SetState classes above it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateLeadResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateKbArticleResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Empty reply type. SetStateIncidentResolutionResponse below is a separate XML type, even though
''' the names share a prefix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateIncidentResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateIncidentResolutionResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateImportMapResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateFaxResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Payload-free, like the entity-specific SetState replies around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateDynamicEntityResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateDiscountTypeResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateContractResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' The doubled suffix is part of the XML type name and must stay exactly as written. It is a
''' separate type from SetStateCampaignResponse just below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateCampaignResponseResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Distinct from SetStateCampaignResponseResponse above; both are empty, so only their type names
''' differ.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateCampaignResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateCampaignActivityResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetStateAccountResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' The SetRelated, SetParent and SetBusiness replies that follow carry no data either.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetRelatedResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetParentTeamResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetParentSystemUserResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetParentBusinessUnitResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetBusinessSystemUserResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SetBusinessEquipmentResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' The send replies begin here. SendTemplateResponse and SendFaxResponse are empty, while
''' SendEmailResponse below carries a value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SendTemplateResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SendFaxResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Unlike its neighbouring send replies, this one carries a payload: a single Subject string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SendEmailResponse
    Inherits Response
    
    ''' <summary>
    ''' Backs Subject. It stays Nothing when the reply has no Subject element, and a Nothing value
    ''' is left out entirely when serializing rather than written as an empty element.
    ''' </summary>
    Private subjectField As String
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' No XML attribute is applied, so Subject maps to a child element named Subject in the class's
    ''' namespace.
    ''' </summary>
    Public Property Subject() As String
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
        End Set
    End Property
End Class

''' <summary>
''' Returns a single Guid, exposed as Id.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SendEmailFromTemplateResponse
    Inherits Response
    
    ''' <summary>
    ''' Guid is a value type, so Id is never Nothing. It is always written when serializing, and a
    ''' reply that lacks the element leaves the field at the Guid default rather than signalling
    ''' absence.
    ''' </summary>
    Private idField As System.Guid
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Property Id() As System.Guid
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one SearchResults object, whose serialized form is defined entirely by the SearchResults
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SearchResponse
    Inherits Response
    
    Private searchResultsField As SearchResults
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The setter stores the reference as given and the getter returns that same object. Changes a
    ''' caller makes through it are therefore seen by everything else holding this response.
    ''' </summary>
    Public Property SearchResults() As SearchResults
        Get
            Return Me.searchResultsField
        End Get
        Set
            Me.searchResultsField = value
        End Set
    End Property
End Class

''' <summary>
''' One of six response types in this file whose payload is a BusinessEntityCollection. The title,
''' keyword and body search variants differ only in class name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SearchByTitleKbArticleResponse
    Inherits Response
    
    ''' <summary>
    ''' Nothing until it is set or deserialized. A reply without a BusinessEntityCollection element
    ''' leaves it Nothing, so check it before reading BusinessEntities.
    ''' </summary>
    Private businessEntityCollectionField As BusinessEntityCollection
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            Return Me.businessEntityCollectionField
        End Get
        Set
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a set of entities plus metadata about the set. It does not derive from Response, so it has
''' no inherited members. The entities travel as child elements, while the four scalar properties
''' travel as XML attributes on the collection's own element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class BusinessEntityCollection
    
    ''' <summary>
    ''' Backs BusinessEntities. Arrays are reference types, so the getter hands out this same array,
    ''' and element changes made by a caller modify the collection in place.
    ''' </summary>
    Private businessEntitiesField() As BusinessEntity
    
    Private entityNameField As String
    
    Private moreRecordsField As Boolean
    
    Private pagingCookieField As String
    
    Private versionField As String
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' With no Inherits clause, this calls Object's constructor. It follows the same pattern as
        ' the Response-derived types.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The array is written as a BusinessEntities wrapper element with one child per entry. Because
    ''' IsNullable is false, Nothing entries are skipped instead of written as nil elements, so a
    ''' round trip can return fewer entries than were set.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property BusinessEntities() As BusinessEntity()
        Get
            Return Me.businessEntitiesField
        End Get
        Set
            Me.businessEntitiesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAttribute makes EntityName an attribute of the collection element instead of a child, and
    ''' a Nothing value is omitted from the output.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property EntityName() As String
        Get
            Return Me.entityNameField
        End Get
        Set
            Me.entityNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Boolean is a value type, so this attribute is always written as true or false. It reads back
    ''' as False when the attribute is missing from the reply.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property MoreRecords() As Boolean
        Get
            Return Me.moreRecordsField
        End Get
        Set
            Me.moreRecordsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A string attribute like EntityName: Nothing leaves it out. This class passes its content
    ''' through unchanged and never interprets it.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PagingCookie() As String
        Get
            Return Me.pagingCookieField
        End Get
        Set
            Me.pagingCookieField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Also a plain string attribute; nothing here parses or checks its format.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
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
''' Same payload and shape as SearchByTitleKbArticleResponse; only the XML type name differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SearchByKeywordsKbArticleResponse
    Inherits Response
    
    Private businessEntityCollectionField As BusinessEntityCollection
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            Return Me.businessEntityCollectionField
        End Get
        Set
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class

''' <summary>
''' The third KB article search reply, read exactly like the title and keyword variants.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class SearchByBodyKbArticleResponse
    Inherits Response
    
    Private businessEntityCollectionField As BusinessEntityCollection
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            Return Me.businessEntityCollectionField
        End Get
        Set
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class

''' <summary>
''' No payload; receiving this type is the whole result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class RouteResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Returns its results as a BusinessEntityCollection, read the same way as the search responses.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class RollupResponse
    Inherits Response
    
    Private businessEntityCollectionField As BusinessEntityCollection
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            Return Me.businessEntityCollectionField
        End Get
        Set
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class

''' <summary>
''' Empty reply, like the SetState classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class RevokeAccessResponse
    Inherits Response
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Carries a single BusinessEntity rather than a collection.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class ReviseQuoteResponse
    Inherits Response
    
    ''' <summary>
    ''' Nothing when the reply has no BusinessEntity element; otherwise it holds whatever object the
    ''' serializer built for that element.
    ''' </summary>
    Private businessEntityField As BusinessEntity
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Property BusinessEntity() As BusinessEntity
        Get
            Return Me.businessEntityField
        End Get
        Set
            Me.businessEntityField = value
        End Set
    End Property
End Class

''' <summary>
''' Like ReviseQuoteResponse, it holds one BusinessEntity; the two differ only in class name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class RetrieveUserSettingsSystemUserResponse
    Inherits Response
    
    Private businessEntityField As BusinessEntity
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Property BusinessEntity() As BusinessEntity
        Get
            Return Me.businessEntityField
        End Get
        Set
            Me.businessEntityField = value
        End Set
    End Property
End Class

''' <summary>
''' Returns an array of RolePrivilege entries rather than entities.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class RetrieveUserPrivilegesResponse
    Inherits Response
    
    ''' <summary>
    ''' Nothing when the reply has no RolePrivileges element. Otherwise it holds one RolePrivilege
    ''' per item element, in document order.
    ''' </summary>
    Private rolePrivilegesField() As RolePrivilege
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Property RolePrivileges() As RolePrivilege()
        Get
            Return Me.rolePrivilegesField
        End Get
        Set
            Me.rolePrivilegesField = value
        End Set
    End Property
End Class

''' <summary>
''' This payload type is placed in the CoreTypes XML namespace rather than WebServices, so its Depth
''' and PrivilegeId elements are read and written in that namespace. Moving it to the other
''' namespace would stop those elements matching the service's messages.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes")>  _
Public Class RolePrivilege
    
    ''' <summary>
    ''' Serialized as a Depth element through PrivilegeDepth's own XML mapping.
    ''' </summary>
    Private depthField As PrivilegeDepth
    
    ''' <summary>
    ''' Like SendEmailFromTemplateResponse.Id, this value type is always written and is never
    ''' Nothing.
    ''' </summary>
    Private privilegeIdField As System.Guid
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Property Depth() As PrivilegeDepth
        Get
            Return Me.depthField
        End Get
        Set
            Me.depthField = value
        End Set
    End Property
    
    Public Property PrivilegeId() As System.Guid
        Get
            Return Me.privilegeIdField
        End Get
        Set
            Me.privilegeIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds its result as a BusinessEntityCollection, so the same EntityName, MoreRecords,
''' PagingCookie and Version attributes come back with it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class RetrieveTeamsSystemUserResponse
    Inherits Response
    
    Private businessEntityCollectionField As BusinessEntityCollection
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            Return Me.businessEntityCollectionField
        End Get
        Set
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class

''' <summary>
''' Last of the six BusinessEntityCollection responses; it is read the same way as
''' RetrieveTeamsSystemUserResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class RetrieveSubsidiaryTeamsBusinessUnitResponse
    Inherits Response
    
    Private businessEntityCollectionField As BusinessEntityCollection
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            Return Me.businessEntityCollectionField
        End Get
        Set
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class
