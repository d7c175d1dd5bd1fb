' Declares the client-side data contracts that carry a vendor record and its nested ARF and ARFD4
' records between this program and the vendor management service through the
' DataContractSerializer. Vendor is the root and holds arrays of child records, including ARF.
' Each ARF holds ARFD4 arrays, and each ARFD4 holds ARFE2 arrays, so one Vendor serializes as a
' nested graph. All three classes inherit WICBusinessObject and declare only auto-implemented
' properties, so they share no state and need no call order beyond setting properties. The
' contract names, namespace and property names together form the wire format and must match what
' the service expects.
Imports System.CodeDom.Compiler
Imports System.Runtime.Serialization

''' <summary>
''' DebuggerStepThrough makes the debugger step over these property accessors, and the DataContract
''' name and namespace identify the XML element the service reads. Changing either string breaks the
''' exchange even though the code still compiles.
''' </summary>
<DebuggerStepThrough(), _
 GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="Vendor", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class Vendor
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

#Region " Public Structures "

    ''' <summary>
    ''' Every child collection is carried as two arrays of the same element type, a List and a
    ''' DeletedList. Adding a child type means adding both members with names that match the service
    ''' contract. An array left as Nothing serializes as nil, not as an empty array, so readers must
    ''' check for Nothing before looping.
    ''' </summary>
    <DataMember()>
    Public Property ARFDeletedList() As ARF()

    <DataMember()>
    Public Property ARFList() As ARF()

    <DataMember()>
    Public Property AliasName() As String

    ''' <summary>
    ''' Nullable members can travel as nil when unset. Non-nullable members such as FFVendorID or
    ''' FMNPIn always serialize a value, so an unset one arrives at the service as the type's
    ''' default and cannot be told apart from a real value.
    ''' </summary>
    <DataMember()>
    Public Property Chain_ID() As Nullable(Of System.Guid)

    <DataMember()>
    Public Property EventLogsDeletedList() As EventLogs()

    <DataMember()>
    Public Property EventLogsList() As EventLogs()

    ''' <summary>
    ''' DataMember without a Name uses the property name as the XML element name. Renaming any
    ''' property here silently changes the wire format.
    ''' </summary>
    <DataMember()>
    Public Property FFVendorID() As Integer

    <DataMember()>
    Public Property FMNPIn() As Boolean

    <DataMember()>
    Public Property FNSWICID() As String

    <DataMember()>
    Public Property FarmerIn() As Nullable(Of Boolean)

    <DataMember()>
    Public Property FoodWaiverDeletedList() As FoodWaiver()

    <DataMember()>
    Public Property FoodWaiverList() As FoodWaiver()

    <DataMember()>
    Public Property GeneralStoreAreaCd() As String

    <DataMember()>
    Public Property GeneralStorePhoneNr() As String

    ''' <summary>
    ''' ID, InsertDt, InsertStfpID, ModifyDt and ModifyStfpID appear with the same names and types
    ''' on all three classes in this file.
    ''' </summary>
    <DataMember()>
    Public Property ID() As System.Guid

    <DataMember()>
    Public Property InsertDt() As Date

    <DataMember()>
    Public Property InsertStfpID() As System.Guid

    <DataMember()>
    Public Property LA_ID() As System.Guid

    <DataMember()>
    Public Property ModifyDt() As Date

    <DataMember()>
    Public Property ModifyStfpID() As System.Guid

    <DataMember()>
    Public Property RCPhoneAreaCd() As String

    <DataMember()>
    Public Property RCPhoneNr() As String

    <DataMember()>
    Public Property RemoteIssuerIn() As Nullable(Of Boolean)

    <DataMember()>
    Public Property RetailCoordinator() As String

    <DataMember()>
    Public Property ScannedDocumentDeletedList() As ScannedDocument()

    <DataMember()>
    Public Property ScannedDocumentList() As ScannedDocument()

    <DataMember()>
    Public Property StoreName() As String

    <DataMember()>
    Public Property VOwn_ID() As Nullable(Of System.Guid)

    ''' <summary>
    ''' The line continuation only wraps the declaration. The member is still named
    ''' Vendor798IncomeTrackingDeletedList on the wire.
    ''' </summary>
    <DataMember()>
    Public Property Vendor798IncomeTrackingDeletedList() As _
        Vendor798IncomeTracking()

    <DataMember()>
    Public Property Vendor798IncomeTrackingList() As Vendor798IncomeTracking()

    <DataMember()>
    Public Property VendorAddressDeletedList() As VendorAddress()

    <DataMember()>
    Public Property VendorAddressList() As VendorAddress()

    <DataMember()>
    Public Property VendorApplicationDeletedList() As VendorApplication()

    <DataMember()>
    Public Property VendorApplicationList() As VendorApplication()

    <DataMember()>
    Public Property VendorContactDeletedList() As VendorContact()

    <DataMember()>
    Public Property VendorContactList() As VendorContact()

    <DataMember()>
    Public Property VendorEducationalBuyDeletedList() As VendorEducationalBuy()

    <DataMember()>
    Public Property VendorEducationalBuyList() As VendorEducationalBuy()

    <DataMember()>
    Public Property VendorEventLogDeletedList() As VendorEventLog()

    <DataMember()>
    Public Property VendorEventLogList() As VendorEventLog()

    <DataMember()>
    Public Property VendorFeedbackDeletedList() As VendorFeedback()

    <DataMember()>
    Public Property VendorFeedbackList() As VendorFeedback()

    <DataMember()>
    Public Property VendorInvestigationDeletedList() As VendorInvestigation()

    <DataMember()>
    Public Property VendorInvestigationList() As VendorInvestigation()

    <DataMember()>
    Public Property VendorMonthlySalesDeletedList() As VendorMonthlySales()

    <DataMember()>
    Public Property VendorMonthlySalesList() As VendorMonthlySales()

    <DataMember()>
    Public Property VendorOperationsDeletedList() As VendorOperations()

    <DataMember()>
    Public Property VendorOperationsList() As VendorOperations()

    <DataMember()>
    Public Property VendorPGFactorsDeletedList() As VendorPGFactors()

    <DataMember()>
    Public Property VendorPGFactorsList() As VendorPGFactors()

    <DataMember()>
    Public Property VendorRiskDeletedList() As VendorRisk()

    <DataMember()>
    Public Property VendorRiskList() As VendorRisk()

    <DataMember()>
    Public Property VendorRoutineMonitoringDeletedList() As VendorRoutineMonitoring()

    <DataMember()>
    Public Property VendorRoutineMonitoringList() As VendorRoutineMonitoring()

    <DataMember()>
    Public Property VendorSalesDeletedList() As VendorSales()

    <DataMember()>
    Public Property VendorSalesList() As VendorSales()

    <DataMember()>
    Public Property VendorStatusDeletedList() As VendorStatus()

    <DataMember()>
    Public Property VendorStatusList() As VendorStatus()

    <DataMember()>
    Public Property VendorTrainingDeletedList() As VendorTraining()

    <DataMember()>
    Public Property VendorTrainingList() As VendorTraining()

    <DataMember()>
    Public Property VendorViolationSummaryDeletedList() As VendorViolationSummary()

    <DataMember()>
    Public Property VendorViolationSummaryList() As VendorViolationSummary()

    <DataMember()>
    Public Property VendorWholesalerDeletedList() As VendorWholesaler()

    <DataMember()>
    Public Property VendorWholesalerList() As VendorWholesaler()


