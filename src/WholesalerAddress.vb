' Holds one postal address for a wholesaler, linked by Wholesaler_ID. It carries a type code, two
' street lines, suite, PO box, city, county, state, ZIP and ZIP+4, a free-text location, and
' insert and modify audit stamps. It moves between service and client as a data contract over
' WICBusinessObject. Each property only returns or replaces its backing field, so formatting,
' validation and any rule about which address parts must be filled live outside this class.
Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute(Name:="WholesalerAddress", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class WholesalerAddress
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    ''' <summary>
    ''' A free string code. The class does not check it against any set of allowed values, so an
    ''' unexpected code is serialized unchanged.
    ''' </summary>
    Private AddressTypeCdField As String

    Private CityField As String

    ''' <summary>
    ''' The county name is stored as text rather than as a code or key.
    ''' </summary>
    Private CountyNmField As String

    ''' <summary>
    ''' The row key for the address itself, separate from Wholesaler_ID, which points at the owning
    ''' wholesaler. Both are non-nullable and always serialized.
    ''' </summary>
    Private IDField As System.Guid

    ''' <summary>
    ''' Date carries no offset, so readers must know by convention whether these audit times are
    ''' local or UTC.
    ''' </summary>
    Private InsertDtField As Date

    ''' <summary>
    ''' The Guid of whoever inserted the row, paired with InsertDt. ModifyStfpID and ModifyDt play
    ''' the same role for the last change.
    ''' </summary>
    Private InsertStfpIDField As System.Guid

    ''' <summary>
    ''' A free-text location kept beside the structured address parts; the class does not derive it
    ''' from them.
    ''' </summary>
    Private LocationField As String

    Private ModifyDtField As Date

    Private ModifyStfpIDField As System.Guid

    ''' <summary>
    ''' The PO box and the street lines are independent strings, and nothing here requires that
    ''' either one be filled.
    ''' </summary>
    Private POBoxField As String

    ''' <summary>
    ''' State is a free string, and the setter applies no length or code check.
    ''' </summary>
    Private StateField As String

    Private StreetAddrLine1Field As String

    Private StreetAddrLine2Field As String

    Private SuiteField As String

    ''' <summary>
    ''' Non-nullable, so every address carries an owner key, unlike the nullable wholesaler link on
    ''' NonFormulaVendorList.
    ''' </summary>
    Private Wholesaler_IDField As System.Guid

    ''' <summary>
    ''' A string, so leading zeros, as in 01234, survive serialization.
    ''' </summary>
    Private ZipCodeField As String

    ''' <summary>
    ''' The extension is kept apart from ZipCode. Joining them, for example 01234 and 5678 into
    ''' 01234-5678, is left to the caller.
    ''' </summary>
    Private ZipPlus4Field As String

    '''<summary>
    '''AddressTypeCd
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property AddressTypeCd() As String
        Get
            Return Me.AddressTypeCdField
        End Get
        Set(value As String)
            Me.AddressTypeCdField = value
        End Set
    End Property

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
    '''CountyNm
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CountyNm() As String
        Get
            Return Me.CountyNmField
        End Get
        Set(value As String)
            Me.CountyNmField = value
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
    '''InsertDt
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property InsertDt() As Date
        Get
            Return Me.InsertDtField
        End Get
        Set(value As Date)
            Me.InsertDtField = value
        End Set
    End Property

    '''<summary>
    '''InsertStfpID
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property InsertStfpID() As System.Guid
        Get
            Return Me.InsertStfpIDField
        End Get
        Set(value As System.Guid)
            Me.InsertStfpIDField = value
        End Set
    End Property

    '''<summary>
    '''Location
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Location() As String
        Get
            Return Me.LocationField
        End Get
        Set(value As String)
            Me.LocationField = value
        End Set
    End Property

    '''<summary>
    '''ModifyDt
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ModifyDt() As Date
        Get
            Return Me.ModifyDtField
        End Get
        Set(value As Date)
            Me.ModifyDtField = value
        End Set
    End Property

    '''<summary>
    '''ModifyStfpID
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ModifyStfpID() As System.Guid
        Get
            Return Me.ModifyStfpIDField
        End Get
        Set(value As System.Guid)
            Me.ModifyStfpIDField = value
        End Set
    End Property

    '''<summary>
    '''POBox
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property POBox() As String
        Get
            Return Me.POBoxField
        End Get
        Set(value As String)
            Me.POBoxField = value
        End Set
    End Property

    '''<summary>
    '''State
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property State() As String
        Get
            Return Me.StateField
        End Get
        Set(value As String)
            Me.StateField = value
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
    '''StreetAddrLine2
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property StreetAddrLine2() As String
        Get
            Return Me.StreetAddrLine2Field
        End Get
        Set(value As String)
            Me.StreetAddrLine2Field = value
        End Set
    End Property

    '''<summary>
    '''Suite
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Suite() As String
        Get
            Return Me.SuiteField
        End Get
        Set(value As String)
            Me.SuiteField = value
        End Set
    End Property

    '''<summary>
    '''Wholesaler_ID
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Wholesaler_ID() As System.Guid
        Get
            Return Me.Wholesaler_IDField
        End Get
        Set(value As System.Guid)
            Me.Wholesaler_IDField = value
        End Set
    End Property

    '''<summary>
    '''ZipCode
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ZipCode() As String
        Get
            Return Me.ZipCodeField
        End Get
        Set(value As String)
            Me.ZipCodeField = value
        End Set
    End Property

    '''<summary>
    '''ZipPlus4
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ZipPlus4() As String
        Get
            Return Me.ZipPlus4Field
        End Get
        Set(value As String)
            Me.ZipPlus4Field = value
        End Set
    End Property
End Class
