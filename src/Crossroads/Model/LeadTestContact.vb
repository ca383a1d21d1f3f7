' Declares the public class LeadTestContact in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LeadTestContact
End Class

End Namespace
