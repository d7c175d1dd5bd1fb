' Carries one violation record linked by VIAct_ID and VVio_ID. It has the same fields as
' VendorFeedbackViolation except for the link key, plus three extra flags; VendorInvestActivity
' holds arrays of it.
Imports System.Runtime.Serialization

''' <summary>
''' VendorInvActViolation
''' </summary>
<DataContract()> _
Public Class VendorInvActViolation : Inherits Base.BusinessObjects.WICBusinessObject

#Region " Properties "

    <DataMember()> _
    Public Property Details() As String
    ''' <summary>
    ''' These three flags are Nullable(Of Boolean), so each can be True, False, or Nothing when
    ''' unset.
    ''' </summary>
    <DataMember()> _
    Public Property DocumentedNonNotificationIn() As Nullable(Of Boolean)
    <DataMember()> _
    Public Property ID() As Guid
    <DataMember()> _
    Public Property InsertDt() As Date
    <DataMember()> _
    Public Property InsertStfpID() As Guid
    <DataMember()> _
    Public Property NotificationSentIn() As Nullable(Of Boolean)
    <DataMember()> _
    Public Property PatternEstablishedIn() As Nullable(Of Boolean)
    <DataMember()> _
    Public Property PtsEndDt() As Nullable(Of Date)
    ''' <summary>
    ''' Int16, so the range is -32768 to 32767.
    ''' </summary>
    <DataMember()> _
    Public Property SanctionPts() As Int16
    <DataMember()> _
    Public Property VIAct_ID() As Guid
    <DataMember()> _
    Public Property VVio_ID() As Guid
    <DataMember()> _
    Public Property ViolationDt() As Date

#End Region

End Class
