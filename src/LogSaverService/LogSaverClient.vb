' Gives callers a synchronous WCF client for the log saver contract, built on ClientBase. Each
' constructor only chooses how the endpoint is found: from configuration by default or by name,
' with an optional address override, or from an explicit binding and address. Save sends the log
' to the service over the channel.
Option Strict On
Option Explicit On


Namespace LogSaverService
    <System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    Public Class LogSaverClient
        Inherits System.ServiceModel.ClientBase(Of ILogSaver)
        Implements ILogSaver

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Log is typed Object, so the service's serializer must know the runtime type of whatever
        ''' is passed, or the call fails when the message is serialized.
        ''' </summary>
        Public Sub Save(ByVal Log As Object) Implements ILogSaver.Save
            MyBase.Channel.Save(Log)
        End Sub
    End Class
End Namespace
