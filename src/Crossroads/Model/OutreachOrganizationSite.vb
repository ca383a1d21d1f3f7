' Declares the public class OutreachOrganizationSite in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class OutreachOrganizationSite
End Class

End Namespace
