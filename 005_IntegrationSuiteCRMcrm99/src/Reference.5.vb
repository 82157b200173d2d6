' Holds the data shapes that XmlSerializer maps to and from the SOAP payloads of a web service.
' Each class inheriting Response holds the result of one service operation, and PrincipalAccess,
' SecurityPrincipal and TimeInfo are nested records reached through those results. When a reply
' arrives, the serializer creates an instance, sets each public read/write property from the XML
' element of the same name, and callers then read the properties. No member computes or checks
' anything: every property stores and returns its private field unchanged. So the wire format
' rests entirely on the attributes, the property names, the property types and the XML namespaces.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' DebuggerStepThrough makes the debugger step over these accessors, and Serializable allows
''' field-based runtime serialization. XmlType places the type in the web services namespace, and
''' DesignerCategory("code") keeps the designer from opening the class as a component. This class
''' adds a single collection to whatever Response already carries.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrieveSubGroupsResourceGroupResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    ''' <summary>
    ''' XmlSerializer ignores private fields and reads only the public property below. Serializable,
    ''' however, stores fields by name, so renaming this field changes that stored form but not the
    ''' XML.
    ''' </summary>
    Private businessEntityCollectionField As BusinessEntityCollection
    
    ''' <summary>
    ''' The element name is taken from the property name, so renaming the property stops it from
    ''' matching the payload and leaves it Nothing after a read. Sharing its name with its type is
    ''' legal in Visual Basic. On write, a Nothing value is omitted rather than emitted as an empty
    ''' element.
    ''' </summary>
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            Return Me.businessEntityCollectionField
        End Get
        Set
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply shape whose only payload is an array of principal and access pairs.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrieveSharedPrincipalsAndAccessResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    ''' <summary>
    ''' The getter hands back this same array reference, so a caller that edits its elements changes
    ''' the response object itself.
    ''' </summary>
    Private principalAccessesField() As PrincipalAccess
    
    ''' <summary>
    ''' Nothing and an empty array serialize differently: Nothing writes no PrincipalAccesses
    ''' element, while a zero-length array writes an empty one. Code reading the reply should
    ''' therefore handle both a missing array and an empty array.
    ''' </summary>
    Public Property PrincipalAccesses() As PrincipalAccess()
        Get
            Return Me.principalAccessesField
        End Get
        Set
            Me.principalAccessesField = value
        End Set
    End Property
End Class

''' <summary>
''' Unlike the response classes, this record lives in the core types namespace, so its XML type name
''' is qualified differently. Changing that namespace would break matching against the schema it was
''' built from. It pairs one principal with the access value granted to it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PrincipalAccess
    
    ''' <summary>
    ''' Reference-typed, so it defaults to Nothing when the element is absent from the XML, and
    ''' callers must check before dereferencing.
    ''' </summary>
    Private principalField As SecurityPrincipal
    
    Private accessMaskField As AccessRights
    
    ''' <summary>
    ''' Because the setter does no validation, a Nothing principal can be assigned. It is then
    ''' simply left out of the output.
    ''' </summary>
    Public Property Principal() As SecurityPrincipal
        Get
            Return Me.principalField
        End Get
        Set
            Me.principalField = value
        End Set
    End Property
    
    Public Property AccessMask() As AccessRights
        Get
            Return Me.accessMaskField
        End Get
        Set
            Me.accessMaskField = value
        End Set
    End Property
End Class

''' <summary>
''' Identifies a principal by its GUID together with its Type. Like PrincipalAccess it sits in the
''' core types namespace rather than the web services one.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SecurityPrincipal
    
    ''' <summary>
    ''' System.Guid is a value type, so an unset identifier holds Guid.Empty rather than Nothing.
    ''' </summary>
    Private principalIdField As System.Guid
    
    Private typeField As SecurityPrincipalType
    
    ''' <summary>
    ''' XmlSerializer always writes value-typed properties that have no companion Specified flag, so
    ''' this element is emitted even when the identifier was never set. A reader cannot tell a
    ''' missing identifier from Guid.Empty.
    ''' </summary>
    Public Property PrincipalId() As System.Guid
        Get
            Return Me.principalIdField
        End Get
        Set
            Me.principalIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A property named Type is legal here and maps to an XML element called Type. The name must
    ''' stay exactly as is for the payload to bind.
    ''' </summary>
    Public Property Type() As SecurityPrincipalType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply shape carrying the privileges attached to a role as a plain array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrieveRolePrivilegesRoleResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    ''' <summary>
    ''' The array is stored and returned without copying. Replacing it through the setter swaps the
    ''' whole array, while editing an element alters it in place.
    ''' </summary>
    Private rolePrivilegesField() As RolePrivilege
    
    Public Property RolePrivileges() As RolePrivilege()
        Get
            Return Me.rolePrivilegesField
        End Get
        Set
            Me.rolePrivilegesField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply shape for a single-record fetch. It carries one BusinessEntity rather than a collection.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrieveResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    Private businessEntityField As BusinessEntity
    
    ''' <summary>
    ''' When the reply has no BusinessEntity element, the property stays Nothing.
    ''' </summary>
    Public Property BusinessEntity() As BusinessEntity
        Get
            Return Me.businessEntityField
        End Get
        Set
            Me.businessEntityField = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as the other collection replies, kept as its own type so the serializer can map this
''' operation's response element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrievePrivilegeSetResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    Private businessEntityCollectionField As BusinessEntityCollection
    
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            Return Me.businessEntityCollectionField
        End Get
        Set
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply shape holding one access value instead of a list of pairs.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrievePrincipalAccessResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    Private accessRightsField As AccessRights
    
    ''' <summary>
    ''' The property name, and so the element name, matches its type name AccessRights. As with the
    ''' other same-named members, only the property name affects the XML.
    ''' </summary>
    Public Property AccessRights() As AccessRights
        Get
            Return Me.accessRightsField
        End Get
        Set
            Me.accessRightsField = value
        End Set
    End Property
