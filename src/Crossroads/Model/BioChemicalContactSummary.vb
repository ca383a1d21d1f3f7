' Declares BioChemicalContactSummary, a public Crossroads.Model class that has no members.
Namespace Crossroads.Model

Public Class BioChemicalContactSummary
End Class

End Namespace
