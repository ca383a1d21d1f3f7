' Declares the public class NavDashboardItem in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NavDashboardItem
End Class

End Namespace
