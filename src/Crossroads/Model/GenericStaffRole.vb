' Declares empty class GenericStaffRole, returned by two IAppointmentDataService lookups.
Namespace Crossroads.Model

Public Class GenericStaffRole
End Class

End Namespace
