' Describes one transaction as a data contract with a fixed wire name and namespace. Every amount
' is a nullable decimal, so any of them may be absent when received.
Imports System.Runtime.Serialization

Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="EducationalBuyTransaction", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class EducationalBuyTransaction
Inherits WICBusinessObject

  ''' <summary>
  ''' This is the only nullable Guid key here, so this link may be missing, while EdBuy_ID must
  ''' always carry a value.
  ''' </summary>
  <DataMember()>  _
  Public Property ARFD4_ID As Guid?

  <DataMember()>  _
  Public Property CardNr As Decimal?

  <DataMember()>  _
  Public Property ClaimAmt As Decimal?

  <DataMember()>  _
  Public Property DiscountAmt As Decimal?

  <DataMember()>  _
  Public Property EdBuy_ID As Guid

  <DataMember()>  _
  Public Property ID As Guid

  <DataMember()>  _
  Public Property InsertDt As DateTime

  <DataMember()>  _
  Public Property InsertStfpID As Guid

  ''' <summary>
  ''' DateTimeOffset keeps the local time together with its offset from UTC, unlike the plain
  ''' DateTime members.
  ''' </summary>
  <DataMember()>  _
  Public Property LocalTxnDtTime As DateTimeOffset?

  <DataMember()>  _
  Public Property ManualIn As Boolean?

  <DataMember()>  _
  Public Property PaidAmt As Decimal?

  <DataMember()>  _
  Public Property TransactionAmt As Decimal?

  <DataMember()>  _
  Public Property TransactionNr As String

End Class
