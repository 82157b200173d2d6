Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The namespace here gives this type its XML name. When it is written through a member typed
''' as TargetCreate, the xsi:type value is the class name in this namespace. Renaming the class
''' changes what goes over the wire unless a TypeName is set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetCreateFixedMonthlyFiscalCalendar
    Inherits TargetCreate
    
    ''' <summary>
    ''' SerializableAttribute makes the private fields, not the properties, part of runtime
    ''' serialization. Renaming this field makes data saved under the old name unreadable. The
    ''' XML form is taken from the public property and does not change.
    ''' </summary>
    Private fixedMonthlyFiscalCalendarField As fixedmonthlyfiscalcalendar
    
    '''<remarks/>
    Public Property FixedMonthlyFiscalCalendar() As fixedmonthlyfiscalcalendar
        Get
            ' Returns the stored reference as is, with no copy and no null check. It stays Nothing
            ' until the setter runs or the serializer reads a FixedMonthlyFiscalCalendar element
            ' into it.
            Return Me.fixedMonthlyFiscalCalendarField
        End Get
        Set
            ' Stores whatever is passed, Nothing included, with no validation. XmlSerializer also
            ' calls this setter while reading, and only when the matching element is present, so
            ' an absent element leaves the field Nothing on a fresh instance.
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
    ''' For runtime serialization to succeed while this field holds a value, the field's declared
    ''' type must itself be marked serializable; if it is not, the formatter throws a
    ''' SerializationException when it reaches the field.
    ''' </summary>
    Private faxField As fax
    
    '''<remarks/>
    Public Property Fax() As fax
        Get
            ' XmlSerializer calls this getter when writing. If it returns Nothing, no Fax element
            ' is written, and the wrapper goes out with its xsi:type but no record inside.
            Return Me.faxField
        End Get
        Set
            ' The wire element is named after the property Fax, not after faxField. Renaming the
            ' property changes the XML, while renaming the field leaves the XML as it is.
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
    ''' Each TargetCreate subclass in this file adds exactly one field. The xsi:type is set by
    ''' choosing TargetCreateEquipment over another subclass, so this field only has to hold the
    ''' record.
    ''' </summary>
    Private equipmentField As equipment
    
    '''<remarks/>
    Public Property Equipment() As equipment
        Get
            ' Returns the field unchanged. Nothing here caches, converts or counts reads, so
            ' calling it more than once has no side effect.
            Return Me.equipmentField
        End Get
        Set
            ' Assigning Nothing after a value was set clears it, and the next serialization then
            ' leaves out the Equipment element.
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
    ''' Apart from case, the property and its type share a name. VB ignores case, and an As clause
    ''' looks up only types, so As email resolves to the email type and not to the Email property.
    ''' </summary>
    Private emailField As email
    
    '''<remarks/>
    Public Property Email() As email
        Get
            ' Returns Nothing until a value is assigned. Code that reads the property back before
            ' sending has to allow for that.
            Return Me.emailField
        End Get
        Set
            ' Nothing checks that the record is complete. Whatever object is assigned is
            ' serialized as given.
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
    ''' DynamicEntity carries the record as a generic entity. Use it for an entity that has no
    ''' typed class here, or where the attributes are only known at run time.
    ''' </summary>
    Private entityField As DynamicEntity
    
    '''<remarks/>
    Public Property Entity() As DynamicEntity
        Get
            ' Returns the stored DynamicEntity reference, and the wrapper makes no copy of its
            ' own. The element is written under the name Entity whatever kind of record the
            ' DynamicEntity describes.
            Return Me.entityField
        End Get
        Set
            ' The property is named Entity, not after a record type. TargetCompoundDynamic and
            ' TargetScheduleDynamic also use an Entity element, but inside their own xsi:type, so
            ' the wrapper class still decides which request shape is sent.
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
    ''' This sends one condition as its own create target. To create a rule together with its
    ''' conditions, use TargetCompoundDuplicateRule.
    ''' </summary>
    Private duplicateRuleConditionField As duplicaterulecondition
    
    '''<remarks/>
    Public Property DuplicateRuleCondition() As duplicaterulecondition
        Get
            ' The getter does no lookup. A condition read back here is the exact object stored, or
            ' Nothing if none was set.
            Return Me.duplicateRuleConditionField
        End Get
        Set
            ' Nothing in this class ties the condition to a rule. The setter accepts any condition
            ' value, and the wrapper sends it as it stands.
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
    ''' This creates the rule alone. TargetCompoundDuplicateRule is a separate type with its own
    ''' xsi:type, and it carries the conditions in the same request.
    ''' </summary>
    Private duplicateRuleField As duplicaterule
    
    '''<remarks/>
    Public Property DuplicateRule() As duplicaterule
        Get
            ' Returns Nothing until set. Serializing the wrapper in that state writes the xsi:type
            ' with no DuplicateRule element inside.
            Return Me.duplicateRuleField
        End Get
        Set
            ' Stored as given. This class has no array member, so it cannot carry conditions
            ' alongside the rule.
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
    ''' SerializableAttribute on a derived class also makes runtime serialization walk the
    ''' TargetCreate base, so that base must be serializable too, or the formatter throws when it
    ''' serializes an instance of this class.
    ''' </summary>
    Private discountTypeField As discounttype
    
    '''<remarks/>
    Public Property DiscountType() As discounttype
        Get
            ' Read by XmlSerializer during writing, after any members the TargetCreate base
            ' contributes.
            Return Me.discountTypeField
        End Get
        Set
            ' Stores the reference without checks. An instance read back by XmlSerializer gets its
            ' value only through this setter.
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
    ''' The property below is the only code in this class that touches this field.
    ''' </summary>
    Private discountField As discount
    
    '''<remarks/>
    Public Property Discount() As discount
        Get
            ' Returns Nothing when no Discount element was present in XML that was read, or when
            ' no value was assigned.
            Return Me.discountField
        End Get
        Set
            ' Accepts Nothing, which clears the record so that the next serialization writes no
            ' Discount element.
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
    ''' The field is private, so XmlSerializer sees the record only through the public
    ''' CustomerRelationship property, and it needs both the getter and the setter to round-trip the
    ''' value.
    ''' </summary>
    Private customerRelationshipField As customerrelationship
    
    '''<remarks/>
    Public Property CustomerRelationship() As customerrelationship
        Get
            ' Returns the stored reference with no side effects.
            Return Me.customerRelationshipField
        End Get
        Set
            ' No validation is done, so an incomplete record is serialized as is.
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
    ''' As with the other single-record wrappers, the choice of this subclass, not the field type,
    ''' decides which create target the XML names.
    ''' </summary>
    Private customerOpportunityRoleField As customeropportunityrole
    
    '''<remarks/>
    Public Property CustomerOpportunityRole() As customeropportunityrole
        Get
            ' Nothing until assigned or read from a CustomerOpportunityRole element.
            Return Me.customerOpportunityRoleField
        End Get
        Set
            ' Replaces any earlier value. The wrapper holds one record at a time and keeps no
            ' history.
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
    ''' One address per wrapper: the field is a single reference, not an array, so creating several
    ''' addresses takes one TargetCreateCustomerAddress each.
    ''' </summary>
    Private customerAddressField As customeraddress
    
    '''<remarks/>
    Public Property CustomerAddress() As customeraddress
        Get
            ' Returns the reference unchanged, and returns Nothing when no address was supplied.
            Return Me.customerAddressField
        End Get
        Set
            ' Stores the address as given. Assigning Nothing drops the CustomerAddress element
            ' from the next write.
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
    ''' XmlSerializer needs a public parameterless constructor on this class. None is declared, so
    ''' VB supplies the default one, and declaring a constructor with parameters would take that
    ''' default away and make the class unusable by the serializer.
    ''' </summary>
    Private contractTemplateField As contracttemplate
    
    '''<remarks/>
    Public Property ContractTemplate() As contracttemplate
        Get
            ' The getter only reads the field. The serializer calls it once for each write of the
            ' wrapper.
            Return Me.contractTemplateField
        End Get
        Set
            ' The setter only writes the field. The serializer calls it when it meets a
            ' ContractTemplate element while reading.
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
    ''' One contract line per wrapper. Unlike the compound targets, this type has no array of
    ''' details.
    ''' </summary>
    Private contractDetailField As contractdetail
    
    '''<remarks/>
    Public Property ContractDetail() As contractdetail
        Get
            ' Returns Nothing when unset, and the ContractDetail element is then left out of the
            ' XML.
            Return Me.contractDetailField
        End Get
        Set
            ' Stored as passed, with no checks on its contents.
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
    ''' The field name differs from the property name, and only the property name reaches the XML as
    ''' the element Contract.
    ''' </summary>
    Private contractField As contract
    
    '''<remarks/>
    Public Property Contract() As contract
        Get
            ' Returns the stored reference with no side effects.
            Return Me.contractField
        End Get
        Set
            ' Assigning Nothing clears the record. Assigning again replaces it.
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
    ''' Its declared type must be marked serializable for runtime serialization of a wrapper that
    ''' holds a value.
    ''' </summary>
    Private contactField As contact
    
    '''<remarks/>
    Public Property Contact() As contact
        Get
            ' Nothing until assigned. XmlSerializer calls this getter to decide whether a Contact
            ' element is written.
            Return Me.contactField
        End Get
        Set
            ' Stores the contact as given. Nothing checks that required attributes are filled.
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
    ''' A single reference, so one group per wrapper.
    ''' </summary>
    Private constraintBasedGroupField As constraintbasedgroup
    
    '''<remarks/>
    Public Property ConstraintBasedGroup() As constraintbasedgroup
        Get
            ' Returns the stored reference directly.
            Return Me.constraintBasedGroupField
        End Get
        Set
            ' No validation happens. The value is used as is when the wrapper is serialized.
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
    ''' As a private field it is invisible to XmlSerializer, and the Competitor property below is
    ''' the member that carries it.
    ''' </summary>
    Private competitorField As competitor
    
    '''<remarks/>
    Public Property Competitor() As competitor
        Get
            ' Returns Nothing until the setter runs.
            Return Me.competitorField
        End Get
        Set
            ' Replaces any earlier value. Nothing clears it.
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
    ''' Holds one mapping. Creating several mappings takes one wrapper for each.
    ''' </summary>
    Private columnMappingField As columnmapping
    
    '''<remarks/>
    Public Property ColumnMapping() As columnmapping
        Get
            ' Read by the serializer when writing. Nothing means no ColumnMapping element is
            ' written.
            Return Me.columnMappingField
        End Get
        Set
            ' Written by the serializer only when a ColumnMapping element is read.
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
    ''' Like every TargetCreate subclass here, this adds only the record field. Any other data the
    ''' request needs comes from the base or from the request itself.
    ''' </summary>
    Private campaignResponseField As campaignresponse
    
    '''<remarks/>
    Public Property CampaignResponse() As campaignresponse
        Get
            ' Returns the stored reference with no side effects.
            Return Me.campaignResponseField
        End Get
        Set
            ' Stores the value unchecked, and Nothing is accepted.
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
    ''' The element is written as CampaignActivity, the property name, not under the field's name.
    ''' </summary>
    Private campaignActivityField As campaignactivity
    
    '''<remarks/>
    Public Property CampaignActivity() As campaignactivity
        Get
            ' Nothing until assigned or read from XML.
            Return Me.campaignActivityField
        End Get
        Set
            ' Replaces the held record. The wrapper never holds more than one.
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
    ''' Apart from case, the field type and the property share a name. In the As clause VB resolves
    ''' that name to the type, so the declaration is not read as a reference to the property.
    ''' </summary>
    Private campaignField As campaign
    
    '''<remarks/>
    Public Property Campaign() As campaign
        Get
            ' Returns the field as stored.
            Return Me.campaignField
        End Get
        Set
            ' No checks are made. A Nothing value leaves the Campaign element out when
            ' serializing.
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
    ''' Holds the calendar as a single record. The fiscal calendar wrappers above are separate
    ''' subclasses with their own xsi:type values.
    ''' </summary>
    Private calendarField As calendar
    
    '''<remarks/>
    Public Property Calendar() As calendar
        Get
            ' Returns Nothing when no calendar has been set.
            Return Me.calendarField
        End Get
        Set
            ' Stored as given, and the next serialization writes it as the Calendar element.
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
    ''' The wrapper adds no state beyond this one reference.
    ''' </summary>
    Private businessUnitNewsArticleField As businessunitnewsarticle
    
    '''<remarks/>
    Public Property BusinessUnitNewsArticle() As businessunitnewsarticle
        Get
            ' Returns the reference unchanged.
            Return Me.businessUnitNewsArticleField
        End Get
        Set
            ' Accepts any value, Nothing included, without validation.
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
    ''' Runtime serialization stores this private field under its own name, while XmlSerializer uses
    ''' the property BusinessUnit. The two forms are named independently.
    ''' </summary>
    Private businessUnitField As businessunit
    
    '''<remarks/>
    Public Property BusinessUnit() As businessunit
        Get
            ' Nothing until assigned. If the serializer finds Nothing, it writes no BusinessUnit
            ' element.
            Return Me.businessUnitField
        End Get
        Set
            ' Replaces the stored reference. No other field is affected.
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
    ''' One task per wrapper, held as a single reference.
    ''' </summary>
    Private businessTaskField As businesstask
    
    '''<remarks/>
    Public Property BusinessTask() As businesstask
        Get
            ' Returns the stored value with no side effects.
            Return Me.businessTaskField
        End Get
        Set
            ' Stored unchecked. The element written is BusinessTask.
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
    ''' Holds one map. The property below is the only code that reads or writes it.
    ''' </summary>
    Private attributeMapField As attributemap
    
    '''<remarks/>
    Public Property AttributeMap() As attributemap
        Get
            ' Returns Nothing when no AttributeMap element was read or no value was set.
            Return Me.attributeMapField
        End Get
        Set
            ' Assigning Nothing clears it for the next write.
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
    ''' Holds the record as one reference. Nothing in this wrapper starts or tracks the operation.
    ''' </summary>
    Private asyncOperationField As asyncoperation
    
    '''<remarks/>
    Public Property AsyncOperation() As asyncoperation
        Get
            ' Returns the stored reference directly.
            Return Me.asyncOperationField
        End Get
        Set
            ' Stored as passed, with no validation.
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
    ''' This is not interchangeable with TargetScheduleAppointment. The two derive from
    ''' different bases and serialize under different type names, so each only fits a request
    ''' that expects its own base.
    ''' </summary>
    Private appointmentField As appointment
    
    '''<remarks/>
    Public Property Appointment() As appointment
        Get
            ' Returns the appointment as stored, or Nothing if unset.
            Return Me.appointmentField
        End Get
        Set
            ' Stores the reference unchecked. The same appointment may also be placed in a
            ' TargetScheduleAppointment, since neither wrapper takes ownership of it.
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
    ''' A separate subclass from the fixed monthly one, so the two calendar kinds go out under
    ''' different xsi:type values even though each holds one record.
    ''' </summary>
    Private annualFiscalCalendarField As annualfiscalcalendar
    
    '''<remarks/>
    Public Property AnnualFiscalCalendar() As annualfiscalcalendar
        Get
            ' Returns the stored calendar, or Nothing.
            Return Me.annualFiscalCalendarField
        End Get
        Set
            ' Replaces any earlier calendar. No checks are made.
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
    ''' One note per wrapper, held as a single reference.
    ''' </summary>
    Private annotationField As annotation
    
    '''<remarks/>
    Public Property Annotation() As annotation
        Get
            ' Returns the note unchanged. The serializer writes it as the Annotation element when
            ' it is not Nothing.
            Return Me.annotationField
        End Get
        Set
            ' Stored as given. Assigning Nothing drops the element.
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
    ''' Holds one attachment. Several attachments take several wrappers.
    ''' </summary>
    Private activityMimeAttachmentField As activitymimeattachment
    
    '''<remarks/>
    Public Property ActivityMimeAttachment() As activitymimeattachment
        Get
            ' Returns the stored reference with no side effects.
            Return Me.activityMimeAttachmentField
        End Get
        Set
            ' No validation is made of the attachment's contents.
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
    ''' Only the Account element is written. Any setting on the TargetCreate base is serialized
    ''' as well and appears before it.
    ''' </summary>
    Private accountField As account
    
    '''<remarks/>
    Public Property Account() As account
        Get
            ' Returns Nothing until assigned. In that state only the base part is written.
            Return Me.accountField
        End Get
        Set
            ' Stores the account as given. Nothing is accepted and clears the element.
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
    ''' TargetCompound is MustInherit and declares no members. A compound target is always one
    ''' of the subtypes named in its XmlInclude list. This class must stay in that list: a
    ''' subtype missing from it makes the serializer throw an InvalidOperationException when it
    ''' meets the instance.
    ''' </summary>
    Private salesOrderField As salesorder
    
    ''' <summary>
    ''' Without an Order setting, the serializer follows member order. Keep the header declared
    ''' before the detail array so the SalesOrder element is written before SalesOrderDetails.
    ''' </summary>
    Private salesOrderDetailsField() As salesorderdetail
    
    '''<remarks/>
    Public Property SalesOrder() As salesorder
        Get
            ' Returns the header as stored. If it is Nothing, the SalesOrder element is left out,
            ' but the details array is still written when it is set.
            Return Me.salesOrderField
        End Get
        Set
            ' Stored without checks. Nothing here requires a header to be present when details
            ' are.
            Me.salesOrderField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property SalesOrderDetails() As salesorderdetail()
        Get
            ' Returns the array itself, not a copy, because arrays are reference types. A caller
            ' that edits elements through this reference changes what will be serialized.
            Return Me.salesOrderDetailsField
        End Get
        Set
            ' The array reference is stored as given, with no check that the details belong to
            ' the order above. Matching them is left to the service.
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
    ''' This must stay listed in TargetCompound's XmlInclude attributes for the serializer to
    ''' accept it.
    ''' </summary>
    Private quoteField As quote
    
    ''' <summary>
    ''' Declared after the quote so that QuoteDetails is written after Quote.
    ''' </summary>
    Private quoteDetailsField() As quotedetail
    
    '''<remarks/>
    Public Property Quote() As quote
        Get
            ' Returns the quote, or Nothing. Nothing omits the Quote element while QuoteDetails
            ' may still appear.
            Return Me.quoteField
        End Get
        Set
            ' Stored as given, with no check against the detail lines.
            Me.quoteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property QuoteDetails() As quotedetail()
        Get
            ' With IsNullable:=false, a Nothing entry in the array is not written. An array of
            ' three with one Nothing entry produces two item elements and reads back with length
            ' two.
            Return Me.quoteDetailsField
        End Get
        Set
            ' Stores the array reference, so later edits to its elements show up when it is
            ' serialized. An empty array writes an empty QuoteDetails wrapper, while Nothing
            ' writes none.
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
    ''' This must stay listed in TargetCompound's XmlInclude attributes for the serializer to
    ''' accept it.
    ''' </summary>
    Private invoiceField As invoice
    
    ''' <summary>
    ''' Declared after the invoice so that InvoiceDetails is written after Invoice.
    ''' </summary>
    Private invoiceDetailsField() As invoicedetail
    
    '''<remarks/>
    Public Property Invoice() As invoice
        Get
            ' Returns the invoice as stored, or Nothing when unset.
            Return Me.invoiceField
        End Get
        Set
            ' Stored without validation. Nothing ties it to the detail lines below.
            Me.invoiceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property InvoiceDetails() As invoicedetail()
        Get
            ' Returns the array itself. Item order in the XML follows the array's index order,
            ' from 0 upward.
            Return Me.invoiceDetailsField
        End Get
        Set
            ' Keeps the caller's array reference. Nothing entries are skipped when written because
            ' of IsNullable:=false.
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
    ''' This is the generic form of a compound target. The parent and its children are all
    ''' DynamicEntity, so no typed classes are needed.
    ''' </summary>
    Private entityField As DynamicEntity
    
    ''' <summary>
    ''' The child entities travel in the ChildEntities wrapper after the parent Entity element.
    ''' They keep the order they have in the array.
    ''' </summary>
    Private childEntitiesField() As DynamicEntity
    
    '''<remarks/>
    Public Property Entity() As DynamicEntity
        Get
            ' Returns the parent DynamicEntity as stored, with no copy made.
            Return Me.entityField
        End Get
        Set
            ' Stores the parent without checks. A Nothing parent leaves out the Entity element
            ' while ChildEntities may still be written.
            Me.entityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property ChildEntities() As DynamicEntity()
        Get
            ' Returns the array reference, so edits to its elements affect the next serialization.
            Return Me.childEntitiesField
        End Get
        Set
            ' Stored as given. A Nothing child is skipped on write, and an empty array yields an
            ' empty ChildEntities element.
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
    ''' Unlike TargetCreateDuplicateRule, this carries the rule and its conditions in one
    ''' request. It must stay listed in TargetCompound's XmlInclude attributes.
    ''' </summary>
    Private duplicateRuleField As duplicaterule
    
    ''' <summary>
    ''' The conditions are written after the DuplicateRule element, in array order.
    ''' </summary>
    Private duplicateRuleConditionsField() As duplicaterulecondition
    
    '''<remarks/>
    Public Property DuplicateRule() As duplicaterule
        Get
            ' Returns the rule, or Nothing if none was set.
            Return Me.duplicateRuleField
        End Get
        Set
            ' Stored as given. Nothing here checks that the conditions below belong to it.
            Me.duplicateRuleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property DuplicateRuleConditions() As duplicaterulecondition()
        Get
            ' Returns the conditions array itself, not a copy.
            Return Me.duplicateRuleConditionsField
        End Get
        Set
            ' Keeps the caller's array. Nothing entries are not written, and the written count is
            ' the number of non-Nothing entries.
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
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetScheduleServiceAppointment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetScheduleDynamic))>  _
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
    ''' TargetSchedule is MustInherit and declares no members, so a schedule target is always
    ''' one of its three included subtypes. This class must remain in the TargetSchedule
    ''' XmlInclude list, or serializing it through the base throws.
    ''' </summary>
    Private serviceAppointmentField As serviceappointment
    
    '''<remarks/>
    Public Property ServiceAppointment() As serviceappointment
        Get
            ' Returns the stored service appointment, or Nothing when unset.
            Return Me.serviceAppointmentField
        End Get
        Set
            ' Stored without validation. Nothing omits the ServiceAppointment element.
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
    ''' This is the generic schedule target, holding the activity as a DynamicEntity. It is a
    ''' different type from TargetCreateDynamic and TargetCompoundDynamic even though the member
    ''' name is the same.
    ''' </summary>
    Private entityField As DynamicEntity
    
    '''<remarks/>
    Public Property Entity() As DynamicEntity
        Get
            ' Returns the stored DynamicEntity. The Entity element is written inside the
            ' TargetScheduleDynamic type.
            Return Me.entityField
        End Get
        Set
            ' Accepts any DynamicEntity or Nothing, with no check that it describes an activity.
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
    ''' This wraps an appointment for a schedule request. Its xsi:type differs from
    ''' TargetCreateAppointment, so the same appointment object has to be placed in the wrapper
    ''' that matches the request.
    ''' </summary>
    Private appointmentField As appointment
    
    '''<remarks/>
    Public Property Appointment() As appointment
        Get
            ' Returns the appointment as stored, or Nothing.
            Return Me.appointmentField
        End Get
        Set
            ' Stores the reference unchecked. This is the same appointment type that
            ' TargetCreateAppointment holds.
            Me.appointmentField = value
        End Set
    End Property
End Class
