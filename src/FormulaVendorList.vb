' Describes one formula vendor entry as a data contract: store name, address and status codes,
' plus numeric and Guid keys.
Imports TALMEBEX.Services.Base.BusinessObjects
Imports System.Runtime.Serialization

<DataContractAttribute()> _
  Public Class FormulaVendorList
    Inherits WICBusinessObject

    <DataMemberAttribute()> _
    Public Property City() As String
    ''' <summary>
    ''' Declared Short, so only values from -32768 to 32767 fit.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property FFLocalAgencyID() As Short
    ''' <summary>
    ''' Integer, unlike the Guid keys in this class.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property FFVendorID() As Integer
    <DataMemberAttribute()> _
    Public Property ID() As Guid
    <DataMemberAttribute()> _
    Public Property LA_ID() As Guid
    ''' <summary>
    ''' StatusCodeDc and VendorStatusCd are separate strings that this class does not relate.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property StatusCodeDc() As String
    <DataMemberAttribute()> _
    Public Property StoreName() As String
    <DataMemberAttribute()> _
    Public Property StreetAddrLine1() As String
    <DataMemberAttribute()> _
    Public Property VendorStatusCd() As String
    <DataMemberAttribute()> _
    Public Property Wholesaler_ID() As Guid
  End Class
