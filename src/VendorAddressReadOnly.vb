' Carries a minimal address reference for a vendor: two code strings, the address's own ID and the
' owning vendor's Vend_ID. Each value is a DataMember pass-through over a private field. Every
' property has a public setter, which the serializer uses to fill the object on read.
Imports System.Runtime.Serialization

<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorAddressReadOnly", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
    Partial Public Class VendorAddressReadOnly
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    Private AddressTypeCdField As String

    Private AddressUseCdField As String

    Private IDField As System.Guid

    ''' <summary>
    ''' Vend_ID is a plain Guid, so an unset value is sent as Guid.Empty.
    ''' </summary>
    Private Vend_IDField As System.Guid

    <DataMember()> _
    Public Property AddressTypeCd() As String
        Get
            Return Me.AddressTypeCdField
        End Get
        Set(ByVal value As String)
            Me.AddressTypeCdField = value
        End Set
    End Property

    <DataMember()> _
    Public Property AddressUseCd() As String
        Get
            Return Me.AddressUseCdField
        End Get
        Set(ByVal value As String)
            Me.AddressUseCdField = value
        End Set
    End Property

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
    Public Property Vend_ID() As System.Guid
        Get
            Return Me.Vend_IDField
        End Get
        Set(ByVal value As System.Guid)
            Me.Vend_IDField = value
        End Set
    End Property
End Class
