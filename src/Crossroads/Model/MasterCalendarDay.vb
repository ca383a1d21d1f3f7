' Declares the public class MasterCalendarDay in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MasterCalendarDay
End Class

End Namespace
