' Carries one survey result row as a data contract of audit stamps, Guid keys and optional price
' and deviation values, two of which have Override counterparts. Every such value is Nullable, and
' the class only stores what the peer sends.
Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="SurveyResultsDetail", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class SurveyResultsDetail
    Inherits WICBusinessObject

    <DataMember()> _
    Public Property AvgPriceAmt() As System.Nullable(Of Decimal)

    <DataMember()> _
    Public Property CPG_ID() As System.Nullable(Of System.Guid)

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

    <DataMember()> _
    Public Property OLDCPG_ID() As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' This is stored beside AvgPriceAmt rather than replacing it, and nothing in this class
    ''' chooses which of the two is used.
    ''' </summary>
    <DataMember()> _
    Public Property OverridePriceAmt() As System.Nullable(Of Decimal)

    <DataMember()> _
    Public Property OverrideStandardDeviation() As System.Nullable(Of Decimal)

    <DataMember()> _
    Public Property SR_ID() As System.Guid

    ''' <summary>
    ''' This is a Short, so values above 32767 or below -32768 cannot be carried.
    ''' </summary>
    <DataMember()> _
    Public Property Sample() As System.Nullable(Of Short)

    <DataMember()> _
    Public Property StandardDeviation() As System.Nullable(Of Decimal)

End Class
