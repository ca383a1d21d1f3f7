' Declares the public class MasterCalendarConflict in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MasterCalendarConflict
End Class

End Namespace
