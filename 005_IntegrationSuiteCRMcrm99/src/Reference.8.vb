' Defines a family of XML-serializable classes, each deriving from TargetDelete and adding a
' single Guid property, EntityId, backed by its own private field. The classes differ only in
' name, and because XmlTypeAttribute gives no TypeName, that name becomes the XML type name. That
' name is what tells one kind of target from another when an instance is written through a member
' typed as TargetDelete. Nothing is shared between classes or instances, the accessors have no
' side effects, and the only step a caller needs is to assign EntityId before the object is
' serialized.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetDeleteRole
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Backing store for EntityId in TargetDeleteRole. Guid is a structure, so this field can never
    ''' be Nothing and holds Guid's default value until something assigns it.
    ''' </summary>
    Private entityIdField As System.Guid
    
    ''' <summary>
    ''' XmlSerializer picks up public read/write properties. EntityId is therefore written as a
    ''' child element named EntityId, and no XmlElementAttribute renames it or changes its order.
    ''' </summary>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' Stores the Guid exactly as given, without checks. Assigning twice keeps only the
            ' last value, and nothing here confirms that the identifier refers to an existing
            ' record.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' The same single-Guid layout as TargetDeleteRole. Only the class name differs, and that name
    ''' is what distinguishes the two types in serialized XML.
    ''' </summary>
    Private entityIdField As System.Guid
    
    ''' <summary>
    ''' Round-tripping needs both accessors. XmlSerializer reads the getter when writing and calls
    ''' the setter when reading, and a read-only property would be skipped entirely.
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
Partial Public Class TargetDeleteReportCategory
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' SerializableAttribute is on the class, so field-based formatters such as BinaryFormatter
    ''' capture this private field by its name rather than going through the property.
    ''' </summary>
    Private entityIdField As System.Guid
    
    Public Property EntityId() As System.Guid
        Get
            ' Guid is a value type, so the getter hands back a copy. Changing the returned value
            ' never alters what this TargetDeleteReportCategory instance stores.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Renaming this field does not affect XML output, which follows the property name. It does
    ''' change the member name recorded by field-based formatters, so older stored data would no
    ''' longer line up.
    ''' </summary>
    Private entityIdField As System.Guid
    
    ''' <summary>
    ''' XmlTypeAttribute has no TypeName, so the XML type is named after the class. Renaming
    ''' TargetDeleteRelationshipRoleMap would change the type name on the wire, even though the
    ''' property is unchanged.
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
Partial Public Class TargetDeleteRelationshipRole
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' The only data TargetDeleteRelationshipRole adds on top of its base. Any members inherited
    ''' from TargetDelete are serialized before this one, because XmlSerializer writes base-class
    ''' members first.
    ''' </summary>
    Private entityIdField As System.Guid
    
    ''' <summary>
    ''' When an instance sits in a member declared as TargetDelete and the serializer knows this
    ''' derived type, the element carries xsi:type naming this class. On reading, that name selects
    ''' the class, and then the EntityId setter is called.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    Private entityIdField As System.Guid
    
    ''' <summary>
    ''' In XML the Guid appears as its standard hyphenated text. Text that does not parse as a Guid
    ''' makes deserialization fail instead of leaving the field at its default.
    ''' </summary>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' Only this one field is overwritten, so the order in which a caller sets EntityId
            ' relative to any other member makes no difference here.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' TargetDeleteQuoteClose declares no constructor, so the implicit public parameterless one is
    ''' used. XmlSerializer requires such a constructor, so one must stay if a parameterized
    ''' constructor is ever added.
    ''' </summary>
    Private entityIdField As System.Guid
    
    Public Property EntityId() As System.Guid
        Get
            ' Reading has no side effects. Repeated reads return the same Guid until the setter
            ' runs again.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' If TargetDeleteQuote is serialized without EntityId ever being assigned, it still writes
    ''' Guid's default value. A forgotten assignment is not caught at this level.
    ''' </summary>
    Private entityIdField As System.Guid
    
    ''' <summary>
    ''' The property name is part of the XML contract. Renaming EntityId changes the element name,
    ''' and documents using the old name would no longer fill this field on reading.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Holds the identifier for TargetDeleteQueue. The same Guid placed in a different TargetDelete
    ''' subclass produces a different XML type, so the class chosen matters as much as the value.
    ''' </summary>
    Private entityIdField As System.Guid
    
    Public Property EntityId() As System.Guid
        Get
            ' DebuggerStepThroughAttribute on the class makes the debugger step over this getter
            ' and the setter rather than into them.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Field for TargetDeleteQuarterlyFiscalCalendar. Its layout matches every other class in this
    ''' file; only the type name sent on the wire differs.
    ''' </summary>
    Private entityIdField As System.Guid
    
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' No synchronization is done. A Guid spans 16 bytes, so unlocked concurrent reads and
            ' writes from different threads can see a partly written value.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Backing Guid for TargetDeleteProductPriceLevel. Being a structure, it is copied on every
    ''' assignment, so two instances never share one stored identifier.
    ''' </summary>
    Private entityIdField As System.Guid
    
    ''' <summary>
    ''' The element takes the namespace given in XmlTypeAttribute on the class, because nothing on
    ''' the property overrides it.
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
Partial Public Class TargetDeleteProduct
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Field for TargetDeleteProduct. It is set either through the EntityId setter or by
    ''' XmlSerializer calling that same setter during deserialization.
    ''' </summary>
    Private entityIdField As System.Guid
    
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' Accepts any Guid, including one already used on another instance. Any uniqueness
            ' rule would have to be enforced by the caller.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Identifier storage for TargetDeletePriceLevel. Comparing two such values with = compares the
    ''' 16-byte contents, not object identity.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Field for TargetDeletePluginType. Both the XML and the field-based serialization paths carry
    ''' this value, each through a different member name, as described above.
    ''' </summary>
    Private entityIdField As System.Guid
    
    Public Property EntityId() As System.Guid
        Get
            ' Simply returns the stored field. No lazy computation or lookup happens here.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Backing store for TargetDeletePluginAssembly. It is Private, so callers can reach it only
    ''' through EntityId.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Identifier for TargetDeletePickListMapping, stored unchanged between the setter and the
    ''' getter.
    ''' </summary>
    Private entityIdField As System.Guid
    
    Public Property EntityId() As System.Guid
        Get
            ' The value returned is exactly what was last set or deserialized. Nothing here
            ' normalizes it or reformats its text.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Field for TargetDeleteOwnerMapping. Like its siblings, it is the class's only state beyond
    ''' whatever TargetDelete holds.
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
Partial Public Class TargetDeleteOrderClose
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Backing Guid for TargetDeleteOrderClose. A default-constructed instance already has a valid,
    ''' if unassigned, value here.
    ''' </summary>
    Private entityIdField As System.Guid
    
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' Assignment happens immediately and completely. Nothing is queued or deferred until
            ' serialization.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Identifier for TargetDeleteOpportunityProduct. It is carried as one EntityId element in the
    ''' class's XML namespace.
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
Partial Public Class TargetDeleteOpportunityClose
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Field for TargetDeleteOpportunityClose. Because the class is Partial, all of its
    ''' declarations combine into one type, and members declared elsewhere under that name would
    ''' share this field.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Backing store for TargetDeleteOpportunity. Its value leaves the object only through the
    ''' getter or a field-based formatter.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Identifier for TargetDeleteMailMergeTemplate. Since Guid cannot be Nothing, the XML always
    ''' includes the element rather than omitting it.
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
Partial Public Class TargetDeleteLookUpMapping
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Field for TargetDeleteLookUpMapping. The class name is used as given for the XML type name.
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
Partial Public Class TargetDeleteList
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Identifier for TargetDeleteList. As with the other classes, the type name rather than this
    ''' field distinguishes it from other targets.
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
Partial Public Class TargetDeleteLetter
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Backing Guid for TargetDeleteLetter. It is overwritten in full by each assignment.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Identifier for TargetDeleteLead. It is read by the getter during XML writing and set by the
    ''' setter during XML reading.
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
Partial Public Class TargetDeleteKbArticleTemplate
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Field for TargetDeleteKbArticleTemplate. The name differs from TargetDeleteKbArticle only by
    ''' its suffix, and the two must stay distinct because each name is a separate XML type.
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
Partial Public Class TargetDeleteKbArticleComment
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Backing store for TargetDeleteKbArticleComment. The same single-Guid rules apply as
    ''' elsewhere in this file.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Identifier for TargetDeleteKbArticle.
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
Partial Public Class TargetDeleteIsvConfig
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Field for TargetDeleteIsvConfig. The name is used as it stands, since the XML type name
    ''' derives from it.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Backing Guid for TargetDeleteInvoiceDetail. It is a value copy, independent of any Guid the
    ''' caller keeps.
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
Partial Public Class TargetDeleteIncidentResolution
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Identifier for TargetDeleteIncidentResolution. This class is distinct from
    ''' TargetDeleteIncident on the wire even when both carry the same Guid.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Field for TargetDeleteIncident.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Backing store for TargetDeleteImportJob. This is one of several Import-prefixed classes,
    ''' each of which serializes as its own type.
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
Partial Public Class TargetDeleteImportFile
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Identifier for TargetDeleteImportFile.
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
Partial Public Class TargetDeleteImportData
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Field for TargetDeleteImportData.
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
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Backing Guid for TargetDeleteImport. Sharing a prefix with the three classes above does not
    ''' relate them in code; each derives directly from TargetDelete.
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
Partial Public Class TargetDeleteFixedMonthlyFiscalCalendar
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Identifier for TargetDeleteFixedMonthlyFiscalCalendar. Its layout matches
    ''' TargetDeleteQuarterlyFiscalCalendar, and only the type name differs.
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
Partial Public Class TargetDeleteFax
    Inherits IntegrationSuite.CRM_crm99.TargetDelete
    
    ''' <summary>
    ''' Field for TargetDeleteFax, the last class here. It follows the same pattern, so a change to
    ''' EntityId handling must be repeated in every class to keep them consistent.
    ''' </summary>
    Private entityIdField As System.Guid
    
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' Stores the Guid unchanged. As in every class here, the setter has no side effects
            ' and performs no validation.
            Me.entityIdField = value
        End Set
    End Property
End Class
