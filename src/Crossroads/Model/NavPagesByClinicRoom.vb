' Declares the public class NavPagesByClinicRoom in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NavPagesByClinicRoom
End Class

End Namespace
