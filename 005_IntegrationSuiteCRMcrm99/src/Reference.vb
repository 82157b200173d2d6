' Defines a family of XML-serializable wrapper types, each deriving from TargetUpdate and carrying
' one entity object of a matching type in a single read/write property. A caller picks the
' subclass that matches the entity kind, assigns the entity to its property, and passes the object
' wherever a TargetUpdate is accepted; XmlSerializer then writes that property as a child element.
' The classes share no state and need no call order. Each holds its own private backing field, and
' nothing is checked on set. All of them declare the same XML namespace, so their type names must
' stay distinct within it.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Serializable lets runtime formatters persist the private systemUserField, while XmlType places
''' this type in the namespace shared by every TargetUpdate subclass here. XmlSerializer works from
''' the public SystemUser property instead, so renaming that property changes the element name in
''' the serialized XML.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateSystemUser
    Inherits TargetUpdate
    
    ''' <summary>
    ''' Holds the only state of this class; nothing here is Shared, so separate instances never see
    ''' each other's system user.
    ''' </summary>
    Private systemUserField As systemuser
    
    ''' <summary>
    ''' Both accessors must stay public: XmlSerializer skips a non-collection property that has no
    ''' public setter, so the value would silently drop out of the XML.
    ''' </summary>
    Public Property SystemUser() As systemuser
        Get
            ' Returns whatever the setter last stored, or the field's default if SystemUser was
            ' never assigned.
            Return Me.systemUserField
        End Get
        Set
            ' Accepts any value, including Nothing, with no validation and no change notification.
            Me.systemUserField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a subject in the same way. With no XmlElement attribute on the property, the name Subject
''' becomes the element name, so renaming it changes the serialized form.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateSubject
    Inherits TargetUpdate
    
    ''' <summary>
    ''' When this is left as Nothing, XmlSerializer omits the Subject element by default rather than
    ''' writing an empty one.
    ''' </summary>
    Private subjectField As subject
    
    Public Property Subject() As subject
        Get
            Return Me.subjectField
        End Get
        Set
            ' No range or null check happens here; the last assignment wins.
            Me.subjectField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper for a site. Like its siblings it adds only one property, so any other behaviour callers
''' see comes from the TargetUpdate base or from the site type itself.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateSite
    Inherits TargetUpdate
    
    Private siteField As site
    
    Public Property Site() As site
        Get
            ' The getter has no side effects, so reading Site repeatedly, for logging for example,
            ' does not change what gets serialized.
            Return Me.siteField
        End Get
        Set
            Me.siteField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a serviceappointment. Because XmlType sets no TypeName, the class name itself is the XML
''' type name, so renaming the class changes the serialized type identity.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateServiceAppointment
    Inherits TargetUpdate
    
    ''' <summary>
    ''' The field name is never serialized by XmlSerializer, which reads only the property; a binary
    ''' formatter, allowed by Serializable, does record it.
    ''' </summary>
    Private serviceAppointmentField As serviceappointment
    
    Public Property ServiceAppointment() As serviceappointment
        Get
            Return Me.serviceAppointmentField
        End Get
        Set
            ' Replacing the value discards the previous reference held by this wrapper; nothing
            ' else is notified.
            Me.serviceAppointmentField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a service entity for an update request. DebuggerStepThrough makes the debugger step over
