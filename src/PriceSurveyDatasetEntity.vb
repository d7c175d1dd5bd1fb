' Bundles every record set for a price survey exchange into one data-contract object:
' ContainerPeerGroup, ContainerPeerGroupReadOnly, DetailProductPGReadOnly, DetailProducts,
' PeerGroupVendor, PriceSurvey, SurveyList and SurveyProduct. Each set is held as a current array
' and a separate deleted array, alongside a session Guid, a Disconnected flag and service message
' strings. That makes eight array pairs and nineteen data members in all. Each one is a bare field
' accessor with no validation or cross-checking between arrays. Any array absent from incoming XML
' stays Nothing, so callers must test each one before iterating.
Option Strict On
Imports System.ComponentModel
Imports System.Runtime.Serialization


''' <summary>
''' The serializer binds XML by the contract name and namespace stated here, not by the class name.
''' Changing either breaks interchange with the peer that uses this contract.
''' </summary>
<DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 DataContractAttribute(name:="PriceSurveyDatasetEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
  Public Class PriceSurveyDatasetEntity
  Inherits Object
  Implements IExtensibleDataObject

  Private extensionDataField As ExtensionDataObject
  ''' <summary>
  ''' The fields are declared in the same ordinal name order the serializer uses for members without
  ''' an Order, so the declarations line up with the wire layout.
  ''' </summary>
  Private ContainerPeerGroupDeletedListField As ContainerPeerGroup()
  Private ContainerPeerGroupListField As ContainerPeerGroup()
  Private ContainerPeerGroupReadOnlyDeletedListField As ContainerPeerGroupReadOnly()
  Private ContainerPeerGroupReadOnlyListField As ContainerPeerGroupReadOnly()
  ''' <summary>
  ''' DetailProductPGReadOnly sorts before DetailProducts because uppercase P has a lower code than
  ''' lowercase s. Both come before Disconnected because e precedes i.
  ''' </summary>
  Private DetailProductPGReadOnlyDeletedListField As DetailProductPGReadOnly()
  Private DetailProductPGReadOnlyListField As DetailProductPGReadOnly()
  Private DetailProductsDeletedListField As DetailProducts()
  Private DetailProductsListField As DetailProducts()
  Private DisconnectedField As Boolean
  Private PeerGroupVendorDeletedListField As PeerGroupVendor()
  Private PeerGroupVendorListField As PeerGroupVendor()
  Private PriceSurveyDeletedListField As PriceSurvey()
  Private PriceSurveyListField As PriceSurvey()
  Private ServiceMessagesField As String()
  Private SessionIDField As Guid
  Private SurveyListDeletedListField As SurveyList()
  Private SurveyListListField As SurveyList()
  Private SurveyProductDeletedListField As SurveyProduct()
  Private SurveyProductListField As SurveyProduct()

  ''' <summary>
  ''' Elements the contract does not declare are captured here when reading and written back when
  ''' the same instance is serialized again. Relaying the object therefore keeps data this class
  ''' cannot see.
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
  Public Property ContainerPeerGroupDeletedList As ContainerPeerGroup()
    Get
      Return Me.ContainerPeerGroupDeletedListField
    End Get
    Set
      Me.ContainerPeerGroupDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property ContainerPeerGroupList As ContainerPeerGroup()
    Get
      Return Me.ContainerPeerGroupListField
    End Get
    Set
      Me.ContainerPeerGroupListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property ContainerPeerGroupReadOnlyDeletedList As ContainerPeerGroupReadOnly()
    Get
      Return Me.ContainerPeerGroupReadOnlyDeletedListField
    End Get
    Set
      Me.ContainerPeerGroupReadOnlyDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property ContainerPeerGroupReadOnlyList As ContainerPeerGroupReadOnly()
    Get
      Return Me.ContainerPeerGroupReadOnlyListField
    End Get
    Set
      Me.ContainerPeerGroupReadOnlyListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property DetailProductPGReadOnlyDeletedList As DetailProductPGReadOnly()
    Get
      Return Me.DetailProductPGReadOnlyDeletedListField
    End Get
    Set
      Me.DetailProductPGReadOnlyDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property DetailProductPGReadOnlyList As DetailProductPGReadOnly()
    Get
      Return Me.DetailProductPGReadOnlyListField
    End Get
    Set
      Me.DetailProductPGReadOnlyListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property DetailProductsDeletedList As DetailProducts()
    Get
      Return Me.DetailProductsDeletedListField
    End Get
    Set
      Me.DetailProductsDeletedListField = value
    End Set
  End Property

  ''' <summary>
  ''' The getter hands out the stored array itself, so changing an element through
  ''' DetailProductsList changes what the entity will serialize. To replace the contents without
  ''' touching a shared array, assign a new array.
  ''' </summary>
  <DataMemberAttribute()>  _
  Public Property DetailProductsList As DetailProducts()
    Get
      Return Me.DetailProductsListField
    End Get
    Set
      Me.DetailProductsListField = value
    End Set
  End Property

  ''' <summary>
  ''' Disconnected is only stored and transmitted; nothing in this class reads it to change
  ''' behavior. It reads False until it is set or deserialized.
  ''' </summary>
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
  Public Property PeerGroupVendorDeletedList As PeerGroupVendor()
    Get
      Return Me.PeerGroupVendorDeletedListField
    End Get
    Set
      Me.PeerGroupVendorDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property PeerGroupVendorList As PeerGroupVendor()
    Get
      Return Me.PeerGroupVendorListField
    End Get
    Set
      Me.PeerGroupVendorListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property PriceSurveyDeletedList As PriceSurvey()
    Get
      Return Me.PriceSurveyDeletedListField
    End Get
    Set
      Me.PriceSurveyDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property PriceSurveyList As PriceSurvey()
    Get
      Return Me.PriceSurveyListField
    End Get
    Set
      Me.PriceSurveyListField = value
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

  ''' <summary>
  ''' SessionID is a value-type Guid, so unlike the array members it can never be Nothing.
  ''' </summary>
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
  Public Property SurveyListDeletedList As SurveyList()
    Get
      Return Me.SurveyListDeletedListField
    End Get
    Set
      Me.SurveyListDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property SurveyListList As SurveyList()
    Get
      Return Me.SurveyListListField
    End Get
    Set
      Me.SurveyListListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property SurveyProductDeletedList As SurveyProduct()
    Get
      Return Me.SurveyProductDeletedListField
    End Get
    Set
      Me.SurveyProductDeletedListField = value
    End Set
  End Property

  <DataMemberAttribute()>  _
  Public Property SurveyProductList As SurveyProduct()
    Get
      Return Me.SurveyProductListField
    End Get
    Set
      Me.SurveyProductListField = value
    End Set
  End Property
End Class
