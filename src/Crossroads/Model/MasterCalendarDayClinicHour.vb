' Declares the public class MasterCalendarDayClinicHour in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MasterCalendarDayClinicHour
End Class

End Namespace
