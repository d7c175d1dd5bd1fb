' Transfers VendorPeerGroup records through data-contract serialization as a current array and a
' deleted array, with a session Guid and a Disconnected flag. Each property is a plain field
' accessor, so no member validates, copies or reconciles data, and any array may arrive as
' Nothing.
Option Strict On
Imports System.ComponentModel
Imports System.Runtime.Serialization


''' <summary>
''' DebuggerStepThrough makes the debugger pass over these accessors when stepping in from calling
''' code.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContractAttribute(name:="VendorPeerGroupDatasetEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
  Public Class VendorPeerGroupDatasetEntity
  Inherits Object
  Implements IExtensibleDataObject

  Private extensionDataField As ExtensionDataObject
  Private DisconnectedField As Boolean
  Private SessionIDField As Guid
  ''' <summary>
  ''' Elements follow ordinal name order: Disconnected, SessionID, VendorPeerGroupDeletedList,
  ''' VendorPeerGroupList.
  ''' </summary>
  Private VendorPeerGroupDeletedListField As VendorPeerGroup()
  Private VendorPeerGroupListField As VendorPeerGroup()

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
  Public Property SessionID As Guid
    Get
      Return Me.SessionIDField
    End Get
    Set
      Me.SessionIDField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property VendorPeerGroupDeletedList As VendorPeerGroup()
    Get
      Return Me.VendorPeerGroupDeletedListField
    End Get
    Set
      Me.VendorPeerGroupDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property VendorPeerGroupList As VendorPeerGroup()
    Get
      Return Me.VendorPeerGroupListField
    End Get
    Set
      Me.VendorPeerGroupListField = value
    End Set
  End Property
End Class
