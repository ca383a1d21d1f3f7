' Declares the public class Phone in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class Phone
End Class

End Namespace
