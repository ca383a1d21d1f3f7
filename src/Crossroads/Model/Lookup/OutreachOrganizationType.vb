' Declares the public class OutreachOrganizationType in Crossroads.Model.Lookup, with an empty
' body.
Namespace Crossroads.Model.Lookup

Public Class OutreachOrganizationType
End Class

End Namespace
