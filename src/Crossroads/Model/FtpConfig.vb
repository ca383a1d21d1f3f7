' Declares the public class FtpConfig in Crossroads.Model with an empty body.
Namespace Crossroads.Model

Public Class FtpConfig
End Class

End Namespace
