' Carries one vendor status record as a data contract with no behavior, tied to a vendor through
' Vend_ID. Besides its codes, comments and audit fields, it nests two child collections, appeals
' and terminations, each sent as a List array plus a DeletedList array. Only the base constructor
' runs, so those arrays stay Nothing until a caller or the deserializer fills them.
Option Strict On

Imports System.Runtime.Serialization

''' <summary>
''' Business object for VendorStatus.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorStatus", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorStatus
    Inherits Base.BusinessObjects.WICBusinessObject

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' A plain Boolean cannot express "not answered" and reads False when unset, unlike the
    ''' nullable flag below it.
    ''' </summary>
    <DataMember()> Public Property AppealedIneligIn() As Boolean
    <DataMember()> Public Property AssessedForPartAccessIn() As System.Nullable(Of Boolean)
    <DataMember()> Public Property Comments() As String
    <DataMember()> Public Property DisqualificationEndDt() As System.Nullable(Of Date)
    <DataMember()> Public Property ID() As System.Guid
    <DataMember()> Public Property InsertDt() As Date
    <DataMember()> Public Property InsertStfpID() As System.Guid
    <DataMember()> Public Property ModifyDt() As Date
    <DataMember()> Public Property ModifyStfpID() As System.Guid
    <DataMember()> Public Property OtherTerminationReason() As String
    <DataMember()> Public Property ParticipantAccessReasonCd() As String
    ''' <summary>
    ''' RecordedDt is a non-nullable Date here, so a record built without setting it carries the
    ''' default Date rather than an absent value.
    ''' </summary>
    <DataMember()> Public Property RecordedDt() As Date
    <DataMember()> Public Property StatusChgReasonCd() As String
    <DataMember()> Public Property Vend_ID() As System.Guid
    ''' <summary>
    ''' Appeals and terminations use separate arrays for current and deleted entries, and a caller
    ''' must fill both sides of a pair to send each set.
    ''' </summary>
    <DataMember()> Public Property VendorStatusAppealDeletedList() As VendorStatusAppeal()
    <DataMember()> Public Property VendorStatusAppealList() As VendorStatusAppeal()
    <DataMember()> Public Property VendorStatusCd() As String
    <DataMember()> Public Property VendorTerminationDeletedList() As VendorTermination()
    <DataMember()> Public Property VendorTerminationList() As VendorTermination()
End Class
