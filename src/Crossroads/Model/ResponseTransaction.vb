' Declares a public class whose only member is an empty nested public class, Duplicate.
Namespace Crossroads.Model

Public Class ResponseTransaction
    Public Class Duplicate
    End Class
End Class

End Namespace
