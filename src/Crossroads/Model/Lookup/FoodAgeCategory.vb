' Declares the public class FoodAgeCategory in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class FoodAgeCategory
End Class

End Namespace
