' Defines plain data classes that carry operation targets and replies for a CRM SOAP web service
' as XML; apart from field-backed properties they contain no logic. Each class is mapped by
' XmlSerializer to an XML type in a fixed schema namespace, so the class and property names become
' the wire names, and renaming either changes the XML. Three abstract roots, TargetMerge,
' TargetQueued and TargetQuantify, list their concrete subclasses with XmlInclude. That lets a
' member typed as the root hold any of them, with the serializer writing and reading the matching
' xsi:type. The Response subclasses hold values that arrive in a reply, and several declare no
' fields, so their type alone says which operation answered. Moniker stands apart in a second,
' core-types namespace as an id-and-name pair.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MsCrmService
    
    ''' <summary>
    ''' Declares no members, so it carries only what Response defines. An instance therefore signals
    ''' a finished operation purely by its type. The serializer matches on the XML type name, so
    ''' renaming the class breaks the mapping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddDeploymentLicensesResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' MustInherit, so it cannot be created directly; a member typed TargetMerge must hold one of
    ''' the four subclasses listed below. Each XmlInclude tells XmlSerializer about one subclass. A
    ''' new subclass added without its own XmlInclude here makes the serializer throw
    ''' InvalidOperationException when it meets that object through a TargetMerge-typed member. The
    ''' base declares no members, so code holding a TargetMerge must cast to the concrete type to
    ''' reach the id.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetMergeAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetMergeContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetMergeLead)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetMergeDynamic))>  _
    Public MustInherit Class TargetMerge
    End Class
    
    ''' <summary>
    ''' The Account, Contact and Lead variants say what kind of record they point at through their
    ''' class alone. This variant carries the entity name as data next to the id, so one class can
    ''' point at a record of any type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetMergeDynamic
        Inherits TargetMerge
        
        ''' <summary>
        ''' Stays Nothing until assigned. By default XmlSerializer leaves a null string out of the
        ''' XML, so an unset name is absent from the message rather than sent as an element.
        ''' </summary>
        Private entityNameField As String
        
        ''' <summary>
        ''' A Guid is a value type and can never be Nothing. If never assigned, it keeps the default
        ''' Guid and is still written to the XML rather than left out.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' A plain pass-through with no check. Any string, including one that names no entity, is
        ''' stored and serialized unchanged.
        ''' </summary>
        Public Property EntityName() As String
            Get
                Return Me.entityNameField
            End Get
            Set
                Me.entityNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer needs a public getter and setter to both write and read the value; a
        ''' read-only property would be skipped entirely.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds only an id; the concrete type tells the receiver the record kind. When the object sits
    ''' in a TargetMerge-typed member, that type is written as xsi:type. As on every class here,
    ''' Serializable allows runtime serialization, DebuggerStepThrough makes the debugger step over
    ''' the accessors, and DesignerCategory("code") keeps the designer from opening the class in
    ''' design view.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetMergeAccount
        Inherits TargetMerge
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Abstract root for queued targets, with eleven subclasses registered through XmlInclude, one
    ''' for each concrete TargetQueued class in this namespace. Every one of them must appear in
    ''' this list to travel through a TargetQueued-typed member. Like TargetMerge, it has no members
    ''' of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedEmail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedFax)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedDynamic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedCampaignResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedTask)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedCampaignActivity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedServiceAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedIncident)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedLetter)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedPhoneCall))>  _
    Public MustInherit Class TargetQueued
    End Class
    
    ''' <summary>
    ''' Same shape as TargetMergeDynamic, but a separate type under TargetQueued. Although the
    ''' fields match, neither can be passed where the other is expected, and each serializes under
    ''' its own XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedDynamic
        Inherits TargetQueued
        
        ''' <summary>
        ''' Nothing until set, and then omitted from the XML. A receiver sees only the id, with no
        ''' entity name.
        ''' </summary>
        Private entityNameField As String
        
        Private entityIdField As System.Guid
        
        Public Property EntityName() As String
            Get
                Return Me.entityNameField
            End Get
            Set
                Me.entityNameField = value
            End Set
        End Property
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inherits TargetQuantify, which is declared further down the file. VB resolves types across
    ''' the namespace regardless of order, so the position of the two classes does not matter. The
    ''' XmlInclude on TargetQuantify is what lets this type appear through a base-typed member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQuantifyDynamic
        Inherits TargetQuantify
        
        Private entityNameField As String
        
        Private entityIdField As System.Guid
        
        Public Property EntityName() As String
            Get
                Return Me.entityNameField
            End Get
            Set
                Me.entityNameField = value
            End Set
        End Property
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one Guid taken from the reply. If the reply has no element for it, the property
    ''' keeps the default Guid rather than becoming Nothing. A caller therefore cannot tell a
    ''' missing value from that default by reading this property alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddItemCampaignResponse
        Inherits Response
        
        Private campaignItemIdField As System.Guid
        
        Public Property CampaignItemId() As System.Guid
            Get
                Return Me.campaignItemIdField
            End Get
            Set
                Me.campaignItemIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same single-Guid layout as AddItemCampaignResponse, but under a different property name and
    ''' so a different XML element. The two types are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddItemCampaignActivityResponse
        Inherits Response
        
        Private campaignActivityItemIdField As System.Guid
        
        Public Property CampaignActivityItemId() As System.Guid
            Get
                Return Me.campaignActivityItemIdField
            End Get
            Set
                Me.campaignActivityItemIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The property is named just Id, so the reply element it binds to is named Id as well.
    ''' Renaming it would leave the value at its default after reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddMemberListResponse
        Inherits Response
        
        Private idField As System.Guid
        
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
    ''' Another reply type with no fields of its own. Code receiving a Response can identify this
    ''' outcome only with a type test.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddPrivilegesRoleResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' No members beyond Response. The reply for this operation carries nothing a caller reads
    ''' apart from the type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddProductToKitResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Empty like the other reply types that return no data. Keeping the class is still required,
    ''' because the serializer maps the reply by this type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddSubstituteProductResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' No fields; this holds only whatever Response itself defines.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddMembersTeamResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Data-free reply type. Success is shown by receiving an instance rather than by any value on
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AssignResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Declares nothing beyond Response, so its XML type name is its only distinguishing feature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AssignUserRolesRoleResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Holds a ValidationResult by reference. The property is Nothing unless the reply included
    ''' that element, so readers should check for Nothing before using it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class BookResponse
        Inherits Response
        
        Private validationResultField As ValidationResult
        
        Public Property ValidationResult() As ValidationResult
            Get
                Return Me.validationResultField
            End Get
            Set
                Me.validationResultField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The single result arrives as a string, not a numeric type. Any caller that needs a number
    ''' must parse it itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CalculateActualValueOpportunityResponse
        Inherits Response
        
        Private stringField As String
        
        ''' <summary>
        ''' The brackets only escape String as an identifier, because it is a VB keyword. The
        ''' serializer still sees a property named String and uses that as the element name, and
        ''' callers write response.String.
        ''' </summary>
        Public Property [String]() As String
            Get
                Return Me.stringField
            End Get
            Set
                Me.stringField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Contact variant of TargetMerge. It carries only the id, and its class supplies the record
    ''' kind through xsi:type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetMergeContact
        Inherits TargetMerge
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Lead variant of TargetMerge. It has the same single-Guid layout as the Account and Contact
    ''' variants but is a distinct XML type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetMergeLead
        Inherits TargetMerge
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Despite its name, this derives from TargetQueued, not Response. It is a queue target holding
    ''' an id, not a reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedCampaignResponse
        Inherits TargetQueued
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One of the five TargetQuantify subclasses. It holds only the id, and the class itself
    ''' identifies the record kind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQuantifyOpportunity
        Inherits TargetQuantify
        
        ''' <summary>
        ''' Left unassigned, this still goes out as the default Guid value, because value types are
        ''' always serialized.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A TargetQuantify subclass whose type, written as xsi:type, tells the receiver which record
    ''' kind the id belongs to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQuantifySalesOrder
        Inherits TargetQuantify
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Structurally identical to the other fixed TargetQuantify variants. Only the class name, and
    ''' thus the XML type name, differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQuantifyInvoice
        Inherits TargetQuantify
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A TargetQueued subclass carrying a single id. The record kind is implied by the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedTask
        Inherits TargetQueued
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as the other fixed TargetQueued subclasses. It is kept as a separate class so
    ''' the xsi:type distinguishes it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedServiceAppointment
        Inherits TargetQueued
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Fixed TargetQueued variant. Only EntityId travels, under this class's XML type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedPhoneCall
        Inherits TargetQueued
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Id-only TargetQueued subclass. Unlike TargetQueuedDynamic, it cannot carry an entity name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedAppointment
        Inherits TargetQueued
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TargetQueued variant whose class name selects the record kind. It stores just the Guid.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedIncident
        Inherits TargetQueued
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Single-id TargetQueued subclass registered by XmlInclude on the base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedCampaignActivity
        Inherits TargetQueued
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Id-only TargetQueued variant. Removing it from the base's XmlInclude list would stop it
    ''' serializing through a TargetQueued member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedFax
        Inherits TargetQueued
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Fixed TargetQueued subclass with one Guid property. It behaves like its siblings apart from
    ''' its XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedLetter
        Inherits TargetQueued
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TargetQueued variant carrying only EntityId. It is distinguished from the others solely by
    ''' its type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedEmail
        Inherits TargetQueued
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Abstract root with five registered subclasses, Opportunity, SalesOrder, Quote, Invoice and
    ''' Dynamic, each of which is declared in this file. A member typed TargetQuantify accepts only
    ''' these five when serializing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifyOpportunity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifySalesOrder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifyQuote)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifyInvoice)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifyDynamic))>  _
    Public MustInherit Class TargetQuantify
    End Class
    
    ''' <summary>
    ''' The last TargetQuantify variant in the file. It holds only the id, like Opportunity,
    ''' SalesOrder and Invoice.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQuantifyQuote
        Inherits TargetQuantify
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Not part of any shown hierarchy. Its XmlType places the type, and by default its child
    ''' elements, in the core-types namespace rather than the web-services one used by every other
    ''' class here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes")>  _
    Public Class Moniker
        
        ''' <summary>
        ''' A value type, so it is always serialized, holding the default Guid when unset.
        ''' </summary>
        Private idField As System.Guid
        
        ''' <summary>
        ''' Nothing until set. As a null string it is omitted from the XML, so a Moniker can travel
        ''' with only its Id.
        ''' </summary>
        Private nameField As String
        
        Public Property Id() As System.Guid
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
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
    End Class
End Namespace
