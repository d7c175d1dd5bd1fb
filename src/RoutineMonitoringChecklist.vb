' Holds one checklist entry as a WCF data contract, pairing a ChecklistCd string with a
' three-state ChecklistIn flag. It also carries the ID, InsertDt, InsertStfpID and VRM_ID that
' each routine-monitoring record here has. Each property only reads or writes its own field.
Imports TALMEBEX.Services.Base.BusinessObjects

<DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute(Name:="RoutineMonitoringChecklist", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Servic" & _
    "es.VendorManagement.BusinessObjects")> _
Public Class RoutineMonitoringChecklist
    Inherits WICBusinessObject

    Private ChecklistCdField As String

    ''' <summary>
    ''' ChecklistIn can be True, False or Nothing. In an If condition VB treats Nothing as False, so
    ''' an unanswered entry takes the same branch as False unless the code checks HasValue.
    ''' </summary>
    Private ChecklistInField As System.Nullable(Of Boolean)

    Private IDField As System.Guid

    Private InsertDtField As Date

    Private InsertStfpIDField As System.Guid

    ''' <summary>
    ''' Nothing here copies the ID of the VendorRoutineMonitoring whose arrays hold this record.
    ''' Code that builds the parent sets VRM_ID on each child itself.
    ''' </summary>
    Private VRM_IDField As System.Guid

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChecklistCd() As String
        Get
            Return Me.ChecklistCdField
        End Get
        Set(value As String)
            ' The setter keeps any string, including Nothing, and does no check against a list of
            ' codes.
            Me.ChecklistCdField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChecklistIn() As System.Nullable(Of Boolean)
        Get
            Return Me.ChecklistInField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.ChecklistInField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ID() As System.Guid
        Get
            Return Me.IDField
        End Get
        Set(value As System.Guid)
            Me.IDField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property InsertDt() As Date
        Get
            Return Me.InsertDtField
        End Get
        Set(value As Date)
            Me.InsertDtField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property InsertStfpID() As System.Guid
        Get
            Return Me.InsertStfpIDField
        End Get
        Set(value As System.Guid)
            Me.InsertStfpIDField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property VRM_ID() As System.Guid
        Get
            Return Me.VRM_IDField
        End Get
        Set(value As System.Guid)
            Me.VRM_IDField = value
        End Set
    End Property
End Class
