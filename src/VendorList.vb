' Carries one vendor entry as held in a chain's lists, with a store name, first address line,
' city, status codes and several external IDs. It also has its own pair of VendorAddressReadOnly
' arrays for current and deleted addresses. As in the other classes, each property is a DataMember
' pass-through over a private field with no checks. The List and DeletedList in the pair are
' filled and read independently.
Imports System.Runtime.Serialization

<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorList", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
    Partial Public Class VendorList
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    Private ACHDataCdField As String

    ''' <summary>
    ''' Chain_ID here is nullable, while ChainAddress and ChainContact use a plain Guid, so a vendor
    ''' entry can be sent with no chain at all. For example, an entry whose HasValue is False writes
    ''' a nil element, whereas an address with Chain_ID unset writes Guid.Empty.
    ''' </summary>
    Private Chain_IDField As System.Nullable(Of System.Guid)

    Private CityField As String

    ''' <summary>
    ''' FFLocalAgencyID is a Short, with a range of -32768 to 32767, and FFVendorID is an Integer.
    ''' Both are non-nullable, so an unset value is sent as 0 and cannot be told apart from a real
    ''' 0.
    ''' </summary>
    Private FFLocalAgencyIDField As Short

    Private FFVendorIDField As Integer

    Private IDField As System.Guid

    ''' <summary>
    ''' LA_ID is a plain Guid, so it is always sent, as Guid.Empty if it was never set.
    ''' </summary>
    Private LA_IDField As System.Guid

    ''' <summary>
    ''' StatusCodeDc and VendorStatusCd are two separate status strings, and nothing here keeps them
    ''' in agreement.
    ''' </summary>
    Private StatusCodeDcField As String

    Private StoreNameField As String

    Private StreetAddrLine1Field As String

    Private VOwn_IDField As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' As in VendorChain, the getters return the stored array references, so edits made through a
    ''' getter's result change this object. An array left as Nothing is sent as a nil element.
    ''' </summary>
    Private VendorAddressReadOnlyDeletedListField() As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorAddressReadOnly

    Private VendorAddressReadOnlyListField() As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorAddressReadOnly

    Private VendorStatusCdField As String

    <DataMember()> _
    Public Property ACHDataCd() As String
        Get
            Return Me.ACHDataCdField
        End Get
        Set(ByVal value As String)
            Me.ACHDataCdField = value
        End Set
    End Property

    <DataMember()> _
    Public Property Chain_ID() As System.Nullable(Of System.Guid)
        Get
            Return Me.Chain_IDField
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            Me.Chain_IDField = value
        End Set
    End Property

    <DataMember()> _
    Public Property City() As String
        Get
            Return Me.CityField
        End Get
        Set(ByVal value As String)
            Me.CityField = value
        End Set
    End Property

    <DataMember()> _
    Public Property FFLocalAgencyID() As Short
        Get
            Return Me.FFLocalAgencyIDField
        End Get
        Set(ByVal value As Short)
            Me.FFLocalAgencyIDField = value
        End Set
    End Property

    <DataMember()> _
    Public Property FFVendorID() As Integer
        Get
            Return Me.FFVendorIDField
        End Get
        Set(ByVal value As Integer)
            Me.FFVendorIDField = value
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
    Public Property LA_ID() As System.Guid
        Get
            Return Me.LA_IDField
        End Get
        Set(ByVal value As System.Guid)
            Me.LA_IDField = value
        End Set
    End Property

    <DataMember()> _
    Public Property StatusCodeDc() As String
        Get
            Return Me.StatusCodeDcField
        End Get
        Set(ByVal value As String)
            Me.StatusCodeDcField = value
        End Set
    End Property

    <DataMember()> _
    Public Property StoreName() As String
        Get
            Return Me.StoreNameField
        End Get
        Set(ByVal value As String)
            Me.StoreNameField = value
        End Set
    End Property

    <DataMember()> _
    Public Property StreetAddrLine1() As String
        Get
            Return Me.StreetAddrLine1Field
        End Get
        Set(ByVal value As String)
            Me.StreetAddrLine1Field = value
        End Set
    End Property

    <DataMember()> _
    Public Property VOwn_ID() As System.Nullable(Of System.Guid)
        Get
            Return Me.VOwn_IDField
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            Me.VOwn_IDField = value
        End Set
    End Property

    <DataMember()> _
    Public Property VendorAddressReadOnlyDeletedList() As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorAddressReadOnly()
        Get
            Return Me.VendorAddressReadOnlyDeletedListField
        End Get
        Set(ByVal value() As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorAddressReadOnly)
            Me.VendorAddressReadOnlyDeletedListField = value
        End Set
    End Property

    <DataMember()> _
    Public Property VendorAddressReadOnlyList() As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorAddressReadOnly()
        Get
            Return Me.VendorAddressReadOnlyListField
        End Get
        Set(ByVal value() As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorAddressReadOnly)
            Me.VendorAddressReadOnlyListField = value
        End Set
    End Property

    <DataMember()> _
    Public Property VendorStatusCd() As String
        Get
            Return Me.VendorStatusCdField
        End Get
        Set(ByVal value As String)
            Me.VendorStatusCdField = value
        End Set
    End Property
End Class
