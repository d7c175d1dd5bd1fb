''' <summary>
''' The encoding "countOpenChannels" of App.config's custom binding: counts the channels of the
''' module's service clients that were made and are not closed or aborted yet.
''' </summary>
Public Class OpenChannels
    Inherits Configuration.BindingElementExtensionElement

    ''' <summary>
    ''' One count is shared by all factories and threads. It is changed only through Interlocked and
    ''' read through Volatile.
    ''' </summary>
    Private Shared _count As Integer

    ''' <summary>
    ''' Tests read this before and after a call. An equal value means every channel made in between
    ''' has closed.
    ''' </summary>
    Friend Shared ReadOnly Property Count As Integer
        Get
            Return Threading.Volatile.Read(_count)
        End Get
    End Property

    ''' <summary>
    ''' WCF configuration reads this type and calls CreateBindingElement when App.config names the
    ''' extension.
    ''' </summary>
    Public Overrides ReadOnly Property BindingElementType As Type
        Get
            Return GetType(Element)
        End Get
    End Property

    Protected Overrides Function CreateBindingElement() As Channels.BindingElement
        Return New Element()
    End Function

    ''' <summary>
    ''' basicHttpBinding's encoding, text in SOAP 1.1, whose factories count their channels.
    ''' </summary>
    Private Class Element
        Inherits Channels.MessageEncodingBindingElement

        ''' <summary>
        ''' Encoding, message version and encoder factory are all handed to this inner text element.
        ''' </summary>
        Private ReadOnly _text As New Channels.TextMessageEncodingBindingElement(Channels.MessageVersion.Soap11, Text.Encoding.UTF8)

        Public Overrides Property MessageVersion As Channels.MessageVersion
            Get
                Return _text.MessageVersion
            End Get
            Set(ByVal value As Channels.MessageVersion)
                _text.MessageVersion = value
            End Set
        End Property

        Public Overrides Function CreateMessageEncoderFactory() As Channels.MessageEncoderFactory
            Return _text.CreateMessageEncoderFactory()
        End Function

        ''' <summary>
        ''' The element adds itself to the binding parameters before building the inner factory,
        ''' then wraps that factory so its channels are counted.
        ''' </summary>
        Public Overrides Function BuildChannelFactory(Of TChannel)(ByVal context As Channels.BindingContext) As Channels.IChannelFactory(Of TChannel)
            context.BindingParameters.Add(Me)
            Return New Factory(Of TChannel)(context.BuildInnerChannelFactory(Of TChannel)())
        End Function

        Public Overrides Function Clone() As Channels.BindingElement
            Return New Element()
        End Function
    End Class

    ''' <summary>
    ''' Hands on the channels of the factory beneath it, counting each until it closes.
    ''' </summary>
    Private Class Factory(Of TChannel)
        Inherits Channels.ChannelFactoryBase(Of TChannel)

        Private ReadOnly _inner As Channels.IChannelFactory(Of TChannel)

        Public Sub New(ByVal inner As Channels.IChannelFactory(Of TChannel))
            _inner = inner
        End Sub

        ''' <summary>
        ''' The count rises only after the inner factory has made the channel, so a failing create
        ''' is not counted.
        ''' </summary>
        Protected Overrides Function OnCreateChannel(ByVal address As EndpointAddress, ByVal via As Uri) As TChannel
            Dim channel = _inner.CreateChannel(address, via)
            Threading.Interlocked.Increment(_count)
            ' Closed is raised on both Close and Abort, so either one lowers the count. A channel
            ' left open stays counted.
            AddHandler CType(channel, ICommunicationObject).Closed, Sub() Threading.Interlocked.Decrement(_count)
            Return channel
        End Function

        Public Overrides Function GetProperty(Of T As Class)() As T
            Return _inner.GetProperty(Of T)()
        End Function

        ''' <summary>
        ''' Opening is passed to the inner factory, so the inner factory is opened along with this
        ''' wrapper.
        ''' </summary>
        Protected Overrides Sub OnOpen(ByVal timeout As TimeSpan)
            _inner.Open(timeout)
        End Sub

        Protected Overrides Function OnBeginOpen(ByVal timeout As TimeSpan, ByVal callback As AsyncCallback, ByVal state As Object) As IAsyncResult
            Return _inner.BeginOpen(timeout, callback, state)
        End Function

        Protected Overrides Sub OnEndOpen(ByVal result As IAsyncResult)
            _inner.EndOpen(result)
        End Sub
    End Class

End Class
