' Carries one penalty record as a WCF data contract: amounts and dates due and paid, audit stamps,
' and a Guid key VInv_ID. All of its members are auto-properties with no logic.
Imports System.Runtime.Serialization

''' <summary>
''' CivilMoneyPenalty
''' </summary>
<DataContract()> _
Public Class CivilMoneyPenalty : Inherits Base.BusinessObjects.WICBusinessObject

#Region " Properties "

    <DataMember()> _
    Public Property DueAmt() As Nullable(Of Decimal)
    <DataMember()> _
    Public Property DueDt() As Date
    <DataMember()> _
    Public Property ID() As Guid
    <DataMember()> _
    Public Property InsertDt() As Date
    <DataMember()> _
    Public Property InsertStfpID() As Guid
    <DataMember()> _
    Public Property ModifyDt() As Date
    <DataMember()> _
    Public Property ModifyStfpID() As Guid
    ''' <summary>
    ''' The paid amount and paid date are nullable, so an unpaid record can send neither, while
    ''' DueDt always carries a Date.
    ''' </summary>
    <DataMember()> _
    Public Property PaidAmt() As Nullable(Of Decimal)
    <DataMember()> _
    Public Property PaidDt() As Nullable(Of Date)
    <DataMember()> _
    Public Property VInv_ID() As Guid

#End Region

End Class
