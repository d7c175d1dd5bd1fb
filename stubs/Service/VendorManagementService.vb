' Stand-in for the vendor management WCF service, which runs on a server with its own database and
' is not part of this project. It implements IVendorManagementService in memory and is hosted over
' basicHttpBinding at the address of a client endpoint in the application configuration. It knows
' the sessions that the stand-in sign-in issued; a Save stores the items of the entity's lists by
' their ID, and each Get answers what its arguments select from what was stored.
Namespace StandIn

    ''' <summary>
    ''' IncludeExceptionDetailInFaults lets an untyped fault reach the client with its own message
    ''' under Mono, which otherwise sends a generic text in its place.
    ''' </summary>
    <ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, IncludeExceptionDetailInFaults:=True)>
    Public Class VendorManagementService
        Implements IVendorManagementService

        Private Shared ReadOnly _sessions As New HashSet(Of Guid)
        Private ReadOnly _stored As New Dictionary(Of Type, Dictionary(Of Object, Object))
        Private _host As ServiceHost

        ''' <summary>
        ''' What the operations without a Save in the contract answer; the example or a test puts
        ''' the items here. FIRedemptions holds the vendor ID, the transaction number and the item.
        ''' </summary>
        Public ReadOnly Property StatusAlerts As New List(Of Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorStatusAlerts)
        Public ReadOnly Property DateAlerts As New List(Of Global.TALMEBEX.Services.VendorManagement.BusinessObjects.VendorDateAlerts)
        Public ReadOnly Property OversightCounts As New List(Of VendorOversightCounts)
        Public ReadOnly Property ParticipantRatios As New List(Of VendorParticipantRatio)
        Public ReadOnly Property FIRedemptions As New List(Of Tuple(Of Guid, String, FiRedemption))

        ''' <summary>
        ''' When set, the next call with a known session throws this instead of answering.
        ''' </summary>
        Public Property NextFault As Exception

        Public Shared Function IssueSession() As Guid
            Dim session As Guid = Guid.NewGuid()
            SyncLock _sessions
                _sessions.Add(session)
            End SyncLock
            Return session
        End Function

        ''' <summary>
        ''' Opens a new stand-in at the address of the named client endpoint in the configuration.
        ''' </summary>
        Public Shared Function Open(ByVal endpointName As String) As VendorManagementService
            Dim client = CType(System.Configuration.ConfigurationManager.GetSection("system.serviceModel/client"), Configuration.ClientSection)
            Dim endpoint = client.Endpoints.Cast(Of Configuration.ChannelEndpointElement)().First(Function(e) e.Name = endpointName)
            Dim service As New VendorManagementService()
            service._host = New ServiceHost(service)
            service._host.AddServiceEndpoint(GetType(IVendorManagementService), New BasicHttpBinding(), endpoint.Address)
            service._host.Open()
            Return service
        End Function

        Public Sub Close()
            _host.Close()
        End Sub

        Private Sub Check(ByVal sessionId As Guid)
            SyncLock _sessions
                If Not _sessions.Contains(sessionId) Then
                    Dim detail As New TALMEBEXServiceException With {.Message = "Session does not exist", .Exceptions = New String() {}}
                    Throw New FaultException(Of TALMEBEXServiceException)(detail, New FaultReason("Session does not exist"))
                End If
            End SyncLock
            Dim fault As Exception = NextFault
            NextFault = Nothing
            If fault IsNot Nothing Then Throw fault
        End Sub

        Private Function Table(ByVal itemType As Type) As Dictionary(Of Object, Object)
            If Not _stored.ContainsKey(itemType) Then _stored(itemType) = New Dictionary(Of Object, Object)
            Return _stored(itemType)
        End Function

        Private Function Stored(Of T)() As IEnumerable(Of T)
            Return Table(GetType(T)).Values.Cast(Of T)().ToList()
        End Function

        ''' <summary>
        ''' Stores the items of each list of the entity by their ID, removes those of each
        ''' DeletedList, and answers the entity.
        ''' </summary>
        Private Function Save(Of TEntity)(ByVal entity As TEntity) As TEntity
            Check(GetType(TEntity).GetProperty("SessionID").GetValue(entity, Nothing))
            For Each list In GetType(TEntity).GetProperties().Where(Function(p) p.PropertyType.IsArray AndAlso p.Name.EndsWith("List"))
                Dim items As Array = list.GetValue(entity, Nothing)
                If items Is Nothing Then Continue For
                Dim itemTable = Table(list.PropertyType.GetElementType())
                For Each item In items
                    Dim idProperty = item.GetType().GetProperty("ID")
                    Dim key As Object = If(idProperty Is Nothing, item, idProperty.GetValue(item, Nothing))
                    If list.Name.EndsWith("DeletedList") Then itemTable.Remove(key) Else itemTable(key) = item
                Next
            Next
            Return entity
        End Function

        ''' <summary>
        ''' A read-only item with each member copied from the item's member of the same name.
        ''' </summary>
        Private Shared Function Copy(Of TReadOnly As New)(ByVal item As Object) As TReadOnly
            Dim result As New TReadOnly()
            For Each target In GetType(TReadOnly).GetProperties().Where(Function(p) p.CanWrite)
                Dim source = item.GetType().GetProperty(target.Name)
                If source IsNot Nothing AndAlso target.PropertyType.IsAssignableFrom(source.PropertyType) Then
                    target.SetValue(result, source.GetValue(item, Nothing), Nothing)
                End If
            Next
            Return result
        End Function

        ''' <summary>
        ''' A search filter that is not given matches everything; one that is given matches a value
        ''' of the same text, ignoring case.
        ''' </summary>
        Private Shared Function Matches(ByVal filter As String, ByVal value As Object) As Boolean
            Return String.IsNullOrEmpty(filter) OrElse (value IsNot Nothing AndAlso String.Equals(filter, value.ToString(), StringComparison.OrdinalIgnoreCase))
        End Function

        Public Function VendorStatusAlerts(sessionId As System.Guid, pendingAppCode As String, pendingCode As String, daysFromPendingChange As System.Nullable(Of Integer), daysTillExpiration As System.Nullable(Of Integer)) As VendorOversightEntity Implements IVendorManagementService.VendorStatusAlerts
            Check(sessionId)
            Return New VendorOversightEntity With {.SessionID = sessionId, .VendorStatusAlertsList = StatusAlerts.Where(Function(a) a.VendorStatusCd = pendingAppCode OrElse a.VendorStatusCd = pendingCode).ToArray()}
        End Function

        Public Function VendorDateAlerts(sessionId As System.Guid, feedbackCodeType As String, investigationCodeType As String, milestoneCodeType As String, trainingCodeType As String, sanctionThreshold As System.Nullable(Of Integer)) As VendorOversightEntity Implements IVendorManagementService.VendorDateAlerts
            Check(sessionId)
            Dim codeTypes = {feedbackCodeType, investigationCodeType, milestoneCodeType, trainingCodeType}
            Return New VendorOversightEntity With {.SessionID = sessionId, .VendorDateAlertsList = DateAlerts.Where(Function(a) codeTypes.Contains(a.CodeType)).ToArray()}
        End Function

        Public Function GetAllVendorOversights(sessionId As System.Guid, buyTestCode As String, auditCode As String, rangeBegin As System.Nullable(Of Date)) As VendorOversightEntity Implements IVendorManagementService.GetAllVendorOversights
            Check(sessionId)
            Return New VendorOversightEntity With {.SessionID = sessionId, .VendorOversightCountsList = OversightCounts.Where(Function(c) c.Code = buyTestCode OrElse c.Code = auditCode).ToArray()}
        End Function

        Public Function GetAllVendorReadOnly(sessionId As System.Guid) As VendorReadOnlyDatasetEntity Implements IVendorManagementService.GetAllVendorReadOnly
            Check(sessionId)
            Return New VendorReadOnlyDatasetEntity With {.SessionID = sessionId, .VendorReadOnlyList = Stored(Of Vendor)().Select(Function(v) Copy(Of VendorReadOnly)(v)).ToArray()}
        End Function

        Public Function GetChainsReadOnly(sessionId As System.Guid) As ChainsDatasetReadOnlyEntity Implements IVendorManagementService.GetChainsReadOnly
            Check(sessionId)
            Return New ChainsDatasetReadOnlyEntity With {.SessionID = sessionId, .VendorChainReadOnlyList = Stored(Of VendorChain)().Select(Function(c) Copy(Of VendorChainReadOnly)(c)).ToArray()}
        End Function

        Public Function GetVendorChains(sessionId As System.Guid, shortDc As String) As ChainsDatasetEntity Implements IVendorManagementService.GetVendorChains
            Check(sessionId)
            Return New ChainsDatasetEntity With {.SessionID = sessionId, .VendorChainList = Stored(Of VendorChain)().Where(Function(c) c.Status = shortDc).ToArray()}
        End Function

        Public Function GetFI(sessionId As System.Guid, number As Integer) As FIDatasetEntity Implements IVendorManagementService.GetFI
            Check(sessionId)
            Return New FIDatasetEntity With {.SessionID = sessionId, .FIList = Stored(Of FI)().Where(Function(f) f.FI_Nr = number.ToString()).ToArray()}
        End Function

        Public Function GetGroupTraining(sessionId As System.Guid) As GroupTrainingDatasetEntity Implements IVendorManagementService.GetGroupTraining
            Check(sessionId)
            Return New GroupTrainingDatasetEntity With {.SessionID = sessionId, .TrainingList = Stored(Of Training)().ToArray(), .TVendorList = Stored(Of TVendor)().ToArray()}
        End Function

        Public Function GetOwnersReadOnly(sessionId As System.Guid) As OwnerDatasetReadOnlyEntity Implements IVendorManagementService.GetOwnersReadOnly
            Check(sessionId)
            Return New OwnerDatasetReadOnlyEntity With {.SessionID = sessionId, .VendorOwnerReadOnlyList = Stored(Of VendorOwner)().Select(Function(o) Copy(Of VendorOwnerReadOnly)(o)).ToArray()}
        End Function

        Public Function GetOwners(sessionId As System.Guid, shortDc As String) As OwnerDatasetEntity Implements IVendorManagementService.GetOwners
            Check(sessionId)
            Return New OwnerDatasetEntity With {.SessionID = sessionId, .VendorOwnerList = Stored(Of VendorOwner)().Where(Function(o) o.Status = shortDc).ToArray()}
        End Function

        Public Function GetPriceSurvey(sessionId As System.Guid) As PriceSurveyDatasetEntity Implements IVendorManagementService.GetPriceSurvey
            Check(sessionId)
            Return New PriceSurveyDatasetEntity With {.SessionID = sessionId, .PriceSurveyList = Stored(Of PriceSurvey)().ToArray()}
        End Function

        Public Function GetSurveyProduct(sessionId As System.Guid, surveyVendorId As System.Guid) As PriceSurveyDatasetEntity Implements IVendorManagementService.GetSurveyProduct
            Check(sessionId)
            Return New PriceSurveyDatasetEntity With {.SessionID = sessionId, .SurveyProductList = Stored(Of SurveyProduct)().Where(Function(p) p.SV_ID = surveyVendorId).ToArray()}
        End Function

        Public Function GetVendor(sessionId As System.Guid, id As System.Guid) As VendorDatasetEntity Implements IVendorManagementService.GetVendor
            Check(sessionId)
            Return New VendorDatasetEntity With {.SessionID = sessionId, .VendorList = Stored(Of Vendor)().Where(Function(v) v.ID = id).ToArray()}
        End Function

        Public Function GetRSRVendor(sessionId As System.Guid, id As System.Guid, StartDate As Date, EndDate As Date) As VendorRSRDatasetEntity Implements IVendorManagementService.GetRSRVendor
            Check(sessionId)
            Return New VendorRSRDatasetEntity With {.SessionID = sessionId, .RSRVendorList = Stored(Of RSRVendor)().Where(Function(r) r.ID = id AndAlso r.RecordedDt.HasValue AndAlso r.RecordedDt.Value >= StartDate AndAlso r.RecordedDt.Value <= EndDate).ToArray()}
        End Function

        Public Function GetNewVendor(sessionId As System.Guid) As VendorDatasetEntity Implements IVendorManagementService.GetNewVendor
            Check(sessionId)
            ' The new vendor is only handed out, not stored. GetVendor and GetAllVendorReadOnly
            ' find it only after it has been passed to SaveVendor.
            Return New VendorDatasetEntity With {.SessionID = sessionId, .VendorList = {New Vendor With {.ID = Guid.NewGuid(), .isNew = True}}}
        End Function

        Public Function GetWholesalersReadOnly(sessionId As System.Guid) As WholesalerDatasetReadOnlyEntity Implements IVendorManagementService.GetWholesalersReadOnly
            Check(sessionId)
            Return New WholesalerDatasetReadOnlyEntity With {.SessionID = sessionId, .WholesalerReadOnlyList = Stored(Of Wholesaler)().Select(Function(w) Copy(Of WholesalerReadOnly)(w)).ToArray()}
        End Function

        Public Function GetWholesaler(sessionId As System.Guid, shortDc As String) As WholesalersDatasetEntity Implements IVendorManagementService.GetWholesaler
            Check(sessionId)
            Return New WholesalersDatasetEntity With {.SessionID = sessionId, .WholesalerList = Stored(Of Wholesaler)().Where(Function(w) w.Status = shortDc).ToArray()}
        End Function

        ''' <summary>
        ''' The leading arguments of this and every other Save operation here (shortDc, id and the
        ''' dates) are ignored. Only the entity's SessionID and its lists decide what is stored.
        ''' </summary>
        Public Function SaveVendorChains(shortDc As String, entity As ChainsDatasetEntity) As ChainsDatasetEntity Implements IVendorManagementService.SaveVendorChains
            Return Save(entity)
        End Function

        Public Function SaveGroupTraining(entity As GroupTrainingDatasetEntity) As GroupTrainingDatasetEntity Implements IVendorManagementService.SaveGroupTraining
            Return Save(entity)
        End Function

        Public Function SaveOwners(shortDc As String, entity As OwnerDatasetEntity) As OwnerDatasetEntity Implements IVendorManagementService.SaveOwners
            Return Save(entity)
        End Function

        Public Function SavePriceSurvey(entity As PriceSurveyDatasetEntity) As PriceSurveyDatasetEntity Implements IVendorManagementService.SavePriceSurvey
            Return Save(entity)
        End Function

        Public Function SaveVendor(id As System.Guid, entity As VendorDatasetEntity) As VendorDatasetEntity Implements IVendorManagementService.SaveVendor
            Return Save(entity)
        End Function

        Public Function SaveRSRVendor(id As System.Guid, StartDate As Date, EndDate As Date, entity As VendorRSRDatasetEntity) As VendorRSRDatasetEntity Implements IVendorManagementService.SaveRSRVendor
            Return Save(entity)
        End Function

        Public Function SaveFI(shortDc As String, entity As FIDatasetEntity) As FIDatasetEntity Implements IVendorManagementService.SaveFI
            Return Save(entity)
        End Function

        Public Function SaveWholesaler(shortDc As String, entity As WholesalersDatasetEntity) As WholesalersDatasetEntity Implements IVendorManagementService.SaveWholesaler
            Return Save(entity)
        End Function

        Public Function SaveVendorPeerGroup(id As System.Guid, entity As VendorPeerGroupDatasetEntity) As VendorPeerGroupDatasetEntity Implements IVendorManagementService.SaveVendorPeerGroup
            Return Save(entity)
        End Function

        ''' <summary>
        ''' A row for each stored vendor that matches the filters that a vendor or its addresses
        ''' hold; the other filters and the sort order are not applied.
        ''' </summary>
        Public Function GetVendorSearchExpanded(sessionId As System.Guid, ffVendorID As String, storeName As String, city As String, zipCode As String, foodStampID As String, vendorStatusCodes As String, StatusAsOfDate As String, localAgencyID As String, ownerID As String, chainID As String, sortorder As String) As VendorSearchDatasetEntity Implements IVendorManagementService.GetVendorSearchExpanded
            Check(sessionId)
            Dim rows As New List(Of SearchVendorDataset)
            For Each v In Stored(Of Vendor)()
                Dim address = If(v.VendorAddressList, New VendorAddress() {}).FirstOrDefault(Function(a) Matches(city, a.City) AndAlso Matches(zipCode, a.ZipCode))
                If (address IsNot Nothing OrElse (String.IsNullOrEmpty(city) AndAlso String.IsNullOrEmpty(zipCode))) AndAlso Matches(ffVendorID, v.FFVendorID) AndAlso Matches(storeName, v.StoreName) _
                    AndAlso Matches(localAgencyID, v.LA_ID) AndAlso Matches(ownerID, v.VOwn_ID) AndAlso Matches(chainID, v.Chain_ID) Then
                    rows.Add(New SearchVendorDataset With {.ID = v.ID, .FFVendorID = v.FFVendorID, .LA_ID = v.LA_ID, .StoreName = v.StoreName,
                                                           .City = address?.City, .StreetAddrLine1 = address?.StreetAddrLine1})
                End If
            Next
            Return New VendorSearchDatasetEntity With {.SessionID = sessionId, .SearchVendorDatasetList = rows.ToArray()}
        End Function

        Public Function GetFIRedemption(sessionId As System.Guid, vendorID As System.Guid?, transactionNumber As String) As FIEBTRedemptionDataSetEntity Implements IVendorManagementService.GetFIRedemption
            Check(sessionId)
            Return New FIEBTRedemptionDataSetEntity With {.SessionID = sessionId, .FiRedemptionList = FIRedemptions.Where(Function(r) r.Item2 = transactionNumber AndAlso (Not vendorID.HasValue OrElse r.Item1 = vendorID.Value)).Select(Function(r) r.Item3).ToArray()}
        End Function

        Public Function GetVendorParticipantRatios(sessionId As System.Guid, zipCode1 As String, zipCode2 As String, zipCode3 As String, zipCode4 As String, zipCode5 As String) As VendorParticipantRatioDatasetEntity Implements IVendorManagementService.GetVendorParticipantRatios
            Check(sessionId)
            Dim zipCodes = {zipCode1, zipCode2, zipCode3, zipCode4, zipCode5}
            Return New VendorParticipantRatioDatasetEntity With {.SessionID = sessionId, .VendorParticipantRatioList = ParticipantRatios.Where(Function(r) zipCodes.Contains(r.ZipCode)).ToArray()}
        End Function

        Public Function GetVendorDetailProductPeerGroup(sessionId As System.Guid, detailProductID As System.Guid, peerGroupID As System.Guid) As PriceSurveyDatasetEntity Implements IVendorManagementService.GetVendorDetailProductPeerGroup
            Check(sessionId)
            Return New PriceSurveyDatasetEntity With {.SessionID = sessionId, .DetailProductPGReadOnlyList = Stored(Of DetailProductPGReadOnly)().Where(Function(d) d.DP_ID = detailProductID AndAlso d.PG_ID = peerGroupID).ToArray()}
        End Function

        Public Function GetVendorPeerGroup(sessionId As System.Guid, VendorId As System.Guid) As VendorPeerGroupDatasetEntity Implements IVendorManagementService.GetVendorPeerGroup
            Check(sessionId)
            Return New VendorPeerGroupDatasetEntity With {.SessionID = sessionId, .VendorPeerGroupList = Stored(Of VendorPeerGroup)().Where(Function(p) p.Vend_ID = VendorId).ToArray()}
        End Function

        ''' <summary>
        ''' The ARFD4 records of the stored vendors' ARF lists for the vendor and card, with a local
        ''' transaction time within the dates.
        ''' </summary>
        Public Function SearchARFD4(id As System.Guid, vendId As System.Guid, CardNr As Decimal, StartDate As Date, EndDate As Date) As ARFD4SearchDatasetEntity Implements IVendorManagementService.SearchARFD4
            Check(id)
            Dim found = From v In Stored(Of Vendor)() From arf In If(v.ARFList, New ARF() {}) Where arf.Vend_ID.Equals(vendId)
                        From record In If(arf.ARFD4List, New ARFD4() {})
                        Where record.CardNr.Equals(CardNr) AndAlso record.LocalTxnDtTime.DateTime >= StartDate AndAlso record.LocalTxnDtTime.DateTime <= EndDate
                        Select record
            Return New ARFD4SearchDatasetEntity With {.SessionID = id, .ARFD4List = found.ToArray()}
        End Function

        Public Function IsMySessionGood(sessionId As System.Guid) As Boolean Implements IVendorManagementService.IsMySessionGood
            Check(sessionId)
            Return True
        End Function

        ' The Async members answer the same result as a completed Task.

        Public Function VendorStatusAlertsAsync(sessionId As System.Guid, pendingAppCode As String, pendingCode As String, daysFromPendingChange As System.Nullable(Of Integer), daysTillExpiration As System.Nullable(Of Integer)) As Task(Of VendorOversightEntity) Implements IVendorManagementService.VendorStatusAlertsAsync
            Return Task.FromResult(VendorStatusAlerts(sessionId, pendingAppCode, pendingCode, daysFromPendingChange, daysTillExpiration))
        End Function

        Public Function VendorDateAlertsAsync(sessionId As System.Guid, feedbackCodeType As String, investigationCodeType As String, milestoneCodeType As String, trainingCodeType As String, sanctionThreshold As System.Nullable(Of Integer)) As Task(Of VendorOversightEntity) Implements IVendorManagementService.VendorDateAlertsAsync
            Return Task.FromResult(VendorDateAlerts(sessionId, feedbackCodeType, investigationCodeType, milestoneCodeType, trainingCodeType, sanctionThreshold))
        End Function

        Public Function GetAllVendorOversightsAsync(sessionId As System.Guid, buyTestCode As String, auditCode As String, rangeBegin As System.Nullable(Of Date)) As Task(Of VendorOversightEntity) Implements IVendorManagementService.GetAllVendorOversightsAsync
            Return Task.FromResult(GetAllVendorOversights(sessionId, buyTestCode, auditCode, rangeBegin))
        End Function

        Public Function GetAllVendorReadOnlyAsync(sessionId As System.Guid) As Task(Of VendorReadOnlyDatasetEntity) Implements IVendorManagementService.GetAllVendorReadOnlyAsync
            Return Task.FromResult(GetAllVendorReadOnly(sessionId))
        End Function

        Public Function GetChainsReadOnlyAsync(sessionId As System.Guid) As Task(Of ChainsDatasetReadOnlyEntity) Implements IVendorManagementService.GetChainsReadOnlyAsync
            Return Task.FromResult(GetChainsReadOnly(sessionId))
        End Function

        Public Function GetVendorChainsAsync(sessionId As System.Guid, shortDc As String) As Task(Of ChainsDatasetEntity) Implements IVendorManagementService.GetVendorChainsAsync
            Return Task.FromResult(GetVendorChains(sessionId, shortDc))
        End Function

        Public Function GetFIAsync(sessionId As System.Guid, number As Integer) As Task(Of FIDatasetEntity) Implements IVendorManagementService.GetFIAsync
            Return Task.FromResult(GetFI(sessionId, number))
        End Function

        Public Function GetGroupTrainingAsync(sessionId As System.Guid) As Task(Of GroupTrainingDatasetEntity) Implements IVendorManagementService.GetGroupTrainingAsync
            Return Task.FromResult(GetGroupTraining(sessionId))
        End Function

        Public Function GetOwnersReadOnlyAsync(sessionId As System.Guid) As Task(Of OwnerDatasetReadOnlyEntity) Implements IVendorManagementService.GetOwnersReadOnlyAsync
            Return Task.FromResult(GetOwnersReadOnly(sessionId))
        End Function

        Public Function GetOwnersAsync(sessionId As System.Guid, shortDc As String) As Task(Of OwnerDatasetEntity) Implements IVendorManagementService.GetOwnersAsync
            Return Task.FromResult(GetOwners(sessionId, shortDc))
        End Function

        Public Function GetPriceSurveyAsync(sessionId As System.Guid) As Task(Of PriceSurveyDatasetEntity) Implements IVendorManagementService.GetPriceSurveyAsync
            Return Task.FromResult(GetPriceSurvey(sessionId))
        End Function

        Public Function GetSurveyProductAsync(sessionId As System.Guid, surveyVendorId As System.Guid) As Task(Of PriceSurveyDatasetEntity) Implements IVendorManagementService.GetSurveyProductAsync
            Return Task.FromResult(GetSurveyProduct(sessionId, surveyVendorId))
        End Function

        Public Function GetVendorAsync(sessionId As System.Guid, id As System.Guid) As Task(Of VendorDatasetEntity) Implements IVendorManagementService.GetVendorAsync
            Return Task.FromResult(GetVendor(sessionId, id))
        End Function

        Public Function GetRSRVendorAsync(sessionId As System.Guid, id As System.Guid, StartDate As Date, EndDate As Date) As Task(Of VendorRSRDatasetEntity) Implements IVendorManagementService.GetRSRVendorAsync
            Return Task.FromResult(GetRSRVendor(sessionId, id, StartDate, EndDate))
        End Function

        Public Function GetNewVendorAsync(sessionId As System.Guid) As Task(Of VendorDatasetEntity) Implements IVendorManagementService.GetNewVendorAsync
            Return Task.FromResult(GetNewVendor(sessionId))
        End Function

        Public Function GetWholesalersReadOnlyAsync(sessionId As System.Guid) As Task(Of WholesalerDatasetReadOnlyEntity) Implements IVendorManagementService.GetWholesalersReadOnlyAsync
            Return Task.FromResult(GetWholesalersReadOnly(sessionId))
        End Function

        Public Function GetWholesalerAsync(sessionId As System.Guid, shortDc As String) As Task(Of WholesalersDatasetEntity) Implements IVendorManagementService.GetWholesalerAsync
            Return Task.FromResult(GetWholesaler(sessionId, shortDc))
        End Function

        Public Function SaveVendorChainsAsync(shortDc As String, entity As ChainsDatasetEntity) As Task(Of ChainsDatasetEntity) Implements IVendorManagementService.SaveVendorChainsAsync
            Return Task.FromResult(SaveVendorChains(shortDc, entity))
        End Function

        Public Function SaveGroupTrainingAsync(entity As GroupTrainingDatasetEntity) As Task(Of GroupTrainingDatasetEntity) Implements IVendorManagementService.SaveGroupTrainingAsync
            Return Task.FromResult(SaveGroupTraining(entity))
        End Function

        Public Function SaveOwnersAsync(shortDc As String, entity As OwnerDatasetEntity) As Task(Of OwnerDatasetEntity) Implements IVendorManagementService.SaveOwnersAsync
            Return Task.FromResult(SaveOwners(shortDc, entity))
        End Function

        Public Function SavePriceSurveyAsync(entity As PriceSurveyDatasetEntity) As Task(Of PriceSurveyDatasetEntity) Implements IVendorManagementService.SavePriceSurveyAsync
            Return Task.FromResult(SavePriceSurvey(entity))
        End Function

        Public Function SaveVendorAsync(id As System.Guid, entity As VendorDatasetEntity) As Task(Of VendorDatasetEntity) Implements IVendorManagementService.SaveVendorAsync
            Return Task.FromResult(SaveVendor(id, entity))
        End Function

        Public Function SaveRSRVendorAsync(id As System.Guid, StartDate As Date, EndDate As Date, entity As VendorRSRDatasetEntity) As Task(Of VendorRSRDatasetEntity) Implements IVendorManagementService.SaveRSRVendorAsync
            Return Task.FromResult(SaveRSRVendor(id, StartDate, EndDate, entity))
        End Function

        Public Function SaveFIAsync(shortDc As String, entity As FIDatasetEntity) As Task(Of FIDatasetEntity) Implements IVendorManagementService.SaveFIAsync
            Return Task.FromResult(SaveFI(shortDc, entity))
        End Function

        Public Function SaveWholesalerAsync(shortDc As String, entity As WholesalersDatasetEntity) As Task(Of WholesalersDatasetEntity) Implements IVendorManagementService.SaveWholesalerAsync
            Return Task.FromResult(SaveWholesaler(shortDc, entity))
        End Function

        Public Function GetVendorSearchExpandedAsync(sessionId As System.Guid, ffVendorID As String, storeName As String, city As String, zipCode As String, foodStampID As String, vendorStatusCodes As String, StatusAsOfDate As String, localAgencyID As String, ownerID As String, chainID As String, sortorder As String) As Task(Of VendorSearchDatasetEntity) Implements IVendorManagementService.GetVendorSearchExpandedAsync
            Return Task.FromResult(GetVendorSearchExpanded(sessionId, ffVendorID, storeName, city, zipCode, foodStampID, vendorStatusCodes, StatusAsOfDate, localAgencyID, ownerID, chainID, sortorder))
        End Function

        Public Function GetFIRedemptionAsync(sessionId As System.Guid, vendorID As System.Guid?, transactionNumber As String) As Task(Of FIEBTRedemptionDataSetEntity) Implements IVendorManagementService.GetFIRedemptionAsync
            Return Task.FromResult(GetFIRedemption(sessionId, vendorID, transactionNumber))
        End Function

        Public Function GetVendorParticipantRatiosAsync(sessionId As System.Guid, zipCode1 As String, zipCode2 As String, zipCode3 As String, zipCode4 As String, zipCode5 As String) As Task(Of VendorParticipantRatioDatasetEntity) Implements IVendorManagementService.GetVendorParticipantRatiosAsync
            Return Task.FromResult(GetVendorParticipantRatios(sessionId, zipCode1, zipCode2, zipCode3, zipCode4, zipCode5))
        End Function

        Public Function GetVendorDetailProductPeerGroupAsync(sessionId As System.Guid, detailProductID As System.Guid, peerGroupID As System.Guid) As Task(Of PriceSurveyDatasetEntity) Implements IVendorManagementService.GetVendorDetailProductPeerGroupAsync
            Return Task.FromResult(GetVendorDetailProductPeerGroup(sessionId, detailProductID, peerGroupID))
        End Function

        Public Function GetVendorPeerGroupAsync(sessionId As System.Guid, VendorId As System.Guid) As Task(Of VendorPeerGroupDatasetEntity) Implements IVendorManagementService.GetVendorPeerGroupAsync
            Return Task.FromResult(GetVendorPeerGroup(sessionId, VendorId))
        End Function

        Public Function SaveVendorPeerGroupAsync(id As System.Guid, entity As VendorPeerGroupDatasetEntity) As Task(Of VendorPeerGroupDatasetEntity) Implements IVendorManagementService.SaveVendorPeerGroupAsync
            Return Task.FromResult(SaveVendorPeerGroup(id, entity))
        End Function

        Public Function SearchARFD4Async(id As System.Guid, vendId As System.Guid, CardNr As Decimal, StartDate As Date, EndDate As Date) As Task(Of ARFD4SearchDatasetEntity) Implements IVendorManagementService.SearchARFD4Async
            Return Task.FromResult(SearchARFD4(id, vendId, CardNr, StartDate, EndDate))
        End Function

        Public Function IsMySessionGoodAsync(sessionId As System.Guid) As Task(Of Boolean) Implements IVendorManagementService.IsMySessionGoodAsync
            Return Task.FromResult(IsMySessionGood(sessionId))
        End Function

    End Class

End Namespace
