Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

''' <summary>
''' Carries one owner contact as a WCF data contract that holds only data, so no call order applies.
''' It pairs name, title, email, and phone and fax fields split into area code and number with
''' insert and modify audit stamps. The serializer maps each DataMember property by its own name
''' within this contract name and namespace, so renaming a property changes its wire name.
''' </summary>
<DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")> _
<DataContract(Name:="OwnerContact", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class OwnerContact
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

    ''' <summary>
    ''' Missing dates become Date.MinValue.
    ''' </summary>
    <DataMember()> _
    Public Property InsertDt() As Date

    ''' <summary>
    ''' Guid is a value type, so an absent value deserializes as Guid.Empty rather than Nothing, and
    ''' callers must compare against Guid.Empty to tell it is unset.
    ''' </summary>
    <DataMember()> _
    Public Property InsertStfpID() As Guid

    <DataMember()> _
    Public Property LastName() As String

    <DataMember()> _
    Public Property ModifyDt() As Date

    <DataMember()> _
    Public Property ModifyStfpID() As Guid

    ''' <summary>
    ''' The lowercase "id" is part of the wire name and must match the service.
    ''' </summary>
    <DataMember()> _
    Public Property VOwn_id() As Guid
End Class
