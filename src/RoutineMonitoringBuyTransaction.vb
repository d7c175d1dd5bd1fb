' Holds one buy-transaction record as a WCF data contract exchanged through
' DataContractSerializer, with each property reading or writing only its own backing field. Every
' field ending in Amt is a Nullable(Of Decimal), and ARFD4_ID is the only nullable Guid. Those
' values may arrive as Nothing, while ID, InsertStfpID and VRM_ID always hold some Guid.
' VendorRoutineMonitoring keeps arrays of this type, and each element carries its own VRM_ID.
Imports TALMEBEX.Services.Base.BusinessObjects

<DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute(Name:="RoutineMonitoringBuyTransaction", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Serv" & _
    "ices.VendorManagement.BusinessObjects")> _
Public Class RoutineMonitoringBuyTransaction
    Inherits WICBusinessObject

    ''' <summary>
    ''' DataMember has no IsRequired here, so an element missing from incoming XML leaves this field
    ''' at Nothing. The same holds for every nullable member below.
    ''' </summary>
    Private ARFD4_IDField As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' CardNr is a Decimal, so it keeps only a numeric value. Text such as 0012 becomes 12, and
    ''' leading zeros cannot be recovered from it.
    ''' </summary>
    Private CardNrField As System.Nullable(Of Decimal)

    ''' <summary>
    ''' VB lifts arithmetic on nullable values, so any sum with a Nothing operand is Nothing. For
    ''' example, ClaimAmt of 25.00 plus a DiscountAmt of Nothing gives Nothing, not 25.00. Use
    ''' GetValueOrDefault where a missing amount should count as zero.
    ''' </summary>
    Private ClaimAmtField As System.Nullable(Of Decimal)

    Private DiscountAmtField As System.Nullable(Of Decimal)

    Private IDField As System.Guid

    Private InsertDtField As Date

    Private InsertStfpIDField As System.Guid

    ''' <summary>
    ''' This is the one DateTimeOffset in the class, so unlike the Date fields it keeps the UTC
    ''' offset with the time. For example, 14:30 at -05:00 stays distinct from 14:30 at +01:00.
    ''' DataContractSerializer writes it as a DateTime plus an offset in minutes.
    ''' </summary>
    Private LocalTxnDtTimeField As System.Nullable(Of System.DateTimeOffset)

    Private ManualInField As System.Nullable(Of Boolean)

    Private PaidAmtField As System.Nullable(Of Decimal)

    Private TransactionAmtField As System.Nullable(Of Decimal)

    ''' <summary>
    ''' TransactionNr is a String, so unlike CardNr it keeps its text exactly as given, leading
    ''' zeros included. It may also be Nothing.
    ''' </summary>
    Private TransactionNrField As String

    Private VRM_IDField As System.Guid

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ARFD4_ID() As System.Nullable(Of System.Guid)
        Get
            Return Me.ARFD4_IDField
        End Get
        Set(value As System.Nullable(Of System.Guid))
            Me.ARFD4_IDField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CardNr() As System.Nullable(Of Decimal)
        Get
            Return Me.CardNrField
        End Get
        Set(value As System.Nullable(Of Decimal))
            Me.CardNrField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ClaimAmt() As System.Nullable(Of Decimal)
        Get
            Return Me.ClaimAmtField
        End Get
        Set(value As System.Nullable(Of Decimal))
            Me.ClaimAmtField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property DiscountAmt() As System.Nullable(Of Decimal)
        Get
            Return Me.DiscountAmtField
        End Get
        Set(value As System.Nullable(Of Decimal))
            Me.DiscountAmtField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ID() As System.Guid
        Get
            Return Me.IDField
        End Get
        Set(value As System.Guid)
            Me.IDField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property InsertDt() As Date
        Get
            Return Me.InsertDtField
        End Get
        Set(value As Date)
            Me.InsertDtField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property InsertStfpID() As System.Guid
        Get
            Return Me.InsertStfpIDField
        End Get
        Set(value As System.Guid)
            Me.InsertStfpIDField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property LocalTxnDtTime() As System.Nullable(Of System.DateTimeOffset)
        Get
            Return Me.LocalTxnDtTimeField
        End Get
        Set(value As System.Nullable(Of System.DateTimeOffset))
            Me.LocalTxnDtTimeField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ManualIn() As System.Nullable(Of Boolean)
        Get
            Return Me.ManualInField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.ManualInField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PaidAmt() As System.Nullable(Of Decimal)
        Get
            Return Me.PaidAmtField
        End Get
        Set(value As System.Nullable(Of Decimal))
            Me.PaidAmtField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TransactionAmt() As System.Nullable(Of Decimal)
        Get
            Return Me.TransactionAmtField
        End Get
        Set(value As System.Nullable(Of Decimal))
            Me.TransactionAmtField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TransactionNr() As String
        Get
            Return Me.TransactionNrField
        End Get
        Set(value As String)
            Me.TransactionNrField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property VRM_ID() As System.Guid
        Get
            Return Me.VRM_IDField
        End Get
        Set(value As System.Guid)
            Me.VRM_IDField = value
        End Set
    End Property
End Class
