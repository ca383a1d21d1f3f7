' Declares the public class State in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class State
End Class

End Namespace
