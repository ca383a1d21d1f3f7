' Declares the public class CustomerServiceIssueStatus in Crossroads.Model.Lookup, with an empty
' body.
Namespace Crossroads.Model.Lookup

Public Class CustomerServiceIssueStatus
End Class

End Namespace
