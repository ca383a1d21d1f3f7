Imports System.Runtime.Serialization
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports System.Xml

Namespace Crossroads.Framework.Attributes

''' <summary>
''' Makes the messages of the operation it marks use the NetDataContractSerializer, which writes
''' each object with its type, so that a value typed Object travels as what it is. It works on the
''' client and on the service side alike.
''' </summary>
<AttributeUsage(AttributeTargets.Method)>
Public Class NetDataContractAttribute
    Inherits Attribute
    Implements IOperationBehavior

    Public Sub AddBindingParameters(operationDescription As OperationDescription, bindingParameters As BindingParameterCollection) Implements IOperationBehavior.AddBindingParameters
    End Sub

    Public Sub ApplyClientBehavior(operationDescription As OperationDescription, clientOperation As ClientOperation) Implements IOperationBehavior.ApplyClientBehavior
        UseNetDataContractSerializer(operationDescription)
    End Sub

    Public Sub ApplyDispatchBehavior(operationDescription As OperationDescription, dispatchOperation As DispatchOperation) Implements IOperationBehavior.ApplyDispatchBehavior
        UseNetDataContractSerializer(operationDescription)
    End Sub

    Public Sub Validate(operationDescription As OperationDescription) Implements IOperationBehavior.Validate
    End Sub

    Private Shared Sub UseNetDataContractSerializer(ByVal operationDescription As OperationDescription)
        Dim dataContractBehavior = operationDescription.Behaviors.Find(Of DataContractSerializerOperationBehavior)()
        If dataContractBehavior IsNot Nothing AndAlso Not TypeOf dataContractBehavior Is NetDataContractSerializerOperationBehavior Then
            operationDescription.Behaviors.Remove(dataContractBehavior)
            operationDescription.Behaviors.Add(New NetDataContractSerializerOperationBehavior(operationDescription))
        End If
    End Sub

    Private Class NetDataContractSerializerOperationBehavior
        Inherits DataContractSerializerOperationBehavior

        Public Sub New(ByVal operationDescription As OperationDescription)
            MyBase.New(operationDescription)
        End Sub

        Public Overrides Function CreateSerializer(type As Type, name As String, ns As String, knownTypes As IList(Of Type)) As XmlObjectSerializer
            Return New NetDataContractSerializer(name, ns)
        End Function

        Public Overrides Function CreateSerializer(type As Type, name As XmlDictionaryString, ns As XmlDictionaryString, knownTypes As IList(Of Type)) As XmlObjectSerializer
            Return New NetDataContractSerializer(name, ns)
        End Function
    End Class

End Class

End Namespace
