Imports System.Runtime.Serialization

''' <summary>
''' One vendor that the VendorDateAlerts operation reports, with the code type of the alert.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorDateAlerts", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorDateAlerts
    Inherits Base.BusinessObjects.WICBusinessObject

    <DataMember()> Public Property Vend_ID() As System.Guid
    <DataMember()> Public Property CodeType() As String
End Class
