' Carries a scanned document and its metadata as a data contract in the VendorManagement
' namespace. The image bytes, file extension and description are stored as given, alongside three
' Nullable Guid links (BFam_ID, Part_Id, Vend_ID), audit fields and a scan timestamp. Every
' property is a direct pass-through, so the class relates none of these values to each other.
Imports TALMEBEX.Services.Base.BusinessObjects
Imports System.Runtime.Serialization
Imports Microsoft.VisualBasic
Imports System

<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="ScannedDocument", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class ScannedDocument
    Inherits WICBusinessObject

    Private _BFam_ID As Nullable(Of System.Guid)
    Private _Description As String
    ''' <summary>
    ''' DocumentImage holds the caller's own array: the setter stores the reference and the getter
    ''' returns it, so changing bytes through either side changes what this instance will serialize.
    ''' </summary>
    Private _DocumentImage() As Byte
    Private _FileExtension As String
    Private _ID As System.Guid
    Private _InsertDt As System.DateTime
    Private _InsertStfpID As System.Guid
    Private _ModifyDt As System.DateTime
    Private _ModifyStfpID As System.Guid
    Private _Part_Id As Nullable(Of System.Guid)
    Private _ScannedDtTm As System.DateTimeOffset
    Private _Vend_ID As Nullable(Of System.Guid)

    Public Sub New()

    End Sub

    <DataMember()> _
    Public Property BFam_ID() As Nullable(Of System.Guid)
        Get
            Return Me._BFam_ID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            Me._BFam_ID = value
        End Set
    End Property

    <DataMember()> _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            Me._Description = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer writes a Byte array as one base64 element, so the whole image travels inline
    ''' in each message, growing by about a third: a 300,000-byte scan becomes 400,000 characters.
    ''' </summary>
    <DataMember()> _
    Public Property DocumentImage() As Byte()
        Get
            Return Me._DocumentImage
        End Get
        Set(ByVal value() As Byte)
            Me._DocumentImage = value
        End Set
    End Property

    ''' <summary>
    ''' FileExtension is never checked against the bytes in DocumentImage, so the two can disagree.
    ''' </summary>
    <DataMember()> _
    Public Property FileExtension() As String
        Get
            Return Me._FileExtension
        End Get
        Set(ByVal value As String)
            Me._FileExtension = value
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
    ''' The element name is Part_Id exactly, and XML names are case-sensitive, so data sent as
    ''' Part_ID would not fill this member.
    ''' </summary>
    <DataMember()> _
    Public Property Part_Id() As Nullable(Of System.Guid)
        Get
            Return Me._Part_Id
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            Me._Part_Id = value
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable DateTimeOffset; if input lacks it, it stays DateTimeOffset.MinValue with a zero
    ''' offset.
    ''' </summary>
    <DataMember()> _
    Public Property ScannedDtTm() As System.DateTimeOffset
        Get
            Return Me._ScannedDtTm
        End Get
        Set(ByVal value As System.DateTimeOffset)
            Me._ScannedDtTm = value
        End Set
    End Property

    <DataMember()> _
    Public Property Vend_ID() As Nullable(Of System.Guid)
        Get
            Return Me._Vend_ID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            Me._Vend_ID = value
        End Set
    End Property

End Class
