' Holds twenty-six values of one record as a data contract in the same VendorManagement namespace,
' serialized and deserialized through its marked public properties. Every property is a plain
' pass-through to its private field, and nothing is derived: the description strings are not
' filled from CategoryNr or SubCategoryNr, and no amount is computed from units or prices. A
' caller or the serializer sets values, and any reader gets back exactly what was stored, in no
' required order.
Imports TALMEBEX.Services.Base.BusinessObjects
Imports System.Runtime.Serialization
Imports Microsoft.VisualBasic
Imports System

''' <summary>
''' Changing the DataContract Name or Namespace strings changes the element identity on the wire and
''' breaks matching with any peer that keeps the old pair; renaming the VB class alone does not.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="ARFE2", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class ARFE2
    Inherits WICBusinessObject

    ''' <summary>
    ''' Non-nullable amounts and counts (ClaimedAmt, PaidAmt, PurchasedUnits) read as 0 when never
    ''' set or absent from input, which cannot be told from a real zero; the Nullable ones
    ''' (PriceAmt, ItemDiscountAmt, RequestedUnits, StandardDeviation) stay Nothing instead.
    ''' </summary>
    Private _ARFD4_ID As System.Guid
    Private _CategoryNr As System.Byte
    Private _ClaimedAmt As System.Decimal
    Private _DPI_ID As Nullable(Of System.Guid)
    Private _DP_ID As Nullable(Of System.Guid)
    Private _DisplayFoodCategoryDescription As String
    Private _DisplayFoodSubcategoryDescription As String
    Private _HRVACd As String
    Private _ID As System.Guid
    Private _IncludeVenAdjIn As Nullable(Of Boolean)
    Private _InsertDt As System.DateTime
    Private _InsertStfpID As System.Guid
    Private _ItemDiscountAmt As Nullable(Of System.Decimal)
    Private _MRCCd As String
    Private _MRCCodeDescription As String
    Private _ModifyDt As System.DateTime
    Private _ModifyStfpID As System.Guid
    Private _OrigAddSeqNr As System.Int16
    Private _PaidAmt As System.Decimal
    Private _PriceAmt As Nullable(Of System.Decimal)
    Private _PurchasedUnits As System.Decimal
    Private _RequestedUnits As Nullable(Of System.Decimal)
    Private _StandardDeviation As Nullable(Of System.Decimal)
    Private _SubCategoryNr As System.Int16
    Private _UPCPLUDesc As String
    Private _UPCPLULength As Nullable(Of System.Byte)

    ''' <summary>
    ''' Not run on deserialization, so initializers added here would not apply to instances the
    ''' serializer creates.
    ''' </summary>
    Public Sub New()

    End Sub

    <DataMember()> _
    Public Property ARFD4_ID() As System.Guid
        Get
            Return Me._ARFD4_ID
        End Get
        Set(ByVal value As System.Guid)
            Me._ARFD4_ID = value
        End Set
    End Property

    ''' <summary>
    ''' Byte holds 0 to 255; a caller assigning 300 from an Integer gets an OverflowException at its
    ''' own conversion, before this setter runs.
    ''' </summary>
    <DataMember()> _
    Public Property CategoryNr() As System.Byte
        Get
            Return Me._CategoryNr
        End Get
        Set(ByVal value As System.Byte)
            Me._CategoryNr = value
        End Set
    End Property

    <DataMember()> _
    Public Property ClaimedAmt() As System.Decimal
        Get
            Return Me._ClaimedAmt
        End Get
        Set(ByVal value As System.Decimal)
            Me._ClaimedAmt = value
        End Set
    End Property

    ''' <summary>
    ''' Members serialize in ordinal name order: DPI_ID precedes DP_ID because 'I' (0x49) sorts
    ''' below '_' (0x5F), and DP_ID precedes DisplayFoodCategoryDescription because uppercase 'P'
    ''' sorts below lowercase 'i'.
    ''' </summary>
    <DataMember()> _
    Public Property DPI_ID() As Nullable(Of System.Guid)
        Get
            Return Me._DPI_ID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            Me._DPI_ID = value
        End Set
    End Property

    <DataMember()> _
    Public Property DP_ID() As Nullable(Of System.Guid)
        Get
            Return Me._DP_ID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            Me._DP_ID = value
        End Set
    End Property

    <DataMember()> _
    Public Property DisplayFoodCategoryDescription() As String
        Get
            Return Me._DisplayFoodCategoryDescription
        End Get
        Set(ByVal value As String)
            Me._DisplayFoodCategoryDescription = value
        End Set
    End Property

    <DataMember()> _
    Public Property DisplayFoodSubcategoryDescription() As String
        Get
            Return Me._DisplayFoodSubcategoryDescription
        End Get
        Set(ByVal value As String)
            Me._DisplayFoodSubcategoryDescription = value
        End Set
    End Property

    <DataMember()> _
    Public Property HRVACd() As String
        Get
            Return Me._HRVACd
        End Get
        Set(ByVal value As String)
            Me._HRVACd = value
        End Set
    End Property

    <DataMember()> _
    Public Property ID() As System.Guid
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Guid)
            Me._ID = value
        End Set
    End Property

    ''' <summary>
    ''' True, False and Nothing are three distinct states; code that must tell "not given" from
    ''' False checks HasValue rather than the value alone.
    ''' </summary>
    <DataMember()> _
    Public Property IncludeVenAdjIn() As Nullable(Of Boolean)
        Get
            Return Me._IncludeVenAdjIn
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            Me._IncludeVenAdjIn = value
        End Set
    End Property

    ''' <summary>
    ''' InsertDt and ModifyDt are non-nullable, so a record whose input omits them holds
    ''' DateTime.MinValue rather than Nothing.
    ''' </summary>
    <DataMember()> _
    Public Property InsertDt() As System.DateTime
        Get
            Return Me._InsertDt
        End Get
        Set(ByVal value As System.DateTime)
            Me._InsertDt = value
        End Set
    End Property

    <DataMember()> _
    Public Property InsertStfpID() As System.Guid
        Get
            Return Me._InsertStfpID
        End Get
        Set(ByVal value As System.Guid)
            Me._InsertStfpID = value
        End Set
    End Property

    <DataMember()> _
    Public Property ItemDiscountAmt() As Nullable(Of System.Decimal)
        Get
            Return Me._ItemDiscountAmt
        End Get
        Set(ByVal value As Nullable(Of System.Decimal))
            Me._ItemDiscountAmt = value
        End Set
    End Property

    <DataMember()> _
    Public Property MRCCd() As String
        Get
            Return Me._MRCCd
        End Get
        Set(ByVal value As String)
            Me._MRCCd = value
        End Set
    End Property

    <DataMember()> _
    Public Property MRCCodeDescription() As String
        Get
            Return Me._MRCCodeDescription
        End Get
        Set(ByVal value As String)
            Me._MRCCodeDescription = value
        End Set
    End Property

    <DataMember()> _
    Public Property ModifyDt() As System.DateTime
        Get
            Return Me._ModifyDt
        End Get
        Set(ByVal value As System.DateTime)
            Me._ModifyDt = value
        End Set
    End Property

    <DataMember()> _
    Public Property ModifyStfpID() As System.Guid
        Get
            Return Me._ModifyStfpID
        End Get
        Set(ByVal value As System.Guid)
            Me._ModifyStfpID = value
        End Set
    End Property

    ''' <summary>
    ''' Int16 limits this to -32768 through 32767; wider values overflow in the caller's conversion.
    ''' </summary>
    <DataMember()> _
    Public Property OrigAddSeqNr() As System.Int16
        Get
            Return Me._OrigAddSeqNr
        End Get
        Set(ByVal value As System.Int16)
            Me._OrigAddSeqNr = value
        End Set
    End Property

    ''' <summary>
    ''' PaidAmt and ClaimedAmt are stored independently, and an instance accepts any pair of values
    ''' for them, including a PaidAmt above ClaimedAmt.
    ''' </summary>
    <DataMember()> _
    Public Property PaidAmt() As System.Decimal
        Get
            Return Me._PaidAmt
        End Get
        Set(ByVal value As System.Decimal)
            Me._PaidAmt = value
        End Set
    End Property

    <DataMember()> _
    Public Property PriceAmt() As Nullable(Of System.Decimal)
        Get
            Return Me._PriceAmt
        End Get
        Set(ByVal value As Nullable(Of System.Decimal))
            Me._PriceAmt = value
        End Set
    End Property

    <DataMember()> _
    Public Property PurchasedUnits() As System.Decimal
        Get
            Return Me._PurchasedUnits
        End Get
        Set(ByVal value As System.Decimal)
            Me._PurchasedUnits = value
        End Set
    End Property

    <DataMember()> _
    Public Property RequestedUnits() As Nullable(Of System.Decimal)
        Get
            Return Me._RequestedUnits
        End Get
        Set(ByVal value As Nullable(Of System.Decimal))
            Me._RequestedUnits = value
        End Set
    End Property

    <DataMember()> _
    Public Property StandardDeviation() As Nullable(Of System.Decimal)
        Get
            Return Me._StandardDeviation
        End Get
        Set(ByVal value As Nullable(Of System.Decimal))
            Me._StandardDeviation = value
        End Set
    End Property

    ''' <summary>
    ''' Int16 like OrigAddSeqNr, while CategoryNr is a Byte, so the two category numbers have
    ''' different ranges: 0 to 255 versus -32768 to 32767.
    ''' </summary>
    <DataMember()> _
    Public Property SubCategoryNr() As System.Int16
        Get
            Return Me._SubCategoryNr
        End Get
        Set(ByVal value As System.Int16)
            Me._SubCategoryNr = value
        End Set
    End Property

    <DataMember()> _
    Public Property UPCPLUDesc() As String
        Get
            Return Me._UPCPLUDesc
        End Get
        Set(ByVal value As String)
            Me._UPCPLUDesc = value
        End Set
    End Property

    ''' <summary>
    ''' Nullable Byte: 0 to 255, or Nothing when no length was supplied.
    ''' </summary>
    <DataMember()> _
    Public Property UPCPLULength() As Nullable(Of System.Byte)
        Get
            Return Me._UPCPLULength
        End Get
        Set(ByVal value As Nullable(Of System.Byte))
            Me._UPCPLULength = value
        End Set
    End Property

End Class
