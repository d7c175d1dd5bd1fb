' Carries one record of twenty values between service and client as a data contract in the
' VendorManagement business-object namespace, on top of the WICBusinessObject base type. Each
' private field backs exactly one public property whose Get returns it and whose Set overwrites
' it, with no validation, conversion or side effect. Values arrive either by direct assignment or
' by the DataContractSerializer filling the marked properties, and leave the same way. Instances
' share no state, and properties may be set or read in any order.
Imports TALMEBEX.Services.Base.BusinessObjects
Imports System.Runtime.Serialization
Imports Microsoft.VisualBasic
Imports System

''' <summary>
''' The contract Name and Namespace, not the VB class name, decide the XML element and namespace on
''' the wire, so editing either string stops peers that still use the old pair from matching this
''' type; DebuggerStepThrough makes the debugger step over the trivial accessors below.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="ARFD5", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class ARFD5
    Inherits WICBusinessObject

    ''' <summary>
    ''' Fields of value types start at their defaults (Guid.Empty, 0D, DateTime.MinValue) and
    ''' Nullable fields at Nothing, so an unset CardNr or OrigDtTime can be told apart from a real
    ''' value while an unset ID or AdjustAmt cannot.
    ''' </summary>
    Private _ARFName As String
    Private _ARF_ID As System.Guid
    Private _AdjustAmt As System.Decimal
    Private _AdjustCd As String
    Private _AdjustMemo As String
    Private _CardNr As Nullable(Of System.Decimal)
    Private _ID As System.Guid
    Private _InitiatingUserID As String
    Private _InsertDt As System.DateTime
    Private _InsertStfpID As System.Guid
    Private _LocalTxnDtTime As Nullable(Of System.DateTimeOffset)
    Private _MRCCd As String
    Private _MessageTypeCd As String
    Private _OrigAcqInstID As String
    Private _OrigDtTime As Nullable(Of System.DateTime)
    Private _OrigMessageTypeCd As String
    Private _OrigSysTraceAuditNr As Nullable(Of System.Int32)
    Private _TransmissionDtTime As Nullable(Of System.DateTimeOffset)
    Private _VendorAdj_ID As Nullable(Of System.Guid)
    Private _WorkstationID As String

    ''' <summary>
    ''' Kept empty because the DataContractSerializer builds instances without calling any
    ''' constructor; defaults placed here would reach objects made with New but not deserialized
    ''' ones.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' No DataMember sets Order, Name or IsRequired, so each member is written under its property
    ''' name in ordinal order and may be absent on input, leaving the field at its default. ARFName
    ''' is written before ARF_ID because 'N' (0x4E) sorts below '_' (0x5F), and both precede
    ''' AdjustAmt because uppercase 'R' sorts below lowercase 'd'.
    ''' </summary>
    <DataMember()> _
    Public Property ARFName() As String
        Get
            Return Me._ARFName
        End Get
        Set(ByVal value As String)
            Me._ARFName = value
        End Set
    End Property

    <DataMember()> _
    Public Property ARF_ID() As System.Guid
        Get
            Return Me._ARF_ID
        End Get
        Set(ByVal value As System.Guid)
            Me._ARF_ID = value
        End Set
    End Property

    <DataMember()> _
    Public Property AdjustAmt() As System.Decimal
        Get
            Return Me._AdjustAmt
        End Get
        Set(ByVal value As System.Decimal)
            Me._AdjustAmt = value
        End Set
    End Property

    <DataMember()> _
    Public Property AdjustCd() As String
        Get
            Return Me._AdjustCd
        End Get
        Set(ByVal value As String)
            Me._AdjustCd = value
        End Set
    End Property

    <DataMember()> _
    Public Property AdjustMemo() As String
        Get
            Return Me._AdjustMemo
        End Get
        Set(ByVal value As String)
            Me._AdjustMemo = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing means no value was supplied; reading Value on it then throws
    ''' InvalidOperationException, so callers test HasValue first.
    ''' </summary>
    <DataMember()> _
    Public Property CardNr() As Nullable(Of System.Decimal)
        Get
            Return Me._CardNr
        End Get
        Set(ByVal value As Nullable(Of System.Decimal))
            Me._CardNr = value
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
    Public Property InitiatingUserID() As String
        Get
            Return Me._InitiatingUserID
        End Get
        Set(ByVal value As String)
            Me._InitiatingUserID = value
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
    ''' DateTimeOffset keeps the offset with the instant, unlike the plain DateTime in InsertDt and
    ''' OrigDtTime, whose Kind alone marks local or UTC; convert one form to the other before
    ''' comparing across them.
    ''' </summary>
    <DataMember()> _
    Public Property LocalTxnDtTime() As Nullable(Of System.DateTimeOffset)
        Get
            Return Me._LocalTxnDtTime
        End Get
        Set(ByVal value As Nullable(Of System.DateTimeOffset))
            Me._LocalTxnDtTime = value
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
    Public Property MessageTypeCd() As String
        Get
            Return Me._MessageTypeCd
        End Get
        Set(ByVal value As String)
            Me._MessageTypeCd = value
        End Set
    End Property

    <DataMember()> _
    Public Property OrigAcqInstID() As String
        Get
            Return Me._OrigAcqInstID
        End Get
        Set(ByVal value As String)
            Me._OrigAcqInstID = value
        End Set
    End Property

    <DataMember()> _
    Public Property OrigDtTime() As Nullable(Of System.DateTime)
        Get
            Return Me._OrigDtTime
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            Me._OrigDtTime = value
        End Set
    End Property

    <DataMember()> _
    Public Property OrigMessageTypeCd() As String
        Get
            Return Me._OrigMessageTypeCd
        End Get
        Set(ByVal value As String)
            Me._OrigMessageTypeCd = value
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int32, so the full Int32 range plus Nothing is accepted; a wider value converted in
    ''' by the caller overflows in that conversion, before this setter runs.
    ''' </summary>
    <DataMember()> _
    Public Property OrigSysTraceAuditNr() As Nullable(Of System.Int32)
        Get
            Return Me._OrigSysTraceAuditNr
        End Get
        Set(ByVal value As Nullable(Of System.Int32))
            Me._OrigSysTraceAuditNr = value
        End Set
    End Property

    <DataMember()> _
    Public Property TransmissionDtTime() As Nullable(Of System.DateTimeOffset)
        Get
            Return Me._TransmissionDtTime
        End Get
        Set(ByVal value As Nullable(Of System.DateTimeOffset))
            Me._TransmissionDtTime = value
        End Set
    End Property

    <DataMember()> _
    Public Property VendorAdj_ID() As Nullable(Of System.Guid)
        Get
            Return Me._VendorAdj_ID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            Me._VendorAdj_ID = value
        End Set
    End Property

    <DataMember()> _
    Public Property WorkstationID() As String
        Get
            Return Me._WorkstationID
        End Get
        Set(ByVal value As String)
            Me._WorkstationID = value
        End Set
    End Property

End Class
