' Carries one survey list over a DataContractSerializer boundary: a name, audit stamps, a flag and
' two SurveyListDetail arrays. The properties only hold values and run no logic.
Imports System.Runtime.Serialization
Imports TALMEBEX.Services.Base.BusinessObjects

<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 DataContract(Name:="SurveyList", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class SurveyList
    Inherits WICBusinessObject

    <DataMember()> _
    Public Property HasMultiplesIn() As Boolean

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
    Public Property Name() As String

    ''' <summary>
    ''' This array is separate from SurveyListDetailList. Either one may deserialize as Nothing when
    ''' its element is missing from the message, so check it before looping.
    ''' </summary>
    <DataMember()> _
    Public Property SurveyListDetailDeletedList() As SurveyListDetail()

    <DataMember()> _
    Public Property SurveyListDetailList() As SurveyListDetail()

End Class
