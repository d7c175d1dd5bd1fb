' Carries one appeal entry as a behavior-free data contract with dates, codes, a comment and audit
' fields; VendorStatus holds arrays of this type.
Option Strict On

Imports System.Runtime.Serialization

''' <summary>
''' Business object for VendorStatusAppeal.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorStatusAppeal", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorStatusAppeal
    Inherits Base.BusinessObjects.WICBusinessObject

    Public Sub New()
        MyBase.New()
    End Sub

    <DataMember()> Public Property AppealDt() As Date
    <DataMember()> Public Property Comment() As String
    <DataMember()> Public Property ID() As System.Guid
    <DataMember()> Public Property InsertDt() As Date
    <DataMember()> Public Property InsertStfpID() As System.Guid
    <DataMember()> Public Property ModifyDt() As Date
    <DataMember()> Public Property ModifyStfpID() As System.Guid
    <DataMember()> Public Property OutcomeCd() As String
    <DataMember()> Public Property TypeCd() As String
    ''' <summary>
    ''' VInv_ID and VStat_ID are both nullable, so an appeal may carry either key, both or neither,
    ''' and code reading it must test HasValue before using Value.
    ''' </summary>
    <DataMember()> Public Property VInv_ID() As System.Nullable(Of System.Guid)
    <DataMember()> Public Property VStat_ID() As System.Nullable(Of System.Guid)
End Class
