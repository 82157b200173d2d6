Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Client of the CRM web service. Execute sends one Request (its concrete type goes out as
''' xsi:type) and returns the Response the server names the same way; Delete removes one record.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="CrmServiceSoap", [Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CrmService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/crm/2006/WebServices/Execute", RequestNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", ResponseNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Execute(ByVal Request As Request) As <System.Xml.Serialization.XmlElementAttribute("Response")> Response
        ' Invoke finds this proxy method by the name "Execute", so that string must keep matching
        ' the method name. It serializes the one argument as a wrapped body element named after
        ' the parameter, posts it to the Url set on the base class, and blocks until the reply is
        ' parsed. Because Request is MustInherit, the serializer adds an xsi:type naming the
        ' runtime class, and that class must appear in Request's XmlInclude list or serialization
        ' throws before anything is sent. A SOAP fault in the reply is raised as a SoapException
        ' here.
        Dim results() As Object = Me.Invoke("Execute", New Object() {Request})
        ' Invoke puts the return value first in the results array, so index 0 holds the
        ' deserialized Response element. Its runtime class comes from the xsi:type in the reply,
        ' chosen among the types Response lists with XmlInclude. Callers then cast to the subclass
        ' they expect, such as WhoAmIResponse; if they guess the wrong subclass, that cast throws
        ' InvalidCastException in the caller, not here.
        Return CType(results(0), Response)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/crm/2006/WebServices/Delete", RequestNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", ResponseNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub Delete(ByVal entityName As String, ByVal id As System.Guid)
        ' Delete has no return value, so it ignores the results array. It still waits for the
        ' reply, and a fault still surfaces as a SoapException. In the wrapped style the two
        ' arguments go out as elements named entityName and id, taken from the parameter names, so
        ' renaming either parameter changes the message. The literal "Delete" must match this
        ' method's name for Invoke to find its SOAP attributes.
        Me.Invoke("Delete", New Object() {entityName, id})
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AssignRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(QueryScheduleRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ReassignObjectsSystemUserRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveBinaryDataActivityMimeAttachmentRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveBinaryDataAnnotationRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveBinaryDataSalesLiteratureItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveDeploymentLicenseRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveItemCampaignActivityRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveItemCampaignRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveMemberListRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveMembersTeamRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemovePrivilegeRoleRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveProductFromKitRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveRelatedRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveSubstituteProductRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveUserRolesRoleRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RenewContractRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ReplacePrivilegesRoleRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RescheduleRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveAllChildUsersSystemUserRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveBusinessHierarchyBusinessUnitRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveByGroupResourceRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveByObjectWFProcessRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveByResourceResourceGroupRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveByResourcesServiceRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveDeploymentLicenseTypeRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveDeploymentLicensesRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveLicenseCountRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveMembersTeamRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveMultipleRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveParentGroupsResourceGroupRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrievePrincipalAccessRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrievePrivilegeSetRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveRolePrivilegesRoleRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(WhoAmIRequest)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public MustInherit Class Request
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddDeploymentLicensesResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddItemCampaignActivityResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddItemCampaignResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddMemberListResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddMembersTeamResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddPrivilegesRoleResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddProductToKitResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddSubstituteProductResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AssignResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AssignUserRolesRoleResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(BookResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CalculateActualValueOpportunityResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CalculateTotalTimeIncidentResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CancelSalesOrderResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CheckIncomingEmailResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CheckPromoteEmailResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CloneContractResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CloseIncidentResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CloseQuoteResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CompoundCreateResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CompoundUpdateResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ConvertKitToProductResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ConvertQuoteToSalesOrderResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ConvertSalesOrderToInvoiceResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateActivitiesListResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateUoMScheduleResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DeliverIncomingEmailResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DeliverPromoteEmailResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ExecuteByIdUserQueryResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ExecuteCampaignActivityResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ExecuteFetchResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ExecuteWFProcessResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ExpandCalendarResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ExportAllXmlResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ExportTranslationsXmlResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ExportXmlResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FetchXmlToQueryExpressionResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FindParentResourceGroupResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GenerateInvoiceFromOpportunityResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GenerateQuoteFromOpportunityResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GenerateSalesOrderFromOpportunityResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetInvoiceProductsFromOpportunityResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetQuantityDecimalResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetQuoteProductsFromOpportunityResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSalesOrderProductsFromOpportunityResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetTrackingTokenEmailResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GrantAccessResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(HandleResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InitializeFromResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InstantiateTemplateResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(IsBackOfficeInstalledResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LockSalesOrderPricingResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LoseOpportunityResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MakeAvailableToOrganizationTemplateResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MergeResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PublishXmlResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(QueryExpressionToFetchXmlResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(QueryMultipleSchedulesResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(QueryScheduleResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveBinaryDataAnnotationResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveItemCampaignActivityResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveItemCampaignResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveMemberListResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveMembersTeamResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemovePrivilegeRoleResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveProductFromKitResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveRelatedResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveSubstituteProductResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveUserRolesRoleResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RenewContractResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveAllChildUsersSystemUserResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveBusinessHierarchyBusinessUnitResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveByGroupResourceResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveByObjectWFProcessResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveByResourceResourceGroupResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveByResourcesServiceResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveDeploymentLicenseTypeResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveDeploymentLicensesResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveLicenseCountResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveMembersTeamResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveMultipleResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveParentGroupsResourceGroupResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrievePrincipalAccessResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrievePrivilegeSetResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveRolePrivilegesRoleResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveSharedPrincipalsAndAccessResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveSubGroupsResourceGroupResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveSubsidiaryTeamsBusinessUnitResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveTeamsSystemUserResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveUserPrivilegesResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveUserSettingsSystemUserResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ReviseQuoteResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RevokeAccessResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RollupResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RouteResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchByBodyKbArticleResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchByKeywordsKbArticleResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchByTitleKbArticleResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SendEmailFromTemplateResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SendEmailResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SendFaxResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SendTemplateResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetBusinessEquipmentResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetBusinessSystemUserResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetParentBusinessUnitResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetParentSystemUserResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetParentTeamResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetRelatedResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateAccountResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateCampaignActivityResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateCampaignResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateCampaignResponseResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateContractResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateDiscountTypeResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateDynamicEntityResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateFaxResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateImportMapResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateIncidentResolutionResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateIncidentResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateKbArticleResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateLeadResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateLetterResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateListResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateMailMergeTemplateResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateOpportunityCloseResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateOpportunityResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateOrderCloseResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStatePhoneCallResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStatePriceLevelResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateProductResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStateQuoteCloseResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(WhoAmIResponse)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public MustInherit Class Response
End Class

''' <summary>
''' Base of every record the service sends or returns. DynamicEntity carries any entity as
''' named properties; the typed entity classes are in CrmEntities.vb.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DynamicEntity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(account)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(activitymimeattachment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(annotation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(annualfiscalcalendar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(appointment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(asyncoperation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(attributemap)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(businesstask)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(businessunit)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(businessunitnewsarticle)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(calendar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(campaign)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(campaignactivity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(campaignresponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(columnmapping)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(competitor)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(constraintbasedgroup)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(contact)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(contract)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(contractdetail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(contracttemplate)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(customeraddress)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(customeropportunityrole)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(customerrelationship)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(discount)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(discounttype)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(displaystring)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(duplicaterule)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(duplicaterulecondition)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(email)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(equipment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(fax)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(fixedmonthlyfiscalcalendar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(import)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(importdata)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(importfile)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(importjob)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(importmap)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(incident)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(incidentresolution)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(invoice)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(invoicedetail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(isvconfig)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(kbarticle)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(kbarticlecomment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(kbarticletemplate)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(lead)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(letter)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(list)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(lookupmapping)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(mailmergetemplate)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(monthlyfiscalcalendar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(opportunity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(opportunityclose)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(opportunityproduct)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(orderclose)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(organization)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(organizationui)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ownermapping)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(phonecall)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(picklistmapping)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(pluginassembly)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(plugintype)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(pricelevel)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(product)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(productpricelevel)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(quarterlyfiscalcalendar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(queue)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(quote)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(quoteclose)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(quotedetail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(relationshiprole)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(relationshiprolemap)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(report)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(reportcategory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(reportentity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(reportvisibility)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(resourcespec)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(role)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(salesliterature)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(salesliteratureitem)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(salesorder)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(salesorderdetail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(savedquery)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(sdkmessageprocessingstep)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(sdkmessageprocessingstepimage)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(sdkmessageprocessingstepsecureconfig)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(semiannualfiscalcalendar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(service)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(serviceappointment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(site)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(subject)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(systemuser)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(task)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(team)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(template)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(territory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(transactioncurrency)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(transformationmapping)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(transformationparametermapping)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(uom)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(uomschedule)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(userquery)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(webwizard)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(wizardaccessprivilege)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(wizardpage)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(workflow)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(workflowdependency)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(workflowlog)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class BusinessEntity
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class DynamicEntity
    Inherits BusinessEntity
    
    ''' <summary>
    ''' Holds all of this entity's values as one array of Property objects. The concrete subclass of
    ''' each item, such as StringProperty or LookupProperty, decides the xsi:type the item carries
    ''' and how its Value is written. If the array is Nothing, the Properties element is left out;
    ''' an empty array writes an empty Properties wrapper.
    ''' </summary>
    Private propertiesField As [Property]()
    ''' <summary>
    ''' Entity name this record is sent under. It is written as an XML attribute, not a child
    ''' element, so it can only hold plain text.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' With IsNullable false, the serializer writes no xsi:nil placeholders, so a Nothing slot
    ''' inside the array is skipped rather than sent as an empty item. Without an ElementName, each
    ''' item element is named Property after the array's element type, and its xsi:type names the
    ''' real subclass.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property Properties() As [Property]()
        Get
            ' Returns the stored array reference itself, not a copy. Changes a caller makes to
            ' items after reading it therefore show up the next time this entity is serialized.
            Return Me.propertiesField
        End Get
        Set
            ' Stores the caller's array without copying or checking it, so the caller and this
            ' entity share one array. The serializer reads it only when the entity is actually
            ' sent.
            Me.propertiesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAttribute puts Name on the entity element itself, next to the xsi:type the serializer
    ''' adds because DynamicEntity derives from BusinessEntity. A Nothing value leaves the attribute
    ''' out.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Name() As String
        Get
            ' Nothing ties Name to the contents of Properties, so the two can be set in either
            ' order and independently.
            Return Me.nameField
        End Get
        Set
            ' Assignment only stores the string; nothing reaches the service until the entity
            ' travels inside a Request passed to Execute.
            Me.nameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(StringProperty)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UniqueIdentifierProperty)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PicklistProperty)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityNameReferenceProperty)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(OwnerProperty)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LookupProperty)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(KeyProperty)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerProperty)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CrmNumberProperty)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CrmMoneyProperty)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CrmFloatProperty)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CrmDecimalProperty)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CrmDateTimeProperty)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CrmBooleanProperty)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DynamicEntityArrayProperty)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public MustInherit Class [Property]
    
    ''' <summary>
    ''' Shared name field of every Property subclass. It labels the value a subclass carries so that
    ''' a DynamicEntity can hold many values in one flat array.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' Written as an attribute on the item element, beside the xsi:type attribute. The subclass's
    ''' Value then follows as a child element, so one item carries its name, its kind and its
    ''' payload.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Name() As String
        Get
            ' Neither Property nor DynamicEntity offers a lookup by this name, so finding one
            ' value in a Properties array means walking the array and comparing Name item by item.
            Return Me.nameField
        End Get
        Set
            ' Nothing stops two items in one Properties array from sharing a name; both are
            ' serialized, in array order.
            Me.nameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class StringProperty
    Inherits [Property]
    
    ''' <summary>
    ''' Text payload of a string-typed item. If it is Nothing, the Value element is omitted and the
    ''' item carries only its name and type.
    ''' </summary>
    Private valueField As String
    
    ''' <summary>
    ''' The serializer takes the child element's name from this property, so it must stay named
    ''' Value. The same holds for the Value property on each Property subclass in this file.
    ''' </summary>
    Public Property Value() As String
        Get
            ' Returns the stored text with no trimming or conversion; the serializer escapes
            ' markup characters when writing.
            Return Me.valueField
        End Get
        Set
            ' The text is not checked for length or content on the client side.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class UniqueIdentifierProperty
    Inherits [Property]
    
    ''' <summary>
    ''' The Guid is held inside a UniqueIdentifier object rather than directly. That lets an unset
    ''' field stay Nothing, which omits the Value element instead of sending a default Guid.
    ''' </summary>
    Private valueField As UniqueIdentifier
    
    ''' <summary>
    ''' Reading the Guid from a deserialized item takes two steps, Value and then Value.Value, and
    ''' the first step yields Nothing if the reply had no Value element.
    ''' </summary>
    Public Property Value() As UniqueIdentifier
        Get
            ' Returns the wrapper object by reference, so changing its inner Guid changes this
            ' item as well.
            Return Me.valueField
        End Get
        Set
            ' Replaces the whole wrapper; any other item that shares the old wrapper object is not
            ' affected.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class PicklistProperty
    Inherits [Property]
    
    ''' <summary>
    ''' Choice value held in a Picklist wrapper around an Integer. As with the other wrappers,
    ''' leaving it Nothing omits the element rather than sending zero.
    ''' </summary>
    Private valueField As Picklist
    
    ''' <summary>
    ''' The integer itself sits in Picklist.Value, and the serializer writes it as the element's
    ''' text.
    ''' </summary>
    Public Property Value() As Picklist
        Get
            ' Returns the shared Picklist instance; no copy is made.
            Return Me.valueField
        End Get
        Set
            ' No range check is made here; any Int32 is accepted and sent.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class EntityNameReferenceProperty
    Inherits [Property]
    
    ''' <summary>
    ''' Holds an EntityNameReference, whose single string is written as text inside this item's
    ''' Value element.
    ''' </summary>
    Private valueField As EntityNameReference
    
    ''' <summary>
    ''' The name string is read through Value.Value; the outer Value is Nothing when no element was
    ''' received.
    ''' </summary>
    Public Property Value() As EntityNameReference
        Get
            ' Returns the wrapper reference unchanged.
            Return Me.valueField
        End Get
        Set
            ' Stores the reference; the string inside is not checked against any list of entity
            ' names.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class OwnerProperty
    Inherits [Property]
    
    ''' <summary>
    ''' Holds an Owner, which pairs a Guid written as element text with optional type and name
    ''' attributes on the same Value element.
    ''' </summary>
    Private valueField As Owner
    
    ''' <summary>
    ''' The serialized Value element carries the Owner's attributes plus the Guid as its text, so
    ''' one element holds all three parts.
    ''' </summary>
    Public Property Value() As Owner
        Get
            ' Returns the Owner reference, so reading it and then changing its members changes
            ' this item.
            Return Me.valueField
        End Get
        Set
            ' Stores the caller's Owner object without copying it.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class LookupProperty
    Inherits [Property]
    
    ''' <summary>
    ''' Holds a Lookup, which has the same three members as Owner and Customer: a type attribute, a
    ''' name attribute and Guid text. It is a separate class so it has its own XML type name.
    ''' </summary>
    Private valueField As Lookup
    
    ''' <summary>
    ''' The referenced record's Guid is read as Value.Value, and its type as Value.type.
    ''' </summary>
    Public Property Value() As Lookup
        Get
            ' Returns the stored Lookup reference.
            Return Me.valueField
        End Get
        Set
            ' Stores the Lookup; Nothing leaves the Value element out of this item.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class KeyProperty
    Inherits [Property]
    
    ''' <summary>
    ''' Holds a Key, a wrapper whose only member is a Guid written as element text, with no type or
    ''' name attribute.
    ''' </summary>
    Private valueField As Key
    
    ''' <summary>
    ''' The Guid sits in Key.Value one level down, as in UniqueIdentifierProperty.
    ''' </summary>
    Public Property Value() As Key
        Get
            ' Returns the Key reference.
            Return Me.valueField
        End Get
        Set
            ' Stores the Key; no check is made that its Guid is set.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CustomerProperty
    Inherits [Property]
    
    ''' <summary>
    ''' Holds a Customer, which has the same shape as Owner and Lookup: type and name attributes
    ''' plus Guid text.
    ''' </summary>
    Private valueField As Customer
    
    ''' <summary>
    ''' The type attribute of the Customer goes out next to the Guid, in the same Value element.
    ''' </summary>
    Public Property Value() As Customer
        Get
            ' Returns the stored Customer reference.
            Return Me.valueField
        End Get
        Set
            ' Stores the reference as given.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CrmNumberProperty
    Inherits [Property]
    
    ''' <summary>
    ''' Holds a CrmNumber, which wraps an Int32 written as the element's text.
    ''' </summary>
    Private valueField As CrmNumber
    
    ''' <summary>
    ''' The integer is read as Value.Value; a reply with text that does not fit Int32 fails
    ''' deserialization with an InvalidOperationException from Execute.
    ''' </summary>
    Public Property Value() As CrmNumber
        Get
            ' Returns the wrapper by reference.
            Return Me.valueField
        End Get
        Set
            ' Stores the wrapper; Nothing omits the value rather than sending zero.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CrmMoneyProperty
    Inherits [Property]
    
    ''' <summary>
    ''' Holds a CrmMoney, which wraps a Decimal written as element text.
    ''' </summary>
    Private valueField As CrmMoney
    
    ''' <summary>
    ''' The amount is read as Value.Value and written in culture-invariant form with a period
    ''' separator, so a machine's locale does not change what is sent.
    ''' </summary>
    Public Property Value() As CrmMoney
        Get
            ' Returns the wrapper reference.
            Return Me.valueField
        End Get
        Set
            ' Stores the wrapper as given.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CrmFloatProperty
    Inherits [Property]
    
    ''' <summary>
    ''' Holds a CrmFloat, which wraps a Double written as element text.
    ''' </summary>
    Private valueField As CrmFloat
    
    ''' <summary>
    ''' The number is read as Value.Value; because it is a Double, NaN and infinities can be set and
    ''' are written as NaN and INF.
    ''' </summary>
    Public Property Value() As CrmFloat
        Get
            ' Returns the wrapper reference.
            Return Me.valueField
        End Get
        Set
            ' Stores the wrapper as given.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CrmDecimalProperty
    Inherits [Property]
    
    ''' <summary>
    ''' Holds a CrmDecimal. It wraps a Decimal, like CrmMoney, but as its own class it carries a
    ''' different xsi type name.
    ''' </summary>
    Private valueField As CrmDecimal
    
    ''' <summary>
    ''' The number is read as Value.Value and written culture-invariant, like CrmMoney.
    ''' </summary>
    Public Property Value() As CrmDecimal
        Get
            ' Returns the wrapper reference.
            Return Me.valueField
        End Get
        Set
            ' Stores the wrapper as given.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CrmDateTimeProperty
    Inherits [Property]
    
    ''' <summary>
    ''' Holds a CrmDateTime, whose Value is a plain String rather than a DateTime.
    ''' </summary>
    Private valueField As CrmDateTime
    
    ''' <summary>
    ''' The date text is read as Value.Value with no parsing, so callers convert it themselves.
    ''' </summary>
    Public Property Value() As CrmDateTime
        Get
            ' Returns the wrapper reference.
            Return Me.valueField
        End Get
        Set
            ' Stores the wrapper; nothing checks that its text is a valid date.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CrmBooleanProperty
    Inherits [Property]
    
    ''' <summary>
    ''' Holds a CrmBoolean, which wraps a Boolean written as element text.
    ''' </summary>
    Private valueField As CrmBoolean
    
    ''' <summary>
    ''' The flag is read as Value.Value. It is written as true or false, and on reading the
    ''' serializer also accepts 1 and 0.
    ''' </summary>
    Public Property Value() As CrmBoolean
        Get
            ' Returns the wrapper reference.
            Return Me.valueField
        End Get
        Set
            ' Stores the wrapper; Nothing omits the element rather than sending false.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class DynamicEntityArrayProperty
    Inherits [Property]
    
    ''' <summary>
    ''' Nests whole DynamicEntity records inside one item, so an entity can carry a list of child
    ''' entities, each with its own Name and Properties. The nesting goes as deep as the caller
    ''' builds it.
    ''' </summary>
    Private valueField As DynamicEntity()
    
    ''' <summary>
    ''' As in DynamicEntity.Properties, IsNullable false skips Nothing slots. Here the item elements
    ''' are named DynamicEntity after the array's element type.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property Value() As DynamicEntity()
        Get
            ' Returns the array reference itself, so changes to the child entities read from it
            ' affect this item.
            Return Me.valueField
        End Get
        Set
            ' Stores the caller's array without copying it.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class UniqueIdentifier
    
    ''' <summary>
    ''' XmlText makes the Guid the element's own text content instead of a child element. Guid is a
    ''' value type with no companion Specified flag, so once the wrapper exists the text is always
    ''' written, even if Value was never assigned.
    ''' </summary>
    Private valueField As System.Guid
    
    ''' <summary>
    ''' Only one member per class may take XmlText, and it must be a simple type such as Guid,
    ''' String or a number.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As System.Guid
        Get
            ' Returns a copy of the Guid, since Guid is a value type.
            Return Me.valueField
        End Get
        Set
            ' Overwrites the Guid; nothing else in the wrapper changes.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class Picklist
    
    ''' <summary>
    ''' Integer written as the element's text in invariant digits; for example, 3 is written as 3
    ''' with no padding.
    ''' </summary>
    Private valueField As Integer
    
    ''' <summary>
    ''' As an XmlText value type, it is written even when left at its default.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Integer
        Get
            ' Returns the stored integer.
            Return Me.valueField
        End Get
        Set
            ' Any Int32 is accepted; nothing restricts it to a set of options.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class EntityNameReference
    
    ''' <summary>
    ''' String written as element text. If it is Nothing, the element is still written, only without
    ''' text, as long as the wrapper object exists.
    ''' </summary>
    Private valueField As String
    
    ''' <summary>
    ''' Because this is a String, the serializer escapes characters such as angle brackets and
    ''' ampersands when writing.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            ' Returns the stored name string.
            Return Me.valueField
        End Get
        Set
            ' Stores the name as given.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class Owner
    
    ''' <summary>
    ''' The three fields become two attributes and the element's text. A Nothing type or name leaves
    ''' that attribute out, while the Guid text is written whenever the Owner exists.
    ''' </summary>
    Private typeField As String
    Private nameField As String
    Private valueField As System.Guid
    
    ''' <summary>
    ''' The serializer names the attribute exactly after the member, so the lowercase spelling
    ''' reaches the wire; renaming the property to Type would change the attribute name.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property type() As String
        Get
            ' Returns the stored type string unchecked.
            Return Me.typeField
        End Get
        Set
            ' Stores the type; nothing checks that it agrees with the record the Guid points to.
            Me.typeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same naming rule as type: the attribute is spelled name exactly as the property is.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property name() As String
        Get
            ' Returns the stored name.
            Return Me.nameField
        End Get
        Set
            ' Stores the name as given.
            Me.nameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText puts the Guid after the attributes, as the element's content.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As System.Guid
        Get
            ' Returns a copy of the Guid.
            Return Me.valueField
        End Get
        Set
            ' Overwrites the Guid.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class Lookup
    
    ''' <summary>
    ''' Same three-part layout as Owner. The serialized form is identical except for the class's own
    ''' type name.
    ''' </summary>
    Private typeField As String
    Private nameField As String
    Private valueField As System.Guid
    
    ''' <summary>
    ''' Lowercase member name kept on purpose: the serializer copies it into the attribute name
    ''' type.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property type() As String
        Get
            ' Returns the stored type string.
            Return Me.typeField
        End Get
        Set
            ' Stores the type unchecked.
            Me.typeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Attribute spelled name, taken directly from the property name.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property name() As String
        Get
            ' Returns the stored name.
            Return Me.nameField
        End Get
        Set
            ' Stores the name as given.
            Me.nameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Guid written as text after the attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As System.Guid
        Get
            ' Returns a copy of the Guid.
            Return Me.valueField
        End Get
        Set
            ' Overwrites the Guid.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class Key
    
    ''' <summary>
    ''' Single Guid written as element text, with no attributes. Serialized, it matches
    ''' UniqueIdentifier except for the class's type name.
    ''' </summary>
    Private valueField As System.Guid
    
    ''' <summary>
    ''' As a value type under XmlText, it is written once the Key object exists.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As System.Guid
        Get
            ' Returns a copy of the Guid.
            Return Me.valueField
        End Get
        Set
            ' Overwrites the Guid.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class Customer
    
    ''' <summary>
    ''' Same three-part layout as Owner and Lookup.
    ''' </summary>
    Private typeField As String
    Private nameField As String
    Private valueField As System.Guid
    
    ''' <summary>
    ''' Attribute spelled type, taken from the lowercase property name.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property type() As String
        Get
            ' Returns the stored type string.
            Return Me.typeField
        End Get
        Set
            ' Stores the type unchecked.
            Me.typeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Attribute spelled name, taken from the lowercase property name.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property name() As String
        Get
            ' Returns the stored name.
            Return Me.nameField
        End Get
        Set
            ' Stores the name as given.
            Me.nameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Guid written as text after the attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As System.Guid
        Get
            ' Returns a copy of the Guid.
            Return Me.valueField
        End Get
        Set
            ' Overwrites the Guid.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CrmNumber
    
    ''' <summary>
    ''' Int32 text. A reply value beyond the Int32 range, for example 3000000000, makes
    ''' deserialization throw.
    ''' </summary>
    Private valueField As Integer
    
    ''' <summary>
    ''' Written even when left at zero, because it is a value type under XmlText.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Integer
        Get
            ' Returns the stored integer.
            Return Me.valueField
        End Get
        Set
            ' Stores the integer; there is no range check.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CrmMoney
    
    ''' <summary>
    ''' Decimal text in invariant form. Decimal keeps the scale it was given, so the number of
    ''' fraction digits sent follows the value assigned.
    ''' </summary>
    Private valueField As Decimal
    
    ''' <summary>
    ''' Written even when left at zero.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Decimal
        Get
            ' Returns the stored amount.
            Return Me.valueField
        End Get
        Set
            ' Stores the amount; nothing checks its sign or precision.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CrmFloat
    
    ''' <summary>
    ''' Double text written through the serializer's invariant conversion, which uses NaN, INF and
    ''' -INF for the special values.
    ''' </summary>
    Private valueField As Double
    
    ''' <summary>
    ''' Written even when left at zero.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Double
        Get
            ' Returns the stored number.
            Return Me.valueField
        End Get
        Set
            ' Stores the number as given.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CrmDecimal
    
    ''' <summary>
    ''' Decimal text, serialized the same way as CrmMoney.
    ''' </summary>
    Private valueField As Decimal
    
    ''' <summary>
    ''' Written even when left at zero.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Decimal
        Get
            ' Returns the stored number.
            Return Me.valueField
        End Get
        Set
            ' Stores the number as given.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CrmDateTime
    
    ''' <summary>
    ''' Kept as a String, so the serializer does no date parsing or formatting. The text a caller
    ''' sets goes out unchanged, and the text in a reply comes back unparsed.
    ''' </summary>
    Private valueField As String
    
    ''' <summary>
    ''' As a String under XmlText, a Nothing value still writes the element, only without text.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            ' Returns the raw date text.
            Return Me.valueField
        End Get
        Set
            ' Stores the text; no format is enforced.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CrmBoolean
    
    ''' <summary>
    ''' Boolean text: written as true or false; on reading, true, false, 1 and 0 are accepted.
    ''' </summary>
    Private valueField As Boolean
    
    ''' <summary>
    ''' Written even when left False.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Boolean
        Get
            ' Returns the stored flag.
            Return Me.valueField
        End Get
        Set
            ' Stores the flag.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateAccount)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateActivityMimeAttachment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateAnnotation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateAnnualFiscalCalendar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateAppointment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateAsyncOperation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateBusinessTask)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateBusinessUnit)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateBusinessUnitNewsArticle)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateCalendar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateCampaign)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateCampaignActivity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateCampaignResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateCompetitor)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateConstraintBasedGroup)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateContact)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateContract)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateContractDetail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateContractTemplate)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateCustomerAddress)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateCustomerOpportunityRole)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateCustomerRelationship)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateDiscount)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateDiscountType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateDisplayString)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateDuplicateRule)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateDuplicateRuleCondition)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateDynamic)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateEmail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateEquipment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateFax)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateFixedMonthlyFiscalCalendar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateImport)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateImportData)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateImportFile)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateImportJob)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateImportMap)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateIncident)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateIncidentResolution)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateInvoice)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateInvoiceDetail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateIsvConfig)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateKbArticle)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateKbArticleComment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateKbArticleTemplate)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateLead)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateLetter)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateList)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateMailMergeTemplate)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateMonthlyFiscalCalendar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateOpportunity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateOpportunityClose)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateOpportunityProduct)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateOrderClose)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateOrganization)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateOrganizationUI)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdatePhoneCall)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdatePluginAssembly)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdatePluginType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdatePriceLevel)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateProduct)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateProductPriceLevel)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateQuarterlyFiscalCalendar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateQueue)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateQuote)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateQuoteClose)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateQuoteDetail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateRelationshipRole)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateRelationshipRoleMap)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateReport)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateReportCategory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateReportEntity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateReportVisibility)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateResourceSpec)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateRole)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSalesLiterature)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSalesLiteratureItem)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSalesOrder)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSalesOrderDetail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSavedQuery)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSdkMessageProcessingStep)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSdkMessageProcessingStepImage)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSdkMessageProcessingStepSecureConfig)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSemiAnnualFiscalCalendar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateService)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateServiceAppointment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSite)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSubject)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSystemUser)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public MustInherit Class TargetUpdate
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteAccount)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteActivityMimeAttachment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteAnnotation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteAnnualFiscalCalendar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteAppointment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteAsyncOperation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteAttributeMap)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteBulkDeleteOperation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteBulkOperation)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteBusinessTask)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteBusinessUnitNewsArticle)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCalendar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCampaign)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCampaignActivity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCampaignResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteColumnMapping)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCompetitor)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteConstraintBasedGroup)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteContact)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteContract)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteContractDetail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteContractTemplate)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCustomerAddress)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCustomerOpportunityRole)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCustomerRelationship)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteDiscount)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteDiscountType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteDuplicateRule)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteDuplicateRuleCondition)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteDynamic)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteEmail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteEquipment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteFax)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteFixedMonthlyFiscalCalendar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteImport)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteImportData)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteImportFile)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteImportJob)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteIncident)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteIncidentResolution)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteInvoiceDetail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteIsvConfig)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteKbArticle)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteKbArticleComment)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteKbArticleTemplate)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteLead)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteLetter)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteList)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteLookUpMapping)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteMailMergeTemplate)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteOpportunity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteOpportunityClose)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteOpportunityProduct)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteOrderClose)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteOwnerMapping)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeletePickListMapping)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeletePluginAssembly)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeletePluginType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeletePriceLevel)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteProduct)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteProductPriceLevel)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteQuarterlyFiscalCalendar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteQueue)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteQuote)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteQuoteClose)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteQuoteDetail)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteRelationshipRole)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteRelationshipRoleMap)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteReportCategory)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteReportEntity)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteRole)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public MustInherit Class TargetDelete
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRetrieveDynamic)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public MustInherit Class TargetRetrieve
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class TargetRetrieveDynamic
    Inherits TargetRetrieve
    
    ''' <summary>
    ''' Entity name and record Guid of the record to fetch. The serializer writes public members in
    ''' declaration order, so EntityName is written before EntityId; reordering the properties
    ''' changes the element order.
    ''' </summary>
    Private entityNameField As String
    ''' <summary>
    ''' A value-type Guid with no Specified flag, so the EntityId element is always written, even if
    ''' the caller never set it.
    ''' </summary>
    Private entityIdField As System.Guid
    
    ''' <summary>
    ''' A Nothing name omits the EntityName element entirely.
    ''' </summary>
    Public Property EntityName() As String
        Get
            ' Returns the stored name.
            Return Me.entityNameField
        End Get
        Set
            ' Stores the name; it is not checked against the EntityName enum.
            Me.entityNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a child element, not as text, because this member has no XmlText attribute.
    ''' </summary>
    Public Property EntityId() As System.Guid
        Get
            ' Returns a copy of the Guid.
            Return Me.entityIdField
        End Get
        Set
            ' Overwrites the Guid.
            Me.entityIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public MustInherit Class TargetRelated
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CreateRequest
    Inherits Request
    
    ''' <summary>
    ''' The record to create travels as the Target element. The serializer adds xsi:type when the
    ''' assigned object's class differs from TargetCreate, and that class must be known to the
    ''' serializer.
    ''' </summary>
    Private targetField As TargetCreate
    
    ''' <summary>
    ''' A Nothing Target omits the element.
    ''' </summary>
    Public Property Target() As TargetCreate
        Get
            ' Returns the stored target reference.
            Return Me.targetField
        End Get
        Set
            ' Stores the target without copying it.
            Me.targetField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class CreateResponse
    Inherits Response
    
    ''' <summary>
    ''' Guid of the new record, filled in when the reply is deserialized. The element is spelled id
    ''' in lowercase, after the property.
    ''' </summary>
    Private idField As System.Guid
    
    ''' <summary>
    ''' If the reply has no id element, this keeps the Guid's default, because the property is a
    ''' value type.
    ''' </summary>
    Public Property id() As System.Guid
        Get
            ' Returns a copy of the Guid.
            Return Me.idField
        End Get
        Set
            ' Used by the serializer while reading the reply.
            Me.idField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class UpdateRequest
    Inherits Request
    
    ''' <summary>
    ''' TargetUpdate is MustInherit, so any object placed here is one of its subclasses and goes out
    ''' with an xsi:type. A subclass missing from TargetUpdate's XmlInclude list makes serialization
    ''' throw inside Execute.
    ''' </summary>
    Private targetField As TargetUpdate
    
    ''' <summary>
    ''' A Nothing Target omits the element.
    ''' </summary>
    Public Property Target() As TargetUpdate
        Get
            ' Returns the stored target reference.
            Return Me.targetField
        End Get
        Set
            ' Stores the target without copying it.
            Me.targetField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class UpdateResponse
    Inherits Response
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class AssignRequest
    Inherits Request
    
    ''' <summary>
    ''' Target is declared first, so it is serialized before Assignee; that declaration order fixes
    ''' the element order in the request.
    ''' </summary>
    Private targetField As TargetOwned
    ''' <summary>
    ''' The principal the target is assigned to. Its element follows Target.
    ''' </summary>
    Private assigneeField As SecurityPrincipal
    
    ''' <summary>
    ''' A Nothing Target omits the element.
    ''' </summary>
    Public Property Target() As TargetOwned
        Get
            ' Returns the stored reference.
            Return Me.targetField
        End Get
        Set
            ' Stores the reference without copying it.
            Me.targetField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing Assignee omits the element.
    ''' </summary>
    Public Property Assignee() As SecurityPrincipal
        Get
            ' Returns the stored reference.
            Return Me.assigneeField
        End Get
        Set
            ' Stores the reference without copying it.
            Me.assigneeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class WhoAmIRequest
    Inherits Request
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Class WhoAmIResponse
    Inherits Response
    
    ''' <summary>
    ''' Both Guids are filled from the reply's UserId and BusinessUnitId elements, in that
    ''' declaration order.
    ''' </summary>
    Private userIdField As System.Guid
    ''' <summary>
    ''' If the reply has no element for a value, that Guid keeps its default, since it is a value
    ''' type.
    ''' </summary>
    Private businessUnitIdField As System.Guid
    
    ''' <summary>
    ''' The caller's user Guid, read after casting Execute's result to WhoAmIResponse.
    ''' </summary>
    Public Property UserId() As System.Guid
        Get
            ' Returns a copy of the Guid.
            Return Me.userIdField
        End Get
        Set
            ' Used by the serializer while reading the reply.
            Me.userIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The business unit Guid from the same reply.
    ''' </summary>
    Public Property BusinessUnitId() As System.Guid
        Get
            ' Returns a copy of the Guid.
            Return Me.businessUnitIdField
        End Get
        Set
            ' Used by the serializer while reading the reply.
            Me.businessUnitIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Scheduling")>  _
Public Class SearchResults
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Scheduling")>  _
Public Class ValidationResult
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
Public Enum EntityName
    
    '''<remarks/>
    account
    
    '''<remarks/>
    campaign
    
    '''<remarks/>
    contact
    
    '''<remarks/>
    systemuser
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes")>  _
Public Enum AccessRights
    
    '''<remarks/>
    ReadAccess
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes")>  _
Public Enum PrivilegeDepth
    
    '''<remarks/>
    Basic
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes")>  _
Public Enum SecurityPrincipalType
    
    '''<remarks/>
    User
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
Public Enum ConditionOperator
    
    '''<remarks/>
    Equal
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
Public Enum JoinOperator
    
    '''<remarks/>
    Inner
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
Public Enum LogicalOperator
    
    '''<remarks/>
    [And]
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
Public Enum OrderType
    
    '''<remarks/>
    Ascending
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Scheduling")>  _
Public Enum TimeCode
    
    '''<remarks/>
    Available
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Scheduling")>  _
Public Enum SubCode
    
    '''<remarks/>
    Unspecified
End Enum