End Class

''' <summary>
''' Collection reply for parent groups, shaped identically to the sub-group reply at the top.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrieveParentGroupsResourceGroupResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    Private businessEntityCollectionField As BusinessEntityCollection
    
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            Return Me.businessEntityCollectionField
        End Get
        Set
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class

''' <summary>
''' Collection reply for general multi-record queries, with a single BusinessEntityCollection
''' element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrieveMultipleResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    Private businessEntityCollectionField As BusinessEntityCollection
    
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            Return Me.businessEntityCollectionField
        End Get
        Set
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class

''' <summary>
''' Collection reply for team members, with the same single-element shape as the other collection
''' replies.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrieveMembersTeamResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    Private businessEntityCollectionField As BusinessEntityCollection
    
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            Return Me.businessEntityCollectionField
        End Get
        Set
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply carrying two license counts as plain integers, with no check that either is non-negative
''' or that one bounds the other.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrieveLicenseCountResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    ''' <summary>
    ''' Both counts are value types, so each defaults to 0 and is always written. A reply missing an
    ''' element therefore reads back as 0, which cannot be told apart from a real zero.
    ''' </summary>
    Private availableCountField As Integer
    
    Private grantedLicenseCountField As Integer
    
    Public Property AvailableCount() As Integer
        Get
            Return Me.availableCountField
        End Get
        Set
            Me.availableCountField = value
        End Set
    End Property
    
    Public Property GrantedLicenseCount() As Integer
        Get
            Return Me.grantedLicenseCountField
        End Get
        Set
            Me.grantedLicenseCountField = value
        End Set
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrieveDeploymentLicenseTypeResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    Private licenseTypeField As String
    
    ''' <summary>
    ''' The lowercase property name sets the element name to licenseType, and XML matching is
    ''' case-sensitive. Renaming it to LicenseType would stop the value from binding, and it would
    ''' stay Nothing.
    ''' </summary>
    Public Property licenseType() As String
        Get
            Return Me.licenseTypeField
        End Get
        Set
            Me.licenseTypeField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a BusinessEntityCollection like its neighbours, but under the element name Entities.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrieveDeploymentLicensesResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    Private entitiesField As BusinessEntityCollection
    
    ''' <summary>
    ''' The element name Entities differs from the BusinessEntityCollection name used by most
    ''' sibling replies, so code must not treat these types as interchangeable by name even though
    ''' the property type is the same.
    ''' </summary>
    Public Property Entities() As BusinessEntityCollection
        Get
            Return Me.entitiesField
        End Get
        Set
            Me.entitiesField = value
        End Set
    End Property
End Class

''' <summary>
''' Collection reply keyed by the element name BusinessEntityCollection.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrieveByResourcesServiceResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    Private businessEntityCollectionField As BusinessEntityCollection
    
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            Return Me.businessEntityCollectionField
        End Get
        Set
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class

''' <summary>
''' Same collection shape, kept as a separate type so its own response element maps to it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrieveByResourceResourceGroupResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    Private businessEntityCollectionField As BusinessEntityCollection
    
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            Return Me.businessEntityCollectionField
        End Get
        Set
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class

''' <summary>
''' Second reply in this file that names its collection Entities rather than
''' BusinessEntityCollection.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrieveByObjectWFProcessResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    Private entitiesField As BusinessEntityCollection
    
    ''' <summary>
    ''' The stored reference is returned as is. An absent element leaves it Nothing.
    ''' </summary>
    Public Property Entities() As BusinessEntityCollection
        Get
            Return Me.entitiesField
        End Get
        Set
            Me.entitiesField = value
        End Set
    End Property
End Class

''' <summary>
''' Collection reply with the common single-element shape.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrieveByGroupResourceResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    Private businessEntityCollectionField As BusinessEntityCollection
    
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            Return Me.businessEntityCollectionField
        End Get
        Set
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class

''' <summary>
''' Collection reply with the common single-element shape. Nothing is flattened or ordered here; any
''' ordering comes from the payload.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrieveBusinessHierarchyBusinessUnitResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    Private businessEntityCollectionField As BusinessEntityCollection
    
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            Return Me.businessEntityCollectionField
        End Get
        Set
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class

