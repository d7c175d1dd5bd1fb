Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

''' <summary>
''' Carries one owner address as a WCF data contract that holds only data, so no call order applies.
''' The serializer reads and writes each DataMember property under its own property name, inside the
''' contract name and namespace set here. Renaming a property, the contract name or the namespace
''' changes the wire format, and messages would no longer match the service.
''' </summary>
<DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")> _
<DataContract(Name:="OwnerAddressReadOnly", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class OwnerAddressReadOnly
    Inherits WICBusinessObject
    <DataMember()> _
    Public Property AddressTypeCd() As String

    <DataMember()> _
    Public Property City() As String

    <DataMember()> _
    Public Property CountyNm() As String

    <DataMember()> _
    Public Property ID() As Guid

    <DataMember()> _
    Public Property Location() As String

    <DataMember()> _
    Public Property POBox() As String

    <DataMember()> _
    Public Property State() As String

    <DataMember()> _
    Public Property StreetAddrLine1() As String

    <DataMember()> _
    Public Property StreetAddrLine2() As String

    <DataMember()> _
    Public Property Suite() As String

    ''' <summary>
    ''' Members are optional on the wire, so a missing owner key deserializes as Guid.Empty.
    ''' </summary>
    <DataMember()> _
    Public Property VOwn_ID() As Guid

    ''' <summary>
    ''' String keeps leading zeros in postal codes.
    ''' </summary>
    <DataMember()> _
    Public Property ZipCode() As String

    ''' <summary>
    ''' ZipPlus4 is a separate string from ZipCode, so a caller joining them must handle either one
    ''' being Nothing when it is absent from the message.
    ''' </summary>
    <DataMember()> _
    Public Property ZipPlus4() As String

End Class
