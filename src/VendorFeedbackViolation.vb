' Carries one violation record holding two Guid keys, VFeed_ID and VVio_ID, a details text, the
' violation date, and sanction points with an optional end date for those points.
Imports System.Runtime.Serialization

''' <summary>
''' VendorFeedbackViolation
''' </summary>
<DataContract()> _
Public Class VendorFeedbackViolation : Inherits Base.BusinessObjects.WICBusinessObject

#Region " Properties "

    <DataMember()> _
    Public Property Details() As String
    <DataMember()> _
    Public Property ID() As Guid
    <DataMember()> _
    Public Property InsertDt() As Date
    <DataMember()> _
    Public Property InsertStfpID() As Guid
    <DataMember()> _
    Public Property PtsEndDt() As Nullable(Of Date)
    ''' <summary>
    ''' Int16 limits points to the range -32768 to 32767.
    ''' </summary>
    <DataMember()> _
    Public Property SanctionPts() As Int16
    <DataMember()> _
    Public Property VFeed_ID() As Guid
    <DataMember()> _
    Public Property VVio_ID() As Guid
    <DataMember()> _
    Public Property ViolationDt() As Date

#End Region

End Class
