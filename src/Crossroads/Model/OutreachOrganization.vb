' Declares the public class OutreachOrganization in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class OutreachOrganization
End Class

End Namespace
