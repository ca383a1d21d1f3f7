' Tests the offline settings that DisconnectedParameters keeps in isolated storage files whose
' names come from app settings, and the addresses WrapperHelper derives for offline use. The
' constructor and Dispose both reload the settings with GetOfflineInfo(False), and Dispose also
' sets Online back to True. This way a test does not inherit another test's in-memory changes.
' StoredText reads the storage files directly, to check what was actually written.
Imports System.Configuration
Imports System.IO.IsolatedStorage
Imports Crossroads.Framework
Imports Crossroads.ProxyService

''' <summary>
''' The offline settings kept in the user's isolated storage, and the offline addresses built from
''' them. The desktop path is the one that runs here: the browser-hosted reading needs an
''' application identity that Mono does not give.
''' </summary>
Public Class OfflineTests
    Inherits StandInTests
    Implements IDisposable

    Public Sub New(ByVal fixture As StandInFixture)
        MyBase.New(fixture)
        DisconnectedParameters.GetOfflineInfo(False)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DisconnectedParameters.Online = True
        DisconnectedParameters.GetOfflineInfo(False)
    End Sub

    ''' <summary>
    ''' Returns Nothing when the setting's file does not exist, so a removed file can be told apart
    ''' from an empty one.
    ''' </summary>
    Private Shared Function StoredText(ByVal setting As String) As String
        Dim store As IsolatedStorageFile = FileStorage.GetIsolatedStorageFile()
        Dim name As String = ConfigurationManager.AppSettings(setting)
        If Not store.FileExists(name) Then Return Nothing
        Using reader As New IO.StreamReader(New IsolatedStorageFileStream(name, IO.FileMode.Open, store))
            Return reader.ReadToEnd()
        End Using
    End Function

    <Fact>
    Public Sub TheOfflineServerNameIsStored()
        DisconnectedParameters.OfflineServerName = "hub-7"
        Assert.True(DisconnectedParameters.IsConfiguredToUseOfflineServer)
        Assert.Equal("hub-7", StoredText("OfflineServerFileName"))
    End Sub

    <Fact>
    Public Sub TheHubFileHoldsLocationConnectionStringAndServerIDUntilRemoved()
        DisconnectedParameters.DatabaseConnectionString = "Server=hub;Database=WIC"
        DisconnectedParameters.WebServicesLocation = "hub-7/Crossroads"
        DisconnectedParameters.DisconnectedServerID = 7
        ' The hub file holds three fields joined by a tilde, in the order services location,
        ' connection string, server ID.
        Assert.Equal("hub-7/Crossroads~Server=hub;Database=WIC~7", StoredText("IsHubServerFileName"))
        Assert.True(DisconnectedParameters.IsOfflineServer)

        ' Removal deletes the hub file; as checked next, the offline server file is left holding
        ' the services location.
        DisconnectedParameters.RemoveOfflineInfo(False)
        Assert.Null(StoredText("IsHubServerFileName"))
        Assert.Equal("hub-7/Crossroads", StoredText("OfflineServerFileName"))
    End Sub

    <Fact>
    Public Sub WithNoConnectionStringTheSecurityServiceSuppliesIt()
        Const Action As String = "www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetDatabaseConnectionInfo"
        Reply(Action, New XElement("GetDatabaseConnectionInfoResult", "Server=central"))
        ' With no stored connection string, reading the property asks the security service once
        ' and returns its reply.
        Assert.Equal("Server=central", DisconnectedParameters.DatabaseConnectionString)
        OnlyRequest("SecurityDataService.svc", Action)
    End Sub

    <Fact>
    Public Sub TheOfflineEndpointAddressKeepsTheSchemeAndApplicationAndNamesTheService()
        ' The host is replaced by Unknown, while the scheme, the application path and the service
        ' file are kept.
        Assert.Equal("http://Unknown/Crossroads/SecurityDataService.svc",
                     WrapperHelper.GetOfflineEndPointAddress("http://localhost:8731/Crossroads/SecurityDataService.svc", "Security", False))
        Assert.Equal("https://Unknown/Crossroads/CrossroadsFileService.svc",
                     WrapperHelper.GetOfflineEndPointAddress("https://clinic.example/Crossroads/CrossroadsFileService.svc", "File", False))
    End Sub

    <Fact>
    Public Sub TheHostNameIsWhatStandsBetweenTheSchemeAndThePath()
        ' A port, when present, stays part of the host name.
        Assert.Equal("clinic.example:8443", WrapperHelper.GetHostNameFromEndpointAddress("https://clinic.example:8443/Crossroads/LoginDataService.svc"))
        Assert.Equal("localhost:8731", WrapperHelper.GetHostNameFromEndpointAddress("http://localhost:8731/Crossroads/LoginDataService.svc"))
    End Sub

    <Fact>
    Public Sub TheHelpUriIsTheConfiguredOneOnlineAndOnTheOfflineServerOffline()
        Assert.Equal("http://localhost:8731/Crossroads/Help/Index.htm", WrapperHelper.GetOfflineHelpServerURI("Index.htm").ToString())
        DisconnectedParameters.OfflineServerName = "hub-7"
        ' Once offline, the help URI is built on the stored offline server name instead of the
        ' configured URL.
        DisconnectedParameters.Online = False
        Assert.Equal("http://hub-7/Crossroads/Help/Index.htm", WrapperHelper.GetOfflineHelpServerURI("Index.htm").ToString())
    End Sub

    <Fact>
    Public Sub OfflineWithNoServerNameTheHelpUriIsOnTheServerTheCommonServiceNames()
        Reply("www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetServerName", New XElement("GetServerNameResult", "central-2"))
        ' Offline with no stored server name, the host comes from the common service's
        ' GetServerName reply.
        DisconnectedParameters.Online = False
        Assert.Equal("http://central-2/Crossroads/Help/Index.htm", WrapperHelper.GetOfflineHelpServerURI("Index.htm").ToString())
    End Sub

    <Fact>
    Public Sub WithNoHelpSystemUrlThereIsNoHelpUri()
        Dim config As XDocument = XDocument.Load(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)
        config.Descendants("add").Single(Function(e) e.Attribute("key")?.Value = "HelpSystemURL").Remove()
        Dim path As String = IO.Path.GetTempFileName()
        config.Save(path)
        ' A separate AppDomain reads a copy of the configuration without HelpSystemURL, leaving
        ' the current domain's configuration untouched.
        Dim domain As AppDomain = AppDomain.CreateDomain("NoHelpSystemURL", Nothing, New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, .ConfigurationFile = path})
        Try
            domain.DoCallBack(AddressOf AskForTheHelpUri)
            ' The callback reports through domain data, where none stands for a Nothing result.
            Assert.Equal("none", domain.GetData("help"))
        Finally
            ' Unloading and deleting happen in Finally, so neither the domain nor the temporary
            ' file outlives a failed assertion.
            AppDomain.Unload(domain)
            IO.File.Delete(path)
        End Try
    End Sub

    Private Shared Sub AskForTheHelpUri()
        ' Runs inside the other domain and stores a String, which can cross back to the calling
        ' domain.
        AppDomain.CurrentDomain.SetData("help", If(WrapperHelper.GetOfflineHelpServerURI("Index.htm")?.ToString(), "none"))
    End Sub
End Class
