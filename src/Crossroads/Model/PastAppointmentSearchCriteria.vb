' Declares the public class PastAppointmentSearchCriteria in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PastAppointmentSearchCriteria
End Class

End Namespace
