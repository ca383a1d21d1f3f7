' Declares the public class MandatoryTrainingVendor in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MandatoryTrainingVendor
End Class

End Namespace
