' Declares an empty public class; the square brackets let the reserved word Operator serve as its
' name.
Namespace Crossroads.Model.Lookup

Public Class [Operator]
End Class

End Namespace
