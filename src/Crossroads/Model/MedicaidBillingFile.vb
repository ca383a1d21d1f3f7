' Declares MedicaidBillingFile with the nested enumeration MedicaidBillingFile.ResolutionStatus,
' whose single member None equals 0.
Namespace Crossroads.Model

Public Class MedicaidBillingFile
    Public Enum ResolutionStatus
        None = 0
    End Enum
End Class

End Namespace
