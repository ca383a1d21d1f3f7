' Declares the public class FundAllocationDetailSearchResult in Crossroads.Model with an empty
' body.
Namespace Crossroads.Model

Public Class FundAllocationDetailSearchResult
End Class

End Namespace
