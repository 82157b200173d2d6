Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace MsCrmService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateProductResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStatePriceLevelResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStatePhoneCallResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateOrderCloseResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateOpportunityCloseResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateMailMergeTemplateResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateLetterResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateLeadResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateInvoiceResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateIncidentResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateIncidentResolutionResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateImportMapResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateFaxResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateEmailResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateDynamicEntityResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateDiscountTypeResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateContractResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateContractDetailResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateContactResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateCampaignResponseResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateCampaignResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateCampaignActivityResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateBusinessUnitResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateAppointmentResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetStateAccountResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetRelatedResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetParentSystemUserResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetParentBusinessUnitResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetBusinessSystemUserResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SetBusinessEquipmentResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SendTemplateResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SendFaxResponse
        Inherits Response
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SendEmailResponse
        Inherits Response
        
        ''' <summary>
        ''' The Serializable attribute stores instances by their private field names. Renaming a
        ''' field breaks previously serialized objects, whereas the XML form depends on the property
        ''' name.
        ''' </summary>
        Private subjectField As String
        
        ''' <summary>
        ''' With no XML attribute, this property is written as an element named Subject in the
        ''' class's WebServices namespace. Renaming the property renames the element, and the
        ''' serializer then ignores the reply's value instead of failing.
        ''' </summary>
        Public Property Subject() As String
            Get
                ' The getter hands back the stored string as it is, with no trimming or
                ' defaulting, so a reply that had no Subject element reads as Nothing here until
                ' something assigns it.
                Return Me.subjectField
            End Get
            Set
                ' The XmlSerializer calls this setter while it reads the reply, once for each
                ' Subject element it finds. The value is stored without any check, so code that
                ' sets Subject by hand can put in any string, Nothing included.
                Me.subjectField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SendEmailFromTemplateResponse
        Inherits Response
        
        ''' <summary>
        ''' Guid is a value type, so a reply with no Id element leaves the default Guid rather than
        ''' Nothing. Callers cannot tell a missing Id from one sent with the default value.
        ''' </summary>
        Private idField As System.Guid
        
        ''' <summary>
        ''' Id has no XML attribute, so it maps to a child element named Id in the class's
        ''' namespace. Because Guid has no Specified member here, serializing this object always
        ''' writes an Id element, even when the field still holds the default Guid.
        ''' </summary>
        Public Property Id() As System.Guid
            Get
                ' Guid is a structure, so the caller gets its own copy of the value; nothing done
                ' to that copy reaches this response.
                Return Me.idField
            End Get
            Set
                ' The serializer converts the element text to a Guid before it calls this setter.
                ' Text that does not parse as a Guid makes deserialization throw, rather than
                ' leaving the default value in place.
                Me.idField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SearchResponse
        Inherits Response
        
        ''' <summary>
        ''' This field holds whatever SearchResults value the serializer built from the reply's
        ''' SearchResults element. If that element is absent, the setter is never called and the
        ''' field keeps its default.
        ''' </summary>
        Private searchResultsField As SearchResults
        
        ''' <summary>
        ''' The property name sets the element name the serializer matches in the reply. A change
        ''' here would stop the search data from binding without raising an error.
        ''' </summary>
        Public Property SearchResults() As SearchResults
            Get
                ' The getter returns the field exactly as the serializer or a caller last set it.
                ' It builds nothing and does no lazy work.
                Return Me.searchResultsField
            End Get
            Set
                ' The setter replaces the stored value outright and merges nothing with what was
                ' there before.
                Me.searchResultsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SearchByTitleKbArticleResponse
        Inherits Response
        
        ''' <summary>
        ''' This field holds the reference to the collection built from the reply. It stays Nothing
        ''' when the reply carries no BusinessEntityCollection element.
        ''' </summary>
        Private businessEntityCollectionField As BusinessEntityCollection
        
        ''' <summary>
        ''' The element name comes from the property name, and the element's shape comes from the
        ''' BusinessEntityCollection class declared below. The same property name and type also
        ''' appear on the keyword, body, rollup, team and subsidiary responses in this namespace.
        ''' </summary>
        Public Property BusinessEntityCollection() As BusinessEntityCollection
            Get
                ' BusinessEntityCollection is a class, so the getter returns the same instance
                ' this response holds. Editing its arrays or attributes through the returned
                ' reference changes this response.
                Return Me.businessEntityCollectionField
            End Get
            Set
                ' Assigning Nothing makes the serializer leave the element out when it writes this
                ' object. No empty collection element is written in its place.
                Me.businessEntityCollectionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class BusinessEntityCollection
        
        ''' <summary>
        ''' As with any array member here, an absent BusinessEntities element leaves Nothing, while
        ''' a present but empty element gives a zero-length array. Callers must handle both.
        ''' </summary>
        Private businessEntitiesField() As BusinessEntity
        
        ''' <summary>
        ''' Holds the text of the EntityName attribute exactly as received. The class does not
        ''' compare it with the types of the items in BusinessEntities.
        ''' </summary>
        Private entityNameField As String
        
        ''' <summary>
        ''' Boolean is a value type and there is no matching Specified member. A reply without the
        ''' MoreRecords attribute reads as False, the same as an explicit False.
        ''' </summary>
        Private moreRecordsField As Boolean
        
        ''' <summary>
        ''' The paging cookie is kept as an opaque string. This class neither parses it nor checks
        ''' it against MoreRecords, so any link between the two is left to the code that reads them.
        ''' </summary>
        Private pagingCookieField As String
        
        ''' <summary>
        ''' Version is declared as a string, not a number, so the serializer never has to parse it
        ''' and cannot fail on its format. Any comparison of versions has to be done by the caller.
        ''' </summary>
        Private versionField As String
        
        ''' <summary>
        ''' IsNullable false means a Nothing slot in this array is written as no element at all, not
        ''' as a nil element. The number of items sent can therefore be lower than the array length.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property BusinessEntities() As BusinessEntity()
            Get
                ' Arrays are reference types, so this returns the array this object holds, not a
                ' copy. Replacing an element through the result changes the collection in place.
                Return Me.businessEntitiesField
            End Get
            Set
                ' The setter keeps the caller's array reference without copying it. Later changes
                ' the caller makes to that array show up in this collection and in anything
                ' serialized from it.
                Me.businessEntitiesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute makes EntityName, MoreRecords, PagingCookie and Version attributes of the
        ''' collection element, not child elements. Turning one into an element, or renaming it,
        ''' changes the XML the service expects.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property EntityName() As String
            Get
                ' The getter returns the attribute text, or Nothing when the reply did not include
                ' the attribute.
                Return Me.entityNameField
            End Get
            Set
                ' Whatever is assigned here is written back as the EntityName attribute on
                ' serialization, unless the value is Nothing, in which case the attribute is left
                ' out.
                Me.entityNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Specified member and no default value declared, serializing this object always
        ''' writes the MoreRecords attribute, as true or false. When reading, XmlConvert's Boolean
        ''' rules apply, so the text true, false, 1 and 0 are all accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property MoreRecords() As Boolean
            Get
                ' The getter returns the Boolean by value. A caller paging through results has
                ' only this flag to tell whether another page is said to exist.
                Return Me.moreRecordsField
            End Get
            Set
                ' Setting the flag changes only what this object reports and what gets serialized.
                ' Nothing here fetches, or stops fetching, further records.
                Me.moreRecordsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A string attribute missing from the reply leaves Nothing, while one present with no text
        ''' gives an empty string. Code reading PagingCookie or Version should not treat the two
        ''' cases alike without deciding to.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property PagingCookie() As String
            Get
                ' The getter returns the cookie string unchanged, so it can be handed back in
                ' exactly the form it arrived.
                Return Me.pagingCookieField
            End Get
            Set
                ' The setter stores the cookie verbatim. Any encoding it carries is left alone
                ' both here and when the object is written out again.
                Me.pagingCookieField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Version is also an XML attribute. A reply whose Version attribute has a different name
        ''' or namespace leaves this property Nothing instead of raising an error.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Version() As String
            Get
                ' The getter returns the raw attribute text and does no conversion.
                Return Me.versionField
            End Get
            Set
                ' The setter stores the text as given. A Nothing value makes the serializer leave
                ' the Version attribute out of the output.
                Me.versionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SearchByKeywordsKbArticleResponse
        Inherits Response
        
        ''' <summary>
        ''' The field has the same type and meaning as the one on the title search response, so one
        ''' routine can read results from either kind of KB article search.
        ''' </summary>
        Private businessEntityCollectionField As BusinessEntityCollection
        
        ''' <summary>
        ''' The three KB article search responses share no common member beyond the Response base.
        ''' With Option Strict Off, though, late-bound code can read BusinessEntityCollection from
        ''' any of them through an Object reference.
        ''' </summary>
        Public Property BusinessEntityCollection() As BusinessEntityCollection
            Get
                ' The getter returns the shared collection instance, not a copy, so changes made
                ' through it alter this response.
                Return Me.businessEntityCollectionField
            End Get
            Set
                ' Replacing the collection here discards any reference to the earlier one. Nothing
                ' is merged.
                Me.businessEntityCollectionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SearchByBodyKbArticleResponse
        Inherits Response
        
        ''' <summary>
        ''' Body search results arrive in the same BusinessEntityCollection shape used by the title
        ''' and keyword searches. The element name alone ties this field to the reply.
        ''' </summary>
        Private businessEntityCollectionField As BusinessEntityCollection
        
        ''' <summary>
        ''' Renaming this property would change the element the serializer expects. The body search
        ''' results would then be dropped quietly, not reported as an error.
        ''' </summary>
        Public Property BusinessEntityCollection() As BusinessEntityCollection
            Get
                ' The getter returns the stored reference unchanged, or Nothing if the reply had
                ' no results element.
                Return Me.businessEntityCollectionField
            End Get
            Set
                ' The setter replaces the reference and does no check on the collection's
                ' contents.
                Me.businessEntityCollectionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RouteResponse
        Inherits Response
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
     Partial Public Class RollupResponse
        Inherits Response

        ''' <summary>
        ''' Rollup results use the same BusinessEntityCollection type as the search responses, so
        ''' code that walks BusinessEntities and reads PagingCookie works the same way here.
        ''' </summary>
        Private businessEntityCollectionField As BusinessEntityCollection

        ''' <summary>
        ''' This property names its setter parameter explicitly, which behaves the same as the
        ''' implicit value parameter in the classes above. XML binding is unaffected.
        ''' </summary>
        Public Property BusinessEntityCollection() As BusinessEntityCollection
            Get
                ' The getter returns the same collection instance the serializer created, so edits
                ' made through it change this response.
                Return Me.businessEntityCollectionField
            End Get
            Set(ByVal value As BusinessEntityCollection)
                ' Assigning Nothing removes the collection from this response, and the element is
                ' then left out when the object is serialized.
                Me.businessEntityCollectionField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
     Partial Public Class RevokeAccessResponse
        Inherits Response
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
     Partial Public Class RetrieveUserSettingsSystemUserResponse
        Inherits Response

        ''' <summary>
        ''' The declared type is the base BusinessEntity. A reply element whose xsi:type names a
        ''' derived class binds only if the serializer knows that class, otherwise deserialization
        ''' fails.
        ''' </summary>
        Private businessEntityField As BusinessEntity

        ''' <summary>
        ''' The property name fixes the element name BusinessEntity that the serializer matches in
        ''' the reply. The runtime type of the returned object can be a class derived from
        ''' BusinessEntity, so callers may need a type check before reading members that belong to
        ''' the derived class.
        ''' </summary>
        Public Property BusinessEntity() As BusinessEntity
            Get
                ' The getter returns the object the serializer built, with its runtime type
                ' preserved, so a TypeOf check on the result works.
                Return Me.businessEntityField
            End Get
            Set(ByVal value As BusinessEntity)
                ' Assigning an instance of a derived class means that serializing this response
                ' needs that class to be known to the serializer. Otherwise writing the object
                ' fails.
                Me.businessEntityField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
     Partial Public Class RetrieveUserPrivilegesResponse
        Inherits Response

        ''' <summary>
        ''' If the reply has no RolePrivileges element this stays Nothing, not an empty array, so
        ''' check for Nothing before looping over it.
        ''' </summary>
        Private rolePrivilegesField() As RolePrivilege

        ''' <summary>
        ''' Each privilege in the reply becomes one RolePrivilege in the array, in the order the
        ''' elements appear.
        ''' </summary>
        Public Property RolePrivileges() As RolePrivilege()
            Get
                ' The getter returns the array itself. Sorting or replacing elements through it
                ' changes this response's data.
                Return Me.rolePrivilegesField
            End Get
            Set(ByVal value() As RolePrivilege)
                ' The array is stored without copying, so the caller and this response share the
                ' same storage afterwards.
                Me.rolePrivilegesField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes")>  _
     Partial Public Class RolePrivilege

        ''' <summary>
        ''' This class is bound to the CoreTypes namespace, not the WebServices namespace of the
        ''' response classes around it. Its XmlType namespace must stay as it is, or privilege
        ''' elements in a reply will not bind to it.
        ''' </summary>
        Private depthField As PrivilegeDepth

        ''' <summary>
        ''' PrivilegeId is a Guid, so a privilege entry without a PrivilegeId element keeps the
        ''' default Guid. That cannot be told apart from an entry sent with the default value.
        ''' </summary>
        Private privilegeIdField As System.Guid

        ''' <summary>
        ''' Depth is an enumeration read by member name. A reply carrying a name that PrivilegeDepth
        ''' does not define makes the XmlSerializer throw rather than skip the entry.
        ''' </summary>
        Public Property Depth() As PrivilegeDepth
            Get
                ' When the reply has no Depth element, this returns the enumeration's zero value,
                ' which is simply the field's initial state and was not read from the reply.
                Return Me.depthField
            End Get
            Set(ByVal value As PrivilegeDepth)
                ' The serializer writes the member name when sending, so assigning a number that
                ' PrivilegeDepth does not name makes serialization throw.
                Me.depthField = value
            End Set
        End Property

        ''' <summary>
        ''' With no XML attribute, PrivilegeId maps to an element of the same name in the CoreTypes
        ''' namespace of this class.
        ''' </summary>
        Public Property PrivilegeId() As System.Guid
            Get
                ' The getter returns a copy of the Guid value, so the stored identifier cannot be
                ' changed through the result.
                Return Me.privilegeIdField
            End Get
            Set(ByVal value As System.Guid)
                ' Text that does not parse as a Guid makes reading the whole reply fail, not just
                ' this entry.
                Me.privilegeIdField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
     Partial Public Class RetrieveTeamsSystemUserResponse
        Inherits Response

        ''' <summary>
        ''' The teams in the reply arrive as a BusinessEntityCollection, so MoreRecords and
        ''' PagingCookie apply to this result just as they do to the search responses.
        ''' </summary>
        Private businessEntityCollectionField As BusinessEntityCollection

        ''' <summary>
        ''' The property name is what binds the element. There is no XML attribute to rename it
        ''' separately from the code.
        ''' </summary>
        Public Property BusinessEntityCollection() As BusinessEntityCollection
            Get
                ' The getter returns the same collection reference, or Nothing when the reply had
                ' no element of this name.
                Return Me.businessEntityCollectionField
            End Get
            Set(ByVal value As BusinessEntityCollection)
                ' The setter stores the reference without checking whether the items are teams.
                ' The collection's EntityName attribute is the only type label it carries.
                Me.businessEntityCollectionField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
     Partial Public Class RetrieveSubsidiaryUsersBusinessUnitResponse
        Inherits Response

        ''' <summary>
        ''' The subsidiary users come back in the same BusinessEntityCollection shape as the team
        ''' results, so the same paging checks apply.
        ''' </summary>
        Private businessEntityCollectionField As BusinessEntityCollection

        ''' <summary>
        ''' The name matches the property on the other collection responses, which lets late-bound
        ''' code under Option Strict Off read it the same way from each of them.
        ''' </summary>
        Public Property BusinessEntityCollection() As BusinessEntityCollection
            Get
                ' The getter returns the stored instance, not a copy. Callers that change it
                ' change this response.
                Return Me.businessEntityCollectionField
            End Get
            Set(ByVal value As BusinessEntityCollection)
                ' Assigning a new collection replaces the old reference outright and combines none
                ' of their items.
                Me.businessEntityCollectionField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
     Partial Public Class RetrieveSubsidiaryTeamsBusinessUnitResponse
        Inherits Response

        ''' <summary>
        ''' Subsidiary teams are held in the same BusinessEntityCollection type, so code that pages
        ''' through results can handle this response the same way as the subsidiary users response.
        ''' </summary>
        Private businessEntityCollectionField As BusinessEntityCollection

        ''' <summary>
        ''' As with the other collection responses, the property name alone decides which reply
        ''' element binds here.
        ''' </summary>
        Public Property BusinessEntityCollection() As BusinessEntityCollection
            Get
                ' The getter returns Nothing when the reply had no matching element, so check it
                ' before reading BusinessEntities.
                Return Me.businessEntityCollectionField
            End Get
            Set(ByVal value As BusinessEntityCollection)
                ' The setter keeps the given reference. Setting Nothing means the element is left
                ' out when this response is serialized.
                Me.businessEntityCollectionField = value
            End Set
        End Property
    End Class
    
End Namespace
