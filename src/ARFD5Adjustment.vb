' Carries one adjustment amount with its file name and vendor keys as a data contract; only
' DataMember-marked properties are serialized.
Imports TALMEBEX.Services.Base.BusinessObjects
Imports System.Runtime.Serialization

<DataContractAttribute()> _
  Public Class ARFD5Adjustment
    Inherits WICBusinessObject

    <DataMemberAttribute()> _
    Public Property AdjustAmt() As Decimal
    <DataMemberAttribute()> _
    Public Property FileNm() As String
    <DataMemberAttribute()> _
    Public Property Vend_ID() As Guid
    <DataMemberAttribute()> _
    Public Property VendorAdj_ID() As Nullable(Of Guid)
  End Class
