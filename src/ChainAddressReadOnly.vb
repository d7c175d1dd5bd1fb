' Carries one address record for a chain as a data contract. Each private field backs a public
' property that only gets or sets it, and each property is marked DataMember, so
' DataContractSerializer writes and reads it as an element named after the property. Nothing here
' validates, trims or defaults a value, so a string left as Nothing stays Nothing on the wire. The
' contract Name and Namespace on the class identify the type when it is exchanged, so changing
' either stops it matching the other side.
Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

''' <summary>
''' DebuggerStepThrough makes step-into pass over these one-line accessors.
''' </summary>
<DataContract(Name:="ChainAddressReadOnly", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
<Global.System.Diagnostics.DebuggerStepThrough(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
Public Class ChainAddressReadOnly
	Inherits WICBusinessObject

	Private AddressTypeCdField As String

	''' <summary>
	''' Chain_ID and ID are non-nullable Guids, so they are always serialized with a value even if
	''' no caller ever assigned them; only the string members can be absent as Nothing.
	''' </summary>
	Private Chain_IDField As Global.System.Guid

	Private CityField As String

	Private CountyNmField As String

	Private IDField As Global.System.Guid

	Private LocationField As String

	Private POBoxField As String

	Private StateField As String

	Private StreetAddrLine1Field As String

	Private StreetAddrLine2Field As String

	Private SuiteField As String

	''' <summary>
	''' ZipCode and ZipPlus4 are kept as separate strings, so leading zeros survive. Nothing here
	''' joins them, checks their digits or length, or requires one when the other is set.
	''' </summary>
	Private ZipCodeField As String

	Private ZipPlus4Field As String

	<DataMember()> _
	Public Property AddressTypeCd() As String
		Get
			Return Me.AddressTypeCdField
		End Get
		Set(value As String)
			Me.AddressTypeCdField = value
		End Set
	End Property

	<DataMember()> _
	Public Property Chain_ID() As Global.System.Guid
		Get
			Return Me.Chain_IDField
		End Get
		Set(value As Global.System.Guid)
			Me.Chain_IDField = value
		End Set
	End Property

	<DataMember()> _
	Public Property City() As String
		Get
			Return Me.CityField
		End Get
		Set(value As String)
			Me.CityField = value
		End Set
	End Property

	<DataMember()> _
	Public Property CountyNm() As String
		Get
			Return Me.CountyNmField
		End Get
		Set(value As String)
			Me.CountyNmField = value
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
	Public Property Location() As String
		Get
			Return Me.LocationField
		End Get
		Set(value As String)
			Me.LocationField = value
		End Set
	End Property

	<DataMember()> _
	Public Property POBox() As String
		Get
			Return Me.POBoxField
		End Get
		Set(value As String)
			Me.POBoxField = value
		End Set
	End Property

	<DataMember()> _
	Public Property State() As String
		Get
			Return Me.StateField
		End Get
		Set(value As String)
			Me.StateField = value
		End Set
	End Property

	<DataMember()> _
	Public Property StreetAddrLine1() As String
		Get
			Return Me.StreetAddrLine1Field
		End Get
		Set(value As String)
			Me.StreetAddrLine1Field = value
		End Set
	End Property

	<DataMember()> _
	Public Property StreetAddrLine2() As String
		Get
			Return Me.StreetAddrLine2Field
		End Get
		Set(value As String)
			Me.StreetAddrLine2Field = value
		End Set
	End Property

	<DataMember()> _
	Public Property Suite() As String
		Get
			Return Me.SuiteField
		End Get
		Set(value As String)
			Me.SuiteField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ZipCode() As String
		Get
			Return Me.ZipCodeField
		End Get
		Set(value As String)
			Me.ZipCodeField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ZipPlus4() As String
		Get
			Return Me.ZipPlus4Field
		End Get
		Set(value As String)
			Me.ZipPlus4Field = value
		End Set
	End Property
End Class
