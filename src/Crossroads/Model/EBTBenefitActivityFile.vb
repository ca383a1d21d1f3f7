' Declares EBTBenefitActivityFile, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class EBTBenefitActivityFile
End Class

End Namespace
