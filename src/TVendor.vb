' Holds a minimal vendor record as a data contract: two Guid identifiers, an Integer identifier
' and a store name, all plain properties with no logic. A Guid that is not sent arrives as
' Guid.Empty.
Imports System.Runtime.Serialization

<System.Diagnostics.DebuggerStepThrough()>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(Name:="TVendor", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")>
Public Class TVendor
	Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject

	<DataMember()> Public Property FFVendorID() As Integer
	<DataMember()> Public Property ID() As Guid
    <DataMember()> Public Property LA_ID() As Guid
    <DataMember> Public Property StoreName() As String
End Class
