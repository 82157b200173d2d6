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
    ''' Abstract base for the record a request names when its owner is read or changed. A member
    ''' typed as TargetOwned holds one of the concrete kinds below. XmlSerializer writes that member
    ''' with an xsi:type attribute giving the concrete class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedWorkflow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedUserQuery)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedTemplate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedTask)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedServiceAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedSalesOrder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedReport)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedQuoteClose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedQuote)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedPhoneCall)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedOrderClose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedOpportunityClose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedOpportunity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedMailMergeTemplate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedList)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedLetter)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedLead)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedInvoice)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedIncidentResolution)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedIncident)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedImportMap)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedImportFile)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedImport)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedFax)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedEmail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedDynamic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedDuplicateRule)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedCustomerRelationship)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedCustomerOpportunityRole)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedContract)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedCampaignResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedCampaignActivity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedCampaign)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedBulkOperation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedBulkDeleteOperation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedAsyncOperation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedAnnotation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedAccount)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public MustInherit Class TargetOwned
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetOwnedWorkflow
        Inherits TargetOwned
        
        ''' <summary>
        ''' Every subclass except TargetOwnedDynamic has exactly this shape: one Guid and nothing
        ''' else. The class name alone tells the service which kind of record the Guid belongs to,
        ''' because it travels as the xsi:type value. Sending the right Guid under the wrong class
        ''' names a different record kind.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The public property name becomes the XML element name and must match the schema.
        ''' Renaming it changes what is sent unless an XmlElement attribute keeps the old name.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                ' Plain storage with no check: any Guid, including the default, is returned
                ' exactly as it was set.
                Return Me.entityIdField
            End Get
            Set
                ' No validation or change notification happens here, so callers must supply the
                ' identifier of an existing record of this kind themselves.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetOwnedUserQuery
        Inherits TargetOwned
        
        ''' <summary>
        ''' XmlSerializer never reads or writes this private field directly. It goes through the
        ''' public EntityId property, so the name entityIdField never appears in any request or
        ''' reply.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The class's XmlType attribute gives no TypeName, so the xsi:type written for an instance
        ''' is the class name itself, TargetOwnedUserQuery. Renaming the class changes that value,
        ''' and with it the record kind the service is asked about.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' In VB, assigning Nothing to this Guid property does not store a null. Nothing
                ' converts to the Guid structure's default value, and that value is then sent like
                ' any other identifier.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetOwnedTemplate
        Inherits TargetOwned
        
        ''' <summary>
        ''' The class carries SerializableAttribute, so binary formatters store this field under its
        ''' name, entityIdField. Renaming it stops previously stored binary data from landing in the
        ''' renamed member, even though the XML form stays the same.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                ' Guid is a structure, so the caller receives its own copy. Nothing done to the
                ' returned value can change what this instance will later serialize.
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
    Partial Public Class TargetOwnedTask
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The base class TargetOwned declares no EntityId. Code holding a TargetOwned reference
        ''' must first convert it to this class, for example with TryCast(target, TargetOwnedTask),
        ''' and check the result for Nothing before reading the identifier.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' XmlSerializer calls this setter when it reads a reply that contains an EntityId
                ' element. Any logic placed here therefore runs for incoming data as well as for
                ' assignments made by callers.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetOwnedServiceAppointment
        Inherits TargetOwned
        
        ''' <summary>
        ''' The field has no initializer, so a newly constructed instance holds the Guid default
        ''' until the setter runs.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                ' When an incoming element lacks EntityId, the serializer never calls the setter.
                ' This getter then returns the value left by construction, and no error is raised.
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
    Partial Public Class TargetOwnedSalesOrder
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' This property must stay public with both Get and Set. XmlSerializer skips read-only
        ''' properties, so removing Set would drop EntityId from every request built from this class
        ''' without any error.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                ' Because Guid is a structure, testing the returned value with Is Nothing does not
                ' compile. Compare it with = against another Guid instead.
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
    Partial Public Class TargetOwnedReport
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Under Option Strict Off, a variable declared As Object that holds any concrete kind in
        ''' this file can read .EntityId late-bound, because each concrete class declares that
        ''' property. A variable declared As TargetOwned cannot, because the base class has no such
        ''' member.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' XML names are case-sensitive. A reply element spelled entityId instead of
                ' EntityId would never reach this setter, and the field would keep its default.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetOwnedQuoteClose
        Inherits TargetOwned
        
        ''' <summary>
        ''' Any new kind shaped like this one must also be listed in an XmlInclude attribute on
        ''' TargetOwned. Without that entry, XmlSerializer throws InvalidOperationException when it
        ''' meets an instance of the new type in a TargetOwned member.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' New Guid accepts uppercase digits and braces, and text in those forms produces
                ' the same value as plain lowercase text. Formatting differences in the input are
                ' gone once a value reaches this setter, and the serializer writes one standard
                ' form.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetOwnedQuote
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The class's XmlType attribute sets the CRM 2006 web services namespace, and this
        ''' property has no XmlElement attribute to override it. EntityId is therefore written as an
        ''' element qualified by that namespace.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                ' ToString("N") on the returned value gives 32 digits with no hyphens. That does
                ' not match the hyphenated text the serializer writes, so use the default ToString
                ' when comparing against captured requests.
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
    Partial Public Class TargetOwnedPhoneCall
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' On the wire the Guid is written as text in its standard hyphenated form. Its 16 bytes
        ''' become 32 hexadecimal digits, split 8-4-4-4-12 by four hyphens, for 36 characters in
        ''' all.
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
    Partial Public Class TargetOwnedOrderClose
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' The setter accepts only a Guid, so text from elsewhere must be converted first.
                ' New Guid(text) throws FormatException for malformed text and
                ' ArgumentNullException for Nothing, and both happen before this setter is
                ' reached.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetOwnedOpportunityClose
        Inherits TargetOwned
        
        ''' <summary>
        ''' A Guid cannot be null, so an unset identifier is still serialized. To send no target at
        ''' all, the member that would hold this object must itself be left as Nothing, which
        ''' XmlSerializer then omits.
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
    Partial Public Class TargetOwnedOpportunity
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                ' The class carries DebuggerStepThrough, so stepping into this getter runs it
                ' without stopping. Watch entityIdField directly to see the stored value.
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
    Partial Public Class TargetOwnedMailMergeTemplate
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                ' Comparing two EntityId values with = compares the Guids by value. Two distinct
                ' instances that return equal identifiers therefore compare equal here, even
                ' though the objects are different references.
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
    Partial Public Class TargetOwnedList
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                ' The getter reads the field at the moment of the call, with no caching.
                ' XmlSerializer sends whatever value is current when the request is written, not
                ' the value held when the object was built.
                Return Me.entityIdField
            End Get
            Set
                ' Assignments can come in any order relative to other request setup. Only the last
                ' one made before serialization is sent, and an assignment made after the request
                ' is written has no effect on that request.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetOwnedLetter
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' If one instance is reused for several requests, each send reads the identifier afresh.
        ''' Changing it between calls retargets the later requests, while earlier ones keep what
        ''' they sent.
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
    Partial Public Class TargetOwnedLead
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor to create this type when reading.
        ''' Adding a constructor that takes arguments removes VB's implicit one unless a
        ''' parameterless constructor is also declared.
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
    Partial Public Class TargetOwnedInvoice
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                ' During serialization this getter is the only path by which the identifier
                ' reaches the XML. An exception thrown here would abort writing the whole request.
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
    Partial Public Class TargetOwnedIncidentResolution
        Inherits TargetOwned
        
        ''' <summary>
        ''' Guid hashing is by value. A dictionary keyed only by EntityId puts a
        ''' TargetOwnedIncidentResolution and an object of another kind with the same identifier
        ''' under one key, so include the object's type in the key to keep kinds apart.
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
    Partial Public Class TargetOwnedIncident
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Binary deserialization through SerializableAttribute restores entityIdField
                ' directly and never calls this setter. Code added here therefore does not run on
                ' that path, unlike an XmlSerializer read.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetOwnedImportMap
        Inherits TargetOwned
        
        ''' <summary>
        ''' An object's kind is fixed by its class and cannot be changed afterwards. Pointing the
        ''' same identifier at another kind means building an instance of that other class and
        ''' copying EntityId across.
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
    Partial Public Class TargetOwnedImportFile
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Each kind inherits directly from TargetOwned and none from another. TypeOf x Is
        ''' TargetOwnedImport is therefore False for a TargetOwnedImportFile, and the order of a
        ''' chain of TypeOf tests does not change its outcome.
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
    Partial Public Class TargetOwnedImport
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' When reading a TargetOwned member, XmlSerializer uses the xsi:type attribute to choose
        ''' which class to create. A value of TargetOwnedImport makes it build this class and then
        ''' fill EntityId through the setter.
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
    Partial Public Class TargetOwnedFax
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Setting the same value again stores it again and changes nothing else. There is
                ' no notification or counter that a repeated assignment could disturb.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetOwnedEmail
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Adding a DefaultValue attribute to this property would make XmlSerializer omit EntityId
        ''' whenever the stored value equals that default. That would change which requests carry
        ''' the element.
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
    Partial Public Class TargetOwnedDynamic
        Inherits TargetOwned
        
        ''' <summary>
        ''' The one kind whose class does not fix the record type. EntityName carries the record
        ''' type's name as a string alongside the identifier, so one class can address any record
        ''' type.
        ''' </summary>
        Private entityNameField As String
        
        ''' <summary>
        ''' Same storage rule as the other kinds: an unset identifier is the default Guid, and it is
        ''' always written.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Declared before EntityId. The serializer writes elements in member declaration order
        ''' when no Order is given, so swapping these two properties changes the element order in
        ''' the request.
        ''' </summary>
        Public Property EntityName() As String
            Get
                ' Returns Nothing until a value is assigned. XmlSerializer omits a string element
                ' whose value is Nothing, so such a request carries an EntityId element and no
                ' EntityName element.
                Return Me.entityNameField
            End Get
            Set
                ' Stored as given: there is no check against a list of known record type names,
                ' and no trimming or case change. Any mismatch with the service's names shows up
                ' only in the service's reply.
                Me.entityNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Together with EntityName this forms the pair that names the record. Setting one without
        ''' the other leaves the pair incomplete, and nothing in this class detects that.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                ' Unlike EntityName, this value is never skipped on write. An object on which only
                ' EntityName was assigned still sends an EntityId element holding the Guid
                ' default.
                Return Me.entityIdField
            End Get
            Set
                ' Changing the identifier leaves EntityName untouched. Retargeting an instance at
                ' a record of another type therefore needs both properties reassigned.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetOwnedDuplicateRule
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Adding a public Boolean property named EntityIdSpecified would make XmlSerializer write
        ''' EntityId only while that flag is True, and set the flag when it reads the element.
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
    Partial Public Class TargetOwnedCustomerRelationship
        Inherits TargetOwned
        
        ''' <summary>
        ''' The Guid lives inside the object, so two variables that refer to the same
        ''' TargetOwnedCustomerRelationship share one identifier. A change made through either
        ''' variable is seen through both.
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
    Partial Public Class TargetOwnedCustomerOpportunityRole
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Calling ToString on the returned Guid gives the same 36-character text the serializer
        ''' writes. Log lines built that way can be matched directly against captured requests.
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
    Partial Public Class TargetOwnedContract
        Inherits TargetOwned
        
        ''' <summary>
        ''' This field and its property hold the whole state of the class. There is no event, no
        ''' change flag and no link back to a request, so an instance can be built, filled and
        ''' discarded without affecting anything else.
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
    Partial Public Class TargetOwnedContact
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' The Guid argument arrives by value. Later changes to the caller's own variable
                ' do not affect the identifier stored here.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetOwnedCampaignResponse
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' After a reply is read, this getter reports the identifier exactly as parsed from the XML
        ''' text. Text that is not a valid Guid makes XmlSerializer throw InvalidOperationException
        ''' before any object is returned.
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
    Partial Public Class TargetOwnedCampaignActivity
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Because xsi:type carries the exact class name, TargetOwnedCampaignActivity and
        ''' TargetOwnedCampaign are unrelated types to the serializer despite their shared prefix.
        ''' Neither inherits from the other, and a TypeOf test for one is False for the other.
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
    Partial Public Class TargetOwnedCampaign
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                ' Reading has no side effects. Calling this getter any number of times, including
                ' from the serializer, returns the same value until the setter runs again.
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
    Partial Public Class TargetOwnedBulkOperation
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' An object initializer such as New TargetOwnedBulkOperation With {.EntityId = id} runs
        ''' this setter right after construction. The result is the same as a separate assignment on
        ''' the next line.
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
    Partial Public Class TargetOwnedBulkDeleteOperation
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Written as a TargetOwned member, this object gets
        ''' xsi:type="TargetOwnedBulkDeleteOperation". Serialized on its own as the root with a
        ''' serializer built for this class, it gets no xsi:type, because the declared and actual
        ''' types then match.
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
    Partial Public Class TargetOwnedAsyncOperation
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' An identifier read from a reply into this class can be sent back unchanged in a later
        ''' request. The getter returns exactly what the setter stored during deserialization.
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
    Partial Public Class TargetOwnedAppointment
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' TargetOwnedAppointment and TargetOwnedServiceAppointment have identical members and no
        ''' common base other than TargetOwned. A TryCast from one to the other yields Nothing, so
        ''' the Guid must be copied into a new instance instead.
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
    Partial Public Class TargetOwnedAnnotation
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The serializer learns about this class for TargetOwned members only through the
        ''' XmlInclude entry on the base. The entry and this class must keep matching names for the
        ''' type to remain usable polymorphically.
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
    Partial Public Class TargetOwnedAccount
        Inherits TargetOwned
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Like the other single-Guid kinds, this class adds nothing beyond EntityId. A
        ''' TargetOwnedAccount differs from them only in the xsi:type value it produces.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Assignment replaces any earlier value outright. No previous identifier is kept,
                ' so it cannot be recovered from the object afterwards.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
End Namespace
