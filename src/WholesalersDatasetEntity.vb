' Exchanges Wholesaler records through data-contract serialization as a current array and a
' separate deleted array, together with a session Guid. Accessors simply read and write fields
' with no checks. An array missing from incoming XML stays Nothing, and the class never reconciles
' the two lists.
Option Strict On
Imports System.ComponentModel
Imports System.Runtime.Serialization


''' <summary>
''' The serializer matches this type by the contract name and namespace given here. Those strings,
''' not the class name, must stay aligned with the other side.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContractAttribute(name:="WholesalersDatasetEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
  Public Class WholesalersDatasetEntity
  Inherits Object
  Implements IExtensibleDataObject

  Private extensionDataField As ExtensionDataObject
  Private SessionIDField As Guid
  Private WholesalerDeletedListField As Wholesaler()
  Private WholesalerListField As Wholesaler()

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

  <DataMemberAttribute()>  _
  Public Property WholesalerDeletedList As Wholesaler()
    Get
      Return Me.WholesalerDeletedListField
    End Get
    Set
      Me.WholesalerDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property WholesalerList As Wholesaler()
    Get
      Return Me.WholesalerListField
    End Get
    Set
      Me.WholesalerListField = value
    End Set
  End Property
End Class
