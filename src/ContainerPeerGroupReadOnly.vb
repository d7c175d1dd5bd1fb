' Carries a ContainerPeerGroup row for reading. It holds the same price, factor, standard
' deviation and effective-time values as ContainerPeerGroup, plus a Name and a ContainerSizeCd,
' and it has no insert or modify stamps. Its key member is named ContainerPeerGroupID instead of
' ID, so code that copies values between the two classes must map that member by hand. All members
' are plain field pass-throughs with no checks.
Imports System.Runtime.Serialization


''' <summary>
''' The contract name differs from ContainerPeerGroup, so the serializer treats the two types as
''' unrelated even where their members overlap.
''' </summary>
<DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), DataContract(Name:="ContainerPeerGroupReadOnly", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> Public Class ContainerPeerGroupReadOnly
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    Private ContainerPeerGroupIDField As Guid
    ''' <summary>
    ''' String members stay Nothing when they are absent from the message, so callers must handle
    ''' Nothing as well as empty text.
    ''' </summary>
    Private ContainerSizeCdField As String
    ''' <summary>
    ''' DateTimeOffset keeps the sender's offset, so two values for the same instant can show
    ''' different clock times.
    ''' </summary>
    Private EffectiveDtField As DateTimeOffset
    Private FactorField As Decimal
    Private NameField As String
    Private PCon_IDField As Guid
    Private PG_IDField As Guid
    Private PriceAmtField As Decimal
    Private StandardDeviationField As Nullable(Of Decimal)

    ''' <summary>
    ''' A DataMember on a property needs both a getter and a setter, so every member here can be set
    ''' even though the type is read-oriented.
    ''' </summary>
    <DataMember()>
    Public Property ContainerPeerGroupID() As Guid
        Get
            Return ContainerPeerGroupIDField
        End Get
        Set(value As Guid)
            ContainerPeerGroupIDField = value
        End Set
    End Property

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
    Public Property EffectiveDt() As DateTimeOffset
        Get
            Return EffectiveDtField
        End Get
        Set(value As DateTimeOffset)
            EffectiveDtField = value
        End Set
    End Property

    <DataMember()>
    Public Property Factor() As Decimal
        Get
            Return FactorField
        End Get
        Set(value As Decimal)
            FactorField = value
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
    Public Property PG_ID() As Guid
        Get
            Return PG_IDField
        End Get
        Set(value As Guid)
            PG_IDField = value
        End Set
    End Property

    <DataMember()>
    Public Property PriceAmt() As Decimal
        Get
            Return PriceAmtField
        End Get
        Set(value As Decimal)
            PriceAmtField = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing means no standard deviation was supplied, while 0 is a real value, so test HasValue
    ''' before using Value.
    ''' </summary>
    <DataMember()>
    Public Property StandardDeviation() As Nullable(Of Decimal)
        Get
            Return StandardDeviationField
        End Get
        Set(value As Nullable(Of Decimal))
            StandardDeviationField = value
        End Set
    End Property

End Class
