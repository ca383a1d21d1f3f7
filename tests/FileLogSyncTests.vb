' Exercises the operations the server actually carries out: storing, returning and deleting files,
' saving a log message with its type, and a sync channel built from its configured endpoint name.
' Upload returns a generated file name that Download and Delete then take, so the file test's
' steps must run in that order.
Imports System.ServiceModel
Imports Crossroads.Logging

''' <summary>
''' The file service, the log saver and the sync contract, through their configured endpoints.
''' </summary>
Public Class FileLogSyncTests
    Inherits StandInTests

    Public Sub New(ByVal fixture As StandInFixture)
        MyBase.New(fixture)
    End Sub

    <Fact>
    Public Sub AFileUploadedComesBackAsSentAndIsDeleted()
        Dim files As New CrossroadsFileService.CrossroadsFileServiceClient()
        ' The bytes include 0, 255 and a carriage return and line feed, so any text conversion of
        ' the stream would show up as a mismatch.
        Dim sent As Byte() = {0, 1, 2, 250, 255, 13, 10}
        Dim stored = files.Upload(New CrossroadsFileService.FileStreamInfo(".pdf", "Scans", New IO.MemoryStream(sent)))

        Dim downloaded = files.Download(stored)
        Assert.Equal(sent, downloaded.Data)
        Assert.Equal(".pdf", downloaded.FileExtension)

        ' The first Delete reports success because the file existed and is now gone; the second
        ' finds nothing, so it reports failure.
        Assert.True(files.Delete(stored).Success)
        Assert.False(IO.File.Exists(IO.Path.Combine(Server.FileFolder, stored.FileName)))
        Assert.False(files.Delete(stored).Success)
    End Sub

    <Fact>
    Public Sub ALogTypedObjectTravelsWithItsType()
        Call New LogSaverService.LogSaverClient().Save(New LogMessage().WithMethodEntryText("Entry()", "Save"))
        ' The single child of the request body is the log object, and its type attribute must name
        ' the concrete LogMessage class.
        Dim log As XElement = OnlyRequest("LogSaver.svc", "http://tempuri.org/ILogSaver/Save").Elements().Single()
        Assert.Equal("Crossroads.Logging.LogMessage", log.Attribute(XName.Get("Type", "http://schemas.microsoft.com/2003/10/Serialization/")).Value)
        Assert.Equal("Save: Entry()", log.Value)
    End Sub

    <Fact>
    Public Sub ASyncChannelFromItsConfiguredEndpointCallsTheService()
        Const Action As String = "http://tempuri.org/ISyncService/DownloadFile"
        ReplyIn("http://tempuri.org/", Action, New XElement("DownloadFileResult", Convert.ToBase64String({7, 8, 9})))
        Dim sync As SyncService.ISyncService = New ChannelFactory(Of SyncService.ISyncService)("WSHttpBinding_ISyncService").CreateChannel()
        Assert.Equal(New Byte() {7, 8, 9}, sync.DownloadFile("clinic-12.sdf"))
        Assert.Equal("clinic-12.sdf", Args(OnlyRequest("SyncService.svc", Action))("fileName"))
    End Sub
End Class
