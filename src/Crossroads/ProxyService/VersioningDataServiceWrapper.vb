' Forwards IVersioningDataService calls to a generated WCF versioning client, keeping one proxy in
' m_Svc. CreateServiceClient mirrors the login wrapper's setup. It aborts any previous proxy,
' builds a new one from the named endpoint configuration, redirects to the offline Versioning
' address when offline, and replaces the configured ClientCredentials with the base class's. Each
' service method checks for a Faulted inner channel, rebuilds if needed, and returns the proxy's
' result; nothing is logged here.
Imports System.ServiceModel.Description
Imports System.ServiceModel
Imports Crossroads.Model

Namespace Crossroads.ProxyService
Public Class VersioningDataServiceWrapper
    Inherits DataServiceBase
    Implements IVersioningDataService


    ''' <summary>
    ''' Replaced in place whenever a Faulted channel is found; every method reads it only after that
    ''' check.
    ''' </summary>
    Private m_Svc As VersioningDataService.VersioningDataServiceClient

    Private Sub CreateServiceClient()
        Dim PreviousCreds As ClientCredentials

        ' Abort, not Close, so a faulted proxy is discarded without throwing.
        If m_Svc IsNot Nothing Then m_Svc.Abort()

        m_Svc = New VersioningDataService.VersioningDataServiceClient("WSHttpBinding_IVersioningDataService")

        If WrapperHelper.IsOffline Then
            ' The offline address ends in VersioningDataService.svc, derived from the ServiceName
            ' "Versioning".
            m_Svc.Endpoint.Address = New EndpointAddress(WrapperHelper.GetOfflineEndPointAddress(m_Svc.Endpoint.Address.ToString, "Versioning"))
            For Each op As OperationDescription In m_Svc.Endpoint.Contract.Operations
                Dim dataContractBehavior = op.Behaviors.Find(Of DataContractSerializerOperationBehavior)()
                If dataContractBehavior IsNot Nothing Then
                    dataContractBehavior.MaxItemsInObjectGraph = Integer.MaxValue
                End If
            Next
        End If

        ' Removed before adding because the keyed-by-type behaviors collection accepts only one
        ' ClientCredentials.
        PreviousCreds = m_Svc.ChannelFactory.Endpoint.Behaviors.Find(Of ClientCredentials)()
        m_Svc.ChannelFactory.Endpoint.Behaviors.Remove(PreviousCreds)
        m_Svc.ChannelFactory.Endpoint.Behaviors.Add(MyBase.GetClientCredentials(False))
    End Sub

    ''' <summary>
    ''' Builds the client eagerly, so a missing endpoint configuration fails at construction rather
    ''' than on the first call.
    ''' </summary>
    Public Sub New()
        CreateServiceClient()
    End Sub


    Public Function GetStateDatabaseVersion() As System.Collections.Generic.Dictionary(Of Integer, String) Implements IVersioningDataService.GetStateDatabaseVersion
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetStateDatabaseVersion()
    End Function

    Public Function OfflineCanConnnect() As String Implements IVersioningDataService.OfflineCanConnnect
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.OfflineCanConnnect()
    End Function

    Public Function GetCrossroadsReleaseSourcePath() As String Implements IVersioningDataService.GetCrossroadsReleaseSourcePath
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCrossroadsReleaseSourcePath()
    End Function

    Public Function GetStateDatabaseSqlScripts() As System.Collections.Generic.Dictionary(Of Integer, String()) Implements IVersioningDataService.GetStateDatabaseSqlScripts
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetStateDatabaseSqlScripts()
    End Function

    Public Function GetStateApplicationVersion() As String Implements IVersioningDataService.GetStateApplicationVersion
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetStateApplicationVersion()
    End Function

End Class
End Namespace
