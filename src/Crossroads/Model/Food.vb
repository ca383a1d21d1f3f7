' Declares the public class Food in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class Food
End Class

End Namespace
