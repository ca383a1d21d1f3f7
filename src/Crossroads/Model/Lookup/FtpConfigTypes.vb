' Declares the enumeration FtpConfigTypes whose single member None equals 0, the default of any
' unassigned variable.
Namespace Crossroads.Model.Lookup

Public Enum FtpConfigTypes
    None = 0
End Enum

End Namespace
