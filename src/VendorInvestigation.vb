' Carries an investigation record as the root of a serialized graph. It holds scalar case fields
' (status, reason and sanction codes, dates, comments), a block of CMP-prefixed fields, and
' List/DeletedList array pairs for CivilMoneyPenalty, VendorInvestActivity and VendorInvestAppeal
' children. Because activities nest their own child arrays, serializing one instance sends the
' penalties, the activities and everything below them.
Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

''' <summary>
''' VendorInvestigation
''' </summary>
<DataContract()> _
Public Class VendorInvestigation : Inherits WICBusinessObject

#Region " Properties "

    ''' <summary>
    ''' No DataMember here sets a Name, so each wire name is the property name, and renaming any
    ''' property changes the serialized form.
    ''' </summary>
    <DataMember()> _
    Public Property AppealedIn() As Boolean
    <DataMember()> _
    Public Property CMP798LineCd() As String
    <DataMember()> _
    Public Property CMPAssessmentAmt() As Nullable(Of Decimal)
    <DataMember()> _
    Public Property CMPAssessmentDt() As Nullable(Of Date)
    <DataMember()> _
    Public Property CMPDescription() As String
    ''' <summary>
    ''' Nullable(Of Byte): 0 to 255 months, or Nothing when unset.
    ''' </summary>
    <DataMember()> _
    Public Property CMPDisqMonthNr() As Nullable(Of Byte)
    <DataMember()> _
    Public Property CMPReasonCd() As String
    <DataMember()> _
    Public Property CMPWaiverIn() As Boolean
    ''' <summary>
    ''' Each CivilMoneyPenalty carries a VInv_ID of the same Guid type as ID here, though nothing in
    ''' this code ties the two together.
    ''' </summary>
    <DataMember()> _
    Public Property CivilMoneyPenaltyDeletedList() As CivilMoneyPenalty()
    <DataMember()> _
    Public Property CivilMoneyPenaltyList() As CivilMoneyPenalty()
    <DataMember()> _
    Public Property ClosedDt() As Nullable(Of Date)
    <DataMember()> _
    Public Property Comments() As String
    <DataMember()> _
    Public Property ID() As Guid
    <DataMember()> _
    Public Property InsertDt() As Date
    <DataMember()> _
    Public Property InsertStfpID() As Guid
    <DataMember()> _
    Public Property InvestigativeStatusCd() As String
    <DataMember()> _
    Public Property ModifyDt() As Date
    <DataMember()> _
    Public Property ModifyStfpID() As Guid
    <DataMember()> _
    Public Property OutsideOrgCd() As String
    <DataMember()> _
    Public Property ReasonCd() As String
    <DataMember()> _
    Public Property RecordedDt() As Date
    ''' <summary>
    ''' The two referral dates are DateTimeOffset, so they keep a UTC offset, which the plain Date
    ''' fields do not.
    ''' </summary>
    <DataMember()> _
    Public Property ReferredToSNAPDt() As Nullable(Of DateTimeOffset)
    <DataMember()> _
    Public Property ReferredToWICDt() As Nullable(Of DateTimeOffset)
    <DataMember()> _
    Public Property ResultingSanctionCd() As String
    <DataMember()> _
    Public Property SNAPSanctionCd() As String
    <DataMember()> _
    Public Property TicklerIn() As Boolean
    <DataMember()> _
    Public Property Vend_ID() As Guid
    <DataMember()> _
    Public Property VendorInvestActivityDeletedList() As VendorInvestActivity()
    <DataMember()> _
    Public Property VendorInvestActivityList() As VendorInvestActivity()
    <DataMember()> _
    Public Property VendorInvestAppealDeletedList() As VendorInvestAppeal()
    <DataMember()> _
    Public Property VendorInvestAppealList() As VendorInvestAppeal()
    <DataMember()> _
    Public Property WICSanctionCd() As String

#End Region

End Class