#End Region

End Class

''' <summary>
''' ARF instances travel inside Vendor.ARFList and Vendor.ARFDeletedList and carry their own ARFD4
''' arrays one level further down.
''' </summary>
<DebuggerStepThrough(), _
 GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="ARF", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class ARF
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

#Region " Public Structures "

    ''' <summary>
    ''' ACHORCreateDtTime is a Date, while FileCreateDtTime and SettlementDt below are
    ''' DateTimeOffset. Only the DateTimeOffset members carry a UTC offset in the serialized form,
    ''' so converting between them needs care.
    ''' </summary>
    <DataMember()>
    Public Property ACHORCreateDtTime() As Nullable(Of Date)

    <DataMember()>
    Public Property ACHORFileNm() As String

    <DataMember()>
    Public Property ACHOR_ID() As Nullable(Of System.Guid)

    <DataMember()>
    Public Property ARFD4DeletedList() As ARFD4()

    <DataMember()>
    Public Property ARFD4List() As ARFD4()

    <DataMember()>
    Public Property ARFD5DeletedList() As ARFD5()

    <DataMember()>
    Public Property ARFD5List() As ARFD5()

    <DataMember()>
    Public Property AcquiringInstutitionID() As String

    ''' <summary>
    ''' DiscountAmt and SettlementAmt use Decimal rather than a floating type, so amounts keep exact
    ''' decimal digits through serialization.
    ''' </summary>
    <DataMember()>
    Public Property DiscountAmt() As Nullable(Of Decimal)

    <DataMember()>
    Public Property FileCreateDtTime() As Nullable(Of System.DateTimeOffset)

    <DataMember()>
    Public Property FileNm() As String

    <DataMember()>
    Public Property ForwardInstitutionID() As String

    <DataMember()>
    Public Property ID() As System.Guid

    <DataMember()>
    Public Property InsertDt() As Date

    <DataMember()>
    Public Property InsertStfpID() As System.Guid

    <DataMember()>
    Public Property ModifyDt() As Date

    <DataMember()>
    Public Property ModifyStfpID() As System.Guid

    <DataMember()>
    Public Property RecordCount() As Nullable(Of Integer)

    <DataMember()>
    Public Property SettlementAmt() As Nullable(Of Decimal)

    <DataMember()>
    Public Property SettlementDt() As Nullable(Of System.DateTimeOffset)

    ''' <summary>
    ''' Vend_ID has the same Guid type as Vendor.ID but is nullable here, so an ARF can be sent
    ''' without a value for it.
    ''' </summary>
    <DataMember()>
    Public Property Vend_ID() As Nullable(Of System.Guid)

    <DataMember()>
    Public Property VendorAdj_ID() As Nullable(Of System.Guid)

    <DataMember()>
    Public Property X993VersionCd() As String


#End Region

End Class

''' <summary>
''' ARFD4 is the detail level under ARF, and its own ARFE2 arrays make it the parent of a third
''' level.
''' </summary>
<DebuggerStepThrough(), _
 GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="ARFD4", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class ARFD4
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

#Region " Public Structures "

    ''' <summary>
    ''' These arrays follow the same List and DeletedList pairing as the ones on Vendor and ARF.
    ''' </summary>
    <DataMember()>
    Public Property ARFE2DeletedList() As ARFE2()

    <DataMember()>
    Public Property ARFE2List() As ARFE2()

    <DataMember()>
    Public Property ARFFileName() As String

    <DataMember()>
    Public Property ARFName() As String

    ''' <summary>
    ''' ARF_ID is a non-nullable Guid, unlike ARF.Vend_ID. It is always serialized, even when it was
    ''' never assigned.
    ''' </summary>
    <DataMember()>
    Public Property ARF_ID() As System.Guid

    <DataMember()>
    Public Property CardNr() As Nullable(Of Decimal)

    ''' <summary>
    ''' ClaimedAmt, DiscountAmt and PaidAmt are non-nullable here, whereas the matching ARF amounts
    ''' are nullable. An unset detail amount is therefore sent as zero rather than nil.
    ''' </summary>
    <DataMember()>
    Public Property ClaimedAmt() As Decimal

    <DataMember()>
    Public Property DiscountAmt() As Decimal

    <DataMember()>
    Public Property EBTCI_ID() As Nullable(Of System.Guid)

    <DataMember()>
    Public Property EBTC_ID() As Nullable(Of System.Guid)

    <DataMember()>
    Public Property ID() As System.Guid

    <DataMember()>
    Public Property IncludeVenAdjIn() As Nullable(Of Boolean)

    <DataMember()>
    Public Property InsertDt() As Date

    <DataMember()>
    Public Property InsertStfpID() As System.Guid

    ''' <summary>
    ''' LocalTxnDtTime and TransmissionDtTime are DateTimeOffset values, so the offset of each
    ''' timestamp survives the round trip.
    ''' </summary>
    <DataMember()>
    Public Property LocalTxnDtTime() As System.DateTimeOffset

    <DataMember()>
    Public Property MRCCd() As String

    <DataMember()>
    Public Property MRCCodeDescription() As String

    <DataMember()>
    Public Property ModifyDt() As Date

    <DataMember()>
    Public Property ModifyStfpID() As System.Guid

    <DataMember()>
    Public Property OutsideHoursCd() As String

    <DataMember()>
    Public Property POSCC() As String

    <DataMember()>
    Public Property PaidAmt() As Decimal

    ''' <summary>
    ''' RecSeqNr is a required Integer, while TraceNr below is nullable and may be absent on the
    ''' wire.
    ''' </summary>
    <DataMember()>
    Public Property RecSeqNr() As Integer

    <DataMember()>
    Public Property Terminal() As String

    <DataMember()>
    Public Property TraceNr() As Nullable(Of Integer)

    <DataMember()>
    Public Property TransmissionDtTime() As System.DateTimeOffset

    <DataMember()>
    Public Property X993VersionCd() As String


#End Region

End Class
