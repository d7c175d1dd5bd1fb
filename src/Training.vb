' Holds one training record as a data contract: planned, completed and recorded dates, reason
' codes, flags and insert/modify audit stamps, plus arrays of TrainingContent and TrainingMethod
' items.
Imports System.Runtime.Serialization

<System.Diagnostics.DebuggerStepThrough()>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(Name:="Training", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")>
Public Class Training
	Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject
#Region "Data Members"
	''' <summary>
	''' The In flags are Nullable(Of Boolean) and so have three states, which means Nothing must not
	''' be read as False.
	''' </summary>
	<DataMember()> Public Property AnnualIn() As Nullable(Of Boolean)
	<DataMember()> Public Property AttendNr() As Nullable(Of Short)
	''' <summary>
	''' CompletedDt and PlannedDt may be Nothing, while RecordedDt always holds a value and is
	''' Date.MinValue when not sent.
	''' </summary>
	<DataMember()> Public Property CompletedDt() As Nullable(Of Date)
	<DataMember()> Public Property ID() As Guid
	<DataMember()> Public Property InsertDt() As Date
	<DataMember()> Public Property InsertStfpID() As Guid
	<DataMember()> Public Property InteractiveIn() As Nullable(Of Boolean)
	<DataMember()> Public Property ModifyDt() As Date
	<DataMember()> Public Property ModifyStfpID() As Guid
	<DataMember()> Public Property OtherReason() As String
	<DataMember()> Public Property PlannedDt() As Nullable(Of Date)
	<DataMember()> Public Property RecordedDt() As Date
    <DataMember()> Public Property TicklerIn() As Nullable(Of Boolean)
	<DataMember()> Public Property TrainComment() As String
	<DataMember()> Public Property TrainReasonCd() As String
	''' <summary>
	''' Content and method each come as a live array and a deleted array, and any of the four may be
	''' Nothing.
	''' </summary>
	<DataMember()> Public Property TrainingContentDeletedList() As TrainingContent()
	<DataMember()> Public Property TrainingContentList() As TrainingContent()
	<DataMember()> Public Property TrainingMethodDeletedList() As TrainingMethod()
	<DataMember()> Public Property TrainingMethodList() As TrainingMethod()
	<DataMember()> Public Property Vend_ID() As Guid
#End Region
End Class
