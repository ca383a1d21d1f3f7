' Replaces the message formatter of a marked operation, on the client proxy and on the service
' dispatcher, with one that writes and reads the body through NetDataContractSerializer. Applying
' the behavior installs a NetDataContractFormatter built from the operation description, which
' takes the first message as the request and the second as the reply. Serializing hands a
' PartsWriter to Message.CreateMessage. That writer puts a wrapper element around the return
' value, if any, followed by each part in body order. Deserializing reads the same layout back in
' the same order, so PartsWriter and Read must change together.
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

    ''' <summary>
    ''' Left empty because the behavior adds nothing to the binding.
    ''' </summary>
    Public Sub AddBindingParameters(operationDescription As OperationDescription, bindingParameters As BindingParameterCollection) Implements IOperationBehavior.AddBindingParameters
    End Sub

    Public Sub ApplyClientBehavior(operationDescription As OperationDescription, clientOperation As ClientOperation) Implements IOperationBehavior.ApplyClientBehavior
        ' Replaces the proxy's formatter for this operation, so requests are written and replies
        ' are read by NetDataContractFormatter.
        clientOperation.Formatter = New NetDataContractFormatter(operationDescription)
    End Sub

    Public Sub ApplyDispatchBehavior(operationDescription As OperationDescription, dispatchOperation As DispatchOperation) Implements IOperationBehavior.ApplyDispatchBehavior
        ' Service side: incoming requests are read, and replies written, with the same
        ' wrapper-then-parts layout.
        dispatchOperation.Formatter = New NetDataContractFormatter(operationDescription)
    End Sub

    Public Sub Validate(operationDescription As OperationDescription) Implements IOperationBehavior.Validate
    End Sub

    ''' <summary>
    ''' Writes and reads the operation's wrapped messages, the return value and each part with a
    ''' NetDataContractSerializer of that part's name and namespace.
    ''' </summary>
    Private Class NetDataContractFormatter
        Implements IClientMessageFormatter, IDispatchMessageFormatter

        ''' <summary>
        ''' Kept so that each call can reuse the message's action and body layout without looking it
        ''' up again.
        ''' </summary>
        Private ReadOnly m_Request As MessageDescription
        Private ReadOnly m_Reply As MessageDescription

        Public Sub New(ByVal operationDescription As OperationDescription)
            ' Takes Messages(0) as the request and Messages(1) as the reply, so the operation must
            ' describe both messages.
            m_Request = operationDescription.Messages(0)
            m_Reply = operationDescription.Messages(1)
        End Sub

        Public Function SerializeRequest(messageVersion As MessageVersion, parameters() As Object) As Message Implements IClientMessageFormatter.SerializeRequest
            ' Client call: parameters holds the inputs by part Index. A request has no return
            ' value to write, so Nothing is passed as the result.
            Return Message.CreateMessage(messageVersion, m_Request.Action, New PartsWriter(m_Request.Body, Nothing, parameters))
        End Function

        Public Function DeserializeReply(message As Message, parameters() As Object) As Object Implements IClientMessageFormatter.DeserializeReply
            ' Fills the out and ByRef slots of parameters from the reply, and returns the
            ' deserialized return value.
            Return Read(message, m_Reply.Body, parameters)
        End Function

        Public Sub DeserializeRequest(message As Message, parameters() As Object) Implements IDispatchMessageFormatter.DeserializeRequest
            ' Fills the input slots. Any return value that Read finds in a request body is
            ' discarded.
            Read(message, m_Request.Body, parameters)
        End Sub

        Public Function SerializeReply(messageVersion As MessageVersion, parameters() As Object, result As Object) As Message Implements IDispatchMessageFormatter.SerializeReply
            ' Writes result first, then each reply part taken from parameters by its Index.
            Return Message.CreateMessage(messageVersion, m_Reply.Action, New PartsWriter(m_Reply.Body, result, parameters))
        End Function

        ''' <summary>
        ''' Reads the wrapper start element, then the return value, then each part in order. The
        ''' elements must arrive in exactly the order in which PartsWriter writes them.
        ''' </summary>
        Private Shared Function Read(ByVal message As Message, ByVal body As MessageBodyDescription, ByVal parameters() As Object) As Object
            Dim result As Object = Nothing
            Using reader As XmlDictionaryReader = message.GetReaderAtBodyContents()
                reader.ReadStartElement(body.WrapperName, body.WrapperNamespace)
                ' With no return value, or a Void one, there is no element to read, and result
                ' stays Nothing.
                If body.ReturnValue IsNot Nothing AndAlso body.ReturnValue.Type IsNot GetType(Void) Then
                    result = New NetDataContractSerializer(body.ReturnValue.Name, body.ReturnValue.Namespace).ReadObject(reader)
                End If
                For Each part As MessagePartDescription In body.Parts
                    ' The part's Index chooses its slot, so parameters must be long enough for the
                    ' largest Index.
                    parameters(part.Index) = New NetDataContractSerializer(part.Name, part.Namespace).ReadObject(reader)
                Next
            End Using
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Writes the body that Read expects: the wrapper element, then the return value, then the
    ''' parts.
    ''' </summary>
    Private Class PartsWriter
        Inherits BodyWriter

        Private ReadOnly m_Body As MessageBodyDescription
        ''' <summary>
        ''' Return value to write. It is Nothing when a request is being serialized.
        ''' </summary>
        Private ReadOnly m_Result As Object
        Private ReadOnly m_Values() As Object

        Public Sub New(ByVal body As MessageBodyDescription, ByVal result As Object, ByVal values() As Object)
            ' True marks the body as buffered, so it can be written more than once.
            MyBase.New(True)
            m_Body = body
            m_Result = result
            m_Values = values
        End Sub

        Protected Overrides Sub OnWriteBodyContents(writer As XmlDictionaryWriter)
            writer.WriteStartElement(m_Body.WrapperName, m_Body.WrapperNamespace)
            ' Uses the same Void test as Read, so the two stay aligned on whether a return element
            ' exists.
            If m_Body.ReturnValue IsNot Nothing AndAlso m_Body.ReturnValue.Type IsNot GetType(Void) Then
                Call New NetDataContractSerializer(m_Body.ReturnValue.Name, m_Body.ReturnValue.Namespace).WriteObject(writer, m_Result)
            End If
            For Each part As MessagePartDescription In m_Body.Parts
                ' The part's name and namespace name the element. Read builds its serializer from
                ' the same pair to read the element back.
                Call New NetDataContractSerializer(part.Name, part.Namespace).WriteObject(writer, m_Values(part.Index))
            Next
            ' Closes the wrapper element opened at the start of the body.
            writer.WriteEndElement()
        End Sub
    End Class

End Class

End Namespace
