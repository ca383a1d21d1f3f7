' Declares the public class CommunicationPreference in Crossroads.Model.Lookup, with an empty
' body.
Namespace Crossroads.Model.Lookup

Public Class CommunicationPreference
End Class

End Namespace
