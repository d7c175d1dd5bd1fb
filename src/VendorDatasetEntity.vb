' Moves Vendor records through data-contract serialization as a current array and a separate
' deleted array, together with a session Guid, a Disconnected flag and service message strings.
' Accessors only read and write backing fields. Arrays come back as the same references that were
' assigned, and they may be Nothing when never set or when absent from the XML.
Option Strict On
Imports System.ComponentModel
Imports System.Runtime.Serialization


<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContractAttribute(name:="VendorDatasetEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
  Public Class VendorDatasetEntity
  Inherits Object
  Implements IExtensibleDataObject

  Private extensionDataField As ExtensionDataObject
  Private DisconnectedField As Boolean
  Private ServiceMessagesField As String()
  Private SessionIDField As Guid
  Private VendorDeletedListField As Vendor()
  Private VendorListField As Vendor()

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

  ''' <summary>
  ''' Because no member sets an Order, the serializer writes and expects these members in ordinal
  ''' name order: Disconnected, ServiceMessages, SessionID, VendorDeletedList, VendorList. Renaming
  ''' a property can change that sequence.
  ''' </summary>
  <DataMemberAttribute()>  _
  Public Property VendorDeletedList As Vendor()
    Get
      Return Me.VendorDeletedListField
    End Get
    Set
      Me.VendorDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property VendorList As Vendor()
    Get
      Return Me.VendorListField
    End Get
    Set
      Me.VendorListField = value
    End Set
  End Property
End Class
