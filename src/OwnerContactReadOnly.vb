' Carries one owner contact's name, title, phone, fax and email as a serializable contract, with
' properties only.
Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

<DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")> _
<DataContract(Name:="OwnerContactReadOnly", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class OwnerContactReadOnly
    Inherits WICBusinessObject
    <DataMember()> _
    Public Property AddressTypeCd() As String

    <DataMember()> _
    Public Property BusFaxAreaCd() As String

    <DataMember()> _
    Public Property BusFaxNr() As String

    <DataMember()> _
    Public Property BusPhoneAreaCd() As String

    <DataMember()> _
    Public Property BusPhoneNr() As String

    <DataMember()> _
    Public Property ContactTitle() As String

    <DataMember()> _
    Public Property ContactTypeCd() As String

    <DataMember()> _
    Public Property EmailAddress() As String

    <DataMember()> _
    Public Property FirstName() As String

    <DataMember()> _
    Public Property ID() As Guid

    <DataMember()> _
    Public Property LastName() As String

    ''' <summary>
    ''' Element names match case-sensitively, so this member is VOwn_id on the wire, distinct from
    ''' VOwn_ID in OwnerAddress.
    ''' </summary>
    <DataMember()> _
    Public Property VOwn_id() As Guid
End Class
