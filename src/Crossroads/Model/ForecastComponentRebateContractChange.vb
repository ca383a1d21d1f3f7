' Declares the public class ForecastComponentRebateContractChange in Crossroads.Model with an
' empty body.
Namespace Crossroads.Model

Public Class ForecastComponentRebateContractChange
End Class

End Namespace
