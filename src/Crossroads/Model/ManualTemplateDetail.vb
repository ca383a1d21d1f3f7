' Declares the public class ManualTemplateDetail in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class ManualTemplateDetail
End Class

End Namespace
