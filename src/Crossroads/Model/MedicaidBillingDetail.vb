' Declares the public class MedicaidBillingDetail in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MedicaidBillingDetail
End Class

End Namespace
