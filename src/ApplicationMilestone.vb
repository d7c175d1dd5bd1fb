' Carries one milestone record as a WCF data contract. The attribute fixes its wire name and
' namespace, so renaming the class leaves the contract unchanged. Members have no Order, so the
' serializer writes them alphabetically, which matches the order they are listed in here.
Imports System.Runtime.Serialization

Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="ApplicationMilestone", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class ApplicationMilestone
Inherits WICBusinessObject

  ''' <summary>
  ''' ActualDt and DueDt are nullable, so an unset date travels as nil rather than as a default date
  ''' value.
  ''' </summary>
  <DataMember()>  _
  Public Property ActualDt As DateTime?

  <DataMember()>  _
  Public Property DueDt As DateTime?

  <DataMember()>  _
  Public Property ID As Guid

  <DataMember()>  _
  Public Property InsertDt As DateTime

  <DataMember()>  _
  Public Property InsertStfpID As Guid

  <DataMember()>  _
  Public Property MilestoneCd As String

  <DataMember()>  _
  Public Property ModifyDt As DateTime

  <DataMember()>  _
  Public Property ModifyStfpID As Guid

  <DataMember()>  _
  Public Property TicklerIn As Boolean?

  <DataMember()>  _
  Public Property VApp_ID As Guid

End Class
