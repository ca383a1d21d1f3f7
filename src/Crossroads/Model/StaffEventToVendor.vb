' Declares an empty public class in Crossroads.Model with no members or behavior.
Namespace Crossroads.Model

Public Class StaffEventToVendor
End Class

End Namespace
