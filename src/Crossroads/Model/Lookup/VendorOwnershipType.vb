' Declares the enumeration VendorOwnershipType whose single member None equals 0, the default of
' any unassigned variable.
Namespace Crossroads.Model.Lookup

Public Enum VendorOwnershipType
    None = 0
End Enum

End Namespace
