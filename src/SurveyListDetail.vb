' Holds one detail row as a plain data contract. Each auto-property is serialized under its own
' name, so renaming one changes the message shape.
Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="SurveyListDetail", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class SurveyListDetail
    Inherits WICBusinessObject

    <DataMember()> _
    Public Property DP_ID() As System.Guid

    <DataMember()> _
    Public Property ID() As System.Guid

    <DataMember()> _
    Public Property InsertDt() As System.DateTime

    <DataMember()> _
    Public Property InsertStfpID() As System.Guid

    <DataMember()> _
    Public Property ModifyDt() As System.DateTime

    <DataMember()> _
    Public Property ModifyStfpID() As System.Guid

    ''' <summary>
    ''' No Order is set, so members go on the wire in ordinal name order, which puts SL_ID after
    ''' ModifyStfpID.
    ''' </summary>
    <DataMember()> _
    Public Property SL_ID() As System.Guid

End Class
