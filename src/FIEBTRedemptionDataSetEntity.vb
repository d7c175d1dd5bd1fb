' Holds FiRedemption records for a data-contract serializer exchange, in a current array and a
' separate deleted array, along with a session Guid, a Disconnected flag and service message
' strings. Every property only reads or writes its backing field, so no member validates input,
' copies arrays or keeps the two arrays consistent. Members missing from incoming XML keep their
' defaults: Nothing for arrays and False for Disconnected. The serializer creates the object
' without running a constructor, so no initializer could fill them in.
Option Strict On
Imports System.ComponentModel
Imports System.Runtime.Serialization


<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContractAttribute(name:="FIEBTRedemptionDataSetEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
  Public Class FIEBTRedemptionDataSetEntity
  Inherits Object
  Implements IExtensibleDataObject

  Private extensionDataField As ExtensionDataObject
  Private DisconnectedField As Boolean
  Private FiRedemptionDeletedListField As FiRedemption()
  Private FiRedemptionListField As FiRedemption()
  Private ServiceMessagesField As String()
  Private SessionIDField As Guid

  ''' <summary>
  ''' Elements that this contract does not declare land here during deserialization and are emitted
  ''' again when the same instance is serialized. Passing the object back therefore keeps data that
  ''' has no property here.
  ''' </summary>
  <Browsable(False), EditorBrowsableAttribute(EditorBrowsableState.Never)>  _
  Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
    Get
      Return Me.extensionDataField
    End Get
    Set
      Me.extensionDataField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property Disconnected As Boolean
    Get
      Return Me.DisconnectedField
    End Get
    Set
      Me.DisconnectedField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property FiRedemptionDeletedList As FiRedemption()
    Get
      Return Me.FiRedemptionDeletedListField
    End Get
    Set
      Me.FiRedemptionDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property FiRedemptionList As FiRedemption()
    Get
      Return Me.FiRedemptionListField
    End Get
    Set
      Me.FiRedemptionListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property ServiceMessages As String()
    Get
      Return Me.ServiceMessagesField
    End Get
    Set
      Me.ServiceMessagesField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property SessionID As Guid
    Get
      Return Me.SessionIDField
    End Get
    Set
      Me.SessionIDField = value
    End Set
  End Property
End Class
