' Exchanges RSRVendor records through data-contract serialization as a current array and a
' separate deleted array, alongside a session Guid, a Disconnected flag and service message
' strings. Properties only store and return their fields, so the class itself enforces no rules.
' An array whose element is missing from incoming XML stays Nothing, because no constructor runs
' during deserialization.
Option Strict On
Imports System.ComponentModel
Imports System.Runtime.Serialization


<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContractAttribute(name:="VendorRSRDatasetEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
  Public Class VendorRSRDatasetEntity
  Inherits Object
  Implements IExtensibleDataObject

  Private extensionDataField As ExtensionDataObject
  Private DisconnectedField As Boolean
  ''' <summary>
  ''' In the ordinal order the serializer applies, uppercase R sorts before S. Both RSRVendor arrays
  ''' are therefore written between Disconnected and ServiceMessages.
  ''' </summary>
  Private RSRVendorDeletedListField As RSRVendor()
  Private RSRVendorListField As RSRVendor()
  Private ServiceMessagesField As String()
  Private SessionIDField As Guid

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
  Public Property RSRVendorDeletedList As RSRVendor()
    Get
      Return Me.RSRVendorDeletedListField
    End Get
    Set
      Me.RSRVendorDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property RSRVendorList As RSRVendor()
    Get
      ' The getter returns the stored array reference, so an element change made by one caller is
      ' seen by every holder of this entity.
      Return Me.RSRVendorListField
    End Get
    Set
      Me.RSRVendorListField = value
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