''' <summary>
''' Collection reply whose contents are bound exactly as received.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetrieveAllChildUsersSystemUserResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    Private businessEntityCollectionField As BusinessEntityCollection
    
    Public Property BusinessEntityCollection() As BusinessEntityCollection
        Get
            Return Me.businessEntityCollectionField
        End Get
        Set
            Me.businessEntityCollectionField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries one BusinessEntity, like RetrieveResponse, rather than a collection.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RenewContractResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    Private businessEntityField As BusinessEntity
    
    Public Property BusinessEntity() As BusinessEntity
        Get
            Return Me.businessEntityField
        End Get
        Set
            Me.businessEntityField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds no members of its own. The type still has to exist so the serializer can recognise this
''' operation's response element. Adding a property here would add an element the serializer reads
''' and writes.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RemoveUserRolesRoleResponse
    Inherits IntegrationSuite.CRM_crm99.Response
End Class

''' <summary>
''' Memberless reply; anything it carries comes from the Response base.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RemoveSubstituteProductResponse
    Inherits IntegrationSuite.CRM_crm99.Response
End Class

''' <summary>
''' Memberless reply, kept as a distinct type only for element mapping.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RemoveRelatedResponse
    Inherits IntegrationSuite.CRM_crm99.Response
End Class

''' <summary>
''' Memberless reply with the same shape as the other removal replies above.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RemoveProductFromKitResponse
    Inherits IntegrationSuite.CRM_crm99.Response
End Class

''' <summary>
''' Memberless reply; the class must keep its name for the serializer to match it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RemovePrivilegeRoleResponse
    Inherits IntegrationSuite.CRM_crm99.Response
End Class

''' <summary>
''' Memberless reply for team removal.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RemoveMembersTeamResponse
    Inherits IntegrationSuite.CRM_crm99.Response
End Class

''' <summary>
''' Memberless reply for list removal.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RemoveMemberListResponse
    Inherits IntegrationSuite.CRM_crm99.Response
End Class

''' <summary>
''' Memberless reply, distinct from the campaign activity variant below only by type name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RemoveItemCampaignResponse
    Inherits IntegrationSuite.CRM_crm99.Response
End Class

