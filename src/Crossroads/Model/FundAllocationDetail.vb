' Declares the public class FundAllocationDetail in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FundAllocationDetail
End Class

End Namespace
