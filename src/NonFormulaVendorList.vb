' Describes one vendor row in a list as a serializable data contract derived from
' WICBusinessObject, carrying store name, first address line, city, two status codes and several
' identifiers. The serializer reads and writes each public property marked as a data member under
' its own name. The properties do nothing beyond getting and setting their backing fields. The
' contract name and namespace set on the class must match the peer's exactly, or the members will
' not bind on deserialization.
Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute(Name:="NonFormulaVendorList", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessO" & _
    "bjects")> _
Public Class NonFormulaVendorList
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    Private CityField As String

    ''' <summary>
    ''' Short is a 16-bit value, so this ID only holds -32768 to 32767, unlike the 32-bit FFVendorID
    ''' that follows it.
    ''' </summary>
    Private FFLocalAgencyIDField As Short

    Private FFVendorIDField As Integer

    ''' <summary>
    ''' Non-nullable Guid keys always serialize with a value, even if never assigned. Contrast
    ''' Wholesaler_ID, which can be sent as nil.
    ''' </summary>
    Private IDField As System.Guid

    Private LA_IDField As System.Guid

    ''' <summary>
    ''' Kept separate from VendorStatusCd. The class never reconciles the two codes, so each is sent
    ''' exactly as assigned.
    ''' </summary>
    Private StatusCodeDcField As String

    Private StoreNameField As String

    Private StreetAddrLine1Field As String

    Private VendorStatusCdField As String

    ''' <summary>
    ''' Nullable, so a vendor with no linked wholesaler can be expressed as nil on the wire instead
    ''' of with a placeholder key.
    ''' </summary>
    Private Wholesaler_IDField As System.Nullable(Of System.Guid)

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
    '''FFLocalAgencyID
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FFLocalAgencyID() As Short
        Get
            Return Me.FFLocalAgencyIDField
        End Get
        Set(value As Short)
            Me.FFLocalAgencyIDField = value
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

    '''<summary>
    '''VendorStatusCd
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property VendorStatusCd() As String
        Get
            Return Me.VendorStatusCdField
        End Get
        Set(value As String)
            Me.VendorStatusCdField = value
        End Set
    End Property

    '''<summary>
    '''Wholesaler_ID
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Wholesaler_ID() As System.Nullable(Of System.Guid)
        Get
            Return Me.Wholesaler_IDField
        End Get
        Set(value As System.Nullable(Of System.Guid))
            Me.Wholesaler_IDField = value
        End Set
    End Property

End Class
