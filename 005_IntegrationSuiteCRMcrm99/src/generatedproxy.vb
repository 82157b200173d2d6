' Defines XML-serializable request wrappers, each a subclass of TargetCreate that carries exactly
' one entity object in a single read/write property. A caller builds the entity, assigns it to the
' matching wrapper's property, and passes the wrapper wherever a TargetCreate is expected.
' XmlSerializer then reads that public property and writes the entity as a child element named
' after the property. The wrappers share no state and need no call order beyond setting the
' payload before serialization, and none of them checks what it is given. Each class takes its XML
' type name from its own class name, so renaming a class changes its name on the wire. Option
' Strict Off lets this file use late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On 

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization



''' <summary>
''' GeneratedCodeAttribute marks the class as produced by a code generator, and Serializable lets
''' runtime formatters capture its private fields. DebuggerStepThrough makes the debugger step over
''' its accessors, and DesignerCategory("code") opens it in code view. XmlType sets the XML
''' namespace, while the type name defaults to the class name, TargetCreateSalesLiterature; every
''' sibling class below carries the same attribute set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateSalesLiterature
    Inherits TargetCreate
    
    ''' <summary>
    ''' Backing store for SalesLiterature, Nothing until set; binary serialization through
    ''' Serializable captures this private field, while XmlSerializer uses the public property
    ''' instead.
    ''' </summary>
    Private salesLiteratureField As salesliterature
    
    '''<remarks/>
    Public Property SalesLiterature() As salesliterature
        Get
            ' XmlSerializer calls this getter when writing; a Nothing result makes it leave the
            ' SalesLiterature element out entirely.
            Return Me.salesLiteratureField
        End Get
        Set(ByVal value As salesliterature)
            ' Accepts any value, including Nothing, with no check, so a second assignment simply
            ' replaces the first; XmlSerializer also calls this setter when reading XML back into
            ' the object.
            Me.salesLiteratureField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateRole
    Inherits TargetCreate
    
    ''' <summary>
    ''' VB ignores case, so the property name and its type name are one identifier here; the As
    ''' clause still resolves it as the type.
    ''' </summary>
    Private roleField As role
    
    '''<remarks/>
    Public Property Role() As role
        Get
            ' The getter has no side effects, so repeated reads during serialization or debugging
            ' return whatever the field holds without changing it.
            Return Me.roleField
        End Get
        Set(ByVal value As role)
            Me.roleField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateResourceSpec
    Inherits TargetCreate
    
    ''' <summary>
    ''' The one piece of state this subclass adds; an instance made with New leaves it Nothing until
    ''' the setter runs.
    ''' </summary>
    Private resourceSpecField As resourcespec
    
    '''<remarks/>
    Public Property ResourceSpec() As resourcespec
        Get
            Return Me.resourceSpecField
        End Get
        Set(ByVal value As resourcespec)
            ' Set this before handing the wrapper on; if it is left unset, serialization produces
            ' the wrapper with no ResourceSpec child element.
            Me.resourceSpecField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateReportVisibility
    Inherits TargetCreate
    
    ''' <summary>
    ''' XmlSerializer ignores this private field and works through the ReportVisibility property, so
    ''' renaming the field leaves the XML unchanged but changes the member name seen by binary
    ''' serialization.
    ''' </summary>
    Private reportVisibilityField As reportvisibility
    
    '''<remarks/>
    Public Property ReportVisibility() As reportvisibility
        Get
            Return Me.reportVisibilityField
        End Get
        Set(ByVal value As reportvisibility)
            ' Stores the value directly; the class keeps no other state that depends on it, so
            ' nothing else needs updating.
            Me.reportVisibilityField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateReportEntity
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the reportentity payload; the class has no constructor that sets it.
    ''' </summary>
    Private reportEntityField As reportentity
    
    '''<remarks/>
    Public Property ReportEntity() As reportentity
        Get
            ' XmlSerializer names the child element after this property, so renaming ReportEntity
            ' changes the element name written and expected on the wire.
            Return Me.reportEntityField
        End Get
        Set(ByVal value As reportentity)
            Me.reportEntityField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateReportCategory
    Inherits TargetCreate
    
    ''' <summary>
    ''' The type of this field decides what content the serializer writes beneath the ReportCategory
    ''' element.
    ''' </summary>
    Private reportCategoryField As reportcategory
    
    '''<remarks/>
    Public Property ReportCategory() As reportcategory
        Get
            Return Me.reportCategoryField
        End Get
        Set(ByVal value As reportcategory)
            ' No validation or range check happens here; the contents of the reportcategory object
            ' are not examined by this class.
            Me.reportCategoryField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateReport
    Inherits TargetCreate
    
    ''' <summary>
    ''' Apart from what it inherits from TargetCreate, an instance is described entirely by this
    ''' single value.
    ''' </summary>
    Private reportField As report
    
    '''<remarks/>
    Public Property Report() As report
        Get
            ' Returns the stored report unchanged; the DebuggerStepThrough attribute on the class
            ' makes stepping into this getter pass straight over it.
            Return Me.reportField
        End Get
        Set(ByVal value As report)
            Me.reportField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateRelationshipRoleMap
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the relationshiprolemap payload; the wrapper's XML type name is its class name,
    ''' TargetCreateRelationshipRoleMap, in the namespace set by XmlType.
    ''' </summary>
    Private relationshipRoleMapField As relationshiprolemap
    
    '''<remarks/>
    Public Property RelationshipRoleMap() As relationshiprolemap
        Get
            Return Me.relationshipRoleMapField
        End Get
        Set(ByVal value As relationshiprolemap)
            ' Assigning Nothing clears the payload, after which the serialized wrapper carries no
            ' RelationshipRoleMap element.
            Me.relationshipRoleMapField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateRelationshipRole
    Inherits TargetCreate
    
    ''' <summary>
    ''' Sole field, with no locking, so one thread setting it while another serializes the same
    ''' wrapper may see either the old or the new value.
    ''' </summary>
    Private relationshipRoleField As relationshiprole
    
    '''<remarks/>
    Public Property RelationshipRole() As relationshiprole
        Get
            ' A plain read of the field with no lazy creation, so the wrapper never builds a
            ' relationshiprole on its own.
            Return Me.relationshipRoleField
        End Get
        Set(ByVal value As relationshiprole)
            Me.relationshipRoleField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateQuoteDetail
    Inherits TargetCreate
    
    ''' <summary>
    ''' Payload for the quotedetail entity; the property below is the only way code outside the
    ''' class reaches it.
    ''' </summary>
    Private quoteDetailField As quotedetail
    
    '''<remarks/>
    Public Property QuoteDetail() As quotedetail
        Get
            Return Me.quoteDetailField
        End Get
        Set(ByVal value As quotedetail)
            ' Called by user code when building a request and by XmlSerializer when deserializing;
            ' both paths store into the same field.
            Me.quoteDetailField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateQuoteClose
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the quoteclose payload; only the getter reads this field, and only the setter writes
    ''' it.
    ''' </summary>
    Private quoteCloseField As quoteclose
    
    '''<remarks/>
    Public Property QuoteClose() As quoteclose
        Get
            ' Nothing here guarantees that a payload was set, so callers should test the result
            ' for Nothing before using its members.
            Return Me.quoteCloseField
        End Get
        Set(ByVal value As quoteclose)
            Me.quoteCloseField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateQuote
    Inherits TargetCreate
    
    ''' <summary>
    ''' Because the class is Serializable, binary serialization of the wrapper succeeds only when a
    ''' quote stored here is itself serializable.
    ''' </summary>
    Private quoteField As quote
    
    '''<remarks/>
    Public Property Quote() As quote
        Get
            Return Me.quoteField
        End Get
        Set(ByVal value As quote)
            ' The last assignment wins; no event or flag reports that the payload changed.
            Me.quoteField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateQueue
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the queue payload, the only value that differs between this wrapper and its sibling
    ''' classes.
    ''' </summary>
    Private queueField As queue
    
    '''<remarks/>
    Public Property Queue() As queue
        Get
            ' XmlSerializer reads this getter to write a Queue child element in the namespace
            ' given by the class's XmlType attribute.
            Return Me.queueField
        End Get
        Set(ByVal value As queue)
            Me.queueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateQuarterlyFiscalCalendar
    Inherits TargetCreate
    
    ''' <summary>
    ''' The Field suffix is needed because VB ignores case; a field spelled like the property would
    ''' clash with QuarterlyFiscalCalendar.
    ''' </summary>
    Private quarterlyFiscalCalendarField As quarterlyfiscalcalendar
    
    '''<remarks/>
    Public Property QuarterlyFiscalCalendar() As quarterlyfiscalcalendar
        Get
            Return Me.quarterlyFiscalCalendarField
        End Get
        Set(ByVal value As quarterlyfiscalcalendar)
            ' Stores the incoming calendar object directly, with no date or period checks.
            Me.quarterlyFiscalCalendarField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateProductPriceLevel
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the productpricelevel payload; a wrapper with this left as Nothing still serializes,
    ''' just without the ProductPriceLevel element.
    ''' </summary>
    Private productPriceLevelField As productpricelevel
    
    '''<remarks/>
    Public Property ProductPriceLevel() As productpricelevel
        Get
            Return Me.productPriceLevelField
        End Get
        Set(ByVal value As productpricelevel)
            ' Has no side effects, so setting it several times before serialization does no harm;
            ' only the final value reaches the XML.
            Me.productPriceLevelField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateProduct
    Inherits TargetCreate
    
    ''' <summary>
    ''' The field is typed as product, and the language allows a derived type here, but
    ''' XmlSerializer rejects a derived type it was not told to expect, such as through XmlInclude.
    ''' </summary>
    Private productField As product
    
    '''<remarks/>
    Public Property Product() As product
        Get
            ' Returns the stored product without changing any state.
            Return Me.productField
        End Get
        Set(ByVal value As product)
            Me.productField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreatePriceLevel
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the pricelevel payload; the field is private, so all access goes through the
    ''' PriceLevel property.
    ''' </summary>
    Private priceLevelField As pricelevel
    
    '''<remarks/>
    Public Property PriceLevel() As pricelevel
        Get
            Return Me.priceLevelField
        End Get
        Set(ByVal value As pricelevel)
            ' Any pricelevel value is accepted, and its contents are written out as they stand
            ' when the wrapper is serialized.
            Me.priceLevelField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreatePluginType
    Inherits TargetCreate
    
    ''' <summary>
    ''' Payload field for plugintype; the property name PluginType becomes the element name in the
    ''' serialized wrapper.
    ''' </summary>
    Private pluginTypeField As plugintype
    
    '''<remarks/>
    Public Property PluginType() As plugintype
        Get
            ' Only returns the field, so it cannot throw; a missing payload shows up as Nothing.
            Return Me.pluginTypeField
        End Get
        Set(ByVal value As plugintype)
            Me.pluginTypeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreatePluginAssembly
    Inherits TargetCreate
    
    ''' <summary>
    ''' Stores the pluginassembly payload; this wrapper adds no size or content limits of its own.
    ''' </summary>
    Private pluginAssemblyField As pluginassembly
    
    '''<remarks/>
    Public Property PluginAssembly() As pluginassembly
        Get
            Return Me.pluginAssemblyField
        End Get
        Set(ByVal value As pluginassembly)
            ' Touches only its own field, so there is no required order relative to anything set
            ' through the TargetCreate base.
            Me.pluginAssemblyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreatePickListMapping
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the picklistmapping payload; the class is public, so code outside this assembly can
    ''' build and fill it.
    ''' </summary>
    Private pickListMappingField As picklistmapping
    
    '''<remarks/>
    Public Property PickListMapping() As picklistmapping
        Get
            Return Me.pickListMappingField
        End Get
        Set(ByVal value As picklistmapping)
            ' Nothing is a legal value here, and it causes the PickListMapping element to be left
            ' out when serializing.
            Me.pickListMappingField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreatePhoneCall
    Inherits TargetCreate
    
    ''' <summary>
    ''' Payload field of type phonecall, which stays Nothing until assigned.
    ''' </summary>
    Private phoneCallField As phonecall
    
    '''<remarks/>
    Public Property PhoneCall() As phonecall
        Get
            ' Does no work beyond returning the field, so it returns Nothing if no phone call was
            ' ever assigned.
            Return Me.phoneCallField
        End Get
        Set(ByVal value As phonecall)
            Me.phoneCallField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateOwnerMapping
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the ownermapping payload that serialization writes under the OwnerMapping element.
    ''' </summary>
    Private ownerMappingField As ownermapping
    
    '''<remarks/>
    Public Property OwnerMapping() As ownermapping
        Get
            Return Me.ownerMappingField
        End Get
        Set(ByVal value As ownermapping)
            ' Stores the value without checking it against any other wrapper, since these classes
            ' share no state.
            Me.ownerMappingField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateOrganizationUI
    Inherits TargetCreate
    
    ''' <summary>
    ''' The serialized element takes the property's exact casing, OrganizationUI, not the
    ''' all-lowercase type name.
    ''' </summary>
    Private organizationUIField As organizationui
    
    '''<remarks/>
    Public Property OrganizationUI() As organizationui
        Get
            ' Serves XmlSerializer and ordinary callers alike; there is no separate serialization
            ' path.
            Return Me.organizationUIField
        End Get
        Set(ByVal value As organizationui)
            Me.organizationUIField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateOrderClose
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the orderclose payload; as in every wrapper in this file, it is the only field
    ''' declared in the class.
    ''' </summary>
    Private orderCloseField As orderclose
    
    '''<remarks/>
    Public Property OrderClose() As orderclose
        Get
            Return Me.orderCloseField
        End Get
        Set(ByVal value As orderclose)
            ' Once set to a value other than Nothing, it makes serialization include an OrderClose
            ' element built from that value.
            Me.orderCloseField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateOpportunityProduct
    Inherits TargetCreate
    
    ''' <summary>
    ''' Payload field for opportunityproduct; it is private and has no initializer.
    ''' </summary>
    Private opportunityProductField As opportunityproduct
    
    '''<remarks/>
    Public Property OpportunityProduct() As opportunityproduct
        Get
            ' Has no caching or lazy load, so the value is exactly what the setter or deserializer
            ' last stored.
            Return Me.opportunityProductField
        End Get
        Set(ByVal value As opportunityproduct)
            Me.opportunityProductField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateOpportunityClose
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the opportunityclose payload; this wrapper and TargetCreateOpportunity are separate
    ''' types, so each payload kind needs its own matching wrapper.
    ''' </summary>
    Private opportunityCloseField As opportunityclose
    
    '''<remarks/>
    Public Property OpportunityClose() As opportunityclose
        Get
            Return Me.opportunityCloseField
        End Get
        Set(ByVal value As opportunityclose)
            ' Does not check that the payload is complete; an object with no members set still
            ' serializes as an empty OpportunityClose element.
            Me.opportunityCloseField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateOpportunity
    Inherits TargetCreate
    
    ''' <summary>
    ''' Payload field for opportunity; binary serialization records it under its field name,
    ''' opportunityField.
    ''' </summary>
    Private opportunityField As opportunity
    
    '''<remarks/>
    Public Property Opportunity() As opportunity
        Get
            Return Me.opportunityField
        End Get
        Set(ByVal value As opportunity)
            ' To remove the payload, assign Nothing; no other reset member exists.
            Me.opportunityField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateMonthlyFiscalCalendar
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the monthlyfiscalcalendar payload; like the quarterly wrapper, it adds one field and
    ''' no calendar logic.
    ''' </summary>
    Private monthlyFiscalCalendarField As monthlyfiscalcalendar
    
    '''<remarks/>
    Public Property MonthlyFiscalCalendar() As monthlyfiscalcalendar
        Get
            ' Returns the calendar object; no period arithmetic or conversion happens in this
            ' class.
            Return Me.monthlyFiscalCalendarField
        End Get
        Set(ByVal value As monthlyfiscalcalendar)
            Me.monthlyFiscalCalendarField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateMailMergeTemplate
    Inherits TargetCreate
    
    ''' <summary>
    ''' Payload field for mailmergetemplate; the wrapper stores it but never inspects its contents.
    ''' </summary>
    Private mailMergeTemplateField As mailmergetemplate
    
    '''<remarks/>
    Public Property MailMergeTemplate() As mailmergetemplate
        Get
            Return Me.mailMergeTemplateField
        End Get
        Set(ByVal value As mailmergetemplate)
            ' Stores the template object; since the class is marked DebuggerStepThrough, stepping
            ' into this assignment in the debugger moves past it.
            Me.mailMergeTemplateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateLookUpMapping
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the lookupmapping payload; the property is spelled LookUpMapping with a capital U, and
    ''' that spelling is the XML element name.
    ''' </summary>
    Private lookUpMappingField As lookupmapping
    
    '''<remarks/>
    Public Property LookUpMapping() As lookupmapping
        Get
            Return Me.lookUpMappingField
        End Get
        Set(ByVal value As lookupmapping)
            ' XmlSerializer matches element names case-sensitively, so when XML is read back only
            ' an element spelled LookUpMapping fills this property.
            Me.lookUpMappingField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateList
    Inherits TargetCreate
    
    ''' <summary>
    ''' The As clause names the list type; no collections namespace is imported in this file.
    ''' </summary>
    Private listField As list
    
    '''<remarks/>
    Public Property List() As list
        Get
            Return Me.listField
        End Get
        Set(ByVal value As list)
            ' Stores one list payload and replaces any earlier one.
            Me.listField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateLetter
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the letter payload, Nothing by default.
    ''' </summary>
    Private letterField As letter
    
    '''<remarks/>
    Public Property Letter() As letter
        Get
            Return Me.letterField
        End Get
        Set(ByVal value As letter)
            ' XmlSerializer includes only public read/write properties, so both this setter and
            ' the getter must stay public for Letter to appear in output.
            Me.letterField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateLead
    Inherits TargetCreate
    
    ''' <summary>
    ''' Payload field for lead, written out through the Lead property.
    ''' </summary>
    Private leadField As lead
    
    '''<remarks/>
    Public Property Lead() As lead
        Get
            ' XmlSerializer writes the returned object as the Lead element, or omits the element
            ' when the value is Nothing.
            Return Me.leadField
        End Get
        Set(ByVal value As lead)
            Me.leadField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateKbArticleTemplate
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the kbarticletemplate payload; it shares no field with the other Kb wrappers in this
    ''' file.
    ''' </summary>
    Private kbArticleTemplateField As kbarticletemplate
    
    '''<remarks/>
    Public Property KbArticleTemplate() As kbarticletemplate
        Get
            Return Me.kbArticleTemplateField
        End Get
        Set(ByVal value As kbarticletemplate)
            ' Stores the template; no link to any kbarticle payload is made or checked here.
            Me.kbArticleTemplateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateKbArticleComment
    Inherits TargetCreate
    
    ''' <summary>
    ''' Payload field for kbarticlecomment, Nothing until assigned.
    ''' </summary>
    Private kbArticleCommentField As kbarticlecomment
    
    '''<remarks/>
    Public Property KbArticleComment() As kbarticlecomment
        Get
            Return Me.kbArticleCommentField
        End Get
        Set(ByVal value As kbarticlecomment)
            ' Stores the comment object; the wrapper holds no reference to any article or to the
            ' article's wrapper.
            Me.kbArticleCommentField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateKbArticle
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the kbarticle payload; in XML it appears as KbArticle, the property's casing.
    ''' </summary>
    Private kbArticleField As kbarticle
    
    '''<remarks/>
    Public Property KbArticle() As kbarticle
        Get
            ' Nothing here means no article payload has been set.
            Return Me.kbArticleField
        End Get
        Set(ByVal value As kbarticle)
            Me.kbArticleField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateIsvConfig
    Inherits TargetCreate
    
    ''' <summary>
    ''' Payload field for isvconfig.
    ''' </summary>
    Private isvConfigField As isvconfig
    
    '''<remarks/>
    Public Property IsvConfig() As isvconfig
        Get
            Return Me.isvConfigField
        End Get
        Set(ByVal value As isvconfig)
            ' Stores the configuration object as given; the wrapper neither parses nor checks its
            ' content.
            Me.isvConfigField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateInvoiceDetail
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the invoicedetail payload; this class carries only a detail object, apart from the
    ''' invoice wrapper.
    ''' </summary>
    Private invoiceDetailField As invoicedetail
    
    '''<remarks/>
    Public Property InvoiceDetail() As invoicedetail
        Get
            Return Me.invoiceDetailField
        End Get
        Set(ByVal value As invoicedetail)
            ' Does not touch any invoice wrapper; the two wrappers share no state.
            Me.invoiceDetailField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateInvoice
    Inherits TargetCreate
    
    ''' <summary>
    ''' Payload field for invoice, Nothing until assigned.
    ''' </summary>
    Private invoiceField As invoice
    
    '''<remarks/>
    Public Property Invoice() As invoice
        Get
            ' Returns the invoice payload for serialization or for callers.
            Return Me.invoiceField
        End Get
        Set(ByVal value As invoice)
            Me.invoiceField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateIncidentResolution
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the incidentresolution payload.
    ''' </summary>
    Private incidentResolutionField As incidentresolution
    
    '''<remarks/>
    Public Property IncidentResolution() As incidentresolution
        Get
            Return Me.incidentResolutionField
        End Get
        Set(ByVal value As incidentresolution)
            ' An empty resolution object still serializes, as an empty IncidentResolution element.
            Me.incidentResolutionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateIncident
    Inherits TargetCreate
    
    ''' <summary>
    ''' Payload field for incident, Nothing until assigned.
    ''' </summary>
    Private incidentField As incident
    
    '''<remarks/>
    Public Property Incident() As incident
        Get
            ' The value becomes the Incident element, or no element when it is Nothing.
            Return Me.incidentField
        End Get
        Set(ByVal value As incident)
            Me.incidentField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateImportMap
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the importmap payload; the ImportMap property name sets its XML element name.
    ''' </summary>
    Private importMapField As importmap
    
    '''<remarks/>
    Public Property ImportMap() As importmap
        Get
            Return Me.importMapField
        End Get
        Set(ByVal value As importmap)
            ' Replaces any earlier map; nothing in the class records that a change happened.
            Me.importMapField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateImportJob
    Inherits TargetCreate
    
    ''' <summary>
    ''' Payload field for importjob, private and with no initializer.
    ''' </summary>
    Private importJobField As importjob
    
    '''<remarks/>
    Public Property ImportJob() As importjob
        Get
            ' Returns the job payload unchanged; reading it triggers no loading or validation.
            Return Me.importJobField
        End Get
        Set(ByVal value As importjob)
            Me.importJobField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateImportFile
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the importfile payload; any file content it carries is serialized as part of that
    ''' object, with no handling in this wrapper.
    ''' </summary>
    Private importFileField As importfile
    
    '''<remarks/>
    Public Property ImportFile() As importfile
        Get
            Return Me.importFileField
        End Get
        Set(ByVal value As importfile)
            ' Stores the file object without checks; Nothing makes the ImportFile element drop out
            ' of the XML.
            Me.importFileField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateImportData
    Inherits TargetCreate
    
    ''' <summary>
    ''' Payload field for importdata.
    ''' </summary>
    Private importDataField As importdata
    
    '''<remarks/>
    Public Property ImportData() As importdata
        Get
            ' Returns what the setter or XmlSerializer last stored, or Nothing if neither has run.
            Return Me.importDataField
        End Get
        Set(ByVal value As importdata)
            Me.importDataField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateImport
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the import payload; the identifiers Import and import differ only in case and refer to
    ''' the property and the type respectively.
    ''' </summary>
    Private importField As import
    
    '''<remarks/>
    Public Property Import() As import
        Get
            ' A plain read of the field; XmlSerializer uses it to write the Import element.
            Return Me.importField
        End Get
        Set(ByVal value As import)
            ' Stores the payload with no checks; assigning Nothing leaves the serialized wrapper
            ' without an Import element.
            Me.importField = value
        End Set
    End Property
End Class
