' Declares an empty class sharing its name with
' Crossroads.Model.Lookup.MonitoringVisitObservation; importing both namespaces requires
' qualification.
Namespace Crossroads.Model

Public Class MonitoringVisitObservation
End Class

End Namespace
