' Declares the enumeration BatchProcessEnum whose single member None equals 0, the default of any
' unassigned variable.
Namespace Crossroads.Model.Lookup

Public Enum BatchProcessEnum
    None = 0
End Enum

End Namespace
