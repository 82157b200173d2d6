' Defines response message types for an XML web service; each is a plain data holder that inherits
' Response and exposes its results as public read/write properties backed by private fields. The
' XmlType attribute places every type in one XML namespace, and XmlSerializer maps each public
' property to an element named after it, so the property names and types fix the wire format. None
' of the types holds logic: accessors only read or write their own field, with no validation and
' no state shared between classes. Types without members carry only what Response defines. Option
' Strict Off lets implicit narrowing conversions and late binding compile here, while Option
' Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Every class here carries this same attribute set. GeneratedCode marks it as tool-produced for
''' analyzers. Serializable lets runtime formatters save its private fields. DebuggerStepThrough
''' makes the debugger step over its accessors. DesignerCategory("code") opens it in the code editor
''' rather than a designer. This first class declares no members, so an instance carries only the
''' inherited Response state.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class MakeAvailableToOrganizationTemplateResponse
    Inherits Response
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class LoseOpportunityResponse
    Inherits Response
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class LockSalesOrderPricingResponse
    Inherits Response
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class IsBackOfficeInstalledResponse
    Inherits Response
    
    ''' <summary>
    ''' Boolean is a value type, so this starts False and stays False if the element is absent
    ''' during deserialization; a False here cannot be told apart from a reply that omitted the
    ''' value.
    ''' </summary>
    Private isInstalledField As Boolean
    
    '''<remarks/>
    Public Property IsInstalled() As Boolean
        Get
            ' Boolean is a value type, so callers receive a copy and cannot change the stored
            ' answer through the returned value.
            Return Me.isInstalledField
        End Get
        Set
            ' Assigning the property is the only way the field changes; XmlSerializer also calls
            ' this setter when it reads the element named IsInstalled.
            Me.isInstalledField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class InstantiateTemplateResponse
    Inherits Response
    
    ''' <summary>
    ''' Reference-typed field that stays Nothing until set; while it is Nothing, XmlSerializer by
    ''' default writes no BusinessEntityCollection element for it.
    ''' </summary>
    Private businessEntityCollectionField As BusinessEntityCollection
    
    '''<remarks/>
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            ' Returns the stored reference with no lazy creation, so callers must check for
            ' Nothing before reading members of the collection.
            Return Me.businessEntityCollectionField
        End Get
        Set
            ' Stores whatever is passed, including Nothing, without validation; a later assignment
            ' replaces the previous reference entirely.
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class InitializeFromResponse
    Inherits Response
    
    ''' <summary>
    ''' The property name Entity, not the type name, becomes the XML element name, so renaming the
    ''' property changes the wire format even though the type stays BusinessEntity.
    ''' </summary>
    Private entityField As BusinessEntity
    
    '''<remarks/>
    Public Property Entity() As BusinessEntity
        Get
            Return Me.entityField
        End Get
        Set
            ' No check is made here, so any value assignable to BusinessEntity is accepted,
            ' including Nothing.
            Me.entityField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class HandleResponse
    Inherits Response
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class GrantAccessResponse
    Inherits Response
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class GetTrackingTokenEmailResponse
    Inherits Response
    
    ''' <summary>
    ''' String field, Nothing until set; when serialized, its text is escaped as character data
    ''' rather than parsed as markup, so markup characters in the token cannot break the surrounding
    ''' XML.
    ''' </summary>
    Private trackingTokenField As String
    
    '''<remarks/>
    Public Property TrackingToken() As String
        Get
            ' Returns Nothing, not an empty string, when no token was set or the element was
            ' missing from the reply.
            Return Me.trackingTokenField
        End Get
        Set
            ' Accepts any string without checks on length or format.
            Me.trackingTokenField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class GetSalesOrderProductsFromOpportunityResponse
    Inherits Response
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class GetQuoteProductsFromOpportunityResponse
    Inherits Response
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class GetQuantityDecimalResponse
    Inherits Response
    
    ''' <summary>
    ''' A 32-bit Integer, so only whole numbers from about minus 2.1 billion to plus 2.1 billion
    ''' fit; element text with a fractional part, such as 2.5, fails to parse during
    ''' deserialization.
    ''' </summary>
    Private quantityField As Integer
    
    '''<remarks/>
    Public Property Quantity() As Integer
        Get
            ' Returns 0 when the value was never set, which looks the same as a genuine zero
            ' quantity.
            Return Me.quantityField
        End Get
        Set
            ' Any Integer is stored, including negative values; no range check happens here.
            Me.quantityField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class GetInvoiceProductsFromOpportunityResponse
    Inherits Response
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class GenerateSalesOrderFromOpportunityResponse
    Inherits Response
    
    ''' <summary>
    ''' Holds this operation's result entity; it is a reference, Nothing until assigned, and omitted
    ''' from the serialized XML while Nothing.
    ''' </summary>
    Private businessEntityField As BusinessEntity
    
    '''<remarks/>
    Public Property BusinessEntity() As BusinessEntity
        Get
            ' Returns the stored reference directly, so a null check is needed before use.
            Return Me.businessEntityField
        End Get
        Set
            Me.businessEntityField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class GenerateQuoteFromOpportunityResponse
    Inherits Response
    
    ''' <summary>
    ''' Same shape as GenerateSalesOrderFromOpportunityResponse, with one BusinessEntity property
    ''' whose element is named BusinessEntity, but each class keeps its own field.
    ''' </summary>
    Private businessEntityField As BusinessEntity
    
    '''<remarks/>
    Public Property BusinessEntity() As BusinessEntity
        Get
            Return Me.businessEntityField
        End Get
        Set
            Me.businessEntityField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class GenerateInvoiceFromOpportunityResponse
    Inherits Response
    
    ''' <summary>
    ''' A third class with the same single-entity pattern; because each class owns its field, the
    ''' three Generate responses share no state even though their members match.
    ''' </summary>
    Private businessEntityField As BusinessEntity
    
    '''<remarks/>
    Public Property BusinessEntity() As BusinessEntity
        Get
            Return Me.businessEntityField
        End Get
        Set
            Me.businessEntityField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class FindParentResourceGroupResponse
    Inherits Response
    
    ''' <summary>
    ''' Boolean answer exposed through a property named result in lower case, so the XML element is
    ''' result; XML names are case-sensitive, and renaming the property to Result would stop it
    ''' matching.
    ''' </summary>
    Private resultField As Boolean
    
    '''<remarks/>
    Public Property result() As Boolean
        Get
            ' Returns False both when the reply said False and when it carried no result element.
            Return Me.resultField
        End Get
        Set
            Me.resultField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class FetchXmlToQueryExpressionResponse
    Inherits Response
    
    ''' <summary>
    ''' Holds a QueryExpression object, Nothing until set; no conversion happens in this class,
    ''' which only carries what the serializer or a caller stored.
    ''' </summary>
    Private queryField As QueryExpression
    
    '''<remarks/>
    Public Property Query() As QueryExpression
        Get
            ' Returns the stored QueryExpression reference, or Nothing if none was set.
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class ExportXmlResponse
    Inherits Response
    
    ''' <summary>
    ''' XML markup is carried as a plain String, not as child elements. On serialization its angle
    ''' brackets are escaped as text, so a caller must parse the returned string itself to work with
    ''' its content.
    ''' </summary>
    Private exportXmlField As String
    
    '''<remarks/>
    Public Property ExportXml() As String
        Get
            ' Returns the raw string as stored; no XML parsing or validation is done here.
            Return Me.exportXmlField
        End Get
        Set
            Me.exportXmlField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class ExportTranslationsXmlResponse
    Inherits Response
    
    ''' <summary>
    ''' Uses the same ExportXml element name and String type as ExportXmlResponse, so code reading
    ''' the payload can treat both alike, yet the classes are distinct types with separate fields.
    ''' </summary>
    Private exportXmlField As String
    
    '''<remarks/>
    Public Property ExportXml() As String
        Get
            Return Me.exportXmlField
        End Get
        Set
            Me.exportXmlField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class ExportAllXmlResponse
    Inherits Response
    
    ''' <summary>
    ''' A third class with an ExportXml string property; each of the three keeps its own backing
    ''' field, so setting one never affects another.
    ''' </summary>
    Private exportXmlField As String
    
    '''<remarks/>
    Public Property ExportXml() As String
        Get
            Return Me.exportXmlField
        End Get
        Set
            Me.exportXmlField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class ExpandCalendarResponse
    Inherits Response
    
    ''' <summary>
    ''' Array of TimeInfo, Nothing until set. Nothing and a zero-length array are different states,
    ''' and callers should handle both before looping. The lower-case property name result sets the
    ''' element name.
    ''' </summary>
    Private resultField() As TimeInfo
    
    '''<remarks/>
    Public Property result() As TimeInfo()
        Get
            ' Returns the array itself, not a copy, so changing an element through the returned
            ' array changes what this response holds.
            Return Me.resultField
        End Get
        Set
            ' Stores the caller's array reference, so later changes the caller makes to that array
            ' also show through this property.
            Me.resultField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class ExecuteWFProcessResponse
    Inherits Response
    
    ''' <summary>
    ''' Guid is a value type, so this can never be Nothing; a missing element leaves the field at
    ''' the type's default value instead of signalling absence.
    ''' </summary>
    Private wFProcessInstanceIdField As System.Guid
    
    '''<remarks/>
    Public Property WFProcessInstanceId() As System.Guid
        Get
            Return Me.wFProcessInstanceIdField
        End Get
        Set
            Me.wFProcessInstanceIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class ExecuteFetchResponse
    Inherits Response
    
    ''' <summary>
    ''' Result text held as a String; if it contains XML, that XML travels as escaped text, and
    ''' callers must parse it separately.
    ''' </summary>
    Private fetchXmlResultField As String
    
    '''<remarks/>
    Public Property FetchXmlResult() As String
        Get
            ' Returns Nothing when no result string was set.
            Return Me.fetchXmlResultField
        End Get
        Set
            Me.fetchXmlResultField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class ExecuteCampaignActivityResponse
    Inherits Response
    
    ''' <summary>
    ''' Bulk operation identifier held as a Guid value. XmlSerializer writes it in hyphenated text
    ''' form, and element text that is not a valid Guid fails deserialization.
    ''' </summary>
    Private bulkOperationIdField As System.Guid
    
    '''<remarks/>
    Public Property BulkOperationId() As System.Guid
        Get
            Return Me.bulkOperationIdField
        End Get
        Set
            Me.bulkOperationIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class ExecuteByIdUserQueryResponse
    Inherits Response
    
    ''' <summary>
    ''' The square brackets let the property use the keyword String as its name; the XML element is
    ''' named String, after the property, not the field.
    ''' </summary>
    Private stringField As String
    
    '''<remarks/>
    Public Property [String]() As String
        Get
            ' Returns Nothing when no string was set.
            Return Me.stringField
        End Get
        Set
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
Public Class DeliverPromoteEmailResponse
    Inherits Response
    
    ''' <summary>
    ''' Follows the same Guid pattern as the other identifier fields; the value is only carried
    ''' here, never generated or checked.
    ''' </summary>
    Private emailIdField As System.Guid
    
    '''<remarks/>
    Public Property EmailId() As System.Guid
        Get
            Return Me.emailIdField
        End Get
        Set
            Me.emailIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class DeliverIncomingEmailResponse
    Inherits Response
    
    ''' <summary>
    ''' Mirrors DeliverPromoteEmailResponse field for field, but the two classes are unrelated apart
    ''' from sharing the Response base.
    ''' </summary>
    Private emailIdField As System.Guid
    
    '''<remarks/>
    Public Property EmailId() As System.Guid
        Get
            Return Me.emailIdField
        End Get
        Set
            Me.emailIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CreateUoMScheduleResponse
    Inherits Response
    
    ''' <summary>
    ''' This property is named id in lower case, so its element is id, while CompoundCreateResponse
    ''' uses Id; because XML names are case-sensitive, the two are not interchangeable on the wire.
    ''' </summary>
    Private idField As System.Guid
    
    '''<remarks/>
    Public Property id() As System.Guid
        Get
            Return Me.idField
        End Get
        Set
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
Public Class CreateActivitiesListResponse
    Inherits Response
    
    ''' <summary>
    ''' Same bulk operation Guid as ExecuteCampaignActivityResponse, held in a separate class with
    ''' its own field.
    ''' </summary>
    Private bulkOperationIdField As System.Guid
    
    '''<remarks/>
    Public Property BulkOperationId() As System.Guid
        Get
            Return Me.bulkOperationIdField
        End Get
        Set
            Me.bulkOperationIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class ConvertSalesOrderToInvoiceResponse
    Inherits Response
    
    ''' <summary>
    ''' Single BusinessEntity result, Nothing until set and omitted from the serialized output while
    ''' Nothing.
    ''' </summary>
    Private businessEntityField As BusinessEntity
    
    '''<remarks/>
    Public Property BusinessEntity() As BusinessEntity
        Get
            Return Me.businessEntityField
        End Get
        Set
            Me.businessEntityField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class ConvertQuoteToSalesOrderResponse
    Inherits Response
    
    ''' <summary>
    ''' Same shape as ConvertSalesOrderToInvoiceResponse; each class owns its field, so setting one
    ''' never changes the other.
    ''' </summary>
    Private businessEntityField As BusinessEntity
    
    '''<remarks/>
    Public Property BusinessEntity() As BusinessEntity
        Get
            Return Me.businessEntityField
        End Get
        Set
            Me.businessEntityField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class ConvertKitToProductResponse
    Inherits Response
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CompoundUpdateResponse
    Inherits Response
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CompoundCreateResponse
    Inherits Response
    
    ''' <summary>
    ''' Upper-case Id here gives an element named Id, unlike the lower-case id in
    ''' CreateUoMScheduleResponse.
    ''' </summary>
    Private idField As System.Guid
    
    '''<remarks/>
    Public Property Id() As System.Guid
        Get
            Return Me.idField
        End Get
        Set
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
Public Class CloseQuoteResponse
    Inherits Response
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CloseIncidentResponse
    Inherits Response
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CloneContractResponse
    Inherits Response
    
    ''' <summary>
    ''' Another single BusinessEntity holder; callers must check for Nothing, since neither the
    ''' getter nor the setter supplies a default object.
    ''' </summary>
    Private businessEntityField As BusinessEntity
    
    '''<remarks/>
    Public Property BusinessEntity() As BusinessEntity
        Get
            Return Me.businessEntityField
        End Get
        Set
            Me.businessEntityField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CheckPromoteEmailResponse
    Inherits Response
    
    ''' <summary>
    ''' Boolean decision paired with ReasonCode below. Both start at their defaults, False and 0, so
    ''' an unset response reads as no promotion with code 0.
    ''' </summary>
    Private shouldPromoteField As Boolean
    
    ''' <summary>
    ''' Integer code carried without interpretation; this class defines no constants or checks for
    ''' its values.
    ''' </summary>
    Private reasonCodeField As Integer
    
    '''<remarks/>
    Public Property ShouldPromote() As Boolean
        Get
            Return Me.shouldPromoteField
        End Get
        Set
            Me.shouldPromoteField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReasonCode() As Integer
        Get
            Return Me.reasonCodeField
        End Get
        Set
            Me.reasonCodeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CheckIncomingEmailResponse
    Inherits Response
    
    ''' <summary>
    ''' Same two-field pattern as CheckPromoteEmailResponse, with ShouldDeliver in place of
    ''' ShouldPromote; an unset instance reads as False with reason 0.
    ''' </summary>
    Private shouldDeliverField As Boolean
    
    ''' <summary>
    ''' The reason value is stored as given; any Integer, including a negative number, is accepted.
    ''' </summary>
    Private reasonCodeField As Integer
    
    '''<remarks/>
    Public Property ShouldDeliver() As Boolean
        Get
            Return Me.shouldDeliverField
        End Get
        Set
            Me.shouldDeliverField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReasonCode() As Integer
        Get
            Return Me.reasonCodeField
        End Get
        Set
            Me.reasonCodeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CancelSalesOrderResponse
    Inherits Response
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CalculateTotalTimeIncidentResponse
    Inherits Response
    
    ''' <summary>
    ''' A 64-bit Long, so totals up to about 9.2 quintillion fit without overflow; this class does
    ''' not fix the unit of the value.
    ''' </summary>
    Private totalTimeField As Long
    
    '''<remarks/>
    Public Property TotalTime() As Long
        Get
            Return Me.totalTimeField
        End Get
        Set
            ' No range check is made, so negative values are stored as given.
            Me.totalTimeField = value
        End Set
    End Property
End Class
