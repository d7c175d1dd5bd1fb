' Holds one reason-code entry tied to VApp_ID as a data contract with a fixed wire name. Like the
' limiting and selection checklists, it carries both the insert and the modify audit pairs.
Imports System.Runtime.Serialization

Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorIneligibleReason", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorIneligibleReason
Inherits WICBusinessObject

  ''' <summary>
  ''' Nullable Boolean, so three states reach the receiver: true, false and unset.
  ''' </summary>
  <DataMember()>  _
  Public Property ChecklistIn As Boolean?

  <DataMember()>  _
  Public Property ID As Guid

  ''' <summary>
  ''' The reason code is a plain string with no lookup or validation in this class.
  ''' </summary>
  <DataMember()>  _
  Public Property IneligibleReasonCd As String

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
