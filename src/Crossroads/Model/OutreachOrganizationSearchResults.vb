' Declares the public class OutreachOrganizationSearchResults in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class OutreachOrganizationSearchResults
End Class

End Namespace
