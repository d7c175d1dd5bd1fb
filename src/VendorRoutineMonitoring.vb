''' <summary>
''' Holds one routine-monitoring record for a vendor together with four kinds of child records, and
''' each kind sits in two arrays of the same element type. One array's property name contains
''' Deleted and the other's does not. DataContractSerializer writes the scalar fields and all eight
''' arrays as one XML graph, so each child type must stay a data contract for this class to
''' serialize. The class only stores and returns the arrays: it does not copy them, check their
''' contents or relate an array to its partner.
''' </summary>
<DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute(Name:="VendorRoutineMonitoring", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Ven" & _
    "dorManagement.BusinessObjects")> _
Public Class VendorRoutineMonitoring
    Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject
    
    ''' <summary>
    ''' Comments may be Nothing. A Nothing value is written as a nil element and read back as
    ''' Nothing, which is distinct from an empty string.
    ''' </summary>
    Private CommentsField As String
    
    ''' <summary>
    ''' ComplianceIn can be True, False or Nothing. An If on a Nothing value takes the False branch,
    ''' so test HasValue when "not decided" must be handled apart.
    ''' </summary>
    Private ComplianceInField As System.Nullable(Of Boolean)
    
    Private IDField As System.Guid
    
    Private InsertDtField As System.DateTime
    
    Private InsertStfpIDField As System.Guid
    
    Private ModifyDtField As System.DateTime
    
    Private ModifyStfpIDField As System.Guid
    
    ''' <summary>
    ''' RecordedDt is kept apart from InsertDt and ModifyDt. The class never copies any of the three
    ''' into another.
    ''' </summary>
    Private RecordedDtField As System.DateTime
    
    ''' <summary>
    ''' An array left as Nothing is written as a nil element and read back as Nothing. An empty
    ''' array round-trips as an empty array, so readers must handle both cases.
    ''' </summary>
    Private RoutineMonitoringActionDeletedListField() As RoutineMonitoringAction
    
    ''' <summary>
    ''' Arrays have a fixed length. Adding a child means building a new array, for example with
    ''' List(Of T).ToArray, and assigning it through the setter.
    ''' </summary>
    Private RoutineMonitoringActionListField() As RoutineMonitoringAction
    
    Private RoutineMonitoringBuyTransactionDeletedListField() As RoutineMonitoringBuyTransaction
    
    ''' <summary>
    ''' Elements carry their own VRM_ID. Nothing here sets it to this record's ID when an array is
    ''' assigned.
    ''' </summary>
    Private RoutineMonitoringBuyTransactionListField() As RoutineMonitoringBuyTransaction
    
    Private RoutineMonitoringChecklistDeletedListField() As RoutineMonitoringChecklist
    
    Private RoutineMonitoringChecklistListField() As RoutineMonitoringChecklist
    
    Private RoutineMonitoringViolationDeletedListField() As RoutineMonitoringViolation
    
    Private RoutineMonitoringViolationListField() As RoutineMonitoringViolation
    
    Private Vend_IDField As System.Guid
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Comments() As String
        Get
            Return Me.CommentsField
        End Get
        Set
            Me.CommentsField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ComplianceIn() As System.Nullable(Of Boolean)
        Get
            Return Me.ComplianceInField
        End Get
        Set
            Me.ComplianceInField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ID() As System.Guid
        Get
            Return Me.IDField
        End Get
        Set
            Me.IDField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property InsertDt() As System.DateTime
        Get
            Return Me.InsertDtField
        End Get
        Set
            Me.InsertDtField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property InsertStfpID() As System.Guid
        Get
            Return Me.InsertStfpIDField
        End Get
        Set
            Me.InsertStfpIDField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ModifyDt() As System.DateTime
        Get
            Return Me.ModifyDtField
        End Get
        Set
            Me.ModifyDtField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ModifyStfpID() As System.Guid
        Get
            Return Me.ModifyStfpIDField
        End Get
        Set
            Me.ModifyStfpIDField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RecordedDt() As System.DateTime
        Get
            Return Me.RecordedDtField
        End Get
        Set
            Me.RecordedDtField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RoutineMonitoringActionDeletedList() As RoutineMonitoringAction()
        Get
            Return Me.RoutineMonitoringActionDeletedListField
        End Get
        Set
            Me.RoutineMonitoringActionDeletedListField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RoutineMonitoringActionList() As RoutineMonitoringAction()
        Get
            ' The getter returns the array reference itself. A caller that assigns into a slot or
            ' changes an element changes this record's contents, so copy the array first to keep a
            ' snapshot.
            Return Me.RoutineMonitoringActionListField
        End Get
        Set
            ' The setter takes the caller's array as is, so later changes the caller makes to that
            ' array show up here as well.
            Me.RoutineMonitoringActionListField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RoutineMonitoringBuyTransactionDeletedList() As RoutineMonitoringBuyTransaction()
        Get
            Return Me.RoutineMonitoringBuyTransactionDeletedListField
        End Get
        Set
            Me.RoutineMonitoringBuyTransactionDeletedListField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RoutineMonitoringBuyTransactionList() As RoutineMonitoringBuyTransaction()
        Get
            Return Me.RoutineMonitoringBuyTransactionListField
        End Get
        Set
            Me.RoutineMonitoringBuyTransactionListField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RoutineMonitoringChecklistDeletedList() As RoutineMonitoringChecklist()
        Get
            Return Me.RoutineMonitoringChecklistDeletedListField
        End Get
        Set
            Me.RoutineMonitoringChecklistDeletedListField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RoutineMonitoringChecklistList() As RoutineMonitoringChecklist()
        Get
            Return Me.RoutineMonitoringChecklistListField
        End Get
        Set
            Me.RoutineMonitoringChecklistListField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RoutineMonitoringViolationDeletedList() As RoutineMonitoringViolation()
        Get
            Return Me.RoutineMonitoringViolationDeletedListField
        End Get
        Set
            Me.RoutineMonitoringViolationDeletedListField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RoutineMonitoringViolationList() As RoutineMonitoringViolation()
        Get
            Return Me.RoutineMonitoringViolationListField
        End Get
        Set
            Me.RoutineMonitoringViolationListField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Vend_ID is a plain Guid. The child types carry a VRM_ID and no Vend_ID, so only this parent
    ''' holds the vendor link.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Vend_ID() As System.Guid
        Get
            Return Me.Vend_IDField
        End Get
        Set
            Me.Vend_IDField = value
        End Set
    End Property
End Class
