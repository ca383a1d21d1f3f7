' Declares the public class IndividualDetailedCarePlan in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class IndividualDetailedCarePlan
End Class

End Namespace
