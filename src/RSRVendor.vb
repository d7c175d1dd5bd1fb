' Defines a serializable data contract that carries one vendor record, its scalar fields and
' several child collections, between a service and its callers. The class holds no logic: the
' constructor defers to the base object, and every value lives in an auto-implemented property
' marked as a data member. Child records arrive in pairs of arrays, a List array and a DeletedList
' array of the same element type, and both are sent on the wire.
Option Strict On

Imports System.Runtime.Serialization

''' <summary>
''' Business obect for RSRVendor.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="RSRVendor", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class RSRVendor
    Inherits Base.BusinessObjects.WICBusinessObject

    ''' <summary>
    ''' Only the base constructor runs, so every array property starts as Nothing and callers must
    ''' check it before looping over it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    <DataMember()> Public Property ARFDeletedList() As ARF()
    <DataMember()> Public Property ARFList() As ARF()
    <DataMember()> Public Property AliasName() As String
    ''' <summary>
    ''' Nullable members such as this one can carry an absent value, whereas plain Guid, Date,
    ''' Integer and Boolean members always serialize their type's default value when left unset.
    ''' </summary>
    <DataMember()> Public Property Chain_ID() As System.Nullable(Of System.Guid)
    <DataMember()> Public Property ClaimErrorFileDeletedList() As ClaimErrorFile()
    <DataMember()> Public Property ClaimErrorFileList() As ClaimErrorFile()
    <DataMember()> Public Property FFVendorID() As Integer
    <DataMember()> Public Property FMNPIn() As Boolean
    <DataMember()> Public Property FarmerIn() As System.Nullable(Of Boolean)
    <DataMember()> Public Property HR() As String
    <DataMember()> Public Property ID() As System.Guid
    <DataMember()> Public Property InsertDt() As Date
    <DataMember()> Public Property InsertStfpID() As System.Guid
    <DataMember()> Public Property LA_ID() As System.Guid
    <DataMember()> Public Property ModifyDt() As Date
    <DataMember()> Public Property ModifyStfpID() As System.Guid
    <DataMember()> Public Property PeergroupNumber() As System.Nullable(Of Integer)
    <DataMember()> Public Property RCPhoneAreaCd() As String
    <DataMember()> Public Property RCPhoneNr() As String
    <DataMember()> Public Property RecordedDt() As System.Nullable(Of Date)
    <DataMember()> Public Property RetailCoordinator() As String
    <DataMember()> Public Property ScannedDocumentDeletedList() As ScannedDocument()
    <DataMember()> Public Property ScannedDocumentList() As ScannedDocument()
    <DataMember()> Public Property StatusCodeDc() As String
    <DataMember()> Public Property StoreName() As String
    <DataMember()> Public Property VOwn_ID() As System.Nullable(Of System.Guid)
    <DataMember()> Public Property VendorAdjustmentDeletedList() As VendorAdjustment()
    <DataMember()> Public Property VendorAdjustmentList() As VendorAdjustment()
    <DataMember()> Public Property VendorNoticeofChangeDeletedList() As VendorNoticeofChange()
    <DataMember()> Public Property VendorNoticeofChangeList() As VendorNoticeofChange()
End Class
