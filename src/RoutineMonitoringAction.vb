' Holds one action record as a WCF data contract that DataContractSerializer turns into XML and
' back, under the contract name and namespace given below. Each of the eleven fields backs exactly
' one property, and each property only reads or writes its own field. The class therefore has no
' behavior, validation or shared state beyond the values it carries. VendorRoutineMonitoring holds
' arrays of this type, so a record can travel alone or inside that parent.
Imports TALMEBEX.Services.Base.BusinessObjects

''' <summary>
''' DebuggerStepThrough makes the debugger step over these one-line accessors instead of into them.
''' </summary>
<DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute(Name:="RoutineMonitoringAction", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Ven" & _
    "dorManagement.BusinessObjects")> _
Public Class RoutineMonitoringAction
    Inherits WICBusinessObject

    Private ActionCdField As String

    ''' <summary>
    ''' ActualEndDt is nullable while ExpectedEndDt is not, so only the actual end can be Nothing. A
    ''' missing ExpectedEndDt element leaves the Date default in place rather than Nothing.
    ''' </summary>
    Private ActualEndDtField As System.Nullable(Of Date)

    Private ExpectedEndDtField As Date

    Private IDField As System.Guid

    Private InsertDtField As Date

    Private InsertStfpIDField As System.Guid

    Private RefFSDtField As System.Nullable(Of Date)

    ''' <summary>
    ''' SASanctionsIn and TicklerIn each have three states: True, False or Nothing. VB treats
    ''' Nothing as False in an If condition, so code that must tell "unset" from False has to test
    ''' HasValue first.
    ''' </summary>
    Private SASanctionsInField As System.Nullable(Of Boolean)

    Private StartDtField As Date

    Private TicklerInField As System.Nullable(Of Boolean)

    Private VRM_IDField As System.Guid

    ''' <summary>
    ''' With no explicit Name, each DataMember uses the property name as its XML element name. With
    ''' no Order, the serializer writes members alphabetically. Renaming a property therefore
    ''' changes both its element name and its position in the XML.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ActionCd() As String
        Get
            Return Me.ActionCdField
        End Get
        Set(value As String)
            Me.ActionCdField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ActualEndDt() As System.Nullable(Of Date)
        Get
            Return Me.ActualEndDtField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.ActualEndDtField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ExpectedEndDt() As Date
        Get
            Return Me.ExpectedEndDtField
        End Get
        Set(value As Date)
            Me.ExpectedEndDtField = value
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
    Public Property RefFSDt() As System.Nullable(Of Date)
        Get
            Return Me.RefFSDtField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.RefFSDtField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SASanctionsIn() As System.Nullable(Of Boolean)
        Get
            Return Me.SASanctionsInField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.SASanctionsInField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property StartDt() As Date
        Get
            Return Me.StartDtField
        End Get
        Set(value As Date)
            Me.StartDtField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TicklerIn() As System.Nullable(Of Boolean)
        Get
            Return Me.TicklerInField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.TicklerInField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property VRM_ID() As System.Guid
        Get
            Return Me.VRM_IDField
        End Get
        Set(value As System.Guid)
            ' The setter stores whatever Guid it receives. Nothing in this class copies the parent
            ' VendorRoutineMonitoring ID into it.
            Me.VRM_IDField = value
        End Set
    End Property
End Class
