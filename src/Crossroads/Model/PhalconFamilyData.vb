' Declares the public class PhalconFamilyData in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class PhalconFamilyData
End Class

End Namespace
