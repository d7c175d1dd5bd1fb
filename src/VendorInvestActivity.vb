' Carries one activity record together with its child records: checklist entries, violations,
' actions, FI rows and food rows. Each child type comes as a pair of arrays, a List and a
' DeletedList, and both are serialized with the activity, so one message holds the whole subtree.
' VendorInvestigation in turn holds arrays of this class, which places it in the middle of that
' graph.
Imports System.Runtime.Serialization

''' <summary>
''' VendorInvestActivity
''' </summary>
<DataContract()> _
Public Class VendorInvestActivity : Inherits Base.BusinessObjects.WICBusinessObject

#Region " Properties "

    <DataMember()> _
    Public Property ActivityTypeCd() As String
    ''' <summary>
    ''' The audit and buy dates are all nullable, so any of them may be absent.
    ''' </summary>
    <DataMember()> _
    Public Property AuditEndDt() As Nullable(Of Date)
    <DataMember()> _
    Public Property AuditStartDt() As Nullable(Of Date)
    <DataMember()> _
    Public Property BuyDt() As Nullable(Of Date)
    <DataMember()> _
    Public Property Comments() As String
    ''' <summary>
    ''' None of these arrays has an initializer, so each is Nothing until it is set, and code that
    ''' reads them must check for that.
    ''' </summary>
    <DataMember()> _
    Public Property ComplianceBuyChecklistDeletedList() As ComplianceBuyChecklist()
    <DataMember()> _
    Public Property ComplianceBuyChecklistList() As ComplianceBuyChecklist()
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
    <DataMember()> _
    Public Property OutcomeCd() As String
    <DataMember()> _
    Public Property VInv_ID() As Guid
    <DataMember()> _
    Public Property VendorInvActViolationDeletedList() As VendorInvActViolation()
    <DataMember()> _
    Public Property VendorInvActViolationList() As VendorInvActViolation()
    <DataMember()> _
    Public Property VendorInvestActionDeletedList() As VendorInvestAction()
    <DataMember()> _
    Public Property VendorInvestActionList() As VendorInvestAction()
    <DataMember()> _
    Public Property VendorInvestFIDeletedList() As VendorInvestFI()
    <DataMember()> _
    Public Property VendorInvestFIList() As VendorInvestFI()
    <DataMember()> _
    Public Property VendorInvestFoodDeletedList() As VendorInvestFood()
    <DataMember()> _
    Public Property VendorInvestFoodList() As VendorInvestFood()

#End Region

End Class
