' Carries TVendor and Training records through data-contract serialization, each as a current
' array and a deleted array, plus a session Guid. The properties are direct field accessors with
' no checks. An array may be Nothing after deserialization when its element was absent. Getters
' return the stored array reference rather than a copy. There is no Disconnected flag or
' ServiceMessages member.
Option Strict On
Imports System.ComponentModel
Imports System.Runtime.Serialization


<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContractAttribute(name:="GroupTrainingDatasetEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
  Public Class GroupTrainingDatasetEntity
  Inherits Object
  Implements IExtensibleDataObject

  Private extensionDataField As ExtensionDataObject
  Private SessionIDField As Guid
  Private TVendorDeletedListField As TVendor()
  Private TVendorListField As TVendor()
  Private TrainingDeletedListField As Training()
  Private TrainingListField As Training()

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
  Public Property SessionID As Guid
    Get
      Return Me.SessionIDField
    End Get
    Set
      Me.SessionIDField = value
    End Set
  End Property

  ''' <summary>
  ''' No member sets an Order, so members are serialized in ordinal name order: SessionID,
  ''' TVendorDeletedList, TVendorList, TrainingDeletedList, TrainingList. TVendor comes before
  ''' Training because uppercase V sorts before lowercase r. Renaming a property moves it in the
  ''' expected element sequence.
  ''' </summary>
  <DataMemberAttribute()>  _
  Public Property TVendorDeletedList As TVendor()
    Get
      Return Me.TVendorDeletedListField
    End Get
    Set
      Me.TVendorDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property TVendorList As TVendor()
    Get
      Return Me.TVendorListField
    End Get
    Set
      Me.TVendorListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property TrainingDeletedList As Training()
    Get
      Return Me.TrainingDeletedListField
    End Get
    Set
      Me.TrainingDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property TrainingList As Training()
    Get
      Return Me.TrainingListField
    End Get
    Set
      Me.TrainingListField = value
    End Set
  End Property
End Class
