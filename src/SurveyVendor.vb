' Carries one survey vendor record as a data contract of two Guid keys, audit stamps, two optional
' dates and four optional integers. The properties only hold values, and no rule between the
' integers is enforced here.
Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="SurveyVendor", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class SurveyVendor
    Inherits WICBusinessObject

    ''' <summary>
    ''' This is Nullable, so Nothing means no date was set. InsertDt and ModifyDt differ: they
    ''' always hold a DateTime, which is DateTime.MinValue if never assigned.
    ''' </summary>
    <DataMember()> _
    Public Property Completeddt() As System.Nullable(Of System.DateTime)

    <DataMember()> _
    Public Property ContainsCVVProduct() As System.Nullable(Of Integer)

    <DataMember()> _
    Public Property ContainsNonCVVProduct() As System.Nullable(Of Integer)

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
    Public Property NonCVVProductResponses() As System.Nullable(Of Integer)

    ''' <summary>
    ''' Ordinal member order puts PS_ID before ProductResponses, since "S" (83) sorts below "r"
    ''' (114).
    ''' </summary>
    <DataMember()> _
    Public Property PS_ID() As System.Guid

    <DataMember()> _
    Public Property ProductResponses() As System.Nullable(Of Integer)

    <DataMember()> _
    Public Property ReceivedDt() As System.Nullable(Of System.DateTime)

    <DataMember()> _
    Public Property Vend_ID() As System.Guid

End Class
