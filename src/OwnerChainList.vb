' Holds one owner-to-chain row as a serializable contract, with properties only.
Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

<DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")> _
<DataContract(Name:="OwnerChainList", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class OwnerChainList
    Inherits WICBusinessObject
    ''' <summary>
    ''' Members carry no Order, so the serializer emits them alphabetically by name, the order they
    ''' appear here.
    ''' </summary>
    <DataMember()> _
    Public Property ChainID() As Guid

    <DataMember()> _
    Public Property City() As String

    ''' <summary>
    ''' This is nullable, so a missing or nil element gives Nothing rather than zero; VendorCount
    ''' works the same way.
    ''' </summary>
    <DataMember()> _
    Public Property FFChainID() As Byte?

    <DataMember()> _
    Public Property ID() As Guid

    <DataMember()> _
    Public Property Name() As String

    <DataMember()> _
    Public Property Status() As String

    <DataMember()> _
    Public Property StreetAddrLine1() As String

    <DataMember()> _
    Public Property VendorCount() As Integer?

End Class
