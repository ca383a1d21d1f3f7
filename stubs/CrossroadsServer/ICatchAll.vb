Imports System.ServiceModel
Imports System.ServiceModel.Channels

Namespace CrossroadsServer

''' <summary>
''' Takes every request, whatever its action, as a raw message.
''' </summary>
<ServiceContract>
Public Interface ICatchAll
    <OperationContract(Action:="*", ReplyAction:="*")>
    Function Handle(ByVal request As Message) As Message
End Interface

End Namespace
