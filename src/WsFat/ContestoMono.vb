Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports System.Threading

Namespace WsFat

    ''' <summary>
    ''' Under Mono, HttpWebRequest resumes the repeat of a request that met the Basic authentication
    ''' challenge on the caller's SynchronizationContext. Called from the forms' thread, which waits
    ''' for the reply, the repeat never runs and the call times out. Each request therefore leaves
    ''' the calling thread without its context, which comes back with the reply, or, where the call
    ''' fails, once the thread's message loop is idle again.
    ''' </summary>
    Public Class ContestoMono
        Implements IEndpointBehavior, IClientMessageInspector

        Public Sub ApplyClientBehavior(endpoint As ServiceEndpoint, clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
            clientRuntime.MessageInspectors.Add(Me)
        End Sub

        Public Function BeforeSendRequest(ByRef request As Message, channel As System.ServiceModel.IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
            Dim contesto = SynchronizationContext.Current
            If contesto IsNot Nothing Then
                SynchronizationContext.SetSynchronizationContext(Nothing)
                Dim ripristina As EventHandler = Nothing
                ripristina = Sub(sender, e)
                                 RemoveHandler System.Windows.Forms.Application.Idle, ripristina
                                 If SynchronizationContext.Current Is Nothing Then SynchronizationContext.SetSynchronizationContext(contesto)
                             End Sub
                AddHandler System.Windows.Forms.Application.Idle, ripristina
            End If
            Return contesto
        End Function

        Public Sub AfterReceiveReply(ByRef reply As Message, correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
            If correlationState IsNot Nothing Then SynchronizationContext.SetSynchronizationContext(CType(correlationState, SynchronizationContext))
        End Sub

        Public Sub AddBindingParameters(endpoint As ServiceEndpoint, bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
        End Sub

        Public Sub ApplyDispatchBehavior(endpoint As ServiceEndpoint, endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
        End Sub

        Public Sub Validate(endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
        End Sub
    End Class
End Namespace
