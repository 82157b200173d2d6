' Each class derives from TargetUpdate and wraps exactly one entity object in a private field
' behind a public read/write property, so the object can go anywhere a TargetUpdate is accepted. A
' caller builds the entity, assigns it through the property, and hands the wrapper on. The
' XmlTypeAttribute on every class places it in the CRM web-service namespace, so XmlSerializer
' writes and reads it under that namespace. No class shares state with another, and no accessor
' checks its input. Option Strict Off allows implicit narrowing conversions and late binding here,
' while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateKbArticleTemplate
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field is the class's only state. Because the class is marked Serializable, runtime
    ''' serialization stores this private field under its own name, so renaming it changes the
    ''' serialized form.
    ''' </summary>
    Private kbArticleTemplateField As kbarticletemplate
    
    '''<remarks/>
    Public Property KbArticleTemplate() As kbarticletemplate
        Get
            ' XmlSerializer works through this public property, not the field, so the XML element
            ' name comes from the property name KbArticleTemplate.
            Return Me.kbArticleTemplateField
        End Get
        Set
            ' No checks run here. The last value assigned is what the getter returns and what gets
            ' serialized.
            Me.kbArticleTemplateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateKbArticleComment
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field is the only data the wrapper carries. Nothing sets it at construction, so it
    ''' holds its type's default until the property is assigned.
    ''' </summary>
    Private kbArticleCommentField As kbarticlecomment
    
    '''<remarks/>
    Public Property KbArticleComment() As kbarticlecomment
        Get
            ' Renaming this property renames the XML element that XmlSerializer emits and expects
            ' when reading, which changes the wire format.
            Return Me.kbArticleCommentField
        End Get
        Set
            ' A plain overwrite, so assigning twice keeps only the second comment object.
            Me.kbArticleCommentField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateKbArticle
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field backs the KbArticle property. Binary or runtime serialization captures it by its
    ''' field name because of the Serializable attribute.
    ''' </summary>
    Private kbArticleField As kbarticle
    
    '''<remarks/>
    Public Property KbArticle() As kbarticle
        Get
            ' XmlSerializer needs both this getter and the setter below to be public to round-trip
            ' the value. Removing either stops the member from being written or read.
            Return Me.kbArticleField
        End Get
        Set
            ' The assignment is stored as given, with no validation of the article's contents.
            Me.kbArticleField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateIsvConfig
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field holds the one payload of this update target. The class adds no state beyond this
    ''' field and whatever TargetUpdate declares.
    ''' </summary>
    Private isvConfigField As isvconfig
    
    '''<remarks/>
    Public Property IsvConfig() As isvconfig
        Get
            ' The getter returns the stored value unchanged. The element name in XML is IsvConfig,
            ' taken from the property name.
            Return Me.isvConfigField
        End Get
        Set
            ' The setter only replaces the field. There is no change notification, so holders of
            ' the old value are not told.
            Me.isvConfigField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateInvoiceDetail
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field stores the invoice line object assigned through InvoiceDetail. It is the member
    ''' that runtime serialization records.
    ''' </summary>
    Private invoiceDetailField As invoicedetail
    
    '''<remarks/>
    Public Property InvoiceDetail() As invoicedetail
        Get
            ' The value is returned exactly as last set. Since no code here computes anything,
            ' reading it twice gives the same result.
            Return Me.invoiceDetailField
        End Get
        Set
            ' There is no guard, so any value of the declared type, or Nothing, is accepted.
            Me.invoiceDetailField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateInvoice
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field backs the Invoice property. The field and property differ only in letter case and
    ''' prefix, which keeps the two names distinct in case-insensitive VB.
    ''' </summary>
    Private invoiceField As invoice
    
    '''<remarks/>
    Public Property Invoice() As invoice
        Get
            ' XmlSerializer serializes this property under the element name Invoice, within the
            ' namespace set by the class attribute.
            Return Me.invoiceField
        End Get
        Set
            ' The setter stores the value straight away and leaves nothing else pending.
            Me.invoiceField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateIncidentResolution
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field holds the resolution object for this update target. It is the sole state that the
    ''' Serializable attribute captures for this class.
    ''' </summary>
    Private incidentResolutionField As incidentresolution
    
    '''<remarks/>
    Public Property IncidentResolution() As incidentresolution
        Get
            ' DebuggerStepThrough on the class makes the debugger step over this accessor rather
            ' than into it.
            Return Me.incidentResolutionField
        End Get
        Set
            ' The setter overwrites the field without a check, so the caller is responsible for
            ' what it holds.
            Me.incidentResolutionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateIncident
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field stores the incident payload. Its default stays in place until the Incident
    ''' property is assigned.
    ''' </summary>
    Private incidentField As incident
    
    '''<remarks/>
    Public Property Incident() As incident
        Get
            ' Because XmlSerializer reads this property, its name fixes the XML element name
            ' Incident.
            Return Me.incidentField
        End Get
        Set
            ' The setter performs a single assignment with no side effects on the base
            ' TargetUpdate state.
            Me.incidentField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateImportMap
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field backs ImportMap. Renaming it affects runtime serialization, but not the XML
    ''' output, which follows the property.
    ''' </summary>
    Private importMapField As importmap
    
    '''<remarks/>
    Public Property ImportMap() As importmap
        Get
            ' The getter returns the stored map object as-is, with no copy or transformation
            ' performed here.
            Return Me.importMapField
        End Get
        Set
            ' The setter accepts the value unconditionally, and a later assignment replaces an
            ' earlier one.
            Me.importMapField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateImportJob
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field is the only payload this wrapper carries, holding the import job to update.
    ''' </summary>
    Private importJobField As importjob
    
    '''<remarks/>
    Public Property ImportJob() As importjob
        Get
            ' The element name ImportJob in serialized XML comes from this property's name.
            Return Me.importJobField
        End Get
        Set
            ' The setter stores the value without validation. Whatever is here when the object is
            ' serialized is what gets sent.
            Me.importJobField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateImportFile
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field holds the file object assigned through ImportFile and is captured by runtime
    ''' serialization under its field name.
    ''' </summary>
    Private importFileField As importfile
    
    '''<remarks/>
    Public Property ImportFile() As importfile
        Get
            ' The getter returns the field unchanged, and it stays public so XmlSerializer can
            ' emit it.
            Return Me.importFileField
        End Get
        Set
            ' The setter overwrites the field with no null or content checks.
            Me.importFileField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateImportData
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field stores the import data payload, the only state this class adds to TargetUpdate.
    ''' </summary>
    Private importDataField As importdata
    
    '''<remarks/>
    Public Property ImportData() As importdata
        Get
            ' XmlSerializer writes this property as an element named ImportData within the class's
            ' XML namespace.
            Return Me.importDataField
        End Get
        Set
            ' The setter performs a plain assignment, and the most recent value wins.
            Me.importDataField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateImport
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field backs the Import property. Private fields are ignored by XmlSerializer, so only
    ''' the property below reaches the XML.
    ''' </summary>
    Private importField As import
    
    '''<remarks/>
    Public Property Import() As import
        Get
            ' The getter returns whatever was last assigned, or the type's default if nothing was.
            Return Me.importField
        End Get
        Set
            ' There is no validation here, so the caller must supply a complete import object.
            Me.importField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateFixedMonthlyFiscalCalendar
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field holds the fiscal-calendar payload. Under the Serializable attribute it is
    ''' recorded by its field name.
    ''' </summary>
    Private fixedMonthlyFiscalCalendarField As fixedmonthlyfiscalcalendar
    
    '''<remarks/>
    Public Property FixedMonthlyFiscalCalendar() As fixedmonthlyfiscalcalendar
        Get
            ' The property name FixedMonthlyFiscalCalendar becomes the XML element name, so
            ' renaming it changes what the serializer reads and writes.
            Return Me.fixedMonthlyFiscalCalendarField
        End Get
        Set
            ' The setter stores the value directly, with no range or consistency checks on the
            ' calendar.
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
Public Class TargetUpdateFax
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field stores the fax payload, the single member this wrapper adds.
    ''' </summary>
    Private faxField As fax
    
    '''<remarks/>
    Public Property Fax() As fax
        Get
            ' The getter returns the field as-is and serializes under the element name Fax.
            Return Me.faxField
        End Get
        Set
            ' The setter overwrites the field unconditionally.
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
Public Class TargetUpdateEquipment
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field holds the equipment object for the update and is captured by runtime
    ''' serialization.
    ''' </summary>
    Private equipmentField As equipment
    
    '''<remarks/>
    Public Property Equipment() As equipment
        Get
            ' Both accessors must stay public for XmlSerializer to write and read this value.
            Return Me.equipmentField
        End Get
        Set
            ' The setter assigns without checks, so a second assignment discards the first.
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
Public Class TargetUpdateEmail
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field backs the Email property and is this class's only state.
    ''' </summary>
    Private emailField As email
    
    '''<remarks/>
    Public Property Email() As email
        Get
            ' The element name Email in XML comes from this property name, within the class's
            ' namespace.
            Return Me.emailField
        End Get
        Set
            ' The setter stores the value exactly as supplied.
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
Public Class TargetUpdateDynamic
    Inherits TargetUpdate
    
    ''' <summary>
    ''' Unlike the other wrappers, this field and its property are named for the role Entity rather
    ''' than for the payload type DynamicEntity.
    ''' </summary>
    Private entityField As DynamicEntity
    
    '''<remarks/>
    Public Property Entity() As DynamicEntity
        Get
            ' XmlSerializer derives the element name from the property, so this class writes an
            ' element named Entity, not DynamicEntity.
            Return Me.entityField
        End Get
        Set
            ' The setter performs no inspection of the dynamic entity's contents and simply stores
            ' it.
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
Public Class TargetUpdateDuplicateRuleCondition
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field holds the duplicate-rule condition payload, recorded by name under runtime
    ''' serialization.
    ''' </summary>
    Private duplicateRuleConditionField As duplicaterulecondition
    
    '''<remarks/>
    Public Property DuplicateRuleCondition() As duplicaterulecondition
        Get
            ' The getter returns the stored condition unchanged, serialized under the element name
            ' DuplicateRuleCondition.
            Return Me.duplicateRuleConditionField
        End Get
        Set
            ' The setter overwrites the field with no validation.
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
Public Class TargetUpdateDuplicateRule
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field stores the duplicate rule object, the sole state this class adds.
    ''' </summary>
    Private duplicateRuleField As duplicaterule
    
    '''<remarks/>
    Public Property DuplicateRule() As duplicaterule
        Get
            ' Renaming this property would rename the DuplicateRule element in the XML.
            Return Me.duplicateRuleField
        End Get
        Set
            ' The setter makes a plain assignment, so the last value set is the one serialized.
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
Public Class TargetUpdateDisplayString
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field backs DisplayString and keeps its type's default until assigned.
    ''' </summary>
    Private displayStringField As displaystring
    
    '''<remarks/>
    Public Property DisplayString() As displaystring
        Get
            ' XmlSerializer reads this public property, which gives the XML element its name.
            Return Me.displayStringField
        End Get
        Set
            ' The setter stores the value without checking it.
            Me.displayStringField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetUpdateDiscountType
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field holds the discount-type payload and is captured by the Serializable attribute
    ''' under its field name.
    ''' </summary>
    Private discountTypeField As discounttype
    
    '''<remarks/>
    Public Property DiscountType() As discounttype
        Get
            ' The getter returns the field unchanged, and its property name sets the element name
            ' DiscountType.
            Return Me.discountTypeField
        End Get
        Set
            ' The setter replaces any earlier value with no side effects.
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
Public Class TargetUpdateDiscount
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field stores the discount object. It is a separate class from TargetUpdateDiscountType,
    ''' with its own payload type.
    ''' </summary>
    Private discountField As discount
    
    '''<remarks/>
    Public Property Discount() As discount
        Get
            ' The element name Discount is taken from this property when serialized.
            Return Me.discountField
        End Get
        Set
            ' The setter assigns without validation.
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
Public Class TargetUpdateCustomerRelationship
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field holds the customer-relationship payload for this update target.
    ''' </summary>
    Private customerRelationshipField As customerrelationship
    
    '''<remarks/>
    Public Property CustomerRelationship() As customerrelationship
        Get
            ' XmlSerializer emits this property as the CustomerRelationship element.
            Return Me.customerRelationshipField
        End Get
        Set
            ' The setter stores the value directly, and a later assignment wins.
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
Public Class TargetUpdateCustomerOpportunityRole
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field backs CustomerOpportunityRole and is the class's sole state.
    ''' </summary>
    Private customerOpportunityRoleField As customeropportunityrole
    
    '''<remarks/>
    Public Property CustomerOpportunityRole() As customeropportunityrole
        Get
            ' The getter returns the stored role object unchanged.
            Return Me.customerOpportunityRoleField
        End Get
        Set
            ' The setter performs no checks on the value it stores.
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
Public Class TargetUpdateCustomerAddress
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field stores the customer address payload and is recorded by name under runtime
    ''' serialization.
    ''' </summary>
    Private customerAddressField As customeraddress
    
    '''<remarks/>
    Public Property CustomerAddress() As customeraddress
        Get
            ' The property name CustomerAddress becomes the XML element name.
            Return Me.customerAddressField
        End Get
        Set
            ' The setter overwrites the field unconditionally.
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
Public Class TargetUpdateContractTemplate
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field holds the contract template payload for the update.
    ''' </summary>
    Private contractTemplateField As contracttemplate
    
    '''<remarks/>
    Public Property ContractTemplate() As contracttemplate
        Get
            ' Both accessors stay public so XmlSerializer can round-trip this member.
            Return Me.contractTemplateField
        End Get
        Set
            ' The setter makes a plain assignment with no validation.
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
Public Class TargetUpdateContractDetail
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field stores the contract line object assigned through ContractDetail.
    ''' </summary>
    Private contractDetailField As contractdetail
    
    '''<remarks/>
    Public Property ContractDetail() As contractdetail
        Get
            ' The getter returns the field unchanged, serialized as the ContractDetail element.
            Return Me.contractDetailField
        End Get
        Set
            ' The setter replaces the stored value without checks.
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
Public Class TargetUpdateContract
    Inherits TargetUpdate
    
    ''' <summary>
    ''' The type is named from the global root, so the lookup cannot bind to a closer member or
    ''' namespace also called contract. The property below uses the short name, and both must keep
    ''' naming the same type for the accessors to stay plain assignments.
    ''' </summary>
    Private contractField As Global.IntegrationSuite.CRM_crm99.contract
    
    '''<remarks/>
    Public Property Contract() As contract
        Get
            ' XmlSerializer writes this property as an element named Contract.
            Return Me.contractField
        End Get
        Set
            ' The setter stores the value without validation. Under Option Strict Off, a
            ' mismatched type here would be converted implicitly rather than rejected at compile
            ' time.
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
Public Class TargetUpdateContact
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field backs the Contact property and is the only state this wrapper adds.
    ''' </summary>
    Private contactField As contact
    
    '''<remarks/>
    Public Property Contact() As contact
        Get
            ' The element name Contact comes from this property during XML serialization.
            Return Me.contactField
        End Get
        Set
            ' The setter overwrites the field, and the last assignment is what gets serialized.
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
Public Class TargetUpdateConstraintBasedGroup
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field holds the constraint-based group payload and is recorded by field name under
    ''' runtime serialization.
    ''' </summary>
    Private constraintBasedGroupField As constraintbasedgroup
    
    '''<remarks/>
    Public Property ConstraintBasedGroup() As constraintbasedgroup
        Get
            ' The getter returns the stored group unchanged.
            Return Me.constraintBasedGroupField
        End Get
        Set
            ' The setter performs a plain assignment with no checks.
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
Public Class TargetUpdateCompetitor
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field stores the competitor object for the update.
    ''' </summary>
    Private competitorField As competitor
    
    '''<remarks/>
    Public Property Competitor() As competitor
        Get
            ' The property name Competitor sets the XML element name, so renaming it changes the
            ' wire format.
            Return Me.competitorField
        End Get
        Set
            ' The setter accepts any value of the declared type without validation.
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
Public Class TargetUpdateCampaignResponse
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field backs CampaignResponse and keeps its type's default until assigned.
    ''' </summary>
    Private campaignResponseField As campaignresponse
    
    '''<remarks/>
    Public Property CampaignResponse() As campaignresponse
        Get
            ' XmlSerializer serializes this property under the element name CampaignResponse.
            Return Me.campaignResponseField
        End Get
        Set
            ' The setter stores the value directly.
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
Public Class TargetUpdateCampaignActivity
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field holds the campaign activity payload and is this class's sole state.
    ''' </summary>
    Private campaignActivityField As campaignactivity
    
    '''<remarks/>
    Public Property CampaignActivity() As campaignactivity
        Get
            ' The getter returns the field as last set.
            Return Me.campaignActivityField
        End Get
        Set
            ' The setter overwrites the field unconditionally.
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
Public Class TargetUpdateCampaign
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field stores the campaign object. It is distinct from the activity and response
    ''' wrappers above, each of which holds its own type.
    ''' </summary>
    Private campaignField As campaign
    
    '''<remarks/>
    Public Property Campaign() As campaign
        Get
            ' The element name Campaign in XML comes from this property.
            Return Me.campaignField
        End Get
        Set
            ' The setter makes a plain assignment, so a second call replaces the first.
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
Public Class TargetUpdateCalendar
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field holds the calendar payload. It is a different type from the two fiscal-calendar
    ''' wrappers in this file.
    ''' </summary>
    Private calendarField As calendar
    
    '''<remarks/>
    Public Property Calendar() As calendar
        Get
            ' The getter returns the stored calendar unchanged.
            Return Me.calendarField
        End Get
        Set
            ' The setter performs no validation of the calendar's contents.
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
Public Class TargetUpdateBusinessUnitNewsArticle
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field backs BusinessUnitNewsArticle and is recorded by name under runtime
    ''' serialization.
    ''' </summary>
    Private businessUnitNewsArticleField As businessunitnewsarticle
    
    '''<remarks/>
    Public Property BusinessUnitNewsArticle() As businessunitnewsarticle
        Get
            ' XmlSerializer emits this property as the BusinessUnitNewsArticle element.
            Return Me.businessUnitNewsArticleField
        End Get
        Set
            ' The setter stores the value without checks.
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
Public Class TargetUpdateBusinessUnit
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field holds the business unit payload for the update.
    ''' </summary>
    Private businessUnitField As businessunit
    
    '''<remarks/>
    Public Property BusinessUnit() As businessunit
        Get
            ' The property name BusinessUnit fixes the XML element name.
            Return Me.businessUnitField
        End Get
        Set
            ' The setter overwrites the field, and the latest value wins.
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
Public Class TargetUpdateBusinessTask
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field stores the business task object and is this wrapper's only added state.
    ''' </summary>
    Private businessTaskField As businesstask
    
    '''<remarks/>
    Public Property BusinessTask() As businesstask
        Get
            ' The getter returns the field unchanged, serialized as BusinessTask.
            Return Me.businessTaskField
        End Get
        Set
            ' The setter assigns without validation.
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
Public Class TargetUpdateAsyncOperation
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field holds the async operation payload for this update target.
    ''' </summary>
    Private asyncOperationField As asyncoperation
    
    '''<remarks/>
    Public Property AsyncOperation() As asyncoperation
        Get
            ' XmlSerializer reads this property, so its name sets the AsyncOperation element.
            Return Me.asyncOperationField
        End Get
        Set
            ' The setter replaces the stored value with no side effects.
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
Public Class TargetUpdateAppointment
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field backs Appointment and keeps its type's default until the property is assigned.
    ''' </summary>
    Private appointmentField As appointment
    
    '''<remarks/>
    Public Property Appointment() As appointment
        Get
            ' The getter returns the appointment exactly as stored.
            Return Me.appointmentField
        End Get
        Set
            ' The setter performs a plain assignment without checks.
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
Public Class TargetUpdateAnnualFiscalCalendar
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field stores the annual fiscal-calendar payload and is recorded by field name under
    ''' runtime serialization.
    ''' </summary>
    Private annualFiscalCalendarField As annualfiscalcalendar
    
    '''<remarks/>
    Public Property AnnualFiscalCalendar() As annualfiscalcalendar
        Get
            ' The element name AnnualFiscalCalendar comes from this property in serialized XML.
            Return Me.annualFiscalCalendarField
        End Get
        Set
            ' The setter overwrites the field unconditionally.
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
Public Class TargetUpdateAnnotation
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field holds the annotation payload, the only state this class adds.
    ''' </summary>
    Private annotationField As annotation
    
    '''<remarks/>
    Public Property Annotation() As annotation
        Get
            ' Both accessors must remain public for XmlSerializer to write and read the
            ' annotation.
            Return Me.annotationField
        End Get
        Set
            ' The setter stores the value with no validation.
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
Public Class TargetUpdateActivityMimeAttachment
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field backs ActivityMimeAttachment and is captured by runtime serialization.
    ''' </summary>
    Private activityMimeAttachmentField As activitymimeattachment
    
    '''<remarks/>
    Public Property ActivityMimeAttachment() As activitymimeattachment
        Get
            ' The getter returns the stored attachment unchanged, serialized under the element
            ' name ActivityMimeAttachment.
            Return Me.activityMimeAttachmentField
        End Get
        Set
            ' The setter makes a plain assignment, so the last value set is the one sent.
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
Public Class TargetUpdateAccount
    Inherits TargetUpdate
    
    ''' <summary>
    ''' This field holds the account payload for the update and is this class's sole state.
    ''' </summary>
    Private accountField As account
    
    '''<remarks/>
    Public Property Account() As account
        Get
            ' XmlSerializer emits this property as the Account element within the class's
            ' namespace.
            Return Me.accountField
        End Get
        Set
            ' The setter overwrites the field without checks, like every other setter in this
            ' file.
            Me.accountField = value
        End Set
    End Property
End Class
