Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

' The entity types the Target* classes carry. Only account.name is set by a caller.

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class account
    Inherits BusinessEntity
    
    ''' <summary>
    ''' Starts as Nothing. XmlSerializer leaves out a string member that is Nothing, so an account
    ''' with no name serializes without a name element.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' A public read/write property is what XmlSerializer writes, here as element "name"; the
    ''' private backing field is not serialized by itself.
    ''' </summary>
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            ' The value is stored as given, with no trimming, length or null check.
            Me.nameField = value
        End Set
    End Property
End Class

''' <summary>
''' From here on, each class declares no members, so its serialized form holds only what it inherits
''' from BusinessEntity.
''' </summary>
<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class activitymimeattachment
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class annotation
    Inherits BusinessEntity
End Class

''' <summary>
''' XmlTypeAttribute sets no TypeName, so the XML type name is the class name itself. Renaming a
''' class here changes the type name written in the messages.
''' </summary>
<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class annualfiscalcalendar
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class appointment
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class asyncoperation
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class attributemap
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class businesstask
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class businessunit
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class businessunitnewsarticle
    Inherits BusinessEntity
End Class

''' <summary>
''' No class here declares a constructor, so each has the implicit public parameterless one that
''' XmlSerializer needs to create instances.
''' </summary>
<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class calendar
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class campaign
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class campaignactivity
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class campaignresponse
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class columnmapping
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class competitor
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class constraintbasedgroup
    Inherits BusinessEntity
End Class

''' <summary>
''' The Namespace string is the same on every class in this file; a type given a different namespace
''' would be written under that other namespace.
''' </summary>
<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class contact
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class contract
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class contractdetail
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class contracttemplate
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class customeraddress
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class customeropportunityrole
    Inherits BusinessEntity
End Class

''' <summary>
''' VB is case-insensitive, so two classes here may never differ only in letter case, even though
''' XML type names would.
''' </summary>
<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class customerrelationship
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class discount
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class discounttype
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class displaystring
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class duplicaterule
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class duplicaterulecondition
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class email
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class equipment
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class fax
    Inherits BusinessEntity
End Class

''' <summary>
''' annualfiscalcalendar, fixedmonthlyfiscalcalendar, monthlyfiscalcalendar, quarterlyfiscalcalendar
''' and semiannualfiscalcalendar share no base other than BusinessEntity, so none can stand in for
''' another.
''' </summary>
<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class fixedmonthlyfiscalcalendar
    Inherits BusinessEntity
End Class

''' <summary>
''' import, importdata, importfile, importjob and importmap are separate types; these declarations
''' carry no link between them.
''' </summary>
<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class import
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class importdata
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class importfile
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class importjob
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class importmap
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class incident
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class incidentresolution
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class invoice
    Inherits BusinessEntity
End Class

''' <summary>
''' invoice and invoicedetail are unrelated types here, so any tie between a header and its lines is
''' carried in data, not in the type.
''' </summary>
<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class invoicedetail
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class isvconfig
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class kbarticle
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class kbarticlecomment
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class kbarticletemplate
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class lead
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class letter
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class list
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class lookupmapping
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class mailmergetemplate
    Inherits BusinessEntity
End Class

''' <summary>
''' SerializableAttribute marks a class for runtime serialization; XmlSerializer works from the
''' public members and the XmlType settings instead.
''' </summary>
<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class monthlyfiscalcalendar
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class opportunity
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class opportunityclose
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class opportunityproduct
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class orderclose
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class organization
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class organizationui
    Inherits BusinessEntity
End Class

''' <summary>
''' None of these classes is NotInheritable, so further types may derive from any of them.
''' </summary>
<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class ownermapping
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class phonecall
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class picklistmapping
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class pluginassembly
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class plugintype
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class pricelevel
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class product
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class productpricelevel
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class quarterlyfiscalcalendar
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class queue
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class quote
    Inherits BusinessEntity
End Class

''' <summary>
''' quote, quoteclose and quotedetail, like salesorder and salesorderdetail, only inherit
''' BusinessEntity and add nothing of their own.
''' </summary>
<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class quoteclose
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class quotedetail
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class relationshiprole
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class relationshiprolemap
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class report
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class reportcategory
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class reportentity
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class reportvisibility
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class resourcespec
    Inherits BusinessEntity
End Class

''' <summary>
''' Adding a member to any of these classes adds an element to its serialized form under the same
''' namespace as the type.
''' </summary>
<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class role
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class salesliterature
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class salesliteratureitem
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class salesorder
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class salesorderdetail
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class savedquery
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class sdkmessageprocessingstep
    Inherits BusinessEntity
End Class

''' <summary>
''' The three sdkmessageprocessingstep types differ only in name, so the serializer tells them apart
''' by type name alone.
''' </summary>
<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class sdkmessageprocessingstepimage
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class sdkmessageprocessingstepsecureconfig
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class semiannualfiscalcalendar
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class service
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class serviceappointment
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class site
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class subject
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class systemuser
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class task
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class team
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class template
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class territory
    Inherits BusinessEntity
End Class

''' <summary>
''' Like every class here, transactioncurrency has no own state; an instance carries only
''' BusinessEntity's members.
''' </summary>
<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class transactioncurrency
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class transformationmapping
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class transformationparametermapping
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class uom
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class uomschedule
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class userquery
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class webwizard
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class wizardaccessprivilege
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class wizardpage
    Inherits BusinessEntity
End Class

''' <summary>
''' workflow, workflowdependency and workflowlog are three independent types with the same attribute
''' pair as the rest of the file.
''' </summary>
<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class workflow
    Inherits BusinessEntity
End Class

<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class workflowdependency
    Inherits BusinessEntity
End Class

''' <summary>
''' The file ends with workflowlog; every class in it keeps the same two attributes and the
''' BusinessEntity base.
''' </summary>
<System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class workflowlog
    Inherits BusinessEntity
End Class
