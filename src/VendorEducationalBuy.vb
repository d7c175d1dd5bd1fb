' Groups one record with its checklist entries and transactions as child arrays, so a single
' message carries the record and all its rows. Each child type also has a second array of the same
' type whose name marks it for deleted rows, letting removals travel alongside current rows in one
' call.
Imports System.Runtime.Serialization

Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorEducationalBuy", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorEducationalBuy
Inherits WICBusinessObject

  <DataMember()>  _
  Public Property Comments As String

  ''' <summary>
  ''' Data members are optional on the wire, so any of these arrays may be Nothing after
  ''' deserialization if the sender left it out; check before iterating.
  ''' </summary>
  <DataMember()>  _
  Public Property EducationalBuyChecklistDeletedList As EducationalBuyChecklist()

  <DataMember()>  _
  Public Property EducationalBuyChecklistList As EducationalBuyChecklist()

  <DataMember()>  _
  Public Property EducationalBuyTransactionDeletedList As EducationalBuyTransaction()

  <DataMember()>  _
  Public Property EducationalBuyTransactionList As EducationalBuyTransaction()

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
  Public Property RecordedDt As DateTime

  <DataMember()>  _
  Public Property Vend_ID As Guid

End Class
