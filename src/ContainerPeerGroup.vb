' Holds one ContainerPeerGroup record as a data contract: a price amount, a factor, an optional
' standard deviation and an effective time tied to the PCon_ID and PG_ID keys, plus insert and
' modify stamps. Each property only reads or writes its backing field, with no validation, so any
' range or consistency rule has to be enforced by the code that fills the object. None of the
' DataMember attributes sets an Order, so DataContractSerializer writes the members in ordinal
' name order, after any data members of the base type.
Imports System.Runtime.Serialization


''' <summary>
''' The Name and Namespace in DataContract set the XML identity on the wire, so changing either
''' stops messages from matching the other side's contract. DebuggerStepThrough makes the debugger
''' step over these accessors.
''' </summary>
<DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), DataContract(Name:="ContainerPeerGroup", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> Public Class ContainerPeerGroup
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    ''' <summary>
    ''' EffectiveDt is a DateTimeOffset and keeps its offset, while InsertDt and ModifyDt are Date
    ''' values without one, so convert to a common basis before comparing them.
    ''' </summary>
    Private EffectiveDtField As DateTimeOffset
    Private FactorField As Decimal
    ''' <summary>
    ''' A Guid that is never set or is missing from the message stays Guid.Empty, so an empty key
    ''' cannot be told apart from an unsent one.
    ''' </summary>
    Private IDField As Guid
    Private InsertDtField As Date
    Private InsertStfpIDField As Guid
    Private ModifyDtField As Date
    Private ModifyStfpIDField As Guid
    Private PCon_IDField As Guid
    Private PG_IDField As Guid
    Private PriceAmtField As Decimal
    ''' <summary>
    ''' Only StandardDeviation is nullable: Nothing means no value, which is not the same as 0,
    ''' whereas Factor and PriceAmt default to 0 when unset.
    ''' </summary>
    Private StandardDeviationField As Nullable(Of Decimal)

    ''' <summary>
    ''' DataMember sets no Name, so the property name is the wire name, and renaming the property
    ''' breaks the contract.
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

    ''' <summary>
    ''' In ordinal order PCon_ID is written before PG_ID, because 'C' sorts before 'G'.
    ''' </summary>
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
