Imports System.Runtime.Serialization

''' <summary>
''' One vendor whose status the VendorStatusAlerts operation reports, with that status code.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorStatusAlerts", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorStatusAlerts
    Inherits Base.BusinessObjects.WICBusinessObject

    <DataMember()> Public Property Vend_ID() As System.Guid
    <DataMember()> Public Property VendorStatusCd() As String
End Class
