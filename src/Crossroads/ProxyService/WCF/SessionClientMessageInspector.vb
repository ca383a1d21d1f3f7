' Client message inspector that passes requests and replies through unmodified, adding no headers
' and keeping no correlation state between them.
Imports System.ServiceModel.Dispatcher
Imports System.ServiceModel.Description
Imports System.ServiceModel.Channels
Imports System.ServiceModel

Namespace Crossroads.ProxyService.WCF
Public Class SessionClientMessageInspector
    Implements IClientMessageInspector

    Private Const SESSION_NAMESPACE As String = "Crossroads.Clinic.Session"

    Public Sub AfterReceiveReply(ByRef reply As Message, correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
    End Sub

    ''' <summary>
    ''' Returning Nothing means AfterReceiveReply receives Nothing as correlationState.
    ''' </summary>
    Public Function BeforeSendRequest(ByRef request As Message, channel As IClientChannel) As Object Implements System.ServiceModel.Dispatcher.IClientMessageInspector.BeforeSendRequest
        Return Nothing
    End Function

End Class
End Namespace