''' these accessors rather than into them.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateService
    Inherits TargetUpdate
    
    Private serviceField As service
    
    ''' <summary>
    ''' Property and type differ only in letter case; Visual Basic is case-insensitive, so the As
    ''' clause still resolves to the service type.
    ''' </summary>
    Public Property Service() As service
        Get
            Return Me.serviceField
        End Get
        Set
            ' Stores the incoming value unchanged; callers must fill in the entity before or after
            ' assigning it, and either order gives the same serialized result.
            Me.serviceField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a semiannualfiscalcalendar; DesignerCategory("code") keeps design-time tooling treating
''' the class as plain code rather than offering a designer surface.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateSemiAnnualFiscalCalendar
    Inherits TargetUpdate
    
    ''' <summary>
    ''' Starts at its default value, so a wrapper built but never filled serializes without a
    ''' calendar element.
    ''' </summary>
    Private semiAnnualFiscalCalendarField As semiannualfiscalcalendar
    
    Public Property SemiAnnualFiscalCalendar() As semiannualfiscalcalendar
        Get
            Return Me.semiAnnualFiscalCalendarField
        End Get
        Set
            ' No conversion happens between calendar kinds; assigning here affects only this
            ' wrapper.
            Me.semiAnnualFiscalCalendarField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps an sdkmessageprocessingstepsecureconfig. The wrapper itself adds no handling of the
''' content; whatever the entity carries is serialized as is.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateSdkMessageProcessingStepSecureConfig
    Inherits TargetUpdate
    
    ''' <summary>
    ''' Per-instance storage; reusing one wrapper for several requests means the later assignment
    ''' overwrites the earlier entity.
    ''' </summary>
    Private sdkMessageProcessingStepSecureConfigField As sdkmessageprocessingstepsecureconfig
    
    Public Property SdkMessageProcessingStepSecureConfig() As sdkmessageprocessingstepsecureconfig
        Get
            Return Me.sdkMessageProcessingStepSecureConfigField
        End Get
        Set
            ' Stores the value as given, with no masking or transformation.
            Me.sdkMessageProcessingStepSecureConfigField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries an sdkmessageprocessingstepimage. The XML element name is SdkMessageProcessingStepImage,
''' taken from the property name.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateSdkMessageProcessingStepImage
    Inherits TargetUpdate
    
    Private sdkMessageProcessingStepImageField As sdkmessageprocessingstepimage
    
    ''' <summary>
    ''' Read/write access is needed both for building a request and for XmlSerializer to populate
    ''' the property when reading XML back in.
    ''' </summary>
    Public Property SdkMessageProcessingStepImage() As sdkmessageprocessingstepimage
        Get
            Return Me.sdkMessageProcessingStepImageField
        End Get
        Set
            Me.sdkMessageProcessingStepImageField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps an sdkmessageprocessingstep. It sits beside the image and secure-config wrappers above,
''' but the three classes are independent and share no field.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateSdkMessageProcessingStep
    Inherits TargetUpdate
    
    Private sdkMessageProcessingStepField As sdkmessageprocessingstep
    
    Public Property SdkMessageProcessingStep() As sdkmessageprocessingstep
        Get
            ' Returns the stored step without any lookup.
            Return Me.sdkMessageProcessingStepField
        End Get
        Set
            Me.sdkMessageProcessingStepField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a savedquery. Whatever the savedquery type contains is serialized by XmlSerializer's rules
''' for that type, not by anything in this class.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateSavedQuery
    Inherits TargetUpdate
    
    Private savedQueryField As savedquery
    
    Public Property SavedQuery() As savedquery
        Get
            Return Me.savedQueryField
        End Get
        Set
            ' An assignment of Nothing clears the wrapper, so the next serialization writes no
            ' SavedQuery element.
            Me.savedQueryField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a salesorderdetail. This is a separate class from TargetUpdateSalesOrder below, so a
''' detail line needs its own wrapper object.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateSalesOrderDetail
    Inherits TargetUpdate
    
    ''' <summary>
    ''' Holds the single detail entity; there is no collection here, so several lines need several
    ''' wrapper instances.
    ''' </summary>
    Private salesOrderDetailField As salesorderdetail
    
    Public Property SalesOrderDetail() As salesorderdetail
        Get
            Return Me.salesOrderDetailField
        End Get
        Set
            Me.salesOrderDetailField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a salesorder for update. Setting SalesOrder does not touch any
''' TargetUpdateSalesOrderDetail instance.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateSalesOrder
    Inherits TargetUpdate
    
    Private salesOrderField As salesorder
    
    Public Property SalesOrder() As salesorder
        Get
            Return Me.salesOrderField
        End Get
        Set
            ' Plain assignment; it neither raises events nor compares the new value with the old
            ' one.
            Me.salesOrderField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a salesliteratureitem; the item and its parent literature each have their own wrapper
