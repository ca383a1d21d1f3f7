' Declares the public class AltitudeBloodWorkAdjustment in Crossroads.Model.Lookup, with an empty
' body.
Namespace Crossroads.Model.Lookup

Public Class AltitudeBloodWorkAdjustment
End Class

End Namespace
