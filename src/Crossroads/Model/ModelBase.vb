' Declares the public class ModelBase in Crossroads.Model; no model class here inherits it.
Namespace Crossroads.Model

Public Class ModelBase
End Class

End Namespace
