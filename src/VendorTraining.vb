' Carries one vendor training record as a data contract with no behavior, tied to a vendor through
' Vend_ID. It holds flags, planned and completed dates, reason and comment text, and two child
' collections, content and delivery methods, each sent as a List array and a DeletedList array.
Option Strict On

Imports System.Runtime.Serialization

''' <summary>
''' Business object for VendorTraining.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorTraining", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorTraining
    Inherits Base.BusinessObjects.WICBusinessObject

    Public Sub New()
        MyBase.New()
    End Sub

    <DataMember()> Public Property AnnualIn() As Boolean
    ''' <summary>
    ''' A Nullable Short allows no value or a count from -32768 to 32767; a larger number overflows
    ''' when converted into it.
    ''' </summary>
    <DataMember()> Public Property AttendNr() As System.Nullable(Of Short)
    <DataMember()> Public Property CompletedDt() As System.Nullable(Of Date)
    <DataMember()> Public Property ID() As System.Guid
    <DataMember()> Public Property InsertDt() As Date
    <DataMember()> Public Property InsertStfpID() As System.Guid
    <DataMember()> Public Property InteractiveIn() As Boolean
    <DataMember()> Public Property ModifyDt() As Date
    <DataMember()> Public Property ModifyStfpID() As System.Guid
    <DataMember()> Public Property OtherReason() As String
    ''' <summary>
    ''' PlannedDt and CompletedDt are nullable, so a record can carry either date, both or neither,
    ''' while RecordedDt below always has a value.
    ''' </summary>
    <DataMember()> Public Property PlannedDt() As System.Nullable(Of Date)
    <DataMember()> Public Property RecordedDt() As Date
    <DataMember()> Public Property TicklerIn() As Boolean
    <DataMember()> Public Property TrainComment() As String
    <DataMember()> Public Property TrainReasonCd() As String
    ''' <summary>
    ''' The array properties start as Nothing because the constructor sets nothing, so readers must
    ''' check each one before iterating.
    ''' </summary>
    <DataMember()> Public Property VTrainingContentDeletedList() As VTrainingContent()
    <DataMember()> Public Property VTrainingContentList() As VTrainingContent()
    <DataMember()> Public Property VTrainingMethodDeletedList() As VTrainingMethod()
    <DataMember()> Public Property VTrainingMethodList() As VTrainingMethod()
    <DataMember()> Public Property Vend_ID() As System.Guid
End Class
