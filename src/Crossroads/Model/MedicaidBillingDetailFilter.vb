' Declares the public class MedicaidBillingDetailFilter in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MedicaidBillingDetailFilter
End Class

End Namespace
