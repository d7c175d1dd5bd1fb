' Holds one content code for a training record, with insert audit fields, as a data contract
' element. Its Guid members, including VT_ID, arrive as Guid.Empty when the sender omits them.
Imports System.Runtime.Serialization

<System.Diagnostics.DebuggerStepThrough()>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(Name:="TrainingContent", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")>
Public Class TrainingContent
	Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject
	<DataMember()> Public Property ContentCd() As String
	<DataMember()> Public Property ID() As Guid
	<DataMember()> Public Property InsertDt() As Date
	<DataMember()> Public Property InsertStfpID() As Guid
    <DataMember()> Public Property VT_ID() As Guid
End Class
