' Carries one checklist entry, a code plus a flag, keyed by ID and linked by VIAct_ID;
' VendorInvestActivity holds arrays of these entries.
Imports System.Runtime.Serialization

''' <summary>
''' ComplianceBuyChecklist
''' </summary>
<DataContract()> _
Public Class ComplianceBuyChecklist : Inherits Base.BusinessObjects.WICBusinessObject

#Region " Properties "

    <DataMember()> _
    Public Property ChecklistCd() As String
    ''' <summary>
    ''' Nullable, so an unanswered item can be sent as Nothing rather than False.
    ''' </summary>
    <DataMember()> _
    Public Property ChecklistIn() As Nullable(Of Boolean)
    <DataMember()> _
    Public Property ID() As Guid
    <DataMember()> _
    Public Property InsertDt() As Date
    <DataMember()> _
    Public Property InsertStfpID() As Guid
    <DataMember()> _
    Public Property VIAct_ID() As Guid

#End Region

End Class
