' Declares the public class FamilySearch_Result in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FamilySearch_Result
End Class

End Namespace
