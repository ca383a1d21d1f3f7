' Configuration extension element that lets a WCF config file attach SecurityEndpointBehavior to
' an endpoint, creating a new behavior instance each time one is requested.
Imports System.ServiceModel.Description
Imports System.ServiceModel.Configuration

Namespace Crossroads.ProxyService.WCF
Public Class SecurityBehaviorExtentionElement
    Inherits BehaviorExtensionElement

    Public Overrides ReadOnly Property BehaviorType() As Type
        Get
            Return GetType(SecurityEndpointBehavior)
        End Get
    End Property
    Protected Overrides Function CreateBehavior() As Object
        Return New SecurityEndpointBehavior()
    End Function
End Class

End Namespace
