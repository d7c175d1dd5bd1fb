' Holds one contact person for a wholesaler, linked through Wholesaler_ID. It carries the name,
' title, contact and address type codes, business phone and fax each split into area code and
' number, email, and audit stamps. It serializes as a data contract over WICBusinessObject. Every
' property just reads or writes its field, so no phone, email or code validation runs here.
Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute(Name:="WholesalerContact", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class WholesalerContact
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    ''' <summary>
    ''' The same free-string address type code as on WholesalerAddress. This class does not link the
    ''' contact to any particular address row.
    ''' </summary>
    Private AddressTypeCdField As String

    ''' <summary>
    ''' Fax and phone are each split into area code and number strings. A caller building a full
    ''' number must join them and add its own separator.
    ''' </summary>
    Private BusFaxAreaCdField As String

    Private BusFaxNrField As String

    ''' <summary>
    ''' Strings rather than numbers keep leading zeros and any punctuation the sender included.
    ''' </summary>
    Private BusPhoneAreaCdField As String

    Private BusPhoneNrField As String

    Private ContactTitleField As String

    ''' <summary>
    ''' The contact type code is stored as sent; the class places no limit on its values.
    ''' </summary>
    Private ContactTypeCdField As String

    ''' <summary>
    ''' The setter applies no format check, so whatever text arrives is stored and sent back
    ''' unchanged.
    ''' </summary>
    Private EmailAddressField As String

    ''' <summary>
    ''' First and last name are separate members; display order and joining are left to the reader.
    ''' </summary>
    Private FirstNameField As String

    ''' <summary>
    ''' The key of the contact row itself, distinct from Wholesaler_ID, which names its owner. Both
    ''' Guid values are always serialized.
    ''' </summary>
    Private IDField As System.Guid

    ''' <summary>
    ''' An audit pair with InsertStfpID. Date has no offset, so its time zone meaning is by
    ''' convention.
    ''' </summary>
    Private InsertDtField As Date

    Private InsertStfpIDField As System.Guid

    Private LastNameField As String

    ''' <summary>
    ''' The modify stamps are set by whoever saves a change. This class does not update them when
    ''' other properties change.
    ''' </summary>
    Private ModifyDtField As Date

    Private ModifyStfpIDField As System.Guid

    ''' <summary>
    ''' A non-nullable owner key, so a contact is always sent with some wholesaler value.
    ''' </summary>
    Private Wholesaler_IDField As System.Guid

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
    '''BusFaxAreaCd
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property BusFaxAreaCd() As String
        Get
            Return Me.BusFaxAreaCdField
        End Get
        Set(value As String)
            Me.BusFaxAreaCdField = value
        End Set
    End Property

    '''<summary>
    '''BusFaxNr
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property BusFaxNr() As String
        Get
            Return Me.BusFaxNrField
        End Get
        Set(value As String)
            Me.BusFaxNrField = value
        End Set
    End Property

    '''<summary>
    '''BusPhoneAreaCd
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property BusPhoneAreaCd() As String
        Get
            Return Me.BusPhoneAreaCdField
        End Get
        Set(value As String)
            Me.BusPhoneAreaCdField = value
        End Set
    End Property

    '''<summary>
    '''BusPhoneNr
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property BusPhoneNr() As String
        Get
            Return Me.BusPhoneNrField
        End Get
        Set(value As String)
            Me.BusPhoneNrField = value
        End Set
    End Property

    '''<summary>
    '''ContactTitle
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ContactTitle() As String
        Get
            Return Me.ContactTitleField
        End Get
        Set(value As String)
            Me.ContactTitleField = value
        End Set
    End Property

    '''<summary>
    '''ContactTypeCd
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ContactTypeCd() As String
        Get
            Return Me.ContactTypeCdField
        End Get
        Set(value As String)
            Me.ContactTypeCdField = value
        End Set
    End Property

    '''<summary>
    '''EmailAddress
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property EmailAddress() As String
        Get
            Return Me.EmailAddressField
        End Get
        Set(value As String)
            Me.EmailAddressField = value
        End Set
    End Property

    '''<summary>
    '''FirstName
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FirstName() As String
        Get
            Return Me.FirstNameField
        End Get
        Set(value As String)
            Me.FirstNameField = value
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
    '''LastName
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property LastName() As String
        Get
            Return Me.LastNameField
        End Get
        Set(value As String)
            Me.LastNameField = value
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
End Class
