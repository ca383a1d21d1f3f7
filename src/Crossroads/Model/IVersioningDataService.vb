Namespace Crossroads.Model

''' <summary>
''' What the application calls on the VersioningDataService; VersioningDataServiceWrapper implements it over the
''' generated WCF client.
''' </summary>
Public Interface IVersioningDataService
    Function GetStateDatabaseVersion() As System.Collections.Generic.Dictionary(Of Integer, String)
    Function OfflineCanConnnect() As String
    Function GetCrossroadsReleaseSourcePath() As String
    Function GetStateDatabaseSqlScripts() As System.Collections.Generic.Dictionary(Of Integer, String())
    Function GetStateApplicationVersion() As String
End Interface

End Namespace
