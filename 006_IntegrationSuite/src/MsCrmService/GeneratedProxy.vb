' Wraps each of many entity types in its own subclass of TargetCreate, so one entity value can be
' passed anywhere a TargetCreate is accepted and still serialize as a concrete type. Each subclass
' holds one private field and exposes it through a public read/write property. XmlSerializer
' writes that property as a child element named after the property, in the namespace from the
' class's XmlType attribute. The Serializable attribute lets runtime binary serialization store
' the private field by name. The classes share no state and need no call order: build the entity,
' assign it to the matching subclass's property, then hand the subclass instance on.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MsCrmService

#Region "0.TargetCreates"

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateSalesLiterature
        Inherits TargetCreate

        ''' <summary>
        ''' This field is reached only through the SalesLiterature property. XmlSerializer skips
        ''' private fields, so the XML comes from the property, while runtime binary serialization,
        ''' enabled by the Serializable attribute, stores this field under its own name.
        ''' </summary>
        Private salesLiteratureField As salesliterature

        ''' <summary>
        ''' No XmlElement attribute renames this property, so XmlSerializer reads and writes it as
        ''' an element named SalesLiterature in the class's XmlType namespace. Renaming the property
        ''' changes the shape of every message that carries this class.
        ''' </summary>
        Public Property SalesLiterature() As salesliterature
            Get
                ' Returns whatever the setter last stored, or the field's default if nothing was
                ' assigned. When that default is Nothing, XmlSerializer leaves the element out of
                ' the output.
                Return Me.salesLiteratureField
            End Get
            Set(ByVal value As salesliterature)
                ' Stores the value without any check, so Nothing is accepted and clears the slot.
                ' The setter must stay public, because XmlSerializer fills the property through it
                ' when reading a message.
                Me.salesLiteratureField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateRole
        Inherits TargetCreate

        ''' <summary>
        ''' Renaming this field breaks any stream written by runtime binary serialization, because
        ''' that serialization records fields by name.
        ''' </summary>
        Private roleField As role

        ''' <summary>
        ''' Visual Basic ignores case, so Role and role are the same identifier here. The As clause
        ''' still resolves to the entity type, and only the property name becomes the XML element
        ''' name.
        ''' </summary>
        Public Property Role() As role
            Get
                Return Me.roleField
            End Get
            Set(ByVal value As role)
                ' A new assignment replaces the old reference; this class keeps no earlier value
                ' and raises no change notification.
                Me.roleField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateResourceSpec
        Inherits TargetCreate

        Private resourceSpecField As resourcespec

        ''' <summary>
        ''' Both accessors are needed. XmlSerializer serializes only public properties it can read
        ''' and write (collections aside), so removing the setter would quietly drop ResourceSpec
        ''' from the output.
        ''' </summary>
        Public Property ResourceSpec() As resourcespec
            Get
                ' Performs no lazy creation, so callers reading ResourceSpec before assigning it
                ' get the default rather than a fresh entity.
                Return Me.resourceSpecField
            End Get
            Set(ByVal value As resourcespec)
                Me.resourceSpecField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateReportVisibility
        Inherits TargetCreate

        ''' <summary>
        ''' Like the other entity slots in this region, this is the only field the class declares in
        ''' this declaration, so ReportVisibility is the whole payload this subclass adds to
        ''' TargetCreate.
        ''' </summary>
        Private reportVisibilityField As reportvisibility

        ''' <summary>
        ''' When an instance is written through a member typed as TargetCreate, XmlSerializer tags
        ''' the element with an xsi:type naming this class. A reader uses that tag to pick the
        ''' subclass, and with it the property that receives the entity.
        ''' </summary>
        Public Property ReportVisibility() As reportvisibility
            Get
                Return Me.reportVisibilityField
            End Get
            Set(ByVal value As reportvisibility)
                ' Setting this property has no effect on any other TargetCreate subclass; each
                ' instance carries its own field.
                Me.reportVisibilityField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateReportEntity
        Inherits TargetCreate

        Private reportEntityField As reportentity

        ''' <summary>
        ''' The element written for ReportEntity takes its namespace from the XmlType attribute on
        ''' this class. Changing that namespace string makes existing messages fail to bind to this
        ''' property on read.
        ''' </summary>
        Public Property ReportEntity() As reportentity
            Get
                Return Me.reportEntityField
            End Get
            Set(ByVal value As reportentity)
                ' The value is kept exactly as given. Any validation of the entity has to happen
                ' before assignment or on the receiving side.
                Me.reportEntityField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateReportCategory
        Inherits TargetCreate

        ''' <summary>
        ''' The class carries DebuggerStepThrough, so stepping into ReportCategory's accessors
        ''' passes over them; inspect this field from the calling code instead.
        ''' </summary>
        Private reportCategoryField As reportcategory

        ''' <summary>
        ''' Read and write go straight to reportCategoryField with no side effects, so the property
        ''' can be set more than once before serialization and only the last value is written.
        ''' </summary>
        Public Property ReportCategory() As reportcategory
            Get
                Return Me.reportCategoryField
            End Get
            Set(ByVal value As reportcategory)
                Me.reportCategoryField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateReport
        Inherits TargetCreate

        ''' <summary>
        ''' Because the class is Partial, another declaration can add fields alongside this one. Any
        ''' public read/write property added that way would also be serialized, as a sibling element
        ''' of Report.
        ''' </summary>
        Private reportField As report

        ''' <summary>
        ''' The element name Report comes from this property name, not from the entity type name;
        ''' the two happen to differ only in case.
        ''' </summary>
        Public Property Report() As report
            Get
                Return Me.reportField
            End Get
            Set(ByVal value As report)
                ' Leaving this unset is allowed here; whether a missing Report element is
                ' acceptable is decided by whatever consumes the serialized message.
                Me.reportField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateRelationshipRoleMap
        Inherits TargetCreate

        ''' <summary>
        ''' Runtime binary serialization includes this field even when it holds Nothing, so a round
        ''' trip through that path preserves an empty slot.
        ''' </summary>
        Private relationshipRoleMapField As relationshiprolemap

        Public Property RelationshipRoleMap() As relationshiprolemap
            Get
                ' Returns the stored reference itself. A caller that changes the returned entity
                ' changes what this instance will serialize.
                Return Me.relationshipRoleMapField
            End Get
            Set(ByVal value As relationshiprolemap)
                Me.relationshipRoleMapField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateRelationshipRole
        Inherits TargetCreate

        Private relationshipRoleField As relationshiprole

        ''' <summary>
        ''' DesignerCategory("code") on the class keeps design tools from offering a visual designer
        ''' for it, so RelationshipRole is edited only as code.
        ''' </summary>
        Public Property RelationshipRole() As relationshiprole
            Get
                Return Me.relationshipRoleField
            End Get
            Set(ByVal value As relationshiprole)
                ' Assignment is the only way this class gets its value; there is no constructor
                ' taking the entity, so object initialisers or explicit property sets are needed.
                Me.relationshipRoleField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateQuoteDetail
        Inherits TargetCreate

        ''' <summary>
        ''' The field type, quotedetail, fixes what the property accepts. XmlSerializer uses that
        ''' declared type when reading the QuoteDetail element back.
        ''' </summary>
        Private quoteDetailField As quotedetail

        ''' <summary>
        ''' Only QuoteDetail is added by this class. Any members inherited from TargetCreate are
        ''' serialized along with it, before the subclass's own element.
        ''' </summary>
        Public Property QuoteDetail() As quotedetail
            Get
                Return Me.quoteDetailField
            End Get
            Set(ByVal value As quotedetail)
                Me.quoteDetailField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateQuoteClose
        Inherits TargetCreate

        ''' <summary>
        ''' Deserialization fills this field by calling the QuoteClose setter, not by writing to the
        ''' field directly.
        ''' </summary>
        Private quoteCloseField As quoteclose

        Public Property QuoteClose() As quoteclose
            Get
                Return Me.quoteCloseField
            End Get
            Set(ByVal value As quoteclose)
                ' Accepts the value as-is, so the same entity object can be assigned to several
                ' instances and will be written once for each of them.
                Me.quoteCloseField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateQuote
        Inherits TargetCreate

        Private quoteField As quote

        ''' <summary>
        ''' Quote is the element name on the wire. Keep it unchanged unless the receiving schema
        ''' changes with it.
        ''' </summary>
        Public Property Quote() As quote
            Get
                Return Me.quoteField
            End Get
            Set(ByVal value As quote)
                Me.quoteField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateQueue
        Inherits TargetCreate

        ''' <summary>
        ''' Binary serialization records this field as queueField; keep that name if persisted
        ''' binary streams must still load.
        ''' </summary>
        Private queueField As queue

        Public Property Queue() As queue
            Get
                ' The getter has no side effects, so reading Queue several times during
                ' serialization or logging is harmless.
                Return Me.queueField
            End Get
            Set(ByVal value As queue)
                Me.queueField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateQuarterlyFiscalCalendar
        Inherits TargetCreate

        Private quarterlyFiscalCalendarField As quarterlyfiscalcalendar

        ''' <summary>
        ''' Reads and writes of QuarterlyFiscalCalendar are not synchronised. An instance shared
        ''' across threads needs outside locking if one thread sets it while another serializes.
        ''' </summary>
        Public Property QuarterlyFiscalCalendar() As quarterlyfiscalcalendar
            Get
                Return Me.quarterlyFiscalCalendarField
            End Get
            Set(ByVal value As quarterlyfiscalcalendar)
                ' Replacing the value after the instance has been serialized does not affect
                ' output that was already produced; only later serializations see the new value.
                Me.quarterlyFiscalCalendarField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateProductPriceLevel
        Inherits TargetCreate

        Private productPriceLevelField As productpricelevel

        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor. Since this class declares no
        ''' constructor, Visual Basic supplies one, and ProductPriceLevel starts at its default.
        ''' </summary>
        Public Property ProductPriceLevel() As productpricelevel
            Get
                Return Me.productPriceLevelField
            End Get
            Set(ByVal value As productpricelevel)
                ' A Nothing assignment is stored like any other value; no exception is raised
                ' here.
                Me.productPriceLevelField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateProduct
        Inherits TargetCreate

        ''' <summary>
        ''' Stays private so that the only XML element produced is the one from the Product
        ''' property.
        ''' </summary>
        Private productField As product

        ''' <summary>
        ''' The square brackets make Product an escaped identifier. The property's name is still
        ''' Product, so XmlSerializer writes the element as Product and callers can use the name
        ''' without brackets.
        ''' </summary>
        Public Property [Product]() As product
            Get
                ' Access from outside goes through the escaped name, which compiles the same as an
                ' unbracketed Product.
                Return Me.productField
            End Get
            Set(ByVal value As product)
                Me.productField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreatePriceLevel
        Inherits TargetCreate

        Private priceLevelField As pricelevel

        ''' <summary>
        ''' PriceLevel serializes in the namespace from the XmlType attribute above the class; the
        ''' entity's own type attributes decide the namespaces of its inner elements.
        ''' </summary>
        Public Property PriceLevel() As pricelevel
            Get
                Return Me.priceLevelField
            End Get
            Set(ByVal value As pricelevel)
                ' Because this setter stores without cloning, a caller that keeps and later
                ' changes its own reference also changes what this instance holds.
                Me.priceLevelField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreatePluginType
        Inherits TargetCreate

        Private pluginTypeField As plugintype

        ''' <summary>
        ''' Serialized under the element name PluginType; the entity type name plugintype plays no
        ''' part in that element name.
        ''' </summary>
        Public Property PluginType() As plugintype
            Get
                Return Me.pluginTypeField
            End Get
            Set(ByVal value As plugintype)
                Me.pluginTypeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreatePluginAssembly
        Inherits TargetCreate

        ''' <summary>
        ''' Runtime binary serialization writes this field only if the pluginassembly type itself
        ''' supports that serialization; otherwise serializing this instance that way fails.
        ''' </summary>
        Private pluginAssemblyField As pluginassembly

        ''' <summary>
        ''' Same pattern as the other subclasses. Adding an XmlElement attribute here would let the
        ''' wire name change without renaming PluginAssembly in code.
        ''' </summary>
        Public Property PluginAssembly() As pluginassembly
            Get
                Return Me.pluginAssemblyField
            End Get
            Set(ByVal value As pluginassembly)
                Me.pluginAssemblyField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreatePickListMapping
        Inherits TargetCreate

        ''' <summary>
        ''' Holds one mapping value per instance; more than one would need more instances or a
        ''' collection-typed property.
        ''' </summary>
        Private pickListMappingField As picklistmapping

        ''' <summary>
        ''' The name PickListMapping, including its casing, is written verbatim as the XML element
        ''' name, and matching on read is case-sensitive.
        ''' </summary>
        Public Property PickListMapping() As picklistmapping
            Get
                Return Me.pickListMappingField
            End Get
            Set(ByVal value As picklistmapping)
                Me.pickListMappingField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreatePhoneCall
        Inherits TargetCreate

        ''' <summary>
        ''' Default state is whatever phonecall defaults to. XmlSerializer emits no PhoneCall
        ''' element for a Nothing value.
        ''' </summary>
        Private phoneCallField As phonecall

        ''' <summary>
        ''' Cast a TargetCreate reference to this class before reading PhoneCall, because the base
        ''' type does not expose the property.
        ''' </summary>
        Public Property PhoneCall() As phonecall
            Get
                Return Me.phoneCallField
            End Get
            Set(ByVal value As phonecall)
                Me.phoneCallField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateOwnerMapping
        Inherits TargetCreate

        Private ownerMappingField As ownermapping

        ''' <summary>
        ''' OwnerMapping is independent of any base-class members, so setting it neither requires
        ''' nor alters state inherited from TargetCreate.
        ''' </summary>
        Public Property OwnerMapping() As ownermapping
            Get
                Return Me.ownerMappingField
            End Get
            Set(ByVal value As ownermapping)
                Me.ownerMappingField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateOrganizationUI
        Inherits TargetCreate

        ''' <summary>
        ''' The field name's casing, organizationUIField, is what runtime binary serialization
        ''' records; Visual Basic treats it case-insensitively only in source.
        ''' </summary>
        Private organizationUIField As organizationui

        Public Property OrganizationUI() As organizationui
            Get
                ' Returns the stored reference; no conversion between organizationui and any other
                ' type takes place here.
                Return Me.organizationUIField
            End Get
            Set(ByVal value As organizationui)
                Me.organizationUIField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateOrderClose
        Inherits TargetCreate

        Private orderCloseField As orderclose

        ''' <summary>
        ''' OrderClose is read and written only through these two accessors. Nothing else in this
        ''' class touches orderCloseField.
        ''' </summary>
        Public Property OrderClose() As orderclose
            Get
                Return Me.orderCloseField
            End Get
            Set(ByVal value As orderclose)
                ' Stores the assigned value for later serialization; no event or callback fires on
                ' change.
                Me.orderCloseField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateOpportunityProduct
        Inherits TargetCreate

        Private opportunityProductField As opportunityproduct

        ''' <summary>
        ''' Element OpportunityProduct appears only when this property holds a value that
        ''' XmlSerializer does not treat as absent.
        ''' </summary>
        Public Property OpportunityProduct() As opportunityproduct
            Get
                Return Me.opportunityProductField
            End Get
            Set(ByVal value As opportunityproduct)
                Me.opportunityProductField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateOpportunityClose
        Inherits TargetCreate

        ''' <summary>
        ''' This class adds a single slot, so an instance built without assigning OpportunityClose
        ''' serializes only what TargetCreate itself contributes.
        ''' </summary>
        Private opportunityCloseField As opportunityclose

        Public Property OpportunityClose() As opportunityclose
            Get
                Return Me.opportunityCloseField
            End Get
            Set(ByVal value As opportunityclose)
                Me.opportunityCloseField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateOpportunity
        Inherits TargetCreate

        Private opportunityField As opportunity

        ''' <summary>
        ''' Opportunity shares its spelling with the field type apart from case. Inside this class,
        ''' write the full type name if the two ever need telling apart.
        ''' </summary>
        Public Property Opportunity() As opportunity
            Get
                Return Me.opportunityField
            End Get
            Set(ByVal value As opportunity)
                Me.opportunityField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateMonthlyFiscalCalendar
        Inherits TargetCreate

        Private monthlyFiscalCalendarField As monthlyfiscalcalendar

        ''' <summary>
        ''' Both accessors are plain pass-throughs. MonthlyFiscalCalendar can be set in any order
        ''' relative to other work on the instance.
        ''' </summary>
        Public Property MonthlyFiscalCalendar() As monthlyfiscalcalendar
            Get
                Return Me.monthlyFiscalCalendarField
            End Get
            Set(ByVal value As monthlyfiscalcalendar)
                Me.monthlyFiscalCalendarField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateMailMergeTemplate
        Inherits TargetCreate

        Private mailMergeTemplateField As mailmergetemplate

        ''' <summary>
        ''' XmlSerializer reads MailMergeTemplate back by matching the element name and the XmlType
        ''' namespace; a mismatch in either leaves the property at its default.
        ''' </summary>
        Public Property MailMergeTemplate() As mailmergetemplate
            Get
                Return Me.mailMergeTemplateField
            End Get
            Set(ByVal value As mailmergetemplate)
                Me.mailMergeTemplateField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateLookUpMapping
        Inherits TargetCreate

        ''' <summary>
        ''' Note the casing: the field and the property use LookUp, and the element written is
        ''' LookUpMapping, with a capital U.
        ''' </summary>
        Private lookUpMappingField As lookupmapping

        ''' <summary>
        ''' Readers of serialized output must expect LookUpMapping with that exact casing, since XML
        ''' names are case-sensitive.
        ''' </summary>
        Public Property LookUpMapping() As lookupmapping
            Get
                Return Me.lookUpMappingField
            End Get
            Set(ByVal value As lookupmapping)
                Me.lookUpMappingField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateList
        Inherits TargetCreate

        Private listField As list

        ''' <summary>
        ''' List is an ordinary property name here; its type is the list entity, not a .NET
        ''' collection, so XmlSerializer treats it as a single element.
        ''' </summary>
        Public Property List() As list
            Get
                Return Me.listField
            End Get
            Set(ByVal value As list)
                ' Assigning Nothing removes the List element from later XML output.
                Me.listField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateLetter
        Inherits TargetCreate

        Private letterField As letter

        ''' <summary>
        ''' Letter is written as one child element; its contents come entirely from how the letter
        ''' type is serialized.
        ''' </summary>
        Public Property Letter() As letter
            Get
                Return Me.letterField
            End Get
            Set(ByVal value As letter)
                Me.letterField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateLead
        Inherits TargetCreate

        Private leadField As lead

        ''' <summary>
        ''' Lead is exposed through a property rather than a public field, so that a future change
        ''' can add checks in the setter without changing the serialized name.
        ''' </summary>
        Public Property Lead() As lead
            Get
                Return Me.leadField
            End Get
            Set(ByVal value As lead)
                ' No guard against reassignment; the last Lead set before serialization wins.
                Me.leadField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateKbArticleTemplate
        Inherits TargetCreate

        Private kbArticleTemplateField As kbarticletemplate

        ''' <summary>
        ''' The casing in KbArticleTemplate sets the element name; the entity type name
        ''' kbarticletemplate is only the declared type.
        ''' </summary>
        Public Property KbArticleTemplate() As kbarticletemplate
            Get
                Return Me.kbArticleTemplateField
            End Get
            Set(ByVal value As kbarticletemplate)
                Me.kbArticleTemplateField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateKbArticleComment
        Inherits TargetCreate

        Private kbArticleCommentField As kbarticlecomment

        ''' <summary>
        ''' KbArticleComment and KbArticle are separate subclasses. An instance of one never fills
        ''' the other's slot.
        ''' </summary>
        Public Property KbArticleComment() As kbarticlecomment
            Get
                Return Me.kbArticleCommentField
            End Get
            Set(ByVal value As kbarticlecomment)
                Me.kbArticleCommentField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateKbArticle
        Inherits TargetCreate

        Private kbArticleField As kbarticle

        ''' <summary>
        ''' Serialized as element KbArticle. Any comment entity goes through
        ''' TargetCreateKbArticleComment instead.
        ''' </summary>
        Public Property KbArticle() As kbarticle
            Get
                Return Me.kbArticleField
            End Get
            Set(ByVal value As kbarticle)
                Me.kbArticleField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateIsvConfig
        Inherits TargetCreate

        Private isvConfigField As isvconfig

        ''' <summary>
        ''' IsvConfig follows the same rules: public read/write, serialized by name, Nothing
        ''' omitted.
        ''' </summary>
        Public Property IsvConfig() As isvconfig
            Get
                Return Me.isvConfigField
            End Get
            Set(ByVal value As isvconfig)
                Me.isvConfigField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateInvoiceDetail
        Inherits TargetCreate

        Private invoiceDetailField As invoicedetail

        ''' <summary>
        ''' InvoiceDetail and Invoice live in separate subclasses. To send both, create one instance
        ''' of each.
        ''' </summary>
        Public Property InvoiceDetail() As invoicedetail
            Get
                Return Me.invoiceDetailField
            End Get
            Set(ByVal value As invoicedetail)
                Me.invoiceDetailField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateInvoice
        Inherits TargetCreate

        Private invoiceField As invoice

        ''' <summary>
        ''' The element written is Invoice; the invoice type's own public members become its
        ''' children.
        ''' </summary>
        Public Property Invoice() As invoice
            Get
                Return Me.invoiceField
            End Get
            Set(ByVal value As invoice)
                Me.invoiceField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateIncidentResolution
        Inherits TargetCreate

        Private incidentResolutionField As incidentresolution

        ''' <summary>
        ''' The getter returns the field unchanged, so IncidentResolution reads back exactly the
        ''' reference last assigned.
        ''' </summary>
        Public Property IncidentResolution() As incidentresolution
            Get
                Return Me.incidentResolutionField
            End Get
            Set(ByVal value As incidentresolution)
                Me.incidentResolutionField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateIncident
        Inherits TargetCreate

        Private incidentField As incident

        ''' <summary>
        ''' Incident has no default entity created for it, so callers must assign one before the
        ''' instance carries any payload.
        ''' </summary>
        Public Property Incident() As incident
            Get
                Return Me.incidentField
            End Get
            Set(ByVal value As incident)
                Me.incidentField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateImportMap
        Inherits TargetCreate

        Private importMapField As importmap

        ''' <summary>
        ''' ImportMap, ImportJob, ImportFile, ImportData and Import are distinct subclasses with
        ''' distinct element names, even though their names overlap.
        ''' </summary>
        Public Property ImportMap() As importmap
            Get
                Return Me.importMapField
            End Get
            Set(ByVal value As importmap)
                Me.importMapField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateImportJob
        Inherits TargetCreate

        Private importJobField As importjob

        ''' <summary>
        ''' A value set on ImportJob is serialized as element ImportJob, separate from any other
        ''' import-related subclass.
        ''' </summary>
        Public Property ImportJob() As importjob
            Get
                Return Me.importJobField
            End Get
            Set(ByVal value As importjob)
                Me.importJobField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateImportFile
        Inherits TargetCreate

        Private importFileField As importfile

        ''' <summary>
        ''' Straight read/write of importFileField; the file contents, if any, belong to the
        ''' importfile type, not to this class.
        ''' </summary>
        Public Property ImportFile() As importfile
            Get
                Return Me.importFileField
            End Get
            Set(ByVal value As importfile)
                Me.importFileField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateImportData
        Inherits TargetCreate

        Private importDataField As importdata

        ''' <summary>
        ''' ImportData holds one entity per instance, just as the other subclasses in this region
        ''' do.
        ''' </summary>
        Public Property ImportData() As importdata
            Get
                Return Me.importDataField
            End Get
            Set(ByVal value As importdata)
                Me.importDataField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Partial Public Class TargetCreateImport
        Inherits TargetCreate

        ''' <summary>
        ''' Private, so the only serialized form of this value in XML is through the Import
        ''' property.
        ''' </summary>
        Private importField As import

        ''' <summary>
        ''' The brackets make Import an escaped identifier, which sets it apart from the Imports
        ''' keyword at the top of the file. The property is still named Import, and so is its XML
        ''' element.
        ''' </summary>
        Public Property [Import]() As import
            Get
                Return Me.importField
            End Get
            Set(ByVal value As import)
                ' The final slot in this region behaves like the rest: it stores without checks,
                ' and a value of Nothing drops the element from output.
                Me.importField = value
            End Set
        End Property
    End Class

#End Region
End Namespace
