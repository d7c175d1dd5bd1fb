' Holds one checklist entry keyed to VApp_ID as a data contract. Its members match
' SelectionCriteriaChecklist name for name, but the distinct contract name keeps the two types
' apart on the wire.
Imports System.Runtime.Serialization

Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="LimitingCriteriaChecklist", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class LimitingCriteriaChecklist
Inherits WICBusinessObject

  <DataMember()>  _
  Public Property ChecklistCd As String

  <DataMember()>  _
  Public Property ChecklistIn As Boolean?

  <DataMember()>  _
  Public Property ID As Guid

  <DataMember()>  _
  Public Property InsertDt As DateTime

  <DataMember()>  _
  Public Property InsertStfpID As Guid

  ''' <summary>
  ''' ModifyDt and ModifyStfpID are not nullable, so they always serialize a value, even for an
  ''' entry that was never modified.
  ''' </summary>
  <DataMember()>  _
  Public Property ModifyDt As DateTime

  <DataMember()>  _
  Public Property ModifyStfpID As Guid

  <DataMember()>  _
  Public Property VApp_ID As Guid

End Class
