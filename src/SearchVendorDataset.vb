' Holds one result row of a vendor search, carried between tiers as a serializable data contract
' on top of the WICBusinessObject base. It shares most members with the NonFormulaVendorList
' shape. It adds Name and drops FFLocalAgencyID, VendorStatusCd and Wholesaler_ID. Every property
' is a plain pass-through to its field, so filtering or formatting has to happen where instances
' are filled or read.
Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute(Name:="SearchVendorDataset", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.Bu" & _
    "sinessObjects")> _
Public Class SearchVendorDataset
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    Private CityField As String

    Private FFVendorIDField As Integer

    ''' <summary>
    ''' ID and LA_ID are plain Guid values, so both are always present in serialized output; no key
    ''' on this type is nullable.
    ''' </summary>
    Private IDField As System.Guid

    Private LA_IDField As System.Guid

    ''' <summary>
    ''' Name and StoreName are distinct members. Nothing here copies one into the other, so a caller
    ''' showing either must read the right one.
    ''' </summary>
    Private NameField As String

    Private StatusCodeDcField As String

    Private StoreNameField As String

    Private StreetAddrLine1Field As String

    '''<summary>
    '''City
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property City() As String
        Get
            Return Me.CityField
        End Get
        Set(value As String)
            Me.CityField = value
        End Set
    End Property

    '''<summary>
    '''FFVendorID
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FFVendorID() As Integer
        Get
            Return Me.FFVendorIDField
        End Get
        Set(value As Integer)
            Me.FFVendorIDField = value
        End Set
    End Property

    '''<summary>
    '''ID
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ID() As System.Guid
        Get
            Return Me.IDField
        End Get
        Set(value As System.Guid)
            Me.IDField = value
        End Set
    End Property

    '''<summary>
    '''LA_ID
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property LA_ID() As System.Guid
        Get
            Return Me.LA_IDField
        End Get
        Set(value As System.Guid)
            Me.LA_IDField = value
        End Set
    End Property

    '''<summary>
    '''Name
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return Me.NameField
        End Get
        Set(value As String)
            Me.NameField = value
        End Set
    End Property

    '''<summary>
    '''StatusCodeDc
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property StatusCodeDc() As String
        Get
            Return Me.StatusCodeDcField
        End Get
        Set(value As String)
            Me.StatusCodeDcField = value
        End Set
    End Property

    '''<summary>
    '''StoreName
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property StoreName() As String
        Get
            Return Me.StoreNameField
        End Get
        Set(value As String)
            Me.StoreNameField = value
        End Set
    End Property

    '''<summary>
    '''StreetAddrLine1
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property StreetAddrLine1() As String
        Get
            Return Me.StreetAddrLine1Field
        End Get
        Set(value As String)
            Me.StreetAddrLine1Field = value
        End Set
    End Property
End Class
