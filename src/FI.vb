' Defines a serializable data contract for one FI record: amounts, dates, flags, codes and
' identifiers, plus arrays of FIParticipantInfo and FIVendorInfo. The DataContract Name and
' Namespace, not the class name, set the XML identity, so changing either breaks peers that still
' use the old values. Every property is auto-implemented with no logic, so any validation or
' defaulting happens elsewhere.
Imports System.Runtime.Serialization

<System.Diagnostics.DebuggerStepThrough()>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(Name:="FI", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")>
Public Class FI
	Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject
	''' <summary>
	''' Nullable amounts let a receiver tell an absent value from zero, because an omitted element
	''' leaves the property Nothing.
	''' </summary>
	<DataMember()> Public Property AvgPriceAmt() As Nullable(Of Decimal)
	''' <summary>
	''' Short holds only -32768 through 32767, so a larger counter fails to deserialize instead of
	''' wrapping around.
	''' </summary>
	<DataMember()> Public Property BankExtractCtr() As Short
    <DataMember()> Public Property BankExtractDt() As Nullable(Of DateTimeOffset)
    <DataMember()> Public Property BankExtractIn() As Boolean
    <DataMember()> Public Property BankPayRequestDt() As Nullable(Of DateTimeOffset)
    <DataMember()> Public Property BankRejectAmt() As Nullable(Of Decimal)
    <DataMember()> Public Property BankRejectCd() As String
    <DataMember()> Public Property BankRejectDt() As Nullable(Of DateTimeOffset)
    <DataMember()> Public Property CashValueVoucherIn() As Boolean
    <DataMember()> Public Property CheckMailedRsnCd() As String
    ''' <summary>
    ''' Non-nullable Guid members stay Guid.Empty when the sender omits them, so an empty Guid
    ''' cannot be told apart from a missing one.
    ''' </summary>
    <DataMember()> Public Property Cln_ID() As Guid
    <DataMember()> Public Property ComplianceBuyIn() As Boolean
    <DataMember()> Public Property CreateDt() As Nullable(Of DateTimeOffset)
	<DataMember> Public Property DBSource As String
	<DataMember()> Public Property DirectShipIn() As Boolean
    <DataMember()> Public Property ExpirationDt() As Nullable(Of DateTimeOffset)
    ''' <summary>
    ''' The deleted array and the live array are serialized independently, and either may be Nothing
    ''' when it is not sent, so check for Nothing before iterating.
    ''' </summary>
    <DataMember()> Public Property FIParticipantInfoDeletedList() As FIParticipantInfo()
    <DataMember()> Public Property FIParticipantInfoList() As FIParticipantInfo()
    ''' <summary>
    ''' Byte limits the sequence to 0 through 255, so 256 cannot be carried.
    ''' </summary>
    <DataMember()> Public Property FISeqNr() As Byte
    <DataMember()> Public Property FIVendorInfoDeletedList() As FIVendorInfo()
    <DataMember()> Public Property FIVendorInfoList() As FIVendorInfo()
	<DataMember()> Public Property FI_Nr() As String
    <DataMember()> Public Property FirstUseDt() As Nullable(Of DateTimeOffset)
    <DataMember()> Public Property ID() As Guid
	''' <summary>
	''' InsertDt is a plain Date with no offset of its own. DateTimeOffset members are sent as a
	''' date plus an offset in minutes, so +02:00 becomes 120.
	''' </summary>
	<DataMember()> Public Property InsertDt() As Date
	<DataMember()> Public Property InsertStfpID() As Guid
    <DataMember()> Public Property LastUseDt() As Nullable(Of DateTimeOffset)
    <DataMember()> Public Property MailedIn() As Boolean
    <DataMember()> Public Property NotToExceedAmt() As Nullable(Of Decimal)
    <DataMember()> Public Property OriginalFINr() As String
	<DataMember()> Public Property PRX_ID() As Nullable(Of Guid)
    <DataMember()> Public Property Part_ID() As Nullable(Of Guid)
    <DataMember()> Public Property ProrationCd() As String
	<DataMember()> Public Property ProrationOverrideCd() As String
    <DataMember()> Public Property RebateProcDt() As Nullable(Of DateTimeOffset)
    <DataMember()> Public Property RedemptionAmt() As Nullable(Of Decimal)
    <DataMember()> Public Property RedemptionDt() As Nullable(Of DateTimeOffset)
    <DataMember()> Public Property ReissuedFIIn() As Boolean
    <DataMember()> Public Property ReissuedToVendorIn() As Boolean
	<DataMember> Public Property SFI_ID() As Guid
	<DataMember()> Public Property Stfp_ID() As Guid
    <DataMember()> Public Property Vend_ID() As Nullable(Of Guid)
    <DataMember()> Public Property VoidDt() As Nullable(Of DateTimeOffset)
    <DataMember()> Public Property VoidReasonCd() As String
End Class
