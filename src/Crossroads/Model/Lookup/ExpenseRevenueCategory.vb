' Declares ExpenseRevenueCategory with the nested enumeration ExpenseRevenueCategory.Category,
' whose single member None equals 0.
Namespace Crossroads.Model.Lookup

Public Class ExpenseRevenueCategory
    Public Enum Category
        None = 0
    End Enum
End Class

End Namespace
