' Carries one link between a vendor and a wholesaler as a behavior-free data contract, with a
' formula flag, its own key and audit fields.
Option Strict On

Imports System.Runtime.Serialization

''' <summary>
''' Business obect for VendorWholesaler.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="VendorWholesaler", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class VendorWholesaler
    Inherits Base.BusinessObjects.WICBusinessObject

    Public Sub New()
        MyBase.New()
    End Sub

    <DataMember()> Public Property FormulaIn() As Boolean
    <DataMember()> Public Property ID() As System.Guid
    <DataMember()> Public Property InsertDt() As Date
    <DataMember()> Public Property InsertStfpID() As System.Guid
    <DataMember()> Public Property Vend_ID() As System.Guid
    ''' <summary>
    ''' Wholesaler_ID is nullable while Vend_ID is not, so a record may name a vendor with no
    ''' wholesaler, but its vendor key always serializes a value.
    ''' </summary>
    <DataMember()> Public Property Wholesaler_ID() As System.Nullable(Of System.Guid)
End Class
