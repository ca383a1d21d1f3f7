' Declares the public class LanguageSpoken in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class LanguageSpoken
End Class

End Namespace
