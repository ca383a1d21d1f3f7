' Declares the public class MedicaidBillingFileFilter in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MedicaidBillingFileFilter
End Class

End Namespace
