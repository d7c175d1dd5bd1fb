' Carries VendorParticipantRatio records through data-contract serialization as a current array
' and a deleted array, plus a session Guid and a Disconnected flag; it has no ServiceMessages
' member. All properties pass values straight to their fields without checks. As far as this class
' is concerned the two arrays are unrelated, and either may be Nothing.
Option Strict On
Imports System.ComponentModel
Imports System.Runtime.Serialization


<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContractAttribute(name:="VendorParticipantRatioDatasetEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
  Public Class VendorParticipantRatioDatasetEntity
  Inherits Object
  Implements IExtensibleDataObject

  Private extensionDataField As ExtensionDataObject
  Private DisconnectedField As Boolean
  Private SessionIDField As Guid
  Private VendorParticipantRatioDeletedListField As VendorParticipantRatio()
  Private VendorParticipantRatioListField As VendorParticipantRatio()

  ''' <summary>
  ''' The attributes hide this property from designers and IntelliSense because it is there for the
  ''' serializer. It holds undeclared elements read from XML and writes them back, so a round trip
  ''' keeps them.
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
  Public Property SessionID As Guid
    Get
      Return Me.SessionIDField
    End Get
    Set
      Me.SessionIDField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property VendorParticipantRatioDeletedList As VendorParticipantRatio()
    Get
      Return Me.VendorParticipantRatioDeletedListField
    End Get
    Set
      Me.VendorParticipantRatioDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property VendorParticipantRatioList As VendorParticipantRatio()
    Get
      Return Me.VendorParticipantRatioListField
    End Get
    Set
      Me.VendorParticipantRatioListField = value
    End Set
  End Property
End Class
