' Defines serializable request classes that each derive from Request and carry one operation's
' arguments as private fields behind plain get/set properties. A caller creates an instance, sets
' the properties it needs, and can pass it wherever a Request is expected. The XmlSerializer
' attributes on each class and property decide how an instance is written to and read from XML. No
' accessor validates, copies or links values, so any rule about required or matching arguments is
' left to the caller and to whatever consumes the request.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RetrieveRolePrivilegesRoleRequest
    Inherits Request
    
    ''' <summary>
    ''' Guid is a value type and can never be Nothing, so a RoleId the caller never set cannot be
    ''' told apart from one set to the default Guid.
    ''' </summary>
    Private roleIdField As System.Guid
    
    ''' <summary>
    ''' XmlSerializer reads and writes the field only through this property, so any logic added to
    ''' the getter or setter would also run on every serialization and deserialization.
    ''' </summary>
    Public Property RoleId() As System.Guid
        Get
            ' Returns the stored value unchanged; there is no lazy default or lookup.
            Return Me.roleIdField
        End Get
        Set
            Me.roleIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RetrieveRequest
    Inherits Request
    
    ''' <summary>
    ''' Reference field that stays Nothing until assigned, and XmlSerializer leaves a Nothing member
    ''' out of the XML instead of writing an empty element.
    ''' </summary>
    Private targetField As TargetRetrieve
    
    ''' <summary>
    ''' Typed as the base class ColumnSetBase, so any subclass can be stored here, but writing a
    ''' subclass the serializer was not told about fails with InvalidOperationException.
    ''' </summary>
    Private columnSetField As ColumnSetBase
    
    ''' <summary>
    ''' A Boolean cannot express "not set", so leaving this alone has the same effect as setting it
    ''' to False.
    ''' </summary>
    Private returnDynamicEntitiesField As Boolean
    
    ''' <summary>
    ''' The getter hands back the same object the caller stored, so changes made to that object
    ''' after assignment still show up in this request.
    ''' </summary>
    Public Property Target() As TargetRetrieve
        Get
            Return Me.targetField
        End Get
        Set
            ' There is no null check, so assigning Nothing clears the target and removes it from
            ' the serialized request.
            Me.targetField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as a separate element beside Target; nothing in this class ties the column set to the
    ''' target or checks one against the other.
    ''' </summary>
    Public Property ColumnSet() As ColumnSetBase
        Get
            Return Me.columnSetField
        End Get
        Set
            Me.columnSetField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAttributeAttribute writes this flag as an attribute on the request's own element instead
    ''' of as a child element, and removing it would change the XML shape of every request that
    ''' carries the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ReturnDynamicEntities() As Boolean
        Get
            Return Me.returnDynamicEntitiesField
        End Get
        Set
            Me.returnDynamicEntitiesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RetrievePrivilegeSetRequest
    Inherits Request
    
    ''' <summary>
    ''' This flag is the only member the class adds to Request, so an instance differs from its base
    ''' only by this one attribute value.
    ''' </summary>
    Private returnDynamicEntitiesField As Boolean
    
    ''' <summary>
    ''' Uses the same attribute mapping as the other ReturnDynamicEntities properties in this file,
    ''' so the XML attribute name comes from the property name.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ReturnDynamicEntities() As Boolean
        Get
            Return Me.returnDynamicEntitiesField
        End Get
        Set
            Me.returnDynamicEntitiesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RetrievePrincipalAccessRequest
    Inherits Request
    
    ''' <summary>
    ''' Holds a TargetOwned reference and starts as Nothing; the class never creates one itself.
    ''' </summary>
    Private targetField As TargetOwned
    
    ''' <summary>
    ''' Kept independent of Target: each has its own setter, and neither setter reads or checks the
    ''' other.
    ''' </summary>
    Private principalField As SecurityPrincipal
    
    ''' <summary>
    ''' Returns the caller's object by reference, so the request and the caller share one
    ''' TargetOwned instance.
    ''' </summary>
    Public Property Target() As TargetOwned
        Get
            Return Me.targetField
        End Get
        Set
            Me.targetField = value
        End Set
    End Property
    
    ''' <summary>
    ''' If this stays Nothing, the element is omitted from the XML rather than sent empty.
    ''' </summary>
    Public Property Principal() As SecurityPrincipal
        Get
            Return Me.principalField
        End Get
        Set
            Me.principalField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RetrieveParentGroupsResourceGroupRequest
    Inherits Request
    
    ''' <summary>
    ''' Identifier field with no validation; any Guid, including a repeated or unrelated one, is
    ''' stored as given.
    ''' </summary>
    Private resourceGroupIdField As System.Guid
    
    ''' <summary>
    ''' The declared type is QueryBase, so any derived query object fits, subject to the serializer
    ''' knowing that derived type.
    ''' </summary>
    Private queryField As QueryBase
    
    Private returnDynamicEntitiesField As Boolean
    
    ''' <summary>
    ''' A plain pass-through, so the value read back is exactly the value last assigned.
    ''' </summary>
    Public Property ResourceGroupId() As System.Guid
        Get
            Return Me.resourceGroupIdField
        End Get
        Set
            Me.resourceGroupIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting Query to Nothing drops it from the XML; the ResourceGroupId element is still written
    ''' because a Guid can never be Nothing.
    ''' </summary>
    Public Property Query() As QueryBase
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same attribute mapping as elsewhere: the value goes onto the request element instead of into
    ''' a child element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ReturnDynamicEntities() As Boolean
        Get
            Return Me.returnDynamicEntitiesField
        End Get
        Set
            Me.returnDynamicEntitiesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RetrieveMultipleRequest
    Inherits Request
    
    ''' <summary>
    ''' The query object and the flag are this class's only members, so everything that narrows the
    ''' request has to travel inside the QueryBase instance.
    ''' </summary>
    Private queryField As QueryBase
    
    Private returnDynamicEntitiesField As Boolean
    
    ''' <summary>
    ''' The getter returns the caller's query object itself, so editing that object after assignment
    ''' changes what this request serializes.
    ''' </summary>
    Public Property Query() As QueryBase
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an XML attribute, while Query above is serialized as a child element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ReturnDynamicEntities() As Boolean
        Get
            Return Me.returnDynamicEntitiesField
        End Get
        Set
            Me.returnDynamicEntitiesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RetrieveMembersTeamRequest
    Inherits Request
    
    ''' <summary>
    ''' Unlike the reference fields here, this Guid has no Nothing state, so it is always present
    ''' with some value.
    ''' </summary>
    Private entityIdField As System.Guid
    
    ''' <summary>
    ''' Named MemberColumnSet rather than ColumnSet, and XmlSerializer uses the property name as the
    ''' element name, so renaming the property would rename the XML element.
    ''' </summary>
    Private memberColumnSetField As ColumnSetBase
    
    Private returnDynamicEntitiesField As Boolean
    
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' There is no check that a column set is supplied; Nothing simply leaves the element out.
    ''' </summary>
    Public Property MemberColumnSet() As ColumnSetBase
        Get
            Return Me.memberColumnSetField
        End Get
        Set
            Me.memberColumnSetField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The only member written as an attribute; EntityId and MemberColumnSet are written as
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ReturnDynamicEntities() As Boolean
        Get
            Return Me.returnDynamicEntitiesField
        End Get
        Set
            Me.returnDynamicEntitiesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RetrieveLicenseCountRequest
    Inherits Request
    
    ''' <summary>
    ''' Carries a single Guid, so the whole request body is just this identifier plus whatever
    ''' Request contributes.
    ''' </summary>
    Private organizationIdField As System.Guid
    
    ''' <summary>
    ''' Plain accessor with no caching; every read returns the current field value.
    ''' </summary>
    Public Property OrganizationId() As System.Guid
        Get
            Return Me.organizationIdField
        End Get
        Set
            Me.organizationIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RetrieveDeploymentLicenseTypeRequest
    Inherits Request
    
    ''' <summary>
    ''' Has the same shape as RetrieveLicenseCountRequest, but XmlTypeAttribute gives no TypeName,
    ''' so the XML type name is taken from the class name and the two stay distinguishable.
    ''' </summary>
    Private organizationIdField As System.Guid
    
    Public Property OrganizationId() As System.Guid
        Get
            Return Me.organizationIdField
        End Get
        Set
            Me.organizationIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RetrieveDeploymentLicensesRequest
    Inherits Request
    
    ''' <summary>
    ''' Same OrganizationId field as the two preceding classes, paired here with the
    ''' ReturnDynamicEntities flag.
    ''' </summary>
    Private organizationIdField As System.Guid
    
    Private returnDynamicEntitiesField As Boolean
    
    Public Property OrganizationId() As System.Guid
        Get
            Return Me.organizationIdField
        End Get
        Set
            Me.organizationIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAttributeAttribute makes this an attribute, while OrganizationId above is serialized as
    ''' an element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ReturnDynamicEntities() As Boolean
        Get
            Return Me.returnDynamicEntitiesField
        End Get
        Set
            Me.returnDynamicEntitiesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RetrieveByResourcesServiceRequest
    Inherits Request
    
    ''' <summary>
    ''' Stored as an array reference, so the request and the caller share one array, and editing an
    ''' element later changes what gets sent.
    ''' </summary>
    Private resourceIdsField() As System.Guid
    
    ''' <summary>
    ''' The query travels alongside the resource identifiers; nothing here checks that the two are
    ''' consistent.
    ''' </summary>
    Private queryField As QueryBase
    
    Private returnDynamicEntitiesField As Boolean
    
    ''' <summary>
    ''' No defensive copy is made. For example, if a caller assigns an array of two Guids and then
    ''' sets index 1 to another Guid, the getter returns the modified array. Nothing removes
    ''' duplicates either, so a Guid listed twice is carried twice.
    ''' </summary>
    Public Property ResourceIds() As System.Guid()
        Get
            Return Me.resourceIdsField
        End Get
        Set
            ' Assigning Nothing removes the element from the XML. An empty array still produces an
            ' element, just with no items inside it.
            Me.resourceIdsField = value
        End Set
    End Property
    
    Public Property Query() As QueryBase
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Mapped to an XML attribute, unlike the array and the query, which are mapped to elements.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ReturnDynamicEntities() As Boolean
        Get
            Return Me.returnDynamicEntitiesField
        End Get
        Set
            Me.returnDynamicEntitiesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RetrieveByResourceResourceGroupRequest
    Inherits Request
    
    ''' <summary>
    ''' A single resource identifier, unlike RetrieveByResourcesServiceRequest, which carries an
    ''' array of them.
    ''' </summary>
    Private resourceIdField As System.Guid
    
    ''' <summary>
    ''' Held by reference and may be any QueryBase subclass the serializer knows about.
    ''' </summary>
    Private queryField As QueryBase
    
    Private returnDynamicEntitiesField As Boolean
    
    ''' <summary>
    ''' Accepts any Guid without validation; the default value is accepted as well.
    ''' </summary>
    Public Property ResourceId() As System.Guid
        Get
            Return Me.resourceIdField
        End Get
        Set
            Me.resourceIdField = value
        End Set
    End Property
    
    Public Property Query() As QueryBase
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an attribute on the request element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ReturnDynamicEntities() As Boolean
        Get
            Return Me.returnDynamicEntitiesField
        End Get
        Set
            Me.returnDynamicEntitiesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RetrieveByObjectWFProcessRequest
    Inherits Request
    
    ''' <summary>
    ''' First declared member of this class; the query is an element and is omitted while it is
    ''' Nothing.
    ''' </summary>
    Private queryField As QueryBase
    
    ''' <summary>
    ''' Holds a Moniker reference that starts as Nothing; this class never fills it in itself.
    ''' </summary>
    Private entityMonikerField As Moniker
    
    ''' <summary>
    ''' A plain Integer with no range or enum check, so 0, negative numbers and any other value are
    ''' stored and sent as they are.
    ''' </summary>
    Private processTypeField As Integer
    
    Private returnDynamicEntitiesField As Boolean
    
    Public Property Query() As QueryBase
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the stored Moniker by reference, so the caller and the request share one object.
    ''' </summary>
    Public Property EntityMoniker() As Moniker
        Get
            Return Me.entityMonikerField
        End Get
        Set
            Me.entityMonikerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' If the caller never sets ProcessType it stays 0, which cannot be told apart from an explicit
    ''' 0.
    ''' </summary>
    Public Property ProcessType() As Integer
        Get
            Return Me.processTypeField
        End Get
        Set
            Me.processTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The only attribute-mapped member here; Query, EntityMoniker and ProcessType are all written
    ''' as elements.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ReturnDynamicEntities() As Boolean
        Get
            Return Me.returnDynamicEntitiesField
        End Get
        Set
            Me.returnDynamicEntitiesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RetrieveByGroupResourceRequest
    Inherits Request
    
    ''' <summary>
    ''' Group identifier held as a value type, so it is always present in the object.
    ''' </summary>
    Private resourceGroupIdField As System.Guid
    
    ''' <summary>
    ''' Optional in the sense that Nothing is allowed and simply omits the element; whether the
    ''' operation accepts that is outside this class.
    ''' </summary>
    Private queryField As QueryBase
    
    Private returnDynamicEntitiesField As Boolean
    
    ''' <summary>
    ''' Plain accessor; there is no lookup of the group and no existence check.
    ''' </summary>
    Public Property ResourceGroupId() As System.Guid
        Get
            Return Me.resourceGroupIdField
        End Get
        Set
            Me.resourceGroupIdField = value
        End Set
    End Property
    
    Public Property Query() As QueryBase
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an XML attribute on the request element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ReturnDynamicEntities() As Boolean
        Get
            Return Me.returnDynamicEntitiesField
        End Get
        Set
            Me.returnDynamicEntitiesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RetrieveBusinessHierarchyBusinessUnitRequest
    Inherits Request
    
    ''' <summary>
    ''' The entity identifier is a Guid value, while the column set beside it is a nullable
    ''' reference.
    ''' </summary>
    Private entityIdField As System.Guid
    
    ''' <summary>
    ''' Declared as the base type ColumnSetBase, so any derived column set can be assigned, provided
    ''' the serializer knows its type.
    ''' </summary>
    Private columnSetField As ColumnSetBase
    
    Private returnDynamicEntitiesField As Boolean
    
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter stores the reference directly, so later changes the caller makes to the same
    ''' object are carried along.
    ''' </summary>
    Public Property ColumnSet() As ColumnSetBase
        Get
            Return Me.columnSetField
        End Get
        Set
            Me.columnSetField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Marked as an attribute, unlike EntityId and ColumnSet.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ReturnDynamicEntities() As Boolean
        Get
            Return Me.returnDynamicEntitiesField
        End Get
        Set
            Me.returnDynamicEntitiesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RetrieveAllChildUsersSystemUserRequest
    Inherits Request
    
    ''' <summary>
    ''' Has the same field layout as RetrieveBusinessHierarchyBusinessUnitRequest, but
    ''' XmlTypeAttribute without a TypeName takes the type name from the class name, so the two
    ''' serialize under different type names.
    ''' </summary>
    Private entityIdField As System.Guid
    
    ''' <summary>
    ''' Nothing is allowed here and omits the element.
    ''' </summary>
    Private columnSetField As ColumnSetBase
    
    Private returnDynamicEntitiesField As Boolean
    
    ''' <summary>
    ''' No validation happens on assignment.
    ''' </summary>
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
        End Set
    End Property
    
    Public Property ColumnSet() As ColumnSetBase
        Get
            Return Me.columnSetField
        End Get
        Set
            Me.columnSetField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an attribute; it defaults to False like every Boolean field.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ReturnDynamicEntities() As Boolean
        Get
            Return Me.returnDynamicEntitiesField
        End Get
        Set
            Me.returnDynamicEntitiesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RescheduleRequest
    Inherits Request
    
    ''' <summary>
    ''' The class's only member; a Nothing target means the request element carries no Target child.
    ''' </summary>
    Private targetField As TargetSchedule
    
    ''' <summary>
    ''' Returns the caller's TargetSchedule by reference, with no copy made.
    ''' </summary>
    Public Property Target() As TargetSchedule
        Get
            Return Me.targetField
        End Get
        Set
            Me.targetField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class ReplacePrivilegesRoleRequest
    Inherits Request
    
    ''' <summary>
    ''' The role identifier is a value type and is present even if never set.
    ''' </summary>
    Private roleIdField As System.Guid
    
    ''' <summary>
    ''' The array of RolePrivilege references is kept exactly as assigned; nothing here orders its
    ''' entries, removes duplicates or checks them.
    ''' </summary>
    Private privilegesField() As RolePrivilege
    
    Public Property RoleId() As System.Guid
        Get
            Return Me.roleIdField
        End Get
        Set
            Me.roleIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns the live array, so editing it after assignment changes this request.
    ''' </summary>
    Public Property Privileges() As RolePrivilege()
        Get
            Return Me.privilegesField
        End Get
        Set
            Me.privilegesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RenewContractRequest
    Inherits Request
    
    ''' <summary>
    ''' Contract identifier stored as a Guid value with no existence check.
    ''' </summary>
    Private contractIdField As System.Guid
    
    ''' <summary>
    ''' An unchecked Integer that defaults to 0 when never set; any value, including a negative one,
    ''' is stored and sent.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' A second Boolean, but because it has no XmlAttributeAttribute it is serialized as a child
    ''' element. ReturnDynamicEntities below is serialized as an attribute, so the class emits one
    ''' flag in each form.
    ''' </summary>
    Private includeCanceledLinesField As Boolean
    
    Private returnDynamicEntitiesField As Boolean
    
    ''' <summary>
    ''' Plain accessor with no validation.
    ''' </summary>
    Public Property ContractId() As System.Guid
        Get
            Return Me.contractIdField
        End Get
        Set
            Me.contractIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' There is no mapping to named values here; the number passes through as is.
    ''' </summary>
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Boolean, so unset and False are the same value.
    ''' </summary>
    Public Property IncludeCanceledLines() As Boolean
        Get
            Return Me.includeCanceledLinesField
        End Get
        Set
            Me.includeCanceledLinesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This attribute mapping is what separates this flag from IncludeCanceledLines in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ReturnDynamicEntities() As Boolean
        Get
            Return Me.returnDynamicEntitiesField
        End Get
        Set
            Me.returnDynamicEntitiesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RemoveUserRolesRoleRequest
    Inherits Request
    
    ''' <summary>
    ''' A single user identifier paired with the list of role identifiers below; nothing here links
    ''' or validates the two.
    ''' </summary>
    Private userIdField As System.Guid
    
    ''' <summary>
    ''' Stored as an array reference and shared with the caller.
    ''' </summary>
    Private roleIdsField() As System.Guid
    
    Public Property UserId() As System.Guid
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Duplicate Guids are kept, and Nothing omits the element while an empty array still writes
    ''' one.
    ''' </summary>
    Public Property RoleIds() As System.Guid()
        Get
            Return Me.roleIdsField
        End Get
        Set
            Me.roleIdsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RemoveSubstituteProductRequest
    Inherits Request
    
    ''' <summary>
    ''' Both identifiers in this class are Guid values, and nothing stops ProductId and SubstituteId
    ''' from being equal.
    ''' </summary>
    Private productIdField As System.Guid
    
    Private substituteIdField As System.Guid
    
    ''' <summary>
    ''' Plain accessor with no validation.
    ''' </summary>
    Public Property ProductId() As System.Guid
        Get
            Return Me.productIdField
        End Get
        Set
            Me.productIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of ProductId; setting one never changes the other.
    ''' </summary>
    Public Property SubstituteId() As System.Guid
        Get
            Return Me.substituteIdField
        End Get
        Set
            Me.substituteIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RemoveRelatedRequest
    Inherits Request
    
    ''' <summary>
    ''' Holds a TargetRelated reference and is the class's only member, so a request with Nothing
    ''' here carries no target element.
    ''' </summary>
    Private targetField As TargetRelated
    
    ''' <summary>
    ''' Returns the stored reference directly.
    ''' </summary>
    Public Property Target() As TargetRelated
        Get
            Return Me.targetField
        End Get
        Set
            Me.targetField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RemoveProductFromKitRequest
    Inherits Request
    
    ''' <summary>
    ''' Kit and product identifiers are both Guid values and are not compared with each other.
    ''' </summary>
    Private kitIdField As System.Guid
    
    Private productIdField As System.Guid
    
    Public Property KitId() As System.Guid
        Get
            Return Me.kitIdField
        End Get
        Set
            Me.kitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Accepts any Guid, including the same value as KitId.
    ''' </summary>
    Public Property ProductId() As System.Guid
        Get
            Return Me.productIdField
        End Get
        Set
            Me.productIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RemovePrivilegeRoleRequest
    Inherits Request
    
    ''' <summary>
    ''' Role and privilege identifiers are stored independently and are never cross-checked.
    ''' </summary>
    Private roleIdField As System.Guid
    
    Private privilegeIdField As System.Guid
    
    Public Property RoleId() As System.Guid
        Get
            Return Me.roleIdField
        End Get
        Set
            Me.roleIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain accessor; there is no lookup of the privilege.
    ''' </summary>
    Public Property PrivilegeId() As System.Guid
        Get
            Return Me.privilegeIdField
        End Get
        Set
            Me.privilegeIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RemoveMembersTeamRequest
    Inherits Request
    
    ''' <summary>
    ''' A single team identifier, with the member identifiers held as an array below.
    ''' </summary>
    Private teamIdField As System.Guid
    
    ''' <summary>
    ''' Array reference shared with the caller; duplicates and any ordering are kept as given.
    ''' </summary>
    Private memberIdsField() As System.Guid
    
    Public Property TeamId() As System.Guid
        Get
            Return Me.teamIdField
        End Get
        Set
            Me.teamIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns the same array instance that was assigned, so nothing is copied.
    ''' </summary>
    Public Property MemberIds() As System.Guid()
        Get
            Return Me.memberIdsField
        End Get
        Set
            Me.memberIdsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RemoveMemberListRequest
    Inherits Request
    
    ''' <summary>
    ''' List and entity identifiers are separate Guid values, with no check between them.
    ''' </summary>
    Private listIdField As System.Guid
    
    Private entityIdField As System.Guid
    
    Public Property ListId() As System.Guid
        Get
            Return Me.listIdField
        End Get
        Set
            Me.listIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Any Guid is accepted.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RemoveItemCampaignRequest
    Inherits Request
    
    ''' <summary>
    ''' Campaign and entity identifiers are both value types and are therefore always present.
    ''' </summary>
    Private campaignIdField As System.Guid
    
    Private entityIdField As System.Guid
    
    Public Property CampaignId() As System.Guid
        Get
            Return Me.campaignIdField
        End Get
        Set
            Me.campaignIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain accessor with no validation.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RemoveItemCampaignActivityRequest
    Inherits Request
    
    ''' <summary>
    ''' Activity and item identifiers are stored independently of each other.
    ''' </summary>
    Private campaignActivityIdField As System.Guid
    
    Private itemIdField As System.Guid
    
    Public Property CampaignActivityId() As System.Guid
        Get
            Return Me.campaignActivityIdField
        End Get
        Set
            Me.campaignActivityIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Any Guid is accepted, including one equal to CampaignActivityId.
    ''' </summary>
    Public Property ItemId() As System.Guid
        Get
            Return Me.itemIdField
        End Get
        Set
            Me.itemIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RemoveDeploymentLicenseRequest
    Inherits Request
    
    ''' <summary>
    ''' The organization identifier is the only value-type member; LicenseKey beside it is a
    ''' reference that can be Nothing.
    ''' </summary>
    Private organizationIdField As System.Guid
    
    ''' <summary>
    ''' The string is stored exactly as assigned, with no trimming, case change or format check;
    ''' Nothing leaves the element out.
    ''' </summary>
    Private licenseKeyField As String
    
    Public Property OrganizationId() As System.Guid
        Get
            Return Me.organizationIdField
        End Get
        Set
            Me.organizationIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the stored string unchanged.
    ''' </summary>
    Public Property LicenseKey() As String
        Get
            Return Me.licenseKeyField
        End Get
        Set
            Me.licenseKeyField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RemoveBinaryDataSalesLiteratureItemRequest
    Inherits Request
    
    ''' <summary>
    ''' A single Guid, so this request carries nothing else beyond what Request adds.
    ''' </summary>
    Private salesLiteratureItemIdField As System.Guid
    
    Public Property SalesLiteratureItemId() As System.Guid
        Get
            Return Me.salesLiteratureItemIdField
        End Get
        Set
            Me.salesLiteratureItemIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RemoveBinaryDataAnnotationRequest
    Inherits Request
    
    ''' <summary>
    ''' Has the same single-Guid shape as the previous class, but a distinct class name and
    ''' therefore a distinct XML type name.
    ''' </summary>
    Private annotationIdField As System.Guid
    
    Public Property AnnotationId() As System.Guid
        Get
            Return Me.annotationIdField
        End Get
        Set
            Me.annotationIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class RemoveBinaryDataActivityMimeAttachmentRequest
    Inherits Request
    
    ''' <summary>
    ''' A single identifier field with no validation on set.
    ''' </summary>
    Private activityMimeAttachmentIdField As System.Guid
    
    Public Property ActivityMimeAttachmentId() As System.Guid
        Get
            Return Me.activityMimeAttachmentIdField
        End Get
        Set
            Me.activityMimeAttachmentIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class ReassignObjectsSystemUserRequest
    Inherits Request
    
    ''' <summary>
    ''' User identifier stored as a Guid value.
    ''' </summary>
    Private userIdField As System.Guid
    
    ''' <summary>
    ''' A SecurityPrincipal reference that starts as Nothing and is omitted from the XML until it is
    ''' assigned.
    ''' </summary>
    Private reassignPrincipalField As SecurityPrincipal
    
    Public Property UserId() As System.Guid
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shared by reference with the caller; no copy is taken.
    ''' </summary>
    Public Property ReassignPrincipal() As SecurityPrincipal
        Get
            Return Me.reassignPrincipalField
        End Get
        Set
            Me.reassignPrincipalField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class QueryScheduleRequest
    Inherits Request
    
    ''' <summary>
    ''' Resource identifier for the schedule query, stored without validation.
    ''' </summary>
    Private resourceIdField As System.Guid
    
    ''' <summary>
    ''' Start and End are independent references, and nothing checks that Start comes before End;
    ''' either one may be Nothing.
    ''' </summary>
    Private startField As CrmDateTime
    
    Private endField As CrmDateTime
    
    ''' <summary>
    ''' The TimeCode array is held by reference and kept as given, including duplicates.
    ''' </summary>
    Private timeCodesField() As TimeCode
    
    Public Property ResourceId() As System.Guid
        Get
            Return Me.resourceIdField
        End Get
        Set
            Me.resourceIdField = value
        End Set
    End Property
    
    Public Property Start() As CrmDateTime
        Get
            Return Me.startField
        End Get
        Set
            Me.startField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets are needed because End is a Visual Basic keyword, and XmlSerializer still takes
    ''' the element name End from the property name.
    ''' </summary>
    Public Property [End]() As CrmDateTime
        Get
            Return Me.endField
        End Get
        Set
            Me.endField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns the live array, so edits the caller makes after assignment change this
    ''' request.
    ''' </summary>
    Public Property TimeCodes() As TimeCode()
        Get
            Return Me.timeCodesField
        End Get
        Set
            Me.timeCodesField = value
        End Set
    End Property
End Class
