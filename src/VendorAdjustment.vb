' Describes a vendor adjustment as a data contract: amount, codes, approval, origin trace fields,
' send details and audit stamps. It also carries two arrays of ARFD5Adjustment, which appear as
' nested collections when the object is serialized. The Nullable properties can be left empty,
' while the plain DateTime, Guid and Integer ones always have a value.
Imports TALMEBEX.Services.Base.BusinessObjects
Imports System.Runtime.Serialization

<DataContractAttribute()> _
  Public Class VendorAdjustment
    Inherits WICBusinessObject

    ''' <summary>
    ''' A second array of the same element type as ARFD5AdjustmentList, serialized separately; an
    ''' unset array stays Nothing.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property ARFD5AdjustmentDeletedList() As ARFD5Adjustment()
    <DataMemberAttribute()> _
    Public Property ARFD5AdjustmentList() As ARFD5Adjustment()
    ''' <summary>
    ''' This class does not compute it from the amounts in ARFD5AdjustmentList.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property AdjustAmt() As Decimal
    <DataMemberAttribute()> _
    Public Property AdjustCd() As String
    <DataMemberAttribute()> _
    Public Property ApprovedIn() As Boolean
    ''' <summary>
    ''' Nullable, unlike InsertStfpID and ModifyStfpID; nothing here ties it to ApprovedIn.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property ApprovedStfpID() As Nullable(Of Guid)
    ''' <summary>
    ''' Held as Nullable Decimal rather than a string, so a missing value is Nothing instead of an
    ''' empty entry.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property CardNr() As Nullable(Of Decimal)
    <DataMemberAttribute()> _
    Public Property Comment() As String
    <DataMemberAttribute()> _
    Public Property Description() As String
    <DataMemberAttribute()> _
    Public Property ID() As Guid
    <DataMemberAttribute()> _
    Public Property InsertDt() As DateTime
    <DataMemberAttribute()> _
    Public Property InsertStfpID() As Guid
    <DataMemberAttribute()> _
    Public Property MRCCd() As String
    <DataMemberAttribute()> _
    Public Property ManualCloseDt() As Nullable(Of DateTime)
    <DataMemberAttribute()> _
    Public Property Memo() As String
    <DataMemberAttribute()> _
    Public Property MessageTypeCd() As String
    <DataMemberAttribute()> _
    Public Property ModifyDt() As DateTime
    <DataMemberAttribute()> _
    Public Property ModifyStfpID() As Guid
    <DataMemberAttribute()> _
    Public Property OrigAcqInstId() As String
    <DataMemberAttribute()> _
    Public Property OrigDtTime() As Nullable(Of DateTime)
    <DataMemberAttribute()> _
    Public Property OrigMRCCd() As String
    <DataMemberAttribute()> _
    Public Property OrigSysTraceAuditNr() As Nullable(Of Integer)
    <DataMemberAttribute()> _
    Public Property PaymentEffectiveDt() As Nullable(Of DateTime)
    <DataMemberAttribute()> _
    Public Property RecordedDt() As DateTime
    <DataMemberAttribute()> _
    Public Property SentDt() As Nullable(Of DateTime)
    <DataMemberAttribute()> _
    Public Property SentFileNm() As String
    ''' <summary>
    ''' Plain Integer, so it is always serialized, while OrigSysTraceAuditNr can be left empty.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property TraceNr() As Integer
    <DataMemberAttribute()> _
    Public Property Vend_ID() As Guid
  End Class
