' Declares the public class MasterCalendarSlot in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MasterCalendarSlot
End Class

End Namespace
