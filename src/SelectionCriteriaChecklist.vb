' Holds one checklist entry keyed to VApp_ID as a data contract with the same members as
' LimitingCriteriaChecklist. The two classes share no code, so changing a member here changes only
' this contract.
Imports System.Runtime.Serialization

Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="SelectionCriteriaChecklist", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class SelectionCriteriaChecklist
Inherits WICBusinessObject

  <DataMember()>  _
  Public Property ChecklistCd As String

  ''' <summary>
  ''' Nullable, so a receiver must handle an unset flag as well as true and false.
  ''' </summary>
  <DataMember()>  _
  Public Property ChecklistIn As Boolean?

  <DataMember()>  _
  Public Property ID As Guid

  <DataMember()>  _
  Public Property InsertDt As DateTime

  <DataMember()>  _
  Public Property InsertStfpID As Guid

  <DataMember()>  _
  Public Property ModifyDt As DateTime

  <DataMember()>  _
  Public Property ModifyStfpID As Guid

  <DataMember()>  _
  Public Property VApp_ID As Guid

End Class
