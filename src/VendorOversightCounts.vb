Imports System.Runtime.Serialization

''' <summary>
''' How many oversight records of one code a vendor has, as GetAllVendorOversights reports them.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorOversightCounts", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorOversightCounts
    Inherits Base.BusinessObjects.WICBusinessObject

    <DataMember()> Public Property Vend_ID() As System.Guid
    <DataMember()> Public Property Code() As String
    <DataMember()> Public Property Count() As Integer
End Class
