' Records one contact event for Vend_ID as a data contract with a fixed wire name and namespace.
Imports System.Runtime.Serialization

Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorEventLog", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorEventLog
Inherits WICBusinessObject

  <DataMember()>  _
  Public Property Comment As String

  ''' <summary>
  ''' EffectiveDt is a non-nullable DateTime, so it is always sent, and it is kept separate from the
  ''' InsertDt and ModifyDt audit stamps.
  ''' </summary>
  <DataMember()>  _
  Public Property EffectiveDt As DateTime

  <DataMember()>  _
  Public Property ID As Guid

  <DataMember()>  _
  Public Property InsertDt As DateTime

  <DataMember()>  _
  Public Property InsertStfpID As Guid

  ''' <summary>
  ''' MethodOfContactCd and SubjectCd hold codes as plain strings, and this class does no lookup or
  ''' check on them.
  ''' </summary>
  <DataMember()>  _
  Public Property MethodOfContactCd As String

  <DataMember()>  _
  Public Property ModifyDt As DateTime

  <DataMember()>  _
  Public Property ModifyStfpID As Guid

  <DataMember()>  _
  Public Property SubjectCd As String

  <DataMember()>  _
  Public Property Vend_ID As Guid

End Class
