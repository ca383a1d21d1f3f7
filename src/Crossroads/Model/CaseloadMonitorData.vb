' Declares CaseloadMonitorData, which nests the enumerations DataCategory and DataSubcategory,
' each holding only None, and an empty class FiscalYear.
Namespace Crossroads.Model

Public Class CaseloadMonitorData
    Public Enum DataCategory
        None = 0
    End Enum

    Public Enum DataSubcategory
        None = 0
    End Enum

    Public Class FiscalYear
    End Class
End Class

End Namespace
