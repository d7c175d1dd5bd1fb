' Describes one survey product row as a data contract. The auto-properties carry values only, and
' nothing here computes or validates them.
Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="SurveyProduct", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class SurveyProduct
    Inherits WICBusinessObject

    <DataMember()> _
    Public Property DP_ID() As System.Guid

    <DataMember()> _
    Public Property ExternalIn() As Boolean

    <DataMember()> _
    Public Property ID() As System.Guid

    <DataMember()> _
    Public Property InsertDt() As System.DateTime

    <DataMember()> _
    Public Property InsertStfpID() As System.Guid

    <DataMember()> _
    Public Property ModifyDt() As System.DateTime

    <DataMember()> _
    Public Property ModifyStfpID() As System.Guid

    ''' <summary>
    ''' This is Nullable, so Nothing (no price) stays distinct from a price of 0 on both ends.
    ''' </summary>
    <DataMember()> _
    Public Property PriceAmt() As System.Nullable(Of Decimal)

    <DataMember()> _
    Public Property SV_ID() As System.Guid

    ''' <summary>
    ''' In ordinal order this lowercase name sorts after every uppercase one, so it is serialized
    ''' last.
    ''' </summary>
    <DataMember()> _
    Public Property cvv() As System.Nullable(Of Boolean)

End Class
