' Carries a vendor owner's banking, contact and tax details and, as nested arrays, its addresses,
' chain links, contacts and vendor links as one serializable graph. The serializer walks each
' array and writes every element with that element type's own contract.
Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

<DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")> _
<DataContract(Name:="VendorOwner", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorOwner
    Inherits WICBusinessObject
    ''' <summary>
    ''' The ACH fields are strings, so leading zeros in account and routing numbers are kept as
    ''' sent.
    ''' </summary>
    <DataMember()> _
    Public Property ACHAccountNumber() As String

    <DataMember()> _
    Public Property ACHAcctTypeCd() As String

    <DataMember()> _
    Public Property ACHBankName() As String

    <DataMember()> _
    Public Property ACHRoutingNumber() As String

    <DataMember()> _
    Public Property AliasName() As String

    <DataMember()> _
    Public Property BusFaxAreaCd() As String

    <DataMember()> _
    Public Property BusFaxNr() As String

    <DataMember()> _
    Public Property BusPhoneExt() As String

    <DataMember()> _
    Public Property BusPhoneNr() As String

    <DataMember()> _
    Public Property BusinessAreaCode() As String

    <DataMember()> _
    Public Property Comment() As String

    <DataMember()> _
    Public Property EmailAddress() As String

    <DataMember()> _
    Public Property ID() As Guid

    ''' <summary>
    ''' Date and Guid are value types, so these audit fields always hold a value, even when the
    ''' element was never sent.
    ''' </summary>
    <DataMember()> _
    Public Property InsertDt() As Date

    <DataMember()> _
    Public Property InsertStfpID() As Guid

    <DataMember()> _
    Public Property ModifyDt() As Date

    <DataMember()> _
    Public Property ModifyStfpID() As Guid

    <DataMember()> _
    Public Property Name() As String

    ''' <summary>
    ''' Each collection comes as a pair of arrays of one element type, one named as deleted. Either
    ''' array is Nothing when its element is absent on deserialization, and looping over a Nothing
    ''' array throws, so check it first.
    ''' </summary>
    <DataMember()> _
    Public Property OwnerAddressDeletedList() As OwnerAddress()

    <DataMember()> _
    Public Property OwnerAddressList() As OwnerAddress()

    <DataMember()> _
    Public Property OwnerChainListDeletedList() As OwnerChainList()

    <DataMember()> _
    Public Property OwnerChainListList() As OwnerChainList()

    <DataMember()> _
    Public Property OwnerContactDeletedList() As OwnerContact()

    <DataMember()> _
    Public Property OwnerContactList() As OwnerContact()

    <DataMember()> _
    Public Property OwnerVendorListDeletedList() As OwnerVendorList()

    <DataMember()> _
    Public Property OwnerVendorListList() As OwnerVendorList()

    <DataMember()> _
    Public Property OwnershipTypeCd() As String

    <DataMember()> _
    Public Property Status() As String

    <DataMember()> _
    Public Property TaxID() As String

End Class
