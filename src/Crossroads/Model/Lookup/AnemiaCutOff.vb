' Declares the public class AnemiaCutOff in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class AnemiaCutOff
End Class

End Namespace
