' Declares the public class MIStoEBTBatchFile in Crossroads.Model, with an empty body.
Namespace Crossroads.Model

Public Class MIStoEBTBatchFile
End Class

End Namespace
