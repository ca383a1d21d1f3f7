' Declares the public class LanguageRead in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class LanguageRead
End Class

End Namespace
