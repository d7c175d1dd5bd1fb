Imports System.Runtime.Serialization
Imports System.ServiceModel


''' <summary>
''' ConfigurationName is the name a client endpoint must give in its contract attribute in
''' configuration. It is exactly IVendorManagementService, not the namespace-qualified .NET type
''' name. Every operation spells out its Action and ReplyAction under the default WCF namespace. The
''' pattern is namespace, contract name and operation name joined by slashes, with Response appended
''' for the reply. For example, the reply action for GetVendor is its request action followed by
''' Response. These strings must match the service's, or the service will not recognise the call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="IVendorManagementService")>  _
Public Interface IVendorManagementService


    ''' <summary>
    ''' The client recognises a typed fault by the Name and Namespace of its detail element. If
    ''' either stops matching what the service sends, the error arrives as a plain FaultException,
    ''' not FaultException(Of TALMEBEXServiceException), and handlers for the typed fault are
    ''' skipped. The namespace follows the default data contract pattern: the datacontract schemas
    ''' prefix plus the CLR namespace TALMEBEX.Services.Base.BusinessObjects. The fault Action is
    ''' split across two lines with &amp; _. The two pieces join into one string, so no space or
    ''' character may be added at the break.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/VendorStatusAlerts", ReplyAction:="http://tempuri.org/IVendorManagementService/VendorStatusAlertsResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/VendorStatusAlertsTALMEBEXServiceExceptionFa"& _ 
        "ult", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function VendorStatusAlerts(ByVal sessionId As System.Guid, ByVal pendingAppCode As String, ByVal pendingCode As String, ByVal daysFromPendingChange As System.Nullable(Of Integer), ByVal daysTillExpiration As System.Nullable(Of Integer)) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorOversightEntity

    ''' <summary>
    ''' WCF pairs this Task-returning method with VendorStatusAlerts because the two names differ
    ''' only by the Async suffix. Both must keep the same Action and ReplyAction. Any extra
    ''' attribute, such as the fault contract, has to stay on the synchronous method; declaring one
    ''' here makes WCF reject the contract when the channel is built. Faults still reach async
    ''' callers, but through a faulted Task. They surface where the Task is awaited or its Result
    ''' read, not at the call itself. The same pairing rule holds for every Async method in this
    ''' interface.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/VendorStatusAlerts", ReplyAction:="http://tempuri.org/IVendorManagementService/VendorStatusAlertsResponse")>  _
    Function VendorStatusAlertsAsync(ByVal sessionId As System.Guid, ByVal pendingAppCode As String, ByVal pendingCode As String, ByVal daysFromPendingChange As System.Nullable(Of Integer), ByVal daysTillExpiration As System.Nullable(Of Integer)) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.VendorOversightEntity)

    ''' <summary>
    ''' Shares the VendorOversightEntity return type with VendorStatusAlerts and
    ''' GetAllVendorOversights. sanctionThreshold is nullable, and Nothing is sent as nil rather
    ''' than 0.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/VendorDateAlerts", ReplyAction:="http://tempuri.org/IVendorManagementService/VendorDateAlertsResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/VendorDateAlertsTALMEBEXServiceExceptionF"& _
        "ault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function VendorDateAlerts(ByVal sessionId As System.Guid, ByVal feedbackCodeType As String, ByVal investigationCodeType As String, ByVal milestoneCodeType As String, ByVal trainingCodeType As String, ByVal sanctionThreshold As System.Nullable(Of Integer)) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorOversightEntity

    ''' <summary>
    ''' The parameter list after sessionId must stay identical to VendorDateAlerts in order, names
    ''' and types, because both methods describe one request message. The four code-type Strings are
    ''' all positional and of one type, so swapping, say, milestoneCodeType and trainingCodeType
    ''' still compiles. The service would then receive each value under the other's element name.
    ''' Named arguments avoid that.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/VendorDateAlerts", ReplyAction:="http://tempuri.org/IVendorManagementService/VendorDateAlertsResponse")>  _
    Function VendorDateAlertsAsync(ByVal sessionId As System.Guid, ByVal feedbackCodeType As String, ByVal investigationCodeType As String, ByVal milestoneCodeType As String, ByVal trainingCodeType As String, ByVal sanctionThreshold As System.Nullable(Of Integer)) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.VendorOversightEntity)

    ''' <summary>
    ''' rangeBegin is a nullable Date. Nothing sends nil, whereas Date.MinValue would be sent as a
    ''' real date value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetAllVendorOversights", ReplyAction:="http://tempuri.org/IVendorManagementService/GetAllVendorOversightsResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetAllVendorOversightsTALMEBEXServiceEx"& _
        "ceptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetAllVendorOversights(ByVal sessionId As System.Guid, ByVal buyTestCode As String, ByVal auditCode As String, ByVal rangeBegin As System.Nullable(Of Date)) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorOversightEntity

    ''' <summary>
    ''' A Date variable assigned Nothing in VB already holds Date.MinValue. Passing such a variable
    ''' here wraps that date in the Nullable and sends it as a real value. Only passing Nothing
    ''' directly to rangeBegin, or an empty Nullable(Of Date), sends nil. The same holds for the
    ''' synchronous GetAllVendorOversights.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetAllVendorOversights", ReplyAction:="http://tempuri.org/IVendorManagementService/GetAllVendorOversightsResponse")>  _
    Function GetAllVendorOversightsAsync(ByVal sessionId As System.Guid, ByVal buyTestCode As String, ByVal auditCode As String, ByVal rangeBegin As System.Nullable(Of Date)) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.VendorOversightEntity)

    ''' <summary>
    ''' Only the session Guid goes out, so the request carries no filter, and any narrowing of the
    ''' result is up to the service. No operation in this interface accepts
    ''' VendorReadOnlyDatasetEntity. Changes to a vendor go through GetVendor or GetNewVendor and
    ''' then SaveVendor, which use VendorDatasetEntity instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetAllVendorReadOnly", ReplyAction:="http://tempuri.org/IVendorManagementService/GetAllVendorReadOnlyResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetAllVendorReadOnlyTALMEBEXServiceExcep"& _
        "tionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetAllVendorReadOnly(ByVal sessionId As System.Guid) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorReadOnlyDatasetEntity

    ''' <summary>
    ''' Awaiting the Task yields a VendorReadOnlyDatasetEntity, which has the same limit as the
    ''' synchronous result: nothing here will save it. To edit a vendor seen in this list, reload it
    ''' with GetVendor and pass that VendorDatasetEntity to SaveVendor.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetAllVendorReadOnly", ReplyAction:="http://tempuri.org/IVendorManagementService/GetAllVendorReadOnlyResponse")>  _
    Function GetAllVendorReadOnlyAsync(ByVal sessionId As System.Guid) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.VendorReadOnlyDatasetEntity)

    ''' <summary>
    ''' Returns the read-only chain type. No save operation in this interface accepts that type;
    ''' saving goes through ChainsDatasetEntity.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetChainsReadOnly", ReplyAction:="http://tempuri.org/IVendorManagementService/GetChainsReadOnlyResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetChainsReadOnlyTALMEBEXServiceException"& _
        "Fault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetChainsReadOnly(ByVal sessionId As System.Guid) As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetReadOnlyEntity

    ''' <summary>
    ''' The awaited ChainsDatasetReadOnlyEntity cannot be handed to SaveVendorChains, whose entity
    ''' parameter is ChainsDatasetEntity. The compiler rejects the call, so an editable chain set
    ''' has to come from GetVendorChains.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetChainsReadOnly", ReplyAction:="http://tempuri.org/IVendorManagementService/GetChainsReadOnlyResponse")>  _
    Function GetChainsReadOnlyAsync(ByVal sessionId As System.Guid) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetReadOnlyEntity)

    ''' <summary>
    ''' Returns ChainsDatasetEntity, the type SaveVendorChains takes and returns. The save asks for
    ''' shortDc again but no sessionId, so the contract does not tie the load and the save together.
    ''' A caller editing chains must carry the shortDc used here through to the save. A shortDc of
    ''' Nothing is sent as nil, which on the wire differs from an empty string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetVendorChains", ReplyAction:="http://tempuri.org/IVendorManagementService/GetVendorChainsResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetVendorChainsTALMEBEXServiceExceptio"& _
        "nFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetVendorChains(ByVal sessionId As System.Guid, ByVal shortDc As String) As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetEntity

    ''' <summary>
    ''' Over a WCF channel each completed Task holds a freshly deserialized ChainsDatasetEntity. Two
    ''' separate calls with the same arguments therefore give two independent objects, and edits
    ''' made to one never show in the other.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetVendorChains", ReplyAction:="http://tempuri.org/IVendorManagementService/GetVendorChainsResponse")>  _
    Function GetVendorChainsAsync(ByVal sessionId As System.Guid, ByVal shortDc As String) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetEntity)

    ''' <summary>
    ''' number is a plain Integer and cannot be left out; an unset variable is sent as 0.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetFI", ReplyAction:="http://tempuri.org/IVendorManagementService/GetFIResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetFIMPSCServiceExceptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetFI(ByVal sessionId As System.Guid, ByVal number As Integer) As TALMEBEX.Services.VendorManagement.BusinessObjects.FIDatasetEntity

    ''' <summary>
    ''' Returns FIDatasetEntity, the type SaveFI accepts. SaveFI takes shortDc and the entity but
    ''' not number. A caller that loads by number and then saves must obtain the matching shortDc
    ''' separately, because nothing in this call returns it as a parameter.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetFI", ReplyAction:="http://tempuri.org/IVendorManagementService/GetFIResponse")>  _
    Function GetFIAsync(ByVal sessionId As System.Guid, ByVal number As Integer) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.FIDatasetEntity)

    ''' <summary>
    ''' Sends only sessionId and returns GroupTrainingDatasetEntity, the same type SaveGroupTraining
    ''' accepts and returns. That save has no other parameter, so whatever identifies the data being
    ''' saved can only travel inside the entity. The object loaded here should be the one edited and
    ''' passed back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetGroupTraining", ReplyAction:="http://tempuri.org/IVendorManagementService/GetGroupTrainingResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetGroupTrainingTALMEBEXServiceExcep"& _
        "tionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetGroupTraining(ByVal sessionId As System.Guid) As TALMEBEX.Services.VendorManagement.BusinessObjects.GroupTrainingDatasetEntity

    ''' <summary>
    ''' Awaiting gives the same GroupTrainingDatasetEntity as the synchronous call. Since
    ''' SaveGroupTrainingAsync takes nothing but that entity, an async load-edit-save cycle needs no
    ''' session or key kept alongside it, only the object itself.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetGroupTraining", ReplyAction:="http://tempuri.org/IVendorManagementService/GetGroupTrainingResponse")>  _
    Function GetGroupTrainingAsync(ByVal sessionId As System.Guid) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.GroupTrainingDatasetEntity)

    ''' <summary>
    ''' OwnerDatasetReadOnlyEntity is a separate type from OwnerDatasetEntity, and no save in this
    ''' interface accepts it. To change owners, call GetOwners with a shortDc and pass that result,
    ''' with the same shortDc, to SaveOwners.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetOwnersReadOnly", ReplyAction:="http://tempuri.org/IVendorManagementService/GetOwnersReadOnlyResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetOwnersReadOnlyTALMEBEXServiceExce"& _
        "ptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetOwnersReadOnly(ByVal sessionId As System.Guid) As TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetReadOnlyEntity

    ''' <summary>
    ''' The Task completes with OwnerDatasetReadOnlyEntity, so passing its result to SaveOwnersAsync
    ''' fails to compile. The editable form has to come from GetOwnersAsync.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetOwnersReadOnly", ReplyAction:="http://tempuri.org/IVendorManagementService/GetOwnersReadOnlyResponse")>  _
    Function GetOwnersReadOnlyAsync(ByVal sessionId As System.Guid) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetReadOnlyEntity)

    ''' <summary>
    ''' Takes shortDc with sessionId and returns OwnerDatasetEntity. SaveOwners then takes the same
    ''' shortDc and the entity, without sessionId. The two calls share only the shortDc value the
    ''' caller keeps, so a different shortDc on the save is accepted by the contract and sent as
    ''' given.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetOwners", ReplyAction:="http://tempuri.org/IVendorManagementService/GetOwnersResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetOwnersTALMEBEXServiceException"& _
        "Fault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetOwners(ByVal sessionId As System.Guid, ByVal shortDc As String) As TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetEntity

    ''' <summary>
    ''' The Task form has the same two-parameter message, sessionId first and shortDc second.
    ''' Awaiting it gives the OwnerDatasetEntity that SaveOwnersAsync expects back, together with
    ''' the shortDc used here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetOwners", ReplyAction:="http://tempuri.org/IVendorManagementService/GetOwnersResponse")>  _
    Function GetOwnersAsync(ByVal sessionId As System.Guid, ByVal shortDc As String) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetEntity)

    ''' <summary>
    ''' Needs only sessionId. Its PriceSurveyDatasetEntity is the same type that GetSurveyProduct
    ''' and GetVendorDetailProductPeerGroup return, and SavePriceSurvey accepts any of them at
    ''' compile time. Which of those results the service will actually save is not something this
    ''' contract checks.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetPriceSurvey", ReplyAction:="http://tempuri.org/IVendorManagementService/GetPriceSurveyResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetPriceSurveyTALMEBEXServiceExce"& _
        "ptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetPriceSurvey(ByVal sessionId As System.Guid) As TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity

    ''' <summary>
    ''' Awaiting returns PriceSurveyDatasetEntity, ready for SavePriceSurveyAsync. That save takes
    ''' no sessionId or other key, so the entity must be sent back as loaded plus edits; anything
    ''' removed from it cannot be supplied another way.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetPriceSurvey", ReplyAction:="http://tempuri.org/IVendorManagementService/GetPriceSurveyResponse")>  _
    Function GetPriceSurveyAsync(ByVal sessionId As System.Guid) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity)

    ''' <summary>
    ''' Returns PriceSurveyDatasetEntity, the same type GetPriceSurvey returns and SavePriceSurvey
    ''' accepts.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetSurveyProduct", ReplyAction:="http://tempuri.org/IVendorManagementService/GetSurveyProductResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetSurveyProductTALMEBEXServiceExce"& _
        "ptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetSurveyProduct(ByVal sessionId As System.Guid, ByVal surveyVendorId As System.Guid) As TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity

    ''' <summary>
    ''' sessionId and surveyVendorId are both non-nullable Guids, so swapping them compiles and
    ''' sends the session Guid under the surveyVendorId element. A Guid variable assigned Nothing
    ''' holds Guid.Empty and still goes out as that value; this contract cannot express an absent
    ''' surveyVendorId.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetSurveyProduct", ReplyAction:="http://tempuri.org/IVendorManagementService/GetSurveyProductResponse")>  _
    Function GetSurveyProductAsync(ByVal sessionId As System.Guid, ByVal surveyVendorId As System.Guid) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity)

    ''' <summary>
    ''' sessionId and id are both Guid, so passing them in the wrong order compiles, and the service
    ''' receives the session under id. The returned VendorDatasetEntity goes back through
    ''' SaveVendor, whose first Guid is also sent as id but which has no sessionId.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetVendor", ReplyAction:="http://tempuri.org/IVendorManagementService/GetVendorResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetVendorTALMEBEXServiceException"& _
        "Fault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetVendor(ByVal sessionId As System.Guid, ByVal id As System.Guid) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity

    ''' <summary>
    ''' Named arguments, as in GetVendorAsync(sessionId:=s, id:=v), keep the two Guids from being
    ''' swapped silently. Awaiting gives a VendorDatasetEntity that is independent of any earlier
    ''' result for the same id.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetVendor", ReplyAction:="http://tempuri.org/IVendorManagementService/GetVendorResponse")>  _
    Function GetVendorAsync(ByVal sessionId As System.Guid, ByVal id As System.Guid) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity)

    ''' <summary>
    ''' StartDate and EndDate are plain Date values and cannot be left out. An unset Date variable
    ''' is sent as Date.MinValue, not omitted. Their capitalised names are the element names on the
    ''' wire, so the case has to stay as it is.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetRSRVendor", ReplyAction:="http://tempuri.org/IVendorManagementService/GetRSRVendorResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetRSRVendorTALMEBEXServiceExcep"& _
        "tionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetRSRVendor(ByVal sessionId As System.Guid, ByVal id As System.Guid, ByVal StartDate As Date, ByVal EndDate As Date) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorRSRDatasetEntity

    ''' <summary>
    ''' StartDate and EndDate are both Date and sit side by side, so reversing them compiles and
    ''' sends each under the other's name. The contract does not require StartDate to be on or
    ''' before EndDate; only the service decides what a reversed range means.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetRSRVendor", ReplyAction:="http://tempuri.org/IVendorManagementService/GetRSRVendorResponse")>  _
    Function GetRSRVendorAsync(ByVal sessionId As System.Guid, ByVal id As System.Guid, ByVal StartDate As Date, ByVal EndDate As Date) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.VendorRSRDatasetEntity)

    ''' <summary>
    ''' Returns the same VendorDatasetEntity type that GetVendor returns and SaveVendor accepts. A
    ''' new vendor is therefore saved through the same operation as an existing one.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetNewVendor", ReplyAction:="http://tempuri.org/IVendorManagementService/GetNewVendorResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetNewVendorTALMEBEXServiceExcepti"& _
        "onFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetNewVendor(ByVal sessionId As System.Guid) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity

    ''' <summary>
    ''' Returns the same VendorDatasetEntity that GetVendorAsync does. Saving it still goes through
    ''' SaveVendorAsync, which needs an id Guid beside the entity; nothing in this call returns one
    ''' as a separate value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetNewVendor", ReplyAction:="http://tempuri.org/IVendorManagementService/GetNewVendorResponse")>  _
    Function GetNewVendorAsync(ByVal sessionId As System.Guid) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity)

    ''' <summary>
    ''' The read-only type is WholesalerDatasetReadOnlyEntity, singular, while the editable type
    ''' from GetWholesaler is WholesalersDatasetEntity, plural. They are distinct classes, and no
    ''' save in this interface accepts the read-only one.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetWholesalersReadOnly", ReplyAction:="http://tempuri.org/IVendorManagementService/GetWholesalersReadOnlyResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetWholesalersReadOnlyTALMEBEXServi"& _
        "ceExceptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetWholesalersReadOnly(ByVal sessionId As System.Guid) As TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalerDatasetReadOnlyEntity

    ''' <summary>
    ''' Awaiting yields WholesalerDatasetReadOnlyEntity, which cannot be passed to
    ''' SaveWholesalerAsync. Editable wholesaler data must be fetched with GetWholesalerAsync and a
    ''' shortDc.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetWholesalersReadOnly", ReplyAction:="http://tempuri.org/IVendorManagementService/GetWholesalersReadOnlyResponse")>  _
    Function GetWholesalersReadOnlyAsync(ByVal sessionId As System.Guid) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalerDatasetReadOnlyEntity)

    ''' <summary>
    ''' Returns WholesalersDatasetEntity for the given shortDc. SaveWholesaler takes that type with
    ''' shortDc and no sessionId, so the shortDc chosen here has to be kept and passed again on the
    ''' save.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetWholesaler", ReplyAction:="http://tempuri.org/IVendorManagementService/GetWholesalerResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetWholesalerTALMEBEXServiceEx"& _
        "ceptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetWholesaler(ByVal sessionId As System.Guid, ByVal shortDc As String) As TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalersDatasetEntity

    ''' <summary>
    ''' Same message as GetWholesaler: sessionId first, shortDc second. The awaited
    ''' WholesalersDatasetEntity is the object to edit and hand to SaveWholesalerAsync.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetWholesaler", ReplyAction:="http://tempuri.org/IVendorManagementService/GetWholesalerResponse")>  _
    Function GetWholesalerAsync(ByVal sessionId As System.Guid, ByVal shortDc As String) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalersDatasetEntity)

    ''' <summary>
    ''' The save operations that take shortDc take it together with the entity but no sessionId.
    ''' This one accepts ChainsDatasetEntity, the type GetVendorChains returns.
    ''' ChainsDatasetReadOnlyEntity from GetChainsReadOnly is a different type and cannot be passed
    ''' here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SaveVendorChains", ReplyAction:="http://tempuri.org/IVendorManagementService/SaveVendorChainsResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/SaveVendorChainsTALMEBEXServiceExcep"& _
        "tionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function SaveVendorChains(ByVal shortDc As String, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetEntity

    ''' <summary>
    ''' Awaiting gives the ChainsDatasetEntity the service sends back. Over a WCF channel the entity
    ''' passed in is serialized, not shared, so later edits should start from this result rather
    ''' than the argument.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SaveVendorChains", ReplyAction:="http://tempuri.org/IVendorManagementService/SaveVendorChainsResponse")>  _
    Function SaveVendorChainsAsync(ByVal shortDc As String, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetEntity) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.ChainsDatasetEntity)

    ''' <summary>
    ''' Takes only the entity, with neither sessionId nor shortDc, unlike SaveVendorChains and
    ''' SaveOwners.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SaveGroupTraining", ReplyAction:="http://tempuri.org/IVendorManagementService/SaveGroupTrainingResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/SaveGroupTrainingTALMEBEXServiceExce"& _
        "ptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function SaveGroupTraining(ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.GroupTrainingDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.GroupTrainingDatasetEntity

    ''' <summary>
    ''' The only input is the entity, so the whole request is that one serialized object. Passing
    ''' Nothing sends nil for it, and the response is whatever GroupTrainingDatasetEntity the
    ''' service returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SaveGroupTraining", ReplyAction:="http://tempuri.org/IVendorManagementService/SaveGroupTrainingResponse")>  _
    Function SaveGroupTrainingAsync(ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.GroupTrainingDatasetEntity) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.GroupTrainingDatasetEntity)

    ''' <summary>
    ''' Takes shortDc and OwnerDatasetEntity, with no sessionId. The entity normally comes from
    ''' GetOwners called with the same shortDc. Over a WCF channel, service-side changes come back
    ''' only in the returned OwnerDatasetEntity, not in the object passed in.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SaveOwners", ReplyAction:="http://tempuri.org/IVendorManagementService/SaveOwnersResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/SaveOwnersTALMEBEXServiceException"& _
        "Fault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function SaveOwners(ByVal shortDc As String, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetEntity

    ''' <summary>
    ''' Same two parameters in the same order as SaveOwners. The awaited OwnerDatasetEntity replaces
    ''' the one sent for any further edit or save.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SaveOwners", ReplyAction:="http://tempuri.org/IVendorManagementService/SaveOwnersResponse")>  _
    Function SaveOwnersAsync(ByVal shortDc As String, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetEntity) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.OwnerDatasetEntity)

    ''' <summary>
    ''' Takes only the PriceSurveyDatasetEntity, like SaveGroupTraining. Any of the three price
    ''' survey reads can feed it at compile time. Over a WCF channel the service's changes come back
    ''' only in the returned entity.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SavePriceSurvey", ReplyAction:="http://tempuri.org/IVendorManagementService/SavePriceSurveyResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/SavePriceSurveyTALMEBEXServiceExce"& _
        "ptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function SavePriceSurvey(ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity

    ''' <summary>
    ''' The Task form sends only the entity, as SavePriceSurvey does. Continue any edit from the
    ''' awaited result, since the argument object is serialized and left unchanged.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SavePriceSurvey", ReplyAction:="http://tempuri.org/IVendorManagementService/SavePriceSurveyResponse")>  _
    Function SavePriceSurveyAsync(ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity)

    ''' <summary>
    ''' Unlike GetVendor, this takes no sessionId; the first Guid goes on the wire under the name
    ''' id. Through a WCF channel the entity is serialized. Anything the service changes comes back
    ''' only in the returned entity, and the object passed in stays as it was. Further edits
    ''' therefore need to start from the return value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SaveVendor", ReplyAction:="http://tempuri.org/IVendorManagementService/SaveVendorResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/SaveVendorTALMEBEXServiceEx"& _
        "ceptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function SaveVendor(ByVal id As System.Guid, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity

    ''' <summary>
    ''' Carries the id Guid and the VendorDatasetEntity only. The awaited result, not the object
    ''' passed in, holds whatever the service changed, so a second save should be made from that
    ''' result.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SaveVendor", ReplyAction:="http://tempuri.org/IVendorManagementService/SaveVendorResponse")>  _
    Function SaveVendorAsync(ByVal id As System.Guid, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDatasetEntity)

    ''' <summary>
    ''' The save carries its own StartDate and EndDate besides the entity. After id, they come in
    ''' the same order as in GetRSRVendor. Like SaveVendor, it takes no sessionId.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SaveRSRVendor", ReplyAction:="http://tempuri.org/IVendorManagementService/SaveRSRVendorResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/SaveRSRVendorTALMEBEXServiceExce"& _
        "ptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function SaveRSRVendor(ByVal id As System.Guid, ByVal StartDate As Date, ByVal EndDate As Date, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorRSRDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorRSRDatasetEntity

    ''' <summary>
    ''' Parameter order is id, StartDate, EndDate and then entity, with no sessionId, unlike
    ''' GetRSRVendor, which starts with sessionId. StartDate and EndDate are both Date, so swapping
    ''' them compiles. The awaited VendorRSRDatasetEntity is the copy to keep editing.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SaveRSRVendor", ReplyAction:="http://tempuri.org/IVendorManagementService/SaveRSRVendorResponse")>  _
    Function SaveRSRVendorAsync(ByVal id As System.Guid, ByVal StartDate As Date, ByVal EndDate As Date, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorRSRDatasetEntity) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.VendorRSRDatasetEntity)

    ''' <summary>
    ''' Takes shortDc and FIDatasetEntity, with no sessionId, while GetFI loads by an Integer
    ''' number. The caller therefore has to supply the shortDc itself. Over a WCF channel, changes
    ''' made by the service come back only in the returned FIDatasetEntity.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SaveFI", ReplyAction:="http://tempuri.org/IVendorManagementService/SaveFIResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/SaveFIMPSCServiceException"& _
        "Fault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function SaveFI(ByVal shortDc As String, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.FIDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.FIDatasetEntity

    ''' <summary>
    ''' Same shortDc and entity, in the same order, as SaveFI. The awaited FIDatasetEntity is a new
    ''' object and replaces the argument for further work.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SaveFI", ReplyAction:="http://tempuri.org/IVendorManagementService/SaveFIResponse")>  _
    Function SaveFIAsync(ByVal shortDc As String, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.FIDatasetEntity) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.FIDatasetEntity)

    ''' <summary>
    ''' Takes shortDc and WholesalersDatasetEntity, with no sessionId, mirroring GetWholesaler's
    ''' shortDc. Any changes the service makes return only in the result over a WCF channel.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SaveWholesaler", ReplyAction:="http://tempuri.org/IVendorManagementService/SaveWholesalerResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/SaveWholesalerTALMEBEXServiceEx"& _
        "ceptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function SaveWholesaler(ByVal shortDc As String, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalersDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalersDatasetEntity

    ''' <summary>
    ''' The Task form sends the same two values as SaveWholesaler. Keep working from the awaited
    ''' WholesalersDatasetEntity, not the one passed in.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SaveWholesaler", ReplyAction:="http://tempuri.org/IVendorManagementService/SaveWholesalerResponse")>  _
    Function SaveWholesalerAsync(ByVal shortDc As String, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalersDatasetEntity) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.WholesalersDatasetEntity)

    ''' <summary>
    ''' Every criterion, StatusAsOfDate included, is a String, so the contract performs no type
    ''' check on any of them. A date goes out in whatever text form the caller builds, and only the
    ''' service decides whether it parses. A criterion passed as Nothing is sent as nil. The
    ''' capitalised StatusAsOfDate and lower-case sortorder are wire names and must keep their exact
    ''' case.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetVendorSearchExpanded", ReplyAction:="http://tempuri.org/IVendorManagementService/GetVendorSearchExpandedResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetVendorSearchExpandedTALMEBEXSe"& _
        "rviceExceptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetVendorSearchExpanded(ByVal sessionId As System.Guid, ByVal ffVendorID As String, ByVal storeName As String, ByVal city As String, ByVal zipCode As String, ByVal foodStampID As String, ByVal vendorStatusCodes As String, ByVal StatusAsOfDate As String, ByVal localAgencyID As String, ByVal ownerID As String, ByVal chainID As String, ByVal sortorder As String) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorSearchDatasetEntity

    ''' <summary>
    ''' All eleven criteria after sessionId are Strings in a fixed order, so passing city where
    ''' zipCode belongs compiles, and the service receives that city under the zipCode element.
    ''' Named arguments such as city:= and zipCode:= protect the order. Nothing and an empty string
    ''' differ on the wire: nil versus an empty element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetVendorSearchExpanded", ReplyAction:="http://tempuri.org/IVendorManagementService/GetVendorSearchExpandedResponse")>  _
    Function GetVendorSearchExpandedAsync(ByVal sessionId As System.Guid, ByVal ffVendorID As String, ByVal storeName As String, ByVal city As String, ByVal zipCode As String, ByVal foodStampID As String, ByVal vendorStatusCodes As String, ByVal StatusAsOfDate As String, ByVal localAgencyID As String, ByVal ownerID As String, ByVal chainID As String, ByVal sortorder As String) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.VendorSearchDatasetEntity)

    ''' <summary>
    ''' vendorID is a nullable Guid. Passing Nothing sends nil, which is a different request from
    ''' passing any Guid value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetFIRedemption", ReplyAction:="http://tempuri.org/IVendorManagementService/GetFIRedemptionResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetFIRedemptionTALMEBEXServiceEx"& _
        "ceptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetFIRedemption(ByVal sessionId As System.Guid, ByVal vendorID As System.Nullable(Of System.Guid), ByVal transactionNumber As String) As TALMEBEX.Services.VendorManagement.BusinessObjects.FIEBTRedemptionDataSetEntity

    ''' <summary>
    ''' In VB a Guid variable assigned Nothing holds Guid.Empty, so passing such a variable wraps
    ''' that value and sends it, not nil. Only passing Nothing straight to vendorID, or an empty
    ''' Nullable(Of Guid), sends nil. transactionNumber is a String, so a numeric transaction id
    ''' must be turned into text first.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetFIRedemption", ReplyAction:="http://tempuri.org/IVendorManagementService/GetFIRedemptionResponse")>  _
    Function GetFIRedemptionAsync(ByVal sessionId As System.Guid, ByVal vendorID As System.Nullable(Of System.Guid), ByVal transactionNumber As String) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.FIEBTRedemptionDataSetEntity)

    ''' <summary>
    ''' The contract takes exactly five zip codes, each as its own parameter. More than five need
    ''' separate calls.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetVendorParticipantRatios", ReplyAction:="http://tempuri.org/IVendorManagementService/GetVendorParticipantRatiosResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetVendorParticipantRatiosTALMEBEX"& _
        "ServiceExceptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetVendorParticipantRatios(ByVal sessionId As System.Guid, ByVal zipCode1 As String, ByVal zipCode2 As String, ByVal zipCode3 As String, ByVal zipCode4 As String, ByVal zipCode5 As String) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorParticipantRatioDatasetEntity

    ''' <summary>
    ''' All five zip codes are always part of the message. For fewer than five, the unused slots can
    ''' be Nothing, sent as nil, or an empty string, sent as an empty element. Those are different
    ''' requests on the wire, and how the service treats each is outside this contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetVendorParticipantRatios", ReplyAction:="http://tempuri.org/IVendorManagementService/GetVendorParticipantRatiosResponse")>  _
    Function GetVendorParticipantRatiosAsync(ByVal sessionId As System.Guid, ByVal zipCode1 As String, ByVal zipCode2 As String, ByVal zipCode3 As String, ByVal zipCode4 As String, ByVal zipCode5 As String) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.VendorParticipantRatioDatasetEntity)

    ''' <summary>
    ''' Also returns PriceSurveyDatasetEntity, so its result has the same shape as GetPriceSurvey's.
    ''' The two Guids are sent under the names detailProductID and peerGroupID, in that order.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetVendorDetailProductPeerGroup", ReplyAction:="http://tempuri.org/IVendorManagementService/GetVendorDetailProductPeerGroupResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetVendorDetailProductPeerGro"& _
        "upTALMEBEXServiceExceptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetVendorDetailProductPeerGroup(ByVal sessionId As System.Guid, ByVal detailProductID As System.Guid, ByVal peerGroupID As System.Guid) As TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity

    ''' <summary>
    ''' sessionId, detailProductID and peerGroupID are three Guids in a row, so any two can be
    ''' swapped without a compile error. Named arguments keep detailProductID and peerGroupID apart.
    ''' The awaited PriceSurveyDatasetEntity is accepted by SavePriceSurveyAsync.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetVendorDetailProductPeerGroup", ReplyAction:="http://tempuri.org/IVendorManagementService/GetVendorDetailProductPeerGroupResponse")>  _
    Function GetVendorDetailProductPeerGroupAsync(ByVal sessionId As System.Guid, ByVal detailProductID As System.Guid, ByVal peerGroupID As System.Guid) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.PriceSurveyDatasetEntity)

    ''' <summary>
    ''' The second parameter is VendorId with a capital V. That spelling is the element name on the
    ''' wire, so it differs from GetVendor's id and must keep its case. The returned
    ''' VendorPeerGroupDatasetEntity is saved through SaveVendorPeerGroup, which sends its Guid as
    ''' id and takes no sessionId.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetVendorPeerGroup", ReplyAction:="http://tempuri.org/IVendorManagementService/GetVendorPeerGroupResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/GetVendorPeerGroupTALMEBEXService"& _
        "ExceptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function GetVendorPeerGroup(ByVal sessionId As System.Guid, ByVal VendorId As System.Guid) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorPeerGroupDatasetEntity

    ''' <summary>
    ''' Same sessionId and VendorId message as GetVendorPeerGroup. Awaiting yields the
    ''' VendorPeerGroupDatasetEntity to edit and pass to SaveVendorPeerGroupAsync.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/GetVendorPeerGroup", ReplyAction:="http://tempuri.org/IVendorManagementService/GetVendorPeerGroupResponse")>  _
    Function GetVendorPeerGroupAsync(ByVal sessionId As System.Guid, ByVal VendorId As System.Guid) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.VendorPeerGroupDatasetEntity)

    ''' <summary>
    ''' Takes no sessionId; the Guid is sent under the name id. Over a WCF channel, service-side
    ''' changes come back only in the returned entity.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SaveVendorPeerGroup", ReplyAction:="http://tempuri.org/IVendorManagementService/SaveVendorPeerGroupResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/SaveVendorPeerGroupTALMEBEXServic"& _
        "eExceptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function SaveVendorPeerGroup(ByVal id As System.Guid, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorPeerGroupDatasetEntity) As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorPeerGroupDatasetEntity

    ''' <summary>
    ''' The Task form sends id and the entity, in the same order and under the same names as
    ''' SaveVendorPeerGroup. Edit further from the awaited entity.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SaveVendorPeerGroup", ReplyAction:="http://tempuri.org/IVendorManagementService/SaveVendorPeerGroupResponse")>  _
    Function SaveVendorPeerGroupAsync(ByVal id As System.Guid, ByVal entity As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorPeerGroupDatasetEntity) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.VendorPeerGroupDatasetEntity)

    ''' <summary>
    ''' The first parameter is id, not sessionId. CardNr is a Decimal, so a card number entered with
    ''' leading zeros is sent as a number without them. For example, 00123 goes out as 123. Decimal
    ''' holds up to 28 significant digits exactly, which Double would not. StartDate and EndDate are
    ''' not nullable, so both are always sent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SearchARFD4", ReplyAction:="http://tempuri.org/IVendorManagementService/SearchARFD4Response"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/SearchARFD4TALMEBEXServiceExcep"& _
        "tionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function SearchARFD4(ByVal id As System.Guid, ByVal vendId As System.Guid, ByVal CardNr As Decimal, ByVal StartDate As Date, ByVal EndDate As Date) As TALMEBEX.Services.VendorManagement.BusinessObjects.ARFD4SearchDatasetEntity

    ''' <summary>
    ''' A card number held as text has to be converted to Decimal first, for example with
    ''' Decimal.Parse. That throws FormatException on text such as 12A4 before any message is sent.
    ''' id and vendId are both Guid, so swapping them compiles, and each Guid is sent under the
    ''' other's name.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/SearchARFD4", ReplyAction:="http://tempuri.org/IVendorManagementService/SearchARFD4Response")>  _
    Function SearchARFD4Async(ByVal id As System.Guid, ByVal vendId As System.Guid, ByVal CardNr As Decimal, ByVal StartDate As Date, ByVal EndDate As Date) As System.Threading.Tasks.Task(Of TALMEBEX.Services.VendorManagement.BusinessObjects.ARFD4SearchDatasetEntity)

    ''' <summary>
    ''' This operation declares the same fault contract as the others. A session check can therefore
    ''' end in a FaultException(Of TALMEBEXServiceException) instead of returning False, and callers
    ''' need to handle both outcomes. Transport failures throw here as on any other call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/IsMySessionGood", ReplyAction:="http://tempuri.org/IVendorManagementService/IsMySessionGoodResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(TALMEBEX.Services.Base.BusinessObjects.TALMEBEXServiceException), Action:="http://tempuri.org/IVendorManagementService/IsMySessionGoodTALMEBEXServiceExce"& _
        "ptionFault", Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")>  _
    Function IsMySessionGood(ByVal sessionId As System.Guid) As Boolean

    ''' <summary>
    ''' Awaiting gives the Boolean, but a typed fault or a transport failure throws at the await
    ''' instead. A check written as If Await IsMySessionGoodAsync(s) Then therefore never reaches
    ''' its Else branch in those cases. Only a completed Task that holds False does.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IVendorManagementService/IsMySessionGood", ReplyAction:="http://tempuri.org/IVendorManagementService/IsMySessionGoodResponse")>  _
    Function IsMySessionGoodAsync(ByVal sessionId As System.Guid) As System.Threading.Tasks.Task(Of Boolean)

End Interface
