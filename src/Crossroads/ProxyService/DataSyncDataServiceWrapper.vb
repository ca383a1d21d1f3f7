' Wraps the generated WCF client for the data sync service so the application can call it through
' Model.IDataSyncDataService. CreateServiceClient builds the client from the named endpoint
' configuration. When offline, it redirects the client through WrapperHelper. It then replaces the
' client's credentials with those from the base class. Every interface method first checks whether
' the inner channel has faulted and, if so, rebuilds the client before forwarding the call
' unchanged, so a fault on one call does not leave later calls stuck on an unusable channel.
Imports System.ServiceModel
Imports Crossroads.Model

Namespace Crossroads.ProxyService
Public Class DataSyncDataServiceWrapper
    Inherits Model.DataServiceBase
    Implements Model.IDataSyncDataService


    ''' <summary>
    ''' The single client instance; it is replaced entirely each time CreateServiceClient runs.
    ''' </summary>
    Private m_Svc As DataSyncDataService.DataSyncDataServiceClient

    ''' <summary>
    ''' Builds a new client and discards the old one; runs from the constructor and again whenever a
    ''' method finds the channel faulted.
    ''' </summary>
    Private Sub CreateServiceClient()
        ' Abort rather than Close, because a faulted channel cannot complete a graceful close and
        ' Close would throw.
        If m_Svc IsNot Nothing Then m_Svc.Abort()
        m_Svc = New DataSyncDataService.DataSyncDataServiceClient("WSHttpBinding_IDataSyncDataService")
        If WrapperHelper.IsOffline() Then
            ' Offline only: the configured address and the service name "DataSync" are passed to
            ' WrapperHelper, and the returned address replaces the endpoint before the new client
            ' is used.
            m_Svc.Endpoint.Address = New Global.System.ServiceModel.EndpointAddress(WrapperHelper.GetOfflineEndPointAddress(m_Svc.Endpoint.Address.ToString, "DataSync", True))
            ' Offline only: raises the serializer's object-graph item limit on each operation to
            ' Integer.MaxValue, so large replies are not rejected for exceeding the default count.
            For Each op As System.ServiceModel.Description.OperationDescription In m_Svc.Endpoint.Contract.Operations
                Dim dataContractSerializerOperationBehavior As System.ServiceModel.Description.DataContractSerializerOperationBehavior = op.Behaviors.Find(Of System.ServiceModel.Description.DataContractSerializerOperationBehavior)()
                If dataContractSerializerOperationBehavior IsNot Nothing Then dataContractSerializerOperationBehavior.MaxItemsInObjectGraph = Integer.MaxValue
            Next
        End If
        Dim existingCredentials = m_Svc.ChannelFactory.Endpoint.Behaviors.Find(Of Global.System.ServiceModel.Description.ClientCredentials)()
        ' Endpoint behaviors are keyed by type, so the existing ClientCredentials must be removed
        ' before the base class's credentials are added; adding a second entry of the same type
        ' would throw.
        m_Svc.ChannelFactory.Endpoint.Behaviors.Remove(existingCredentials)
        m_Svc.ChannelFactory.Endpoint.Behaviors.Add(MyBase.GetClientCredentials(False))
    End Sub

    Public Sub New()
        MyBase.New()
        CreateServiceClient()
    End Sub

#Region " IDataSyncDataService Impl "

    Function GetCheckOutInfo(ClinicID As Integer) As DataSyncCheckOutInfo Implements IDataSyncDataService.GetCheckOutInfo
        ' Recovery pattern repeated in every method below: a faulted client cannot be reused, so
        ' it is rebuilt first; the call itself is not retried if it then fails.
        If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
            CreateServiceClient()
        End If
        Return m_Svc.GetCheckOutInfo(ClinicID)
    End Function

    Sub CheckOutClinics(MachineName As String, AppUserID As Integer, ClinicIDs As List(Of Integer)) Implements IDataSyncDataService.CheckOutClinics
        If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
            CreateServiceClient()
        End If
        m_Svc.CheckOutClinics(MachineName, AppUserID, ClinicIDs)
    End Sub

    Sub CheckInClinic(n_MachineName As String, n_AppUserID As Integer, n_ClinicIDs As List(Of Integer)) Implements IDataSyncDataService.CheckInClinic
        If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
            CreateServiceClient()
        End If
        m_Svc.CheckInClinic(n_MachineName, n_AppUserID, n_ClinicIDs)
    End Sub

    Function CanConnect() As String Implements IDataSyncDataService.CanConnect
        If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
            CreateServiceClient()
        End If
        Return m_Svc.CanConnect()
    End Function

    Function GetLocalAgencyIDOfClinic(ClinicID As Integer) As Integer Implements IDataSyncDataService.GetLocalAgencyIDOfClinic
        If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
            CreateServiceClient()
        End If
        Return m_Svc.GetLocalAgencyIDOfClinic(ClinicID)
    End Function

    ''' <summary>
    ''' When no machine name is given, Nothing is forwarded to the service as is.
    ''' </summary>
    Function GetAllCheckOuts(Optional machineName As String = Nothing) As List(Of Checkout) Implements IDataSyncDataService.GetAllCheckOuts
        If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
            CreateServiceClient()
        End If
        Return m_Svc.GetAllCheckOuts(machineName)
    End Function

    Function ForceCheckIn(checouts As List(Of Checkout)) As Boolean Implements IDataSyncDataService.ForceCheckIn
        If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
            CreateServiceClient()
        End If
        Return m_Svc.ForceCheckIn(checouts)
    End Function

    Function CheckIfMachineWasForceCheckedIn(machineName As String) As Boolean Implements IDataSyncDataService.CheckIfMachineWasForceCheckedIn
        If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
            CreateServiceClient()
        End If
        Return m_Svc.CheckIfMachineWasForceCheckedIn(machineName)
    End Function

    Function GetAllTableMaxRowSize() As Dictionary(Of String, Integer) Implements IDataSyncDataService.GetAllTableMaxRowSize
        If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
            CreateServiceClient()
        End If
        Return m_Svc.GetAllTableMaxRowSize()
    End Function

    Function GetCheckoutableClinics(userID As Integer) As List(Of Model.Clinic) Implements IDataSyncDataService.GetCheckoutableClinics
        If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
            CreateServiceClient()
        End If
        ' ToList copies the collection the proxy returns into the List the interface declares.
        Return m_Svc.GetCheckoutableClinics(userID).ToList
    End Function

#End Region


End Class

End Namespace
