' Declares the public class MilitaryStatus in Crossroads.Model.Lookup, with an empty body.
Namespace Crossroads.Model.Lookup

Public Class MilitaryStatus
End Class

End Namespace
