' Gives the program a typed proxy for the vendor management contract by deriving from WCF's
' ClientBase and implementing IVendorManagementService. Every operation passes its arguments
' unchanged to the inner channel that ClientBase builds from the chosen endpoint, and returns
' whatever that channel returns, so nothing here validates, caches or converts data. The
' constructors only decide how the endpoint is found, and the first operation call creates and
' opens the channel. Each operation has a blocking form and a Task-returning form, and the two
' share one channel, so they also share its endpoint, binding and fault state.
Imports TALMEBEX.Services.VendorManagement

''' <summary>
''' DebuggerStepThrough makes the debugger step over these one-line forwards, so to inspect a call,
''' break in the caller or on the service side.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0")>
Public Class VendorManagementServiceClient
    Inherits System.ServiceModel.ClientBase(Of IVendorManagementService)
    Implements IVendorManagementService

    ''' <summary>
    ''' Uses the one endpoint in configuration that is declared for this contract, and ClientBase
    ''' throws if there is none or if the choice is ambiguous.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Finds the endpoint element by its name attribute, so the string must match configuration
    ''' exactly, and binding and address both come from that element.
    ''' </summary>
    Public Sub New(endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    ''' <summary>
    ''' Keeps the binding and behaviours of the named configuration element but replaces its address
    ''' with this string, which must parse as an absolute URI.
    ''' </summary>
    Public Sub New(endpointConfigurationName As String, remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Works like the string overload, but the address arrives as an EndpointAddress object, which
    ''' can carry identity and headers as well as the URI.
    ''' </summary>
    Public Sub New(endpointConfigurationName As String, remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Bypasses configuration entirely, so timeouts, message size limits and security settings come
    ''' only from the binding object the caller builds.
    ''' </summary>
    Public Sub New(binding As System.ServiceModel.Channels.Binding, remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' Both day counts are Nullable, so Nothing goes out as an absent value and not as zero, and
    ''' the service decides what each code and count means. Faults raised there surface here as
    ''' exceptions, and a communication failure can leave this client faulted, after which it must
    ''' be aborted and replaced rather than reused.
    ''' </summary>
    Public Function VendorStatusAlerts(sessionId As System.Guid, pendingAppCode As String, pendingCode As String, daysFromPendingChange As System.Nullable(Of Integer), daysTillExpiration As System.Nullable(Of Integer)) As BusinessObjects.VendorOversightEntity Implements IVendorManagementService.VendorStatusAlerts
        Return Me.Channel.VendorStatusAlerts(sessionId, pendingAppCode, pendingCode, daysFromPendingChange, daysTillExpiration)
    End Function

    ''' <summary>
    ''' Hands back the channel's Task without awaiting it, so faults and transport errors show up
    ''' only when the caller awaits or reads the result, not at this call.
    ''' </summary>
    Public Function VendorStatusAlertsAsync(sessionId As System.Guid, pendingAppCode As String, pendingCode As String, daysFromPendingChange As System.Nullable(Of Integer), daysTillExpiration As System.Nullable(Of Integer)) As System.Threading.Tasks.Task(Of BusinessObjects.VendorOversightEntity) Implements IVendorManagementService.VendorStatusAlertsAsync
        Return Me.Channel.VendorStatusAlertsAsync(sessionId, pendingAppCode, pendingCode, daysFromPendingChange, daysTillExpiration)
    End Function

    ''' <summary>
    ''' Four code-type strings and a nullable threshold are forwarded by position, and because the
    ''' four strings share a type, swapping two of them still compiles and simply queries different
    ''' data.
    ''' </summary>
    Public Function VendorDateAlerts(sessionId As System.Guid, feedbackCodeType As String, investigationCodeType As String, milestoneCodeType As String, trainingCodeType As String, sanctionThreshold As System.Nullable(Of Integer)) As BusinessObjects.VendorOversightEntity Implements IVendorManagementService.VendorDateAlerts
        Return Me.Channel.VendorDateAlerts(sessionId, feedbackCodeType, investigationCodeType, milestoneCodeType, trainingCodeType, sanctionThreshold)
    End Function

    ''' <summary>
    ''' Takes the same arguments as the blocking form, and both signatures must keep matching the
    ''' contract, because the Implements clause will not compile otherwise.
    ''' </summary>
    Public Function VendorDateAlertsAsync(sessionId As System.Guid, feedbackCodeType As String, investigationCodeType As String, milestoneCodeType As String, trainingCodeType As String, sanctionThreshold As System.Nullable(Of Integer)) As System.Threading.Tasks.Task(Of BusinessObjects.VendorOversightEntity) Implements IVendorManagementService.VendorDateAlertsAsync
        Return Me.Channel.VendorDateAlertsAsync(sessionId, feedbackCodeType, investigationCodeType, milestoneCodeType, trainingCodeType, sanctionThreshold)
    End Function

    ''' <summary>
    ''' rangeBegin is a nullable Date, so a caller can pass Nothing to send no start value, and
    ''' neither code string is checked on this side.
    ''' </summary>
    Public Function GetAllVendorOversights(sessionId As System.Guid, buyTestCode As String, auditCode As String, rangeBegin As System.Nullable(Of Date)) As BusinessObjects.VendorOversightEntity Implements IVendorManagementService.GetAllVendorOversights
        Return Me.Channel.GetAllVendorOversights(sessionId, buyTestCode, auditCode, rangeBegin)
    End Function

    ''' <summary>
    ''' Its exceptions are deferred into the returned Task, just like those of the other Async
    ''' forms.
    ''' </summary>
    Public Function GetAllVendorOversightsAsync(sessionId As System.Guid, buyTestCode As String, auditCode As String, rangeBegin As System.Nullable(Of Date)) As System.Threading.Tasks.Task(Of BusinessObjects.VendorOversightEntity) Implements IVendorManagementService.GetAllVendorOversightsAsync
        Return Me.Channel.GetAllVendorOversightsAsync(sessionId, buyTestCode, auditCode, rangeBegin)
    End Function

    ''' <summary>
    ''' Needs only the session id, and the read-only dataset it returns is a different type from the
    ''' editable VendorDatasetEntity that GetVendor and SaveVendor exchange.
    ''' </summary>
    Public Function GetAllVendorReadOnly(sessionId As System.Guid) As BusinessObjects.VendorReadOnlyDatasetEntity Implements IVendorManagementService.GetAllVendorReadOnly
        Return Me.Channel.GetAllVendorReadOnly(sessionId)
    End Function

    Public Function GetAllVendorReadOnlyAsync(sessionId As System.Guid) As System.Threading.Tasks.Task(Of BusinessObjects.VendorReadOnlyDatasetEntity) Implements IVendorManagementService.GetAllVendorReadOnlyAsync
        Return Me.Channel.GetAllVendorReadOnlyAsync(sessionId)
    End Function

    ''' <summary>
    ''' Returns the read-only chains type, whereas GetVendorChains returns the editable
    ''' ChainsDatasetEntity that SaveVendorChains accepts and returns.
    ''' </summary>
    Public Function GetChainsReadOnly(sessionId As System.Guid) As BusinessObjects.ChainsDatasetReadOnlyEntity Implements IVendorManagementService.GetChainsReadOnly
        Return Me.Channel.GetChainsReadOnly(sessionId)
    End Function

    Public Function GetChainsReadOnlyAsync(sessionId As System.Guid) As System.Threading.Tasks.Task(Of BusinessObjects.ChainsDatasetReadOnlyEntity) Implements IVendorManagementService.GetChainsReadOnlyAsync
        Return Me.Channel.GetChainsReadOnlyAsync(sessionId)
    End Function

    ''' <summary>
    ''' shortDc is the only filter besides the session, and this dataset type is the one
    ''' SaveVendorChains takes and gives back.
    ''' </summary>
    Public Function GetVendorChains(sessionId As System.Guid, shortDc As String) As BusinessObjects.ChainsDatasetEntity Implements IVendorManagementService.GetVendorChains
        Return Me.Channel.GetVendorChains(sessionId, shortDc)
    End Function

    Public Function GetVendorChainsAsync(sessionId As System.Guid, shortDc As String) As System.Threading.Tasks.Task(Of BusinessObjects.ChainsDatasetEntity) Implements IVendorManagementService.GetVendorChainsAsync
        Return Me.Channel.GetVendorChainsAsync(sessionId, shortDc)
    End Function

    ''' <summary>
    ''' number is a plain Integer, so unlike the nullable parameters elsewhere it cannot be left
    ''' out, and zero is sent as zero.
    ''' </summary>
    Public Function GetFI(sessionId As System.Guid, number As Integer) As BusinessObjects.FIDatasetEntity Implements IVendorManagementService.GetFI
        Return Me.Channel.GetFI(sessionId, number)
    End Function

    Public Function GetFIAsync(sessionId As System.Guid, number As Integer) As System.Threading.Tasks.Task(Of BusinessObjects.FIDatasetEntity) Implements IVendorManagementService.GetFIAsync
        Return Me.Channel.GetFIAsync(sessionId, number)
    End Function

    ''' <summary>
    ''' SaveGroupTraining takes this dataset type back with no session id or key beside it, so the
    ''' dataset alone is what that call sends.
    ''' </summary>
    Public Function GetGroupTraining(sessionId As System.Guid) As BusinessObjects.GroupTrainingDatasetEntity Implements IVendorManagementService.GetGroupTraining
        Return Me.Channel.GetGroupTraining(sessionId)
    End Function

    Public Function GetGroupTrainingAsync(sessionId As System.Guid) As System.Threading.Tasks.Task(Of BusinessObjects.GroupTrainingDatasetEntity) Implements IVendorManagementService.GetGroupTrainingAsync
        Return Me.Channel.GetGroupTrainingAsync(sessionId)
    End Function

    ''' <summary>
    ''' Returns a read-only owner type that differs from the editable OwnerDatasetEntity returned by
    ''' GetOwners and accepted by SaveOwners.
    ''' </summary>
    Public Function GetOwnersReadOnly(sessionId As System.Guid) As BusinessObjects.OwnerDatasetReadOnlyEntity Implements IVendorManagementService.GetOwnersReadOnly
        Return Me.Channel.GetOwnersReadOnly(sessionId)
    End Function

    Public Function GetOwnersReadOnlyAsync(sessionId As System.Guid) As System.Threading.Tasks.Task(Of BusinessObjects.OwnerDatasetReadOnlyEntity) Implements IVendorManagementService.GetOwnersReadOnlyAsync
        Return Me.Channel.GetOwnersReadOnlyAsync(sessionId)
    End Function

    ''' <summary>
    ''' Filters by shortDc, and SaveOwners also takes a shortDc alongside the dataset it sends.
    ''' </summary>
    Public Function GetOwners(sessionId As System.Guid, shortDc As String) As BusinessObjects.OwnerDatasetEntity Implements IVendorManagementService.GetOwners
        Return Me.Channel.GetOwners(sessionId, shortDc)
    End Function

    Public Function GetOwnersAsync(sessionId As System.Guid, shortDc As String) As System.Threading.Tasks.Task(Of BusinessObjects.OwnerDatasetEntity) Implements IVendorManagementService.GetOwnersAsync
        Return Me.Channel.GetOwnersAsync(sessionId, shortDc)
    End Function

    ''' <summary>
    ''' Loads with only the session id, and the result is the same PriceSurveyDatasetEntity type
    ''' that SavePriceSurvey accepts.
    ''' </summary>
    Public Function GetPriceSurvey(sessionId As System.Guid) As BusinessObjects.PriceSurveyDatasetEntity Implements IVendorManagementService.GetPriceSurvey
        Return Me.Channel.GetPriceSurvey(sessionId)
    End Function

    Public Function GetPriceSurveyAsync(sessionId As System.Guid) As System.Threading.Tasks.Task(Of BusinessObjects.PriceSurveyDatasetEntity) Implements IVendorManagementService.GetPriceSurveyAsync
        Return Me.Channel.GetPriceSurveyAsync(sessionId)
    End Function

    ''' <summary>
    ''' Returns the same PriceSurveyDatasetEntity type as GetPriceSurvey and
    ''' GetVendorDetailProductPeerGroup, but selected here by surveyVendorId.
    ''' </summary>
    Public Function GetSurveyProduct(sessionId As System.Guid, surveyVendorId As System.Guid) As BusinessObjects.PriceSurveyDatasetEntity Implements IVendorManagementService.GetSurveyProduct
        Return Me.Channel.GetSurveyProduct(sessionId, surveyVendorId)
    End Function

    Public Function GetSurveyProductAsync(sessionId As System.Guid, surveyVendorId As System.Guid) As System.Threading.Tasks.Task(Of BusinessObjects.PriceSurveyDatasetEntity) Implements IVendorManagementService.GetSurveyProductAsync
        Return Me.Channel.GetSurveyProductAsync(sessionId, surveyVendorId)
    End Function

    ''' <summary>
    ''' sessionId comes first and id second, and because both are Guids, transposing them compiles
    ''' and sends the wrong key.
    ''' </summary>
    Public Function GetVendor(sessionId As System.Guid, id As System.Guid) As BusinessObjects.VendorDatasetEntity Implements IVendorManagementService.GetVendor
        Return Me.Channel.GetVendor(sessionId, id)
    End Function

    Public Function GetVendorAsync(sessionId As System.Guid, id As System.Guid) As System.Threading.Tasks.Task(Of BusinessObjects.VendorDatasetEntity) Implements IVendorManagementService.GetVendorAsync
        Return Me.Channel.GetVendorAsync(sessionId, id)
    End Function

    ''' <summary>
    ''' StartDate and EndDate are non-nullable Dates with no ordering check on this side, so an end
    ''' date earlier than the start date is forwarded as it is.
    ''' </summary>
    Public Function GetRSRVendor(sessionId As System.Guid, id As System.Guid, StartDate As Date, EndDate As Date) As BusinessObjects.VendorRSRDatasetEntity Implements IVendorManagementService.GetRSRVendor
        Return Me.Channel.GetRSRVendor(sessionId, id, StartDate, EndDate)
    End Function

    Public Function GetRSRVendorAsync(sessionId As System.Guid, id As System.Guid, StartDate As Date, EndDate As Date) As System.Threading.Tasks.Task(Of BusinessObjects.VendorRSRDatasetEntity) Implements IVendorManagementService.GetRSRVendorAsync
        Return Me.Channel.GetRSRVendorAsync(sessionId, id, StartDate, EndDate)
    End Function

    ''' <summary>
    ''' Takes only the session and returns the same VendorDatasetEntity type as GetVendor, so its
    ''' result can be passed to SaveVendor like a loaded vendor.
    ''' </summary>
    Public Function GetNewVendor(sessionId As System.Guid) As BusinessObjects.VendorDatasetEntity Implements IVendorManagementService.GetNewVendor
        Return Me.Channel.GetNewVendor(sessionId)
    End Function

    Public Function GetNewVendorAsync(sessionId As System.Guid) As System.Threading.Tasks.Task(Of BusinessObjects.VendorDatasetEntity) Implements IVendorManagementService.GetNewVendorAsync
        Return Me.Channel.GetNewVendorAsync(sessionId)
    End Function

    ''' <summary>
    ''' Returns the read-only WholesalerDatasetReadOnlyEntity, not the plural
    ''' WholesalersDatasetEntity that GetWholesaler and SaveWholesaler use.
    ''' </summary>
    Public Function GetWholesalersReadOnly(sessionId As System.Guid) As BusinessObjects.WholesalerDatasetReadOnlyEntity Implements IVendorManagementService.GetWholesalersReadOnly
        Return Me.Channel.GetWholesalersReadOnly(sessionId)
    End Function

    Public Function GetWholesalersReadOnlyAsync(sessionId As System.Guid) As System.Threading.Tasks.Task(Of BusinessObjects.WholesalerDatasetReadOnlyEntity) Implements IVendorManagementService.GetWholesalersReadOnlyAsync
        Return Me.Channel.GetWholesalersReadOnlyAsync(sessionId)
    End Function

    ''' <summary>
    ''' Selects by shortDc, and the editable dataset it returns is the type SaveWholesaler accepts.
    ''' </summary>
    Public Function GetWholesaler(sessionId As System.Guid, shortDc As String) As BusinessObjects.WholesalersDatasetEntity Implements IVendorManagementService.GetWholesaler
        Return Me.Channel.GetWholesaler(sessionId, shortDc)
    End Function

    Public Function GetWholesalerAsync(sessionId As System.Guid, shortDc As String) As System.Threading.Tasks.Task(Of BusinessObjects.WholesalersDatasetEntity) Implements IVendorManagementService.GetWholesalerAsync
        Return Me.Channel.GetWholesalerAsync(sessionId, shortDc)
    End Function

    ''' <summary>
    ''' Save operations carry no session id, unlike the loads. The entity is serialized out and the
    ''' reply is deserialized into a new object, so callers should continue with the returned
    ''' dataset rather than the one they passed in.
    ''' </summary>
    Public Function SaveVendorChains(shortDc As String, entity As BusinessObjects.ChainsDatasetEntity) As BusinessObjects.ChainsDatasetEntity Implements IVendorManagementService.SaveVendorChains
        Return Me.Channel.SaveVendorChains(shortDc, entity)
    End Function

    ''' <summary>
    ''' Follows the same rules as the blocking save, except that the returned dataset and any fault
    ''' arrive through the Task.
    ''' </summary>
    Public Function SaveVendorChainsAsync(shortDc As String, entity As BusinessObjects.ChainsDatasetEntity) As System.Threading.Tasks.Task(Of BusinessObjects.ChainsDatasetEntity) Implements IVendorManagementService.SaveVendorChainsAsync
        Return Me.Channel.SaveVendorChainsAsync(shortDc, entity)
    End Function

    ''' <summary>
    ''' Takes only the dataset, so anything that identifies the rows must travel inside the entity
    ''' itself.
    ''' </summary>
    Public Function SaveGroupTraining(entity As BusinessObjects.GroupTrainingDatasetEntity) As BusinessObjects.GroupTrainingDatasetEntity Implements IVendorManagementService.SaveGroupTraining
        Return Me.Channel.SaveGroupTraining(entity)
    End Function

    Public Function SaveGroupTrainingAsync(entity As BusinessObjects.GroupTrainingDatasetEntity) As System.Threading.Tasks.Task(Of BusinessObjects.GroupTrainingDatasetEntity) Implements IVendorManagementService.SaveGroupTrainingAsync
        Return Me.Channel.SaveGroupTrainingAsync(entity)
    End Function

    ''' <summary>
    ''' shortDc travels beside the entity, and nothing on this side checks that it matches the value
    ''' used to load the owners.
    ''' </summary>
    Public Function SaveOwners(shortDc As String, entity As BusinessObjects.OwnerDatasetEntity) As BusinessObjects.OwnerDatasetEntity Implements IVendorManagementService.SaveOwners
        Return Me.Channel.SaveOwners(shortDc, entity)
    End Function

    Public Function SaveOwnersAsync(shortDc As String, entity As BusinessObjects.OwnerDatasetEntity) As System.Threading.Tasks.Task(Of BusinessObjects.OwnerDatasetEntity) Implements IVendorManagementService.SaveOwnersAsync
        Return Me.Channel.SaveOwnersAsync(shortDc, entity)
    End Function

    ''' <summary>
    ''' Sends the dataset alone, with no session id or key, and returns the service's copy.
    ''' </summary>
    Public Function SavePriceSurvey(entity As BusinessObjects.PriceSurveyDatasetEntity) As BusinessObjects.PriceSurveyDatasetEntity Implements IVendorManagementService.SavePriceSurvey
        Return Me.Channel.SavePriceSurvey(entity)
    End Function

    Public Function SavePriceSurveyAsync(entity As BusinessObjects.PriceSurveyDatasetEntity) As System.Threading.Tasks.Task(Of BusinessObjects.PriceSurveyDatasetEntity) Implements IVendorManagementService.SavePriceSurveyAsync
        Return Me.Channel.SavePriceSurveyAsync(entity)
    End Function

    ''' <summary>
    ''' id is passed apart from entity, and nothing here checks that the two refer to the same
    ''' vendor.
    ''' </summary>
    Public Function SaveVendor(id As System.Guid, entity As BusinessObjects.VendorDatasetEntity) As BusinessObjects.VendorDatasetEntity Implements IVendorManagementService.SaveVendor
        Return Me.Channel.SaveVendor(id, entity)
    End Function

    Public Function SaveVendorAsync(id As System.Guid, entity As BusinessObjects.VendorDatasetEntity) As System.Threading.Tasks.Task(Of BusinessObjects.VendorDatasetEntity) Implements IVendorManagementService.SaveVendorAsync
        Return Me.Channel.SaveVendorAsync(id, entity)
    End Function

    ''' <summary>
    ''' Uses the same id and date-range shape as GetRSRVendor together with the dataset, still
    ''' without a session id, and the dates are not checked here.
    ''' </summary>
    Public Function SaveRSRVendor(id As System.Guid, StartDate As Date, EndDate As Date, entity As BusinessObjects.VendorRSRDatasetEntity) As BusinessObjects.VendorRSRDatasetEntity Implements IVendorManagementService.SaveRSRVendor
        Return Me.Channel.SaveRSRVendor(id, StartDate, EndDate, entity)
    End Function

    Public Function SaveRSRVendorAsync(id As System.Guid, StartDate As Date, EndDate As Date, entity As BusinessObjects.VendorRSRDatasetEntity) As System.Threading.Tasks.Task(Of BusinessObjects.VendorRSRDatasetEntity) Implements IVendorManagementService.SaveRSRVendorAsync
        Return Me.Channel.SaveRSRVendorAsync(id, StartDate, EndDate, entity)
    End Function

    ''' <summary>
    ''' The save is keyed by a shortDc string, while GetFI loads by an Integer number, so the two
    ''' calls do not share a key parameter.
    ''' </summary>
    Public Function SaveFI(shortDc As String, entity As BusinessObjects.FIDatasetEntity) As BusinessObjects.FIDatasetEntity Implements IVendorManagementService.SaveFI
        Return Me.Channel.SaveFI(shortDc, entity)
    End Function

    Public Function SaveFIAsync(shortDc As String, entity As BusinessObjects.FIDatasetEntity) As System.Threading.Tasks.Task(Of BusinessObjects.FIDatasetEntity) Implements IVendorManagementService.SaveFIAsync
        Return Me.Channel.SaveFIAsync(shortDc, entity)
    End Function

    ''' <summary>
    ''' Sends shortDc and the plural wholesalers dataset, and returns the service's copy of that
    ''' dataset.
    ''' </summary>
    Public Function SaveWholesaler(shortDc As String, entity As BusinessObjects.WholesalersDatasetEntity) As BusinessObjects.WholesalersDatasetEntity Implements IVendorManagementService.SaveWholesaler
        Return Me.Channel.SaveWholesaler(shortDc, entity)
    End Function

    Public Function SaveWholesalerAsync(shortDc As String, entity As BusinessObjects.WholesalersDatasetEntity) As System.Threading.Tasks.Task(Of BusinessObjects.WholesalersDatasetEntity) Implements IVendorManagementService.SaveWholesalerAsync
        Return Me.Channel.SaveWholesalerAsync(shortDc, entity)
    End Function

    ''' <summary>
    ''' Eleven strings after the session id are forwarded by position. They include StatusAsOfDate,
    ''' which is a String rather than a Date, so its format is left to the caller and is not checked
    ''' here. Transposing any two of these strings compiles without warning.
    ''' </summary>
    Public Function GetVendorSearchExpanded(sessionId As System.Guid, ffVendorID As String, storeName As String, city As String, zipCode As String, foodStampID As String, vendorStatusCodes As String, StatusAsOfDate As String, localAgencyID As String, ownerID As String, chainID As String, sortorder As String) As BusinessObjects.VendorSearchDatasetEntity Implements IVendorManagementService.GetVendorSearchExpanded
        Return Me.Channel.GetVendorSearchExpanded(sessionId, ffVendorID, storeName, city, zipCode, foodStampID, vendorStatusCodes, StatusAsOfDate, localAgencyID, ownerID, chainID, sortorder)
    End Function

    ''' <summary>
    ''' The returned Task carries the search result or, once awaited, any fault from the search.
    ''' </summary>
    Public Function GetVendorSearchExpandedAsync(sessionId As System.Guid, ffVendorID As String, storeName As String, city As String, zipCode As String, foodStampID As String, vendorStatusCodes As String, StatusAsOfDate As String, localAgencyID As String, ownerID As String, chainID As String, sortorder As String) As System.Threading.Tasks.Task(Of BusinessObjects.VendorSearchDatasetEntity) Implements IVendorManagementService.GetVendorSearchExpandedAsync
        Return Me.Channel.GetVendorSearchExpandedAsync(sessionId, ffVendorID, storeName, city, zipCode, foodStampID, vendorStatusCodes, StatusAsOfDate, localAgencyID, ownerID, chainID, sortorder)
    End Function

    ''' <summary>
    ''' vendorID is a nullable Guid, so a caller can send no vendor at all, and the service decides
    ''' how that combines with transactionNumber.
    ''' </summary>
    Public Function GetFIRedemption(sessionId As System.Guid, vendorID As System.Guid?, transactionNumber As String) As BusinessObjects.FIEBTRedemptionDataSetEntity Implements IVendorManagementService.GetFIRedemption
        Return Me.Channel.GetFIRedemption(sessionId, vendorID, transactionNumber)
    End Function

    Public Function GetFIRedemptionAsync(sessionId As System.Guid, vendorID As System.Guid?, transactionNumber As String) As System.Threading.Tasks.Task(Of BusinessObjects.FIEBTRedemptionDataSetEntity) Implements IVendorManagementService.GetFIRedemptionAsync
        Return Me.Channel.GetFIRedemptionAsync(sessionId, vendorID, transactionNumber)
    End Function

    ''' <summary>
    ''' The five ZIP codes are separate positional strings rather than a collection, so at most five
    ''' can be sent, and a caller with fewer must still supply all five arguments, for example by
    ''' passing Nothing.
    ''' </summary>
    Public Function GetVendorParticipantRatios(sessionId As System.Guid, zipCode1 As String, zipCode2 As String, zipCode3 As String, zipCode4 As String, zipCode5 As String) As BusinessObjects.VendorParticipantRatioDatasetEntity Implements IVendorManagementService.GetVendorParticipantRatios
        Return Me.Channel.GetVendorParticipantRatios(sessionId, zipCode1, zipCode2, zipCode3, zipCode4, zipCode5)
    End Function

    Public Function GetVendorParticipantRatiosAsync(sessionId As System.Guid, zipCode1 As String, zipCode2 As String, zipCode3 As String, zipCode4 As String, zipCode5 As String) As System.Threading.Tasks.Task(Of BusinessObjects.VendorParticipantRatioDatasetEntity) Implements IVendorManagementService.GetVendorParticipantRatiosAsync
        Return Me.Channel.GetVendorParticipantRatiosAsync(sessionId, zipCode1, zipCode2, zipCode3, zipCode4, zipCode5)
    End Function

    ''' <summary>
    ''' Both Guid keys follow the session id by position, and the result reuses the price survey
    ''' dataset type.
    ''' </summary>
    Public Function GetVendorDetailProductPeerGroup(sessionId As System.Guid, detailProductID As System.Guid, peerGroupID As System.Guid) As BusinessObjects.PriceSurveyDatasetEntity Implements IVendorManagementService.GetVendorDetailProductPeerGroup
        Return Me.Channel.GetVendorDetailProductPeerGroup(sessionId, detailProductID, peerGroupID)
    End Function

    Public Function GetVendorDetailProductPeerGroupAsync(sessionId As System.Guid, detailProductID As System.Guid, peerGroupID As System.Guid) As System.Threading.Tasks.Task(Of BusinessObjects.PriceSurveyDatasetEntity) Implements IVendorManagementService.GetVendorDetailProductPeerGroupAsync
        Return Me.Channel.GetVendorDetailProductPeerGroupAsync(sessionId, detailProductID, peerGroupID)
    End Function

    ''' <summary>
    ''' Loads the peer group dataset that SaveVendorPeerGroup accepts and returns.
    ''' </summary>
    Public Function GetVendorPeerGroup(sessionId As System.Guid, VendorId As System.Guid) As BusinessObjects.VendorPeerGroupDatasetEntity Implements IVendorManagementService.GetVendorPeerGroup
        Return Me.Channel.GetVendorPeerGroup(sessionId, VendorId)
    End Function

    Public Function GetVendorPeerGroupAsync(sessionId As System.Guid, VendorId As System.Guid) As System.Threading.Tasks.Task(Of BusinessObjects.VendorPeerGroupDatasetEntity) Implements IVendorManagementService.GetVendorPeerGroupAsync
        Return Me.Channel.GetVendorPeerGroupAsync(sessionId, VendorId)
    End Function

    ''' <summary>
    ''' Like SaveVendor, it takes the id apart from the dataset, sends no session id and does not
    ''' check that the two agree.
    ''' </summary>
    Public Function SaveVendorPeerGroup(id As System.Guid, entity As BusinessObjects.VendorPeerGroupDatasetEntity) As BusinessObjects.VendorPeerGroupDatasetEntity Implements IVendorManagementService.SaveVendorPeerGroup
        Return Me.Channel.SaveVendorPeerGroup(id, entity)
    End Function

    Public Function SaveVendorPeerGroupAsync(id As System.Guid, entity As BusinessObjects.VendorPeerGroupDatasetEntity) As System.Threading.Tasks.Task(Of BusinessObjects.VendorPeerGroupDatasetEntity) Implements IVendorManagementService.SaveVendorPeerGroupAsync
        Return Me.Channel.SaveVendorPeerGroupAsync(id, entity)
    End Function

    ''' <summary>
    ''' Its first Guid is named id rather than sessionId. CardNr is a Decimal, so values beyond
    ''' Long's range still fit, and the two dates are forwarded without any ordering check.
    ''' </summary>
    Public Function SearchARFD4(id As System.Guid, vendId As System.Guid, CardNr As Decimal, StartDate As Date, EndDate As Date) As BusinessObjects.ARFD4SearchDatasetEntity Implements IVendorManagementService.SearchARFD4
        Return Me.Channel.SearchARFD4(id, vendId, CardNr, StartDate, EndDate)
    End Function

    Public Function SearchARFD4Async(id As System.Guid, vendId As System.Guid, CardNr As Decimal, StartDate As Date, EndDate As Date) As System.Threading.Tasks.Task(Of BusinessObjects.ARFD4SearchDatasetEntity) Implements IVendorManagementService.SearchARFD4Async
        Return Me.Channel.SearchARFD4Async(id, vendId, CardNr, StartDate, EndDate)
    End Function

    ''' <summary>
    ''' Returns the service's Boolean answer, and a transport failure raises an exception instead of
    ''' returning False, so a session check must handle both outcomes.
    ''' </summary>
    Public Function IsMySessionGood(sessionId As System.Guid) As Boolean Implements IVendorManagementService.IsMySessionGood
        Return Me.Channel.IsMySessionGood(sessionId)
    End Function

    ''' <summary>
    ''' Awaiting the Task yields the Boolean, and a faulted Task rethrows the call's exception at
    ''' the await.
    ''' </summary>
    Public Function IsMySessionGoodAsync(sessionId As System.Guid) As System.Threading.Tasks.Task(Of Boolean) Implements IVendorManagementService.IsMySessionGoodAsync
        Return Me.Channel.IsMySessionGoodAsync(sessionId)
    End Function

End Class
