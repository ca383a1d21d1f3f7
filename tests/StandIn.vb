Imports CrossroadsServer
Imports Crossroads.Model

' The tests share one stand-in server, hosted in the test run, and AppUser.LoggedInUser, so they
' run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The stand-in server on every address of the client configuration, started once for the run.
''' </summary>
Public Class StandInFixture
    Implements IDisposable

    Public ReadOnly Server As New StandInServer(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)

    Public Sub New()
        Server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Dispose()
    End Sub
End Class

<CollectionDefinition("stand-in")>
Public Class StandInCollection
    Implements ICollectionFixture(Of StandInFixture)
End Class

''' <summary>
''' Base of the tests that call through the stand-in: each starts with user 42 logged in, no
''' requests received and no replies set.
''' </summary>
<Collection("stand-in")>
Public MustInherit Class StandInTests
    Protected ReadOnly Server As StandInServer

    Protected Sub New(ByVal fixture As StandInFixture)
        Server = fixture.Server
        Server.Received.Clear()
        Server.Replies.Clear()
        AppUser.LoggedInUser = New AppUser With {.ID = 42}
    End Sub

    ''' <summary>Makes the stand-in answer the operation with this result element.</summary>
    Protected Sub Reply(ByVal action As String, ByVal ParamArray content As XElement())
        ReplyIn(action.Substring(0, action.IndexOf("/I")), action, content)
    End Sub

    ''' <summary>The same, for a reply whose elements stand in another namespace than the action's.</summary>
    Protected Sub ReplyIn(ByVal ns As XNamespace, ByVal action As String, ByVal ParamArray content As XElement())
        Dim operation As String = action.Substring(action.LastIndexOf("/") + 1)
        Server.Replies(action) = New XElement(ns + (operation & "Response"), content.Select(Function(e) New XElement(ns + e.Name.LocalName, e.Nodes())))
    End Sub

    ''' <summary>The one request received, checked to have come to the address with the action and UserID 42.</summary>
    Protected Function OnlyRequest(ByVal address As String, ByVal action As String) As XElement
        Dim request As ReceivedRequest = Assert.Single(Server.Received)
        Assert.Equal(action, request.Action)
        Assert.Equal("http://localhost:8731/Crossroads/" & address, request.Address)
        Assert.Equal(42, request.UserID)
        Return request.Body
    End Function

    ''' <summary>The text of each argument element of a request body, by name.</summary>
    Protected Shared Function Args(ByVal body As XElement) As Dictionary(Of String, String)
        Return body.Elements().ToDictionary(Function(e) e.Name.LocalName, Function(e) e.Value)
    End Function
End Class
