' Carries a vendor's operating profile as a data contract. It holds ACH payment details, linked
' institution IDs, business-year dates, store and scanner codes, and insert, modify and recorded
' stamps. For each weekday it holds an In flag plus nullable begin and end times. Every property
' is a pass-through with no validation, so related values, such as a day's flag and its times or
' the business year's start and end, agree only if whoever fills the object keeps them so.
' Nullable members travel as nil when unset, while Boolean, Date and Guid members always carry a
' value and fall back to their type's default if never assigned.
Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

<DataContract(Name:="VendorOperationsReadOnly", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
<Global.System.Diagnostics.DebuggerStepThrough(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
Public Class VendorOperationsReadOnly
	Inherits WICBusinessObject

	''' <summary>
	''' Account and routing numbers stay strings, so leading zeros survive. Nothing checks their
	''' format or length.
	''' </summary>
	Private ACHAccountNumberField As String

	Private ACHBankNameField As String

	Private ACHDataCdField As String

	''' <summary>
	''' ACHIn is a plain Boolean, so it cannot express unknown and reads False until set. Nothing
	''' here ties it to whether the ACH strings are filled.
	''' </summary>
	Private ACHInField As Boolean

	Private ACHRoutingNumberField As String

	''' <summary>
	''' Both institution IDs are nullable Guids, so an unset link travels as nil rather than as a
	''' value. Check HasValue before reading Value.
	''' </summary>
	Private AcquiringInstitutionIDField As Global.System.Nullable(Of Global.System.Guid)

	''' <summary>
	''' AllDayIn sits beside the per-day flags and times, and nothing in this class makes them
	''' agree. Setting it True neither clears nor overrides any weekday's begin and end times.
	''' </summary>
	Private AllDayInField As Boolean

	''' <summary>
	''' The business-year start and end are nullable independently. Nothing checks that both are set
	''' together or that the end falls after the start.
	''' </summary>
	Private BusinessYearEndDtField As Global.System.Nullable(Of Date)

	Private BusinessYearStartDtField As Global.System.Nullable(Of Date)

	''' <summary>
	''' EBTLanesNr is a nullable Byte, so it is Nothing or a count from 0 through 255. An incoming
	''' value above 255 makes deserialization fail rather than wrap or clip.
	''' </summary>
	Private EBTLanesNrField As Global.System.Nullable(Of Byte)

	Private FoodStampIDField As String

	Private ForwardInstitutionIDField As Global.System.Nullable(Of Global.System.Guid)

	''' <summary>
	''' Each weekday uses the same three members: an In flag plus begin and end times. The times are
	''' full nullable Date values, so whatever date part a caller sets travels with the time of day.
	''' Nothing checks that begin precedes end, or that the times are absent when the flag is False.
	''' </summary>
	Private FridayBeginTimeField As Global.System.Nullable(Of Date)

	Private FridayEndTimeField As Global.System.Nullable(Of Date)

	Private FridayInField As Boolean

	Private IDField As Global.System.Guid

	''' <summary>
	''' InsertDt, ModifyDt and RecordedDt are non-nullable Dates. An object whose dates were never
	''' set still serializes them, as Date.MinValue, instead of omitting them. Nothing here orders
	''' insert before modify.
	''' </summary>
	Private InsertDtField As Date

	''' <summary>
	''' InsertStfpID and ModifyStfpID are non-nullable Guids that pair with the insert and modify
	''' dates. Each member of each pair is assigned independently, so one can change without the
	''' other.
	''' </summary>
	Private InsertStfpIDField As Global.System.Guid

	Private LicenseNrField As String

	Private ModifyDtField As Date

	Private ModifyStfpIDField As Global.System.Guid

	Private MondayBeginTimeField As Global.System.Nullable(Of Date)

	Private MondayEndTimeField As Global.System.Nullable(Of Date)

	Private MondayInField As Boolean

	''' <summary>
	''' PriceSurveyPrintIn is a nullable Boolean, unlike the other In flags, so it has three states:
	''' True, False or Nothing. Nothing travels as nil.
	''' </summary>
	Private PriceSurveyPrintInField As Global.System.Nullable(Of Boolean)

	Private RecordedDtField As Date

	Private SaturdayBeginTimeField As Global.System.Nullable(Of Date)

	Private SaturdayEndTimeField As Global.System.Nullable(Of Date)

	Private SaturdayInField As Boolean

	Private ScannersCdField As String

	Private ScansWICFoodsCdField As String

	''' <summary>
	''' StateAbbreviation is a free string. Its length and case are not enforced here, so any text
	''' the caller supplies is sent as is.
	''' </summary>
	Private StateAbbreviationField As String

	Private SundayBeginTimeField As Global.System.Nullable(Of Date)

	Private SundayEndTimeField As Global.System.Nullable(Of Date)

	Private SundayInField As Boolean

	Private ThursdayBeginTimeField As Global.System.Nullable(Of Date)

	Private ThursdayEndTimeField As Global.System.Nullable(Of Date)

	Private ThursdayInField As Boolean

	Private TipStoreTypeCdField As String

	Private TuesdayBeginTimeField As Global.System.Nullable(Of Date)

	Private TuesdayEndTimeField As Global.System.Nullable(Of Date)

	Private TuesdayInField As Boolean

	''' <summary>
	''' Vend_ID is a non-nullable Guid separate from ID, and nothing here checks that either one was
	''' assigned.
	''' </summary>
	Private Vend_IDField As Global.System.Guid

	Private WednesdayBeginTimeField As Global.System.Nullable(Of Date)

	Private WednesdayEndTimeField As Global.System.Nullable(Of Date)

	Private WednesdayInField As Boolean

	''' <summary>
	''' No DataMember sets an Order, so DataContractSerializer emits members in ordinal alphabetical
	''' order. That is why the weekday members appear in name order rather than calendar order.
	''' Renaming a property changes both its element name and its position.
	''' </summary>
	<DataMember()> _
	Public Property ACHAccountNumber() As String
		Get
			Return Me.ACHAccountNumberField
		End Get
		Set(value As String)
			Me.ACHAccountNumberField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ACHBankName() As String
		Get
			Return Me.ACHBankNameField
		End Get
		Set(value As String)
			Me.ACHBankNameField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ACHDataCd() As String
		Get
			Return Me.ACHDataCdField
		End Get
		Set(value As String)
			Me.ACHDataCdField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ACHIn() As Boolean
		Get
			Return Me.ACHInField
		End Get
		Set(value As Boolean)
			Me.ACHInField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ACHRoutingNumber() As String
		Get
			Return Me.ACHRoutingNumberField
		End Get
		Set(value As String)
			Me.ACHRoutingNumberField = value
		End Set
	End Property

	<DataMember()> _
	Public Property AcquiringInstitutionID() As Global.System.Nullable(Of Global.System.Guid)
		Get
			Return Me.AcquiringInstitutionIDField
		End Get
		Set(value As Global.System.Nullable(Of Global.System.Guid))
			Me.AcquiringInstitutionIDField = value
		End Set
	End Property

	<DataMember()> _
	Public Property AllDayIn() As Boolean
		Get
			Return Me.AllDayInField
		End Get
		Set(value As Boolean)
			Me.AllDayInField = value
		End Set
	End Property

	<DataMember()> _
	Public Property BusinessYearEndDt() As Global.System.Nullable(Of Date)
		Get
			Return Me.BusinessYearEndDtField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.BusinessYearEndDtField = value
		End Set
	End Property

	<DataMember()> _
	Public Property BusinessYearStartDt() As Global.System.Nullable(Of Date)
		Get
			Return Me.BusinessYearStartDtField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.BusinessYearStartDtField = value
		End Set
	End Property

	<DataMember()> _
	Public Property EBTLanesNr() As Global.System.Nullable(Of Byte)
		Get
			Return Me.EBTLanesNrField
		End Get
		Set(value As Global.System.Nullable(Of Byte))
			Me.EBTLanesNrField = value
		End Set
	End Property

	<DataMember()> _
	Public Property FoodStampID() As String
		Get
			Return Me.FoodStampIDField
		End Get
		Set(value As String)
			Me.FoodStampIDField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ForwardInstitutionID() As Global.System.Nullable(Of Global.System.Guid)
		Get
			Return Me.ForwardInstitutionIDField
		End Get
		Set(value As Global.System.Nullable(Of Global.System.Guid))
			Me.ForwardInstitutionIDField = value
		End Set
	End Property

	''' <summary>
	''' The getter returns the stored Nullable unchanged. Reading Value when no time was set throws
	''' InvalidOperationException.
	''' </summary>
	<DataMember()> _
	Public Property FridayBeginTime() As Global.System.Nullable(Of Date)
		Get
			Return Me.FridayBeginTimeField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.FridayBeginTimeField = value
		End Set
	End Property

	<DataMember()> _
	Public Property FridayEndTime() As Global.System.Nullable(Of Date)
		Get
			Return Me.FridayEndTimeField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.FridayEndTimeField = value
		End Set
	End Property

	<DataMember()> _
	Public Property FridayIn() As Boolean
		Get
			Return Me.FridayInField
		End Get
		Set(value As Boolean)
			Me.FridayInField = value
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
	Public Property InsertDt() As Date
		Get
			Return Me.InsertDtField
		End Get
		Set(value As Date)
			Me.InsertDtField = value
		End Set
	End Property

	<DataMember()> _
	Public Property InsertStfpID() As Global.System.Guid
		Get
			Return Me.InsertStfpIDField
		End Get
		Set(value As Global.System.Guid)
			Me.InsertStfpIDField = value
		End Set
	End Property

	<DataMember()> _
	Public Property LicenseNr() As String
		Get
			Return Me.LicenseNrField
		End Get
		Set(value As String)
			Me.LicenseNrField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ModifyDt() As Date
		Get
			Return Me.ModifyDtField
		End Get
		Set(value As Date)
			Me.ModifyDtField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ModifyStfpID() As Global.System.Guid
		Get
			Return Me.ModifyStfpIDField
		End Get
		Set(value As Global.System.Guid)
			Me.ModifyStfpIDField = value
		End Set
	End Property

	<DataMember()> _
	Public Property MondayBeginTime() As Global.System.Nullable(Of Date)
		Get
			Return Me.MondayBeginTimeField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.MondayBeginTimeField = value
		End Set
	End Property

	<DataMember()> _
	Public Property MondayEndTime() As Global.System.Nullable(Of Date)
		Get
			Return Me.MondayEndTimeField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.MondayEndTimeField = value
		End Set
	End Property

	<DataMember()> _
	Public Property MondayIn() As Boolean
		Get
			Return Me.MondayInField
		End Get
		Set(value As Boolean)
			Me.MondayInField = value
		End Set
	End Property

	<DataMember()> _
	Public Property PriceSurveyPrintIn() As Global.System.Nullable(Of Boolean)
		Get
			Return Me.PriceSurveyPrintInField
		End Get
		Set(value As Global.System.Nullable(Of Boolean))
			Me.PriceSurveyPrintInField = value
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
	Public Property SaturdayBeginTime() As Global.System.Nullable(Of Date)
		Get
			Return Me.SaturdayBeginTimeField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.SaturdayBeginTimeField = value
		End Set
	End Property

	<DataMember()> _
	Public Property SaturdayEndTime() As Global.System.Nullable(Of Date)
		Get
			Return Me.SaturdayEndTimeField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.SaturdayEndTimeField = value
		End Set
	End Property

	<DataMember()> _
	Public Property SaturdayIn() As Boolean
		Get
			Return Me.SaturdayInField
		End Get
		Set(value As Boolean)
			Me.SaturdayInField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ScannersCd() As String
		Get
			Return Me.ScannersCdField
		End Get
		Set(value As String)
			Me.ScannersCdField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ScansWICFoodsCd() As String
		Get
			Return Me.ScansWICFoodsCdField
		End Get
		Set(value As String)
			Me.ScansWICFoodsCdField = value
		End Set
	End Property

	<DataMember()> _
	Public Property StateAbbreviation() As String
		Get
			Return Me.StateAbbreviationField
		End Get
		Set(value As String)
			Me.StateAbbreviationField = value
		End Set
	End Property

	<DataMember()> _
	Public Property SundayBeginTime() As Global.System.Nullable(Of Date)
		Get
			Return Me.SundayBeginTimeField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.SundayBeginTimeField = value
		End Set
	End Property

	<DataMember()> _
	Public Property SundayEndTime() As Global.System.Nullable(Of Date)
		Get
			Return Me.SundayEndTimeField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.SundayEndTimeField = value
		End Set
	End Property

	<DataMember()> _
	Public Property SundayIn() As Boolean
		Get
			Return Me.SundayInField
		End Get
		Set(value As Boolean)
			Me.SundayInField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ThursdayBeginTime() As Global.System.Nullable(Of Date)
		Get
			Return Me.ThursdayBeginTimeField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.ThursdayBeginTimeField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ThursdayEndTime() As Global.System.Nullable(Of Date)
		Get
			Return Me.ThursdayEndTimeField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.ThursdayEndTimeField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ThursdayIn() As Boolean
		Get
			Return Me.ThursdayInField
		End Get
		Set(value As Boolean)
			Me.ThursdayInField = value
		End Set
	End Property

	<DataMember()> _
	Public Property TipStoreTypeCd() As String
		Get
			Return Me.TipStoreTypeCdField
		End Get
		Set(value As String)
			Me.TipStoreTypeCdField = value
		End Set
	End Property

	<DataMember()> _
	Public Property TuesdayBeginTime() As Global.System.Nullable(Of Date)
		Get
			Return Me.TuesdayBeginTimeField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.TuesdayBeginTimeField = value
		End Set
	End Property

	<DataMember()> _
	Public Property TuesdayEndTime() As Global.System.Nullable(Of Date)
		Get
			Return Me.TuesdayEndTimeField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.TuesdayEndTimeField = value
		End Set
	End Property

	<DataMember()> _
	Public Property TuesdayIn() As Boolean
		Get
			Return Me.TuesdayInField
		End Get
		Set(value As Boolean)
			Me.TuesdayInField = value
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
	Public Property WednesdayBeginTime() As Global.System.Nullable(Of Date)
		Get
			Return Me.WednesdayBeginTimeField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.WednesdayBeginTimeField = value
		End Set
	End Property

	<DataMember()> _
	Public Property WednesdayEndTime() As Global.System.Nullable(Of Date)
		Get
			Return Me.WednesdayEndTimeField
		End Get
		Set(value As Global.System.Nullable(Of Date))
			Me.WednesdayEndTimeField = value
		End Set
	End Property

	''' <summary>
	''' WednesdayIn completes the seven-day pattern. Like every other Boolean In flag it reads False
	''' until assigned, so an untouched day cannot be told apart from one explicitly set False.
	''' </summary>
	<DataMember()> _
	Public Property WednesdayIn() As Boolean
		Get
			Return Me.WednesdayInField
		End Get
		Set(value As Boolean)
			Me.WednesdayInField = value
		End Set
	End Property
End Class