''' <summary>
''' Memberless reply; its only difference from the class above is its name and so the element it
''' matches.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RemoveItemCampaignActivityResponse
    Inherits IntegrationSuite.CRM_crm99.Response
End Class

''' <summary>
''' Memberless reply; any outcome data would have to come from the Response base.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RemoveBinaryDataAnnotationResponse
    Inherits IntegrationSuite.CRM_crm99.Response
End Class

''' <summary>
''' Reply carrying a flat array of time blocks for one schedule query.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class QueryScheduleResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    ''' <summary>
    ''' A null array means no TimeInfos element was present, while a zero-length array means the
    ''' element was present but empty. Loops over it should guard for Nothing.
    ''' </summary>
    Private timeInfosField() As TimeInfo
    
    Public Property TimeInfos() As TimeInfo()
        Get
            Return Me.timeInfosField
        End Get
        Set
            Me.timeInfosField = value
        End Set
    End Property
End Class

''' <summary>
''' One block of time in a schedule, placed in the scheduling namespace rather than the web services
''' or core types namespaces. Its fields are independent: nothing ties End to Start or TimeCode to
''' SubCode.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Scheduling"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class TimeInfo
    
    ''' <summary>
    ''' Start and End are reference-typed, default to Nothing, and are never checked against each
    ''' other, so an End earlier than Start is stored as given.
    ''' </summary>
    Private startField As CrmDateTime
    
    Private endField As CrmDateTime
    
    Private timeCodeField As TimeCode
    
    Private subCodeField As SubCode
    
    ''' <summary>
    ''' Both identifiers are value types holding Guid.Empty when unset, and both are always written
    ''' out.
    ''' </summary>
    Private sourceIdField As System.Guid
    
    Private calendarIdField As System.Guid
    
    ''' <summary>
    ''' Stored as a raw integer; no mapping to named values happens here.
    ''' </summary>
    Private sourceTypeCodeField As Integer
    
    ''' <summary>
    ''' Defaults to False, so a block whose XML lacks this element reads as a non-activity.
    ''' </summary>
    Private isActivityField As Boolean
    
    ''' <summary>
    ''' Raw integer code. It is kept and written even when IsActivity is False.
    ''' </summary>
    Private activityStatusCodeField As Integer
    
    ''' <summary>
    ''' Double defaulting to 0, written out whether or not it was ever set.
    ''' </summary>
    Private effortField As Double
    
    ''' <summary>
    ''' The only string field; it defaults to Nothing and is then omitted on write.
    ''' </summary>
    Private displayTextField As String
    
    Public Property Start() As CrmDateTime
        Get
            Return Me.startField
        End Get
        Set
            Me.startField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets escape the End keyword so it can be a property name. The XML element is still
    ''' named End.
    ''' </summary>
    Public Property [End]() As CrmDateTime
        Get
            Return Me.endField
        End Get
        Set
            Me.endField = value
        End Set
    End Property
    
    Public Property TimeCode() As TimeCode
        Get
            Return Me.timeCodeField
        End Get
        Set
            Me.timeCodeField = value
        End Set
    End Property
    
    Public Property SubCode() As SubCode
        Get
            Return Me.subCodeField
        End Get
        Set
            Me.subCodeField = value
        End Set
    End Property
    
    Public Property SourceId() As System.Guid
        Get
            Return Me.sourceIdField
        End Get
        Set
            Me.sourceIdField = value
        End Set
    End Property
    
    Public Property CalendarId() As System.Guid
        Get
            Return Me.calendarIdField
        End Get
        Set
            Me.calendarIdField = value
        End Set
    End Property
    
    Public Property SourceTypeCode() As Integer
        Get
            Return Me.sourceTypeCodeField
        End Get
        Set
            Me.sourceTypeCodeField = value
        End Set
    End Property
    
    Public Property IsActivity() As Boolean
        Get
            Return Me.isActivityField
        End Get
        Set
            Me.isActivityField = value
        End Set
    End Property
    
    Public Property ActivityStatusCode() As Integer
        Get
            Return Me.activityStatusCodeField
        End Get
        Set
            Me.activityStatusCodeField = value
        End Set
    End Property
    
    Public Property Effort() As Double
        Get
            Return Me.effortField
        End Get
        Set
            Me.effortField = value
        End Set
    End Property
    
    Public Property DisplayText() As String
        Get
            Return Me.displayTextField
        End Get
        Set
            Me.displayTextField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply that groups time blocks per schedule, one inner array for each schedule requested.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class QueryMultipleSchedulesResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    ''' <summary>
    ''' Jagged array: the outer index selects a schedule and the inner array holds that schedule's
    ''' blocks. Inner arrays may differ in length or be Nothing.
    ''' </summary>
    Private timeInfosField()() As TimeInfo
    
    ''' <summary>
    ''' The first item attribute names each inner array's wrapper ArrayOfTimeInfo. The NestingLevel
    ''' 1 attribute leaves the items inside at their default TimeInfo name. For example, two
    ''' schedules with three and one blocks produce a TimeInfos element holding two ArrayOfTimeInfo
    ''' children, which contain three and one TimeInfo elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ArrayOfTimeInfo"),  _
     System.Xml.Serialization.XmlArrayItemAttribute(NestingLevel:=1)>  _
    Public Property TimeInfos() As TimeInfo()()
        Get
            Return Me.timeInfosField
        End Get
        Set
            Me.timeInfosField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply carrying a single string result.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class QueryExpressionToFetchXmlResponse
    Inherits IntegrationSuite.CRM_crm99.Response
    
    Private fetchXmlField As String
    
    ''' <summary>
    ''' The string is stored unparsed. When written, XmlSerializer escapes any markup characters it
    ''' contains as element text rather than embedding them as child elements.
    ''' </summary>
    Public Property FetchXml() As String
        Get
            Return Me.fetchXmlField
        End Get
        Set
            Me.fetchXmlField = value
        End Set
    End Property
End Class

''' <summary>
''' Memberless reply; callers can rely only on what the Response base exposes.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PublishXmlResponse
    Inherits IntegrationSuite.CRM_crm99.Response
End Class

''' <summary>
''' Memberless reply, the last of the shapes here. Like the others, its name alone decides which
''' response element it binds to.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class MergeResponse
    Inherits IntegrationSuite.CRM_crm99.Response
End Class
