' Defines the serialized form of one address that belongs to a chain, exchanged through
' DataContractSerializer under the contract name and namespace given in the attribute. Every
' property passes straight through to a private backing field, so an instance only holds values:
' the serializer fills the fields on read, and callers set them before sending. Nothing here
' validates, normalises or cross-checks any field. Because the class is partial and inherits a
' base business object, other declarations may add members to the same contract.
Imports System.Runtime.Serialization

<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="ChainAddress", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
    Partial Public Class ChainAddress
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    ''' <summary>
    ''' Only properties marked DataMember are serialized, and the private fields are reached through
    ''' them. With no Order given, the serializer writes these members alphabetically after any
    ''' base-class members. Renaming a property therefore moves and renames its XML element, and
    ''' peers still using the old name stop matching.
    ''' </summary>
    Private AddressTypeCdField As String

    ''' <summary>
    ''' Chain_ID is a non-nullable Guid, so an address that never had it set still sends Guid.Empty
    ''' instead of leaving the element out. Nothing here checks that it names an existing chain.
    ''' </summary>
    Private Chain_IDField As System.Guid

    Private CityField As String

    Private CountyNmField As String

    Private IDField As System.Guid

    ''' <summary>
    ''' Date fields hold DateTime.MinValue when unset. The serializer does not run constructors or
    ''' field initializers on read, so adding an initializer here would not change what a
    ''' deserialized instance holds.
    ''' </summary>
    Private InsertDtField As Date

    Private InsertStfpIDField As System.Guid

    Private LocationField As String

    Private ModifyDtField As Date

    Private ModifyStfpIDField As System.Guid

    Private POBoxField As String

    Private StateField As String

    Private StreetAddrLine1Field As String

    Private StreetAddrLine2Field As String

    Private SuiteField As String

    Private ZipCodeField As String

    Private ZipPlus4Field As String

    ''' <summary>
    ''' Setters store the value exactly as given, including Nothing, which is serialized as a nil
    ''' element. No trimming or format check applies to code values such as this one.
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
    Public Property Chain_ID() As System.Guid
        Get
            Return Me.Chain_IDField
        End Get
        Set(ByVal value As System.Guid)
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
    Public Property CountyNm() As String
        Get
            Return Me.CountyNmField
        End Get
        Set(ByVal value As String)
            Me.CountyNmField = value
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
    Public Property Location() As String
        Get
            Return Me.LocationField
        End Get
        Set(ByVal value As String)
            Me.LocationField = value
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

    <DataMember()> _
    Public Property ModifyStfpID() As System.Guid
        Get
            Return Me.ModifyStfpIDField
        End Get
        Set(ByVal value As System.Guid)
            Me.ModifyStfpIDField = value
        End Set
    End Property

    <DataMember()> _
    Public Property POBox() As String
        Get
            Return Me.POBoxField
        End Get
        Set(ByVal value As String)
            Me.POBoxField = value
        End Set
    End Property

    <DataMember()> _
    Public Property State() As String
        Get
            Return Me.StateField
        End Get
        Set(ByVal value As String)
            Me.StateField = value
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
    Public Property StreetAddrLine2() As String
        Get
            Return Me.StreetAddrLine2Field
        End Get
        Set(ByVal value As String)
            Me.StreetAddrLine2Field = value
        End Set
    End Property

    <DataMember()> _
    Public Property Suite() As String
        Get
            Return Me.SuiteField
        End Get
        Set(ByVal value As String)
            Me.SuiteField = value
        End Set
    End Property

    ''' <summary>
    ''' ZipCode and ZipPlus4 are separate strings. Nothing here joins them or checks their lengths,
    ''' so code that combines them must handle either one being Nothing.
    ''' </summary>
    <DataMember()> _
    Public Property ZipCode() As String
        Get
            Return Me.ZipCodeField
        End Get
        Set(ByVal value As String)
            Me.ZipCodeField = value
        End Set
    End Property

    <DataMember()> _
    Public Property ZipPlus4() As String
        Get
            Return Me.ZipPlus4Field
        End Get
        Set(ByVal value As String)
            Me.ZipPlus4Field = value
        End Set
    End Property
End Class
