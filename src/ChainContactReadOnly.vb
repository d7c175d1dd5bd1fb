' Holds one contact person for a chain as a data contract: name, title, type and address codes,
' email, and business phone and fax numbers. Each public property is marked DataMember and reads
' or writes one private field with no checks, so DataContractSerializer moves every value
' unchanged and Nothing strings stay Nothing. The contract Name and Namespace set on the class are
' what the exchange matches on.
Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

<DataContract(Name:="ChainContactReadOnly", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
<Global.System.Diagnostics.DebuggerStepThrough(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
Public Class ChainContactReadOnly
	Inherits WICBusinessObject

	Private AddressTypeCdField As String

	''' <summary>
	''' Phone and fax are each stored as a separate area code and number. Both are strings, so
	''' leading zeros are kept, and nothing here combines the parts or checks their digits or
	''' length.
	''' </summary>
	Private BusFaxAreaCdField As String

	Private BusFaxNrField As String

	Private BusPhoneAreaCdField As String

	Private BusPhoneNrField As String

	''' <summary>
	''' Chain_ID is a non-nullable Guid, so it is always serialized with a value, unlike the string
	''' members, which may be Nothing.
	''' </summary>
	Private Chain_IDField As Global.System.Guid

	Private ContactTitleField As String

	Private ContactTypeCdField As String

	Private EmailAddressField As String

	Private FirstNameField As String

	Private IDField As Global.System.Guid

	Private LastNameField As String

	''' <summary>
	''' No DataMember sets an Order, so DataContractSerializer writes members in ordinal
	''' alphabetical order. That matches the declaration order here, so a renamed or added property
	''' also changes where its element appears.
	''' </summary>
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
	Public Property BusFaxAreaCd() As String
		Get
			Return Me.BusFaxAreaCdField
		End Get
		Set(value As String)
			Me.BusFaxAreaCdField = value
		End Set
	End Property

	<DataMember()> _
	Public Property BusFaxNr() As String
		Get
			Return Me.BusFaxNrField
		End Get
		Set(value As String)
			Me.BusFaxNrField = value
		End Set
	End Property

	<DataMember()> _
	Public Property BusPhoneAreaCd() As String
		Get
			Return Me.BusPhoneAreaCdField
		End Get
		Set(value As String)
			Me.BusPhoneAreaCdField = value
		End Set
	End Property

	<DataMember()> _
	Public Property BusPhoneNr() As String
		Get
			Return Me.BusPhoneNrField
		End Get
		Set(value As String)
			Me.BusPhoneNrField = value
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
	Public Property ContactTitle() As String
		Get
			Return Me.ContactTitleField
		End Get
		Set(value As String)
			Me.ContactTitleField = value
		End Set
	End Property

	<DataMember()> _
	Public Property ContactTypeCd() As String
		Get
			Return Me.ContactTypeCdField
		End Get
		Set(value As String)
			Me.ContactTypeCdField = value
		End Set
	End Property

	<DataMember()> _
	Public Property EmailAddress() As String
		Get
			Return Me.EmailAddressField
		End Get
		Set(value As String)
			Me.EmailAddressField = value
		End Set
	End Property

	<DataMember()> _
	Public Property FirstName() As String
		Get
			Return Me.FirstNameField
		End Get
		Set(value As String)
			Me.FirstNameField = value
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
	Public Property LastName() As String
		Get
			Return Me.LastNameField
		End Get
		Set(value As String)
			Me.LastNameField = value
		End Set
	End Property
End Class
