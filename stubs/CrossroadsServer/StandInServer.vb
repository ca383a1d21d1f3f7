' STAND-IN: this is not the back-end server, which is not rebuilt here. It hosts, on loopback, every
' service address that the client configuration names, on the binding that configuration uses, and
' records and prints each request: its action, address, UserID header and body. A data service is
' answered with an empty reply to its operation. Only the file service and the log saver do real
' work: files are stored in a folder of the stand-in's own, and each log is written out with its type.
Imports System.IO
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Xml

Namespace CrossroadsServer

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, ConcurrencyMode:=ConcurrencyMode.Multiple, AddressFilterMode:=AddressFilterMode.Any)>
Public Class StandInServer
    Implements ICatchAll, IDisposable

    Private Const FILE_NAMESPACE As String = "http://tempuri.org/"
    Private ReadOnly m_ConfigPath As String
    Private ReadOnly m_Output As TextWriter
    Private ReadOnly m_Hosts As New List(Of ServiceHost)

    ''' <summary>Every request received so far, oldest first.</summary>
    Public ReadOnly Property Received As New List(Of ReceivedRequest)

    ''' <summary>A reply body for an action, set only by a test's own call; it replaces the empty reply.</summary>
    Public ReadOnly Property Replies As New Dictionary(Of String, XElement)

    ''' <summary>Where uploaded files are kept.</summary>
    Public ReadOnly Property FileFolder As String = Path.Combine(Path.GetTempPath(), "CrossroadsServerFiles")

    Public Sub New(ByVal clientConfigPath As String, Optional ByVal output As TextWriter = Nothing)
        m_ConfigPath = clientConfigPath
        m_Output = If(output, TextWriter.Null)
    End Sub

    Public Sub Start()
        Dim binding As New CustomBinding(New TextMessageEncodingBindingElement(MessageVersion.Soap12WSAddressing10, Text.Encoding.UTF8),
                                         New HttpTransportBindingElement() With {.MaxReceivedMessageSize = Integer.MaxValue})
        ' One host an address: Mono's HTTP transport listens only on the first endpoint of a host.
        For Each endpoint In XDocument.Load(m_ConfigPath).Descendants("client").Elements("endpoint")
            Dim host As New ServiceHost(Me)
            host.AddServiceEndpoint(GetType(ICatchAll), binding, endpoint.Attribute("address").Value)
            host.Open()
            m_Hosts.Add(host)
        Next
    End Sub

    Public Function Handle(ByVal request As Message) As Message Implements ICatchAll.Handle
        Dim item As New ReceivedRequest With {.Action = request.Headers.Action, .Address = request.Headers.To?.ToString()}
        For i As Integer = 0 To request.Headers.Count - 1
            If request.Headers(i).Name = "UserID" Then item.UserID = request.Headers.GetHeader(Of Integer)(i)
        Next
        Using reader As XmlDictionaryReader = request.GetReaderAtBodyContents()
            item.Body = XElement.Load(reader.ReadSubtree())
        End Using
        SyncLock Received
            Received.Add(item)
        End SyncLock
        m_Output.WriteLine("{0} at {1}, UserID {2}{3}{4}", item.Action, item.Address, item.UserID, Environment.NewLine, item.Body)

        Dim replyHeaders As New List(Of MessageHeader)
        Dim reply As XElement = Answer(item, request, replyHeaders)
        Dim message As Message = Message.CreateMessage(request.Version, item.Action & "Response", reply.CreateReader())
        For Each header In replyHeaders
            message.Headers.Add(header)
        Next
        Return message
    End Function

    ''' <summary>
    ''' The body of the reply: for the file service and the log saver the outcome of their work,
    ''' for every other operation its Response element in the request's namespace, empty.
    ''' </summary>
    Private Function Answer(ByVal item As ReceivedRequest, ByVal request As Message, ByVal replyHeaders As List(Of MessageHeader)) As XElement
        Dim ns As XNamespace = item.Body.Name.Namespace
        Dim given As XElement = Nothing
        If Replies.TryGetValue(item.Action, given) Then Return given
        Dim file As XNamespace = FILE_NAMESPACE
        Select Case item.Action
            Case FILE_NAMESPACE & "ICrossroadsFileService/Upload"
                Dim extension As String = request.Headers.GetHeader(Of String)("FileExtension", FILE_NAMESPACE)
                Dim name As String = Guid.NewGuid().ToString("N") & extension
                Directory.CreateDirectory(FileFolder)
                IO.File.WriteAllBytes(Path.Combine(FileFolder, name), Convert.FromBase64String(item.Body.Element(file + "Stream").Value))
                Return New XElement(file + "ServerFileInfo", New XElement(file + "FileName", name))
            Case FILE_NAMESPACE & "ICrossroadsFileService/Download"
                Dim name As String = Path.GetFileName(item.Body.Element(file + "FileName").Value)
                replyHeaders.Add(MessageHeader.CreateHeader("FileExtension", FILE_NAMESPACE, Path.GetExtension(name)))
                Return New XElement(file + "DownloadDataInfo", New XElement(file + "Data", Convert.ToBase64String(IO.File.ReadAllBytes(Path.Combine(FileFolder, name)))))
            Case FILE_NAMESPACE & "ICrossroadsFileService/Delete"
                Dim stored As String = Path.Combine(FileFolder, Path.GetFileName(item.Body.Element(file + "FileName").Value))
                Dim existed As Boolean = IO.File.Exists(stored)
                IO.File.Delete(stored)
                Return New XElement(file + "FileOperationResult", New XElement(file + "Success", existed AndAlso Not IO.File.Exists(stored)))
            Case FILE_NAMESPACE & "ILogSaver/Save"
                Dim log As XElement = item.Body.Elements().First()
                m_Output.WriteLine("Log saved: {0}, {1}", log.Attribute(XName.Get("Type", "http://schemas.microsoft.com/2003/10/Serialization/"))?.Value, log)
        End Select
        Return New XElement(ns + (item.Body.Name.LocalName & "Response"))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each host In m_Hosts
            host.Close()
        Next
    End Sub

End Class

End Namespace
