' Carries one event entry of five values as a data contract in the VendorManagement namespace,
' each public property passing straight through to its private field. Every field is either a
' String or a Nullable, so each member can be Nothing, both when never set and when absent from
' serialized input.
Imports TALMEBEX.Services.Base.BusinessObjects
Imports System.Runtime.Serialization
Imports Microsoft.VisualBasic
Imports System

<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="EventLogs", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class EventLogs
    Inherits WICBusinessObject

    Private _EventDate As Nullable(Of System.DateTime)
    Private _EventDescription As String
    Private _EventType As String
    Private _Modifier As String
    Private _VendId As Nullable(Of System.Guid)

    ''' <summary>
    ''' Empty because the DataContractSerializer skips constructors; all five members simply start
    ''' as Nothing.
    ''' </summary>
    Public Sub New()

    End Sub

    <DataMember()> _
    Public Property EventDate() As Nullable(Of System.DateTime)
        Get
            Return Me._EventDate
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            Me._EventDate = value
        End Set
    End Property

    <DataMember()> _
    Public Property EventDescription() As String
        Get
            Return Me._EventDescription
        End Get
        Set(ByVal value As String)
            Me._EventDescription = value
        End Set
    End Property

    <DataMember()> _
    Public Property EventType() As String
        Get
            Return Me._EventType
        End Get
        Set(ByVal value As String)
            Me._EventType = value
        End Set
    End Property

    <DataMember()> _
    Public Property Modifier() As String
        Get
            Return Me._Modifier
        End Get
        Set(ByVal value As String)
            Me._Modifier = value
        End Set
    End Property

    ''' <summary>
    ''' VendId is the only identifier here and is Nullable, so an entry may carry no Guid at all;
    ''' its casing differs from Vend_ID in the sibling contracts, and element names match
    ''' case-sensitively.
    ''' </summary>
    <DataMember()> _
    Public Property VendId() As Nullable(Of System.Guid)
        Get
            Return Me._VendId
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            Me._VendId = value
        End Set
    End Property

End Class
