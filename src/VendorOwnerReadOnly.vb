' Carries a reduced view of a vendor owner: its banking, name and status fields plus arrays of
' OwnerAddressReadOnly and OwnerContactReadOnly. It has no chain or vendor lists and no audit
' fields.
Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

<DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")> _
<DataContract(Name:="VendorOwnerReadOnly", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorOwnerReadOnly
    Inherits WICBusinessObject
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
    Public Property ID() As Guid

    <DataMember()> _
    Public Property Name() As String

    ''' <summary>
    ''' As in VendorOwner, each nested list is a pair of arrays, one named as deleted, and either
    ''' one is Nothing if it is absent from the message.
    ''' </summary>
    <DataMember()> _
    Public Property OwnerAddressReadOnlyDeletedList() As OwnerAddressReadOnly()

    <DataMember()> _
    Public Property OwnerAddressReadOnlyList() As OwnerAddressReadOnly()

    <DataMember()> _
    Public Property OwnerContactReadOnlyDeletedList() As OwnerContactReadOnly()

    <DataMember()> _
    Public Property OwnerContactReadOnlyList() As OwnerContactReadOnly()

    <DataMember()> _
    Public Property OwnershipTypeCd() As String

    ''' <summary>
    ''' Status is a free string, and nothing here limits its values.
    ''' </summary>
    <DataMember()> _
    Public Property Status() As String

End Class
