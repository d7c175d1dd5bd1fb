' Carries one violation summary row as a behavior-free data contract. Unlike the other records, it
' has no own ID or audit fields, and every member is either a String or a Nullable, so any of them
' may arrive empty.
Option Strict On

Imports System.Runtime.Serialization

''' <summary>
''' Business obect for VendorViolationSummary.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorViolationSummary", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorViolationSummary
    Inherits Base.BusinessObjects.WICBusinessObject

    Public Sub New()
        MyBase.New()
    End Sub

    <DataMember()> Public Property Origin() As String
    <DataMember()> Public Property VendID() As System.Nullable(Of System.Guid)
    <DataMember()> Public Property ViolationDate() As System.Nullable(Of Date)
    ''' <summary>
    ''' Points are held in a Nullable Short, so a missing value stays distinct from zero points.
    ''' </summary>
    <DataMember()> Public Property ViolationPoint() As System.Nullable(Of Short)
    <DataMember()> Public Property ViolationType() As String
End Class
