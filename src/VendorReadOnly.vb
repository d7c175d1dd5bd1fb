Imports System.Runtime.Serialization

''' <summary>
''' Read-only view of a vendor, as GetAllVendorReadOnly answers it. GetVendorIsValid compares
''' FFVendorID and answers StoreName.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorReadOnly", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorReadOnly
    Inherits Base.BusinessObjects.WICBusinessObject

    <DataMember()> Public Property FFVendorID() As Integer
    <DataMember()> Public Property StoreName() As String
End Class
