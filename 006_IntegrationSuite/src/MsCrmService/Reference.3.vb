' Defines data-only message types that XmlSerializer maps to and from XML: each response class
' derives from Response and carries the values one service operation returns, while
' PrincipalAccess, SecurityPrincipal and TimeInfo are nested value holders referenced by those
' responses. Every member is a private field behind a get/set property with no validation, so
' whatever the serializer reads or a caller assigns is stored as is, including Nothing and empty
' arrays. The serializer creates each instance through the implicit parameterless constructor,
' then sets each public property from the matching element. Classes with no members still matter,
' because their class name is the XML type name the serializer matches. No state is shared between
' instances and no call order is required.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MsCrmService

    ''' <summary>
    ''' Its one payload is a BusinessEntityCollection. With no constructor, the backing field starts
    ''' as Nothing and stays so until the serializer finds a matching element or a caller assigns
    ''' it, so readers should test for Nothing before enumerating.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveSubGroupsResourceGroupResponse
        Inherits Response

        Private businessEntityCollectionField As BusinessEntityCollection

        ''' <summary>
        ''' The property name is also the XML element name the serializer reads and writes. Renaming
        ''' it, here or in any sibling class, would make incoming elements with the old name be
        ''' skipped and leave the property Nothing.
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
    ''' Returns its result as a PrincipalAccess array. With no array attributes, the serializer
    ''' wraps the entries in one PrincipalAccesses element holding one PrincipalAccess element per
    ''' entry.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveSharedPrincipalsAndAccessResponse
        Inherits Response

        ''' <summary>
        ''' An empty wrapper element deserializes to a zero-length array, while a missing element
        ''' leaves this field Nothing, so consumers must handle both cases before looping.
        ''' </summary>
        Private principalAccessesField() As PrincipalAccess

        Public Property PrincipalAccesses() As PrincipalAccess()
            Get
                Return Me.principalAccessesField
            End Get
            Set
                ' Stores the caller's array reference itself, so later writes to that array's
                ' elements through another variable are also visible through this property.
                Me.principalAccessesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs one SecurityPrincipal with an AccessRights value. Unlike the response classes, it has
    ''' no base class, and its XML type is declared under the CoreTypes schema namespace rather than
    ''' the WebServices one the responses use.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes")>  _
    Public Class PrincipalAccess

        ''' <summary>
        ''' This is a reference type, so a PrincipalAccess built without setting Principal carries
        ''' Nothing here, and the serializer omits the element.
        ''' </summary>
        Private principalField As SecurityPrincipal

        Private accessMaskField As AccessRights

        Public Property Principal() As SecurityPrincipal
            Get
                Return Me.principalField
            End Get
            Set
                Me.principalField = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same AccessRights type as RetrievePrincipalAccessResponse.AccessRights, so a
        ''' value read from one can be assigned to the other without conversion.
        ''' </summary>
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
    ''' Identifies a principal by a Guid id and a SecurityPrincipalType, and is the type held by
    ''' PrincipalAccess.Principal.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes")>  _
    Public Class SecurityPrincipal

        ''' <summary>
        ''' Guid is a structure, so an unset id reads as Guid.Empty rather than Nothing and is still
        ''' written out. Guid.Empty therefore cannot be told apart from an id that was never
        ''' assigned.
        ''' </summary>
        Private principalIdField As System.Guid

        Private typeField As SecurityPrincipalType

        Public Property PrincipalId() As System.Guid
            Get
                Return Me.principalIdField
            End Get
            Set
                Me.principalIdField = value
            End Set
        End Property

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
    ''' Carries the privileges as a RolePrivilege array. As with the other array-valued responses
    ''' here, a Nothing value and a zero-length array arrive in different XML forms, and both must
    ''' be handled.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveRolePrivilegesRoleResponse
        Inherits Response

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
    ''' Holds a single BusinessEntity instead of a collection. When no entity element is present,
    ''' the property stays Nothing rather than holding an empty entity.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveResponse
        Inherits Response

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
    ''' Same shape as the other BusinessEntityCollection responses in this namespace. Only the class
    ''' name, which is its XML type name, tells them apart, so code reading the collection must know
    ''' which concrete response type it got.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrievePrivilegeSetResponse
        Inherits Response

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
    ''' Returns one AccessRights value directly rather than wrapping it in a PrincipalAccess, so no
    ''' principal travels with it and the caller must keep track of which principal it asked about.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrievePrincipalAccessResponse
        Inherits Response

        Private accessRightsField As AccessRights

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
    ''' Structurally identical to RetrieveSubGroupsResourceGroupResponse. The two differ only in
    ''' class name, so the XML type name alone decides which one the serializer builds.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveParentGroupsResourceGroupResponse
        Inherits Response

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
    ''' Carries a BusinessEntityCollection. A Nothing collection is left out of the written XML,
    ''' which a reader sees as the property never being set.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveMultipleResponse
        Inherits Response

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
    ''' Another single-collection response. Nothing checks the collection's contents, so whatever
    ''' entities the collection type allows are accepted as is.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveMembersTeamResponse
        Inherits Response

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
    ''' Reports two license counts as plain Integers. Nothing ties AvailableCount to
    ''' GrantedLicenseCount or rejects negative numbers, so any pair the XML supplies is kept.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveLicenseCountResponse
        Inherits Response

        ''' <summary>
        ''' Integer fields default to 0 and are always serialized, so a missing element and an
        ''' explicit 0 both read back as 0, and 0 cannot signal an unknown count.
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

    ''' <summary>
    ''' Carries the license type as free text. No enumeration limits the values, so comparisons are
    ''' plain string comparisons, and the value is Nothing when the element is absent.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveDeploymentLicenseTypeResponse
        Inherits Response

        Private licenseTypeField As String

        ''' <summary>
        ''' The property name starts with a lower-case letter, unlike its siblings. Because it is
        ''' also the XML element name, changing its case would change the element the serializer
        ''' expects.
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
    ''' Exposes its collection as Entities, not BusinessEntityCollection, so code that handles
    ''' collection responses generically cannot rely on one property name across all of them.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveDeploymentLicensesResponse
        Inherits Response

        Private entitiesField As BusinessEntityCollection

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
    ''' A single-collection response like those above. An empty collection and a Nothing collection
    ''' are distinct, and the class itself never turns one into the other.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveByResourcesServiceResponse
        Inherits Response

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
    ''' Carries a single collection. Because the class-level DebuggerStepThrough attribute covers
    ''' every accessor, stepping into this property in a debugger passes straight over it.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveByResourceResourceGroupResponse
        Inherits Response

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
    ''' Like RetrieveDeploymentLicensesResponse, it names its collection Entities, so its element is
    ''' Entities rather than BusinessEntityCollection.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveByObjectWFProcessResponse
        Inherits Response

        Private entitiesField As BusinessEntityCollection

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
    ''' Carries one BusinessEntityCollection and nothing else beyond Response. The setter accepts
    ''' any reference, including Nothing, without copying it.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveByGroupResourceResponse
        Inherits Response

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
    ''' Returns its result as one flat BusinessEntityCollection. The class adds no structure of its
    ''' own, so any ordering or grouping lives in the collection's contents.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveBusinessHierarchyBusinessUnitResponse
        Inherits Response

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
    ''' A single-collection response. The collection is read from the element named
    ''' BusinessEntityCollection and is Nothing if that element is missing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveAllChildUsersSystemUserResponse
        Inherits Response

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
    ''' Wraps one ValidationResult, which stays Nothing when the element is absent, so callers
    ''' should test it before reading it.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RescheduleResponse
        Inherits Response

        Private validationResultField As ValidationResult

        Public Property ValidationResult() As ValidationResult
            Get
                Return Me.validationResultField
            End Get
            Set
                Me.validationResultField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Declares no members: the reply carries nothing beyond what Response holds, and the class
    ''' exists so the serializer has an XML type of this name to read into.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ReplacePrivilegesRoleResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' Returns a single BusinessEntity, like RetrieveResponse. The two classes share that shape but
    ''' are separate XML types, so neither can be read as the other.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RenewContractResponse
        Inherits Response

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
    ''' Empty payload. Its value lies only in its type name, which the serializer uses to pick this
    ''' class for the matching reply.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveUserRolesRoleResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' Has no members of its own, so an instance carries only what Response carries.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveSubstituteProductResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' A reply type with no members. Renaming the class would rename its XML type and stop matching
    ''' replies from mapping onto it.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveRelatedResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' Another reply with no payload beyond Response.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveProductFromKitResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' Adds nothing to Response, so no member of this class represents success or failure.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemovePrivilegeRoleResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' Declares no fields, so this class contributes no child elements to its XML form.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveMembersTeamResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' Empty reply type. Creating one needs no setup because there is no state to initialise.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveMemberListResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' Has no additional members and differs from RemoveItemCampaignActivityResponse only in its
    ''' class name.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveItemCampaignResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' Also has no members. Its name is nearly identical to RemoveItemCampaignResponse, so the two
    ''' XML type names must be kept exactly as written.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveItemCampaignActivityResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' Carries no data of its own beyond Response.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveDeploymentLicenseResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' Empty reply. Like the other RemoveBinaryData responses, it defines no members.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveBinaryDataSalesLiteratureItemResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' A reply type with no members, in the same family as the two neighbouring RemoveBinaryData
    ''' classes.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveBinaryDataAnnotationResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' Has no members, so an instance has no state beyond Response.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveBinaryDataActivityMimeAttachmentResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' Empty reply. This class carries no count or list of reassigned objects.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ReassignObjectsSystemUserResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' Returns one TimeInfo array, with each entry written as a TimeInfo element inside a TimeInfos
    ''' wrapper.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class QueryScheduleResponse
        Inherits Response

        ''' <summary>
        ''' A Nothing array and an empty one differ on the wire: the first omits TimeInfos entirely,
        ''' while the second writes an empty TimeInfos element.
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
    ''' Describes one time span with its codes, source and calendar ids, activity state, effort and
    ''' display text. It is mapped under the Scheduling schema namespace and has no base class.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Scheduling")>  _
    Public Class TimeInfo

        ''' <summary>
        ''' Start and End are separate CrmDateTime references with no check between them, so nothing
        ''' here guarantees that Start precedes End or that either is set.
        ''' </summary>
        Private startField As CrmDateTime

        Private endField As CrmDateTime

        Private timeCodeField As TimeCode

        Private subCodeField As SubCode

        ''' <summary>
        ''' SourceId and CalendarId are Guids, so unset ones read as Guid.Empty and are still
        ''' written out.
        ''' </summary>
        Private sourceIdField As System.Guid

        Private calendarIdField As System.Guid

        ''' <summary>
        ''' A bare Integer with no range check, so any value the XML holds is accepted.
        ''' </summary>
        Private sourceTypeCodeField As Integer

        ''' <summary>
        ''' IsActivity and ActivityStatusCode are not linked: ActivityStatusCode keeps its value,
        ''' which defaults to 0, even when IsActivity is False.
        ''' </summary>
        Private isActivityField As Boolean

        Private activityStatusCodeField As Integer

        ''' <summary>
        ''' A Double that defaults to 0.0. This class enforces no unit or bound on it.
        ''' </summary>
        Private effortField As Double

        ''' <summary>
        ''' The only String member of this class. It is Nothing when the element is absent.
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
        ''' The brackets escape the VB keyword End and are not part of the name, so the XML element
        ''' is still End.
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
    ''' Returns a jagged array of TimeInfo arrays. The attributes on the property fix how the two
    ''' levels are named in XML.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class QueryMultipleSchedulesResponse
        Inherits Response

        ''' <summary>
        ''' The outer index picks an inner array. Inner arrays may differ in length, and any of them
        ''' may be Nothing.
        ''' </summary>
        Private timeInfosField()() As TimeInfo

        ''' <summary>
        ''' The first attribute names each outer item ArrayOfTimeInfo, and the second applies to
        ''' nesting level 1, whose items keep the default TimeInfo name. For two inner arrays of 3
        ''' and 1 entries, TimeInfos holds two ArrayOfTimeInfo elements containing 3 and 1 TimeInfo
        ''' elements.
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
    ''' Returns the converted query as one string.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class QueryExpressionToFetchXmlResponse
        Inherits Response

        ''' <summary>
        ''' Although the content is XML text, it is a String, so the serializer escapes its markup
        ''' as character data instead of nesting it as child elements.
        ''' </summary>
        Private fetchXmlField As String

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
    ''' Empty reply. This class returns nothing about what was published.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class PublishXmlResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' Also empty, mirroring PublishXmlResponse under a different XML type name.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class PublishAllXmlResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' Has no members, so the class carries no record of which rights were changed.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ModifyAccessResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' A reply with no members. This class returns no merged entity or id.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class MergeResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' Empty reply type. Its class name must be used exactly as spelled, since it is also the XML
    ''' type name the serializer matches.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class MakeUnvailableToOrganizationTemplateResponse
        Inherits Response
    End Class
End Namespace
