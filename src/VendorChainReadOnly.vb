' Describes a vendor chain, with its addresses and contacts, as a data contract. Scalar properties
' carry the chain's ID, name, status, type code, tax ID and ACH banking strings. Four array
' properties carry ChainAddressReadOnly and ChainContactReadOnly records, each split into a
' current list and a deleted list. Every property is a pass-through with no checks, so any
' agreement between array items and this chain's ID depends on whoever fills them. Serializing
' this object serializes every element of all four arrays with it.
Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

<DataContract(Name:="VendorChainReadOnly", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
<Global.System.Diagnostics.DebuggerStepThrough(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
Public Class VendorChainReadOnly
	Inherits WICBusinessObject

	''' <summary>
	''' ACH account and routing numbers are strings, so leading zeros are preserved. No format,
	''' length or checksum is checked here.
	''' </summary>
	Private ACHAccountNumberField As String

	Private ACHAcctTypeCdField As String

	Private ACHBankNameField As String

	Private ACHRoutingNumberField As String

	''' <summary>
	''' The deleted and current arrays are independent, and nothing here stops one record from
	''' appearing in both. A Nothing array is written as nil, which differs on the wire from an
	''' empty array.
	''' </summary>
	Private ChainAddressReadOnlyDeletedListField() As ChainAddressReadOnly

	Private ChainAddressReadOnlyListField() As ChainAddressReadOnly

	Private ChainContactReadOnlyDeletedListField() As ChainContactReadOnly

	Private ChainContactReadOnlyListField() As ChainContactReadOnly

	Private ChainTypeCdField As String

	''' <summary>
	''' FFChainID is a Nullable(Of Byte): it is either Nothing or a value from 0 through 255. An
	''' incoming value above 255 makes deserialization fail instead of being clipped.
	''' </summary>
	Private FFChainIDField As Global.System.Nullable(Of Byte)

	Private IDField As Global.System.Guid

	Private NameField As String

	Private StatusField As String

	Private TaxIDField As String

	''' <summary>
	''' Unlike ID, VOwn_ID can be Nothing, so callers must check HasValue before reading Value.
	''' </summary>
	Private VOwn_IDField As Global.System.Nullable(Of Global.System.Guid)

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
	Public Property ACHAcctTypeCd() As String
		Get
			Return Me.ACHAcctTypeCdField
		End Get
		Set(value As String)
			Me.ACHAcctTypeCdField = value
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
	Public Property ACHRoutingNumber() As String
		Get
			Return Me.ACHRoutingNumberField
		End Get
		Set(value As String)
			Me.ACHRoutingNumberField = value
		End Set
	End Property

	''' <summary>
	''' The getter returns the stored array itself, and the setter keeps the caller's array
	''' reference. Changing elements through either side therefore changes this object's contents.
	''' </summary>
	<DataMember()> _
	Public Property ChainAddressReadOnlyDeletedList() As ChainAddressReadOnly()
		Get
			Return Me.ChainAddressReadOnlyDeletedListField
		End Get
		Set(value As ChainAddressReadOnly())
			Me.ChainAddressReadOnlyDeletedListField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ChainAddressReadOnlyList() As ChainAddressReadOnly()
		Get
			Return Me.ChainAddressReadOnlyListField
		End Get
		Set(value As ChainAddressReadOnly())
			Me.ChainAddressReadOnlyListField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ChainContactReadOnlyDeletedList() As ChainContactReadOnly()
		Get
			Return Me.ChainContactReadOnlyDeletedListField
		End Get
		Set(value As ChainContactReadOnly())
			Me.ChainContactReadOnlyDeletedListField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ChainContactReadOnlyList() As ChainContactReadOnly()
		Get
			Return Me.ChainContactReadOnlyListField
		End Get
		Set(value As ChainContactReadOnly())
			Me.ChainContactReadOnlyListField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ChainTypeCd() As String
		Get
			Return Me.ChainTypeCdField
		End Get
		Set(value As String)
			Me.ChainTypeCdField = value
		End Set
	End Property

	<DataMember()> _
	Public Property FFChainID() As Global.System.Nullable(Of Byte)
		Get
			Return Me.FFChainIDField
		End Get
		Set(value As Global.System.Nullable(Of Byte))
			Me.FFChainIDField = value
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
	Public Property Name() As String
		Get
			Return Me.NameField
		End Get
		Set(value As String)
			Me.NameField = value
		End Set
	End Property

	<DataMember()> _
	Public Property Status() As String
		Get
			Return Me.StatusField
		End Get
		Set(value As String)
			Me.StatusField = value
		End Set
	End Property

	<DataMember()> _
	Public Property TaxID() As String
		Get
			Return Me.TaxIDField
		End Get
		Set(value As String)
			Me.TaxIDField = value
		End Set
	End Property

	<DataMember()> _
	Public Property VOwn_ID() As Global.System.Nullable(Of Global.System.Guid)
		Get
			Return Me.VOwn_IDField
		End Get
		Set(value As Global.System.Nullable(Of Global.System.Guid))
			Me.VOwn_IDField = value
		End Set
	End Property
End Class
