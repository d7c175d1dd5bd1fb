' Transfers VendorOwner records through data-contract serialization, split into a current array
' and a deleted array, along with a session Guid, a Disconnected flag and service message strings.
' Each property simply stores or returns its field, so the class enforces no relation between the
' arrays and accepts Nothing for any of them.
Option Strict On
Imports System.ComponentModel
Imports System.Runtime.Serialization


''' <summary>
''' The serializer matches incoming XML against the contract name and namespace given here rather
''' than the class name. Altering either stops the payload from binding to this type.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContractAttribute(name:="OwnerDatasetEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
  Public Class OwnerDatasetEntity
  Inherits Object
  Implements IExtensibleDataObject

  Private extensionDataField As ExtensionDataObject
  Private DisconnectedField As Boolean
  Private ServiceMessagesField As String()
  Private SessionIDField As Guid
  ''' <summary>
  ''' The deleted and current lists are independent arrays. Nothing in this class moves an item from
  ''' one to the other or prevents the same record from appearing in both.
  ''' </summary>
  Private VendorOwnerDeletedListField As VendorOwner()
  Private VendorOwnerListField As VendorOwner()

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
  Public Property VendorOwnerDeletedList As VendorOwner()
    Get
      Return Me.VendorOwnerDeletedListField
    End Get
    Set
      Me.VendorOwnerDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property VendorOwnerList As VendorOwner()
    Get
      Return Me.VendorOwnerListField
    End Get
    Set
      Me.VendorOwnerListField = value
    End Set
  End Property
End Class
