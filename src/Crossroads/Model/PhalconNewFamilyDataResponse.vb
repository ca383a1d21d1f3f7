' Declares the public class PhalconNewFamilyDataResponse in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PhalconNewFamilyDataResponse
End Class

End Namespace
