' Declares the public class PrintLabelType in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class PrintLabelType
End Class

End Namespace
