' Defines XML-serializable payload types for a SOAP service: a memberless MustInherit base,
' TargetCreate, and subclasses that each carry one entity object in a single read/write property.
' A caller fills the one property of the matching subclass and places the object wherever a
' TargetCreate is expected. XmlSerializer then writes it with an xsi:type naming the subclass, and
' reads that attribute back to choose which subclass to build. The XmlInclude list on the base is
' what makes those subclass names known to the serializer, so the list and the subclasses must be
' kept in step. Option Strict Off lets implicit narrowing conversions and late binding compile
' anywhere in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateAccount)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateTask)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateAnnotation)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateAnnualFiscalCalendar)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateAppointment)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateAsyncOperation)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateAttributeMap)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateBusinessTask)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateBusinessUnit)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateBusinessUnitNewsArticle)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateCalendar)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateCampaign)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateCampaignActivity)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateCampaignResponse)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateColumnMapping)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateCompetitor)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateConstraintBasedGroup)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateContact)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateContract)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateContractDetail)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateContractTemplate)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateCustomerAddress)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateCustomerOpportunityRole)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateCustomerRelationship)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateDiscount)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateDiscountType)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateDuplicateRule)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateDuplicateRuleCondition)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateDynamic)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateEmail)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateEquipment)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateFax)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateImport)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateImportData)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateImportFile)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateImportJob)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateImportMap)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateIncident)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateIncidentResolution)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateInvoice)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateInvoiceDetail)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateIsvConfig)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateKbArticle)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateKbArticleComment)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateKbArticleTemplate)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateLead)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateLetter)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateList)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateLookUpMapping)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateMailMergeTemplate)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateMonthlyFiscalCalendar)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateOpportunity)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateOpportunityClose)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateOpportunityProduct)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateOrderClose)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateOrganizationUI)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateOwnerMapping)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreatePhoneCall)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreatePickListMapping)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreatePluginAssembly)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreatePluginType)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreatePriceLevel)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateProduct)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateProductPriceLevel)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateQuarterlyFiscalCalendar)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateQueue)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateQuote)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateQuoteClose)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateQuoteDetail)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateRelationshipRole)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateRelationshipRoleMap)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateReport)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateReportCategory)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateReportEntity)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateReportVisibility)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateResourceSpec)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateRole)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateSalesLiterature)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateSalesLiteratureItem)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateSalesOrder)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateSalesOrderDetail)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateSavedQuery)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateSdkMessageProcessingStep)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateSdkMessageProcessingStepImage)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateSdkMessageProcessingStepSecureConfig)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateSemiAnnualFiscalCalendar)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateService)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateServiceAppointment)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateSite)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateSubject)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateSystemUser)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateTeam)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateTemplate)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateTerritory)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateTransactionCurrency)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateTransformationMapping)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateTransformationParameterMapping)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateUoM)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateUoMSchedule)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateUserQuery)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateWebWizard)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateWizardAccessPrivilege)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateWizardPage)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateWorkflow)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateWorkflowDependency)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateWorkflowLog)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateFixedMonthlyFiscalCalendar)),  _
 System.Xml.Serialization.XmlInclude(GetType(TargetCreateActivityMimeAttachment)),  _
 System.Xml.Serialization.XmlType([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public MustInherit Class TargetCreate
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateWorkflowLog
    Inherits TargetCreate
    
    ''' <summary>
    ''' This backing field is private, so XmlSerializer skips it and reaches the value only through
    ''' the property below. Runtime serialization under SerializableAttribute records the field
    ''' itself by name, so renaming the field changes that serialized form.
    ''' </summary>
    Private workflowLogField As workflowlog
    
    ''' <summary>
    ''' XmlSerializer reads and writes this member because both Get and Set are public. No
    ''' XmlElement attribute renames it, so the element takes the property name. A
    ''' TargetCreateWorkflowLog sent through a TargetCreate-typed member is therefore written with
    ''' xsi:type="TargetCreateWorkflowLog" and contains a WorkflowLog child.
    ''' </summary>
    Public Property WorkflowLog() As workflowlog
        Get
            ' Returns the value assigned last. Before any assignment, or after reading XML that
            ' has no WorkflowLog child, this is the field's default value.
            Return Me.workflowLogField
        End Get
        Set
            ' No check runs here, so any value, Nothing included, is accepted, and a later
            ' assignment replaces an earlier one.
            Me.workflowLogField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateWorkflowDependency
    Inherits TargetCreate
    
    ''' <summary>
    ''' TargetCreate declares no members, so this field is the only data the subclass carries. The
    ''' class has no constructor of its own, so XmlSerializer uses the implicit parameterless one,
    ''' which leaves the field unset.
    ''' </summary>
    Private workflowDependencyField As workflowdependency
    
    ''' <summary>
    ''' Renaming this property renames the XML element. Renaming the class changes the xsi:type
    ''' value as well, because XmlTypeAttribute here sets only the namespace, so the type name stays
    ''' equal to the class name.
    ''' </summary>
    Public Property WorkflowDependency() As workflowdependency
        Get
            Return Me.workflowDependencyField
        End Get
        Set
            Me.workflowDependencyField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateWorkflow
    Inherits TargetCreate
    
    Private workflowField As workflow
    
    ''' <summary>
    ''' An As clause looks up only types, so workflow there names the entity type. This holds even
    ''' though the property has the same name apart from case, in case-insensitive VB.
    ''' </summary>
    Public Property Workflow() As workflow
        Get
            Return Me.workflowField
        End Get
        Set
            ' When reading XML, XmlSerializer first builds the workflow object from the child
            ' element and then assigns it through this setter.
            Me.workflowField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateWizardPage
    Inherits TargetCreate
    
    Private wizardPageField As wizardpage
    
    ''' <summary>
    ''' TargetCreateWizardPage is listed in the XmlInclude attributes on TargetCreate. Without that
    ''' entry, serializing this object through a member declared as TargetCreate throws
    ''' InvalidOperationException, because the serializer does not know the derived type.
    ''' </summary>
    Public Property WizardPage() As wizardpage
        Get
            Return Me.wizardPageField
        End Get
        Set
            ' DebuggerStepThroughAttribute on the class makes Step Into pass over this setter, so
            ' assignments to WizardPage are easier to watch from the calling code.
            Me.wizardPageField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateWizardAccessPrivilege
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds exactly one wizardaccessprivilege payload, so two payloads need two
    ''' TargetCreateWizardAccessPrivilege instances.
    ''' </summary>
    Private wizardAccessPrivilegeField As wizardaccessprivilege
    
    ''' <summary>
    ''' The element name WizardAccessPrivilege comes from this property. What appears inside that
    ''' element is governed by how the wizardaccessprivilege type serializes, not by anything in
    ''' this class.
    ''' </summary>
    Public Property WizardAccessPrivilege() As wizardaccessprivilege
        Get
            Return Me.wizardAccessPrivilegeField
        End Get
        Set
            Me.wizardAccessPrivilegeField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateWebWizard
    Inherits TargetCreate
    
    Private webWizardField As webwizard
    
    ''' <summary>
    ''' Because the class is Partial, another declaration of TargetCreateWebWizard can add members.
    ''' Any public read/write property added that way would also be written to the XML alongside
    ''' WebWizard.
    ''' </summary>
    Public Property WebWizard() As webwizard
        Get
            ' XmlSerializer calls this getter when writing, and the value it returns becomes the
            ' content of the WebWizard child element.
            Return Me.webWizardField
        End Get
        Set
            Me.webWizardField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateUserQuery
    Inherits TargetCreate
    
    ''' <summary>
    ''' The serialized name is UserQuery, taken from the property, never userQueryField, because
    ''' XmlSerializer does not see private fields.
    ''' </summary>
    Private userQueryField As userquery
    
    ''' <summary>
    ''' For example, reading an element with xsi:type="TargetCreateUserQuery" makes the serializer
    ''' construct this class and then fill UserQuery from its UserQuery child. An xsi:type that
    ''' matches no included type makes deserialization throw instead.
    ''' </summary>
    Public Property UserQuery() As userquery
        Get
            Return Me.userQueryField
        End Get
        Set
            Me.userQueryField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateUoMSchedule
    Inherits TargetCreate
    
    ''' <summary>
    ''' Starts at its default value and changes only through the setter below, which callers and
    ''' XmlSerializer both go through.
    ''' </summary>
    Private uoMScheduleField As uomschedule
    
    ''' <summary>
    ''' The element is spelled UoMSchedule with exactly this casing. XML names are case-sensitive
    ''' even though VB identifiers are not, so recasing the property to UomSchedule would stop it
    ''' matching incoming UoMSchedule elements.
    ''' </summary>
    Public Property UoMSchedule() As uomschedule
        Get
            Return Me.uoMScheduleField
        End Get
        Set
            Me.uoMScheduleField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateUoM
    Inherits TargetCreate
    
    ''' <summary>
    ''' The field is typed uom, and VB treats uom and UoM as the same spelling. Only the property
    ''' name, with its exact casing, reaches the wire.
    ''' </summary>
    Private uoMField As uom
    
    ''' <summary>
    ''' As with UoMSchedule, the element name UoM must match the incoming XML letter for letter. The
    ''' same holds for the class name TargetCreateUoM, which XmlSerializer compares against the
    ''' incoming xsi:type.
    ''' </summary>
    Public Property UoM() As uom
        Get
            Return Me.uoMField
        End Get
        Set
            ' A reassignment replaces the stored value without notifying or validating anything,
            ' so a later serializer run sees only the last uom assigned.
            Me.uoMField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateTransformationParameterMapping
    Inherits TargetCreate
    
    ''' <summary>
    ''' Both names on the wire come from code here rather than from attributes: the element
    ''' TransformationParameterMapping from the property, and the xsi:type
    ''' TargetCreateTransformationParameterMapping from the class.
    ''' </summary>
    Private transformationParameterMappingField As transformationparametermapping
    
    ''' <summary>
    ''' The accessors only read and write the field, so this property can be set at any point before
    ''' serialization and read back any number of times with the same result.
    ''' </summary>
    Public Property TransformationParameterMapping() As transformationparametermapping
        Get
            Return Me.transformationParameterMappingField
        End Get
        Set
            Me.transformationParameterMappingField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateTransformationMapping
    Inherits TargetCreate
    
    ''' <summary>
    ''' TargetCreateTransformationMapping and TargetCreateTransformationParameterMapping are
    ''' separate sibling types, each with its own XmlInclude entry. XmlSerializer tells them apart
    ''' by the full xsi:type name, not by the prefix their names share.
    ''' </summary>
    Private transformationMappingField As transformationmapping
    
    ''' <summary>
    ''' Declared As transformationmapping, so a value of an unrelated type cannot be stored here.
    ''' Any conversion a caller relies on happens at the call site, not in this setter.
    ''' </summary>
    Public Property TransformationMapping() As transformationmapping
        Get
            Return Me.transformationMappingField
        End Get
        Set
            Me.transformationMappingField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateTransactionCurrency
    Inherits TargetCreate
    
    ''' <summary>
    ''' SerializableAttribute puts this field into runtime serialization as well. When the field
    ''' holds an object whose type is not serializable, that form of serialization throws, while
    ''' XmlSerializer is unaffected.
    ''' </summary>
    Private transactionCurrencyField As transactioncurrency
    
    ''' <summary>
    ''' The only public member of TargetCreateTransactionCurrency, so the serialized wrapper element
    ''' holds at most this one TransactionCurrency child.
    ''' </summary>
    Public Property TransactionCurrency() As transactioncurrency
        Get
            Return Me.transactionCurrencyField
        End Get
        Set
            Me.transactionCurrencyField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateTerritory
    Inherits TargetCreate
    
    ''' <summary>
    ''' TargetCreate is MustInherit and cannot be instantiated. A member typed TargetCreate can
    ''' therefore hold only a subclass such as this one, or Nothing, and only subclasses carry a
    ''' payload like this field.
    ''' </summary>
    Private territoryField As territory
    
    ''' <summary>
    ''' With no XmlIgnore attribute, this property always takes part in XML serialization. Its
    ''' getter runs on every write of a TargetCreateTerritory.
    ''' </summary>
    Public Property Territory() As territory
        Get
            Return Me.territoryField
        End Get
        Set
            Me.territoryField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateTemplate
    Inherits TargetCreate
    
    ''' <summary>
    ''' The field templateField, the property Template and the type template are three spellings of
    ''' one word, and only the property's spelling appears in the XML.
    ''' </summary>
    Private templateField As template
    
    Public Property Template() As template
        Get
            ' Hands back the stored reference exactly as assigned. No defaulting or lazy creation
            ' happens here, so an unassigned Template reads as the field's default.
            Return Me.templateField
        End Get
        Set
            Me.templateField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateTeam
    Inherits TargetCreate
    
    ''' <summary>
    ''' The single payload slot of TargetCreateTeam. If it is never set, the wrapper carries no team
    ''' data at all, since the base contributes none.
    ''' </summary>
    Private teamField As team
    
    ''' <summary>
    ''' The element name Team and the xsi:type TargetCreateTeam both follow from names in code. A
    ''' rename on either side must be matched by whatever produces or reads this XML.
    ''' </summary>
    Public Property Team() As team
        Get
            Return Me.teamField
        End Get
        Set
            Me.teamField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateTask
    Inherits TargetCreate
    
    ''' <summary>
    ''' Typed as the entity task. Under the Imports at the top, the As clause resolves to that
    ''' entity type for this field and for the property below.
    ''' </summary>
    Private taskField As task
    
    ''' <summary>
    ''' Single read/write member. XmlSerializer uses the getter when writing TargetCreateTask and
    ''' the setter when reading it.
    ''' </summary>
    Public Property Task() As task
        Get
            Return Me.taskField
        End Get
        Set
            Me.taskField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateSystemUser
    Inherits TargetCreate
    
    ''' <summary>
    ''' Backing storage for SystemUser. Like each field in this file, it is private and starts at
    ''' its type's default value.
    ''' </summary>
    Private systemUserField As systemuser
    
    Public Property SystemUser() As systemuser
        Get
            ' Called by XmlSerializer on output. The value it returns is what appears under the
            ' SystemUser element of a TargetCreateSystemUser.
            Return Me.systemUserField
        End Get
        Set
            Me.systemUserField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateSubject
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the subject payload. Because the class carries its own XmlTypeAttribute namespace,
    ''' this type is identified by name within that namespace when the value is written as xsi:type.
    ''' </summary>
    Private subjectField As subject
    
    ''' <summary>
    ''' The property name Subject becomes the child element name. Nothing else in the class
    ''' contributes elements, since both the base and this class declare no other members.
    ''' </summary>
    Public Property Subject() As subject
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateSite
    Inherits TargetCreate
    
    ''' <summary>
    ''' This field and the property below form the whole state of TargetCreateSite, with nothing
    ''' shared with other instances or classes.
    ''' </summary>
    Private siteField As site
    
    Public Property Site() As site
        Get
            Return Me.siteField
        End Get
        Set
            ' Stores whatever site is passed in, so the wrapper's payload is always the most
            ' recent assignment.
            Me.siteField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateServiceAppointment
    Inherits TargetCreate
    
    ''' <summary>
    ''' ServiceAppointment and Service are wrapped by separate classes,
    ''' TargetCreateServiceAppointment and TargetCreateService, each with its own entry in the
    ''' XmlInclude list on TargetCreate.
    ''' </summary>
    Private serviceAppointmentField As serviceappointment
    
    ''' <summary>
    ''' The element ServiceAppointment holds the serialized serviceappointment object and is named
    ''' after this property.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateService
    Inherits TargetCreate
    
    ''' <summary>
    ''' Payload for TargetCreateService. The field type service resolves to the entity type, not to
    ''' any framework type of a similar name, under the Imports at the top.
    ''' </summary>
    Private serviceField As service
    
    ''' <summary>
    ''' Readable and writable so XmlSerializer can both write and read it. A get-only property would
    ''' be skipped by the serializer.
    ''' </summary>
    Public Property Service() As service
        Get
            Return Me.serviceField
        End Get
        Set
            Me.serviceField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateSemiAnnualFiscalCalendar
    Inherits TargetCreate
    
    ''' <summary>
    ''' One of several fiscal calendar wrappers in the XmlInclude list. Which one a
    ''' TargetCreate-typed member holds is recorded only by its xsi:type, here
    ''' TargetCreateSemiAnnualFiscalCalendar.
    ''' </summary>
    Private semiAnnualFiscalCalendarField As semiannualfiscalcalendar
    
    ''' <summary>
    ''' SemiAnnualFiscalCalendar is the element name and must match incoming XML exactly, including
    ''' the capital A in Annual.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateSdkMessageProcessingStepSecureConfig
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the sdkmessageprocessingstepsecureconfig payload. This class adds no handling of its
    ''' own to the value, and any treatment of it comes from that type's own serialization.
    ''' </summary>
    Private sdkMessageProcessingStepSecureConfigField As sdkmessageprocessingstepsecureconfig
    
    ''' <summary>
    ''' The element is named SdkMessageProcessingStepSecureConfig after this property, and the
    ''' xsi:type is TargetCreateSdkMessageProcessingStepSecureConfig after the class.
    ''' </summary>
    Public Property SdkMessageProcessingStepSecureConfig() As sdkmessageprocessingstepsecureconfig
        Get
            Return Me.sdkMessageProcessingStepSecureConfigField
        End Get
        Set
            Me.sdkMessageProcessingStepSecureConfigField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateSdkMessageProcessingStepImage
    Inherits TargetCreate
    
    ''' <summary>
    ''' Payload slot for TargetCreateSdkMessageProcessingStepImage. This type,
    ''' TargetCreateSdkMessageProcessingStep and TargetCreateSdkMessageProcessingStepSecureConfig
    ''' each appear in the XmlInclude list, so each one serializes independently through
    ''' TargetCreate.
    ''' </summary>
    Private sdkMessageProcessingStepImageField As sdkmessageprocessingstepimage
    
    Public Property SdkMessageProcessingStepImage() As sdkmessageprocessingstepimage
        Get
            Return Me.sdkMessageProcessingStepImageField
        End Get
        Set
            ' When reading XML, this setter is reached only if an SdkMessageProcessingStepImage
            ' child is present. Otherwise the field keeps its default value.
            Me.sdkMessageProcessingStepImageField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateSdkMessageProcessingStep
    Inherits TargetCreate
    
    ''' <summary>
    ''' Backing field for SdkMessageProcessingStep. It is private, so the serializer only ever sees
    ''' the property.
    ''' </summary>
    Private sdkMessageProcessingStepField As sdkmessageprocessingstep
    
    ''' <summary>
    ''' This property's name is a prefix of the two sibling wrappers' property names, but the
    ''' serializer matches whole element names, so SdkMessageProcessingStep never matches their
    ''' elements.
    ''' </summary>
    Public Property SdkMessageProcessingStep() As sdkmessageprocessingstep
        Get
            Return Me.sdkMessageProcessingStepField
        End Get
        Set
            Me.sdkMessageProcessingStepField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateSavedQuery
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the savedquery payload of TargetCreateSavedQuery. UserQuery is a different property on
    ''' a different wrapper, even though both carry query entities.
    ''' </summary>
    Private savedQueryField As savedquery
    
    Public Property SavedQuery() As savedquery
        Get
            ' Returns the stored savedquery unchanged. The serializer reads it through this getter
            ' when writing the SavedQuery element.
            Return Me.savedQueryField
        End Get
        Set
            Me.savedQueryField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateSalesOrderDetail
    Inherits TargetCreate
    
    ''' <summary>
    ''' Payload slot of TargetCreateSalesOrderDetail. This class and TargetCreateSalesOrder each
    ''' carry only their own entity, and nothing here links one to the other.
    ''' </summary>
    Private salesOrderDetailField As salesorderdetail
    
    ''' <summary>
    ''' The element name SalesOrderDetail comes from this property and the xsi:type
    ''' TargetCreateSalesOrderDetail comes from the class name.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateSalesOrder
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the salesorder payload. Because of SerializableAttribute, runtime serialization stores
    ''' it under the field name salesOrderField.
    ''' </summary>
    Private salesOrderField As salesorder
    
    ''' <summary>
    ''' A TargetCreateSalesOrder serialized through a TargetCreate-typed member appears with
    ''' xsi:type="TargetCreateSalesOrder" and contains a SalesOrder child built from this value.
    ''' </summary>
    Public Property SalesOrder() As salesorder
        Get
            Return Me.salesOrderField
        End Get
        Set
            Me.salesOrderField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Partial Public Class TargetCreateSalesLiteratureItem
    Inherits TargetCreate
    
    ''' <summary>
    ''' Holds the salesliteratureitem payload and starts at its default until assigned.
    ''' </summary>
    Private salesLiteratureItemField As salesliteratureitem
    
    ''' <summary>
    ''' The last wrapper in this run. Like every subclass shown, it exposes exactly one public
    ''' read/write property, whose name becomes the only child element written for it.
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
