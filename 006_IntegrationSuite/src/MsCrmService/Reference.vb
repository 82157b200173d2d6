' Wraps each of many entity payload types in its own subclass of TargetUpdate, so that an update
' request can carry one typed entity as XML. Every class here has the same shape: a private
' backing field, a public read/write property over it, and attributes that place the class in the
' XML namespace given by its XmlType attribute. A caller picks the subclass that matches the
' entity, assigns the entity to the property, and passes the object wherever a TargetUpdate is
' accepted; XmlSerializer then reads the property back. No class adds logic, so the only order
' that matters is setting the property before the object is serialized. Option Strict Off allows
' implicit narrowing conversions and late binding anywhere in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MsCrmService
    
    ''' <summary>
    ''' Serializable lets runtime formatters such as BinaryFormatter store the private field
    ''' directly, while XmlSerializer goes through the public property. Keep the field and the
    ''' property paired, or the two serialization paths will carry different data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSystemUser
        Inherits TargetUpdate
        
        ''' <summary>
        ''' Holds the object's only state of its own. Until the setter runs it keeps its type's
        ''' default value.
        ''' </summary>
        Private systemUserField As systemuser
        
        ''' <summary>
        ''' The property has no XmlElement attribute, so XmlSerializer uses the property name as the
        ''' element name. Renaming the property changes the XML that is produced.
        ''' </summary>
        Public Property SystemUser() As systemuser
            Get
                Return Me.systemUserField
            End Get
            Set
                ' Stores the value with no checks. A missing or wrong entity is only noticed by
                ' whatever later consumes the serialized request.
                Me.systemUserField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The Subject property has the same name as its type, apart from case. Visual Basic ignores
    ''' case, but the As clause still binds to the type, because only a type can appear there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSubject
        Inherits TargetUpdate
        
        ''' <summary>
        ''' Read and written only through the Subject property. Nothing else in the class touches
        ''' it.
        ''' </summary>
        Private subjectField As subject
        
        Public Property Subject() As subject
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors. To inspect a value being
    ''' assigned, put a breakpoint on the setter line itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSite
        Inherits TargetUpdate
        
        ''' <summary>
        ''' Keeps the site payload. Because there is no constructor, a new TargetUpdateSite starts
        ''' with this field at its default.
        ''' </summary>
        Private siteField As site
        
        Public Property Site() As site
            Get
                Return Me.siteField
            End Get
            Set
                ' Replaces any earlier payload. If the property is set twice before serializing,
                ' only the second value is sent.
                Me.siteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' DesignerCategory "code" makes the designer open this class as code rather than as a visual
    ''' component. It has no effect on behavior at runtime.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateServiceAppointment
        Inherits TargetUpdate
        
        Private serviceAppointmentField As serviceappointment
        
        ''' <summary>
        ''' XmlSerializer needs a public getter and setter to include a property. Removing either
        ''' accessor drops the service appointment from the serialized output without any error.
        ''' </summary>
        Public Property ServiceAppointment() As serviceappointment
            Get
                Return Me.serviceAppointmentField
            End Get
            Set
                Me.serviceAppointmentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The XmlType attribute gives no TypeName, so the XML type name is the class name,
    ''' TargetUpdateService, in the declared namespace. That name is part of what is sent whenever
    ''' the class is serialized as its base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateService
        Inherits TargetUpdate
        
        Private serviceField As service
        
        Public Property Service() As service
            Get
                ' Returns the stored reference or value unchanged, so the getter does no lazy
                ' creation. Reading the property before setting it yields the default.
                Return Me.serviceField
            End Get
            Set
                Me.serviceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One of several fiscal-calendar wrappers in this file; the quarterly and monthly ones follow
    ''' the same pattern. Each holds only its own calendar type, so a calendar of one kind cannot be
    ''' placed in another kind's wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSemiAnnualFiscalCalendar
        Inherits TargetUpdate
        
        Private semiAnnualFiscalCalendarField As semiannualfiscalcalendar
        
        ''' <summary>
        ''' The property name sets the element name, so the spelling and case of
        ''' SemiAnnualFiscalCalendar matter on the wire, even though Visual Basic itself ignores
        ''' case.
        ''' </summary>
        Public Property SemiAnnualFiscalCalendar() As semiannualfiscalcalendar
            Get
                Return Me.semiAnnualFiscalCalendarField
            End Get
            Set
                Me.semiAnnualFiscalCalendarField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the secure-config payload exactly as the others wrap theirs. Nothing in this class
    ''' hides or protects the value, which goes into the XML like any other property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSdkMessageProcessingStepSecureConfig
        Inherits TargetUpdate
        
        ''' <summary>
        ''' The sdkmessageprocessingstepsecureconfig type is used exactly as it is named. The field
        ''' adds no conversion.
        ''' </summary>
        Private sdkMessageProcessingStepSecureConfigField As sdkmessageprocessingstepsecureconfig
        
        Public Property SdkMessageProcessingStepSecureConfig() As sdkmessageprocessingstepsecureconfig
            Get
                Return Me.sdkMessageProcessingStepSecureConfigField
            End Get
            Set
                Me.sdkMessageProcessingStepSecureConfigField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Like each wrapper here, this class adds a single member to TargetUpdate. Anything shared by
    ''' all updates has to come from the base class, not from here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSdkMessageProcessingStepImage
        Inherits TargetUpdate
        
        Private sdkMessageProcessingStepImageField As sdkmessageprocessingstepimage
        
        ''' <summary>
        ''' With no default value and no Specified companion, XmlSerializer writes this property
        ''' whenever it is non-null. A null value is omitted instead of being written as an empty
        ''' element.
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
    ''' Kept apart from the image and secure-config wrappers above, so each step-related payload
    ''' goes out under its own XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSdkMessageProcessingStep
        Inherits TargetUpdate
        
        Private sdkMessageProcessingStepField As sdkmessageprocessingstep
        
        Public Property SdkMessageProcessingStep() As sdkmessageprocessingstep
            Get
                Return Me.sdkMessageProcessingStepField
            End Get
            Set
                ' A plain assignment; no event fires and no other object is told about the change.
                Me.sdkMessageProcessingStepField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a savedquery payload. The wrapper does not inspect what the query contains.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSavedQuery
        Inherits TargetUpdate
        
        Private savedQueryField As savedquery
        
        ''' <summary>
        ''' The property type is savedquery, so Option Strict Off allows assigning an Object here;
        ''' the cast happens at run time and throws InvalidCastException if the types do not match.
        ''' </summary>
        Public Property SavedQuery() As savedquery
            Get
                Return Me.savedQueryField
            End Get
            Set
                Me.savedQueryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The line-item wrapper is separate from the sales order wrapper below, so an update carries
    ''' either an order or one of its detail lines, never both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSalesOrderDetail
        Inherits TargetUpdate
        
        Private salesOrderDetailField As salesorderdetail
        
        ''' <summary>
        ''' Renaming this property, for example to SalesOrderLine, would change the element name
        ''' that XmlSerializer writes.
        ''' </summary>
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
    ''' Same structure as the detail wrapper above: one field, one property, no constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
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
                ' Stores the new order payload, overwriting any earlier one. Nothing keeps a
                ' history of previous values.
                Me.salesOrderField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The item wrapper and the literature wrapper after it are independent classes, so nothing
    ''' here links an item to its parent literature record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSalesLiteratureItem
        Inherits TargetUpdate
        
        Private salesLiteratureItemField As salesliteratureitem
        
        ''' <summary>
        ''' Type and property share the name SalesLiteratureItem apart from case. The As clause
        ''' still refers to the type.
        ''' </summary>
        Public Property SalesLiteratureItem() As salesliteratureitem
            Get
                Return Me.salesLiteratureItemField
            End Get
            Set
                Me.salesLiteratureItemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Part of the same TargetUpdate hierarchy; callers that accept a TargetUpdate can receive this
    ''' object without knowing its concrete type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSalesLiterature
        Inherits TargetUpdate
        
        Private salesLiteratureField As salesliterature
        
        Public Property SalesLiterature() As salesliterature
            Get
                Return Me.salesLiteratureField
            End Get
            Set
                ' Accepts any salesliterature value without validation.
                Me.salesLiteratureField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a role payload in the same namespace as every other class here, so all of these types
    ''' share one XML vocabulary.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateRole
        Inherits TargetUpdate
        
        Private roleField As role
        
        ''' <summary>
        ''' Because XmlSerializer reads this property at run time by reflection, a refactoring tool
        ''' may not show the serializer as one of its users.
        ''' </summary>
        Public Property Role() As role
            Get
                Return Me.roleField
            End Get
            Set
                Me.roleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A thin wrapper like the rest; it only adds the resourcespec slot to TargetUpdate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateResourceSpec
        Inherits TargetUpdate
        
        Private resourceSpecField As resourcespec
        
        Public Property ResourceSpec() As resourcespec
            Get
                Return Me.resourceSpecField
            End Get
            Set
                ' The setter is the only way in; there is no constructor overload that takes the
                ' payload.
                Me.resourceSpecField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One of three report-related wrappers, together with ReportEntity and ReportCategory below,
    ''' each for a different associated type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateReportVisibility
        Inherits TargetUpdate
        
        Private reportVisibilityField As reportvisibility
        
        ''' <summary>
        ''' The ReportVisibility element name comes from this property, because no XmlElement
        ''' attribute overrides it.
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
    ''' Serializable here matches the attribute on the base class only if the base is serializable
    ''' too; BinaryFormatter requires every class in the hierarchy to be marked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateReportEntity
        Inherits TargetUpdate
        
        Private reportEntityField As reportentity
        
        Public Property ReportEntity() As reportentity
            Get
                ' Plain getter; serialization calls it once each time the object is written.
                Return Me.reportEntityField
            End Get
            Set
                Me.reportEntityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a reportcategory payload. It follows the same one-field pattern as the report wrappers
    ''' around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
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
    ''' The plain report wrapper, distinct from the visibility, entity and category wrappers above,
    ''' each of which has its own XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateReport
        Inherits TargetUpdate
        
        Private reportField As report
        
        Public Property Report() As report
            Get
                Return Me.reportField
            End Get
            Set
                ' Stores the report payload. Clearing it means assigning Nothing, which
                ' XmlSerializer then leaves out of the output.
                Me.reportField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a relationship role map. It is separate from the RelationshipRole wrapper that
    ''' follows, so the two payloads are never mixed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateRelationshipRoleMap
        Inherits TargetUpdate
        
        Private relationshipRoleMapField As relationshiprolemap
        
        ''' <summary>
        ''' The name RelationshipRoleMap shows up in the XML exactly as written here.
        ''' </summary>
        Public Property RelationshipRoleMap() As relationshiprolemap
            Get
                Return Me.relationshipRoleMapField
            End Get
            Set
                Me.relationshipRoleMapField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a relationshiprole payload; its shape matches every other class in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateRelationshipRole
        Inherits TargetUpdate
        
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
    ''' Quote-related wrappers come as three classes, for detail, close and the quote itself, each
    ''' able to hold only its own type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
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
                ' No check ties the detail to any quote. Consistency between them is left to the
                ' caller.
                Me.quoteDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a quoteclose payload. Nothing here changes the state of any quote.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateQuoteClose
        Inherits TargetUpdate
        
        Private quoteCloseField As quoteclose
        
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
    ''' The quote wrapper itself. Its type name TargetUpdateQuote, in the declared namespace,
    ''' identifies it in serialized XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateQuote
        Inherits TargetUpdate
        
        Private quoteField As quote
        
        ''' <summary>
        ''' The property name Quote sets the element name.
        ''' </summary>
        Public Property Quote() As quote
            Get
                Return Me.quoteField
            End Get
            Set
                Me.quoteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a queue payload, in the same shape as the other wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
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
                ' Assigning a new queue replaces the old one. There is no merging of fields.
                Me.queueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Quarterly counterpart of the semiannual and monthly calendar wrappers; the three are not
    ''' interchangeable because each property is typed to its own calendar.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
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
                Me.quarterlyFiscalCalendarField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The product price level wrapper is separate from both the product wrapper and the price
    ''' level wrapper below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateProductPriceLevel
        Inherits TargetUpdate
        
        Private productPriceLevelField As productpricelevel
        
        ''' <summary>
        ''' XmlSerializer writes this property's value as the ProductPriceLevel element.
        ''' </summary>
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
    ''' Wraps a single product. To update several products, use several TargetUpdateProduct objects,
    ''' because this class has room for only one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateProduct
        Inherits TargetUpdate
        
        Private productField As product
        
        Public Property Product() As product
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a pricelevel payload in the same shape as the rest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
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
                ' No validation is done on the price level before it is stored.
                Me.priceLevelField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a plugintype payload. The class only transports the value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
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
    ''' Holds a pluginassembly payload. Whatever the payload contains is passed through unchanged by
    ''' this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdatePluginAssembly
        Inherits TargetUpdate
        
        Private pluginAssemblyField As pluginassembly
        
        ''' <summary>
        ''' Being a public read/write property, PluginAssembly is written by XmlSerializer under
        ''' that element name.
        ''' </summary>
        Public Property PluginAssembly() As pluginassembly
            Get
                Return Me.pluginAssemblyField
            End Get
            Set
                Me.pluginAssemblyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a phonecall payload, in the same shape as every other class here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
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
    ''' OrganizationUI and Organization are separate wrappers with separate XML type names, so each
    ''' carries only its own payload type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateOrganizationUI
        Inherits TargetUpdate
        
        Private organizationUIField As organizationui
        
        ''' <summary>
        ''' The uppercase UI in the property name carries into the element name as written.
        ''' </summary>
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
    ''' Holds an organization payload, with no behavior beyond storing and returning it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateOrganization
        Inherits TargetUpdate
        
        Private organizationField As organization
        
        Public Property Organization() As organization
            Get
                Return Me.organizationField
            End Get
            Set
                Me.organizationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps an orderclose payload. It is independent of the sales order wrapper earlier in this
    ''' file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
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
    ''' The opportunity product wrapper, one of three opportunity-related classes here, each typed
    ''' to its own payload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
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
                ' Stores the payload by plain assignment, with no check against any opportunity.
                Me.opportunityProductField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds an opportunityclose payload, which is distinct from the opportunity wrapper that
    ''' follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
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
    ''' Wraps the opportunity itself, like the quote and order wrappers for their own records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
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
                Me.opportunityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Monthly member of the fiscal-calendar wrappers. It differs from the others only in its
    ''' payload type and names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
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
    ''' Wraps a mailmergetemplate payload. The class has no knowledge of what the template contains.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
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
    ''' Here the property is named List, and because it holds a list payload, the XML element is
    ''' List.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateList
        Inherits TargetUpdate
        
        Private listField As list
        
        ''' <summary>
        ''' Inside this class, the name List refers to this property, so code added here that needs
        ''' another type called List has to qualify it.
        ''' </summary>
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
    ''' Holds a letter payload, in the same shape as the other wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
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
    ''' The last wrapper in the file, holding a lead payload. To add another entity, copy this
    ''' pattern: a class inheriting TargetUpdate with the same attributes, one field and one
    ''' read/write property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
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
                ' Stores the lead payload as given, with no copy made by this code and no
                ' validation.
                Me.leadField = value
            End Set
        End Property
    End Class
    
End Namespace
