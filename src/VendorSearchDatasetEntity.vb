' Carries SearchVendorDataset records through data-contract serialization as a current array and a
' deleted array, with a session Guid and a Disconnected flag but no ServiceMessages. The
' properties are bare field accessors, so any array may be Nothing after deserialization. Nothing
' here keeps the two arrays distinct.
Option Strict On
Imports System.ComponentModel
Imports System.Runtime.Serialization


<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContractAttribute(name:="VendorSearchDatasetEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
  Public Class VendorSearchDatasetEntity
  Inherits Object
  Implements IExtensibleDataObject

  Private extensionDataField As ExtensionDataObject
  Private DisconnectedField As Boolean
  ''' <summary>
  ''' Ordinal ordering places the SearchVendorDataset arrays before SessionID because a precedes s
  ''' at the third character. The sequence is Disconnected, SearchVendorDatasetDeletedList,
  ''' SearchVendorDatasetList, SessionID.
  ''' </summary>
  Private SearchVendorDatasetDeletedListField As SearchVendorDataset()
  Private SearchVendorDatasetListField As SearchVendorDataset()
  Private SessionIDField As Guid

  ''' <summary>
  ''' Keeps undeclared elements across a read-then-write cycle of the same instance.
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
  Public Property SearchVendorDatasetDeletedList As SearchVendorDataset()
    Get
      Return Me.SearchVendorDatasetDeletedListField
    End Get
    Set
      Me.SearchVendorDatasetDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property SearchVendorDatasetList As SearchVendorDataset()
    Get
      Return Me.SearchVendorDatasetListField
    End Get
    Set
      Me.SearchVendorDatasetListField = value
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
