' Declares the public class PreferredMethodOfContact in Crossroads.Model.Lookup, with an empty
' body.
Namespace Crossroads.Model.Lookup

Public Class PreferredMethodOfContact
End Class

End Namespace
