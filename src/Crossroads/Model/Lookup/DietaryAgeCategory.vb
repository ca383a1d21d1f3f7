' Declares the public class DietaryAgeCategory in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class DietaryAgeCategory
End Class

End Namespace
