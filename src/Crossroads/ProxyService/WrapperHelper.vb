' Helpers for building service and help-system URLs that point at an offline server instead of the
' online one. GetOfflineEndPointAddress and GetOfflineHelpServerURI both split a URL into
' protocol, host and application path. They then rebuild it around the offline server name from
' DisconnectedParameters. The service wrappers call the former when IsOffline is true.
' GetHostNameFromEndpointAddress uses the same protocol stripping to return just the host part.
Imports System.Configuration
Imports Crossroads.Model

Namespace Crossroads.ProxyService
Public Class WrapperHelper
    ''' <summary>
    ''' Tells the wrappers whether to redirect to offline endpoints; as written it returns False.
    ''' </summary>
    Public Shared Function IsOffline() As Boolean
        Return False
    End Function

    Public Shared Function GetOfflineEndPointAddress(ByVal OnlineServiceAddress As String, ServiceName As String, Optional isBrowserHosted As Boolean = True) As String
        Dim server As String = "Unknown"
        Dim UrlAddress As String
        Dim serviceAddress As String

        If ServiceName = "File" Then
            serviceAddress = "CrossroadsFileService.svc"
        Else
            serviceAddress = ServiceName & "DataService.svc"
        End If

        DisconnectedParameters.GetOfflineInfo(isBrowserHosted)
        If DisconnectedParameters.OfflineServerName IsNot Nothing Then
            server = DisconnectedParameters.OfflineServerName
        End If

        UrlAddress = OnlineServiceAddress

        Dim applicationAddress As String
        Dim tmpProtocol As String = "http://"
        If UrlAddress.IndexOf("https://") = 0 Then tmpProtocol = "https://"

        UrlAddress = UrlAddress.ToString.Replace(tmpProtocol, "")
        ' The address needs a path after the host: with no slash past it, LastIndexOf on the next
        ' line gives -1 and Substring throws.
        UrlAddress = UrlAddress.Substring(UrlAddress.IndexOf("/") + 1)
        applicationAddress = UrlAddress.Substring(0, UrlAddress.LastIndexOf("/"))

        server = server.Replace("\", "/")

        ' A server value of the form host/path overrides both host and application path, but only
        ' when both parts are non-blank; otherwise the value is used whole as the host.
        If server.Contains("/") Then
            Dim serverParts As String()
            serverParts = server.Split("/".ToCharArray(), 2)

            If Not (String.IsNullOrWhiteSpace(serverParts(0)) OrElse String.IsNullOrWhiteSpace(serverParts(1))) Then
                server = serverParts(0)
                applicationAddress = serverParts(1)
            End If
        End If

        UrlAddress = tmpProtocol + server + "/" + applicationAddress + "/" + serviceAddress

        Return UrlAddress
    End Function

    Public Shared Function GetHostNameFromEndpointAddress(EndpointAddress As String) As String
        Dim UrlAddress As String
        Dim tmpProtocol As String = "http://"

        UrlAddress = EndpointAddress
        If UrlAddress.IndexOf("https://") = 0 Then tmpProtocol = "https://"

        UrlAddress = UrlAddress.ToString.Replace(tmpProtocol, "")
        Return UrlAddress.Substring(0, UrlAddress.IndexOf("/"))
    End Function

    Public Shared Function GetOfflineHelpServerURI(ByVal HelpLink As String) As Uri
        Dim UrlAddress As String
        Dim uri As Uri

        UrlAddress = ConfigurationManager.AppSettings.Item("HelpSystemURL")
        ' A missing or empty HelpSystemURL setting yields Nothing instead of a URI.
        If String.IsNullOrEmpty(UrlAddress) Then Return Nothing

        ' The trailing slash makes the LastIndexOf below land at the end, so the last path segment
        ' stays in appPath.
        If UrlAddress.Substring(UrlAddress.Length - 1, 1) <> "/" Then
            UrlAddress = UrlAddress & "/"
        End If

        If Not DisconnectedParameters.Online Then
            Dim tmpProtocol As String = "http://"

            Dim appPath As String
            Dim server As String = String.Empty
            If DisconnectedParameters.OfflineServerName IsNot Nothing Then
                server = DisconnectedParameters.OfflineServerName
            Else
                ' Without a stored offline server name, the name is fetched from the common data
                ' service, which is a remote call.
                server = DataServicesFactory.GetCommonDataservice.GetServerName
            End If
            If UrlAddress.ToLower.IndexOf("https://") = 0 Then tmpProtocol = "https://"
            UrlAddress = UrlAddress.ToString.Replace(tmpProtocol, "")
            UrlAddress = UrlAddress.Substring(UrlAddress.IndexOf("/") + 1)
            appPath = UrlAddress.Substring(0, UrlAddress.LastIndexOf("/"))
            UrlAddress = tmpProtocol + server + "/" + appPath + "/"
        End If

        ' RelativeOrAbsolute lets the combined string parse even when it has no scheme.
        uri = New Uri(UrlAddress + HelpLink, UriKind.RelativeOrAbsolute)
        Return uri
    End Function

End Class
End Namespace
