' Declares the public class FarmersMarketCardDeactivation in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FarmersMarketCardDeactivation
End Class

End Namespace
