' Holds one claim error file record as a data contract, pairing an error file name with the claim
' file name it refers to, an error code and audit fields.
Imports TALMEBEX.Services.Base.BusinessObjects
Imports System.Runtime.Serialization

<DataContractAttribute()> _
  Public Class ClaimErrorFile
    Inherits WICBusinessObject

    <DataMemberAttribute()> _
    Public Property ClaimErrorFileNm() As String
    <DataMemberAttribute()> _
    Public Property ClaimFileNm() As String
    <DataMemberAttribute()> _
    Public Property ErrorCd() As String
    ''' <summary>
    ''' Not nullable, so an unset value is still serialized, as DateTime's default.
    ''' </summary>
    <DataMemberAttribute()> _
    Public Property FileCreateDtTime() As DateTime
    <DataMemberAttribute()> _
    Public Property ID() As Guid
    <DataMemberAttribute()> _
    Public Property InsertDt() As DateTime
    <DataMemberAttribute()> _
    Public Property InsertStfpID() As Guid
    <DataMemberAttribute()> _
    Public Property Vend_ID() As Guid
    <DataMemberAttribute()> _
    Public Property X993VersionCd() As String
  End Class
