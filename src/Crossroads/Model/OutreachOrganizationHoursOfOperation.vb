' Declares the public class OutreachOrganizationHoursOfOperation in Crossroads.Model, with an
' empty body.
Namespace Crossroads.Model

Public Class OutreachOrganizationHoursOfOperation
End Class

End Namespace
