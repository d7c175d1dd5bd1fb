' Gives a short wholesaler summary as a data contract: name, status, program flags and address
' arrays.
Imports TALMEBEX.Services.Base.BusinessObjects
Imports System.Runtime.Serialization

<DataContractAttribute()> _
  Public Class WholesalerReadOnly
    Inherits WICBusinessObject

    <DataMemberAttribute()> _
    Public Property FormulaIn() As Boolean
    <DataMemberAttribute()> _
    Public Property GroceryIn() As Boolean
    <DataMemberAttribute()> _
    Public Property ID() As Guid
    <DataMemberAttribute()> _
    Public Property Name() As String
    <DataMemberAttribute()> _
    Public Property PharmacyIn() As Boolean
    <DataMemberAttribute()> _
    Public Property Status() As String
    ''' <summary>
    ''' Pairs with WholesalerAddressReadOnlyList; both hold WholesalerAddressReadOnly items and are
    ''' serialized as separate members.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property WholesalerAddressReadOnlyDeletedList() As WholesalerAddressReadOnly()
    <DataMemberAttribute()> _
    Public Property WholesalerAddressReadOnlyList() As WholesalerAddressReadOnly()
  End Class
