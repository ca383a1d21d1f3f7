' Keeps the process's offline connection settings in one shared OfflineInfo instance and persists
' them to isolated storage. DisconnectedParameters exposes that instance through shared
' properties, so GetOfflineInfo must run before any of them is read or set; otherwise the access
' meets a null OfflineConnectionInfo. OfflineInfo loads its values when constructed. A hub file
' holds the web services location, database connection string and optional server ID joined by
' '~', and a separate file holds the offline server name. Without a hub file, OfflineInfo asks the
' login data service instead. Each setter rewrites the matching file at once.
Namespace Crossroads.ProxyService

Public NotInheritable Class DisconnectedParameters

    Private Shared _clientType As Model.ClientTypeEnum
    ''' <summary>
    ''' Null until GetOfflineInfo runs; every shared property below reads or writes through it.
    ''' </summary>
    Public Shared OfflineConnectionInfo As OfflineInfo

    Public Shared Property OfflineServerName() As String
        Get
            Return OfflineConnectionInfo.OfflineServerName
        End Get
        Set(ByVal value As String)
            OfflineConnectionInfo.OfflineServerName = value
        End Set
    End Property

    Public Shared ReadOnly Property IsConfiguredToUseOfflineServer() As Boolean
        Get
            ' True once a server name has been loaded or set; an empty string counts as not
            ' configured.
            Return Not (String.IsNullOrEmpty(OfflineConnectionInfo.OfflineServerName))
        End Get
    End Property


    Public Shared Property DisconnectedServerID() As Integer
        Get
            Return OfflineConnectionInfo.DisconnectedServerId
        End Get
        Set(value As Integer)
            OfflineConnectionInfo.DisconnectedServerId = value
        End Set
    End Property

    Public Shared Property Online As Boolean = True

    Public Shared ReadOnly Property IsOfflineServer As Boolean
        Get
            Return OfflineConnectionInfo.IsOfflineHub
        End Get
    End Property

    Public Shared Property DatabaseConnectionString As String
        Get
            Return OfflineConnectionInfo.DatabaseConnectionString
        End Get
        Set(value As String)
            OfflineConnectionInfo.DatabaseConnectionString = value
        End Set
    End Property


    Public Shared Property WebServicesLocation As String
        Get
            Return OfflineConnectionInfo.WebServicesLocation
        End Get
        Set(value As String)
            OfflineConnectionInfo.WebServicesLocation = value
        End Set
    End Property




    ''' <summary>
    ''' Replaces the shared instance with a freshly loaded one, so calling it again rereads the
    ''' storage files.
    ''' </summary>
    Public Shared Sub GetOfflineInfo(Optional isBrowserHosted As Object = True)
        OfflineConnectionInfo = Nothing
        OfflineConnectionInfo = New OfflineInfo(isBrowserHosted)
    End Sub
    ''' <summary>
    ''' Reloads the settings and then deletes only the hub file; the freshly loaded values stay in
    ''' memory and the offline server file is left in place.
    ''' </summary>
    Public Shared Sub RemoveOfflineInfo(Optional isBrowserHosted As Object = True)
        GetOfflineInfo(isBrowserHosted)
        OfflineConnectionInfo.DeleteFile()
    End Sub
End Class

''' <summary>
''' Holds one snapshot of the offline settings; the two file names come from the
''' OfflineServerFileName and IsHubServerFileName application settings.
''' </summary>
Public Class OfflineInfo
    Private _databaseConnectionString As String
    Private _offlineServerFileName As String = System.Configuration.ConfigurationManager.AppSettings.Item("OfflineServerFileName")
    Private _hubFileName As String = System.Configuration.ConfigurationManager.AppSettings.Item("IsHubServerFileName")
    Private _disconnectedServerId As Integer
    Private _webServicesLocation As String
    Private _offlineServerName As String
    Private _isOfflineHub As Boolean

    Public Sub New(Optional ByVal isBrowserHosted As Object = True)
        _offlineServerName = Nothing
        _webServicesLocation = Nothing
        _databaseConnectionString = Nothing
        _isOfflineHub = False
        ' When isBrowserHosted is False nothing is read, leaving the values Nothing, False and 0.
        If isBrowserHosted Then
            Dim iso As System.IO.IsolatedStorage.IsolatedStorageFile = System.IO.IsolatedStorage.IsolatedStorageFile.GetUserStoreForApplication
            Dim streamReader As System.IO.StreamReader


            If iso.FileExists(_hubFileName) Then
                streamReader = New System.IO.StreamReader(New System.IO.IsolatedStorage.IsolatedStorageFileStream(_hubFileName, IO.FileMode.Open, iso))
                ' Line breaks are stripped before splitting, so a trailing newline does not end up
                ' inside the last field.
                Dim fileContent As String = streamReader.ReadToEnd().Replace(ControlChars.Cr, String.Empty).Replace(ControlChars.Lf, String.Empty)
                streamReader.Close()
                ' Example: content "loc~conn~7" gives location "loc", connection string "conn" and
                ' server ID 7; a missing or blank third field leaves the ID at 0.
                Dim arr As String() = fileContent.Split("~"c)
                _webServicesLocation = arr(0)
                _databaseConnectionString = arr(1)
                If arr.Count > 2 Then
                    _disconnectedServerId = IIf(String.IsNullOrWhiteSpace(arr(2)), 0, arr(2))
                End If
                IsOfflineHub = True
            Else
                ' With no hub file, the login data service decides whether this machine is a
                ' disconnected hub and, if so, supplies the server ID and name.
                If Model.DataServicesFactory.GetLoginDataservice().IsDisconnectedHub() Then
                    _isOfflineHub = True
                    _disconnectedServerId = Model.DataServicesFactory.GetLoginDataservice().GetServerID()
                    _offlineServerName = Model.DataServicesFactory.GetLoginDataservice().GetServerName()

                End If
            End If


            ' Read last, so a name stored in this file overrides any name obtained from the login
            ' data service above.
            If iso.FileExists(_offlineServerFileName) Then
                streamReader = New System.IO.StreamReader(New System.IO.IsolatedStorage.IsolatedStorageFileStream(_offlineServerFileName, IO.FileMode.Open, iso))
                _offlineServerName = streamReader.ReadToEnd().Replace(ControlChars.Cr, String.Empty).Replace(ControlChars.Lf, String.Empty)
                streamReader.Close()
            End If
        End If
    End Sub

    Public Property DatabaseConnectionString As String
        Get
            ' An empty stored value falls back to the security data service on every read, and
            ' WriteFile reads through this property, so it can persist that fetched string.
            If String.IsNullOrEmpty(_databaseConnectionString) Then
                Return Model.DataServicesFactory.GetSecurityDataservice().GetDatabaseConnectionInfo
            Else
                Return _databaseConnectionString
            End If
        End Get
        Set(value As String)
            _databaseConnectionString = value
            ' Setting any one value rewrites the whole hub file with all three values.
            WriteFile()
        End Set
    End Property
    Public Property DisconnectedServerId As Integer
        Get
            Return _disconnectedServerId
        End Get
        Set(value As Integer)
            _disconnectedServerId = value
            WriteFile()
        End Set
    End Property


    Public Property OfflineServerName As String
        Get
            Return _offlineServerName
        End Get
        Set(ByVal value As String)
            _offlineServerName = value
            WriteOfflineServerFile(value)
        End Set
    End Property

    Public Property WebServicesLocation As String
        Get
            Return _webServicesLocation
        End Get
        Set(ByVal value As String)
            _webServicesLocation = value
            WriteFile()
            ' Writes both files, so the offline server file afterwards holds this location string,
            ' while _offlineServerName in memory keeps its previous value.
            WriteOfflineServerFile(value)
        End Set
    End Property

    Public Property IsOfflineHub As Boolean
        Get
            Return _isOfflineHub
        End Get
        Set(value As Boolean)
            _isOfflineHub = value
        End Set
    End Property

    ''' <summary>
    ''' Removes only the hub file; the in-memory values and IsOfflineHub are not reset.
    ''' </summary>
    Public Sub DeleteFile()
        Dim iso As System.IO.IsolatedStorage.IsolatedStorageFile = Framework.FileStorage.GetIsolatedStorageFile()
        If iso.FileExists(_hubFileName) Then
            iso.DeleteFile(_hubFileName)
        End If
    End Sub
    Private Sub WriteOfflineServerFile(ByVal OfflineServer As String)
        Dim iso As System.IO.IsolatedStorage.IsolatedStorageFile = Framework.FileStorage.GetIsolatedStorageFile()
        If iso.FileExists(_offlineServerFileName) Then
            iso.DeleteFile(_offlineServerFileName)
        End If
        Dim isfs As System.IO.IsolatedStorage.IsolatedStorageFileStream = New System.IO.IsolatedStorage.IsolatedStorageFileStream(_offlineServerFileName, IO.FileMode.Create, iso)
        Dim streamWritter As System.IO.StreamWriter = New System.IO.StreamWriter(isfs)
        streamWritter.Write(OfflineServer)
        streamWritter.Close()
    End Sub
    Private Sub WriteFile()
        Dim iso As System.IO.IsolatedStorage.IsolatedStorageFile = Framework.FileStorage.GetIsolatedStorageFile
        If iso.FileExists(_hubFileName) Then
            iso.DeleteFile(_hubFileName)
        End If

        ' Fields are joined with '~' in the order the constructor splits them: location,
        ' connection string, server ID, for example "loc~conn~7".
        Dim ServerInfo As String = _webServicesLocation & "~" & DatabaseConnectionString() & "~" & DisconnectedServerId.ToString()
        Dim isfs As System.IO.IsolatedStorage.IsolatedStorageFileStream = New System.IO.IsolatedStorage.IsolatedStorageFileStream(_hubFileName, IO.FileMode.Create, iso)
        Dim streamWritter As System.IO.StreamWriter = New System.IO.StreamWriter(isfs)
        streamWritter.Write(ServerInfo)
        streamWritter.Close()

        ' Once a hub file has been written, the instance reports itself as a hub, matching what
        ' the constructor concludes when it finds that file on reload.
        IsOfflineHub = True
    End Sub

End Class

End Namespace
