' Carries one waiver record of eleven values as a data contract in the VendorManagement namespace,
' each property a direct read or write of its private field. The class enforces no rule among its
' values: dates, the owning Vend_ID and the audit Guids are stored exactly as assigned or
' deserialized, in any order.
Imports TALMEBEX.Services.Base.BusinessObjects
Imports System.Runtime.Serialization
Imports Microsoft.VisualBasic
Imports System

<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="FoodWaiver", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class FoodWaiver
    Inherits WICBusinessObject

    ''' <summary>
    ''' BeginDt is non-nullable while EndDt is Nullable, so a period can be open-ended with EndDt
    ''' Nothing; an EndDt earlier than BeginDt is stored as given.
    ''' </summary>
    Private _BeginDt As System.DateTime
    Private _Comment As String
    Private _EndDt As Nullable(Of System.DateTime)
    Private _ID As System.Guid
    Private _InsertDt As System.DateTime
    Private _InsertStfpID As System.Guid
    Private _ModifyDt As System.DateTime
    Private _ModifyStfpID As System.Guid
    Private _RecordedDt As System.DateTime
    Private _Vend_ID As System.Guid
    Private _WaiverType As String

    ''' <summary>
    ''' Left empty since deserialized instances bypass constructors; every field starts at its type
    ''' default, for example DateTime.MinValue for BeginDt and Guid.Empty for Vend_ID.
    ''' </summary>
    Public Sub New()

    End Sub

    <DataMember()> _
    Public Property BeginDt() As System.DateTime
        Get
            Return Me._BeginDt
        End Get
        Set(ByVal value As System.DateTime)
            Me._BeginDt = value
        End Set
    End Property

    <DataMember()> _
    Public Property Comment() As String
        Get
            Return Me._Comment
        End Get
        Set(ByVal value As String)
            Me._Comment = value
        End Set
    End Property

    <DataMember()> _
    Public Property EndDt() As Nullable(Of System.DateTime)
        Get
            Return Me._EndDt
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            Me._EndDt = value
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

    ''' <summary>
    ''' RecordedDt, InsertDt and ModifyDt are separate non-nullable DateTime values; the class keeps
    ''' them in no order relative to one another or to BeginDt.
    ''' </summary>
    <DataMember()> _
    Public Property RecordedDt() As System.DateTime
        Get
            Return Me._RecordedDt
        End Get
        Set(ByVal value As System.DateTime)
            Me._RecordedDt = value
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable Guid, unlike the Nullable Vend_ID in ScannedDocument, so a missing value shows
    ''' up as Guid.Empty, not Nothing.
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

    ''' <summary>
    ''' Free string with no check against a fixed set of codes; it may be Nothing.
    ''' </summary>
    <DataMember()> _
    Public Property WaiverType() As String
        Get
            Return Me._WaiverType
        End Get
        Set(ByVal value As String)
            Me._WaiverType = value
        End Set
    End Property

End Class
