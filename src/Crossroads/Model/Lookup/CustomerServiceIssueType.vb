' Declares the public class CustomerServiceIssueType in Crossroads.Model.Lookup, with an empty
' body.
Namespace Crossroads.Model.Lookup

Public Class CustomerServiceIssueType
End Class

End Namespace
