' Declares the public class LetterOfCredit in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class LetterOfCredit
End Class

End Namespace