''' class.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateSalesLiteratureItem
    Inherits TargetUpdate
    
    Private salesLiteratureItemField As salesliteratureitem
    
    Public Property SalesLiteratureItem() As salesliteratureitem
        Get
            ' Returns Nothing-or-value exactly as stored, so callers should test it before
            ' dereferencing when the wrapper came from deserialization.
            Return Me.salesLiteratureItemField
        End Get
        Set
            Me.salesLiteratureItemField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a salesliterature entity under the shared namespace declared by XmlType.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateSalesLiterature
    Inherits TargetUpdate
    
    ''' <summary>
    ''' Backing field read only through SalesLiterature; no other member of this class touches it.
    ''' </summary>
    Private salesLiteratureField As salesliterature
    
    Public Property SalesLiterature() As salesliterature
        Get
            Return Me.salesLiteratureField
        End Get
        Set
            Me.salesLiteratureField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a role. The property Role and the type role are told apart only by context, since names
''' are case-insensitive in Visual Basic.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateRole
    Inherits TargetUpdate
    
    Private roleField As role
    
    Public Property Role() As role
        Get
            Return Me.roleField
        End Get
        Set
            ' Stores the role reference; there is no check that it matches any other TargetUpdate
            ' in the same request.
            Me.roleField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a resourcespec; the element written for it is ResourceSpec in the type's namespace.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateResourceSpec
    Inherits TargetUpdate
    
    ''' <summary>
    ''' Default until assigned; nothing in this class sets it during construction.
    ''' </summary>
    Private resourceSpecField As resourcespec
    
    Public Property ResourceSpec() As resourcespec
        Get
            Return Me.resourceSpecField
        End Get
        Set
            Me.resourceSpecField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a reportvisibility. Together with the report, reportentity and reportcategory wrappers
''' that follow, each report-related entity needs its own target object.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateReportVisibility
    Inherits TargetUpdate
    
    Private reportVisibilityField As reportvisibility
    
    ''' <summary>
    ''' Exposed read/write so XmlSerializer can both write and rebuild it; removing the Set accessor
    ''' would leave it out of the XML.
    ''' </summary>
    Public Property ReportVisibility() As reportvisibility
        Get
            Return Me.reportVisibilityField
        End Get
        Set
            Me.reportVisibilityField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a reportentity for an update.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateReportEntity
    Inherits TargetUpdate
    
    Private reportEntityField As reportentity
    
    Public Property ReportEntity() As reportentity
        Get
            Return Me.reportEntityField
        End Get
        Set
            ' No validation of the entity contents happens on assignment.
            Me.reportEntityField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a reportcategory in the same single-property form.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateReportCategory
    Inherits TargetUpdate
    
    Private reportCategoryField As reportcategory
    
    Public Property ReportCategory() As reportcategory
        Get
            Return Me.reportCategoryField
        End Get
        Set
            Me.reportCategoryField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a report. The class defines no constructor, so the implicit parameterless one is what
''' XmlSerializer uses to create it.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateReport
    Inherits TargetUpdate
    
    Private reportField As report
    
    Public Property Report() As report
        Get
            ' Returns the stored report unchanged.
            Return Me.reportField
        End Get
        Set
            Me.reportField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a relationshiprolemap; it is distinct from TargetUpdateRelationshipRole below even though
