' Defines the payload classes that are exchanged with a SOAP web service through XML
' serialization; they carry no behavior beyond field-backed properties. Each TargetCreate subclass
' wraps one record of a single kind, each TargetCompound subclass pairs a parent record with an
' array of child records, and each TargetSchedule subclass wraps one record to be scheduled.
' XmlSerializer reads the attributes to map every class to an XML type in the service schema
' namespace and every property to a child element of the same name, so renaming a class or
' property changes the XML on the wire. The two abstract bases in this file list their subclasses
' with XmlInclude, so any of those subclasses can stand where the base is declared. Option Strict
' Off allows late binding and implicit narrowing conversions throughout the file.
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
    ''' The same attribute set repeats on every class in the namespace. XmlType gives only a
    ''' namespace, so the class name stays the XML type name, and this class is written and matched
    ''' as TargetCreateFixedMonthlyFiscalCalendar exactly. Serializable also allows runtime binary
    ''' serialization. DebuggerStepThrough makes the debugger step over the plain accessors.
    ''' DesignerCategory("code") stops the designer from opening the class as a component surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateFixedMonthlyFiscalCalendar
        Inherits TargetCreate
        
        ''' <summary>
        ''' Record to be created; it stays Nothing until assigned. The serializer writes it as a
        ''' FixedMonthlyFiscalCalendar child element, and while the field is Nothing no such element
        ''' is written, so the payload carries no record.
        ''' </summary>
        Private fixedMonthlyFiscalCalendarField As fixedmonthlyfiscalcalendar
        
        '''<remarks/>
        Public Property FixedMonthlyFiscalCalendar() As fixedmonthlyfiscalcalendar
            Get
                ' Returns the stored value unchanged and creates no default record on first read,
                ' so callers must check for Nothing after reading a payload that lacked the
                ' element.
                Return Me.fixedMonthlyFiscalCalendarField
            End Get
            Set
                ' Accepts any value, including Nothing, without validation. The serializer calls
                ' this setter when it reads the element back, so the property must stay public and
                ' writable.
                Me.fixedMonthlyFiscalCalendarField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateFax
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the fax record to create. The element name comes from the property name Fax, not
        ''' from this field, so renaming the field leaves the XML alone while renaming the property
        ''' changes the XML contract.
        ''' </summary>
        Private faxField As fax
        
        '''<remarks/>
        Public Property Fax() As fax
            Get
                Return Me.faxField
            End Get
            Set
                ' Assigning Nothing clears the payload, and the next serialization writes the
                ' outer type with no Fax child.
                Me.faxField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateEquipment
        Inherits TargetCreate
        
        ''' <summary>
        ''' Equipment record to create. The child element takes the namespace set by XmlType on this
        ''' class, so an Equipment element in a different namespace is treated as unknown and
        ''' ignored when reading, which leaves this field Nothing.
        ''' </summary>
        Private equipmentField As equipment
        
        '''<remarks/>
        Public Property Equipment() As equipment
            Get
                Return Me.equipmentField
            End Get
            Set
                Me.equipmentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateEmail
        Inherits TargetCreate
        
        ''' <summary>
        ''' Email record to create. The field holds a single record, so creating several emails
        ''' takes one TargetCreateEmail instance per record.
        ''' </summary>
        Private emailField As email
        
        '''<remarks/>
        Public Property Email() As email
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateDynamic
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds a DynamicEntity instead of a fixed record type, so the record's shape is carried
        ''' by the DynamicEntity itself; this class does not inspect or check it.
        ''' </summary>
        Private entityField As DynamicEntity
        
        '''<remarks/>
        Public Property Entity() As DynamicEntity
            Get
                ' The element is named Entity after the property, not DynamicEntity after the
                ' type. This matters when matching this payload against XML built by hand.
                Return Me.entityField
            End Get
            Set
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
    Public Class TargetCreateDuplicateRuleCondition
        Inherits TargetCreate
        
        ''' <summary>
        ''' Condition record to create on its own. TargetCompoundDuplicateRule further down carries
        ''' a rule together with an array of these conditions in one payload.
        ''' </summary>
        Private duplicateRuleConditionField As duplicaterulecondition
        
        '''<remarks/>
        Public Property DuplicateRuleCondition() As duplicaterulecondition
            Get
                Return Me.duplicateRuleConditionField
            End Get
            Set
                Me.duplicateRuleConditionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateDuplicateRule
        Inherits TargetCreate
        
        ''' <summary>
        ''' Single rule record with no conditions attached. TargetCompoundDuplicateRule is the class
        ''' that carries a rule and its conditions together.
        ''' </summary>
        Private duplicateRuleField As duplicaterule
        
        '''<remarks/>
        Public Property DuplicateRule() As duplicaterule
            Get
                Return Me.duplicateRuleField
            End Get
            Set
                Me.duplicateRuleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateDiscountType
        Inherits TargetCreate
        
        ''' <summary>
        ''' Discount type record to create. TargetCreateDiscount below is a separate class with its
        ''' own element name, Discount, so the two payloads never share XML.
        ''' </summary>
        Private discountTypeField As discounttype
        
        '''<remarks/>
        Public Property DiscountType() As discounttype
            Get
                Return Me.discountTypeField
            End Get
            Set
                Me.discountTypeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateDiscount
        Inherits TargetCreate
        
        ''' <summary>
        ''' Discount record to create. Because VB ignores case, a field named discount would clash
        ''' with the Discount property, so the Field suffix on every backing field keeps the two
        ''' names apart.
        ''' </summary>
        Private discountField As discount
        
        '''<remarks/>
        Public Property Discount() As discount
            Get
                Return Me.discountField
            End Get
            Set
                ' Under Option Strict Off, assigning an Object to this property compiles and is
                ' converted at run time. An Object holding a record of another type therefore
                ' fails with an InvalidCastException here instead of at compile time.
                Me.discountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateCustomerRelationship
        Inherits TargetCreate
        
        ''' <summary>
        ''' Customer relationship record to create. The class declares no constructor, so VB
        ''' supplies the public parameterless one that XmlSerializer needs to build an instance when
        ''' reading.
        ''' </summary>
        Private customerRelationshipField As customerrelationship
        
        '''<remarks/>
        Public Property CustomerRelationship() As customerrelationship
            Get
                Return Me.customerRelationshipField
            End Get
            Set
                Me.customerRelationshipField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateCustomerOpportunityRole
        Inherits TargetCreate
        
        ''' <summary>
        ''' Customer opportunity role record to create. Binary serialization, allowed by the
        ''' Serializable attribute, also walks this field, so it succeeds only if the field's own
        ''' type is serializable as well.
        ''' </summary>
        Private customerOpportunityRoleField As customeropportunityrole
        
        '''<remarks/>
        Public Property CustomerOpportunityRole() As customeropportunityrole
            Get
                Return Me.customerOpportunityRoleField
            End Get
            Set
                Me.customerOpportunityRoleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateCustomerAddress
        Inherits TargetCreate
        
        ''' <summary>
        ''' Customer address record to create. It is written under a CustomerAddress element whose
        ''' casing follows the property, not the lower-case type name.
        ''' </summary>
        Private customerAddressField As customeraddress
        
        '''<remarks/>
        Public Property CustomerAddress() As customeraddress
            Get
                Return Me.customerAddressField
            End Get
            Set
                Me.customerAddressField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateContractTemplate
        Inherits TargetCreate
        
        ''' <summary>
        ''' Contract template record to create. There is no locking, so setting the property on one
        ''' thread while another thread serializes the wrapper can send either the old or the new
        ''' value.
        ''' </summary>
        Private contractTemplateField As contracttemplate
        
        '''<remarks/>
        Public Property ContractTemplate() As contracttemplate
            Get
                Return Me.contractTemplateField
            End Get
            Set
                Me.contractTemplateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateContractDetail
        Inherits TargetCreate
        
        ''' <summary>
        ''' Contract detail record to create. It is sent alone here; this file has no compound class
        ''' that sends a contract together with its details.
        ''' </summary>
        Private contractDetailField As contractdetail
        
        '''<remarks/>
        Public Property ContractDetail() As contractdetail
            Get
                Return Me.contractDetailField
            End Get
            Set
                Me.contractDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateContract
        Inherits TargetCreate
        
        ''' <summary>
        ''' Contract record to create. It is written as a single Contract element with no child
        ''' array, unlike the TargetCompound classes further down.
        ''' </summary>
        Private contractField As contract
        
        '''<remarks/>
        Public Property Contract() As contract
            Get
                Return Me.contractField
            End Get
            Set
                Me.contractField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateContact
        Inherits TargetCreate
        
        ''' <summary>
        ''' Contact record to create. The payload is complete only once this field is set; nothing
        ''' in this class requires that before serialization.
        ''' </summary>
        Private contactField As contact
        
        '''<remarks/>
        Public Property Contact() As contact
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateConstraintBasedGroup
        Inherits TargetCreate
        
        ''' <summary>
        ''' Constraint-based group record to create. The property name ConstraintBasedGroup becomes
        ''' the element name, so XML with a differently cased element name is not read into this
        ''' field.
        ''' </summary>
        Private constraintBasedGroupField As constraintbasedgroup
        
        '''<remarks/>
        Public Property ConstraintBasedGroup() As constraintbasedgroup
            Get
                Return Me.constraintBasedGroupField
            End Get
            Set
                Me.constraintBasedGroupField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateCompetitor
        Inherits TargetCreate
        
        ''' <summary>
        ''' Competitor record to create. The getter and setter only read and write this field, so a
        ''' value read back is the one last assigned or deserialized.
        ''' </summary>
        Private competitorField As competitor
        
        '''<remarks/>
        Public Property Competitor() As competitor
            Get
                Return Me.competitorField
            End Get
            Set
                Me.competitorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateColumnMapping
        Inherits TargetCreate
        
        ''' <summary>
        ''' Column mapping record to create. The single field means one mapping per wrapper; several
        ''' mappings take several TargetCreateColumnMapping instances.
        ''' </summary>
        Private columnMappingField As columnmapping
        
        '''<remarks/>
        Public Property ColumnMapping() As columnmapping
            Get
                Return Me.columnMappingField
            End Get
            Set
                Me.columnMappingField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateCampaignResponse
        Inherits TargetCreate
        
        ''' <summary>
        ''' Campaign response record to create. It is distinct from TargetCreateCampaignActivity and
        ''' TargetCreateCampaign below; each class has its own XML type and element name.
        ''' </summary>
        Private campaignResponseField As campaignresponse
        
        '''<remarks/>
        Public Property CampaignResponse() As campaignresponse
            Get
                Return Me.campaignResponseField
            End Get
            Set
                Me.campaignResponseField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateCampaignActivity
        Inherits TargetCreate
        
        ''' <summary>
        ''' Campaign activity record to create. When the serializer reads it, the element name
        ''' CampaignActivity selects this field, and any other child element is ignored.
        ''' </summary>
        Private campaignActivityField As campaignactivity
        
        '''<remarks/>
        Public Property CampaignActivity() As campaignactivity
            Get
                Return Me.campaignActivityField
            End Get
            Set
                Me.campaignActivityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateCampaign
        Inherits TargetCreate
        
        ''' <summary>
        ''' Campaign record to create. With the field left Nothing, the outer type is still written
        ''' with no Campaign element.
        ''' </summary>
        Private campaignField As campaign
        
        '''<remarks/>
        Public Property Campaign() As campaign
            Get
                Return Me.campaignField
            End Get
            Set
                Me.campaignField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateCalendar
        Inherits TargetCreate
        
        ''' <summary>
        ''' Calendar record to create. TargetCreateFixedMonthlyFiscalCalendar and
        ''' TargetCreateAnnualFiscalCalendar are separate classes with their own record types and
        ''' element names, so a fiscal calendar cannot be sent through this property without a
        ''' conversion that Option Strict Off would leave to run time.
        ''' </summary>
        Private calendarField As calendar
        
        '''<remarks/>
        Public Property Calendar() As calendar
            Get
                Return Me.calendarField
            End Get
            Set
                Me.calendarField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateBusinessUnitNewsArticle
        Inherits TargetCreate
        
        ''' <summary>
        ''' Business unit news article record to create. It is written under a
        ''' BusinessUnitNewsArticle element; TargetCreateBusinessUnit below uses BusinessUnit, so
        ''' the two never collide.
        ''' </summary>
        Private businessUnitNewsArticleField As businessunitnewsarticle
        
        '''<remarks/>
        Public Property BusinessUnitNewsArticle() As businessunitnewsarticle
            Get
                Return Me.businessUnitNewsArticleField
            End Get
            Set
                Me.businessUnitNewsArticleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateBusinessUnit
        Inherits TargetCreate
        
        ''' <summary>
        ''' Business unit record to create. The class adds nothing to what it inherits beyond this
        ''' one field and its property.
        ''' </summary>
        Private businessUnitField As businessunit
        
        '''<remarks/>
        Public Property BusinessUnit() As businessunit
            Get
                Return Me.businessUnitField
            End Get
            Set
                Me.businessUnitField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateBusinessTask
        Inherits TargetCreate
        
        ''' <summary>
        ''' Business task record to create. Reading a payload that lacks the BusinessTask element
        ''' leaves this field Nothing rather than raising an error.
        ''' </summary>
        Private businessTaskField As businesstask
        
        '''<remarks/>
        Public Property BusinessTask() As businesstask
            Get
                Return Me.businessTaskField
            End Get
            Set
                Me.businessTaskField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateAttributeMap
        Inherits TargetCreate
        
        ''' <summary>
        ''' Attribute map record to create. It is separate from TargetCreateColumnMapping above;
        ''' each class carries exactly one record of its own type.
        ''' </summary>
        Private attributeMapField As attributemap
        
        '''<remarks/>
        Public Property AttributeMap() As attributemap
            Get
                Return Me.attributeMapField
            End Get
            Set
                Me.attributeMapField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateAsyncOperation
        Inherits TargetCreate
        
        ''' <summary>
        ''' Async operation record to create. Like every wrapper here, the class only carries the
        ''' record and starts or runs nothing itself.
        ''' </summary>
        Private asyncOperationField As asyncoperation
        
        '''<remarks/>
        Public Property AsyncOperation() As asyncoperation
            Get
                Return Me.asyncOperationField
            End Get
            Set
                Me.asyncOperationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateAppointment
        Inherits TargetCreate
        
        ''' <summary>
        ''' Appointment record to create. TargetScheduleAppointment at the end of the namespace
        ''' holds the same record type under the same Appointment element name; only the outer XML
        ''' type tells the two payloads apart.
        ''' </summary>
        Private appointmentField As appointment
        
        '''<remarks/>
        Public Property Appointment() As appointment
            Get
                Return Me.appointmentField
            End Get
            Set
                Me.appointmentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateAnnualFiscalCalendar
        Inherits TargetCreate
        
        ''' <summary>
        ''' Annual fiscal calendar record to create. It is the counterpart of
        ''' TargetCreateFixedMonthlyFiscalCalendar at the top, with its own element name,
        ''' AnnualFiscalCalendar.
        ''' </summary>
        Private annualFiscalCalendarField As annualfiscalcalendar
        
        '''<remarks/>
        Public Property AnnualFiscalCalendar() As annualfiscalcalendar
            Get
                Return Me.annualFiscalCalendarField
            End Get
            Set
                Me.annualFiscalCalendarField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateAnnotation
        Inherits TargetCreate
        
        ''' <summary>
        ''' Annotation record to create. Assigning a new record replaces the old one outright,
        ''' because the setter keeps no history and no list.
        ''' </summary>
        Private annotationField As annotation
        
        '''<remarks/>
        Public Property Annotation() As annotation
            Get
                Return Me.annotationField
            End Get
            Set
                Me.annotationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateActivityMimeAttachment
        Inherits TargetCreate
        
        ''' <summary>
        ''' Activity MIME attachment record to create. It is written under an ActivityMimeAttachment
        ''' element, whose casing follows the property.
        ''' </summary>
        Private activityMimeAttachmentField As activitymimeattachment
        
        '''<remarks/>
        Public Property ActivityMimeAttachment() As activitymimeattachment
            Get
                Return Me.activityMimeAttachmentField
            End Get
            Set
                Me.activityMimeAttachmentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateAccount
        Inherits TargetCreate
        
        ''' <summary>
        ''' Account record to create. This is the last TargetCreate subclass in the namespace; a new
        ''' one follows the same pattern of one private field, one public property and the shared
        ''' attribute set.
        ''' </summary>
        Private accountField As account
        
        '''<remarks/>
        Public Property Account() As account
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCompoundInvoice)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCompoundDuplicateRule)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCompoundDynamic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCompoundQuote)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCompoundSalesOrder))>  _
    Public MustInherit Class TargetCompound
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCompoundSalesOrder
        Inherits TargetCompound
        
        ''' <summary>
        ''' Parent sales order record. TargetCompound names five subclasses with XmlInclude, this
        ''' one among them, so an instance can be assigned wherever TargetCompound is declared and
        ''' is then written with an xsi:type attribute naming TargetCompoundSalesOrder. A subclass
        ''' without its own XmlInclude on that base makes the serializer throw when it meets one.
        ''' </summary>
        Private salesOrderField As salesorder
        
        ''' <summary>
        ''' Child line items sent with the order. The class stores the array beside the order and
        ''' does not tie the items to it. The serializer writes the SalesOrder element before
        ''' SalesOrderDetails because members are written in declaration order, so reordering the
        ''' properties changes the XML sequence.
        ''' </summary>
        Private salesOrderDetailsField() As salesorderdetail
        
        '''<remarks/>
        Public Property SalesOrder() As salesorder
            Get
                Return Me.salesOrderField
            End Get
            Set
                Me.salesOrderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property SalesOrderDetails() As salesorderdetail()
            Get
                ' Returns the stored array itself, so changes a caller makes to its elements show
                ' up in the next serialization.
                Return Me.salesOrderDetailsField
            End Get
            Set
                ' Written as a SalesOrderDetails wrapper with one item element per entry. Because
                ' XmlArrayItem sets IsNullable:=false, an entry of Nothing is skipped instead of
                ' being written as a nil element; an array of three with one Nothing entry yields
                ' two items. A Nothing array omits the wrapper, and a zero-length array writes an
                ' empty one.
                Me.salesOrderDetailsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCompoundQuote
        Inherits TargetCompound
        
        ''' <summary>
        ''' Parent quote record, written as the Quote element ahead of the QuoteDetails wrapper.
        ''' </summary>
        Private quoteField As quote
        
        ''' <summary>
        ''' Quote line items. When reading, an empty QuoteDetails wrapper gives a zero-length array
        ''' and a missing wrapper leaves Nothing, so callers must handle both before looping.
        ''' </summary>
        Private quoteDetailsField() As quotedetail
        
        '''<remarks/>
        Public Property Quote() As quote
            Get
                Return Me.quoteField
            End Get
            Set
                Me.quoteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property QuoteDetails() As quotedetail()
            Get
                ' Returns the field itself; replacing an element through the returned array
                ' changes what this object later serializes.
                Return Me.quoteDetailsField
            End Get
            Set
                ' Replacing the array drops any reference to the earlier one; there is no merge
                ' with existing details.
                Me.quoteDetailsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCompoundInvoice
        Inherits TargetCompound
        
        ''' <summary>
        ''' Parent invoice record. Because TargetCompound declares no members, this field and the
        ''' detail array are the whole payload.
        ''' </summary>
        Private invoiceField As invoice
        
        ''' <summary>
        ''' Invoice line items, written one item element per non-Nothing entry inside an
        ''' InvoiceDetails wrapper.
        ''' </summary>
        Private invoiceDetailsField() As invoicedetail
        
        '''<remarks/>
        Public Property Invoice() As invoice
            Get
                Return Me.invoiceField
            End Get
            Set
                Me.invoiceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property InvoiceDetails() As invoicedetail()
            Get
                Return Me.invoiceDetailsField
            End Get
            Set
                ' Assigning Nothing removes the InvoiceDetails wrapper from the next
                ' serialization, while a zero-length array still writes an empty wrapper. The two
                ' cases differ on the wire.
                Me.invoiceDetailsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCompoundDynamic
        Inherits TargetCompound
        
        ''' <summary>
        ''' Parent record held as a DynamicEntity. It shares the Entity element name with
        ''' TargetCreateDynamic and TargetScheduleDynamic; only the enclosing XML type separates
        ''' them.
        ''' </summary>
        Private entityField As DynamicEntity
        
        ''' <summary>
        ''' Child records as DynamicEntity values. Nothing here checks that they relate to the
        ''' parent entity or to one another.
        ''' </summary>
        Private childEntitiesField() As DynamicEntity
        
        '''<remarks/>
        Public Property Entity() As DynamicEntity
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property ChildEntities() As DynamicEntity()
            Get
                Return Me.childEntitiesField
            End Get
            Set
                ' Entries of Nothing are kept in memory but dropped from the XML because of
                ' IsNullable:=false. After a round trip, an array of four with one Nothing entry
                ' comes back with three.
                Me.childEntitiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCompoundDuplicateRule
        Inherits TargetCompound
        
        ''' <summary>
        ''' Rule record sent together with its conditions in one payload, in contrast to
        ''' TargetCreateDuplicateRule, which sends the rule alone.
        ''' </summary>
        Private duplicateRuleField As duplicaterule
        
        ''' <summary>
        ''' Condition records for the rule. They are written inside a DuplicateRuleConditions
        ''' wrapper after the DuplicateRule element, following declaration order.
        ''' </summary>
        Private duplicateRuleConditionsField() As duplicaterulecondition
        
        '''<remarks/>
        Public Property DuplicateRule() As duplicaterule
            Get
                Return Me.duplicateRuleField
            End Get
            Set
                Me.duplicateRuleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property DuplicateRuleConditions() As duplicaterulecondition()
            Get
                Return Me.duplicateRuleConditionsField
            End Get
            Set
                ' Accepts Nothing or an empty array without complaint; whether a rule without
                ' conditions is acceptable is not decided by this class.
                Me.duplicateRuleConditionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetScheduleAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetScheduleDynamic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetScheduleServiceAppointment))>  _
    Public MustInherit Class TargetSchedule
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetScheduleServiceAppointment
        Inherits TargetSchedule
        
        ''' <summary>
        ''' Service appointment record to schedule. TargetSchedule, the abstract base of this class
        ''' and the two below, declares no members and names all three with XmlInclude. The xsi:type
        ''' written for the payload, not any field, tells the reader which subclass to build.
        ''' </summary>
        Private serviceAppointmentField As serviceappointment
        
        '''<remarks/>
        Public Property ServiceAppointment() As serviceappointment
            Get
                Return Me.serviceAppointmentField
            End Get
            Set
                Me.serviceAppointmentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetScheduleDynamic
        Inherits TargetSchedule
        
        ''' <summary>
        ''' Record to schedule, held as a DynamicEntity under an Entity element. The same element
        ''' name appears in TargetCreateDynamic and TargetCompoundDynamic.
        ''' </summary>
        Private entityField As DynamicEntity
        
        '''<remarks/>
        Public Property Entity() As DynamicEntity
            Get
                Return Me.entityField
            End Get
            Set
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
    Public Class TargetScheduleAppointment
        Inherits TargetSchedule
        
        ''' <summary>
        ''' Appointment record to schedule. TargetCreateAppointment uses the same record type and
        ''' element name, so only the outer type decides whether the payload means create or
        ''' schedule.
        ''' </summary>
        Private appointmentField As appointment
        
        '''<remarks/>
        Public Property Appointment() As appointment
            Get
                Return Me.appointmentField
            End Get
            Set
                Me.appointmentField = value
            End Set
        End Property
    End Class
    
End Namespace
