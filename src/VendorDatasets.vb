
''' <summary>
''' Defines four wrapper contracts that each move a batch of records across the service boundary:
''' chains, FI items, read-only chains and read-only vendors. Each pairs a current list with a
''' deleted list, so the receiver can tell rows to keep from rows to remove in one message. Each
''' also carries a session ID, a disconnected flag and service messages. Unlike the single-record
''' classes, these inherit straight from Object and implement IExtensibleDataObject. Members sent by
''' a newer peer that this contract does not know are parked in ExtensionData and written back out
''' on reserialization. Properties hold references only; arrays are neither copied nor checked for
''' Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="ChainsDatasetEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")>  _
Public Class ChainsDatasetEntity
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject
    
    ''' <summary>
    ''' Filled by the serializer with any unrecognized incoming members. It is not a data member
    ''' itself; the serializer reaches it through the interface.
    ''' </summary>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' A value-type flag, so it is always serialized, and an unset instance reports False.
    ''' </summary>
    Private DisconnectedField As Boolean
    
    ''' <summary>
    ''' An array of free-text messages. It may arrive as Nothing when the sender omitted it, so
    ''' readers must test it before indexing.
    ''' </summary>
    Private ServiceMessagesField() As String
    
    Private SessionIDField As System.Guid
    
    ''' <summary>
    ''' Records the receiver should remove, kept apart from VendorChainListField so one round trip
    ''' can carry both updates and deletions.
    ''' </summary>
    Private VendorChainDeletedListField() As VendorChain
    
    Private VendorChainListField() As VendorChain
    
    ''' <summary>
    ''' Implements the interface member the serializer uses to stash and restore unknown data.
    ''' Replacing or clearing it drops those members on the next send.
    ''' </summary>
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Disconnected() As Boolean
        Get
            Return Me.DisconnectedField
        End Get
        Set
            Me.DisconnectedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Order is set on any data member, so the serializer writes members alphabetically rather
    ''' than in declaration order.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ServiceMessages() As String()
        Get
            Return Me.ServiceMessagesField
        End Get
        Set
            Me.ServiceMessagesField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SessionID() As System.Guid
        Get
            Return Me.SessionIDField
        End Get
        Set
            Me.SessionIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this stores the caller's array reference, so later changes to that array show
    ''' through here too.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VendorChainDeletedList() As VendorChain()
        Get
            Return Me.VendorChainDeletedListField
        End Get
        Set
            Me.VendorChainDeletedListField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VendorChainList() As VendorChain()
        Get
            Return Me.VendorChainListField
        End Get
        Set
            Me.VendorChainListField = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as ChainsDatasetEntity but for FI records. The split namespace literal must rejoin
''' into exactly the contract namespace.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="FIDatasetEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.Bu"& _ 
    "sinessObjects")>  _
Public Class FIDatasetEntity
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject
    
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    Private DisconnectedField As Boolean
    
    ''' <summary>
    ''' FI items flagged for removal, travelling beside FIListField. The two arrays are independent,
    ''' and the class does not check that an item sits in only one of them.
    ''' </summary>
    Private FIDeletedListField() As FI
    
    Private FIListField() As FI
    
    Private ServiceMessagesField() As String
    
    ''' <summary>
    ''' The session key is a non-nullable Guid, so every serialized instance carries a value whether
    ''' or not one was assigned.
    ''' </summary>
    Private SessionIDField As System.Guid
    
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Disconnected() As Boolean
        Get
            Return Me.DisconnectedField
        End Get
        Set
            Me.DisconnectedField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FIDeletedList() As FI()
        Get
            Return Me.FIDeletedListField
        End Get
        Set
            Me.FIDeletedListField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The main payload of records to keep. Like every array member here, it may be Nothing after
    ''' deserialization when absent from the message.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FIList() As FI()
        Get
            Return Me.FIListField
        End Get
        Set
            Me.FIListField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ServiceMessages() As String()
        Get
            Return Me.ServiceMessagesField
        End Get
        Set
            Me.ServiceMessagesField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SessionID() As System.Guid
        Get
            Return Me.SessionIDField
        End Get
        Set
            Me.SessionIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Read-only variant of the chains wrapper, holding VendorChainReadOnly items instead of
''' VendorChain. Its own contract name keeps the two apart on the wire.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="ChainsDatasetReadOnlyEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Ven"& _ 
    "dorManagement.BusinessObjects")>  _
Public Class ChainsDatasetReadOnlyEntity
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject
    
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    Private DisconnectedField As Boolean
    
    Private ServiceMessagesField() As String
    
    Private SessionIDField As System.Guid
    
    ''' <summary>
    ''' A deleted list of read-only items, serialized beside the current list exactly as in the
    ''' editable wrappers.
    ''' </summary>
    Private VendorChainReadOnlyDeletedListField() As VendorChainReadOnly
    
    Private VendorChainReadOnlyListField() As VendorChainReadOnly
    
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Disconnected() As Boolean
        Get
            Return Me.DisconnectedField
        End Get
        Set
            Me.DisconnectedField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ServiceMessages() As String()
        Get
            Return Me.ServiceMessagesField
        End Get
        Set
            Me.ServiceMessagesField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SessionID() As System.Guid
        Get
            Return Me.SessionIDField
        End Get
        Set
            Me.SessionIDField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VendorChainReadOnlyDeletedList() As VendorChainReadOnly()
        Get
            Return Me.VendorChainReadOnlyDeletedListField
        End Get
        Set
            Me.VendorChainReadOnlyDeletedListField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VendorChainReadOnlyList() As VendorChainReadOnly()
        Get
            Return Me.VendorChainReadOnlyListField
        End Get
        Set
            Me.VendorChainReadOnlyListField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries VendorReadOnly records with the same session, flag and message members as the other
''' three wrappers.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="VendorReadOnlyDatasetEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Vend"& _ 
    "orManagement.BusinessObjects")>  _
Public Class VendorReadOnlyDatasetEntity
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject
    
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    Private DisconnectedField As Boolean
    
    Private ServiceMessagesField() As String
    
    Private SessionIDField As System.Guid
    
    ''' <summary>
    ''' Rows to drop, kept separate from VendorReadOnlyListField by the same current/deleted split
    ''' used throughout these wrappers.
    ''' </summary>
    Private VendorReadOnlyDeletedListField() As VendorReadOnly
    
    Private VendorReadOnlyListField() As VendorReadOnly
    
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Disconnected() As Boolean
        Get
            Return Me.DisconnectedField
        End Get
        Set
            Me.DisconnectedField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ServiceMessages() As String()
        Get
            Return Me.ServiceMessagesField
        End Get
        Set
            Me.ServiceMessagesField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SessionID() As System.Guid
        Get
            Return Me.SessionIDField
        End Get
        Set
            Me.SessionIDField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VendorReadOnlyDeletedList() As VendorReadOnly()
        Get
            Return Me.VendorReadOnlyDeletedListField
        End Get
        Set
            Me.VendorReadOnlyDeletedListField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stores the given array as is. The getter returns that same reference, so callers share one
    ''' array with this instance.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VendorReadOnlyList() As VendorReadOnly()
        Get
            Return Me.VendorReadOnlyListField
        End Get
        Set
            Me.VendorReadOnlyListField = value
        End Set
    End Property
End Class
