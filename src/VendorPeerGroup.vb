' Records how one vendor is classified into a peer group: store type, geography, structure,
' register count, floor area, the PharmacyIn and _50PercentIn flags, and a recorded date, plus
' insert and modify audit stamps. It travels as a data contract derived from WICBusinessObject,
' and every property directly reads and writes its field. Vend_ID ties the row to its vendor and
' is always present. PG_ID, the register count and the floor area are nullable and may be absent.
Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute(Name:="VendorPeerGroup", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.Busines" & _
    "sObjects")> _
Public Class VendorPeerGroup
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    Private GeographicCdField As String

    Private IDField As System.Guid

    ''' <summary>
    ''' InsertDt, ModifyDt and RecordedDt are Date, which carries no offset, unlike the
    ''' DateTimeOffset in FiRedemption. Their time zone meaning depends on whoever fills them.
    ''' </summary>
    Private InsertDtField As Date

    ''' <summary>
    ''' The insert and modify stamps each pair a Date with a Guid. This class sets neither, so
    ''' whoever saves the row must fill both.
    ''' </summary>
    Private InsertStfpIDField As System.Guid

    Private ModifyDtField As Date

    Private ModifyStfpIDField As System.Guid

    ''' <summary>
    ''' A nullable Byte caps the register count at 255 and lets an unknown count travel as nil
    ''' instead of 0.
    ''' </summary>
    Private NumOfRegistersField As System.Nullable(Of Byte)

    Private PGStoreTypeCdField As String

    ''' <summary>
    ''' Nullable, so a vendor not yet placed in a group can still be sent; Vend_ID, by contrast, is
    ''' non-nullable.
    ''' </summary>
    Private PG_IDField As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' Boolean flags default to False and are always serialized, so an unset flag reads the same as
    ''' an explicit False.
    ''' </summary>
    Private PharmacyInField As Boolean

    Private RecordedDtField As Date

    ''' <summary>
    ''' A nullable Integer, distinguishing an unknown area from a real value such as 12000.
    ''' </summary>
    Private SqFootageField As System.Nullable(Of Integer)

    Private StructureCdField As String

    Private Vend_IDField As System.Guid

    ''' <summary>
    ''' The field name starts with an underscore because VB identifiers cannot begin with a digit.
    ''' </summary>
    Private _50PercentInField As Boolean

    '''<summary>
    '''GeographicCd
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property GeographicCd() As String
        Get
            Return Me.GeographicCdField
        End Get
        Set(value As String)
            Me.GeographicCdField = value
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
    '''NumOfRegisters
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property NumOfRegisters() As System.Nullable(Of Byte)
        Get
            Return Me.NumOfRegistersField
        End Get
        Set(value As System.Nullable(Of Byte))
            Me.NumOfRegistersField = value
        End Set
    End Property

    '''<summary>
    '''PGStoreTypeCd
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PGStoreTypeCd() As String
        Get
            Return Me.PGStoreTypeCdField
        End Get
        Set(value As String)
            Me.PGStoreTypeCdField = value
        End Set
    End Property

    '''<summary>
    '''PG_ID
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PG_ID() As System.Nullable(Of System.Guid)
        Get
            Return Me.PG_IDField
        End Get
        Set(value As System.Nullable(Of System.Guid))
            Me.PG_IDField = value
        End Set
    End Property

    '''<summary>
    '''PharmacyIn
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PharmacyIn() As Boolean
        Get
            Return Me.PharmacyInField
        End Get
        Set(value As Boolean)
            Me.PharmacyInField = value
        End Set
    End Property

    '''<summary>
    '''RecordedDt
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RecordedDt() As Date
        Get
            Return Me.RecordedDtField
        End Get
        Set(value As Date)
            Me.RecordedDtField = value
        End Set
    End Property

    '''<summary>
    '''SqFootage
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SqFootage() As System.Nullable(Of Integer)
        Get
            Return Me.SqFootageField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.SqFootageField = value
        End Set
    End Property

    '''<summary>
    '''StructureCd
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property StructureCd() As String
        Get
            Return Me.StructureCdField
        End Get
        Set(value As String)
            Me.StructureCdField = value
        End Set
    End Property

    '''<summary>
    '''Vend_ID
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Vend_ID() As System.Guid
        Get
            Return Me.Vend_IDField
        End Get
        Set(value As System.Guid)
            Me.Vend_IDField = value
        End Set
    End Property

    '''<summary>
    '''50PercentIn
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute(Name:="50PercentIn")> _
    Public Property _50PercentIn() As Boolean
        Get
            ' The DataMember Name keeps the wire name 50PercentIn, so peers see the digit-first
            ' name while VB code uses _50PercentIn. Renaming the property leaves the wire name
            ' intact.
            Return Me._50PercentInField
        End Get
        Set(value As Boolean)
            Me._50PercentInField = value
        End Set
    End Property
End Class
