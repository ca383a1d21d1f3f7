' Declares the public class IndividualDuplicateSearchResult in Crossroads.Model, with an empty
' body.
Namespace Crossroads.Model

Public Class IndividualDuplicateSearchResult
End Class

End Namespace
