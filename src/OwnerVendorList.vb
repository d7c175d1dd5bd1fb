' Describes one vendor row for an owner listing as a data contract: identifiers, store name, first
' street line, city, status codes and an ACH data code, plus two arrays of VendorAddress.
' VendorAddressList and VendorAddressDeletedList have the same element type, and nothing here
' stops one address from appearing in both, so the code that fills them has to keep them apart.
' All properties pass values straight to and from their fields.
Imports System.Runtime.Serialization


<DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), DataContract(Name:="OwnerVendorList", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> Public Class OwnerVendorList
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    Private ACHDataCdField As String
    ''' <summary>
    ''' Chain_ID and VOwn_ID are nullable, so Nothing means no link, whereas LA_ID and ID are plain
    ''' Guids that read Guid.Empty when unset.
    ''' </summary>
    Private Chain_IDField As Nullable(Of Guid)
    Private CityField As String
    ''' <summary>
    ''' FFLocalAgencyID is a Short (range -32768 to 32767), so narrowing a larger number into it
    ''' throws an OverflowException; FFVendorID is a full Integer.
    ''' </summary>
    Private FFLocalAgencyIDField As Short
    Private FFVendorIDField As Integer
    Private IDField As Guid
    Private LA_IDField As Guid
    Private StatusCodeDcField As String
    Private StoreNameField As String
    Private StreetAddrLine1Field As String
    Private VOwn_IDField As Nullable(Of Guid)
    ''' <summary>
    ''' The array setters keep the reference passed in without copying it, so later changes to that
    ''' array show up in this object. Either array is Nothing when it was not sent.
    ''' </summary>
    Private VendorAddressDeletedListField() As VendorAddress
    Private VendorAddressListField() As VendorAddress
    Private VendorStatusCdField As String

    <DataMember()>
    Public Property ACHDataCd() As String
        Get
            Return ACHDataCdField
        End Get
        Set(value As String)
            ACHDataCdField = value
        End Set
    End Property

    <DataMember()>
    Public Property Chain_ID() As Nullable(Of Guid)
        Get
            Return Chain_IDField
        End Get
        Set(value As Nullable(Of Guid))
            Chain_IDField = value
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
    Public Property FFLocalAgencyID() As Short
        Get
            Return FFLocalAgencyIDField
        End Get
        Set(value As Short)
            FFLocalAgencyIDField = value
        End Set
    End Property

    <DataMember()>
    Public Property FFVendorID() As Integer
        Get
            Return FFVendorIDField
        End Get
        Set(value As Integer)
            FFVendorIDField = value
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
    Public Property LA_ID() As Guid
        Get
            Return LA_IDField
        End Get
        Set(value As Guid)
            LA_IDField = value
        End Set
    End Property

    ''' <summary>
    ''' StatusCodeDc and VendorStatusCd are separate free-text members, and neither is checked
    ''' against the other.
    ''' </summary>
    <DataMember()>
    Public Property StatusCodeDc() As String
        Get
            Return StatusCodeDcField
        End Get
        Set(value As String)
            StatusCodeDcField = value
        End Set
    End Property

    <DataMember()>
    Public Property StoreName() As String
        Get
            Return StoreNameField
        End Get
        Set(value As String)
            StoreNameField = value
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

    ''' <summary>
    ''' In ordinal order VOwn_ID is written before VendorAddressDeletedList, because 'O' sorts
    ''' before 'e'.
    ''' </summary>
    <DataMember()>
    Public Property VOwn_ID() As Nullable(Of Guid)
        Get
            Return VOwn_IDField
        End Get
        Set(value As Nullable(Of Guid))
            VOwn_IDField = value
        End Set
    End Property

    <DataMember()>
    Public Property VendorAddressDeletedList() As VendorAddress()
        Get
            Return VendorAddressDeletedListField
        End Get
        Set(value As VendorAddress())
            VendorAddressDeletedListField = value
        End Set
    End Property

    <DataMember()>
    Public Property VendorAddressList() As VendorAddress()
        Get
            Return VendorAddressListField
        End Get
        Set(value As VendorAddress())
            VendorAddressListField = value
        End Set
    End Property

    <DataMember()>
    Public Property VendorStatusCd() As String
        Get
            Return VendorStatusCdField
        End Get
        Set(value As String)
            VendorStatusCdField = value
        End Set
    End Property

End Class
