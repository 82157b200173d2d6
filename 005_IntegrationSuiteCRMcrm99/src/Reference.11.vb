' Defines the XML-serializable payload types that say which owned record an operation targets.
' There is an abstract base and one concrete subclass per record kind. Each subclass carries the
' record's Guid, and the dynamic variant also carries an entity name string. The base lists every
' subclass through XmlInclude, so XmlSerializer can write and read the concrete type, with an
' xsi:type marker, wherever a value is declared as the base. Callers create a concrete subclass,
' set EntityId (and EntityName for the dynamic one), and pass it where the base type is expected.
' No class shares state; each instance owns only its own backing fields.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedAccount)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedAnnotation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedAppointment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedAsyncOperation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedBulkDeleteOperation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedBulkOperation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedCampaign)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedCampaignActivity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedCampaignResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedContact)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedContract)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedCustomerOpportunityRole)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedCustomerRelationship)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedDuplicateRule)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedDynamic)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedEmail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedFax)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedImport)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedImportFile)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedImportMap)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedIncident)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedIncidentResolution)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedInvoice)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedLead)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedLetter)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedList)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedMailMergeTemplate)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedOpportunity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedOpportunityClose)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedOrderClose)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedPhoneCall)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedQuote)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedQuoteClose)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedReport)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedSalesOrder)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedServiceAppointment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedTask)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedTemplate)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedUserQuery)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedWorkflow))>  _
Public MustInherit Class TargetOwned
    
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedWorkflow
    Inherits TargetOwned
    
    ''' <summary>
    ''' Backing store for EntityId. Guid is a value type, so the property is never Nothing, and
    ''' XmlSerializer always writes an EntityId element even when no value was ever assigned; there
    ''' is no "not set" state to test for.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' Accepts any Guid without checks. The same value can be placed in several instances,
            ' and nothing here ties the Guid to the record kind this class names.
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedUserQuery
    Inherits TargetOwned
    
    ''' <summary>
    ''' The record kind comes from the class itself, not from a field. When the instance is
    ''' serialized as TargetOwned, the xsi:type marker carries the concrete class, so choosing this
    ''' subclass over a sibling is what tells the reader which kind the Guid belongs to.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedTemplate
    Inherits TargetOwned
    
    ''' <summary>
    ''' This class adds nothing but this Guid, so it differs from its siblings only in its XML type
    ''' name. That name defaults to the class name because the XmlTypeAttribute sets only Namespace,
    ''' so renaming the class changes the name written to XML.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Returns a copy of the stored Guid, since Guid is a structure; changing the returned
            ' value leaves this instance untouched.
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedTask
    Inherits TargetOwned
    
    ''' <summary>
    ''' A new kind of owned target needs both a subclass like this one and a matching XmlInclude
    ''' entry on TargetOwned. Without the entry, XmlSerializer throws an InvalidOperationException
    ''' when it meets the unexpected derived type in a base-typed member.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedServiceAppointment
    Inherits TargetOwned
    
    ''' <summary>
    ''' XmlSerializer ignores private fields, so only the public EntityId property appears in the
    ''' XML. The differing field name keeps the two from colliding in Visual Basic, which does not
    ''' distinguish names by case.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedSalesOrder
    Inherits TargetOwned
    
    ''' <summary>
    ''' On reading, XmlSerializer creates the instance through the implicit public parameterless
    ''' constructor and then assigns EntityId through the setter. The class must therefore keep such
    ''' a constructor, and the setter should stay free of side effects.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' Called by XmlSerializer while reading the EntityId element. The text is converted to
            ' a Guid before this setter runs, so malformed text fails during deserialization and
            ' never reaches this assignment.
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedReport
    Inherits TargetOwned
    
    ''' <summary>
    ''' SerializableAttribute on the class also lets runtime formatters copy this private field
    ''' directly, without passing through the property accessors, so logic added to the getter or
    ''' setter would not run on that path.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedQuoteClose
    Inherits TargetOwned
    
    ''' <summary>
    ''' The property name EntityId is the same in every single-Guid subclass, so each writes an
    ''' identically named child element; only the xsi:type on the outer element distinguishes one
    ''' kind from another.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedQuote
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the quote target's identifier. Like every sibling field, it has no initializer, so a
    ''' fresh instance holds the Guid default until the caller or the serializer assigns a value.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Because the class carries DebuggerStepThroughAttribute, stepping in the debugger
            ' passes over this getter rather than entering it.
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedPhoneCall
    Inherits TargetOwned
    
    ''' <summary>
    ''' Reads and writes are plain field accesses with no locking. An instance shared between
    ''' threads should be fully set before another thread reads it, because a 16-byte structure is
    ''' not guaranteed to be written in one step.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedOrderClose
    Inherits TargetOwned
    
    ''' <summary>
    ''' Example: assign a new Guid to EntityId and serialize the instance through a
    ''' TargetOwned-typed member. The output is an element marked as TargetOwnedOrderClose,
    ''' containing one EntityId child whose text is that Guid in hyphenated form.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedOpportunityClose
    Inherits TargetOwned
    
    ''' <summary>
    ''' Stores the Guid that the serializer emits as the sole child element of this type. Replacing
    ''' this field with a Nullable(Of Guid) would let the value be absent, but it would also change
    ''' what XmlSerializer writes when the value is empty.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedOpportunity
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the opportunity target's Guid. Because this type is listed on the base with
    ''' XmlInclude, a reader given a TargetOwned-typed member can materialize this exact subclass
    ''' from the incoming xsi:type.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedMailMergeTemplate
    Inherits TargetOwned
    
    ''' <summary>
    ''' The value is stored and returned unchanged. Two instances built with the same Guid are
    ''' separate objects, and the class defines no equality override, so comparing them with Is or
    ''' Equals gives False.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' Overwrites any earlier value; setting EntityId twice keeps only the last Guid, and
            ' that is the one that is serialized.
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedList
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the list target's identifier. The type name alone, not any field, separates it from
    ''' the other single-Guid subclasses.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedLetter
    Inherits TargetOwned
    
    ''' <summary>
    ''' Backing store for the letter target's Guid. Nothing inside the class reads it except the
    ''' property, so the property is the only in-process way to change what gets sent.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedLead
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the lead target's Guid. Deserializing a payload with no EntityId child leaves this
    ''' field at its default instead of raising an error, because XmlSerializer simply skips setting
    ''' absent members.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedInvoice
    Inherits TargetOwned
    
    ''' <summary>
    ''' Carries the invoice target's identifier. Since the namespace comes from the class-level
    ''' XmlTypeAttribute, the EntityId child is written in that same service namespace.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' Takes the incoming value as-is. No conversion or lookup happens here, so a Guid of a
            ' record of another kind is stored without complaint.
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedIncidentResolution
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the Guid of the resolution record. This is a separate subclass from
    ''' TargetOwnedIncident, so the two produce different xsi:type values even for the same Guid.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedIncident
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the incident target's Guid. Paired with TargetOwnedIncidentResolution above, the
    ''' example shows that choosing the wrong subclass changes only the type marker, not the
    ''' identifier written.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedImportMap
    Inherits TargetOwned
    
    ''' <summary>
    ''' Stores the import map target's identifier. The backing field naming pattern, with the
    ''' property name plus "Field", is followed by every sibling, so search-and-replace edits across
    ''' classes stay consistent.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedImportFile
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the import file target's Guid. Like its siblings, it exposes only a Guid, so anything
    ''' beyond identification must travel in other request types.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedImport
    Inherits TargetOwned
    
    ''' <summary>
    ''' Backing store for the import target's Guid. Instances are plain data holders, so creating
    ''' many of them is cheap and none holds resources needing disposal.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedFax
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the fax target's identifier. The only member is EntityId, so deserializing any unknown
    ''' extra child element under this type has no field to land in and is ignored by default.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedEmail
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the email target's Guid. As with every single-Guid subclass, nothing stops a caller
    ''' from serializing an instance whose EntityId was never set.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedDynamic
    Inherits TargetOwned
    
    ''' <summary>
    ''' Names the record kind as a string instead of through a subclass. This lets one type target
    ''' record kinds without a dedicated subclass here; the name and the Guid together, not the Guid
    ''' alone, identify the target.
    ''' </summary>
    Private entityNameField As String
    
    ''' <summary>
    ''' Unlike the name, this Guid always serializes. EntityName is a reference type, so an unset
    ''' name is Nothing, and XmlSerializer leaves its element out entirely.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityName() As String
        Get
            Return Me.entityNameField
        End Get
        Set
            ' Stores the string exactly as given, with no trimming or case folding; for example
            ' "Account" and "account" are kept as two different values. An empty string is written
            ' as an empty element, whereas Nothing omits the element.
            Me.entityNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' Accepts any Guid independently of EntityName. Setting one without the other leaves
            ' the pair describing no coherent target, and nothing in this class detects that.
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedDuplicateRule
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the duplicate rule target's identifier. The class-level XmlTypeAttribute and
    ''' SerializableAttribute give it the same wire and runtime serialization behavior as every
    ''' sibling.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedCustomerRelationship
    Inherits TargetOwned
    
    ''' <summary>
    ''' Stores the customer relationship target's Guid. Only the setter writes this field, so the
    ''' value read back always equals the last value assigned or deserialized.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedCustomerOpportunityRole
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the Guid for the customer opportunity role target. Its shape is identical to the
    ''' siblings', so code that handles TargetOwned polymorphically must branch on the runtime type
    ''' to know the kind.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedContract
    Inherits TargetOwned
    
    ''' <summary>
    ''' Backing store for the contract target's identifier. Reading EntityId before any assignment
    ''' returns the structure's default rather than throwing.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedContact
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the contact target's Guid. This subclass can be used only where TargetOwned is
    ''' accepted; it has no relation to other base types in the program.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedCampaignResponse
    Inherits TargetOwned
    
    ''' <summary>
    ''' Stores the campaign response target's identifier. Because the property is read-write and
    ''' public, XmlSerializer both writes it on output and fills it on input; making it read-only
    ''' would drop it from serialization.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedCampaignActivity
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the campaign activity target's Guid. It is distinct from TargetOwnedCampaign below, so
    ''' a Guid of a campaign activity placed in a campaign target is written with the campaign type
    ''' marker.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedCampaign
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the campaign target's identifier. Every instance serializes independently; putting the
    ''' same instance into two requests sends the same Guid both times.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedBulkOperation
    Inherits TargetOwned
    
    ''' <summary>
    ''' Stores the bulk operation target's Guid. This is a separate subclass from
    ''' TargetOwnedBulkDeleteOperation, so each produces its own type marker.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedBulkDeleteOperation
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the bulk delete operation target's identifier, serialized as the lone EntityId child
    ''' under its own type marker.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedAsyncOperation
    Inherits TargetOwned
    
    ''' <summary>
    ''' Backing store for the async operation target's Guid. Setting it has no immediate effect on
    ''' any operation; it is read only when the instance is serialized or read by other code.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedAppointment
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the appointment target's Guid. It differs from TargetOwnedServiceAppointment only by
    ''' type name, so choosing between the two decides which kind the receiver sees.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedAnnotation
    Inherits TargetOwned
    
    ''' <summary>
    ''' Stores the annotation target's identifier. The field is private and accessed only through
    ''' EntityId, so any future validation belongs in the setter, though binary formatters would
    ''' still bypass it.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetOwnedAccount
    Inherits TargetOwned
    
    ''' <summary>
    ''' Holds the account target's Guid. This is the last subclass listed; each XmlInclude entry on
    ''' TargetOwned has a matching class in this file, so the base and subclass lists stay in step.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' Stores the assigned Guid. This assignment is also the path the serializer takes when
            ' rebuilding an account target from XML.
            Me.entityIdField = value
        End Set
    End Property
End Class
