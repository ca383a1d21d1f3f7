' Declares the public class OutreachOrganizationContactPerson in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class OutreachOrganizationContactPerson
End Class

End Namespace
