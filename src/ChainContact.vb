' Carries one contact person of a chain through DataContractSerializer, following the same pattern
' as the address class. DataMember properties pass through to private fields, a Chain_ID Guid
' links the contact to its owner, and insert and modify date-and-Guid pairs record changes.
' Nothing here decides which fields are required or which values the code fields may take, and no
' value is rejected.
Imports System.Runtime.Serialization

<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="ChainContact", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
    Partial Public Class ChainContact
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    Private AddressTypeCdField As String

    ''' <summary>
    ''' Phone and fax numbers are each split into an area-code string and a number string. The parts
    ''' are stored independently, so one may be set without the other, and any formatting or joining
    ''' is left to the caller.
    ''' </summary>
    Private BusFaxAreaCdField As String

    Private BusFaxNrField As String

    Private BusPhoneAreaCdField As String

    Private BusPhoneNrField As String

    ''' <summary>
    ''' As with the address class, an unset Chain_ID is serialized as Guid.Empty, not as a missing
    ''' element, because Guid is a value type.
    ''' </summary>
    Private Chain_IDField As System.Guid

    Private ContactTitleField As String

    Private ContactTypeCdField As String

    Private EmailAddressField As String

    Private FirstNameField As String

    Private IDField As System.Guid

    ''' <summary>
    ''' InsertDt and ModifyDt are non-nullable Dates, so an instance never leaves a date out. An
    ''' unset date goes out as DateTime.MinValue, and peers must be able to read that value.
    ''' </summary>
    Private InsertDtField As Date

    Private InsertStfpIDField As System.Guid

    Private LastNameField As String

    Private ModifyDtField As Date

    Private ModifyStfpIDField As System.Guid

    ''' <summary>
    ''' Each property returns and stores its field directly, with no side effects. Reading a
    ''' property after writing it on the same instance always gives back the stored value or
    ''' reference.
    ''' </summary>
    <DataMember()> _
    Public Property AddressTypeCd() As String
        Get
            Return Me.AddressTypeCdField
        End Get
        Set(ByVal value As String)
            Me.AddressTypeCdField = value
        End Set
    End Property

    <DataMember()> _
    Public Property BusFaxAreaCd() As String
        Get
            Return Me.BusFaxAreaCdField
        End Get
        Set(ByVal value As String)
            Me.BusFaxAreaCdField = value
        End Set
    End Property

    <DataMember()> _
    Public Property BusFaxNr() As String
        Get
            Return Me.BusFaxNrField
        End Get
        Set(ByVal value As String)
            Me.BusFaxNrField = value
        End Set
    End Property

    <DataMember()> _
    Public Property BusPhoneAreaCd() As String
        Get
            Return Me.BusPhoneAreaCdField
        End Get
        Set(ByVal value As String)
            Me.BusPhoneAreaCdField = value
        End Set
    End Property

    <DataMember()> _
    Public Property BusPhoneNr() As String
        Get
            Return Me.BusPhoneNrField
        End Get
        Set(ByVal value As String)
            Me.BusPhoneNrField = value
        End Set
    End Property

    <DataMember()> _
    Public Property Chain_ID() As System.Guid
        Get
            Return Me.Chain_IDField
        End Get
        Set(ByVal value As System.Guid)
            Me.Chain_IDField = value
        End Set
    End Property

    <DataMember()> _
    Public Property ContactTitle() As String
        Get
            Return Me.ContactTitleField
        End Get
        Set(ByVal value As String)
            Me.ContactTitleField = value
        End Set
    End Property

    <DataMember()> _
    Public Property ContactTypeCd() As String
        Get
            Return Me.ContactTypeCdField
        End Get
        Set(ByVal value As String)
            Me.ContactTypeCdField = value
        End Set
    End Property

    <DataMember()> _
    Public Property EmailAddress() As String
        Get
            Return Me.EmailAddressField
        End Get
        Set(ByVal value As String)
            Me.EmailAddressField = value
        End Set
    End Property

    <DataMember()> _
    Public Property FirstName() As String
        Get
            Return Me.FirstNameField
        End Get
        Set(ByVal value As String)
            Me.FirstNameField = value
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
    Public Property InsertDt() As Date
        Get
            Return Me.InsertDtField
        End Get
        Set(ByVal value As Date)
            Me.InsertDtField = value
        End Set
    End Property

    <DataMember()> _
    Public Property InsertStfpID() As System.Guid
        Get
            Return Me.InsertStfpIDField
        End Get
        Set(ByVal value As System.Guid)
            Me.InsertStfpIDField = value
        End Set
    End Property

    <DataMember()> _
    Public Property LastName() As String
        Get
            Return Me.LastNameField
        End Get
        Set(ByVal value As String)
            Me.LastNameField = value
        End Set
    End Property

    <DataMember()> _
    Public Property ModifyDt() As Date
        Get
            Return Me.ModifyDtField
        End Get
        Set(ByVal value As Date)
            Me.ModifyDtField = value
        End Set
    End Property

    ''' <summary>
    ''' When no Order is given, ModifyStfpID sorts last alphabetically, so it is written last among
    ''' this class's own members. Any members contributed by the base class come before all of
    ''' these.
    ''' </summary>
    <DataMember()> _
    Public Property ModifyStfpID() As System.Guid
        Get
            Return Me.ModifyStfpIDField
        End Get
        Set(ByVal value As System.Guid)
            Me.ModifyStfpIDField = value
        End Set
    End Property
End Class
