' Declares the public class ManualTemplate in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class ManualTemplate
End Class

End Namespace
