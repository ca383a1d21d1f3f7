' Declares the public class MCHProductInventory in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MCHProductInventory
End Class

End Namespace
