' Declares the public class VoterRegistration in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class VoterRegistration
End Class

End Namespace
