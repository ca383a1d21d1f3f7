' Declares the public class InvestigationPerson in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class InvestigationPerson
End Class

End Namespace
