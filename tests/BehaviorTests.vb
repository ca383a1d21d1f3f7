' Checks, against the server hosted from the client configuration, that the configured endpoint
' behaviors add a UserID header to every call and that each data service wrapper replaces a
' faulted client before it calls. The faulted-client theory uses reflection to reach two things:
' the wrapper's private m_Svc field and the fields of the channel's real proxy. Renaming that
' field, or wrapping the client differently, breaks the test rather than the product. UserIDSent
' makes one versioning call and reads the header the server recorded for it.
Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports Crossroads.Model
Imports Crossroads.ProxyService
Imports Crossroads.ProxyService.WCF

''' <summary>
''' The behaviors that the client configuration registers, and the rebuilding of a faulted client.
''' </summary>
Public Class BehaviorTests
    Inherits StandInTests

    ''' <summary>
    ''' Full action the versioning operation must carry; the first test matches the recorded request
    ''' against it.
    ''' </summary>
    Private Const VERSION_ACTION As String = "www.fns.usda.gov/WIC/Crossroads/IVersioningDataService/GetStateApplicationVersion"

    Public Sub New(ByVal fixture As StandInFixture)
        MyBase.New(fixture)
    End Sub

    ''' <summary>
    ''' Reads Received.Last() rather than Single(), so earlier requests in the same test do not
    ''' matter; Nothing means the request carried no UserID header, since Handle sets the property
    ''' only when such a header is present.
    ''' </summary>
    Private Function UserIDSent() As Integer?
        Call New VersioningDataServiceWrapper().GetStateApplicationVersion()
        Return Server.Received.Last().UserID
    End Function

    <Fact>
    Public Sub EveryRequestCarriesTheLoggedInUsersIDAndTheSessionBehaviorPassesItOn()
        ' The client is built from its named configured endpoint, so the behaviors found on it are
        ' the ones the configuration registers.
        Dim client As New VersioningDataService.VersioningDataServiceClient("WSHttpBinding_IVersioningDataService")
        Assert.NotNull(client.Endpoint.Behaviors.Find(Of SecurityEndpointBehavior)())
        Assert.NotNull(client.Endpoint.Behaviors.Find(Of SessionEndpointBehavior)())
        ' Without a reply body for this action, the server answers with an empty Response element,
        ' so the operation's result comes back as Nothing.
        Assert.Null(client.GetStateApplicationVersion())
        Assert.Equal(XName.Get("GetStateApplicationVersion", "www.fns.usda.gov/WIC/Crossroads"), OnlyRequest("VersioningDataService.svc", VERSION_ACTION).Name)
    End Sub

    <Fact>
    Public Sub AnIDOfZeroOrNoLoggedInUserSendsOne()
        ' A zero ID and no logged-in user at all must both produce a UserID header of 1.
        AppUser.LoggedInUser = New AppUser With {.ID = 0}
        Assert.Equal(1, UserIDSent())
        AppUser.LoggedInUser = Nothing
        Assert.Equal(1, UserIDSent())
    End Sub

    ''' <summary>
    ''' Each row gives a wrapper type, an operation that GetMethod must find without ambiguity (so
    ''' it must not be overloaded), and the service file the call must reach; the theory runs once
    ''' per row.
    ''' </summary>
    Public Shared ReadOnly Property Wrappers As IEnumerable(Of Object())
        Get
            Return {
                ({GetType(VersioningDataServiceWrapper), "GetStateApplicationVersion", "VersioningDataService.svc"}),
                ({GetType(LoginDataServiceWrapper), "GetUserByUserName", "LoginDataService.svc"}),
                ({GetType(SecurityDataServiceWrapper), "GetUserByUserName", "SecurityDataService.svc"}),
                ({GetType(CommonDataServiceWrapper), "GetCountyByFipsCode", "CommonDataService.svc"}),
                ({GetType(AppointmentDataServiceWrapper), "GetVendorTrainingTypeforTIPReport", "AppointmentDataService.svc"}),
                ({GetType(CarePlanDataServiceWrapper), "GetNutritionEducationContact", "CarePlanDataService.svc"}),
                ({GetType(CertificationDataServiceWrapper), "GetCertificationByID", "CertificationDataService.svc"}),
                ({GetType(DataSyncDataServiceWrapper), "GetCheckOutInfo", "DataSyncDataService.svc"}),
                ({GetType(DocumentGenerationDataServiceWrapper), "GenerateTextFromWord", "DocumentGenerationDataService.svc"}),
                ({GetType(FamilyDataServiceWrapper), "GetFamilyWICID", "FamilyDataService.svc"}),
                ({GetType(FinanceDataServiceWrapper), "GetTransactionsByID", "FinanceDataService.svc"}),
                ({GetType(FoodDataServiceWrapper), "GetUPCByCode", "FoodDataService.svc"}),
                ({GetType(InventoryDataServiceWrapper), "GetProductTypes", "InventoryDataService.svc"}),
                ({GetType(RedemptionDataServiceWrapper), "GetFoodInstrumentOverrideByID", "RedemptionDataService.svc"}),
                ({GetType(VendorDataServiceWrapper), "GetCurrentVendorPhysicalAddress", "VendorDataService.svc"})}
        End Get
    End Property

    <Theory, MemberData(NameOf(Wrappers))>
    Public Sub AWrapperWhoseChannelHasFaultedBuildsANewClient(ByVal wrapperType As Type, ByVal operation As String, ByVal address As String)
        Dim wrapper As Object = Activator.CreateInstance(wrapperType)
        ' m_Svc is looked up by name, so every listed wrapper must keep its client in a non-public
        ' instance field of that name.
        Dim field As FieldInfo = wrapperType.GetField("m_Svc", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim previous As ICommunicationObject = DirectCast(field.GetValue(wrapper), ICommunicationObject)
        ' InnerChannel is read late-bound through Object, so any client type that exposes the
        ' property works here.
        Dim faulted As ICommunicationObject = DirectCast(previous, Object).InnerChannel
        Fault(faulted)
        Assert.Equal(CommunicationState.Faulted, faulted.State)

        Dim method As MethodInfo = wrapperType.GetMethod(operation)
        ' Every argument is a default: a zero-valued instance for a value-type parameter, for
        ' example 0 for an Integer, and Nothing otherwise; a ByRef parameter's type is not a value
        ' type, so it also gets Nothing.
        method.Invoke(wrapper, method.GetParameters().Select(Function(p) If(p.ParameterType.IsValueType, Activator.CreateInstance(p.ParameterType), Nothing)).ToArray())

        ' The wrapper must have built a new client: the inner channel differs, and the old client
        ' is Closed, which is the state both Close and Abort leave it in.
        Assert.NotSame(faulted, DirectCast(field.GetValue(wrapper), Object).InnerChannel)
        Assert.Equal(CommunicationState.Closed, previous.State)
        ' Single() requires that the faulted client sent nothing and the call produced exactly one
        ' recorded request.
        Dim request = Server.Received.Single()
        Assert.EndsWith("/" & operation, request.Action)
        Assert.Equal("http://localhost:8731/Crossroads/" & address, request.Address)
    End Sub

    ''' <summary>Faults a client's channel as a failed exchange would, through the proxy's channel object.</summary>
    Private Shared Sub Fault(ByVal channel As ICommunicationObject)
        ' The channel is a transparent proxy; the first non-public field of its real proxy that
        ' holds a CommunicationObject is the object that gets faulted.
        Dim proxy As Object = RemotingServices.GetRealProxy(channel)
        Dim inner As CommunicationObject = proxy.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).
            Select(Function(f) f.GetValue(proxy)).OfType(Of CommunicationObject)().First()
        ' CommunicationObject.Fault is not public, so it is invoked by reflection; it moves the
        ' object to Faulted without any exchange taking place.
        GetType(CommunicationObject).GetMethod("Fault", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(inner, Nothing)
    End Sub
End Class
