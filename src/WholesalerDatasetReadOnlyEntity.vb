' Carries WholesalerReadOnly records through data-contract serialization as a current array and a
' deleted array, with a session Guid; it has neither a Disconnected flag nor ServiceMessages.
' Every property has a public setter that just stores the value, so this class does not enforce
' the read-only naming.
Option Strict On
Imports System.ComponentModel
Imports System.Runtime.Serialization


<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContractAttribute(name:="WholesalerDatasetReadOnlyEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
  Public Class WholesalerDatasetReadOnlyEntity
  Inherits Object
  Implements IExtensibleDataObject

  Private extensionDataField As ExtensionDataObject
  Private SessionIDField As Guid
  Private WholesalerReadOnlyDeletedListField As WholesalerReadOnly()
  Private WholesalerReadOnlyListField As WholesalerReadOnly()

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
  ''' Both arrays are independent references that may be Nothing. The getters return them uncopied,
  ''' so callers share the entity's contents and can modify them.
  ''' </summary>
  <DataMemberAttribute()>  _
  Public Property WholesalerReadOnlyDeletedList As WholesalerReadOnly()
    Get
      Return Me.WholesalerReadOnlyDeletedListField
    End Get
    Set
      Me.WholesalerReadOnlyDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property WholesalerReadOnlyList As WholesalerReadOnly()
    Get
      Return Me.WholesalerReadOnlyListField
    End Get
    Set
      Me.WholesalerReadOnlyListField = value
    End Set
  End Property
End Class
