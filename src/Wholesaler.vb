' Describes a wholesaler as a data contract, carrying contact numbers, license and tax details,
' status, program flags and four kinds of child arrays. Each child type comes as a pair of arrays
' with the same element type, one named List and one named DeletedList, and each array is
' serialized as its own member. Arrays that are never set stay Nothing.
Imports TALMEBEX.Services.Base.BusinessObjects
Imports System.Runtime.Serialization

<DataContractAttribute()> _
  Public Class Wholesaler
    Inherits WICBusinessObject

    ''' <summary>
    ''' Phone parts are split into area code, number and extension strings, with separate sets for
    ''' business, alternate business and fax.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property AltBusPhoneExt() As String
    <DataMemberAttribute()> _
    Public Property AltBusPhoneNr() As String
    <DataMemberAttribute()> _
    Public Property AltBusinessAreaCode() As String
    ''' <summary>
    ''' Kept as strings, so leading zeros and formatting survive serialization.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property BusFaxAreaCd() As String
    <DataMemberAttribute()> _
    Public Property BusFaxNr() As String
    <DataMemberAttribute()> _
    Public Property BusPhoneExt() As String
    <DataMemberAttribute()> _
    Public Property BusPhoneNr() As String
    <DataMemberAttribute()> _
    Public Property BusinessAreaCode() As String
    <DataMemberAttribute()> _
    Public Property EmailAddress() As String
    ''' <summary>
    ''' FormulaIn, GroceryIn and PharmacyIn are independent flags; nothing here stops several from
    ''' being set together.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property FormulaIn() As Boolean
    ''' <summary>
    ''' Holds FormulaVendorList items apart from FormulaVendorListList.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property FormulaVendorListDeletedList() As FormulaVendorList()
    <DataMemberAttribute()> _
    Public Property FormulaVendorListList() As FormulaVendorList()
    <DataMemberAttribute()> _
    Public Property GroceryIn() As Boolean
    <DataMemberAttribute()> _
    Public Property ID() As Guid
    <DataMemberAttribute()> _
    Public Property InsertDt() As DateTime
    <DataMemberAttribute()> _
    Public Property InsertStfpID() As Guid
    <DataMemberAttribute()> _
    Public Property LicenseNr() As String
    <DataMemberAttribute()> _
    Public Property ModifyDt() As DateTime
    <DataMemberAttribute()> _
    Public Property ModifyStfpID() As Guid
    <DataMemberAttribute()> _
    Public Property Name() As String
    ''' <summary>
    ''' NonFormulaVendorList is used here as an array element type; only the Formula variant appears
    ''' in this document.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property NonFormulaVendorListDeletedList() As NonFormulaVendorList()
    <DataMemberAttribute()> _
    Public Property NonFormulaVendorListList() As NonFormulaVendorList()
    <DataMemberAttribute()> _
    Public Property PharmacyIn() As Boolean
    <DataMemberAttribute()> _
    Public Property StateAbbreviation() As String
    ''' <summary>
    ''' A free string, not an enumeration, so any value passes through unchanged.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property Status() As String
    <DataMemberAttribute()> _
    Public Property TaxID() As String
    ''' <summary>
    ''' The address pair holds full WholesalerAddress items.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property WholesalerAddressDeletedList() As WholesalerAddress()
    <DataMemberAttribute()> _
    Public Property WholesalerAddressList() As WholesalerAddress()
    <DataMemberAttribute()> _
    Public Property WholesalerContactDeletedList() As WholesalerContact()
    <DataMemberAttribute()> _
    Public Property WholesalerContactList() As WholesalerContact()
  End Class
