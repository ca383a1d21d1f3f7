' Declares DataSyncCheckOutInfo, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class DataSyncCheckOutInfo
End Class

End Namespace
