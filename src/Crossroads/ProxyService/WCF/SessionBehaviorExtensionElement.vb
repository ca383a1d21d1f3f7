' Configuration extension element through which a WCF config file attaches SessionEndpointBehavior
' to an endpoint; CreateBehavior returns a new instance on each call.
Imports System.ServiceModel.Description
Imports System.ServiceModel.Configuration
Imports System.ServiceModel.Channels

Namespace Crossroads.ProxyService.WCF
Public Class SessionBehaviorExtensionElement
    Inherits BehaviorExtensionElement


    Public Overrides ReadOnly Property BehaviorType() As Type
        Get
            Return GetType(SessionEndpointBehavior)
        End Get
    End Property

    Protected Overrides Function CreateBehavior() As Object
        Return New SessionEndpointBehavior
    End Function

End Class
End Namespace
