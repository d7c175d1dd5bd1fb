' Describes a chain together with its child collections for transfer through
' DataContractSerializer. Besides scalar contact, ACH and identifying fields, it holds three pairs
' of arrays, for addresses, contacts and VendorList entries. Each pair is split into a current
' List and a DeletedList, so one object graph can carry both kept and removed children in a single
' message. Every property is a direct pass-through, so the arrays keep whatever order and contents
' the caller or the serializer put there.
Imports System.Runtime.Serialization

<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorChain", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
    Partial Public Class VendorChain
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    ''' <summary>
    ''' ACH account, routing and type values are kept as strings exactly as set, so leading zeros in
    ''' a number are preserved. No length or digit check is made here.
    ''' </summary>
    Private ACHAccountNumberField As String

    Private ACHAcctTypeCdField As String

    Private ACHBankNameField As String

    Private ACHRoutingNumberField As String

    ''' <summary>
    ''' The phone parts here are named differently from the contact class. The area code is
    ''' BusinessAreaCode, alongside BusPhoneNr and BusPhoneExt, while the fax uses BusFaxAreaCd.
    ''' Code that maps phone parts between the two classes must account for these different names.
    ''' </summary>
    Private BusFaxAreaCdField As String

    Private BusFaxNrField As String

    Private BusPhoneExtField As String

    Private BusPhoneNrField As String

    Private BusinessAreaCodeField As String

    ''' <summary>
    ''' Each DeletedList is a separate array from its matching List. Nothing here moves items
    ''' between them or prevents the same item from appearing in both, so keeping the two consistent
    ''' is up to whoever fills them.
    ''' </summary>
    Private ChainAddressDeletedListField() As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainAddress

    ''' <summary>
    ''' An array left as Nothing is serialized as a nil element and reads back as Nothing, while an
    ''' empty array reads back with length 0. Code that iterates these arrays should test for
    ''' Nothing first.
    ''' </summary>
    Private ChainAddressListField() As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainAddress

    Private ChainContactDeletedListField() As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainContact

    Private ChainContactListField() As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainContact

    Private ChainTypeCdField As String

    Private EmailAddressField As String

    ''' <summary>
    ''' FFChainID is a nullable Byte, so it holds a value from 0 to 255 or no value at all. A peer
    ''' that sends 300 cannot be read into it, and deserialization fails.
    ''' </summary>
    Private FFChainIDField As System.Nullable(Of Byte)

    Private IDField As System.Guid

    Private InsertDtField As Date

    Private InsertStfpIDField As System.Guid

    Private ModifyDtField As Date

    Private ModifyStfpIDField As System.Guid

    Private NameField As String

    Private StatusField As String

    Private TaxIDField As String

    ''' <summary>
    ''' Unlike ID, VOwn_ID is nullable, so a chain may be sent with no value here. HasValue tells
    ''' the two cases apart, and reading Value when it is empty throws an exception.
    ''' </summary>
    Private VOwn_IDField As System.Nullable(Of System.Guid)

    Private VendorListDeletedListField() As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorList

    Private VendorListListField() As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorList

    <DataMember()> _
    Public Property ACHAccountNumber() As String
        Get
            Return Me.ACHAccountNumberField
        End Get
        Set(ByVal value As String)
            Me.ACHAccountNumberField = value
        End Set
    End Property

    <DataMember()> _
    Public Property ACHAcctTypeCd() As String
        Get
            Return Me.ACHAcctTypeCdField
        End Get
        Set(ByVal value As String)
            Me.ACHAcctTypeCdField = value
        End Set
    End Property

    <DataMember()> _
    Public Property ACHBankName() As String
        Get
            Return Me.ACHBankNameField
        End Get
        Set(ByVal value As String)
            Me.ACHBankNameField = value
        End Set
    End Property

    <DataMember()> _
    Public Property ACHRoutingNumber() As String
        Get
            Return Me.ACHRoutingNumberField
        End Get
        Set(ByVal value As String)
            Me.ACHRoutingNumberField = value
        End Set
    End Property

    <DataMember()> _
    Public Property BusFaxAreaCd() As String
        Get
            Return Me.BusFaxAreaCdField
        End Get
        Set(ByVal value As String)
            Me.BusFaxAreaCdField = value
        End Set
    End Property

    <DataMember()> _
    Public Property BusFaxNr() As String
        Get
            Return Me.BusFaxNrField
        End Get
        Set(ByVal value As String)
            Me.BusFaxNrField = value
        End Set
    End Property

    <DataMember()> _
    Public Property BusPhoneExt() As String
        Get
            Return Me.BusPhoneExtField
        End Get
        Set(ByVal value As String)
            Me.BusPhoneExtField = value
        End Set
    End Property

    <DataMember()> _
    Public Property BusPhoneNr() As String
        Get
            Return Me.BusPhoneNrField
        End Get
        Set(ByVal value As String)
            Me.BusPhoneNrField = value
        End Set
    End Property

    <DataMember()> _
    Public Property BusinessAreaCode() As String
        Get
            Return Me.BusinessAreaCodeField
        End Get
        Set(ByVal value As String)
            Me.BusinessAreaCodeField = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the array field itself, not a copy. Changing an element through the
    ''' returned array changes this object's state directly.
    ''' </summary>
    <DataMember()> _
    Public Property ChainAddressDeletedList() As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainAddress()
        Get
            Return Me.ChainAddressDeletedListField
        End Get
        Set(ByVal value() As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainAddress)
            Me.ChainAddressDeletedListField = value
        End Set
    End Property

    <DataMember()> _
    Public Property ChainAddressList() As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainAddress()
        Get
            Return Me.ChainAddressListField
        End Get
        Set(ByVal value() As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainAddress)
            Me.ChainAddressListField = value
        End Set
    End Property

    <DataMember()> _
    Public Property ChainContactDeletedList() As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainContact()
        Get
            Return Me.ChainContactDeletedListField
        End Get
        Set(ByVal value() As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainContact)
            Me.ChainContactDeletedListField = value
        End Set
    End Property

    <DataMember()> _
    Public Property ChainContactList() As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainContact()
        Get
            Return Me.ChainContactListField
        End Get
        Set(ByVal value() As TALMEBEX.Services.VendorManagement.BusinessObjects.ChainContact)
            Me.ChainContactListField = value
        End Set
    End Property

    <DataMember()> _
    Public Property ChainTypeCd() As String
        Get
            Return Me.ChainTypeCdField
        End Get
        Set(ByVal value As String)
            Me.ChainTypeCdField = value
        End Set
    End Property

    <DataMember()> _
    Public Property EmailAddress() As String
        Get
            Return Me.EmailAddressField
        End Get
        Set(ByVal value As String)
            Me.EmailAddressField = value
        End Set
    End Property

    <DataMember()> _
    Public Property FFChainID() As System.Nullable(Of Byte)
        Get
            Return Me.FFChainIDField
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            Me.FFChainIDField = value
        End Set
    End Property

    ''' <summary>
    ''' ID is a non-nullable Guid and holds Guid.Empty until it is set. The class does not tie its
    ''' children to it, because their Chain_ID values are set separately.
    ''' </summary>
    <DataMember()> _
    Public Property ID() As System.Guid
        Get
            Return Me.IDField
        End Get
        Set(ByVal value As System.Guid)
            Me.IDField = value
        End Set
    End Property

    <DataMember()> _
    Public Property InsertDt() As Date
        Get
            Return Me.InsertDtField
        End Get
        Set(ByVal value As Date)
            Me.InsertDtField = value
        End Set
    End Property

    <DataMember()> _
    Public Property InsertStfpID() As System.Guid
        Get
            Return Me.InsertStfpIDField
        End Get
        Set(ByVal value As System.Guid)
            Me.InsertStfpIDField = value
        End Set
    End Property

    <DataMember()> _
    Public Property ModifyDt() As Date
        Get
            Return Me.ModifyDtField
        End Get
        Set(ByVal value As Date)
            Me.ModifyDtField = value
        End Set
    End Property

    <DataMember()> _
    Public Property ModifyStfpID() As System.Guid
        Get
            Return Me.ModifyStfpIDField
        End Get
        Set(ByVal value As System.Guid)
            Me.ModifyStfpIDField = value
        End Set
    End Property

    <DataMember()> _
    Public Property Name() As String
        Get
            Return Me.NameField
        End Get
        Set(ByVal value As String)
            Me.NameField = value
        End Set
    End Property

    ''' <summary>
    ''' Status is a free-form string, and nothing here limits it to known values.
    ''' </summary>
    <DataMember()> _
    Public Property Status() As String
        Get
            Return Me.StatusField
        End Get
        Set(ByVal value As String)
            Me.StatusField = value
        End Set
    End Property

    ''' <summary>
    ''' TaxID is a string, so formatting characters and leading zeros are kept exactly as given.
    ''' </summary>
    <DataMember()> _
    Public Property TaxID() As String
        Get
            Return Me.TaxIDField
        End Get
        Set(ByVal value As String)
            Me.TaxIDField = value
        End Set
    End Property

    <DataMember()> _
    Public Property VOwn_ID() As System.Nullable(Of System.Guid)
        Get
            Return Me.VOwn_IDField
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            Me.VOwn_IDField = value
        End Set
    End Property

    ''' <summary>
    ''' Both VendorList arrays hold objects that can carry their own address arrays. The serialized
    ''' graph can therefore reach three levels: chain, vendor entry, and vendor address.
    ''' </summary>
    <DataMember()> _
    Public Property VendorListDeletedList() As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorList()
        Get
            Return Me.VendorListDeletedListField
        End Get
        Set(ByVal value() As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorList)
            Me.VendorListDeletedListField = value
        End Set
    End Property

    <DataMember()> _
    Public Property VendorListList() As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorList()
        Get
            Return Me.VendorListListField
        End Get
        Set(ByVal value() As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorList)
            Me.VendorListListField = value
        End Set
    End Property
End Class
