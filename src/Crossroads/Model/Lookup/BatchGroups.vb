' Declares the enumeration BatchGroups whose single member None equals 0, the default of any
' unassigned BatchGroups variable.
Namespace Crossroads.Model.Lookup

Public Enum BatchGroups
    None = 0
End Enum

End Namespace
