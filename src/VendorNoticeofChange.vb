' Records one notice of change for a vendor as a data contract, holding a reason code, a comment,
' the date it was recorded and insert and modify stamps.
Imports TALMEBEX.Services.Base.BusinessObjects
Imports System.Runtime.Serialization

<DataContractAttribute()> _
  Public Class VendorNoticeofChange
    Inherits WICBusinessObject

    <DataMemberAttribute()> _
    Public Property Comment() As String
    <DataMemberAttribute()> _
    Public Property ID() As Guid
    <DataMemberAttribute()> _
    Public Property InsertDt() As DateTime
    <DataMemberAttribute()> _
    Public Property InsertStfpID() As Guid
    ''' <summary>
    ''' ModifyDt and ModifyStfpID are not nullable, so a new record still carries their default
    ''' values until set.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property ModifyDt() As DateTime
    <DataMemberAttribute()> _
    Public Property ModifyStfpID() As Guid
    <DataMemberAttribute()> _
    Public Property ReasonCd() As String
    ''' <summary>
    ''' Separate from InsertDt; this class does not tie the two together.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property RecordedDt() As DateTime
    <DataMemberAttribute()> _
    Public Property Vend_ID() As Guid
  End Class
