' Describes a product entry as a data contract: name, description, UPC, container size code, an
' optional quantity and the PCon_ID key. The properties pass values straight to and from their
' fields, so text lengths and formats are not checked here. As in the other contracts, the
' serializer orders members by ordinal name.
Imports System.Runtime.Serialization


<DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), DataContract(Name:="DetailProducts", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> Public Class DetailProducts
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    Private ContainerSizeCdField As String
    ''' <summary>
    ''' String members are Nothing when not sent, so guard against Nothing before calling string
    ''' methods on them.
    ''' </summary>
    Private DescriptionField As String
    Private IDField As Guid
    Private NameField As String
    Private PCon_IDField As Guid
    ''' <summary>
    ''' Quantity is Nothing when unknown, while 0 is a real amount, so keep those two cases apart.
    ''' </summary>
    Private QuantityField As Nullable(Of Decimal)
    ''' <summary>
    ''' UPC is kept as text, so a code that starts with 0 keeps every digit instead of losing its
    ''' leading zeros the way a number type would.
    ''' </summary>
    Private UPCField As String

    <DataMember()>
    Public Property ContainerSizeCd() As String
        Get
            Return ContainerSizeCdField
        End Get
        Set(value As String)
            ContainerSizeCdField = value
        End Set
    End Property

    <DataMember()>
    Public Property Description() As String
        Get
            Return DescriptionField
        End Get
        Set(value As String)
            DescriptionField = value
        End Set
    End Property

    <DataMember()>
    Public Property ID() As Guid
        Get
            Return IDField
        End Get
        Set(value As Guid)
            IDField = value
        End Set
    End Property

    <DataMember()>
    Public Property Name() As String
        Get
            Return NameField
        End Get
        Set(value As String)
            NameField = value
        End Set
    End Property

    <DataMember()>
    Public Property PCon_ID() As Guid
        Get
            Return PCon_IDField
        End Get
        Set(value As Guid)
            PCon_IDField = value
        End Set
    End Property

    <DataMember()>
    Public Property Quantity() As Nullable(Of Decimal)
        Get
            Return QuantityField
        End Get
        Set(value As Nullable(Of Decimal))
            QuantityField = value
        End Set
    End Property

    <DataMember()>
    Public Property UPC() As String
        Get
            Return UPCField
        End Get
        Set(value As String)
            UPCField = value
        End Set
    End Property

End Class
