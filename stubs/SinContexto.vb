' Mono adaptation, not a stand-in: Mono's WCF HTTP client hands part of a call to the caller's
' synchronization context; on a Windows Forms thread, which waits in the call, that part waits
' until the call's timeout. The endpoint behavior sinContexto of the program's config puts into
' the endpoint's binding an element that runs each request without a context, and puts the
' context back afterwards.
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Configuration
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports System.Threading

''' <summary>
''' The config names ExtensionSinContexto, which yields ComportamientoSinContexto. When the binding
''' parameters are gathered, that behavior rebuilds the endpoint's binding as a CustomBinding with
''' ElementoSinContexto inserted just before the last element, the transport. It copies only the
''' send and open timeouts, and skips the rebuild if the element is already there. The element
''' builds only request-channel factories, wrapping the inner one in FabricaSinContexto. Its
''' CanalSinContexto channels clear the synchronization context around the synchronous Request and
''' restore it in Finally, even when the call throws. BeginRequest and the other members pass
''' straight to the inner factory or channel.
''' </summary>
Public Class ExtensionSinContexto
    Inherits BehaviorExtensionElement

    Public Overrides ReadOnly Property BehaviorType As Type
        Get
            Return GetType(ComportamientoSinContexto)
        End Get
    End Property

    Protected Overrides Function CreateBehavior() As Object
        Return New ComportamientoSinContexto()
    End Function
End Class

