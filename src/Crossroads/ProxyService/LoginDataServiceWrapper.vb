' Exposes the login service operations through ILoginDataService by forwarding each call to a
' generated WCF client held in m_Svc. The constructor resolves a logger and then builds the
' client, because CreateServiceClient logs through that logger on entry. CreateServiceClient
' aborts any existing client and creates a new one from the named endpoint configuration. When
' offline it redirects that client to an offline address, and it then swaps in the credentials
' supplied by DataServiceBase. Each service method first rebuilds the client if its inner channel
' is Faulted, then passes its arguments, ByRef ones included, straight to the proxy and returns
' the proxy's result.
Imports System.ServiceModel.Description
Imports System.ServiceModel
Imports Crossroads.Logging
Imports Crossroads.Model

Namespace Crossroads.ProxyService
Public Class LoginDataServiceWrapper
    Inherits DataServiceBase
    Implements ILoginDataService

    ''' <summary>
    ''' Single proxy shared by every service method; CreateServiceClient replaces it, aborting the
    ''' old instance first, so a faulted channel is swapped out rather than reused.
    ''' </summary>
    Private m_Svc As LoginDataService.LoginDataServiceClient
    Private m_LoggerFactory As ILoggerFactory
    ''' <summary>
    ''' Resolved for the concrete runtime type, so a subclass gets its own logger; it must be
    ''' assigned before CreateServiceClient runs, which logs through it.
    ''' </summary>
    Private m_Logger As ILogger

    Public Sub New()
        ' The chained constructor sets m_Logger and then creates the client, since
        ' CreateServiceClient logs through m_Logger.
        Me.New(New LoggerFactory())
    End Sub

    ''' <summary>
    ''' Takes the factory so callers can supply their own logging; a Nothing factory throws at
    ''' Resolve before any client is built.
    ''' </summary>
    Public Sub New(ByVal loggerFactory As ILoggerFactory)
        m_LoggerFactory = loggerFactory
        m_Logger = loggerFactory.Resolve(Me.GetType)
        CreateServiceClient()
    End Sub

    ''' <summary>
    ''' Builds a fresh proxy and prepares its endpoint; runs at construction and again from any
    ''' service method that finds the channel Faulted.
    ''' </summary>
    Private Sub CreateServiceClient()
        Dim PreviousCreds As ClientCredentials

        m_Logger.Log(New LogMessage().WithMethodEntryText("Entry()", NameOf(CreateServiceClient)))

        ' Abort rather than Close: Close on a faulted channel throws, while Abort tears it down at
        ' once without contacting the server.
        If m_Svc IsNot Nothing Then m_Svc.Abort()
        ' The name selects a client endpoint entry from the application's WCF configuration;
        ' construction throws if no such entry exists.
        m_Svc = New LoginDataService.LoginDataServiceClient("WSHttpBinding_ILoginDataService")

        If WrapperHelper.IsOffline Then
            m_Svc.Endpoint.Address = New EndpointAddress(WrapperHelper.GetOfflineEndPointAddress(m_Svc.Endpoint.Address.ToString, "Login"))
            For Each op As OperationDescription In m_Svc.Endpoint.Contract.Operations
                Dim dataContractBehavior = op.Behaviors.Find(Of DataContractSerializerOperationBehavior)()
                If dataContractBehavior IsNot Nothing Then
                    ' Lifts the per-operation cap on how many objects one reply may deserialize,
                    ' so large offline responses are not rejected for size.
                    dataContractBehavior.MaxItemsInObjectGraph = Integer.MaxValue
                End If
            Next
        End If

        ' Replaces whatever ClientCredentials behavior the configuration attached with the one
        ' from the base class; the old one is removed first because the behaviors collection is
        ' keyed by type and refuses a second ClientCredentials.
        PreviousCreds = m_Svc.ChannelFactory.Endpoint.Behaviors.Find(Of ClientCredentials)()
        m_Svc.ChannelFactory.Endpoint.Behaviors.Remove(PreviousCreds)
        m_Svc.ChannelFactory.Endpoint.Behaviors.Add(MyBase.GetClientCredentials(False))


    End Sub

    ''' <summary>
    ''' Same pattern as every service method below: only the Faulted state triggers a rebuild, other
    ''' channel states reach the proxy unchanged, and AppUserTypeID is written by the proxy and
    ''' passed back to the caller.
    ''' </summary>
    Public Function GetAppUserTypeByUserName(ByVal UserName As String, ByRef AppUserTypeID As Integer) As Boolean Implements ILoginDataService.GetAppUserTypeByUserName
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAppUserTypeByUserName(UserName, AppUserTypeID)
    End Function

    Public Function GetUserByUserName(ByVal UserName As String) As Model.AppUser Implements ILoginDataService.GetUserByUserName
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetUserByUserName(UserName)
    End Function

    Public Function GetNavPageByView(ByVal ViewName As String) As Model.NavPage Implements ILoginDataService.GetNavPageByView
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetNavPageByView(ViewName)
    End Function

    Public Function GetIPAddress() As System.Net.IPAddress Implements ILoginDataService.GetIPAddress
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetIPAddress()
    End Function

    Public Function AddOrUpdateLoginHistory(ByVal UserLoginHistory As Model.LoginHistory) As Boolean Implements ILoginDataService.AddOrUpdateLoginHistory
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateLoginHistory(UserLoginHistory)
    End Function

    Public Function GetLoginHistory(ByVal UserID As Integer, ByVal IsSuccessful As Boolean) As Model.LoginHistory Implements ILoginDataService.GetLoginHistory
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetLoginHistory(UserID, IsSuccessful)
    End Function

    Public Function UpdateAppUserLoginHistory(ByVal UserID As Integer, ByVal NavPageID As Integer, ByVal IsSuccessFul As Boolean) As Boolean Implements ILoginDataService.UpdateAppUserLoginHistory
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.UpdateAppUserLoginHistory(UserID, NavPageID, IsSuccessFul)
    End Function

    ''' <summary>
    ''' All five ByRef arguments are outputs written by the proxy call and handed back to the caller
    ''' alongside the returned user; the password is forwarded exactly as given.
    ''' </summary>
    Public Function AuthenticateUser(ByVal UserName As String, ByVal Password As String, ByRef ReturnCode As Model.AppUser.ReturnCode, ByRef ClinicStatus As Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Model.SecurityConfiguration, ByRef IsExternallyAutheticated As Boolean, ByRef ExternalAutheticationResponseMessage As String) As Model.AppUser Implements ILoginDataService.AuthenticateUser
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AuthenticateUser(UserName, Password, ReturnCode, ClinicStatus, SecurityConfiguration, IsExternallyAutheticated, ExternalAutheticationResponseMessage)
    End Function


    ''' <summary>
    ''' ReturnCode and SecurityConfiguration come back from the service through ByRef, next to the
    ''' returned user.
    ''' </summary>
    Public Function LookupUser(ByVal GUID As String, ByVal EmailAddress As String, ByVal FirstName As String, ByVal LastName As String, ByRef ReturnCode As Model.AppUser.ReturnCode, ByRef SecurityConfiguration As Model.SecurityConfiguration) As Model.AppUser Implements ILoginDataService.LookupUser
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.LookupUser(GUID, EmailAddress, FirstName, LastName, ReturnCode, SecurityConfiguration)
    End Function

    Public Function SaveNewUser(ByVal NewUser As Model.AppUser, ByVal NewPerson As Model.Person) As Boolean Implements ILoginDataService.SaveNewUser
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SaveNewUser(NewUser, NewPerson)
    End Function

    Public Function GetSecurityConfiguration(ByVal UserTypeID As Integer) As Model.SecurityConfiguration Implements ILoginDataService.GetSecurityConfiguration
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetSecurityConfiguration(UserTypeID)
    End Function

    Public Function GetAssociatedUserLocationStatus(ByVal UserID As Integer) As Model.AssociatedLocationStatus Implements ILoginDataService.GetAssociatedUserLocationStatus
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAssociatedUserLocationStatus(UserID)
    End Function

    Public Function IsDisconnectedHub() As Boolean Implements ILoginDataService.IsDisconnectedHub
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsDisconnectedHub()
    End Function

    Public Function GetSystemConfiguration() As String Implements ILoginDataService.GetSystemConfiguration
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetSystemConfiguration()

    End Function

    Public Function IsForcePaymentsMultipleChecks() As Boolean Implements ILoginDataService.IsForcePaymentsMultipleChecks
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsForcePaymentsMultipleChecks()
    End Function

    Public Function GetServerName() As String Implements ILoginDataService.GetServerName
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetServerName()
    End Function

    Public Function GetClientType(ByVal machineName As String) As Model.ClientTypeEnum Implements ILoginDataService.GetClientType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetClientType(machineName)
    End Function

    Public Function GetServerTime() As Date Implements ILoginDataService.GetServerTime
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetServerTime()
    End Function

    Public Function GetServerID() As Integer Implements ILoginDataService.GetServerID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetServerID()
    End Function

End Class
End Namespace
