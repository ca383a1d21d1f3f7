Namespace Crossroads.Framework.Network

''' <summary>
''' A mail message in a form that can travel to the common data service's SendMail.
''' </summary>
Public Class SerializeableMailMessage
End Class

End Namespace
