' Defines XML-serializable data classes, each a subclass of TargetDelete that carries one Guid
' EntityId, except TargetDeleteDynamic, which also carries an EntityName string. The classes
' contain no logic beyond property accessors that read and write private backing fields. A caller
' creates an instance, sets the properties, and passes it to whatever serializes it; no call order
' is required. Each XmlType attribute puts the type in the schema namespace given there and names
' the XML type after the class. The Serializable attribute also makes the private fields the state
' that binary serialization persists.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MsCrmService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteEquipment
        Inherits TargetDelete
        
        ''' <summary>
        ''' Backing store for EntityId. Guid is a value type, so a new instance holds the default
        ''' Guid (Guid.Empty) until a caller assigns one; it is never Nothing.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' XmlSerializer writes this public read/write property as an element named EntityId in the
        ''' type's namespace. A Guid cannot be Nothing, so the element is emitted even when no id
        ''' was ever set.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                ' Returns a copy of the stored struct, so changing the returned value leaves the
                ' field untouched.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the value without validation. Any Guid is accepted, including the
                ' default, so callers must check for a meaningful id themselves.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteEmail
        Inherits TargetDelete
        
        ''' <summary>
        ''' Binary serialization under the Serializable attribute records this private field by
        ''' name. Renaming it breaks reading previously serialized data, while the XML form depends
        ''' only on the property name.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Renaming this property changes the XML element name, so a receiver that expects an
        ''' EntityId element in this namespace would no longer find it.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteDynamic
        Inherits TargetDelete
        
        ''' <summary>
        ''' A reference-typed backing field that stays Nothing until set. For a Nothing string,
        ''' XmlSerializer omits the element entirely, whereas the Guid beside it is always written.
        ''' </summary>
        Private entityNameField As String
        
        ''' <summary>
        ''' Unlike the sibling classes, which carry only an id, this class pairs the id with a name
        ''' string supplied as data. The two fields are independent, and setting one never touches
        ''' the other.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' This property is declared first, so XmlSerializer writes the EntityName element before
        ''' EntityId. Reordering the declarations reorders the elements in the output.
        ''' </summary>
        Public Property EntityName() As String
            Get
                ' Returns the stored reference exactly as assigned, with no trimming or case
                ' change.
                Return Me.entityNameField
            End Get
            Set
                ' Accepts Nothing, an empty string, or any text. Nothing here checks that the name
                ' matches anything.
                Me.entityNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Behaves like EntityId in the sibling classes. Its element follows EntityName in the
        ''' serialized output.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteDuplicateRuleCondition
        Inherits TargetDelete
        
        ''' <summary>
        ''' Holds the id that the EntityId property exposes. Deserialization calls the setter only
        ''' when an EntityId element is present, so a missing element leaves this field at its
        ''' default.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' If the EntityId element holds text that is not a valid Guid, XmlSerializer throws an
        ''' InvalidOperationException during deserialization instead of storing a partial value.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteDuplicateRule
        Inherits TargetDelete
        
        ''' <summary>
        ''' A default value cannot be told apart from an id that was explicitly set to Guid.Empty,
        ''' so comparing against Guid.Empty is the only available test for an unset id.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' XmlSerializer writes the Guid in the 8-4-4-4-12 hexadecimal form, which gives 36
        ''' characters: 32 hex digits plus 4 hyphens.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteDiscountType
        Inherits TargetDelete
        
        ''' <summary>
        ''' Private, so EntityId is the only way callers reach the stored id.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' No XmlElement attribute is applied, so the element name comes from the property name and
        ''' the namespace comes from the class's XmlType attribute.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Plain assignment that raises no change notification, so nothing observing the
                ' object learns that the id changed.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteDiscount
        Inherits TargetDelete
        
        ''' <summary>
        ''' Starts at the default Guid. XmlSerializer creates the object through its implicit
        ''' parameterless constructor, so adding a constructor with parameters and no parameterless
        ''' one would break deserialization.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Members inherited from TargetDelete are serialized before this derived-class element, so
        ''' EntityId appears after any base-class content.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteCustomerRelationship
        Inherits TargetDelete
        
        ''' <summary>
        ''' Binary serialization stores this field's value directly, so a deserialized copy gets the
        ''' id without running the property setter.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The XmlType attribute has no TypeName, so the XML type name equals the class name.
        ''' Renaming the class changes the type name that a receiver sees.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                ' Has no side effects, so reading the id repeatedly or while serializing changes
                ' nothing.
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteCustomerOpportunityRole
        Inherits TargetDelete
        
        ''' <summary>
        ''' Stores one Guid per instance. Objects that need different ids must be separate
        ''' instances, because this class holds no collection.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The property is read/write and public, which XmlSerializer requires before it will
        ''' serialize a member. Making the setter non-public would drop the element from the output.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteCustomerAddress
        Inherits TargetDelete
        
        ''' <summary>
        ''' Value-type storage, so copying an instance reference shares the object while reading the
        ''' id copies the Guid.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Same wire shape as the other single-id classes in this file. Only the enclosing XML type
        ''' name differs.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteContractTemplate
        Inherits TargetDelete
        
        ''' <summary>
        ''' Initialized only by assignment. Nothing in this class generates a new Guid, so the
        ''' caller must supply the id.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The Partial declaration lets another declaration of this class add members without
        ''' editing this one. Any member added there that is public and read/write would also be
        ''' serialized.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteContractDetail
        Inherits TargetDelete
        
        ''' <summary>
        ''' Keeps the raw Guid exactly as assigned. Its text form is produced only when the
        ''' serializer converts it.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Guid equality compares all 16 bytes, so two instances carrying the same id hold equal
        ''' EntityId values even though the objects themselves are distinct.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteContract
        Inherits TargetDelete
        
        ''' <summary>
        ''' Holds the id used when this object is serialized. Leaving it unset still produces an
        ''' EntityId element containing the default Guid.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' During deserialization the setter receives the Guid parsed from the element text. For
        ''' example, a 36-character hyphenated value becomes one stored Guid.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteContact
        Inherits TargetDelete
        
        ''' <summary>
        ''' Field name and type together form this class's binary-serialized state. Changing the
        ''' type from Guid would break reading earlier binary data.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' No range or emptiness check is made on the assigned value, so validation belongs
        ''' wherever the object is built.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteConstraintBasedGroup
        Inherits TargetDelete
        
        ''' <summary>
        ''' Private storage that, as a value type, never needs a Nothing check before use.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The DebuggerStepThrough attribute on the class makes the debugger step over this getter
        ''' and setter instead of entering them.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteCompetitor
        Inherits TargetDelete
        
        ''' <summary>
        ''' Like every class here, holds only an id and inherits any other state from TargetDelete.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The DesignerCategory attribute value "code" makes the IDE open this class in the code
        ''' editor rather than a designer surface.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteColumnMapping
        Inherits TargetDelete
        
        ''' <summary>
        ''' Default Guid until set. The XML output cannot distinguish "not set" from "set to the
        ''' default".
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The element is written with the namespace declared in this class's XmlType attribute, so
        ''' a receiver that expects a different namespace will not match it.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteCampaignResponse
        Inherits TargetDelete
        
        ''' <summary>
        ''' Stored per instance with no static sharing, so instances never see each other's ids.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' A getter and setter pair with no computed logic, so the serialized value is always
        ''' exactly the last one assigned.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteCampaignActivity
        Inherits TargetDelete
        
        ''' <summary>
        ''' Backing field that is replaced wholesale on each assignment. Guid has no members that
        ''' can change it in place.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Serialized as a single child element of the type, holding the id's string form.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteCampaign
        Inherits TargetDelete
        
        ''' <summary>
        ''' Retains whatever the last assignment stored, including a value set back to the default.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Reading this property before any assignment returns the default Guid, not an error.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteCalendar
        Inherits TargetDelete
        
        ''' <summary>
        ''' Part of the binary-serialized state. Binary serialization restores it without calling
        ''' the setter.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Same contract as the other EntityId properties: one Guid that is always emitted and
        ''' never validated.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteBusinessUnitNewsArticle
        Inherits TargetDelete
        
        ''' <summary>
        ''' A single Guid. No name or other qualifier travels with it in this class.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The XML element name is fixed by this property's name. The class name changes only the
        ''' XML type name.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteBusinessTask
        Inherits TargetDelete
        
        ''' <summary>
        ''' Defaults to Guid.Empty when the object is constructed through the implicit constructor.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Missing elements on input leave this property at its default without raising an error.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteBulkOperation
        Inherits TargetDelete
        
        ''' <summary>
        ''' Holds the id value only. No metadata about its origin is kept alongside it.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Malformed Guid text on input makes deserialization fail as a whole, not just this
        ''' property.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteBulkDeleteOperation
        Inherits TargetDelete
        
        ''' <summary>
        ''' Stored as a value copy, so later changes to the caller's own Guid variable do not affect
        ''' this object.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' A plain public property that XmlSerializer can both write and read back symmetrically.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteAttributeMap
        Inherits TargetDelete
        
        ''' <summary>
        ''' Private, with access only through EntityId below.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Serialized after any inherited TargetDelete members, following XmlSerializer's
        ''' base-first ordering.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteAsyncOperation
        Inherits TargetDelete
        
        ''' <summary>
        ''' Holds one Guid whose default is written out unchanged if the caller never assigns one.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Uses the same element name and format as the other single-id classes, so code handling
        ''' any of them can treat this element the same way.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteAppointment
        Inherits TargetDelete
        
        ''' <summary>
        ''' Its binary-serialized state depends on this field name, so keep the name stable.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The setter accepts any Guid, and the getter returns it unchanged.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteAnnualFiscalCalendar
        Inherits TargetDelete
        
        ''' <summary>
        ''' Initially the default Guid, with no lazy initialization.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Its hyphenated 36-character string form is what appears in the XML output.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteAnnotation
        Inherits TargetDelete
        
        ''' <summary>
        ''' Private storage, replaced on each set.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' No validation happens here, so an unassigned id is serialized as the default Guid.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteActivityMimeAttachment
        Inherits TargetDelete
        
        ''' <summary>
        ''' Backing Guid, defaulting until a caller supplies the id.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Serialized as the EntityId element in this class's XmlType namespace.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteAccount
        Inherits TargetDelete
        
        ''' <summary>
        ''' Holds the id for this last class, with the same default and binary-serialization
        ''' behavior as the others.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Always emitted when serialized. Callers must set it before the object is sent.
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
    
End Namespace
