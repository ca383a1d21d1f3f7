' Declares ComplianceBuyFoodInstrumentDetail, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class ComplianceBuyFoodInstrumentDetail
End Class

End Namespace
