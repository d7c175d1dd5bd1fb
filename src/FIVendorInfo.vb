' Holds one store's name, address, phone and optional identifiers as a data contract element, used
' in FI's live and deleted vendor arrays. Members are serialized in ordinal order of their names.
Imports System.Runtime.Serialization

<System.Diagnostics.DebuggerStepThrough()>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(Name:="FIVendorInfo", Namespace:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")>
Public Class FIVendorInfo
	Inherits TALMEBEX.Services.Base.BusinessObjects.WICBusinessObject
#Region "Data Members"
	<DataMember()> Public Property City() As String
	<DataMember()> Public Property CountyNm() As String
	''' <summary>
	''' FFVendorId, Vend_ID and VendorAchIn are nullable, so a record can travel without them.
	''' TVendor declares FFVendorID as a plain Integer, so copying from here into TVendor needs a
	''' Nothing check.
	''' </summary>
	<DataMember()> Public Property FFVendorId() As Nullable(Of Integer)
	<DataMember()> Public Property Location() As String
    <DataMember()> Public Property PhoneNumber() As String
    <DataMember()> Public Property PoBox() As String
	<DataMember()> Public Property State() As String
	<DataMember()> Public Property StoreName() As String
	<DataMember()> Public Property StreetAddrLine1() As String
	<DataMember()> Public Property StreetAddrLine2() As String
	<DataMember()> Public Property Suite() As String
	<DataMember()> Public Property Vend_ID() As Nullable(Of Guid)
	<DataMember()> Public Property VendorAchIn() As Nullable(Of Boolean)
	<DataMember()> Public Property ZipCode() As String
	<DataMember()> Public Property ZipPlus4() As String
#End Region
	
End Class
