' Describes a fault reported by the service as a plain data contract: an integer error id, the
' message, source and stack trace as strings, and an array of further exception texts. The class
' has no Inherits clause, so it derives only from Object, isn't an Exception and can't be thrown;
' it only carries values the serializer fills and callers read. Every property passes straight
' through to its field.
Imports TALMEBEX.Services.VendorManagement.BusinessObjects
Namespace Global.TALMEBEX.Services.Base.BusinessObjects
''' <summary>
''' The contract name and namespace must match the sender's exactly, or the serializer won't map
''' incoming fault data onto this type.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute(Name:="TALMEBEXServiceException", [Namespace]:="http://schemas.datacontract.org/2004/07/TALMEBEX.Services.Base.BusinessObjects")> _
Public Class TALMEBEXServiceException
    Implements System.Runtime.Serialization.IExtensibleDataObject

    ''' <summary>
    ''' Keeps elements this contract doesn't declare so they are written back out if the object is
    ''' sent again.
    ''' </summary>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    ''' <summary>
    ''' No member is marked required, so an absent element leaves this at zero and the string
    ''' members at Nothing; code reading a fault must allow for both.
    ''' </summary>
    Private ErrorIdField As Integer
    Private ExceptionsField() As String
    Private MessageField As String
    Private SourceField As String
    Private StackTraceField As String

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

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ErrorId() As Integer
        Get
            Return Me.ErrorIdField
        End Get
        Set(ByVal value As Integer)
            Me.ErrorIdField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Exceptions() As String()
        Get
            Return Me.ExceptionsField
        End Get
        Set(ByVal value As String())
            Me.ExceptionsField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Message() As String
        Get
            Return Me.MessageField
        End Get
        Set(ByVal value As String)
            Me.MessageField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Source() As String
        Get
            Return Me.SourceField
        End Get
        Set(ByVal value As String)
            Me.SourceField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property StackTrace() As String
        Get
            Return Me.StackTraceField
        End Get
        Set(ByVal value As String)
            Me.StackTraceField = value
        End Set
    End Property

#End Region

End Class
End Namespace
