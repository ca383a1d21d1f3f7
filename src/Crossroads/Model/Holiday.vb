' Declares empty class Holiday, the element type of IAppointmentDataService holiday lists.
Namespace Crossroads.Model

Public Class Holiday
End Class

End Namespace
