' Declares the public class HL7Lookup in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class HL7Lookup
End Class

End Namespace
