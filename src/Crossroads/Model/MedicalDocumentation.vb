' Declares MedicalDocumentation with the nested enumeration
' MedicalDocumentation.ContainsSubcategory, whose single member None equals 0.
Namespace Crossroads.Model

Public Class MedicalDocumentation
    Public Enum ContainsSubcategory
        None = 0
    End Enum
End Class

End Namespace
