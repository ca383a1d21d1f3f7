' Declares the public class OutreachOrganizationSiteType in Crossroads.Model.Lookup, with an empty
' body.
Namespace Crossroads.Model.Lookup

Public Class OutreachOrganizationSiteType
End Class

End Namespace
