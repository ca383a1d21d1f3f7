' Declares the public class VerbalAlternateFormat in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class VerbalAlternateFormat
End Class

End Namespace
