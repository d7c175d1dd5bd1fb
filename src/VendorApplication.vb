' Carries one application record as a data contract in the VendorManagement namespace, combining
' scalar dates, codes and comments with four pairs of child arrays. Each pair holds an active list
' and a matching DeletedList of the same element type (ApplicationMilestone,
' LimitingCriteriaChecklist, SelectionCriteriaChecklist, VendorIneligibleReason). The class only
' stores what it is given: every property passes its field straight through, no array is created,
' copied or reconciled with its partner, and no date is checked against another. Both the scalar
' values and the arrays go out in full whenever the object is serialized.
Imports TALMEBEX.Services.Base.BusinessObjects
Imports System.Runtime.Serialization
Imports Microsoft.VisualBasic
Imports System

''' <summary>
''' The element types of the arrays must themselves be serializable by the DataContractSerializer,
''' or serializing an instance fails; keep the Name and Namespace strings unchanged so peers still
''' match this type.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorApplication", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorApplication
    Inherits WICBusinessObject

    ''' <summary>
    ''' Every array field starts as Nothing, not an empty array, and stays so after deserialization
    ''' if its member is absent; loops over them must check for Nothing first.
    ''' </summary>
    Private _ApplicationMilestoneDeletedList() As ApplicationMilestone
    Private _ApplicationMilestoneList() As ApplicationMilestone
    ''' <summary>
    ''' All dates but InsertDt, ModifyDt and RecordedDt are Nullable, so AuthorizationDt,
    ''' ContractStartDt, ContractEndDt, IneligibleDt and PriceSurveyDt may each be Nothing
    ''' independently.
    ''' </summary>
    Private _AuthorizationDt As Nullable(Of System.DateTime)
    Private _ContractEndDt As Nullable(Of System.DateTime)
    Private _ContractStartDt As Nullable(Of System.DateTime)
    Private _ID As System.Guid
    Private _IneligibleDt As Nullable(Of System.DateTime)
    Private _InsertDt As System.DateTime
    Private _InsertStfpID As System.Guid
    Private _LimitingComment As String
    Private _LimitingCriteriaChecklistDeletedList() As LimitingCriteriaChecklist
    Private _LimitingCriteriaChecklistList() As LimitingCriteriaChecklist
    Private _LimitingExceptionCd As String
    Private _ModifyDt As System.DateTime
    Private _ModifyStfpID As System.Guid
    Private _PriceSurveyDt As Nullable(Of System.DateTime)
    Private _RecordedDt As System.DateTime
    Private _SelectionComment As String
    Private _SelectionCriteriaChecklistDeletedList() As SelectionCriteriaChecklist
    Private _SelectionCriteriaChecklistList() As SelectionCriteriaChecklist
    Private _SelectionExceptionCd As String
    Private _Vend_ID As System.Guid
    Private _VendorIneligibleReasonDeletedList() As VendorIneligibleReason
    Private _VendorIneligibleReasonList() As VendorIneligibleReason

    ''' <summary>
    ''' Because the serializer bypasses constructors, creating empty arrays here would still leave
    ''' deserialized instances with Nothing where a member was missing.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Members serialize in ordinal name order: ApplicationMilestoneDeletedList precedes
    ''' ApplicationMilestoneList because 'D' sorts below 'L', and LimitingComment precedes
    ''' LimitingCriteriaChecklistDeletedList because 'o' sorts below 'r'.
    ''' </summary>
    <DataMember()> _
    Public Property ApplicationMilestoneDeletedList() As ApplicationMilestone()
        Get
            Return Me._ApplicationMilestoneDeletedList
        End Get
        Set(ByVal value As ApplicationMilestone())
            ' Stores the caller's array reference, not a copy, so later edits the caller makes to
            ' that array are seen by this instance; the same holds for every array setter below.
            Me._ApplicationMilestoneDeletedList = value
        End Set
    End Property

    <DataMember()> _
    Public Property ApplicationMilestoneList() As ApplicationMilestone()
        Get
            Return Me._ApplicationMilestoneList
        End Get
        Set(ByVal value As ApplicationMilestone())
            Me._ApplicationMilestoneList = value
        End Set
    End Property

    <DataMember()> _
    Public Property AuthorizationDt() As Nullable(Of System.DateTime)
        Get
            Return Me._AuthorizationDt
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            Me._AuthorizationDt = value
        End Set
    End Property

    <DataMember()> _
    Public Property ContractEndDt() As Nullable(Of System.DateTime)
        Get
            Return Me._ContractEndDt
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            Me._ContractEndDt = value
        End Set
    End Property

    ''' <summary>
    ''' ContractStartDt and ContractEndDt are not compared, so an end before the start, or an end
    ''' with no start, is stored as given.
    ''' </summary>
    <DataMember()> _
    Public Property ContractStartDt() As Nullable(Of System.DateTime)
        Get
            Return Me._ContractStartDt
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            Me._ContractStartDt = value
        End Set
    End Property

    <DataMember()> _
    Public Property ID() As System.Guid
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Guid)
            Me._ID = value
        End Set
    End Property

    <DataMember()> _
    Public Property IneligibleDt() As Nullable(Of System.DateTime)
        Get
            Return Me._IneligibleDt
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            Me._IneligibleDt = value
        End Set
    End Property

    <DataMember()> _
    Public Property InsertDt() As System.DateTime
        Get
            Return Me._InsertDt
        End Get
        Set(ByVal value As System.DateTime)
            Me._InsertDt = value
        End Set
    End Property

    <DataMember()> _
    Public Property InsertStfpID() As System.Guid
        Get
            Return Me._InsertStfpID
        End Get
        Set(ByVal value As System.Guid)
            Me._InsertStfpID = value
        End Set
    End Property

    <DataMember()> _
    Public Property LimitingComment() As String
        Get
            Return Me._LimitingComment
        End Get
        Set(ByVal value As String)
            Me._LimitingComment = value
        End Set
    End Property

    <DataMember()> _
    Public Property LimitingCriteriaChecklistDeletedList() As LimitingCriteriaChecklist()
        Get
            Return Me._LimitingCriteriaChecklistDeletedList
        End Get
        Set(ByVal value As LimitingCriteriaChecklist())
            Me._LimitingCriteriaChecklistDeletedList = value
        End Set
    End Property

    <DataMember()> _
    Public Property LimitingCriteriaChecklistList() As LimitingCriteriaChecklist()
        Get
            Return Me._LimitingCriteriaChecklistList
        End Get
        Set(ByVal value As LimitingCriteriaChecklist())
            Me._LimitingCriteriaChecklistList = value
        End Set
    End Property

    ''' <summary>
    ''' LimitingExceptionCd and SelectionExceptionCd are free strings paired with their comment
    ''' fields only by name; no code here sets one from the other.
    ''' </summary>
    <DataMember()> _
    Public Property LimitingExceptionCd() As String
        Get
            Return Me._LimitingExceptionCd
        End Get
        Set(ByVal value As String)
            Me._LimitingExceptionCd = value
        End Set
    End Property

    <DataMember()> _
    Public Property ModifyDt() As System.DateTime
        Get
            Return Me._ModifyDt
        End Get
        Set(ByVal value As System.DateTime)
            Me._ModifyDt = value
        End Set
    End Property

    <DataMember()> _
    Public Property ModifyStfpID() As System.Guid
        Get
            Return Me._ModifyStfpID
        End Get
        Set(ByVal value As System.Guid)
            Me._ModifyStfpID = value
        End Set
    End Property

    <DataMember()> _
    Public Property PriceSurveyDt() As Nullable(Of System.DateTime)
        Get
            Return Me._PriceSurveyDt
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            Me._PriceSurveyDt = value
        End Set
    End Property

    <DataMember()> _
    Public Property RecordedDt() As System.DateTime
        Get
            Return Me._RecordedDt
        End Get
        Set(ByVal value As System.DateTime)
            Me._RecordedDt = value
        End Set
    End Property

    <DataMember()> _
    Public Property SelectionComment() As String
        Get
            Return Me._SelectionComment
        End Get
        Set(ByVal value As String)
            Me._SelectionComment = value
        End Set
    End Property

    <DataMember()> _
    Public Property SelectionCriteriaChecklistDeletedList() As SelectionCriteriaChecklist()
        Get
            Return Me._SelectionCriteriaChecklistDeletedList
        End Get
        Set(ByVal value As SelectionCriteriaChecklist())
            Me._SelectionCriteriaChecklistDeletedList = value
        End Set
    End Property

    <DataMember()> _
    Public Property SelectionCriteriaChecklistList() As SelectionCriteriaChecklist()
        Get
            Return Me._SelectionCriteriaChecklistList
        End Get
        Set(ByVal value As SelectionCriteriaChecklist())
            Me._SelectionCriteriaChecklistList = value
        End Set
    End Property

    <DataMember()> _
    Public Property SelectionExceptionCd() As String
        Get
            Return Me._SelectionExceptionCd
        End Get
        Set(ByVal value As String)
            Me._SelectionExceptionCd = value
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable, so an application always carries a Guid here, Guid.Empty if never set or
    ''' absent from input.
    ''' </summary>
    <DataMember()> _
    Public Property Vend_ID() As System.Guid
        Get
            Return Me._Vend_ID
        End Get
        Set(ByVal value As System.Guid)
            Me._Vend_ID = value
        End Set
    End Property

    <DataMember()> _
    Public Property VendorIneligibleReasonDeletedList() As VendorIneligibleReason()
        Get
            Return Me._VendorIneligibleReasonDeletedList
        End Get
        Set(ByVal value As VendorIneligibleReason())
            Me._VendorIneligibleReasonDeletedList = value
        End Set
    End Property

    ''' <summary>
    ''' An element may appear in both VendorIneligibleReasonList and
    ''' VendorIneligibleReasonDeletedList, or in neither; the class keeps no rule between the two
    ''' arrays.
    ''' </summary>
    <DataMember()> _
    Public Property VendorIneligibleReasonList() As VendorIneligibleReason()
        Get
            Return Me._VendorIneligibleReasonList
        End Get
        Set(ByVal value As VendorIneligibleReason())
            Me._VendorIneligibleReasonList = value
        End Set
    End Property

End Class