Public Class ComportamientoSinContexto
    Implements IEndpointBehavior

    ' Runs before the binding builds the channels: the element goes right above the transport.
    Public Sub AddBindingParameters(ByVal endpoint As ServiceEndpoint, ByVal bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
        Dim elementos As BindingElementCollection = endpoint.Binding.CreateBindingElements()
        If elementos.Find(Of ElementoSinContexto)() IsNot Nothing Then Return
        elementos.Insert(elementos.Count - 1, New ElementoSinContexto())
        endpoint.Binding = New CustomBinding(elementos) With {.SendTimeout = endpoint.Binding.SendTimeout, .OpenTimeout = endpoint.Binding.OpenTimeout}
    End Sub

    Public Sub ApplyClientBehavior(ByVal endpoint As ServiceEndpoint, ByVal clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
    End Sub

    Public Sub ApplyDispatchBehavior(ByVal endpoint As ServiceEndpoint, ByVal endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
    End Sub

    Public Sub Validate(ByVal endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
    End Sub
End Class

Public Class ElementoSinContexto
    Inherits BindingElement

    Public Overrides Function Clone() As BindingElement
        Return New ElementoSinContexto()
    End Function

    Public Overrides Function GetProperty(Of T As Class)(ByVal context As BindingContext) As T
        Return context.GetInnerProperty(Of T)()
    End Function

    Public Overrides Function CanBuildChannelFactory(Of TChannel)(ByVal context As BindingContext) As Boolean
        Return GetType(TChannel) Is GetType(IRequestChannel) AndAlso context.CanBuildInnerChannelFactory(Of TChannel)()
    End Function

    Public Overrides Function BuildChannelFactory(Of TChannel)(ByVal context As BindingContext) As IChannelFactory(Of TChannel)
        Return CType(New FabricaSinContexto(context.BuildInnerChannelFactory(Of IRequestChannel)()), IChannelFactory(Of TChannel))
    End Function
End Class

Friend Class FabricaSinContexto
    Inherits ChannelFactoryBase(Of IRequestChannel)

    Private ReadOnly interna As IChannelFactory(Of IRequestChannel)

    Public Sub New(ByVal interna As IChannelFactory(Of IRequestChannel))
        Me.interna = interna
    End Sub

    Protected Overrides Function OnCreateChannel(ByVal address As EndpointAddress, ByVal via As Uri) As IRequestChannel
        Return New CanalSinContexto(Me, interna.CreateChannel(address, via))
    End Function

    Protected Overrides Sub OnOpen(ByVal timeout As TimeSpan)
        interna.Open(timeout)
    End Sub

    Protected Overrides Function OnBeginOpen(ByVal timeout As TimeSpan, ByVal callback As AsyncCallback, ByVal state As Object) As IAsyncResult
        Return interna.BeginOpen(timeout, callback, state)
    End Function

    Protected Overrides Sub OnEndOpen(ByVal result As IAsyncResult)
        interna.EndOpen(result)
    End Sub

    Protected Overrides Sub OnClose(ByVal timeout As TimeSpan)
        MyBase.OnClose(timeout)
        interna.Close(timeout)
    End Sub

    Protected Overrides Sub OnAbort()
        MyBase.OnAbort()
        interna.Abort()
    End Sub

    Public Overrides Function GetProperty(Of T As Class)() As T
        Return interna.GetProperty(Of T)()
    End Function
End Class

Friend Class CanalSinContexto
    Inherits ChannelBase
    Implements IRequestChannel

    Private ReadOnly interno As IRequestChannel

    Public Sub New(ByVal fabrica As ChannelManagerBase, ByVal interno As IRequestChannel)
        MyBase.New(fabrica)
        Me.interno = interno
    End Sub

    Public ReadOnly Property RemoteAddress As EndpointAddress Implements IRequestChannel.RemoteAddress
        Get
            Return interno.RemoteAddress
        End Get
    End Property

    Public ReadOnly Property Via As Uri Implements IRequestChannel.Via
        Get
            Return interno.Via
        End Get
    End Property

    Public Function Request(ByVal message As Message) As Message Implements IRequestChannel.Request
        Return Request(message, DefaultSendTimeout)
    End Function

    Public Function Request(ByVal message As Message, ByVal timeout As TimeSpan) As Message Implements IRequestChannel.Request
        Dim contexto As SynchronizationContext = SynchronizationContext.Current
        SynchronizationContext.SetSynchronizationContext(Nothing)
        Try
            Return interno.Request(message, timeout)
        Finally
            SynchronizationContext.SetSynchronizationContext(contexto)
        End Try
    End Function

    Public Function BeginRequest(ByVal message As Message, ByVal callback As AsyncCallback, ByVal state As Object) As IAsyncResult Implements IRequestChannel.BeginRequest
        Return interno.BeginRequest(message, callback, state)
    End Function

    Public Function BeginRequest(ByVal message As Message, ByVal timeout As TimeSpan, ByVal callback As AsyncCallback, ByVal state As Object) As IAsyncResult Implements IRequestChannel.BeginRequest
        Return interno.BeginRequest(message, timeout, callback, state)
    End Function

    Public Function EndRequest(ByVal result As IAsyncResult) As Message Implements IRequestChannel.EndRequest
        Return interno.EndRequest(result)
    End Function

    Public Overrides Function GetProperty(Of T As Class)() As T
        Return interno.GetProperty(Of T)()
    End Function

    Protected Overrides Sub OnAbort()
        interno.Abort()
    End Sub

    Protected Overrides Sub OnClose(ByVal timeout As TimeSpan)
        interno.Close(timeout)
    End Sub

    Protected Overrides Function OnBeginClose(ByVal timeout As TimeSpan, ByVal callback As AsyncCallback, ByVal state As Object) As IAsyncResult
        Return interno.BeginClose(timeout, callback, state)
    End Function

    Protected Overrides Sub OnEndClose(ByVal result As IAsyncResult)
        interno.EndClose(result)
    End Sub

    Protected Overrides Sub OnOpen(ByVal timeout As TimeSpan)
        interno.Open(timeout)
    End Sub

    Protected Overrides Function OnBeginOpen(ByVal timeout As TimeSpan, ByVal callback As AsyncCallback, ByVal state As Object) As IAsyncResult
        Return interno.BeginOpen(timeout, callback, state)
    End Function

    Protected Overrides Sub OnEndOpen(ByVal result As IAsyncResult)
        interno.EndOpen(result)
    End Sub
End Class
