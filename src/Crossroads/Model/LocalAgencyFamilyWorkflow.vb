' Declares the public class LocalAgencyFamilyWorkflow in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LocalAgencyFamilyWorkflow
End Class

End Namespace
