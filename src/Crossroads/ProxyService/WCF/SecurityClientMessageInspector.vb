' Stamps every outgoing client request with a UserID header taken from the logged-in user, and
' looks at replies without changing them.
Imports System.ServiceModel.Dispatcher
Imports System.ServiceModel.Description
Imports System.ServiceModel.Channels
Imports System.ServiceModel
Imports Crossroads.Model

Namespace Crossroads.ProxyService.WCF
    Public Class SecurityClientMessageInspector
        Implements IClientMessageInspector

        Private Const USERID_HEADER As String = "UserID"
        Private Const USERID_NAMESPACE As String = "Crossroads.Clinic.ViewModel"

        ''' <summary>
        ''' Never below 1: with no logged-in user it is 1, and any lower ID is raised to 1, e.g. ID
        ''' 0 gives 1 and ID 42 gives 42.
        ''' </summary>
        Private ReadOnly Property UserID As Integer
            Get
                If AppUser.LoggedInUser Is Nothing Then
                    Return 1
                Else
                    Return Math.Max(AppUser.LoggedInUser.ID, 1)
                End If
            End Get
        End Property

        Public Sub AfterReceiveReply(ByRef reply As Message, correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
            If reply.IsFault Then
                'Not logging faults for login issues
            End If
        End Sub

        Public Function BeforeSendRequest(ByRef request As Message, channel As System.ServiceModel.IClientChannel) As Object Implements System.ServiceModel.Dispatcher.IClientMessageInspector.BeforeSendRequest
            Dim UserIDheader As MessageHeader

            ' The header value is the user ID, and mustUnderstand is False so the service may
            ' ignore it. The actor is the ID as text, and relay is True.
            UserIDheader = MessageHeader.CreateHeader(USERID_HEADER, USERID_NAMESPACE, UserID, False, UserID.ToString, True)

            If channel.State = CommunicationState.Faulted Then
            End If

            request.Headers.Add(UserIDheader)

            ' No correlation state is needed, so AfterReceiveReply receives Nothing.
            Return Nothing
        End Function

    End Class

End Namespace
