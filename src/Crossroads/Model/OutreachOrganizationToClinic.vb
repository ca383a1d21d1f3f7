' Declares the public class OutreachOrganizationToClinic in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class OutreachOrganizationToClinic
End Class

End Namespace
