' Declares the public class EducationalBuy in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class EducationalBuy
End Class

End Namespace
