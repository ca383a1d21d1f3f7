' Declares the public class OutreachIndividualCommunicationPreference in Crossroads.Model.Lookup,
' with an empty body.
Namespace Crossroads.Model.Lookup

Public Class OutreachIndividualCommunicationPreference
End Class

End Namespace
