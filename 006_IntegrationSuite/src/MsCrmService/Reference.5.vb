' Defines a family of serializable data holders, each a subclass of TargetDelete that adds one
' Guid-valued EntityId property backed by a private field. A caller creates one of these objects,
' sets EntityId, and passes it wherever a TargetDelete is accepted. XmlSerializer then writes it
' in the XML namespace declared on every type, using the class name as the schema type name so the
' subclasses can be told apart. No instance shares state with another, and the only ordering the
' code implies is that EntityId be set before the object is serialized. Option Strict Off permits
' late binding and implicit narrowing conversions throughout this file.
Option Strict Off
Option Explicit On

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
    Partial Public Class TargetDeleteRole
        Inherits TargetDelete
        
        ''' <summary>
        ''' Backing store for EntityId. Because it is a Guid structure it can never be Nothing, so
        ''' an instance that is never assigned still carries the default Guid value rather than an
        ''' absent id. Runtime serialization, enabled by the Serializable attribute, records this
        ''' field under its own name, so renaming it changes that stored form.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Public and read/write because XmlSerializer only maps public members that can be both
        ''' read and written. Its name becomes the XML element name, so renaming it alters the
        ''' message the other side receives.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                ' Returns a copy of the Guid, since structures are copied on assignment; changing
                ' the returned value cannot alter the stored one.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the value as given with no check, so any Guid, including a repeated or
                ' default one, is accepted here; any rejection can only come from whatever
                ' consumes the serialized object.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteResourceSpec
        Inherits TargetDelete
        
        ''' <summary>
        ''' Same layout as in TargetDeleteRole: one private Guid per instance, not shared across
        ''' objects, so two TargetDeleteResourceSpec instances can hold different ids at once.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' No EntityIdSpecified companion or nullable type is declared, so XmlSerializer always
        ''' emits this element, even when the caller never set it.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Assigning the same value twice simply overwrites it, and there is no change
                ' notification, so nothing else learns of an update.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteReportVisibility
        Inherits TargetDelete
        
        ''' <summary>
        ''' Declared in this class rather than reached through the base, so code holding only a
        ''' TargetDelete reference must cast to TargetDeleteReportVisibility to reach this property.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' XmlSerializer converts the Guid to and from its standard hyphenated text, so the element
        ''' content is a 36-character string (32 hex digits plus 4 hyphens) rather than raw bytes.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Because the property is writable, XmlSerializer calls this setter when reading a
                ' TargetDeleteReportVisibility back from XML; a malformed Guid string makes
                ' deserialization throw before this line runs.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteReportEntity
        Inherits TargetDelete
        
        ''' <summary>
        ''' The DebuggerStepThrough attribute on the class makes the debugger step over these
        ''' accessors instead of into them when stepping through calling code.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteReportCategory
        Inherits TargetDelete
        
        ''' <summary>
        ''' Because the class is Partial, other declarations of TargetDeleteReportCategory may add
        ''' members, but none can redeclare entityIdField without a duplicate-name compile error.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteReport
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' A TargetDeleteReport serialized through a TargetDelete-typed member is written with an
        ''' xsi:type naming this class, provided the serializer has been told about the derived
        ''' type; otherwise XmlSerializer throws an InvalidOperationException.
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
    Partial Public Class TargetDeleteRelationshipRoleMap
        Inherits TargetDelete
        
        ''' <summary>
        ''' Each instance owns its own id. Copying the object reference shares that id, while
        ''' assigning EntityId to another object copies the Guid value.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteRelationshipRole
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Reading EntityId before any assignment returns the default Guid rather than raising an
        ''' error, so an unset id passes silently into the serialized message.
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
    Partial Public Class TargetDeleteQuoteDetail
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' The only code in this declaration that writes entityIdField; the Get accessor
                ' only reads it.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteQuoteClose
        Inherits TargetDelete
        
        ''' <summary>
        ''' Serializable covers this private field together with whatever fields TargetDelete
        ''' contributes, so the base type must also be serializable for runtime serialization of a
        ''' TargetDeleteQuoteClose to succeed.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteQuote
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The element written for this property holds only the Guid text in its 8-4-4-4-12
        ''' grouping: 8+4+4+4+12 gives 32 hex digits, and the 4 hyphens bring the total to 36
        ''' characters.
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
    Partial Public Class TargetDeleteQueue
        Inherits TargetDelete
        
        ''' <summary>
        ''' No constructor is declared here, so a new TargetDeleteQueue starts with the default
        ''' Guid, and XmlSerializer can create one through the implicit parameterless constructor.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteQuarterlyFiscalCalendar
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Since EntityId sits on the derived class, XML for a TargetDeleteQuarterlyFiscalCalendar
        ''' places the EntityId element after any elements serialized from TargetDelete, because the
        ''' serializer writes base members first.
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
    Partial Public Class TargetDeleteProductPriceLevel
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Assignment replaces the whole 16-byte Guid, so no part of a previous id
                ' survives.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteProduct
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Renaming this property would change both the member callers use and the EntityId element
        ''' name in the XML, so both sides of the exchange would have to change together.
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
    Partial Public Class TargetDeletePriceLevel
        Inherits TargetDelete
        
        ''' <summary>
        ''' The field is private, so the EntityId accessors are the only way for code outside
        ''' TargetDeletePriceLevel to read or change the id.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeletePluginType
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                ' Ids returned here compare by Guid value equality, so two separately created
                ' TargetDeletePluginType objects with the same EntityId compare equal on that
                ' property even though the objects differ.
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
    Partial Public Class TargetDeletePluginAssembly
        Inherits TargetDelete
        
        ''' <summary>
        ''' Unlike a string, the Guid field cannot hold a missing value, so there is no null case to
        ''' handle when reading EntityId from a TargetDeletePluginAssembly.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeletePickListMapping
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Text holding a Guid must first be turned into a Guid, for example with New
                ' Guid(text), because the setter only takes a Guid.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeletePhoneCall
        Inherits TargetDelete
        
        ''' <summary>
        ''' As a value type, the field is stored inline in each TargetDeletePhoneCall object, adding
        ''' 16 bytes to the instance rather than a reference to a separate object.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteOwnerMapping
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' When incoming XML lacks an EntityId element, deserialization never calls the setter, so
        ''' the object keeps the default Guid instead of failing.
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
    Partial Public Class TargetDeleteOrderClose
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' This setter runs for every assignment, including those XmlSerializer makes while
                ' reading, so any check added here would also run during deserialization of a
                ' TargetDeleteOrderClose.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteOpportunityProduct
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                ' The Get accessor has no side effects, so reading EntityId repeatedly, as the
                ' serializer does on each write, never changes the object.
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
    Partial Public Class TargetDeleteOpportunityClose
        Inherits TargetDelete
        
        ''' <summary>
        ''' Each of these classes repeats the same field and property pair instead of inheriting
        ''' one, so a change to how the id is stored must be made in every class,
        ''' TargetDeleteOpportunityClose included.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteOpportunity
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The schema type name for this class is TargetDeleteOpportunity, taken from the class
        ''' name because the XmlType attribute sets only the namespace; renaming the class therefore
        ''' changes the xsi:type the receiver sees.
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
    Partial Public Class TargetDeleteMonthlyFiscalCalendar
        Inherits TargetDelete
        
        ''' <summary>
        ''' Holds the one piece of data this class adds to TargetDelete; everything else a
        ''' TargetDeleteMonthlyFiscalCalendar carries comes from the base type.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteMailMergeTemplate
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Because value arrives ByVal as a structure, later changes the caller makes to
                ' its own Guid variable do not reach the stored copy.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteLookUpMapping
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Can be set with an object initializer, for example New TargetDeleteLookUpMapping With
        ''' {.EntityId = someId}, since the property is public and writable.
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
    Partial Public Class TargetDeleteList
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Because it is typed as Guid rather than Object, the property is bound early even with
        ''' Option Strict Off, so a wrongly typed assignment still fails at compile time unless made
        ''' through a late-bound Object reference.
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
    Partial Public Class TargetDeleteLetter
        Inherits TargetDelete
        
        ''' <summary>
        ''' Runtime deserialization of a TargetDeleteLetter restores this field directly, bypassing
        ''' the EntityId setter, while XmlSerializer goes through the setter; code placed in the
        ''' setter therefore affects only the XML path.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteLead
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Writing the same id into two TargetDeleteLead objects is allowed, because
                ' nothing here checks ids for uniqueness across instances.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteKbArticleTemplate
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' XmlSerializer looks for the EntityId element in the namespace declared on this class, so
        ''' XML that puts it in another namespace leaves the property at its default.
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
    Partial Public Class TargetDeleteKbArticleComment
        Inherits TargetDelete
        
        ''' <summary>
        ''' Only the id is stored; a TargetDeleteKbArticleComment carries no other data of its own
        ''' beyond what TargetDelete supplies.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteKbArticle
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                ' Calling ToString on the returned value gives the same 36-character hyphenated
                ' form that the XML carries, which keeps logged ids comparable with the serialized
                ' message.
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
    Partial Public Class TargetDeleteIsvConfig
        Inherits TargetDelete
        
        ''' <summary>
        ''' TargetDeleteIsvConfig declares no behaviour besides holding the id, so all processing of
        ''' the object happens in the code that receives it.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteInvoiceDetail
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' No Shared state is touched, so setting EntityId on one TargetDeleteInvoiceDetail
                ' never affects another instance.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteInvoice
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The Guid is written as element content, not as an attribute, because no XmlAttribute
        ''' attribute is applied to this property.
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
    Partial Public Class TargetDeleteIncidentResolution
        Inherits TargetDelete
        
        ''' <summary>
        ''' A TargetDeleteIncidentResolution and a TargetDeleteIncident with the same EntityId are
        ''' still objects of different types; in the serialized form the type name, not the id,
        ''' tells them apart.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteIncident
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' No XmlElement attribute renames the property, so its XML name is exactly EntityId; XML
        ''' matching is case-sensitive, so an element spelled entityid is ignored on read.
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
    Partial Public Class TargetDeleteImportMap
        Inherits TargetDelete
        
        ''' <summary>
        ''' A TargetDeleteImportMap cloned with MemberwiseClone copies this Guid by value, so the
        ''' clone's id can be changed without touching the original's.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteImportJob
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Reading EntityId through a late-bound Object reference, allowed by Option Strict Off,
        ''' resolves this property by name at run time and throws a MissingMemberException if the
        ''' object is of a type that lacks it.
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
    Partial Public Class TargetDeleteImportFile
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Assigning Nothing here stores the default Guid, because in Visual Basic Nothing
                ' converts to a structure's default value.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteImportData
        Inherits TargetDelete
        
        ''' <summary>
        ''' The field name ends in Field while the property name does not, which keeps the two
        ''' distinct in Visual Basic, where names are case-insensitive and entityId would clash with
        ''' EntityId.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteImport
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' There is no read-only form of the id, so any code holding a reference to a
        ''' TargetDeleteImport can replace it.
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
    Partial Public Class TargetDeleteFixedMonthlyFiscalCalendar
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Because the property is declared again in each subclass, reflection over
        ''' TargetDeleteFixedMonthlyFiscalCalendar finds an EntityId declared on this type itself.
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
    Partial Public Class TargetDeleteFax
        Inherits TargetDelete
        
        ''' <summary>
        ''' Same single-Guid shape as every other TargetDelete subclass in this namespace block,
        ''' with the field reachable only through EntityId.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' As in every class here, the setter is the sole writer of the field and keeps no
                ' record of earlier values.
                Me.entityIdField = value
            End Set
        End Property
    End Class
End Namespace