''' the names overlap.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateRelationshipRoleMap
    Inherits TargetUpdate
    
    Private relationshipRoleMapField As relationshiprolemap
    
    Public Property RelationshipRoleMap() As relationshiprolemap
        Get
            Return Me.relationshipRoleMapField
        End Get
        Set
            ' Overwrites any earlier map held by this wrapper.
            Me.relationshipRoleMapField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a relationshiprole.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateRelationshipRole
    Inherits TargetUpdate
    
    ''' <summary>
    ''' Private so that access goes only through RelationshipRole, the member XmlSerializer sees.
    ''' </summary>
    Private relationshipRoleField As relationshiprole
    
    Public Property RelationshipRole() As relationshiprole
        Get
            Return Me.relationshipRoleField
        End Get
        Set
            Me.relationshipRoleField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a quotedetail; one wrapper carries one detail line.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateQuoteDetail
    Inherits TargetUpdate
    
    Private quoteDetailField As quotedetail
    
    Public Property QuoteDetail() As quotedetail
        Get
            Return Me.quoteDetailField
        End Get
        Set
            Me.quoteDetailField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a quoteclose entity, serialized under the element name QuoteClose.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateQuoteClose
    Inherits TargetUpdate
    
    Private quoteCloseField As quoteclose
    
    ''' <summary>
    ''' Both accessors are plain pass-throughs; there is no lazy creation, so reading before setting
    ''' gives the default value.
    ''' </summary>
    Public Property QuoteClose() As quoteclose
        Get
            Return Me.quoteCloseField
        End Get
        Set
            Me.quoteCloseField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a quote. Its detail lines and close activity use the separate wrappers above.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateQuote
    Inherits TargetUpdate
    
    Private quoteField As quote
    
    Public Property Quote() As quote
        Get
            Return Me.quoteField
        End Get
        Set
            ' Assigning a quote here does not cascade to any TargetUpdateQuoteDetail instance.
            Me.quoteField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a queue entity in the shared namespace.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateQueue
    Inherits TargetUpdate
    
    Private queueField As queue
    
    Public Property Queue() As queue
        Get
            Return Me.queueField
        End Get
        Set
            Me.queueField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a quarterlyfiscalcalendar; each fiscal period kind has its own wrapper and entity type.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateQuarterlyFiscalCalendar
    Inherits TargetUpdate
    
    Private quarterlyFiscalCalendarField As quarterlyfiscalcalendar
    
    Public Property QuarterlyFiscalCalendar() As quarterlyfiscalcalendar
        Get
            Return Me.quarterlyFiscalCalendarField
        End Get
        Set
            ' Stores the calendar as given; period values are not checked here.
            Me.quarterlyFiscalCalendarField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a productpricelevel. TargetUpdateProduct and TargetUpdatePriceLevel follow as separate
''' wrappers.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateProductPriceLevel
    Inherits TargetUpdate
    
    Private productPriceLevelField As productpricelevel
    
    Public Property ProductPriceLevel() As productpricelevel
        Get
            Return Me.productPriceLevelField
        End Get
        Set
            Me.productPriceLevelField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a product; the element written is Product.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateProduct
    Inherits TargetUpdate
    
    Private productField As product
    
    Public Property Product() As product
        Get
            ' Returns the product set last, or the default if none was set.
            Return Me.productField
        End Get
        Set
            Me.productField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a pricelevel for an update.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdatePriceLevel
    Inherits TargetUpdate
    
    Private priceLevelField As pricelevel
    
    Public Property PriceLevel() As pricelevel
        Get
            Return Me.priceLevelField
        End Get
        Set
            Me.priceLevelField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a plugintype; its sibling TargetUpdatePluginAssembly follows as an independent class.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdatePluginType
    Inherits TargetUpdate
    
    Private pluginTypeField As plugintype
    
    Public Property PluginType() As plugintype
        Get
            Return Me.pluginTypeField
        End Get
        Set
            Me.pluginTypeField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a pluginassembly; whatever data the entity carries is serialized through its own type,
''' not processed here.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdatePluginAssembly
    Inherits TargetUpdate
    
    Private pluginAssemblyField As pluginassembly
    
    Public Property PluginAssembly() As pluginassembly
        Get
            Return Me.pluginAssemblyField
        End Get
        Set
            ' Plain store, with no size or content check on the assembly entity.
            Me.pluginAssemblyField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a phonecall entity.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdatePhoneCall
    Inherits TargetUpdate
    
    Private phoneCallField As phonecall
    
    Public Property PhoneCall() As phonecall
        Get
            Return Me.phoneCallField
        End Get
        Set
            Me.phoneCallField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds an organizationui. It is unrelated in code to TargetUpdateOrganization below; each wraps
