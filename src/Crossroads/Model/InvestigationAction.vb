' Declares the public class InvestigationAction in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class InvestigationAction
End Class

End Namespace
