' Declares the public class MasterCalendarDayAsset in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MasterCalendarDayAsset
End Class

End Namespace
