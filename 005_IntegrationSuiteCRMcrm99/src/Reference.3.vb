' Holds the serializable request data that a web service client sends as XML. It has three kinds
' of class: abstract bases that each stand for a choice, concrete subtypes that fill those
' choices, and the query object graph that sits inside them. Each abstract base lists its subtypes
' through XmlInclude. That lets XmlSerializer write and read any listed subtype wherever the base
' type is declared, marking the instance with an xsi:type attribute. The query side forms a tree:
' QueryExpression holds LinkEntity joins and a FilterExpression, and both of those nest
' recursively. Every class has only field-backed properties, so the class shapes, property names
' and member order are the whole wire contract.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Abstract base with no members, so the chosen subtype alone decides what is sent: an email or a
''' DynamicEntity. XmlSerializer only accepts subtypes reachable from declared types. Dropping one
''' of the XmlInclude lines below makes serializing that subtype throw an InvalidOperationException.
''' Any new subtype needs its own XmlInclude here too.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetSendFromTemplateEmail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetSendFromTemplateDynamic))>  _
Public MustInherit Class TargetSendFromTemplate
End Class

''' <summary>
''' Appears in the XML under whatever element declares TargetSendFromTemplate, with xsi:type naming
''' this class and the email content nested inside an Email element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetSendFromTemplateEmail
    Inherits TargetSendFromTemplate
    
    ''' <summary>
    ''' A reference that may stay Nothing. XmlSerializer then leaves the Email element out rather
    ''' than writing an empty one.
    ''' </summary>
    Private emailField As email
    
    ''' <summary>
    ''' The getter hands back the stored object itself, not a copy. Edits the caller makes to the
    ''' returned email show up in this target without calling the setter again.
    ''' </summary>
    Public Property Email() As email
        Get
            Return Me.emailField
        End Get
        Set
            ' No validation happens here; Nothing or any email instance is stored as given.
            Me.emailField = value
        End Set
    End Property
End Class

''' <summary>
''' The other choice for the template target: it carries a DynamicEntity instead of an email. Which
''' payload travels is told apart only by the xsi:type written for this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetSendFromTemplateDynamic
    Inherits TargetSendFromTemplate
    
    ''' <summary>
    ''' When left as Nothing, no Entity element is written, so the receiver sees this subtype with
    ''' an empty body.
    ''' </summary>
    Private entityField As DynamicEntity
    
    Public Property Entity() As DynamicEntity
        Get
            Return Me.entityField
        End Get
        Set
            Me.entityField = value
        End Set
    End Property
End Class

''' <summary>
''' Abstract base for 19 subtypes, each listed by XmlInclude so it can stand in for a
''' TargetRollup-typed member. Eighteen of them carry one Guid and one QueryBase.
''' TargetRollupDynamic adds an entity name string. A subtype missing from this list cannot be
''' serialized through a TargetRollup-typed member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupQuoteByAccount)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupActivityPointerByAccount)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupActivityPointerByContact)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupActivityPointerByOpportunity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupIncidentByContact)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupAnnotationByContact)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupAnnotationByOpportunity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupContractByAccount)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupContractByContact)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupDynamic)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupIncidentByAccount)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupOpportunityByContact)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupAnnotationByAccount)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupQuoteByContact)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupInvoiceByContact)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupOpportunityByAccount)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupInvoiceByAccount)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupSalesOrderByAccount)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupSalesOrderByContact))>  _
Public MustInherit Class [TargetRollup]
End Class

''' <summary>
''' Pairs a contact Guid with a query. The property name ContactId becomes the XML element name, so
''' renaming the property changes what the receiver is sent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupSalesOrderByContact
    Inherits [TargetRollup]
    
    ''' <summary>
    ''' Guid is a value type and can never be Nothing. XmlSerializer therefore always writes a
    ''' ContactId element, even if the property was never assigned, and omission cannot signal "not
    ''' set".
    ''' </summary>
    Private contactIdField As System.Guid
    
    ''' <summary>
    ''' Typed as the abstract QueryBase, so it must hold a QueryExpression or a QueryByAttribute.
    ''' The instance is written with an xsi:type naming which one, and the type name refers to the
    ''' query namespace declared on QueryBase rather than this class's namespace.
    ''' </summary>
    Private queryField As QueryBase
    
    Public Property ContactId() As System.Guid
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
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
End Class

''' <summary>
''' Abstract root of the two query forms. XmlSerializer writes base class members first, so
''' EntityName and ColumnSet always come before the subtype's own elements. For example, a
''' QueryExpression is written in this order: EntityName, ColumnSet, Distinct, PageInfo,
''' LinkEntities, Criteria, Orders.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(QueryExpression)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(QueryByAttribute))>  _
Public MustInherit Class QueryBase
    
    ''' <summary>
    ''' A Nothing EntityName is omitted from the XML, and no check here requires it to be set.
    ''' </summary>
    Private entityNameField As String
    
    ''' <summary>
    ''' Must hold either AllColumns or ColumnSet. The xsi:type on the element is the only thing that
    ''' tells the receiver which column choice was made.
    ''' </summary>
    Private columnSetField As ColumnSetBase
    
    Public Property EntityName() As String
        Get
            Return Me.entityNameField
        End Get
        Set
            Me.entityNameField = value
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
End Class

''' <summary>
''' Abstract choice between AllColumns, which is an empty marker, and ColumnSet, which is an
''' explicit list. The two XmlInclude lines are the full set of forms this serializer accepts here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AllColumns)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ColumnSet))>  _
Public MustInherit Class ColumnSetBase
End Class

