' Holds one person's name parts and numeric identifiers as a data contract element, used in FI's
' live and deleted participant arrays.
Imports System.Runtime.Serialization

<System.Diagnostics.DebuggerStepThrough()>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(Name:="FIParticipantInfo", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")>
Public Class FIParticipantInfo
	Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject
	<DataMember()> Public Property FFClinicId() As Integer
    <DataMember()> Public Property FFFamilyId() As Integer
	''' <summary>
	''' FFLocalAgencyId is a Short while the other FF identifiers are Integer, so an agency value
	''' above 32767 fails on deserialization.
	''' </summary>
	<DataMember()> Public Property FFLocalAgencyId() As Short
	<DataMember()> Public Property FFMemberId() As Integer
	<DataMember()> Public Property FirstName() As String
    <DataMember()> Public Property ID() As Guid
	<DataMember()> Public Property LastName() As String
	<DataMember()> Public Property LastNameSuffix() As String
	<DataMember()> Public Property MiddleName() As String
End Class
