' Has the same shape as the owner entity but is typed with VendorOwnerReadOnly records: a current
' array, a deleted array, a session Guid, a Disconnected flag and service message strings,
' exchanged through data-contract serialization. The accessors add no logic, so behavior depends
' entirely on what callers and the serializer put in the fields. Despite the naming, every
' property has a public setter, and nothing here makes the data read-only.
Option Strict On
Imports System.ComponentModel
Imports System.Runtime.Serialization


<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContractAttribute(name:="OwnerDatasetReadOnlyEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
  Public Class OwnerDatasetReadOnlyEntity
  Inherits Object
  Implements IExtensibleDataObject

  Private extensionDataField As ExtensionDataObject
  Private DisconnectedField As Boolean
  ''' <summary>
  ''' Members with no Order are written and expected in ordinal name order, so ServiceMessages
  ''' precedes SessionID because r sorts before s. The full sequence is Disconnected,
  ''' ServiceMessages, SessionID, VendorOwnerReadOnlyDeletedList, VendorOwnerReadOnlyList.
  ''' </summary>
  Private ServiceMessagesField As String()
  Private SessionIDField As Guid
  Private VendorOwnerReadOnlyDeletedListField As VendorOwnerReadOnly()
  Private VendorOwnerReadOnlyListField As VendorOwnerReadOnly()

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

  <DataMemberAttribute()>  _
  Public Property VendorOwnerReadOnlyDeletedList As VendorOwnerReadOnly()
    Get
      Return Me.VendorOwnerReadOnlyDeletedListField
    End Get
    Set
      Me.VendorOwnerReadOnlyDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property VendorOwnerReadOnlyList As VendorOwnerReadOnly()
    Get
      Return Me.VendorOwnerReadOnlyListField
    End Get
    Set
      Me.VendorOwnerReadOnlyListField = value
    End Set
  End Property
End Class
