' Carries one training content entry as a data contract with no behavior, holding a code, its own
' key, audit fields and a VT_ID key; VendorTraining holds arrays of this type.
Option Strict On

Imports System.Runtime.Serialization

''' <summary>
''' Business object for VTrainingContent.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VTrainingContent", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VTrainingContent
    Inherits Base.BusinessObjects.WICBusinessObject

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The member name on the wire comes from the property name, so renaming a property breaks
    ''' callers that still send the old name.
    ''' </summary>
    <DataMember()> Public Property ContentCd() As String
    <DataMember()> Public Property ID() As System.Guid
    <DataMember()> Public Property InsertDt() As Date
    <DataMember()> Public Property InsertStfpID() As System.Guid
    <DataMember()> Public Property VT_ID() As System.Guid
End Class
