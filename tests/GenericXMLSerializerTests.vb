' Writes a dictionary through GenericXMLSerializer and reads it back from the same stream, so
' writing and reading must agree on the root type given to the constructor.
Imports System.Xml
Imports Crossroads.ProxyService.WCF

Public Class GenericXMLSerializerTests

    <Fact>
    Public Sub EveryReadAndWriteGoesThroughTheRootTypesSerializer()
        Dim serializer As New GenericXMLSerializer(GetType(Dictionary(Of Integer, String)))
        Dim stream As New IO.MemoryStream()
        Using writer As XmlDictionaryWriter = XmlDictionaryWriter.CreateTextWriter(stream, Text.Encoding.UTF8, False)
            serializer.WriteObject(writer, New Dictionary(Of Integer, String) From {{3, "three"}})
        End Using
        ' The stream is rewound first; otherwise the reader would start at the end of what was
        ' written.
        stream.Position = 0
        Using reader As XmlDictionaryReader = XmlDictionaryReader.CreateTextReader(stream, XmlDictionaryReaderQuotas.Max)
            Assert.True(serializer.IsStartObject(reader))
            Assert.Equal("three", DirectCast(serializer.ReadObject(reader), Dictionary(Of Integer, String))(3))
        End Using
    End Sub
End Class
