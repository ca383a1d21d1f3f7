' Declares the public class FoodInstrumentParticipation in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FoodInstrumentParticipation
End Class

End Namespace
