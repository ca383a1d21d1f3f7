' Defines an empty public class; instances carry no data beyond what Object provides.
Namespace Crossroads.Model

Public Class ZipCode
End Class

End Namespace
