' Carries one DetailProductPGReadOnly record as a data contract: a price amount, a factor and an
' optional standard deviation at an effective time, linked by the DP_ID and PG_ID Guid keys, with
' insert and modify stamps and a three-state SubCatLevelIn flag. Every property stores or returns
' its field unchanged, so the object holds whatever the sender or caller put in it. Members are
' serialized in ordinal name order because no Order is given.
Imports System.Runtime.Serialization


''' <summary>
''' The Name and Namespace must stay as they are for the other side to recognise the contract.
''' </summary>
<DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), DataContract(Name:="DetailProductPGReadOnly", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> Public Class DetailProductPGReadOnly
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    ''' <summary>
    ''' DP_ID and PG_ID are non-nullable, so a missing key arrives as Guid.Empty rather than Nothing
    ''' and must be checked against Guid.Empty.
    ''' </summary>
    Private DP_IDField As Guid
    Private EffectiveDtField As DateTimeOffset
    Private FactorField As Decimal
    Private IDField As Guid
    ''' <summary>
    ''' An unset Date holds Date.MinValue, which can pass for a real stamp unless it is tested for.
    ''' </summary>
    Private InsertDtField As Date
    ''' <summary>
    ''' InsertStfpID and ModifyStfpID are plain Guids, so an unset one is Guid.Empty.
    ''' </summary>
    Private InsertStfpIDField As Guid
    Private ModifyDtField As Date
    Private ModifyStfpIDField As Guid
    Private PG_IDField As Guid
    Private PriceAmtField As Decimal
    ''' <summary>
    ''' StandardDeviation is Nothing when no value exists, unlike PriceAmt and Factor, which fall
    ''' back to 0.
    ''' </summary>
    Private StandardDeviationField As Nullable(Of Decimal)
    ''' <summary>
    ''' SubCatLevelIn has three states (True, False, Nothing), so a test like If x.SubCatLevelIn
    ''' needs an explicit choice for Nothing, for example GetValueOrDefault(False).
    ''' </summary>
    Private SubCatLevelInField As Nullable(Of Boolean)

    <DataMember()>
    Public Property DP_ID() As Guid
        Get
            Return DP_IDField
        End Get
        Set(value As Guid)
            DP_IDField = value
        End Set
    End Property

    ''' <summary>
    ''' EffectiveDt keeps its UTC offset, while InsertDt and ModifyDt do not.
    ''' </summary>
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
    Public Property ID() As Guid
        Get
            Return IDField
        End Get
        Set(value As Guid)
            IDField = value
        End Set
    End Property

    <DataMember()>
    Public Property InsertDt() As Date
        Get
            Return InsertDtField
        End Get
        Set(value As Date)
            InsertDtField = value
        End Set
    End Property

    <DataMember()>
    Public Property InsertStfpID() As Guid
        Get
            Return InsertStfpIDField
        End Get
        Set(value As Guid)
            InsertStfpIDField = value
        End Set
    End Property

    <DataMember()>
    Public Property ModifyDt() As Date
        Get
            Return ModifyDtField
        End Get
        Set(value As Date)
            ModifyDtField = value
        End Set
    End Property

    <DataMember()>
    Public Property ModifyStfpID() As Guid
        Get
            Return ModifyStfpIDField
        End Get
        Set(value As Guid)
            ModifyStfpIDField = value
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

    <DataMember()>
    Public Property StandardDeviation() As Nullable(Of Decimal)
        Get
            Return StandardDeviationField
        End Get
        Set(value As Nullable(Of Decimal))
            StandardDeviationField = value
        End Set
    End Property

    <DataMember()>
    Public Property SubCatLevelIn() As Nullable(Of Boolean)
        Get
            Return SubCatLevelInField
        End Get
        Set(value As Nullable(Of Boolean))
            SubCatLevelInField = value
        End Set
    End Property

End Class
