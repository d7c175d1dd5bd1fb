' Holds one VendorAddress as a data contract: address type and use codes, street lines, suite, PO
' box, city, county, state, ZIP and ZIP+4, a location and its description, a three-state
' NoDistinctPhyAddrIn flag, the Vend_ID key and audit stamps. OwnerVendorList carries arrays of
' this type for current and deleted addresses. Each property only assigns or returns its field, so
' no format rule is applied to any of the text members. The serializer writes the members in
' ordinal name order, for example AddressTypeCd before AddressUseCd.
Imports System.Runtime.Serialization


<DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), DataContract(Name:="VendorAddress", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> Public Class VendorAddress
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    ''' <summary>
    ''' AddressTypeCd and AddressUseCd are unchecked strings, so any code set they belong to is
    ''' enforced elsewhere.
    ''' </summary>
    Private AddressTypeCdField As String
    Private AddressUseCdField As String
    Private CityField As String
    Private CountyNmField As String
    ''' <summary>
    ''' ID and Vend_ID are plain Guids, so an unset key reads Guid.Empty.
    ''' </summary>
    Private IDField As Guid
    ''' <summary>
    ''' InsertDt and ModifyDt read Date.MinValue when they are never set.
    ''' </summary>
    Private InsertDtField As Date
    Private InsertStfpIDField As Guid
    ''' <summary>
    ''' Location and LocationDescription are separate strings, and either one can be Nothing without
    ''' the other.
    ''' </summary>
    Private LocationField As String
    Private LocationDescriptionField As String
    Private ModifyDtField As Date
    Private ModifyStfpIDField As Guid
    ''' <summary>
    ''' NoDistinctPhyAddrIn has three states, so code that branches on it must decide how to treat
    ''' Nothing as well as True and False.
    ''' </summary>
    Private NoDistinctPhyAddrInField As Nullable(Of Boolean)
    ''' <summary>
    ''' POBox sits beside the street lines and nothing here makes one exclude the other, so both can
    ''' be filled at once.
    ''' </summary>
    Private POBoxField As String
    ''' <summary>
    ''' State is free text, not checked against any list.
    ''' </summary>
    Private StateField As String
    Private StreetAddrLine1Field As String
    Private StreetAddrLine2Field As String
    ''' <summary>
    ''' Suite is separate from StreetAddrLine2, so address formatting has to decide how to combine
    ''' them.
    ''' </summary>
    Private SuiteField As String
    ''' <summary>
    ''' Vend_ID is not nullable, so an address not tied to a vendor reads Guid.Empty instead of
    ''' Nothing.
    ''' </summary>
    Private Vend_IDField As Guid
    ''' <summary>
    ''' ZipCode and ZipPlus4 are strings, so a code starting with 0 keeps all its digits, and the
    ''' two parts stay separate until something joins them.
    ''' </summary>
    Private ZipCodeField As String
    Private ZipPlus4Field As String

    <DataMember()>
    Public Property AddressTypeCd() As String
        Get
            Return AddressTypeCdField
        End Get
        Set(value As String)
            AddressTypeCdField = value
        End Set
    End Property

    <DataMember()>
    Public Property AddressUseCd() As String
        Get
            Return AddressUseCdField
        End Get
        Set(value As String)
            AddressUseCdField = value
        End Set
    End Property

    <DataMember()>
    Public Property City() As String
        Get
            Return CityField
        End Get
        Set(value As String)
            CityField = value
        End Set
    End Property

    <DataMember()>
    Public Property CountyNm() As String
        Get
            Return CountyNmField
        End Get
        Set(value As String)
            CountyNmField = value
        End Set
    End Property

    <DataMember()>
    Public Property ID() As Guid
        Get
            Return IDField
        End Get
        Set(value As Guid)
            IDField = value
        End Set
    End Property

    <DataMember()>
    Public Property InsertDt() As Date
        Get
            Return InsertDtField
        End Get
        Set(value As Date)
            InsertDtField = value
        End Set
    End Property

    <DataMember()>
    Public Property InsertStfpID() As Guid
        Get
            Return InsertStfpIDField
        End Get
        Set(value As Guid)
            InsertStfpIDField = value
        End Set
    End Property

    <DataMember()>
    Public Property Location() As String
        Get
            Return LocationField
        End Get
        Set(value As String)
            LocationField = value
        End Set
    End Property

    <DataMember()>
    Public Property LocationDescription() As String
        Get
            Return LocationDescriptionField
        End Get
        Set(value As String)
            LocationDescriptionField = value
        End Set
    End Property

    <DataMember()>
    Public Property ModifyDt() As Date
        Get
            Return ModifyDtField
        End Get
        Set(value As Date)
            ModifyDtField = value
        End Set
    End Property

    <DataMember()>
    Public Property ModifyStfpID() As Guid
        Get
            Return ModifyStfpIDField
        End Get
        Set(value As Guid)
            ModifyStfpIDField = value
        End Set
    End Property

    <DataMember()>
    Public Property NoDistinctPhyAddrIn() As Nullable(Of Boolean)
        Get
            Return NoDistinctPhyAddrInField
        End Get
        Set(value As Nullable(Of Boolean))
            NoDistinctPhyAddrInField = value
        End Set
    End Property

    <DataMember()>
    Public Property POBox() As String
        Get
            Return POBoxField
        End Get
        Set(value As String)
            POBoxField = value
        End Set
    End Property

    <DataMember()>
    Public Property State() As String
        Get
            Return StateField
        End Get
        Set(value As String)
            StateField = value
        End Set
    End Property

    <DataMember()>
    Public Property StreetAddrLine1() As String
        Get
            Return StreetAddrLine1Field
        End Get
        Set(value As String)
            StreetAddrLine1Field = value
        End Set
    End Property

    <DataMember()>
    Public Property StreetAddrLine2() As String
        Get
            Return StreetAddrLine2Field
        End Get
        Set(value As String)
            StreetAddrLine2Field = value
        End Set
    End Property

    <DataMember()>
    Public Property Suite() As String
        Get
            Return SuiteField
        End Get
        Set(value As String)
            SuiteField = value
        End Set
    End Property

    <DataMember()>
    Public Property Vend_ID() As Guid
        Get
            Return Vend_IDField
        End Get
        Set(value As Guid)
            Vend_IDField = value
        End Set
    End Property

    <DataMember()>
    Public Property ZipCode() As String
        Get
            Return ZipCodeField
        End Get
        Set(value As String)
            ZipCodeField = value
        End Set
    End Property

    <DataMember()>
    Public Property ZipPlus4() As String
        Get
            Return ZipPlus4Field
        End Get
        Set(value As String)
            ZipPlus4Field = value
        End Set
    End Property

End Class
