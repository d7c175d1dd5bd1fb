' Carries one feedback record keyed to Vend_ID, together with its action and violation rows as
' child arrays. Each child type is paired with a second array of the same type for deleted rows,
' so the whole record travels in one message. ClosedDt is the only nullable date, so an open
' record can leave it unset.
Imports System.Runtime.Serialization

Imports TALMEBEX.Services.Base.BusinessObjects

<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorFeedback", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorFeedback
Inherits WICBusinessObject

  <DataMember()>  _
  Public Property ClosedDt As DateTime?

  <DataMember()>  _
  Public Property Comment As String

  <DataMember()>  _
  Public Property ComplaintSourceCd As String

  <DataMember()>  _
  Public Property ComplaintTypeCd As String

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

  ''' <summary>
  ''' Unlike ApplicationMilestone.TicklerIn, this is a plain Boolean, so it is always true or false
  ''' and can never be unset.
  ''' </summary>
  <DataMember()>  _
  Public Property TicklerIn As Boolean

  <DataMember()>  _
  Public Property Vend_ID As Guid

  <DataMember()>  _
  Public Property VendorFeedbackActionDeletedList As VendorFeedbackAction()

  <DataMember()>  _
  Public Property VendorFeedbackActionList As VendorFeedbackAction()

  <DataMember()>  _
  Public Property VendorFeedbackViolationDeletedList As VendorFeedbackViolation()

  <DataMember()>  _
  Public Property VendorFeedbackViolationList As VendorFeedbackViolation()

End Class
