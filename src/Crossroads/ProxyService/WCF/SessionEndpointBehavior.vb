' Adds a new SessionClientMessageInspector to the client runtime when WCF builds a client endpoint
' with this behavior. The other three IEndpointBehavior members are empty, so binding parameters,
' the service-side dispatcher and validation are left as they are.
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher

Namespace Crossroads.ProxyService.WCF
''' <summary>
''' Puts a SessionClientMessageInspector on the client it is applied to, which passes every
''' message on.
''' </summary>
Public Class SessionEndpointBehavior
    Implements IEndpointBehavior

    Public Sub ApplyClientBehavior(endpoint As ServiceEndpoint, clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
        ' A fresh inspector is made on each call, so endpoints never share an inspector instance.
        clientRuntime.MessageInspectors.Add(New SessionClientMessageInspector())
    End Sub

    Public Sub AddBindingParameters(endpoint As ServiceEndpoint, bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
    End Sub

    Public Sub ApplyDispatchBehavior(endpoint As ServiceEndpoint, endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
    End Sub

    Public Sub Validate(endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
    End Sub

End Class
End Namespace
