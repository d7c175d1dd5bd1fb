Imports System.Runtime.Serialization

''' <summary>
''' Envelope that VendorStatusAlerts, VendorDateAlerts and GetAllVendorOversights answer, with the
''' session, message and disconnected members of the other envelopes and one list of each alert
''' type.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorOversightEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorOversightEntity
    Implements IExtensibleDataObject

    Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
    <DataMember()> Public Property Disconnected() As Boolean
    <DataMember()> Public Property ServiceMessages() As String()
    <DataMember()> Public Property SessionID() As System.Guid
    <DataMember()> Public Property VendorStatusAlertsList() As VendorStatusAlerts()
    <DataMember()> Public Property VendorDateAlertsList() As VendorDateAlerts()
    <DataMember()> Public Property VendorOversightCountsList() As VendorOversightCounts()
End Class
