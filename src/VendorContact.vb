' Carries one contact record keyed to Vend_ID as a data contract. Names, title, email, and the
' phone and fax parts are all plain strings with no format checks in this class, so any text or
' Nothing passes through.
Imports System.Runtime.Serialization

Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorContact", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorContact
Inherits WICBusinessObject

  <DataMember()>  _
  Public Property AddressTypeCd As String

  ''' <summary>
  ''' The area code and the number travel as separate strings, so a full fax or phone number exists
  ''' only where some caller joins them.
  ''' </summary>
  <DataMember()>  _
  Public Property BusFaxAreaCd As String

  <DataMember()>  _
  Public Property BusFaxNr As String

  <DataMember()>  _
  Public Property BusPhoneAreaCd As String

  <DataMember()>  _
  Public Property BusPhoneNr As String

  <DataMember()>  _
  Public Property ContactTitle As String

  <DataMember()>  _
  Public Property ContactTypeCd As String

  <DataMember()>  _
  Public Property EmailAddress As String

  <DataMember()>  _
  Public Property FirstName As String

  <DataMember()>  _
  Public Property ID As Guid

  <DataMember()>  _
  Public Property InsertDt As DateTime

  <DataMember()>  _
  Public Property InsertStfpID As Guid

  <DataMember()>  _
  Public Property LastName As String

  <DataMember()>  _
  Public Property ModifyDt As DateTime

  <DataMember()>  _
  Public Property ModifyStfpID As Guid

  <DataMember()>  _
  Public Property Vend_ID As Guid

End Class
