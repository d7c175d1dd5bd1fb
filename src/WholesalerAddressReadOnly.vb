' Carries one wholesaler address as a flat data contract: type code, street lines, suite, PO box,
' city, county, state and ZIP parts.
Imports TALMEBEX.Services.Base.BusinessObjects
Imports System.Runtime.Serialization

<DataContractAttribute()> _
  Public Class WholesalerAddressReadOnly
    Inherits WICBusinessObject

    ''' <summary>
    ''' AddressTypeCd separates the several addresses that WholesalerReadOnly holds as an array of
    ''' this type.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property AddressTypeCd() As String
    <DataMemberAttribute()> _
    Public Property City() As String
    <DataMemberAttribute()> _
    Public Property CountyNm() As String
    <DataMemberAttribute()> _
    Public Property ID() As Guid
    <DataMemberAttribute()> _
    Public Property Location() As String
    <DataMemberAttribute()> _
    Public Property POBox() As String
    <DataMemberAttribute()> _
    Public Property State() As String
    <DataMemberAttribute()> _
    Public Property StreetAddrLine1() As String
    <DataMemberAttribute()> _
    Public Property StreetAddrLine2() As String
    <DataMemberAttribute()> _
    Public Property Suite() As String
    ''' <summary>
    ''' Same type as the Guid that WholesalerReadOnly uses for its own key.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property Wholesaler_ID() As Guid
    ''' <summary>
    ''' ZipCode and ZipPlus4 are separate strings, so leading zeros survive.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property ZipCode() As String
    <DataMemberAttribute()> _
    Public Property ZipPlus4() As String
  End Class
