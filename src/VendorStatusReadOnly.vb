' Carries one vendor status entry as a data contract: a status code, a change-reason code, a
' recorded date, an optional disqualification end date and an appeal flag, keyed by its own ID and
' by Vend_ID. Every property passes its value straight through with no checks, so the code strings
' accept any text.
Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

<DataContract(Name:="VendorStatusReadOnly", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
<Global.System.Diagnostics.DebuggerStepThrough(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
Public Class VendorStatusReadOnly
	Inherits WICBusinessObject

	''' <summary>
	''' AppealedIneligIn is a plain Boolean, so it reads False until set and cannot distinguish
	''' unknown from False.
	''' </summary>
	Private AppealedIneligInField As Boolean

	''' <summary>
	''' DisqualificationEndDt is nullable and travels as nil when unset. RecordedDt is a plain Date
	''' that always serializes, as Date.MinValue if never assigned.
	''' </summary>
	Private DisqualificationEndDtField As Global.System.Nullable(Of Date)

	Private IDField As Global.System.Guid

	Private RecordedDtField As Date

	Private StatusChgReasonCdField As String

	Private Vend_IDField As Global.System.Guid

	Private VendorStatusCdField As String

	<DataMember()> _
	Public Property AppealedIneligIn() As Boolean
		Get
			Return Me.AppealedIneligInField
		End Get
		Set(value As Boolean)
			Me.AppealedIneligInField = value
		End Set
	End Property

	<DataMember()> _
	Public Property DisqualificationEndDt() As Global.System.Nullable(Of Date)
		Get
			Return Me.DisqualificationEndDtField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.DisqualificationEndDtField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ID() As Global.System.Guid
		Get
			Return Me.IDField
		End Get
		Set(value As Global.System.Guid)
			Me.IDField = value
		End Set
	End Property

	<DataMember()> _
	Public Property RecordedDt() As Date
		Get
			Return Me.RecordedDtField
		End Get
		Set(value As Date)
			Me.RecordedDtField = value
		End Set
	End Property

	<DataMember()> _
	Public Property StatusChgReasonCd() As String
		Get
			Return Me.StatusChgReasonCdField
		End Get
		Set(value As String)
			Me.StatusChgReasonCdField = value
		End Set
	End Property

	<DataMember()> _
	Public Property Vend_ID() As Global.System.Guid
		Get
			Return Me.Vend_IDField
		End Get
		Set(value As Global.System.Guid)
			Me.Vend_IDField = value
		End Set
	End Property

	<DataMember()> _
	Public Property VendorStatusCd() As String
		Get
			Return Me.VendorStatusCdField
		End Get
		Set(value As String)
			Me.VendorStatusCdField = value
		End Set
	End Property
End Class
