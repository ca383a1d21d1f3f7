' Declares an empty class sharing its name with Crossroads.Model.MonitoringVisitObservation; code
' importing both namespaces must qualify it.
Namespace Crossroads.Model.Lookup

Public Class MonitoringVisitObservation
End Class

End Namespace
