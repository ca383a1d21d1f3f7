' Declares the public class NutritionalEducationProvider in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NutritionalEducationProvider
End Class

End Namespace
