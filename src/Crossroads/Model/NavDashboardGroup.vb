' Declares the public class NavDashboardGroup in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NavDashboardGroup
End Class

End Namespace
