' Defines an empty public class; instances carry no data beyond what Object provides.
Namespace Crossroads.Model

Public Class StaffEventToScannedDocument
End Class

End Namespace
