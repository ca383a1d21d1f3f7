' Declares the public class NavPagesByAppointmentType in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class NavPagesByAppointmentType
End Class

End Namespace
