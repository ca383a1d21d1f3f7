Imports Crossroads.ProxyService

Namespace Crossroads.Model

''' <summary>
''' Where the application gets its data services: each call hands back a new wrapper of the
''' library for that service.
''' </summary>
Public NotInheritable Class DataServicesFactory

    Public Shared Function GetLoginDataservice() As ILoginDataService
        Return New LoginDataServiceWrapper()
    End Function

    Public Shared Function GetSecurityDataservice() As ISecurityDataService
        Return New SecurityDataServiceWrapper()
    End Function

    Public Shared Function GetCommonDataservice() As ICommonDataService
        Return New CommonDataServiceWrapper()
    End Function

End Class

End Namespace
