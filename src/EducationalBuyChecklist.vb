' Holds one checklist entry as a data contract with a fixed wire name. It has the insert audit
' pair but no modify pair, unlike the limiting and selection checklists.
Imports System.Runtime.Serialization

Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="EducationalBuyChecklist", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class EducationalBuyChecklist
Inherits WICBusinessObject

  <DataMember()>  _
  Public Property ChecklistCd As String

  ''' <summary>
  ''' Nullable, so the flag can be left unset as well as true or false.
  ''' </summary>
  <DataMember()>  _
  Public Property ChecklistIn As Boolean?

  <DataMember()>  _
  Public Property EdBuy_ID As Guid

  <DataMember()>  _
  Public Property ID As Guid

  <DataMember()>  _
  Public Property InsertDt As DateTime

  <DataMember()>  _
  Public Property InsertStfpID As Guid

End Class