''' <summary>
''' The explicit column choice: a list of attribute name strings written in array order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
Public Class ColumnSet
    Inherits ColumnSetBase
    
    ''' <summary>
    ''' The array is stored by reference, so later changes to the caller's array affect what gets
    ''' serialized.
    ''' </summary>
    Private attributesField() As String
    
    ''' <summary>
    ''' Each entry becomes an Attribute element inside an Attributes wrapper. For example, {"name",
    ''' "city"} is written as Attributes containing Attribute "name" and then Attribute "city".
    ''' IsNullable:=false means no entry is written as an xsi:nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Attribute", IsNullable:=false)>  _
    Public Property Attributes() As String()
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
        End Set
    End Property
End Class

''' <summary>
''' Has no members. It serializes as an empty element whose xsi:type alone carries the meaning, so
''' it only conveys anything when assigned through a ColumnSetBase-typed member such as
''' QueryBase.ColumnSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
Public Class AllColumns
    Inherits ColumnSetBase
End Class

''' <summary>
''' The structured query form. Beyond the inherited entity name and columns, it adds a distinct
''' flag, paging, a tree of joins, a root filter and a sort list. All of these are plain storage;
''' how they combine is left to the receiver.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
Public Class QueryExpression
    Inherits QueryBase
    
    ''' <summary>
    ''' A Boolean is always serialized, so an unset Distinct is sent as False rather than left out.
    ''' </summary>
    Private distinctField As Boolean
    
    ''' <summary>
    ''' Left out of the XML when Nothing. PagingInfo itself always writes its two integers once an
    ''' instance is attached.
    ''' </summary>
    Private pageInfoField As PagingInfo
    
    ''' <summary>
    ''' Each LinkEntity can hold its own LinkEntities, so this array is only the first level of a
    ''' join tree.
    ''' </summary>
    Private linkEntitiesField() As LinkEntity
    
    ''' <summary>
    ''' The root of a FilterExpression tree. Nested Filters under it give arbitrary depth.
    ''' </summary>
    Private criteriaField As FilterExpression
    
    ''' <summary>
    ''' Array order is kept as element order in the XML, so the first OrderExpression is the first
    ''' Order element.
    ''' </summary>
    Private ordersField() As OrderExpression
    
    Public Property Distinct() As Boolean
        Get
            Return Me.distinctField
        End Get
        Set
            Me.distinctField = value
        End Set
    End Property
    
    Public Property PageInfo() As PagingInfo
        Get
            Return Me.pageInfoField
        End Get
        Set
            Me.pageInfoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No item name is given, so each entry is written as an element named after its type,
    ''' LinkEntity. IsNullable:=false keeps nil markers out.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property LinkEntities() As LinkEntity()
        Get
            Return Me.linkEntitiesField
        End Get
        Set
            Me.linkEntitiesField = value
        End Set
    End Property
    
    Public Property Criteria() As FilterExpression
        Get
            Return Me.criteriaField
        End Get
        Set
            Me.criteriaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Entries are written as Order elements. For example, two OrderExpression items give an Orders
    ''' wrapper with two Order children in the same sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Order", IsNullable:=false)>  _
    Public Property Orders() As OrderExpression()
        Get
            Return Me.ordersField
        End Get
        Set
            Me.ordersField = value
        End Set
    End Property
End Class

''' <summary>
''' Paging settings used by both QueryExpression and QueryByAttribute. PageNumber and Count are
''' value types and always written, with 0 when unset. PagingCookie is omitted when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
Public Class PagingInfo
    
    ''' <summary>
    ''' No range check is made; zero or negative numbers are stored and sent unchanged.
    ''' </summary>
    Private pageNumberField As Integer
    
    Private countField As Integer
    
    ''' <summary>
    ''' Opaque string carried as is; nothing in this class reads or builds it.
    ''' </summary>
    Private pagingCookieField As String
    
    Public Property PageNumber() As Integer
        Get
            Return Me.pageNumberField
        End Get
        Set
            Me.pageNumberField = value
        End Set
    End Property
    
    Public Property Count() As Integer
        Get
            Return Me.countField
        End Get
        Set
            Me.countField = value
        End Set
    End Property
    
    Public Property PagingCookie() As String
        Get
            Return Me.pagingCookieField
        End Get
        Set
            Me.pagingCookieField = value
        End Set
    End Property
End Class

''' <summary>
''' One join step: four name strings, a JoinOperator, optional criteria and child links. Because
''' LinkEntities nests this same type, a chain of joins is a LinkEntity whose array holds the next
''' one. The graph must be a tree, since XmlSerializer follows every reference and fails on a
''' circular one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
Public Class LinkEntity
    
    Private linkFromAttributeNameField As String
    
    Private linkFromEntityNameField As String
    
    Private linkToEntityNameField As String
    
    Private linkToAttributeNameField As String
    
    ''' <summary>
    ''' JoinOperator is a value type here, so it is always written, even when never assigned.
    ''' </summary>
    Private joinOperatorField As JoinOperator
    
    ''' <summary>
    ''' Uses the same FilterExpression type as the top-level Criteria, so the same nesting of
    ''' conditions and sub-filters is available per join.
    ''' </summary>
    Private linkCriteriaField As FilterExpression
    
    Private linkEntitiesField() As LinkEntity
    
    Public Property LinkFromAttributeName() As String
        Get
            Return Me.linkFromAttributeNameField
        End Get
        Set
            Me.linkFromAttributeNameField = value
        End Set
    End Property
    
    Public Property LinkFromEntityName() As String
        Get
            Return Me.linkFromEntityNameField
        End Get
        Set
            Me.linkFromEntityNameField = value
        End Set
    End Property
    
    Public Property LinkToEntityName() As String
        Get
            Return Me.linkToEntityNameField
        End Get
        Set
            Me.linkToEntityNameField = value
        End Set
    End Property
    
    Public Property LinkToAttributeName() As String
        Get
            Return Me.linkToAttributeNameField
        End Get
        Set
            Me.linkToAttributeNameField = value
        End Set
    End Property
    
    Public Property JoinOperator() As JoinOperator
        Get
            Return Me.joinOperatorField
        End Get
        Set
            Me.joinOperatorField = value
        End Set
    End Property
    
    Public Property LinkCriteria() As FilterExpression
        Get
            Return Me.linkCriteriaField
        End Get
        Set
            Me.linkCriteriaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Child joins are written as LinkEntity elements inside a LinkEntities wrapper, recursively
    ''' for each level.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property LinkEntities() As LinkEntity()
        Get
            Return Me.linkEntitiesField
        End Get
        Set
            Me.linkEntitiesField = value
        End Set
    End Property
End Class

''' <summary>
''' A filter tree node. Conditions are the leaves at this level, Filters are nested nodes, and
''' FilterOperator is the LogicalOperator stored for this node. For example, a node with two
''' conditions and one child filter serializes as a Conditions wrapper with two Condition elements,
''' followed by a Filters wrapper with one Filter element. Cycles between nodes make serialization
''' fail.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
Public Class FilterExpression
    
    ''' <summary>
    ''' Always written, because LogicalOperator is a value type here.
    ''' </summary>
    Private filterOperatorField As LogicalOperator
    
    Private conditionsField() As ConditionExpression
    
    ''' <summary>
    ''' Recursive member. Each child FilterExpression carries its own operator, conditions and
    ''' children.
    ''' </summary>
    Private filtersField() As FilterExpression
    
    Public Property FilterOperator() As LogicalOperator
        Get
            Return Me.filterOperatorField
        End Get
        Set
            Me.filterOperatorField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Condition", IsNullable:=false)>  _
    Public Property Conditions() As ConditionExpression()
        Get
            Return Me.conditionsField
        End Get
        Set
            Me.conditionsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Filter", IsNullable:=false)>  _
    Public Property Filters() As FilterExpression()
        Get
            Return Me.filtersField
        End Get
        Set
            Me.filtersField = value
        End Set
    End Property
End Class

''' <summary>
''' One condition: an attribute name, a ConditionOperator and any number of values. None of these
''' are checked against each other here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
Public Class ConditionExpression
    
    Private attributeNameField As String
    
    Private operatorField As ConditionOperator
    
    Private valuesField() As Object
    
    Public Property AttributeName() As String
        Get
            Return Me.attributeNameField
        End Get
        Set
            Me.attributeNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Operator is a reserved word in Visual Basic, so the brackets are needed to use it as a
    ''' property name. The XML element is still named Operator.
    ''' </summary>
    Public Property [Operator]() As ConditionOperator
        Get
            Return Me.operatorField
        End Get
        Set
            Me.operatorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Items are typed Object, so XmlSerializer marks each Value element with an xsi:type for its
    ''' runtime type. For example, {"x", 5} gives one Value typed xsd:string and one typed xsd:int.
    ''' A runtime type the serializer does not know makes serialization throw.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Value")>  _
    Public Property Values() As Object()
        Get
            Return Me.valuesField
        End Get
        Set
            Me.valuesField = value
        End Set
    End Property
End Class

''' <summary>
''' One sort key, an attribute name plus an OrderType. Several of these in an Orders array give the
''' sort priority by position.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
Public Class OrderExpression
    
    Private attributeNameField As String
    
    ''' <summary>
    ''' OrderType is a value type here, so it is always serialized even when unset.
    ''' </summary>
    Private orderTypeField As OrderType
    
    Public Property AttributeName() As String
        Get
            Return Me.attributeNameField
        End Get
        Set
            Me.attributeNameField = value
        End Set
    End Property
    
    Public Property OrderType() As OrderType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
        End Set
    End Property
End Class

''' <summary>
''' The simpler query form: separate arrays of attribute names and values, plus paging and sorting.
''' Nothing here ties the two arrays' lengths together. For example, Attributes {"a", "b"} and
''' Values {1} are written as two Attribute elements and one Value element in separate wrappers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
Public Class QueryByAttribute
    Inherits QueryBase
    
    ''' <summary>
    ''' Written as Attribute elements, the same item naming ColumnSet uses, so both lists of names
    ''' look alike in the XML.
    ''' </summary>
    Private attributesField() As String
    
    ''' <summary>
    ''' Items are Object, so each Value element gets an xsi:type for its runtime type, as in
    ''' ConditionExpression.Values.
    ''' </summary>
    Private valuesField() As Object
    
    ''' <summary>
    ''' Same PagingInfo type as QueryExpression. Assigning one instance to two queries means both
    ''' see later edits to it.
    ''' </summary>
    Private pageInfoField As PagingInfo
    
    Private ordersField() As OrderExpression
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Attribute", IsNullable:=false)>  _
    Public Property Attributes() As String()
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Value")>  _
    Public Property Values() As Object()
        Get
            Return Me.valuesField
        End Get
        Set
            Me.valuesField = value
        End Set
    End Property
    
    Public Property PageInfo() As PagingInfo
        Get
            Return Me.pageInfoField
        End Get
        Set
            Me.pageInfoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Order", IsNullable:=false)>  _
    Public Property Orders() As OrderExpression()
        Get
            Return Me.ordersField
        End Get
        Set
            Me.ordersField = value
        End Set
    End Property
End Class

''' <summary>
''' Same id-plus-query shape as the contact variant above, but the Guid is written as an AccountId
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupSalesOrderByAccount
    Inherits [TargetRollup]
    
    ''' <summary>
    ''' Always serialized, because Guid cannot be Nothing.
    ''' </summary>
    Private accountIdField As System.Guid
    
    ''' <summary>
    ''' Holds a QueryExpression or QueryByAttribute. A Nothing query is left out of the XML.
    ''' </summary>
    Private queryField As QueryBase
    
    Public Property AccountId() As System.Guid
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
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
End Class

''' <summary>
''' Contact-keyed variant. Its XML body matches TargetRollupSalesOrderByContact, and only the
''' xsi:type on the element tells the two apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupQuoteByContact
    Inherits [TargetRollup]
    
    Private contactIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property ContactId() As System.Guid
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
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
End Class

''' <summary>
''' Account-keyed variant with the same two members. The subtype chosen, not any field, tells the
''' receiver which kind of records the query is about.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupQuoteByAccount
    Inherits [TargetRollup]
    
    Private accountIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property AccountId() As System.Guid
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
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
End Class

''' <summary>
''' Contact-keyed variant, with ContactId and Query written in that order because that is the order
''' the properties are declared.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupOpportunityByContact
    Inherits [TargetRollup]
    
    Private contactIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property ContactId() As System.Guid
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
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
End Class

''' <summary>
''' Account-keyed variant. Changing the property order here would change the element order the
''' receiver gets.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupOpportunityByAccount
    Inherits [TargetRollup]
    
    Private accountIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property AccountId() As System.Guid
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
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
End Class

''' <summary>
''' Contact-keyed variant. Like its siblings, it stores whatever Guid and query it is given, without
''' checks.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupInvoiceByContact
    Inherits [TargetRollup]
    
    Private contactIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property ContactId() As System.Guid
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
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
End Class

''' <summary>
''' Account-keyed variant with the same id-plus-query layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupInvoiceByAccount
    Inherits [TargetRollup]
    
    Private accountIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property AccountId() As System.Guid
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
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
End Class

''' <summary>
''' Contact-keyed variant. Its Query member takes either query form through the QueryBase XmlInclude
''' list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupIncidentByContact
    Inherits [TargetRollup]
    
    Private contactIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property ContactId() As System.Guid
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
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
End Class

''' <summary>
''' Account-keyed variant. Its AccountId is written even when never assigned, because Guid is a
''' value type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupIncidentByAccount
    Inherits [TargetRollup]
    
    Private accountIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property AccountId() As System.Guid
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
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
End Class

''' <summary>
''' The only TargetRollup subtype that carries the record kind as data. EntityName names the entity
''' and EntityId its record, where the fixed subtypes encode the kind in the class itself. Elements
''' are written in the order EntityName, EntityId, Query.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupDynamic
    Inherits [TargetRollup]
    
    ''' <summary>
    ''' Omitted from the XML when Nothing. Unlike EntityId, this member can therefore go missing
    ''' entirely.
    ''' </summary>
    Private entityNameField As String
    
    Private entityIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property EntityName() As String
        Get
            Return Me.entityNameField
        End Get
        Set
            Me.entityNameField = value
        End Set
    End Property
    
    Public Property EntityId() As System.Guid
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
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
End Class

''' <summary>
''' Contact-keyed variant, written as ContactId followed by Query.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupContractByContact
    Inherits [TargetRollup]
    
    Private contactIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property ContactId() As System.Guid
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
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
End Class

''' <summary>
''' Account-keyed variant, written as AccountId followed by Query.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupContractByAccount
    Inherits [TargetRollup]
    
    Private accountIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property AccountId() As System.Guid
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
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
End Class

''' <summary>
''' Keyed by an OpportunityId Guid rather than a contact or account. This is one of only two
''' subtypes here with that id name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupAnnotationByOpportunity
    Inherits [TargetRollup]
    
    ''' <summary>
    ''' Written as an OpportunityId element. It is never omitted, because Guid cannot be Nothing.
    ''' </summary>
    Private opportunityIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property OpportunityId() As System.Guid
        Get
            Return Me.opportunityIdField
        End Get
        Set
            Me.opportunityIdField = value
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
End Class

''' <summary>
''' Contact-keyed variant with the common two-member layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupAnnotationByContact
    Inherits [TargetRollup]
    
    Private contactIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property ContactId() As System.Guid
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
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
End Class

''' <summary>
''' Account-keyed variant. It serializes the same way as the other AccountId subtypes apart from its
''' xsi:type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupAnnotationByAccount
    Inherits [TargetRollup]
    
    Private accountIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property AccountId() As System.Guid
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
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
End Class

''' <summary>
''' The second OpportunityId-keyed subtype. Its XML body matches
''' TargetRollupAnnotationByOpportunity, and only xsi:type tells them apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupActivityPointerByOpportunity
    Inherits [TargetRollup]
    
    Private opportunityIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property OpportunityId() As System.Guid
        Get
            Return Me.opportunityIdField
        End Get
        Set
            Me.opportunityIdField = value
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
End Class

''' <summary>
''' Contact-keyed variant, listed in the TargetRollup XmlInclude set like every subtype here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupActivityPointerByContact
    Inherits [TargetRollup]
    
    Private contactIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property ContactId() As System.Guid
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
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
End Class

''' <summary>
''' Account-keyed variant with the same Guid-plus-query layout as its siblings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRollupActivityPointerByAccount
    Inherits [TargetRollup]
    
    Private accountIdField As System.Guid
    
    Private queryField As QueryBase
    
    Public Property AccountId() As System.Guid
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
        End Set
    End Property
    
    Public Property Query() As QueryBase
        Get
            ' Returns the stored QueryBase reference itself. If one query object is assigned to
            ' several targets, an edit made through any of them is seen by all.
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
End Class
