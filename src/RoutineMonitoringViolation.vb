' Holds one violation record as a WCF data contract serialized by DataContractSerializer, with
' each property only reading or writing its own field. Beyond the shared ID, insert stamp and
' VRM_ID, it keeps a second Guid (VVio_ID), a violation date, free-text Details, a Short point
' count and an optional end date for those points.
Imports TALMEBEX.Services.Base.BusinessObjects

<DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute(Name:="RoutineMonitoringViolation", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Servic" & _
    "es.VendorManagement.BusinessObjects")> _
Public Class RoutineMonitoringViolation
    Inherits WICBusinessObject

    Private DetailsField As String

    Private IDField As System.Guid

    Private InsertDtField As Date

    Private InsertStfpIDField As System.Guid

    ''' <summary>
    ''' PtsEndDt is nullable while ViolationDt is not, so only the points end date may be left as
    ''' Nothing. Comparing a Nothing PtsEndDt with a Date in VB yields Nothing, which an If treats
    ''' as False.
    ''' </summary>
    Private PtsEndDtField As System.Nullable(Of Date)

    ''' <summary>
    ''' SanctionPts is a Short, limited to -32768 through 32767. Converting 40000 to it throws
    ''' OverflowException, and XML carrying such a value fails to deserialize. Negative values are
    ''' accepted as they stand.
    ''' </summary>
    Private SanctionPtsField As Short

    Private VRM_IDField As System.Guid

    ''' <summary>
    ''' VVio_ID and VRM_ID are two independent Guids. The class sets neither from the other nor from
    ''' ID.
    ''' </summary>
    Private VVio_IDField As System.Guid

    Private ViolationDtField As Date

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Details() As String
        Get
            Return Me.DetailsField
        End Get
        Set(value As String)
            ' Details accepts any string, including Nothing. A Nothing value is written as a nil
            ' element.
            Me.DetailsField = value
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
    Public Property PtsEndDt() As System.Nullable(Of Date)
        Get
            Return Me.PtsEndDtField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.PtsEndDtField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SanctionPts() As Short
        Get
            Return Me.SanctionPtsField
        End Get
        Set(value As Short)
            Me.SanctionPtsField = value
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

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property VVio_ID() As System.Guid
        Get
            Return Me.VVio_IDField
        End Get
        Set(value As System.Guid)
            Me.VVio_IDField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ViolationDt() As Date
        Get
            Return Me.ViolationDtField
        End Get
        Set(value As Date)
            Me.ViolationDtField = value
        End Set
    End Property
End Class
