' Links a vendor to a peer group as a data contract: vendor and agency keys, the PeerGroupID key,
' the group number, a store type code, the store name and the WIC50Percent flag. The properties do
' nothing beyond storing and returning their fields, and the serializer writes them in ordinal
' name order. Because of that ordering, PGStoreTypeCd comes before PeerGroupID ('G' sorts before
' 'e').
Imports System.Runtime.Serialization


<DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), DataContract(Name:="PeerGroupVendor", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> Public Class PeerGroupVendor
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

    Private FFVendorIDField As Integer
    Private IDField As Guid
    Private LA_IDField As Guid
    Private PGStoreTypeCdField As String
    Private PeerGroupIDField As Guid
    ''' <summary>
    ''' PeerGroupNumber is a Byte and holds only 0 to 255, so CByte(256) throws an OverflowException
    ''' before the value reaches this setter.
    ''' </summary>
    Private PeerGroupNumberField As Byte
    Private StoreNameField As String
    ''' <summary>
    ''' WIC50Percent is a plain Boolean, so an unsent value reads as False and cannot be told apart
    ''' from a real False.
    ''' </summary>
    Private WIC50PercentField As Boolean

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

    <DataMember()>
    Public Property PGStoreTypeCd() As String
        Get
            Return PGStoreTypeCdField
        End Get
        Set(value As String)
            PGStoreTypeCdField = value
        End Set
    End Property

    ''' <summary>
    ''' PeerGroupID and ID are separate Guids, and nothing here ties PeerGroupID to PeerGroupNumber.
    ''' </summary>
    <DataMember()>
    Public Property PeerGroupID() As Guid
        Get
            Return PeerGroupIDField
        End Get
        Set(value As Guid)
            PeerGroupIDField = value
        End Set
    End Property

    <DataMember()>
    Public Property PeerGroupNumber() As Byte
        Get
            Return PeerGroupNumberField
        End Get
        Set(value As Byte)
            PeerGroupNumberField = value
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
    Public Property WIC50Percent() As Boolean
        Get
            Return WIC50PercentField
        End Get
        Set(value As Boolean)
            WIC50PercentField = value
        End Set
    End Property

End Class
