' Declares the WCF service contract through which clients read and save vendor-management data,
' each operation exchanging dataset entity objects from the business-objects namespace. Most data
' sets come in pairs: a Get operation loads an entity and a matching Save operation takes that
' entity back, keyed by the same arguments, and returns an entity of the same type. Other
' operations run vendor searches, oversight alerts and redemption lookups, and one reports whether
' the caller's session is still good.
Option Strict Off

Imports TALMEBEX.Services.VendorManagement.BusinessObjects
Imports System.ServiceModel

Namespace Global.TALMEBEX.VendorManagementProxyService

    ''' <summary>
    ''' ServiceContract exposes this interface as a WCF contract, and only members marked
    ''' OperationContract become callable operations.
    ''' </summary>
    <ServiceContract()> _
    Public Interface IVendorManagementProxyService

        <OperationContract()> _
        Function GetVendorPeerGroup(ByVal id As System.Guid) As VendorPeerGroupDatasetEntity

        <OperationContract()> _
        Function GetVendorChains() As ChainsDatasetReadOnlyEntity

        ''' <summary>
        ''' Unlike the parameterless overload, which returns a read-only entity, this one takes a
        ''' shortDc key and returns the editable entity type that SaveVendorChains accepts with the
        ''' same key.
        ''' </summary>
        <OperationContract()> _
        Function GetVendorChains(ByVal shortDc As String) As ChainsDatasetEntity

        <OperationContract()> _
        Function GetFI(ByVal number As Integer) As FIDatasetEntity

        <OperationContract()> _
        Function GetGroupTraining() As GroupTrainingDatasetEntity

        <OperationContract()> _
        Function GetOwners() As OwnerDatasetReadOnlyEntity

        ''' <summary>
        ''' Keyed by shortDc like GetVendorChains, this returns the editable OwnerDatasetEntity that
        ''' SaveOwners takes back with the same shortDc.
        ''' </summary>
        <OperationContract()> _
        Function GetOwners(ByVal shortDc As String) As OwnerDatasetEntity

        <OperationContract()> _
        Function GetPriceSurvey() As PriceSurveyDatasetEntity

        <OperationContract()> _
        Function GetSurveyProduct(ByVal surveyVendorId As System.Guid) As PriceSurveyDatasetEntity

        <OperationContract()> _
        Function GetVendor(ByVal id As System.Guid) As VendorDatasetEntity

        <OperationContract()> _
        Function GetRSRVendor(ByVal id As System.Guid, ByVal StartDate As System.DateTime, ByVal EndDate As System.DateTime) As VendorRSRDatasetEntity

        ''' <summary>
        ''' GetNewVendor takes no id and returns the same VendorDatasetEntity type as GetVendor, the
        ''' type that SaveVendor accepts.
        ''' </summary>
        <OperationContract()> _
        Function GetNewVendor() As VendorDatasetEntity

        <OperationContract()> _
        Function GetWholesalers() As WholesalerDatasetReadOnlyEntity

        ''' <summary>
        ''' Returns the editable WholesalersDatasetEntity that SaveWholesaler accepts with the same
        ''' shortDc, while GetWholesalers returns a read-only type.
        ''' </summary>
        <OperationContract()> _
        Function GetWholesaler(ByVal shortDc As String) As WholesalersDatasetEntity


        <OperationContract()> _
        Function SaveVendorChains(ByVal shortDc As String, ByVal entity As ChainsDatasetEntity) As ChainsDatasetEntity

        <OperationContract()> _
        Function SaveGroupTraining(ByVal entity As GroupTrainingDatasetEntity) As GroupTrainingDatasetEntity

        <OperationContract()> _
        Function SaveOwners(ByVal shortDc As String, ByVal entity As OwnerDatasetEntity) As OwnerDatasetEntity

        <OperationContract()> _
        Function SavePriceSurvey(ByVal entity As PriceSurveyDatasetEntity) As PriceSurveyDatasetEntity

        <OperationContract()> _
        Function SaveVendor(ByVal id As System.Guid, ByVal entity As VendorDatasetEntity) As VendorDatasetEntity

        ''' <summary>
        ''' Takes the same id and StartDate/EndDate range as GetRSRVendor, together with the entity
        ''' to store.
        ''' </summary>
        <OperationContract()> _
        Function SaveRSRVendor(ByVal id As System.Guid, ByVal StartDate As System.DateTime, ByVal EndDate As System.DateTime, ByVal entity As VendorRSRDatasetEntity) As VendorRSRDatasetEntity

        <OperationContract()> _
        Function SaveWholesaler(ByVal shortDc As String, ByVal entity As WholesalersDatasetEntity) As WholesalersDatasetEntity

        ''' <summary>
        ''' Every search filter is passed as a String, including StatusAsOfDate and the ID filters,
        ''' and sortorder is passed along with them.
        ''' </summary>
        <OperationContract()> _
        Function GetVendorSearchExpanded(ByVal ffVendorID As String, ByVal storeName As String, ByVal city As String, ByVal zipCode As String,
                                        ByVal foodstampid As String, ByVal vendorStatusCodes As String, ByVal StatusAsOfDate As String, ByVal localAgencyID As String, ByVal ownerID As String, ByVal chainID As String, sortorder As String) As VendorSearchDatasetEntity

        <OperationContract()> _
        Function GetAllVendorReadOnly() As VendorReadOnlyDatasetEntity

        ''' <summary>
        ''' VendorStatusAlerts, VendorDateAlerts and GetAllVendorOversights all return
        ''' VendorOversightEntity; their Nullable day counts, threshold and date let a caller send
        ''' no value for those arguments.
        ''' </summary>
        <OperationContract()> _
        Function VendorStatusAlerts(ByVal pendingAppCode As String, ByVal pendingCode As String, ByVal daysFromPendingChange As System.Nullable(Of Integer), ByVal daysTillExpiration As System.Nullable(Of Integer)) As VendorOversightEntity

        <OperationContract()> _
        Function VendorDateAlerts(ByVal feedbackCodeType As String, ByVal investigationCodeType As String, ByVal milestoneCodeType As String, ByVal trainingCodeType As String, ByVal sanctionThreshold As System.Nullable(Of Integer)) As VendorOversightEntity

        <OperationContract()> _
        Function GetAllVendorOversights(ByVal buyTestCode As String, ByVal auditCode As String, ByVal rangeBegin As System.Nullable(Of Date)) As VendorOversightEntity

        ''' <summary>
        ''' vendorID is Nullable, so a caller may pass only a transactionNumber.
        ''' </summary>
        <OperationContract()> _
        Function GetFIRedemption(ByVal vendorID As System.Nullable(Of System.Guid), ByVal transactionNumber As String) As FIEBTRedemptionDataSetEntity

        ''' <summary>
        ''' The result comes back as a String, not a Boolean.
        ''' </summary>
        <OperationContract()> _
        Function GetVendorIsValid(ByVal ffVendorID As String) As String

        <OperationContract()> _
        Function GetVendorParticipantRatios(ByVal zipCode1 As String, ByVal zipCode2 As String, ByVal zipCode3 As String, ByVal zipCode4 As String, ByVal zipCode5 As String)

        ''' <summary>
        ''' fiNumber is typed String here, while GetFI takes its number as an Integer.
        ''' </summary>
        <OperationContract()> _
        Function SaveFI(ByVal fiNumber As String, ByVal entity As FIDatasetEntity) As FIDatasetEntity

        <OperationContract()> _
        Function GetVendorDetailProductPeerGroup(ByVal detailProductID As System.Guid, ByVal peerGroupID As System.Guid) As PriceSurveyDatasetEntity

        <OperationContract()> _
        Function SearchARFD4(ByVal VendID As System.Guid, ByVal CardNr As Decimal, ByVal StartDate As Date, ByVal EndDate As Date) As ARFD4SearchDatasetEntity

        ''' <summary>
        ''' Takes no arguments and returns only True or False for the caller's session.
        ''' </summary>
        <OperationContract()> _
        Function IsMySessionGood() As Boolean

    End Interface
End Namespace
