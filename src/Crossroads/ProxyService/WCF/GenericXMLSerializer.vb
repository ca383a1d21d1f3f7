' Wraps a DataContractSerializer for a single type behind the XmlObjectSerializer base, passing
' each read and write call straight to it, so it can be used wherever an XmlObjectSerializer is
' expected.
Imports System.Runtime.Serialization
Imports System.Security.Permissions
Imports System.Xml

Namespace Crossroads.ProxyService.WCF
Public Class GenericXMLSerializer
    Inherits XmlObjectSerializer

    ''' <summary>
    ''' Created once in the constructor; being public and writable, replacing it changes what every
    ''' override delegates to.
    ''' </summary>
    Public _Serializer As DataContractSerializer

    ''' <summary>
    ''' The given type fixes the root contract that is read and written.
    ''' </summary>
    Public Sub New(ByVal Type As Type)
        _Serializer = New DataContractSerializer(Type)
    End Sub

    Public Overrides Function IsStartObject(ByVal reader As XmlDictionaryReader) As Boolean
        IsStartObject = _Serializer.IsStartObject(reader)
    End Function

    Public Overrides Function ReadObject(ByVal reader As XmlDictionaryReader, ByVal verifyObjectName As Boolean) As Object
        ReadObject = _Serializer.ReadObject(reader, verifyObjectName)
    End Function

    Public Overrides Sub WriteEndObject(writer As XmlDictionaryWriter)
        _Serializer.WriteEndObject(writer)
    End Sub

    Public Overrides Sub WriteObjectContent(writer As XmlDictionaryWriter, graph As Object)
        _Serializer.WriteObjectContent(writer, graph)
    End Sub

    Public Overrides Sub WriteStartObject(writer As XmlDictionaryWriter, graph As Object)
        _Serializer.WriteStartObject(writer, graph)
    End Sub

End Class
End Namespace
