' Holds one sales record for a vendor as a WCF data contract serialized by DataContractSerializer.
' It pairs two nullable Decimal totals with an optional begin and end date, a proof code string,
' and the usual insert, modify and recorded stamps. Each property only reads or writes its own
' field. No member checks one value against another.
Imports TALMEBEX.Services.Base.BusinessObjects

<DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute(Name:="VendorSales", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManag" & _
    "ement.BusinessObjects")> _
Public Class VendorSales
    Inherits WICBusinessObject

    ''' <summary>
    ''' Both sales totals are nullable. In VB, comparing Nothing with a number gives Nothing, so an
    ''' If comparing FoodStampSales with EligibleFoodSales takes the Else branch whenever either
    ''' side is Nothing.
    ''' </summary>
    Private EligibleFoodSalesField As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Dividing one nullable total by the other also gives Nothing if either is Nothing. Dividing
    ''' by a non-Nothing zero Decimal throws DivideByZeroException.
    ''' </summary>
    Private FoodStampSalesField As System.Nullable(Of Decimal)

    Private IDField As System.Guid

    Private InsertDtField As Date

    Private InsertStfpIDField As System.Guid

    Private ModifyDtField As Date

    Private ModifyStfpIDField As System.Guid

    ''' <summary>
    ''' ProofFSSalesCd accepts any string or Nothing. No code list is checked here.
    ''' </summary>
    Private ProofFSSalesCdField As String

    Private RecordedDtField As Date

    ''' <summary>
    ''' SalesBeginDt and SalesEndDt may each be Nothing, leaving either end of the period open.
    ''' Subtracting them gives a Nullable(Of TimeSpan) that is Nothing when either end is missing.
    ''' </summary>
    Private SalesBeginDtField As System.Nullable(Of Date)

    Private SalesEndDtField As System.Nullable(Of Date)

    Private Vend_IDField As System.Guid

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property EligibleFoodSales() As System.Nullable(Of Decimal)
        Get
            Return Me.EligibleFoodSalesField
        End Get
        Set(value As System.Nullable(Of Decimal))
            Me.EligibleFoodSalesField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FoodStampSales() As System.Nullable(Of Decimal)
        Get
            Return Me.FoodStampSalesField
        End Get
        Set(value As System.Nullable(Of Decimal))
            Me.FoodStampSalesField = value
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
            ' InsertDt and RecordedDt are separate non-nullable Dates. A missing element leaves
            ' the Date default instead of Nothing.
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
    Public Property ModifyDt() As Date
        Get
            Return Me.ModifyDtField
        End Get
        Set(value As Date)
            Me.ModifyDtField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ModifyStfpID() As System.Guid
        Get
            Return Me.ModifyStfpIDField
        End Get
        Set(value As System.Guid)
            Me.ModifyStfpIDField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ProofFSSalesCd() As String
        Get
            Return Me.ProofFSSalesCdField
        End Get
        Set(value As String)
            Me.ProofFSSalesCdField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RecordedDt() As Date
        Get
            Return Me.RecordedDtField
        End Get
        Set(value As Date)
            Me.RecordedDtField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SalesBeginDt() As System.Nullable(Of Date)
        Get
            Return Me.SalesBeginDtField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.SalesBeginDtField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SalesEndDt() As System.Nullable(Of Date)
        Get
            Return Me.SalesEndDtField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.SalesEndDtField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Vend_ID() As System.Guid
        Get
            Return Me.Vend_IDField
        End Get
        Set(value As System.Guid)
            ' Vend_ID is the only link to a vendor in this class, and the setter stores any Guid
            ' it is given.
            Me.Vend_IDField = value
        End Set
    End Property
End Class
