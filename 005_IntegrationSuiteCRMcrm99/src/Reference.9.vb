' Holds the identifier of one record to be deleted, as a set of request classes that each derive
' from TargetDelete and are shaped for XML web-service serialization. All but one class keep a
' single Guid in a private field and expose it through a read/write EntityId property.
' TargetDeleteDynamic also carries an EntityName string, so one class can target a record whose
' kind is chosen at run time. The accessors only store and return their field, so a caller sets
' the values before the object is serialized. During deserialization, XmlSerializer fills them
' through the same setters. Each class maps through XmlTypeAttribute into one shared schema
' namespace, so the class name becomes the XML type name the service receives.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteEquipment
    Inherits TargetDelete
    
    ''' <summary>
    ''' Backing store for EntityId. Guid is a value type, so this field can never be Nothing, and an
    ''' instance whose EntityId was never set still serializes an EntityId element holding Guid's
    ''' default value.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Returns the Guid by value, so the caller gets its own copy, and changing that copy
            ' leaves this object untouched.
            Return Me.entityIdField
        End Get
        Set
            ' Accepts any Guid without a check that it names an existing record, and a later
            ' assignment silently replaces an earlier one.
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteEmail
    Inherits TargetDelete
    
    ''' <summary>
    ''' Kept private because XmlSerializer writes only public members, so this value reaches the XML
    ''' once, through EntityId, rather than twice.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' XmlSerializer calls this setter when it reads an EntityId element during
            ' deserialization, so any logic added here also runs on incoming data.
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteDynamic
    Inherits TargetDelete
    
    ''' <summary>
    ''' Holds the kind of record to delete. As a String it stays Nothing until assigned, and
    ''' XmlSerializer then omits the EntityName element from the output.
    ''' </summary>
    Private entityNameField As String
    
    ''' <summary>
    ''' Paired with entityNameField. This class does not fix the record kind by its type, so the id
    ''' alone does not say which kind of record is meant, and both values are needed.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityName() As String
        Get
            ' Returns the stored string reference. Strings are immutable, so a caller cannot
            ' change the stored text through the returned value.
            Return Me.entityNameField
        End Get
        Set
            ' Stores Nothing, an empty string or any text exactly as given, with no trimming, case
            ' change or check against known record kinds.
            Me.entityNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' Neither setter reads the other field, so EntityName and EntityId can be assigned in
            ' either order.
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteDuplicateRuleCondition
    Inherits TargetDelete
    
    ''' <summary>
    ''' Same single-Guid shape as its sibling classes. Only the class, and hence its XML type name,
    ''' tells which kind of record the id belongs to.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteDuplicateRule
    Inherits TargetDelete
    
    ''' <summary>
    ''' SerializableAttribute makes runtime binary serialization copy this private field by its
    ''' name, so renaming it changes the member name recorded in such serialized data.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteDiscountType
    Inherits TargetDelete
    
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' DebuggerStepThroughAttribute on the class makes the debugger step over this getter,
            ' so a breakpoint is needed inside it to stop here.
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteDiscount
    Inherits TargetDelete
    
    ''' <summary>
    ''' Without an XmlElementAttribute, XmlSerializer names the element after the property, so
    ''' renaming EntityId changes the element name in the XML.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteCustomerRelationship
    Inherits TargetDelete
    
    ''' <summary>
    ''' In XML the Guid is written in its standard text form: 32 hex digits grouped 8-4-4-4-12 by
    ''' hyphens, which makes 36 characters (32 + 4).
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteCustomerOpportunityRole
    Inherits TargetDelete
    
    ''' <summary>
    ''' Text that does not parse as a Guid in an incoming EntityId element makes deserialization
    ''' fail before this setter is reached.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteCustomerAddress
    Inherits TargetDelete
    
    ''' <summary>
    ''' The class declares no constructor, so the implicit public parameterless one exists, which
    ''' XmlSerializer needs to create instances. Adding a constructor with parameters would remove
    ''' it unless one is also declared explicitly.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteContractTemplate
    Inherits TargetDelete
    
    ''' <summary>
    ''' Neither accessor uses locking, so reading and writing the same instance from different
    ''' threads is not coordinated.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteContractDetail
    Inherits TargetDelete
    
    ''' <summary>
    ''' Reading EntityId on a fresh instance never throws and cannot tell "unset" apart from a set
    ''' value. A caller who needs that distinction must track it separately.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteContract
    Inherits TargetDelete
    
    ''' <summary>
    ''' Each instance holds exactly one id, so deleting several contracts takes one instance per
    ''' record.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteContact
    Inherits TargetDelete
    
    ''' <summary>
    ''' Nothing here detects two instances holding the same Guid, so duplicate targets are not
    ''' merged or rejected.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteConstraintBasedGroup
    Inherits TargetDelete
    
    ''' <summary>
    ''' DesignerCategoryAttribute("code") makes the designer open this class as plain code rather
    ''' than as a designable component.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteCompetitor
    Inherits TargetDelete
    
    ''' <summary>
    ''' The property type admits only a Guid, so text from elsewhere must be converted first, for
    ''' example with New Guid(text), and that conversion is where badly formed input fails.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteColumnMapping
    Inherits TargetDelete
    
    ''' <summary>
    ''' Field and property types match exactly, so the file's Option Strict Off setting causes no
    ''' implicit conversion in either accessor.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteCampaignResponse
    Inherits TargetDelete
    
    ''' <summary>
    ''' The getter has no side effects, so repeated reads by the serializer or by debugger displays
    ''' return the same value each time.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteCampaignActivity
    Inherits TargetDelete
    
    ''' <summary>
    ''' XmlSerializer writes only public properties that have both Get and Set, so removing this
    ''' setter would drop EntityId from the XML.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteCampaign
    Inherits TargetDelete
    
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteCalendar
    Inherits TargetDelete
    
    ''' <summary>
    ''' Guid is itself serializable, so binary runtime serialization of this class also covers this
    ''' field.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteBusinessUnitNewsArticle
    Inherits TargetDelete
    
    ''' <summary>
    ''' The field name never appears in the XML, so renaming it affects only binary serialization,
    ''' not XmlSerializer output.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteBusinessTask
    Inherits TargetDelete
    
    ''' <summary>
    ''' With no XmlAttributeAttribute, EntityId is written as a child element, not as an attribute
    ''' of the type's element.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteBulkOperation
    Inherits TargetDelete
    
    ''' <summary>
    ''' The class does not implement INotifyPropertyChanged, so this setter raises no change
    ''' notification, and data-bound views will not refresh on their own.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteBulkDeleteOperation
    Inherits TargetDelete
    
    ''' <summary>
    ''' Returns the field directly with no allocation or lookup, so reading the property costs the
    ''' same as reading the field.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteAttributeMap
    Inherits TargetDelete
    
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteAsyncOperation
    Inherits TargetDelete
    
    ''' <summary>
    ''' Every one of the 2^128 possible Guid values is accepted, because the type has no
    ''' out-of-range values for this setter to reject.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteAppointment
    Inherits TargetDelete
    
    ''' <summary>
    ''' Instances are reference types, so when two variables point at one object, setting EntityId
    ''' through one is seen through the other.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteAnnualFiscalCalendar
    Inherits TargetDelete
    
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Returns whatever was last stored by the setter or by deserialization, with no
            ' fallback or lookup.
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteAnnotation
    Inherits TargetDelete
    
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' Overwrites the previous id in one step, and the old value is not kept anywhere.
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteActivityMimeAttachment
    Inherits TargetDelete
    
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' Like every setter here it does no conversion: the incoming Guid is stored exactly as
            ' received.
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetDeleteAccount
    Inherits TargetDelete
    
    ''' <summary>
    ''' Same storage pattern as the classes above. Deleting an account depends only on this Guid
    ''' plus the class's XML type name.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            ' Stores the id that serialization will write for this delete target. Assigning it
            ' again before sending simply replaces the target.
            Me.entityIdField = value
        End Set
    End Property
End Class
