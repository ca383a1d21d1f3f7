' Declares MedicaidBillingDetailStatus with the nested enumeration
' MedicaidBillingDetailStatus.Status, whose single member None equals 0.
Namespace Crossroads.Model.Lookup

Public Class MedicaidBillingDetailStatus
    Public Enum Status
        None = 0
    End Enum
End Class

End Namespace
