Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher

Namespace HeliosWCF

    ''' <summary>
    ''' Under Mono the HTTP channel can post the completion of a request to the caller's
    ''' SynchronizationContext; a call made from the UI thread, which waits for that completion,
    ''' then never returns. This behaviour sends each request with no context on the calling thread
    ''' and gives the context back afterwards: on the same thread at once, else by posting it back.
    ''' </summary>
    Public Class NoSyncContextBehavior
        Implements IEndpointBehavior, IClientMessageInspector

        Public Sub ApplyClientBehavior(ByVal endpoint As ServiceEndpoint, ByVal clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
            clientRuntime.MessageInspectors.Add(Me)
        End Sub

        Public Function BeforeSendRequest(ByRef request As System.ServiceModel.Channels.Message, ByVal channel As System.ServiceModel.IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
            Dim ctx As Threading.SynchronizationContext = Threading.SynchronizationContext.Current
            Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
            Return New Tuple(Of Threading.SynchronizationContext, Integer)(ctx, Threading.Thread.CurrentThread.ManagedThreadId)
        End Function

        Public Sub AfterReceiveReply(ByRef reply As System.ServiceModel.Channels.Message, ByVal correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
            Dim state = CType(correlationState, Tuple(Of Threading.SynchronizationContext, Integer))
            If state.Item1 Is Nothing Then Exit Sub
            If state.Item2 = Threading.Thread.CurrentThread.ManagedThreadId Then
                Threading.SynchronizationContext.SetSynchronizationContext(state.Item1)
            Else
                state.Item1.Post(Sub(c) Threading.SynchronizationContext.SetSynchronizationContext(CType(c, Threading.SynchronizationContext)), state.Item1)
            End If
        End Sub

        Public Sub AddBindingParameters(ByVal endpoint As ServiceEndpoint, ByVal bindingParameters As System.ServiceModel.Channels.BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
        End Sub

        Public Sub ApplyDispatchBehavior(ByVal endpoint As ServiceEndpoint, ByVal endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
        End Sub

        Public Sub Validate(ByVal endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
        End Sub

    End Class

End Namespace
