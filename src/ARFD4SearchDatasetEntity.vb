''' <summary>
''' Carries an ARFD4 search result as a data contract: one array of current ARFD4 records and one of
''' records marked deleted, plus a disconnected flag, service messages and a session identifier.
''' Each property only reads or writes its backing field, so there is no validation, copying or
''' derived state here. The DataContractSerializer sets the properties when it reads incoming data
''' and reads them when it writes. Implementing IExtensibleDataObject lets elements this contract
''' doesn't declare survive a receive-then-send round trip.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute(Name:="ARFD4SearchDatasetEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.VendorManagement.BusinessObjects")> _
Public Class ARFD4SearchDatasetEntity
    Implements System.Runtime.Serialization.IExtensibleDataObject

    ''' <summary>
    ''' Filled by the serializer with elements the contract doesn't declare and written back on the
    ''' next send, so setting it to Nothing drops them.
    ''' </summary>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    ''' <summary>
    ''' No DataMember here is marked required, so an absent element leaves its array as Nothing;
    ''' callers need a null check before iterating either list.
    ''' </summary>
    Private ARFD4DeletedListField() As Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ARFD4
    Private ARFD4ListField() As Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ARFD4
    Private DisconnectedField As Boolean
    Private ServiceMessagesField() As String
    Private SessionIDField As System.Guid

#Region "Constructors"
    Public Sub New()
    End Sub
#End Region

#Region "Properties"

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    ''' <summary>
    ''' The wire element name is the property name itself, so renaming a property breaks binding
    ''' with the other side of the contract unless a Name is given.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ARFD4DeletedList() As Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ARFD4()
        Get
            Return Me.ARFD4DeletedListField
        End Get
        Set(ByVal value As Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ARFD4())
            Me.ARFD4DeletedListField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ARFD4List() As Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ARFD4()
        Get
            Return Me.ARFD4ListField
        End Get
        Set(ByVal value As Global.TALMEBEX.Services.VendorManagement.BusinessObjects.ARFD4())
            Me.ARFD4ListField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Disconnected() As Boolean
        Get
            Return Me.DisconnectedField
        End Get
        Set(ByVal value As Boolean)
            Me.DisconnectedField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ServiceMessages() As String()
        Get
            Return Me.ServiceMessagesField
        End Get
        Set(ByVal value As String())
            Me.ServiceMessagesField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SessionID() As System.Guid
        Get
            Return Me.SessionIDField
        End Get
        Set(ByVal value As System.Guid)
            Me.SessionIDField = value
        End Set
    End Property

#End Region

End Class
