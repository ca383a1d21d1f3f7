' Declares the public class FundAllocation in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FundAllocation
End Class

End Namespace