''' its own type.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateOrganizationUI
    Inherits TargetUpdate
    
    Private organizationUIField As organizationui
    
    Public Property OrganizationUI() As organizationui
        Get
            Return Me.organizationUIField
        End Get
        Set
            Me.organizationUIField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps an organization.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateOrganization
    Inherits TargetUpdate
    
    Private organizationField As organization
    
    Public Property Organization() As organization
        Get
            ' Pass-through getter with no caching or copying beyond returning the field.
            Return Me.organizationField
        End Get
        Set
            Me.organizationField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries an orderclose entity.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateOrderClose
    Inherits TargetUpdate
    
    Private orderCloseField As orderclose
    
    Public Property OrderClose() As orderclose
        Get
            Return Me.orderCloseField
        End Get
        Set
            Me.orderCloseField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps an opportunityproduct; it is independent of TargetUpdateProduct and
''' TargetUpdateOpportunity.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateOpportunityProduct
    Inherits TargetUpdate
    
    Private opportunityProductField As opportunityproduct
    
    Public Property OpportunityProduct() As opportunityproduct
        Get
            Return Me.opportunityProductField
        End Get
        Set
            Me.opportunityProductField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds an opportunityclose.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateOpportunityClose
    Inherits TargetUpdate
    
    Private opportunityCloseField As opportunityclose
    
    Public Property OpportunityClose() As opportunityclose
        Get
            Return Me.opportunityCloseField
        End Get
        Set
            Me.opportunityCloseField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps an opportunity under the element name Opportunity.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateOpportunity
    Inherits TargetUpdate
    
    Private opportunityField As opportunity
    
    Public Property Opportunity() As opportunity
        Get
            Return Me.opportunityField
        End Get
        Set
            ' Last assignment wins; earlier values are not kept.
            Me.opportunityField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a monthlyfiscalcalendar, the monthly counterpart of the quarterly and semiannual
''' wrappers above.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateMonthlyFiscalCalendar
    Inherits TargetUpdate
    
    Private monthlyFiscalCalendarField As monthlyfiscalcalendar
    
    Public Property MonthlyFiscalCalendar() As monthlyfiscalcalendar
        Get
            Return Me.monthlyFiscalCalendarField
        End Get
        Set
            Me.monthlyFiscalCalendarField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a mailmergetemplate.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateMailMergeTemplate
    Inherits TargetUpdate
    
    Private mailMergeTemplateField As mailmergetemplate
    
    Public Property MailMergeTemplate() As mailmergetemplate
        Get
            Return Me.mailMergeTemplateField
        End Get
        Set
            Me.mailMergeTemplateField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a list entity; the property name List matches the type list apart from letter case, which
''' Visual Basic tolerates.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateList
    Inherits TargetUpdate
    
    ''' <summary>
    ''' Holds a single list entity, not a collection of items.
    ''' </summary>
    Private listField As list
    
    Public Property List() As list
        Get
            Return Me.listField
        End Get
        Set
            Me.listField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a letter entity.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateLetter
    Inherits TargetUpdate
    
    Private letterField As letter
    
    Public Property Letter() As letter
        Get
            Return Me.letterField
        End Get
        Set
            Me.letterField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a lead; like the other wrappers here it holds a single object and has no further logic.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateLead
    Inherits TargetUpdate
    
    Private leadField As lead
    
    Public Property Lead() As lead
        Get
            Return Me.leadField
        End Get
        Set
            ' Accepts Nothing as readily as a filled lead, so callers decide when the wrapper is
            ' ready to send.
            Me.leadField = value
        End Set
    End Property
End Class
