' Defines the XML message shapes exchanged with a SOAP web service under the CRM 2006 WebServices
' namespace, plus a Moniker type under the CoreTypes namespace. The response classes derive from
' Response, and each either adds one result property or adds nothing, so the empty ones carry only
' what Response defines. TargetMerge, TargetQueued and TargetQuantify are abstract and hold no
' data. Their XmlInclude lists name every concrete subclass, which lets XmlSerializer write or
' read any of those subclasses where the base type is declared, marking the actual type with
' xsi:type. Every property stores and returns a private field with no checks, so validating ids
' and names is left to callers and to the service.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization



''' <summary>
''' Each class below carries the same attributes. XmlType sets the namespace its elements are
''' written under, Serializable lets formatter serialization copy the private fields, and
''' DebuggerStepThrough makes the debugger skip the plain accessors. This response adds one string
''' result to whatever Response supplies.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CalculateActualValueOpportunityResponse
    Inherits Response
    
    ''' <summary>
    ''' Backing store for the String property. The brackets around String let the keyword serve as a
    ''' property name, and XmlSerializer uses that name as the element name. A Nothing value is left
    ''' out of the written XML, and a missing element leaves the field Nothing after reading.
    ''' </summary>
    Private stringField As String
    
    '''<remarks/>
    Public Property [String]() As String
        Get
            ' Returns the stored text exactly as set or deserialized, with no trimming or
            ' conversion.
            Return Me.stringField
        End Get
        Set
            ' XmlSerializer calls this setter while reading a response, so any logic added here
            ' also runs during deserialization, once per element.
            Me.stringField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class BookResponse
    Inherits Response
    
    ''' <summary>
    ''' Backing store for ValidationResult. The property shares its name with its type, which VB
    ''' allows, and the property name becomes the XML element name. Renaming either the property or
    ''' this field changes the wire format or the formatter-serialized form.
    ''' </summary>
    Private validationResultField As ValidationResult
    
    '''<remarks/>
    Public Property ValidationResult() As ValidationResult
        Get
            ' Hands back whatever was last assigned or read from XML; no default instance is built
            ' on first access.
            Return Me.validationResultField
        End Get
        Set
            ' Stores the value as given, and no check runs either here or when XmlSerializer fills
            ' the object.
            Me.validationResultField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class AssignUserRolesRoleResponse
    Inherits Response
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class AssignResponse
    Inherits Response
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class AddSubstituteProductResponse
    Inherits Response
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class AddProductToKitResponse
    Inherits Response
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class AddPrivilegesRoleResponse
    Inherits Response
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class AddMembersTeamResponse
    Inherits Response
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class AddMemberListResponse
    Inherits Response
    
    ''' <summary>
    ''' Guid is a value type, so Id can never be Nothing. An instance never filled reports the Guid
    ''' default, and XmlSerializer still writes that default as an element because nothing here
    ''' marks the member optional.
    ''' </summary>
    Private idField As System.Guid
    
    '''<remarks/>
    Public Property Id() As System.Guid
        Get
            ' Reading Id has no side effects and always returns a Guid, never a missing value.
            Return Me.idField
        End Get
        Set
            ' Any Guid is accepted, including the type default, so a caller cannot tell from this
            ' property alone whether the service actually sent a value.
            Me.idField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class AddItemCampaignResponse
    Inherits Response
    
    ''' <summary>
    ''' Identifier the response reports for the added campaign item. As with every Guid member here,
    ''' it is written to XML on every serialization because the type has no null form.
    ''' </summary>
    Private campaignItemIdField As System.Guid
    
    '''<remarks/>
    Public Property CampaignItemId() As System.Guid
        Get
            ' Returns the identifier without copying or converting it beyond the normal value-type
            ' return.
            Return Me.campaignItemIdField
        End Get
        Set
            ' No check against the default Guid is made; callers that need a real identifier must
            ' test for it themselves.
            Me.campaignItemIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class AddItemCampaignActivityResponse
    Inherits Response
    
    ''' <summary>
    ''' Holds the identifier reported for the added campaign activity item. Its element name comes
    ''' from the CampaignActivityItemId property, so renaming that property breaks matching with the
    ''' service's XML.
    ''' </summary>
    Private campaignActivityItemIdField As System.Guid
    
    '''<remarks/>
    Public Property CampaignActivityItemId() As System.Guid
        Get
            ' Plain read of the stored Guid.
            Return Me.campaignActivityItemIdField
        End Get
        Set
            ' Stores the Guid; deserialization assigns it through this setter when the element is
            ' present and leaves the default otherwise.
            Me.campaignActivityItemIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class AddDeploymentLicensesResponse
    Inherits Response
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetMergeAccount)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetMergeContact)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetMergeDynamic)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetMergeLead)),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public MustInherit Class TargetMerge
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetMergeLead
    Inherits TargetMerge
    
    ''' <summary>
    ''' Only member of this target besides its type marker, because TargetMerge defines no data. A
    ''' TargetMergeLead written where a TargetMerge is declared comes out as one element tagged
    ''' xsi:type="TargetMergeLead" with a single EntityId child. A new subclass must also be listed
    ''' in TargetMerge's XmlInclude set, or XmlSerializer rejects it at run time.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Returns the identifier of the record this target refers to.
            Return Me.entityIdField
        End Get
        Set
            ' The setter accepts any Guid; whether it names an existing record is only known to
            ' the service.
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
Public Class TargetMergeDynamic
    Inherits TargetMerge
    
    ''' <summary>
    ''' Unlike the fixed merge targets, this one carries the entity name as free text beside the id.
    ''' A Nothing name is left out of the XML, while the id element is always written.
    ''' </summary>
    Private entityNameField As String
    
    ''' <summary>
    ''' XmlSerializer emits EntityName before EntityId, following the order in which the properties
    ''' are declared, so reordering them changes the element order in the message.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityName() As String
        Get
            ' Returns the name exactly as stored; no case folding or lookup happens here.
            Return Me.entityNameField
        End Get
        Set
            ' Accepts Nothing or any string, so an unset name simply disappears from the
            ' serialized target.
            Me.entityNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Identifier paired with EntityName; the two are independent fields and nothing keeps
            ' them consistent.
            Return Me.entityIdField
        End Get
        Set
            ' Stores the Guid without checking it against the name.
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
Public Class TargetMergeContact
    Inherits TargetMerge
    
    ''' <summary>
    ''' Same single-identifier shape as the lead target. The concrete subclass chosen, written out
    ''' as xsi:type, is what tells the receiver the record type, not any field value.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Plain read of the stored identifier.
            Return Me.entityIdField
        End Get
        Set
            ' Plain write; deserialization uses this setter too.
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
Public Class TargetMergeAccount
    Inherits TargetMerge
    
    ''' <summary>
    ''' Identifier for the account variant. It must be one of the four subclasses listed on
    ''' TargetMerge to round-trip through XmlSerializer.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Returns the stored Guid.
            Return Me.entityIdField
        End Get
        Set
            ' Stores any Guid with no validation.
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedPhoneCall)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedAppointment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedCampaignActivity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedDynamic)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedEmail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedFax)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedIncident)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedLetter)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedServiceAppointment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedTask)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedCampaignResponse)),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public MustInherit Class TargetQueued
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetQueuedTask
    Inherits TargetQueued
    
    ''' <summary>
    ''' TargetQueued lists eleven subclasses in its XmlInclude set, and each one is declared in this
    ''' file. For example, a TargetQueuedEmail assigned where a TargetQueued is declared serializes
    ''' with xsi:type="TargetQueuedEmail" and one EntityId child. This task variant has the same
    ''' layout.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Returns the stored identifier of the queued item.
            Return Me.entityIdField
        End Get
        Set
            ' Stores the Guid; nothing ties it to the record type implied by the class.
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
Public Class TargetQueuedServiceAppointment
    Inherits TargetQueued
    
    ''' <summary>
    ''' Identifier for the service appointment variant. Its element layout matches every other
    ''' single-id target, so only the type marker tells them apart.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Plain read of the stored Guid.
            Return Me.entityIdField
        End Get
        Set
            ' Plain write of the Guid.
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
Public Class TargetQueuedPhoneCall
    Inherits TargetQueued
    
    ''' <summary>
    ''' Identifier for the phone call variant, always written because Guid cannot be null.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Returns the stored identifier unchanged.
            Return Me.entityIdField
        End Get
        Set
            ' Accepts the value as given.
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
Public Class TargetQueuedLetter
    Inherits TargetQueued
    
    ''' <summary>
    ''' Identifier for the letter variant; the layout is the same as the other queued targets.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Plain read.
            Return Me.entityIdField
        End Get
        Set
            ' Plain write, also used by the serializer when reading.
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
Public Class TargetQueuedIncident
    Inherits TargetQueued
    
    ''' <summary>
    ''' Identifier for the incident variant of a queued target.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Returns the stored Guid.
            Return Me.entityIdField
        End Get
        Set
            ' Stores the Guid without checks.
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
Public Class TargetQueuedFax
    Inherits TargetQueued
    
    ''' <summary>
    ''' Identifier for the fax variant; dropping it from TargetQueued's XmlInclude list would stop
    ''' it serializing in place of the base.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Plain read.
            Return Me.entityIdField
        End Get
        Set
            ' Plain write.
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
Public Class TargetQueuedEmail
    Inherits TargetQueued
    
    ''' <summary>
    ''' Identifier for the email variant, the case traced on the task target above.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Returns the stored identifier.
            Return Me.entityIdField
        End Get
        Set
            ' Stores the identifier as given.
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
Public Class TargetQueuedDynamic
    Inherits TargetQueued
    
    ''' <summary>
    ''' The dynamic queued target is the only queued variant that names its entity as text; a
    ''' Nothing name is omitted from the XML.
    ''' </summary>
    Private entityNameField As String
    
    ''' <summary>
    ''' Written after EntityName, since the serializer follows property declaration order.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityName() As String
        Get
            ' Returns the stored entity name.
            Return Me.entityNameField
        End Get
        Set
            ' Any string or Nothing is accepted; the name is not checked against known entity
            ' types.
            Me.entityNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Returns the stored Guid; it is not derived from EntityName.
            Return Me.entityIdField
        End Get
        Set
            ' Stores the Guid independently of the name.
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
Public Class TargetQueuedCampaignResponse
    Inherits TargetQueued
    
    ''' <summary>
    ''' Identifier for the campaign response variant. The class name differs from the response
    ''' classes above, and it inherits TargetQueued, not Response.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Plain read of the identifier.
            Return Me.entityIdField
        End Get
        Set
            ' Plain write of the identifier.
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
Public Class TargetQueuedCampaignActivity
    Inherits TargetQueued
    
    ''' <summary>
    ''' Identifier for the campaign activity variant of a queued target.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Returns the stored Guid.
            Return Me.entityIdField
        End Get
        Set
            ' Stores the Guid unchecked.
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
Public Class TargetQueuedAppointment
    Inherits TargetQueued
    
    ''' <summary>
    ''' Identifier for the appointment variant, the last of the eleven types TargetQueued includes.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Plain read.
            Return Me.entityIdField
        End Get
        Set
            ' Plain write.
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifyInvoice)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifyOpportunity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifyQuote)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifySalesOrder)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifyDynamic))>  _
Public MustInherit Class TargetQuantify
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetQuantifySalesOrder
    Inherits TargetQuantify
    
    ''' <summary>
    ''' TargetQuantify places its XmlInclude list after XmlType. Attribute order does not matter,
    ''' and all five listed subclasses follow. This sales order variant carries only an id.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Returns the stored identifier.
            Return Me.entityIdField
        End Get
        Set
            ' Stores the Guid without validation.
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
Public Class TargetQuantifyQuote
    Inherits TargetQuantify
    
    ''' <summary>
    ''' Identifier for the quote variant of a quantify target.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Plain read.
            Return Me.entityIdField
        End Get
        Set
            ' Plain write.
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
Public Class TargetQuantifyOpportunity
    Inherits TargetQuantify
    
    ''' <summary>
    ''' Identifier for the opportunity variant, with the same single-element layout.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Returns the stored Guid.
            Return Me.entityIdField
        End Get
        Set
            ' Stores the Guid as given.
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
Public Class TargetQuantifyInvoice
    Inherits TargetQuantify
    
    ''' <summary>
    ''' Identifier for the invoice variant; like its siblings it must stay listed on TargetQuantify
    ''' to be accepted by XmlSerializer.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Plain read.
            Return Me.entityIdField
        End Get
        Set
            ' Plain write.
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
Public Class TargetQuantifyDynamic
    Inherits TargetQuantify
    
    ''' <summary>
    ''' The dynamic quantify target adds a free-text entity name; Nothing here means no EntityName
    ''' element is written.
    ''' </summary>
    Private entityNameField As String
    
    ''' <summary>
    ''' Follows EntityName in the written XML because of declaration order.
    ''' </summary>
    Private entityIdField As System.Guid
    
    '''<remarks/>
    Public Property EntityName() As String
        Get
            ' Returns the stored name.
            Return Me.entityNameField
        End Get
        Set
            ' Stores any string, including Nothing.
            Me.entityNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EntityId() As System.Guid
        Get
            ' Returns the stored Guid, which is independent of the name.
            Return Me.entityIdField
        End Get
        Set
            ' Stores the Guid without relating it to EntityName.
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes")>  _
Public Class Moniker
    
    ''' <summary>
    ''' Moniker uses the CoreTypes namespace rather than WebServices, so its child elements are
    ''' qualified with a different namespace from every other type here. It pairs a Guid id with a
    ''' name and inherits nothing.
    ''' </summary>
    Private idField As System.Guid
    
    ''' <summary>
    ''' Optional text beside the id; a Nothing name is left out when serialized, while Id is always
    ''' written.
    ''' </summary>
    Private nameField As String
    
    '''<remarks/>
    Public Property Id() As System.Guid
        Get
            ' Returns the stored Guid.
            Return Me.idField
        End Get
        Set
            ' Stores the Guid; no check links it to Name.
            Me.idField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Name() As String
        Get
            ' Returns the stored name as given.
            Return Me.nameField
        End Get
        Set
            ' Accepts any string or Nothing; the name is not validated against the id.
            Me.nameField = value
        End Set
    End Property
End Class
