' Carries one action record for the data contract: a code, start and end dates, flags and audit
' stamps, with VFeed_ID as its link key and no behavior of its own.
Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

''' <summary>
''' VendorFeedbackAction
''' </summary>
<DataContract()> _
Public Class VendorFeedbackAction : Inherits WICBusinessObject

#Region " Properties "

    <DataMember()> _
    Public Property ActionCd() As String
    ''' <summary>
    ''' ActualEndDt is nullable while ExpectedEndDt and StartDt are not, so only the actual end can
    ''' be sent as absent.
    ''' </summary>
    <DataMember()> _
    Public Property ActualEndDt() As Nullable(Of Date)
    <DataMember()> _
    Public Property ExpectedEndDt() As Date
    <DataMember()> _
    Public Property ID() As Guid
    <DataMember()> _
    Public Property InsertDt() As Date
    <DataMember()> _
    Public Property InsertStfpID() As Guid
    <DataMember()> _
    Public Property RefFSDt() As Nullable(Of Date)
    <DataMember()> _
    Public Property SASanctionsIn() As Nullable(Of Boolean)
    <DataMember()> _
    Public Property StartDt() As Date
    <DataMember()> _
    Public Property TicklerIn() As Boolean
    <DataMember()> _
    Public Property VFeed_ID() As Guid

#End Region

End Class
