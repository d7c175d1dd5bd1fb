' Carries one termination reason entry as a behavior-free data contract; VendorStatus holds arrays
' of this type.
Option Strict On

Imports System.Runtime.Serialization

''' <summary>
''' Business obect for VendorTermination.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorTermination", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorTermination
    Inherits Base.BusinessObjects.WICBusinessObject

    Public Sub New()
        MyBase.New()
    End Sub

    <DataMember()> Public Property ID() As System.Guid
    <DataMember()> Public Property InsertDt() As Date
    <DataMember()> Public Property InsertStfpID() As System.Guid
    <DataMember()> Public Property TermReasonCd() As String
    ''' <summary>
    ''' Unlike the nullable VStat_ID on VendorStatusAppeal, this one is a plain Guid and so always
    ''' holds a value, even when never set.
    ''' </summary>
    <DataMember()> Public Property VStat_ID() As System.Guid
End Class
