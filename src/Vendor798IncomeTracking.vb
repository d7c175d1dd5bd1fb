' Carries one line of amounts and dates as a data contract in the VendorManagement namespace, with
' twelve values each reached through a pass-through property. Amount and TransactionDt are
' non-nullable, while ReceivedAmt and ReceivedDt are Nullable and may stay Nothing; the class
' computes no balance and enforces no link between them. Values are stored only by assignment or
' deserialization and can be set in any order.
Imports TALMEBEX.Services.Base.BusinessObjects
Imports System.Runtime.Serialization
Imports Microsoft.VisualBasic
Imports System

<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="Vendor798IncomeTracking", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class Vendor798IncomeTracking
    Inherits WICBusinessObject

    ''' <summary>
    ''' Amount reads 0 when never set or absent from input, indistinguishable from a real zero;
    ''' ReceivedAmt stays Nothing in the same case.
    ''' </summary>
    Private _Amount As System.Decimal
    Private _Description As String
    Private _ID As System.Guid
    Private _InsertDt As System.DateTime
    Private _InsertStfpID As System.Guid
    Private _LineCd As String
    Private _ModifyDt As System.DateTime
    Private _ModifyStfpID As System.Guid
    ''' <summary>
    ''' Nothing links ReceivedAmt to ReceivedDt: an instance may hold an amount with no date, a date
    ''' with no amount, or a received amount larger than Amount.
    ''' </summary>
    Private _ReceivedAmt As Nullable(Of System.Decimal)
    Private _ReceivedDt As Nullable(Of System.DateTime)
    Private _TransactionDt As System.DateTime
    Private _Vend_ID As Nullable(Of System.Guid)

    ''' <summary>
    ''' Deserialization does not call this constructor, so defaults placed here would not reach
    ''' deserialized instances.
    ''' </summary>
    Public Sub New()

    End Sub

    <DataMember()> _
    Public Property Amount() As System.Decimal
        Get
            Return Me._Amount
        End Get
        Set(ByVal value As System.Decimal)
            Me._Amount = value
        End Set
    End Property

    <DataMember()> _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            Me._Description = value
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

    ''' <summary>
    ''' LineCd is a free string stored as given; no list of allowed codes is checked.
    ''' </summary>
    <DataMember()> _
    Public Property LineCd() As String
        Get
            Return Me._LineCd
        End Get
        Set(ByVal value As String)
            Me._LineCd = value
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

    <DataMember()> _
    Public Property ReceivedAmt() As Nullable(Of System.Decimal)
        Get
            Return Me._ReceivedAmt
        End Get
        Set(ByVal value As Nullable(Of System.Decimal))
            Me._ReceivedAmt = value
        End Set
    End Property

    <DataMember()> _
    Public Property ReceivedDt() As Nullable(Of System.DateTime)
        Get
            Return Me._ReceivedDt
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            Me._ReceivedDt = value
        End Set
    End Property

    ''' <summary>
    ''' TransactionDt is non-nullable, so a missing value appears as DateTime.MinValue.
    ''' </summary>
    <DataMember()> _
    Public Property TransactionDt() As System.DateTime
        Get
            Return Me._TransactionDt
        End Get
        Set(ByVal value As System.DateTime)
            Me._TransactionDt = value
        End Set
    End Property

    ''' <summary>
    ''' Nullable here, unlike the non-nullable Vend_ID in FoodWaiver and VendorApplication, so a
    ''' line can exist with no Vend_ID at all.
    ''' </summary>
    <DataMember()> _
    Public Property Vend_ID() As Nullable(Of System.Guid)
        Get
            Return Me._Vend_ID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            Me._Vend_ID = value
        End Set
    End Property

End Class
