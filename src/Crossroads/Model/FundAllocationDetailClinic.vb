' Declares the public class FundAllocationDetailClinic in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FundAllocationDetailClinic
End Class

End Namespace
