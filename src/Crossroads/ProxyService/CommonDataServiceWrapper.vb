' Forwards each ICommonDataService call to a generated WCF proxy, so callers code against the
' model interface while every request is served by the remote common data service. The constructor
' runs CreateServiceClient once. That method reads the named endpoint from configuration, switches
' to an offline address with a lifted object-graph cap when WrapperHelper reports offline mode,
' and installs the credentials from GetClientCredentials. The proxy held in m_Svc is the only
' shared state. Each public method first checks whether that proxy's channel has faulted and
' rebuilds it if so, then forwards its arguments and hands back the reply. Some list results are
' copied through ToList on the way out, and ByRef arguments flow back from the service to the
' caller.
Imports System.ServiceModel
Namespace Crossroads.ProxyService
''' <summary>
''' Source for ICommonDataService Interface
''' </summary>

Public Class CommonDataServiceWrapper
    Inherits Model.DataServiceBase
    Implements Model.ICommonDataService

#Region " Fields "

    ''' <summary>
    ''' The only state in the class. It holds the current proxy and is replaced whenever its channel
    ''' has faulted. The wrapper caches no data, so every method is one remote call.
    ''' </summary>
    Private m_Svc As CommonDataService.CommonDataServiceClient

#End Region

#Region " Private Methods "

    ''' <summary>
    ''' Builds a new proxy and stores it in m_Svc. All setup here has to finish before the channel
    ''' is first used. Reading InnerChannel, which every wrapper method does, creates the channel
    ''' and opens the factory. After that, changes to the endpoint address or behaviors no longer
    ''' reach the channel. Keep any new endpoint tweaks inside this method, before it returns.
    ''' </summary>
    Private Sub CreateServiceClient()
        ' Abort is used instead of Close because Close throws when the old channel is Faulted,
        ' which is the state that leads to a rebuild after construction. Abort drops the old
        ' channel at once, with no graceful shutdown. On the call from the constructor m_Svc is
        ' still Nothing, so this step is skipped.
        If m_Svc IsNot Nothing Then m_Svc.Abort()
        ' The argument names an endpoint element in the client configuration file; it is not an
        ' address. The binding, address and contract all come from that element. If no element has
        ' this name, construction throws InvalidOperationException, both here and on every later
        ' rebuild.
        m_Svc = New CommonDataService.CommonDataServiceClient("WSHttpBinding_ICommonDataService")
        ' WrapperHelper.IsOffline is read again on every rebuild. A client rebuilt after a fault
        ' therefore follows the offline setting as it stands at that moment, which can differ from
        ' the setting seen when the wrapper was constructed.
        If WrapperHelper.IsOffline Then
            ' The offline address is computed from the configured address, so it must be read from
            ' the freshly built client before anything else changes the endpoint. Only the address
            ' is replaced; the binding and contract stay as configured.
            m_Svc.Endpoint.Address = New System.ServiceModel.EndpointAddress(WrapperHelper.GetOfflineEndPointAddress(m_Svc.Endpoint.Address.ToString, "Common", True))
            ' This is the offline path only. It raises the object-graph cap on every contract
            ' operation to Integer.MaxValue. The serializer default in .NET Framework is 65536
            ' objects per message, and a reply with more objects fails to deserialize. The online
            ' path leaves the cap at whatever the configuration sets.
            For Each operation As System.ServiceModel.Description.OperationDescription In m_Svc.Endpoint.Contract.Operations
                ' Find(Of T) searches this operation's behaviors by type and returns the first
                ' match, or Nothing when there is none.
                Dim dataContractBehavior As System.ServiceModel.Description.DataContractSerializerOperationBehavior = operation.Behaviors.Find(Of System.ServiceModel.Description.DataContractSerializerOperationBehavior)()
                ' Operations that use XmlSerializer formatting carry no
                ' DataContractSerializerOperationBehavior, so Find returns Nothing for them and
                ' they are skipped.
                If dataContractBehavior IsNot Nothing Then
                    ' Integer.MaxValue is 2147483647, so the number of objects in a reply
                    ' effectively stops limiting deserialization. Size limits set on the binding,
                    ' such as the maximum received message size, still apply and can still reject
                    ' a large reply.
                    dataContractBehavior.MaxItemsInObjectGraph = Integer.MaxValue
                End If
            Next
        End If

        ' The endpoint behaviors collection is keyed by type and holds at most one
        ' ClientCredentials. Adding a second one without removing the first throws
        ' ArgumentException, so the Remove has to come before the Add.
        Dim cred As System.ServiceModel.Description.ClientCredentials = m_Svc.ChannelFactory.Endpoint.Behaviors.Find(Of System.ServiceModel.Description.ClientCredentials)()
        ' m_Svc.ChannelFactory.Endpoint is the same ServiceEndpoint as m_Svc.Endpoint used above,
        ' so the address, the operation behaviors and the credentials all end up on one endpoint.
        ' If no ClientCredentials behavior is present, cred is Nothing and this removal finds
        ' nothing to take out; the Add below still runs.
        m_Svc.ChannelFactory.Endpoint.Behaviors.Remove(cred)
        ' The credentials from GetClientCredentials replace any configured in the endpoint
        ' element, for every call made through this client. This runs after the offline branch, so
        ' online and offline clients get the same credentials.
        m_Svc.ChannelFactory.Endpoint.Behaviors.Add(GetClientCredentials(True))

    End Sub

#End Region

#Region " Methods "

    ''' <summary>
    ''' MyBase.New runs first, so base-class state exists before CreateServiceClient calls
    ''' GetClientCredentials. Building the client here means m_Svc is set before any method can read
    ''' InnerChannel. A missing endpoint element therefore fails at construction, not at the first
    ''' call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' If CreateServiceClient throws, the exception leaves the constructor and no wrapper
        ' object is produced. A caller therefore never holds a wrapper whose m_Svc is Nothing, and
        ' the later fault checks can read InnerChannel without a Nothing test.
        CreateServiceClient()

    End Sub


    ''' <summary>
    ''' The path is sent to the service as given; no local file is touched.
    ''' </summary>
    Public Function DeleteFileInternal(ByVal relativeFilePath As String, ByRef errorMessage As String) As Boolean Implements Model.ICommonDataService.DeleteFileInternal

        ' A client whose channel has faulted cannot be used again, because every call on it throws
        ' CommunicationObjectFaultedException. So the client is rebuilt before the call. Only the
        ' Faulted state is tested. The call that causes a fault is not retried: its exception
        ' reaches the caller, and the next call through this wrapper gets a new client. Every
        ' method below repeats this check, and a new method needs it too.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            ' CreateServiceClient replaces m_Svc. The call below therefore reads the field again
            ' and goes through the new client, while the reference tested above was the old one.
            CreateServiceClient()
        End If

        ' Assigning to the function name sets the return value, as in every method here.
        ' errorMessage is ByRef all the way to the service, so any text the service writes into it
        ' reaches the caller. The wrapper adds nothing to it.
        DeleteFileInternal = m_Svc.DeleteFileInternal(relativeFilePath, errorMessage)


    End Function

    Public Function DeleteFileUpload(ByVal relativeFilePath As String, ByRef errorMessage As String) As Boolean Implements Model.ICommonDataService.DeleteFileUpload

        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
        End If

        ' The contract is the same as DeleteFileInternal: the path goes out unchanged, the Boolean
        ' is the service's answer, and errorMessage is rewritten from the reply. If the service
        ' leaves errorMessage as it was, the caller gets its own original text back.
        DeleteFileUpload = m_Svc.DeleteFileUpload(relativeFilePath, errorMessage)


    End Function


    ''' <summary>
    ''' The directory string is the service's view. Nothing here checks that it exists on this
    ''' machine.
    ''' </summary>
    Public Function GetUploadedDirectory() As String Implements Model.ICommonDataService.GetUploadedDirectory

        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
        End If

        ' No arguments are sent, so the directory returned is decided entirely on the service
        ' side. In offline mode that is whichever host the offline endpoint from
        ' CreateServiceClient reaches.
        GetUploadedDirectory = m_Svc.GetUploadedDirectory()


    End Function


    Public Function GetCheckOutInfo(ClinicID As Integer) As Model.DataSyncCheckOutInfo Implements Model.ICommonDataService.GetCheckOutInfo

        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
        End If

        ' ClinicID is sent as is, with no range check here, so zero or a negative value reaches
        ' the service. Whatever object the service returns is handed back without any check.
        GetCheckOutInfo = m_Svc.GetCheckOutInfo(ClinicID)

    End Function

    Public Function GetServerName() As String Implements Model.ICommonDataService.GetServerName

        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
        End If

        ' The name describes the host behind the current endpoint. When WrapperHelper reports
        ' offline mode, that is the offline address set in CreateServiceClient, not the configured
        ' one.
        GetServerName = m_Svc.GetServerName()

    End Function

    Public Function GetServerID() As Integer Implements Model.ICommonDataService.GetServerID

        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
        End If

        ' An Integer result can never be Nothing, so the caller always receives a number. The
        ' wrapper does not validate it or treat any value as special.
        GetServerID = m_Svc.GetServerID()

    End Function

    Public Function GetDatabaseName() As String Implements Model.ICommonDataService.GetDatabaseName

        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
        End If

        ' Like GetServerName, this reports the service side's view and follows whichever endpoint,
        ' online or offline, the current client was built with.
        GetDatabaseName = m_Svc.GetDatabaseName()

    End Function

    Public Function AddOrUpdateBatchGroup(batchGroup As Model.Lookup.BatchGroup) As Integer Implements Model.ICommonDataService.AddOrUpdateBatchGroup

        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
        End If

        ' batchGroup is serialized into the request, so changes the service makes to its copy are
        ' not written back into the caller's object. Only the returned Integer carries the
        ' service's result.
        AddOrUpdateBatchGroup = m_Svc.AddOrUpdateBatchGroup(batchGroup)


    End Function

    Public Function GetClientType(ByVal machineName As String) As Model.ClientTypeEnum Implements Model.ICommonDataService.GetClientType

        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
        End If

        ' machineName is forwarded as given. The wrapper does not fill in the local machine name
        ' when the caller passes Nothing, and the enum value comes back exactly as the service
        ' chose it.
        GetClientType = m_Svc.GetClientType(machineName)

    End Function


    Public Function GetAllCheckoutedClinicIDs() As String Implements Model.ICommonDataService.GetAllCheckoutedClinicIDs

        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
        End If

        ' The IDs arrive as one String rather than a list. Any splitting or parsing is left to the
        ' caller, and the wrapper imposes no format on it.
        GetAllCheckoutedClinicIDs = m_Svc.GetAllCheckoutedClinicIDs()


    End Function


    Public Function GetBatchGroup(batchGroupId As Integer) As Model.Lookup.BatchGroup Implements Model.ICommonDataService.GetBatchGroup

        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
        End If

        ' Each call deserializes a fresh BatchGroup, so two calls with the same batchGroupId yield
        ' two distinct objects. Compare them by their values, not by reference.
        GetBatchGroup = m_Svc.GetBatchGroup(batchGroupId)

    End Function

    Public Function IsDisconnectedHub() As Boolean Implements Model.ICommonDataService.IsDisconnectedHub
        ' The single-line If has the same effect as the block form used in the methods above.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The Boolean is decided by the service. It is separate from WrapperHelper.IsOffline,
        ' which only affects which address CreateServiceClient uses and does not feed into this
        ' result.
        IsDisconnectedHub = m_Svc.IsDisconnectedHub()
    End Function

    ''' <summary>
    ''' This returns nothing. If the call faults the channel, the exception reaches the caller and
    ''' the next call through the wrapper rebuilds the client.
    ''' </summary>
    Public Sub BadServiceCall() Implements Model.ICommonDataService.BadServiceCall

        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.BadServiceCall()

    End Sub

    Public Function GetApplicationVersion() As String Implements Model.ICommonDataService.GetApplicationVersion
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The version string is produced on the service side and is not parsed here. Any
        ' comparison with a local version is up to the caller.
        GetApplicationVersion = m_Svc.GetApplicationVersion()
    End Function

    ''' <summary>
    ''' The lookup arrives as a raw byte array, and the wrapper does not decode or check it.
    ''' GetConfigurationLookup2 below returns bytes the same way.
    ''' </summary>
    Public Function GetConfigurationLookup(Name As String) As Byte() Implements Model.ICommonDataService.GetConfigurationLookup
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        GetConfigurationLookup = m_Svc.GetConfigurationLookup(Name)
    End Function

    Public Function GetConfigurationLookup2(TypeName As String, EntitySetName As String) As Byte() Implements Model.ICommonDataService.GetConfigurationLookup2
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' TypeName and EntitySetName travel as two separate strings. The wrapper neither combines
        ' nor validates them, and the byte array comes back undecoded, as in
        ' GetConfigurationLookup.
        GetConfigurationLookup2 = m_Svc.GetConfigurationLookup2(TypeName, EntitySetName)
    End Function

    Public Function GetAllCounties() As System.Collections.Generic.IList(Of Model.County) Implements Model.ICommonDataService.GetAllCounties
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' ToList copies the proxy result into a new List, so callers get a resizable IList no
        ' matter what collection type the proxy returns. If the service returns Nothing, ToList
        ' throws ArgumentNullException here instead of passing Nothing on. VB lets the empty
        ' argument list after GetAllCounties be left off; the operation is still called.
        GetAllCounties = m_Svc.GetAllCounties.ToList
    End Function

    Public Function GetAllCountiesFilterByStateID(IDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.IList(Of Model.County) Implements Model.ICommonDataService.GetAllCountiesFilterByStateID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' IDs is serialized as given, even when it holds no items. The reply is then copied by
        ' ToList, which throws ArgumentNullException if the service returns Nothing.
        GetAllCountiesFilterByStateID = m_Svc.GetAllCountiesFilterByStateID(IDs).ToList
    End Function

    Public Function GetCountyByFipsCode(fipsCode As String) As Model.County Implements Model.ICommonDataService.GetCountyByFipsCode
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The code is passed as text, so any leading zeros survive the trip. The wrapper neither
        ' normalizes nor checks the code before sending it.
        GetCountyByFipsCode = m_Svc.GetCountyByFipsCode(fipsCode)
    End Function

    Public Function GetFipsCodesByCountyIDs(countyIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, String) Implements Model.ICommonDataService.GetFipsCodesByCountyIDs
        ' The fault check runs before the call, as in every method, so the Dictionary below is
        ' always requested through a live or freshly rebuilt client.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Dictionary results are returned as the proxy gives them, with no ToList copy. So a
        ' Nothing from the service reaches the caller as Nothing, unlike the list methods that
        ' call ToList.
        GetFipsCodesByCountyIDs = m_Svc.GetFipsCodesByCountyIDs(countyIDs)
    End Function

    Public Function GetCountyIDsByFipsCodes(fipsCodes As System.Collections.Generic.List(Of String)) As System.Collections.Generic.Dictionary(Of String, Integer) Implements Model.ICommonDataService.GetCountyIDsByFipsCodes
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The reply is a Dictionary from String to Integer, the opposite key and value types of
        ' GetFipsCodesByCountyIDs. It is returned uncopied, and a Dictionary holds each key at
        ' most once whatever duplicates fipsCodes contains.
        GetCountyIDsByFipsCodes = m_Svc.GetCountyIDsByFipsCodes(fipsCodes)
    End Function

    Public Function GetZipCodeData(Zip As String) As Model.ZipCode Implements Model.ICommonDataService.GetZipCodeData
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Zip is a String, so its format is up to the caller. The wrapper sends it unchanged and
        ' returns the service's ZipCode with no Nothing check.
        GetZipCodeData = m_Svc.GetZipCodeData(Zip)
    End Function

    Public Function GetAllZipcodes() As System.Collections.Generic.IList(Of Model.ZipCode) Implements Model.ICommonDataService.GetAllZipcodes
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The whole set comes back in one reply. On the online path, where the object-graph cap is
        ' whatever the configuration sets, a large result like this can fail to deserialize.
        ' ToList then copies what arrived.
        GetAllZipcodes = m_Svc.GetAllZipcodes.ToList
    End Function

    Public Function GetZipCodesByID(zipCodeIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, String) Implements Model.ICommonDataService.GetZipCodesByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' zipCodeIDs is forwarded as given. Duplicates and ordering are left for the service to
        ' handle, and the Dictionary comes back without a ToList-style copy.
        GetZipCodesByID = m_Svc.GetZipCodesByID(zipCodeIDs)
    End Function

    Public Function GetIDsByZipCodes(zipCodes As System.Collections.Generic.List(Of String)) As System.Collections.Generic.Dictionary(Of String, Integer) Implements Model.ICommonDataService.GetIDsByZipCodes
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' zipCodes keeps its order and any repeats in the request. Matching codes to IDs happens
        ' only on the service, never in this wrapper.
        GetIDsByZipCodes = m_Svc.GetIDsByZipCodes(zipCodes)
    End Function

    Public Function GetAllZipCodesByStateIDs(StateIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.IList(Of Model.ZipCode) Implements Model.ICommonDataService.GetAllZipCodesByStateIDs
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' ToList hands the caller its own new List, so it can add or remove items without touching
        ' the collection the proxy produced.
        GetAllZipCodesByStateIDs = m_Svc.GetAllZipCodesByStateIDs(StateIDs).ToList
    End Function


    Public Function GetZipCodeByCode(ZIPCode As String) As Model.ZipCode Implements Model.ICommonDataService.GetZipCodeByCode
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' This takes the same kind of String argument as GetZipCodeData but calls a separate
        ' service operation. Neither wrapper method routes through the other, so each returns
        ' exactly what its own operation returns.
        GetZipCodeByCode = m_Svc.GetZipCodeByCode(ZIPCode)
    End Function

    Public Function GetZipcodesByCity(City As String) As System.Collections.Generic.IList(Of Model.ZipCode) Implements Model.ICommonDataService.GetZipcodesByCity
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' City is sent exactly as typed. Any handling of case or spacing happens on the service,
        ' and the reply is copied into a new List.
        GetZipcodesByCity = m_Svc.GetZipcodesByCity(City).ToList
    End Function

    Public Function GetZipcodesByCounty(CountyID As Integer) As System.Collections.Generic.IList(Of Model.ZipCode) Implements Model.ICommonDataService.GetZipcodesByCounty
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The county ID goes out as an Integer. Because ToList copies the reply, each call returns
        ' a new List even for the same CountyID.
        GetZipcodesByCounty = m_Svc.GetZipcodesByCounty(CountyID).ToList
    End Function

    ''' <summary>
    ''' Unlike GetAllZipCodesByStateIDs, this result is not copied with ToList. The proxy's List is
    ''' returned directly, and Nothing passes through unchanged.
    ''' </summary>
    Public Function GetStateZipcodes(StateID As Integer) As System.Collections.Generic.List(Of Model.ZipCode) Implements Model.ICommonDataService.GetStateZipcodes
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        GetStateZipcodes = m_Svc.GetStateZipcodes(StateID)
    End Function

    Public Function GetStateZipcodesLatestUpdate(StateID As Integer) As Date Implements Model.ICommonDataService.GetStateZipcodesLatestUpdate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Date is a value type, so the result is always a Date and never Nothing. The value is the
        ' service's, and the wrapper does not adjust it.
        GetStateZipcodesLatestUpdate = m_Svc.GetStateZipcodesLatestUpdate(StateID)
    End Function

    Public Sub WriteAudit(NewIndividualID As Integer, PossibleMatchedIndividualIDs As System.Collections.Generic.List(Of Integer)) Implements Model.ICommonDataService.WriteAudit
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' PossibleMatchedIndividualIDs is serialized as it stands when the call starts. No value
        ' comes back, so the caller learns of a failure only if an exception reaches it.
        m_Svc.WriteAudit(NewIndividualID, PossibleMatchedIndividualIDs)
    End Sub

    Public Function GetClinicConfiguration(ClinicID As Integer) As Model.ClinicConfiguration Implements Model.ICommonDataService.GetClinicConfiguration
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' A new ClinicConfiguration is deserialized on each call. The wrapper keeps no copy, so
        ' any caching keyed on GetClinicConfigurationTimeStamp is up to the caller.
        GetClinicConfiguration = m_Svc.GetClinicConfiguration(ClinicID)
    End Function

    Public Function GetClinicConfigurationTimeStamp(ClinicID As Integer) As Date Implements Model.ICommonDataService.GetClinicConfigurationTimeStamp
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' This is a separate remote call from GetClinicConfiguration. The two are not atomic, so
        ' the configuration can change on the service between them.
        GetClinicConfigurationTimeStamp = m_Svc.GetClinicConfigurationTimeStamp(ClinicID)
    End Function

    Public Function GetAllAutomatedProcessingTasks() As System.Collections.Generic.IList(Of Model.AutomatedProcessingTask) Implements Model.ICommonDataService.GetAllAutomatedProcessingTasks
        ' Checked before the parameterless call below, so the task list is always fetched through
        ' a non-faulted client.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' GetAllAutomatedProcessingTasks is called without parentheses, which VB allows. ToList
        ' then copies the result into a new list, as in GetAllCounties.
        GetAllAutomatedProcessingTasks = m_Svc.GetAllAutomatedProcessingTasks.ToList
    End Function

    ''' <summary>
    ''' fileContents and errorMessage are outputs passed by reference to the service call. The
    ''' wrapper neither reads nor clears them before the call, so the values they hold afterward are
    ''' the ones the call produced. ReadAllTextUpload has the same shape.
    ''' </summary>
    Public Function ReadAllTextInternal(relativeFilePath As String, ByRef fileContents As String, ByRef errorMessage As String) As Boolean Implements Model.ICommonDataService.ReadAllTextInternal
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ReadAllTextInternal = m_Svc.ReadAllTextInternal(relativeFilePath, fileContents, errorMessage)
    End Function

    Public Function ReadAllTextUpload(filePath As String, ByRef fileContents As String, ByRef errorMessage As String) As Boolean Implements Model.ICommonDataService.ReadAllTextUpload
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The parameter here is named filePath, not relativeFilePath, but it is forwarded the same
        ' way: untouched, with fileContents and errorMessage rewritten from the reply.
        ReadAllTextUpload = m_Svc.ReadAllTextUpload(filePath, fileContents, errorMessage)
    End Function

    ''' <summary>
    ''' fileName is ByRef through to the service call, so any name the call leaves in it replaces
    ''' the caller's value. fileContents is sent as is. errorMessage comes back the same way as
    ''' fileName, and the Boolean is the service's result. WriteAllTextUpload below works the same
    ''' way.
    ''' </summary>
    Public Function WriteAllTextInternal(ByRef fileName As String, fileContents As String, ByRef errorMessage As String) As Boolean Implements Model.ICommonDataService.WriteAllTextInternal
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        WriteAllTextInternal = m_Svc.WriteAllTextInternal(fileName, fileContents, errorMessage)
    End Function

    Public Function WriteAllTextUpload(ByRef fileName As String, fileContents As String, ByRef errorMessage As String) As Boolean Implements Model.ICommonDataService.WriteAllTextUpload
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' fileContents is sent whole in one request, so its size is bounded by the binding's
        ' message and reader quotas, as with WriteFile.
        WriteAllTextUpload = m_Svc.WriteAllTextUpload(fileName, fileContents, errorMessage)
    End Function

    Public Sub UpdateAutomatedProcessingTaskLastExecutionDate(AutomatedProcessingTaskType As Model.AutomatedProcessingType, ExecutedDate As Date) Implements Model.ICommonDataService.UpdateAutomatedProcessingTaskLastExecutionDate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' ExecutedDate is whatever the caller supplies. The wrapper substitutes neither the local
        ' clock nor the service time from GetServerTime.
        m_Svc.UpdateAutomatedProcessingTaskLastExecutionDate(AutomatedProcessingTaskType, ExecutedDate)
    End Sub

    Public Function GetConfiguration() As Model.Configuration Implements Model.ICommonDataService.GetConfiguration
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' A Model.Configuration is rebuilt from the reply on every call. Edits to it stay local,
        ' since nothing in this wrapper sends that object back.
        GetConfiguration = m_Svc.GetConfiguration()
    End Function

    Public Function GetConfigurationLatestUpdate() As Date Implements Model.ICommonDataService.GetConfigurationLatestUpdate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Although written without parentheses, like a property read, this invokes the remote
        ' operation every time. No stored value stands behind it.
        GetConfigurationLatestUpdate = m_Svc.GetConfigurationLatestUpdate
    End Function

    ''' <summary>
    ''' This is the service host's clock, not the local one. Comparing it with Date.Now on this
    ''' machine mixes two clocks.
    ''' </summary>
    Public Function GetServerTime() As Date Implements Model.ICommonDataService.GetServerTime
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        GetServerTime = m_Svc.GetServerTime
    End Function

    Public Function GetFoodListForConfiguration(FoodTypeID As Integer) As System.Collections.Generic.List(Of Model.Food) Implements Model.ICommonDataService.GetFoodListForConfiguration
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' FoodTypeID is the only value sent. The List comes back as the proxy built it, without a
        ' ToList copy.
        GetFoodListForConfiguration = m_Svc.GetFoodListForConfiguration(FoodTypeID)
    End Function

    Public Function GetFoodListForMerging(FoodTypeID As Integer, AsOfDate As Date) As System.Collections.Generic.List(Of Model.Food) Implements Model.ICommonDataService.GetFoodListForMerging
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' AsOfDate is sent as a Date alongside FoodTypeID. Any comparison against it happens on
        ' the service, not here.
        GetFoodListForMerging = m_Svc.GetFoodListForMerging(FoodTypeID, AsOfDate)
    End Function

    Public Function GetPrintLabelTypes() As System.Collections.Generic.List(Of Model.Lookup.PrintLabelType) Implements Model.ICommonDataService.GetPrintLabelTypes
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Called without parentheses, which still makes the remote call. The proxy's List is
        ' returned without copying, so a Nothing reply passes through.
        GetPrintLabelTypes = m_Svc.GetPrintLabelTypes
    End Function

    Public Function GetSurveyDistribtuionSystems() As System.Collections.Generic.List(Of Model.Lookup.SurveyDistributionSystem) Implements Model.ICommonDataService.GetSurveyDistribtuionSystems
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The spelling matches the interface member and the proxy operation. Renaming it here
        ' alone breaks both the Implements clause and the proxy call.
        GetSurveyDistribtuionSystems = m_Svc.GetSurveyDistribtuionSystems
    End Function

    Public Function GetHL7LookupList() As System.Collections.Generic.IList(Of Model.HL7Lookup) Implements Model.ICommonDataService.GetHL7LookupList
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' ToList makes a new list from the proxy result; a Nothing result throws
        ' ArgumentNullException here.
        GetHL7LookupList = m_Svc.GetHL7LookupList.ToList
    End Function

    Public Function GetFamilyDataByPhalconMessageControlID(MessageControlID As String) As Model.PhalconFamilyData Implements Model.ICommonDataService.GetFamilyDataByPhalconMessageControlID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' MessageControlID goes out as text, and it is not checked for Nothing before the call.
        ' The returned family data is whatever the service matched.
        GetFamilyDataByPhalconMessageControlID = m_Svc.GetFamilyDataByPhalconMessageControlID(MessageControlID)
    End Function

    Public Function GetAllCountiesLatestUpdate() As Date Implements Model.ICommonDataService.GetAllCountiesLatestUpdate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' This pairs by name with GetAllCounties, but they are separate remote calls. The wrapper
        ' does nothing to tie the timestamp to any county list the caller already holds.
        GetAllCountiesLatestUpdate = m_Svc.GetAllCountiesLatestUpdate()
    End Function

    ''' <summary>
    ''' Encryption happens on the service. The plaintext in UnencryptedValue crosses the service
    ''' binding, and the returned bytes are handed back untouched. Decrypt below likewise sends the
    ''' bytes out and returns the service's string.
    ''' </summary>
    Public Function Encrypt(UnencryptedValue As String) As Byte() Implements Model.ICommonDataService.Encrypt
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Encrypt = m_Svc.Encrypt(UnencryptedValue)
    End Function

    Public Function Decrypt(EncryptedValue() As Byte) As String Implements Model.ICommonDataService.Decrypt
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The byte array is serialized as given. If the caller changes the array after the call
        ' returns, the string already received is not affected.
        Decrypt = m_Svc.Decrypt(EncryptedValue)
    End Function

    ''' <summary>
    ''' The whole file goes in one request as a list of bytes. Its size is therefore bounded by the
    ''' message and reader quotas of the configured binding, and a request over them fails. The
    ''' returned string is whatever the service reports.
    ''' </summary>
    Public Function WriteFile(listOfBytes As System.Collections.Generic.List(Of Byte), filename As String) As String Implements Model.ICommonDataService.WriteFile
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        WriteFile = m_Svc.WriteFile(listOfBytes, filename)
    End Function

    Public Function GetLocalAgencies() As System.Collections.Generic.List(Of Model.LocalAgency) Implements Model.ICommonDataService.GetLocalAgencies
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Unlike GetAgenciesForState and GetStateAgencies, this result is not passed through
        ' ToList. The caller gets the proxy's List, or Nothing if the service sends none.
        GetLocalAgencies = m_Svc.GetLocalAgencies()
    End Function

    Public Function GetLocalAgencyByID(LocalAgencyID As Integer) As Model.LocalAgency Implements Model.ICommonDataService.GetLocalAgencyByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' No local cache is consulted, so each call fetches the agency again and returns a new
        ' object.
        GetLocalAgencyByID = m_Svc.GetLocalAgencyByID(LocalAgencyID)
    End Function

    Public Function GetStateAgencyByID(StateAgencyID As Integer) As Model.StateAgency Implements Model.ICommonDataService.GetStateAgencyByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' As with GetLocalAgencyByID, the StateAgency is fetched fresh per call, and an ID the
        ' service does not match yields whatever the service returns for it.
        GetStateAgencyByID = m_Svc.GetStateAgencyByID(StateAgencyID)
    End Function

    Public Function GetClinicsForAgency(AgencyID As Integer) As System.Collections.Generic.List(Of Model.Clinic) Implements Model.ICommonDataService.GetClinicsForAgency
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The List is returned as the proxy gives it, whereas GetAllClinics below copies its
        ' result with ToList.
        GetClinicsForAgency = m_Svc.GetClinicsForAgency(AgencyID)
    End Function

    Public Function GetAgenciesForState(StateID As Integer) As System.Collections.Generic.IList(Of Model.LocalAgency) Implements Model.ICommonDataService.GetAgenciesForState
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' ToList turns the reply into a List that satisfies the IList return type. A Nothing reply
        ' throws ArgumentNullException here instead of reaching the caller.
        GetAgenciesForState = m_Svc.GetAgenciesForState(StateID).ToList
    End Function

    Public Function GetStateAgencies() As System.Collections.Generic.IList(Of Model.StateAgency) Implements Model.ICommonDataService.GetStateAgencies
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The empty argument list is written out, unlike GetAllCounties, but the effect is the
        ' same: one call, and its result copied by ToList.
        GetStateAgencies = m_Svc.GetStateAgencies().ToList
    End Function

    Public Function GetAllClinics() As System.Collections.Generic.IList(Of Model.Clinic) Implements Model.ICommonDataService.GetAllClinics
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Every clinic the service returns comes in one reply. This is subject to the same
        ' object-graph and message limits as the other large lookups, then copied into a new List.
        GetAllClinics = m_Svc.GetAllClinics().ToList
    End Function

    Public Function GetClinicByID(ClinicID As Integer) As Model.Clinic Implements Model.ICommonDataService.GetClinicByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' ClinicID is sent unchecked, and the single Clinic in the reply is returned as is.
        GetClinicByID = m_Svc.GetClinicByID(ClinicID)
    End Function

    ''' <summary>
    ''' Item1 holds state agencies, Item2 local agencies and Item3 clinics, as the tuple's type
    ''' arguments fix. The tuple is returned without copying.
    ''' </summary>
    Public Function GetAllStateAgencyLocalAgencyClinicNamesAndAlternateIds() As Tuple(Of System.Collections.Generic.List(Of Model.StateAgency), System.Collections.Generic.List(Of Model.LocalAgency), System.Collections.Generic.List(Of Model.Clinic)) Implements Model.ICommonDataService.GetAllStateAgencyLocalAgencyClinicNamesAndAlternateIds
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        GetAllStateAgencyLocalAgencyClinicNamesAndAlternateIds = m_Svc.GetAllStateAgencyLocalAgencyClinicNamesAndAlternateIds()
    End Function

    Public Function GetAllReferenceTables() As System.Collections.Generic.IList(Of Model.Lookup.ReferenceTable) Implements Model.ICommonDataService.GetAllReferenceTables
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Called without parentheses, and the result is copied by ToList, so a Nothing reply
        ' throws ArgumentNullException here.
        GetAllReferenceTables = m_Svc.GetAllReferenceTables.ToList
    End Function

    ''' <summary>
    ''' tableName and whereClause are forwarded as text; the service interprets them. The returned
    ''' DataTable is a deserialized copy, so edits to it stay local until they are sent back through
    ''' PersistReferenceTableData.
    ''' </summary>
    Public Function GetAllRecordsForReferenceTable(tableName As String, whereClause As String) As System.Data.DataTable Implements Model.ICommonDataService.GetAllRecordsForReferenceTable
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        GetAllRecordsForReferenceTable = m_Svc.GetAllRecordsForReferenceTable(tableName, whereClause)
    End Function

    ''' <summary>
    ''' The DataSet comes back as one deserialized copy. foreignTableNames is sent as given, and a
    ''' Nothing list is forwarded as Nothing.
    ''' </summary>
    Public Function GetReferenceTableData(tableName As String, whereClause As String, foreignTableNames As System.Collections.Generic.List(Of String)) As System.Data.DataSet Implements Model.ICommonDataService.GetReferenceTableData
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        GetReferenceTableData = m_Svc.GetReferenceTableData(tableName, whereClause, foreignTableNames)
    End Function

    Public Function GetTableSchemaInformation(TableName As String) As System.Data.DataTable Implements Model.ICommonDataService.GetTableSchemaInformation
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The schema arrives as a DataTable. The wrapper does not confirm that TableName exists
        ' before asking; that check, if any, is the service's.
        GetTableSchemaInformation = m_Svc.GetTableSchemaInformation(TableName)
    End Function

    Public Sub PersistReferenceTableData(dt As System.Data.DataTable) Implements Model.ICommonDataService.PersistReferenceTableData
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' A DataTable with an empty TableName cannot be serialized, so the request fails with
        ' InvalidOperationException before anything is sent. The service receives a serialized
        ' copy; later edits to dt on this side are not seen by it.
        m_Svc.PersistReferenceTableData(dt)
    End Sub

    Public Function GetCountyByZipCode(zip As String) As Model.County Implements Model.ICommonDataService.GetCountyByZipCode
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Like GetZipCodeData this takes a zip string, but it returns a County rather than a
        ' ZipCode. The two are separate operations.
        GetCountyByZipCode = m_Svc.GetCountyByZipCode(zip)
    End Function

    Public Sub SaveSystemConfiguration(SystemConfiguration As String) Implements Model.ICommonDataService.SaveSystemConfiguration
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The whole configuration travels as one String, and GetSystemConfiguration below reads
        ' one String back. The wrapper neither parses nor validates it, so any format rules belong
        ' to the service and its callers.
        m_Svc.SaveSystemConfiguration(SystemConfiguration)
    End Sub

    Public Function GetSystemConfiguration() As String Implements Model.ICommonDataService.GetSystemConfiguration
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns the stored String unchanged. The wrapper does not cache it, so a save followed
        ' by a read makes two round trips.
        GetSystemConfiguration = m_Svc.GetSystemConfiguration()
    End Function

    Public Function IsForcePaymentsMultipleChecks() As Boolean Implements Model.ICommonDataService.IsForcePaymentsMultipleChecks
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Each test makes a fresh remote call. A caller that checks this in a loop pays one round
        ' trip per check.
        IsForcePaymentsMultipleChecks = m_Svc.IsForcePaymentsMultipleChecks()
    End Function

    Public Function SaveAlertFamily(alertFamily As Model.AlertFamily) As Model.AlertFamily Implements Model.ICommonDataService.SaveAlertFamily
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Use the returned AlertFamily. It is a new object deserialized from the reply, and the
        ' alertFamily passed in is not updated by the service.
        SaveAlertFamily = m_Svc.SaveAlertFamily(alertFamily)
    End Function

    Public Function GetAlertsforFamily(familyId As Integer, status As Model.AlertStatus) As System.Collections.Generic.List(Of Model.AlertFamily) Implements Model.ICommonDataService.GetAlertsforFamily
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' status is an enum value sent with familyId. Any filtering on it happens on the service,
        ' and the List comes back uncopied.
        GetAlertsforFamily = m_Svc.GetAlertsforFamily(familyId, status)
    End Function

    Public Function UpdateAlertFamily(alertFamily As Model.AlertFamily) As Model.AlertFamily Implements Model.ICommonDataService.UpdateAlertFamily
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' As with SaveAlertFamily, the result is a separate object from the argument, so values
        ' the service sets appear only on the returned instance.
        UpdateAlertFamily = m_Svc.UpdateAlertFamily(alertFamily)
    End Function

    Public Function SaveAlertVendor(alertVendor As Model.AlertVendor) As Model.AlertVendor Implements Model.ICommonDataService.SaveAlertVendor
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The vendor counterpart of SaveAlertFamily. alertVendor is serialized, and the service's
        ' version returns as a new object.
        SaveAlertVendor = m_Svc.SaveAlertVendor(alertVendor)
    End Function

    Public Function GetAlertsforVendor(VendorId As Integer, status As Model.AlertStatus) As System.Collections.Generic.List(Of Model.AlertVendor) Implements Model.ICommonDataService.GetAlertsforVendor
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' VendorId and status are both sent by value. The List is the proxy's own, with no ToList
        ' copy.
        GetAlertsforVendor = m_Svc.GetAlertsforVendor(VendorId, status)
    End Function

    Public Function UpdateAlertVendor(alertVendor As Model.AlertVendor) As Model.AlertVendor Implements Model.ICommonDataService.UpdateAlertVendor
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The caller's alertVendor stays as it was. Only the returned AlertVendor reflects what
        ' the service stored.
        UpdateAlertVendor = m_Svc.UpdateAlertVendor(alertVendor)
    End Function

    Public Sub VendorBatch_UpdateReminderAlertTasks() Implements Model.ICommonDataService.VendorBatch_UpdateReminderAlertTasks
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' No arguments go out and no result comes back. Whatever work this triggers runs on the
        ' service, and the method returns when the proxy call returns or throws.
        m_Svc.VendorBatch_UpdateReminderAlertTasks()
    End Sub

    Public Function AddOrUpdateReminderAlertTask(ReminderTask As Model.ReminderAlertTask) As Integer Implements Model.ICommonDataService.AddOrUpdateReminderAlertTask
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' ReminderTask is serialized, so the caller's object is not updated. The Integer is the
        ' service's reply, passed on unchecked.
        AddOrUpdateReminderAlertTask = m_Svc.AddOrUpdateReminderAlertTask(ReminderTask)
    End Function

    Public Function GetAllWICTasks(UserID As Integer) As System.Collections.Generic.List(Of Model.WICTask) Implements Model.ICommonDataService.GetAllWICTasks
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' UserID is the only value sent. The List of tasks comes back as the proxy built it.
        GetAllWICTasks = m_Svc.GetAllWICTasks(UserID)
    End Function

    Public Function GetTasksVisibleToUserByID(UserID As Integer) As System.Collections.Generic.List(Of Model.WICTask) Implements Model.ICommonDataService.GetTasksVisibleToUserByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' This is a separate operation from GetAllWICTasks, even though both take only a UserID.
        ' Which tasks count as visible is decided by the service.
        GetTasksVisibleToUserByID = m_Svc.GetTasksVisibleToUserByID(UserID)
    End Function

    Public Function GetTasksVisibleToUserByIDAndPriorityLevels(UserID As Integer, SelectedLocalAgencyID As Integer) As Tuple(Of Integer, Integer, Integer) Implements Model.ICommonDataService.GetTasksVisibleToUserByIDAndPriorityLevels
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The three Integers arrive in a Tuple whose item order the service sets. The wrapper
        ' neither names nor reorders them.
        GetTasksVisibleToUserByIDAndPriorityLevels = m_Svc.GetTasksVisibleToUserByIDAndPriorityLevels(UserID, SelectedLocalAgencyID)
    End Function

    Public Function GetWICTasksByPriorityCount(PriorityLevelID As Integer, AppRoles As System.Collections.Generic.IList(Of Model.AppRoleAppPermissionAccessLevel)) As Integer Implements Model.ICommonDataService.GetWICTasksByPriorityCount
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' AppRoles.ToList turns the interface's IList into the List the proxy expects. It runs
        ' after the fault check but before the request. A Nothing AppRoles throws
        ' ArgumentNullException and nothing is sent. The three methods below follow the same rule.
        GetWICTasksByPriorityCount = m_Svc.GetWICTasksByPriorityCount(PriorityLevelID, AppRoles.ToList)
    End Function

    Public Function GetWICTasksByPriority(PriorityLevelID As Integer, AppRoles As System.Collections.Generic.IList(Of Model.AppRoleAppPermissionAccessLevel)) As System.Collections.Generic.List(Of Model.WICTask) Implements Model.ICommonDataService.GetWICTasksByPriority
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' ToList copies AppRoles into the request, so the service works on a snapshot. Changes the
        ' caller makes to AppRoles after the call do not affect it.
        GetWICTasksByPriority = m_Svc.GetWICTasksByPriority(PriorityLevelID, AppRoles.ToList)
    End Function

    Public Function GetWICTasksByTaskType(TaskTypeID As Integer, AppRoles As System.Collections.Generic.IList(Of Model.AppRoleAppPermissionAccessLevel)) As System.Collections.Generic.List(Of Model.WICTask) Implements Model.ICommonDataService.GetWICTasksByTaskType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' As with GetWICTasksByPriority, the roles are copied by ToList before sending. Only
        ' TaskTypeID differs in what is sent.
        GetWICTasksByTaskType = m_Svc.GetWICTasksByTaskType(TaskTypeID, AppRoles.ToList)
    End Function

    Public Function GetWICTasksByStatus(StatusID As Integer, AppRoles As System.Collections.Generic.IList(Of Model.AppRoleAppPermissionAccessLevel)) As System.Collections.Generic.List(Of Model.WICTask) Implements Model.ICommonDataService.GetWICTasksByStatus
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' StatusID and the copied role list go out together. A Nothing AppRoles still throws
        ' before any request is made.
        GetWICTasksByStatus = m_Svc.GetWICTasksByStatus(StatusID, AppRoles.ToList)
    End Function

    Public Function GetReminderTask(_VendorTask As Model.ReminderAlertTaskCriteria) As Model.ReminderAlertTask Implements Model.ICommonDataService.GetReminderTask
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The criteria object is sent whole. The wrapper adds no criteria of its own and returns
        ' the single ReminderAlertTask from the reply.
        GetReminderTask = m_Svc.GetReminderTask(_VendorTask)
    End Function

    Public Function CreateNewVendorTask(WICTask As Model.WICTask) As Model.WICTask Implements Model.ICommonDataService.CreateNewVendorTask
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The WICTask passed in is not updated by the service. Values the service assigns appear
        ' only on the returned WICTask, which is a separate object.
        CreateNewVendorTask = m_Svc.CreateNewVendorTask(WICTask)
    End Function

    Public Sub UpdateVendorTask(VendorTasks As System.Collections.Generic.List(Of Model.WICTask)) Implements Model.ICommonDataService.UpdateVendorTask
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' All tasks in VendorTasks go in one request, and no per-item result comes back. A failure
        ' appears only as one exception for the whole call.
        m_Svc.UpdateVendorTask(VendorTasks)
    End Sub

    Public Function GetTaskType(TaskTypeID As Integer) As Model.WICTaskType Implements Model.ICommonDataService.GetTaskType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Fetched fresh each call. The wrapper keeps no cache of task types.
        GetTaskType = m_Svc.GetTaskType(TaskTypeID)
    End Function

    Public Function GetAllTaskType() As System.Collections.Generic.List(Of Model.WICTaskType) Implements Model.ICommonDataService.GetAllTaskType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The full list of task types is fetched each time and returned without a ToList copy.
        GetAllTaskType = m_Svc.GetAllTaskType()
    End Function

    Public Sub ClearTask(Task As Model.WICTask) Implements Model.ICommonDataService.ClearTask
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' No result comes back. The Task object the caller holds is not changed by this call.
        m_Svc.ClearTask(Task)
    End Sub

    Public Function AddOrUpdateWICTask(Task As Model.WICTask) As Model.WICTask Implements Model.ICommonDataService.AddOrUpdateWICTask
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Read the outcome from the returned WICTask, because the argument is sent as a serialized
        ' copy and is not updated.
        AddOrUpdateWICTask = m_Svc.AddOrUpdateWICTask(Task)
    End Function

    Public Function AddOrUpdateVendorWICTask(Task As Model.WICTask) As Model.WICTask Implements Model.ICommonDataService.AddOrUpdateVendorWICTask
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Same shape as AddOrUpdateWICTask, but a separate service operation. The returned task is
        ' a new object from the reply.
        AddOrUpdateVendorWICTask = m_Svc.AddOrUpdateVendorWICTask(Task)
    End Function

    Public Function GetFtpConfig(FtpConfigTypeID As Integer) As Model.FtpConfig Implements Model.ICommonDataService.GetFtpConfig
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' FtpConfigTypeID selects the configuration on the service. The FtpConfig object is
        ' deserialized from the reply and not cached here.
        GetFtpConfig = m_Svc.GetFtpConfig(FtpConfigTypeID)
    End Function

    Public Function InsertOrUpdateFtpConfig(ftpConfig As Model.FtpConfig) As Integer Implements Model.ICommonDataService.InsertOrUpdateFtpConfig
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' ftpConfig is serialized whole into the request. The Integer returned is the service's
        ' reply, passed on unchecked.
        InsertOrUpdateFtpConfig = m_Svc.InsertOrUpdateFtpConfig(ftpConfig)
    End Function
#End Region

#Region " Comment-Specific Methods "
    Public Function GetComments(commentThreadID As Integer) As System.Collections.Generic.List(Of Model.Comment) Implements Model.ICommonDataService.GetComments
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' One thread ID per call. For many threads, GetCommentsByCommentThreadIdList below makes
        ' one request instead of one per thread.
        GetComments = m_Svc.GetComments(commentThreadID)
    End Function

    Public Function GetCommentsByCommentThreadIdList(commentThreadIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Model.Comment) Implements Model.ICommonDataService.GetCommentsByCommentThreadIdList
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' All thread IDs travel in a single request, and the reply is one List of comments as the
        ' service orders it.
        GetCommentsByCommentThreadIdList = m_Svc.GetCommentsByCommentThreadIdList(commentThreadIDs)
    End Function

    ''' <summary>
    ''' commentTrackingID is passed ByRef, so the value the call leaves there reaches the caller
    ''' alongside the Integer result.
    ''' </summary>
    Public Function AddComment(commentThreadID As Integer, newComment As Model.Comment, ByRef commentTrackingID As String) As Integer Implements Model.ICommonDataService.AddComment
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        AddComment = m_Svc.AddComment(commentThreadID, newComment, commentTrackingID)
    End Function

    ''' <summary>
    ''' Both lists are passed ByRef through to the service call, so whatever the call leaves in the
    ''' variables reaches the caller. If the call puts new list objects there, other references the
    ''' caller still holds to the old lists do not see the results.
    ''' </summary>
    Public Function AddOrUpdateComments(commentThreadID As Integer, comments As System.Collections.Generic.List(Of Model.Comment), ByRef commentIDs As System.Collections.Generic.List(Of Integer), ByRef commentTrackingIDs As System.Collections.Generic.List(Of String)) As Boolean Implements Model.ICommonDataService.AddOrUpdateComments
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        AddOrUpdateComments = m_Svc.AddOrUpdateComments(commentThreadID, comments, commentIDs, commentTrackingIDs)
    End Function

    Public Function AddOrUpdateCommentThread(commentThread As Model.CommentThread) As Integer Implements Model.ICommonDataService.AddOrUpdateCommentThread
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' commentThread is serialized, so the caller's object keeps its old values. Only the
        ' Integer reply reflects the service's result.
        AddOrUpdateCommentThread = m_Svc.AddOrUpdateCommentThread(commentThread)
    End Function

    Public Function GetParticipantComments(FamilyID As Integer, IndividualID As Integer, IsFosterChild As Boolean, IsIndividualChild As Boolean, CommentType As Model.ParticipantCommentType) As System.Collections.Generic.Dictionary(Of Model.ParticipantCommentType, System.Collections.Generic.List(Of Model.CommentThread)) Implements Model.ICommonDataService.GetParticipantComments
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The reply is a Dictionary keyed by ParticipantCommentType, with lists of threads as
        ' values. The wrapper does not check that its keys relate to the CommentType sent.
        GetParticipantComments = m_Svc.GetParticipantComments(FamilyID, IndividualID, IsFosterChild, IsIndividualChild, CommentType)
    End Function

    Public Function AddMaximumQuantityPerFI(maximumQuantity As Decimal) As Model.Lookup.MaximumQuantityPerFI Implements Model.ICommonDataService.AddMaximumQuantityPerFI
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' maximumQuantity is a Decimal, which the serializer carries exactly. The service returns
        ' the resulting MaximumQuantityPerFI as a new object.
        AddMaximumQuantityPerFI = m_Svc.AddMaximumQuantityPerFI(maximumQuantity)
    End Function

    Public Function SaveOrUpdateMaximumQuantityPerFI(MaximumQuantityPerFI As Model.Lookup.MaximumQuantityPerFI) As Integer Implements Model.ICommonDataService.SaveOrUpdateMaximumQuantityPerFI
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The object is serialized into the request, and only the returned Integer carries the
        ' service's result back.
        SaveOrUpdateMaximumQuantityPerFI = m_Svc.SaveOrUpdateMaximumQuantityPerFI(MaximumQuantityPerFI)
    End Function


    Public Function GetBatchProcessLogByBatchFileName(BatchFileName As String, BatchProcessID As Model.Lookup.BatchProcessEnum) As Boolean Implements Model.ICommonDataService.GetBatchProcessLogByBatchFileName
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Despite the Get in its name, this returns a Boolean rather than a log object. The value
        ' is the service's decision, passed on unchanged.
        GetBatchProcessLogByBatchFileName = m_Svc.GetBatchProcessLogByBatchFileName(BatchFileName, BatchProcessID)
    End Function

#End Region

#Region "News"
    Public Function GetAllNews(stateId As Integer, localAgencyId As Integer, clinicId As Integer) As List(Of Model.News) Implements Model.ICommonDataService.GetAllNews
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The three IDs are sent together, and how they combine is decided by the service. The
        ' List comes back uncopied.
        GetAllNews = m_Svc.GetAllNews(stateId, localAgencyId, clinicId)
    End Function

    Public Function GetNewsbyId(newsId As Integer) As Model.News Implements Model.ICommonDataService.GetNewsbyId
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns the single News object the service finds for newsId, deserialized fresh on each
        ' call.
        GetNewsbyId = m_Svc.GetNewsbyId(newsId)
    End Function

    Public Function GetDashboardNewsList(stateId As Integer, localAgencyId As Integer, clinicId As Integer) As List(Of Model.News) Implements Model.ICommonDataService.GetDashboardNewsList
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Takes the same three IDs as GetAllNews but calls a separate operation, so the two lists
        ' can differ.
        GetDashboardNewsList = m_Svc.GetDashboardNewsList(stateId, localAgencyId, clinicId)
    End Function

    Public Function SaveorUpdateNews(news As Model.News) As Model.News Implements Model.ICommonDataService.SaveorUpdateNews
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' news is sent as a copy. Use the returned News to see values set by the service.
        SaveorUpdateNews = m_Svc.SaveorUpdateNews(news)
    End Function


    Public Function DeleteNewsbyId(newsId As Integer) As Boolean Implements Model.ICommonDataService.DeleteNewsbyId
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' A transport failure throws rather than returning False, so False here comes only from
        ' the service itself.
        DeleteNewsbyId = m_Svc.DeleteNewsbyId(newsId)
    End Function

    Public Function GetAllUnExpiredNews(stateId As Integer, localAgencyId As Integer, clinicId As Integer) As System.Collections.Generic.List(Of Model.News) Implements Model.ICommonDataService.GetAllUnExpiredNews
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Same arguments as GetAllNews. What counts as unexpired is decided by the service's clock
        ' and rules, not the local machine's.
        GetAllUnExpiredNews = m_Svc.GetAllUnExpiredNews(stateId, localAgencyId, clinicId)
    End Function

#End Region

#Region "Monitoring"
    Public Function GetAllMonitoringFunctionalAreas() As System.Collections.Generic.List(Of Model.MonitoringFunctionalArea) Implements Model.ICommonDataService.GetAllMonitoringFunctionalAreas
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Fetched on each call, and the List is returned without copying.
        GetAllMonitoringFunctionalAreas = m_Svc.GetAllMonitoringFunctionalAreas()
    End Function

    Public Function AddNewLocalAgenciesToLocalAgencyMonitoring() As Boolean Implements Model.ICommonDataService.AddNewLocalAgenciesToLocalAgencyMonitoring
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' No arguments are sent. The work runs on the service, and the Boolean is its answer.
        AddNewLocalAgenciesToLocalAgencyMonitoring = m_Svc.AddNewLocalAgenciesToLocalAgencyMonitoring()
    End Function

    Public Function LocalAgencyMonitoringCommunications() As Boolean Implements Model.ICommonDataService.LocalAgencyMonitoringCommunications
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Parameterless, like the method above. A failure to reach the service throws rather than
        ' returning False.
        LocalAgencyMonitoringCommunications = m_Svc.LocalAgencyMonitoringCommunications()
    End Function

    Public Function AddOrUpdateLocalAgencyMonitoring(_LocalAgency As Model.LocalAgencyMonitoring) As Integer Implements Model.ICommonDataService.AddOrUpdateLocalAgencyMonitoring
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' _LocalAgency is serialized, so the caller's object is not updated. The Integer returned
        ' is the service's reply.
        AddOrUpdateLocalAgencyMonitoring = m_Svc.AddOrUpdateLocalAgencyMonitoring(_LocalAgency)
    End Function

    Public Function AddOrUpdateClinicMonitoring(_ClinicMonitoring As Model.ClinicMonitoring) As Integer Implements Model.ICommonDataService.AddOrUpdateClinicMonitoring
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Same pattern as AddOrUpdateLocalAgencyMonitoring, for a ClinicMonitoring object.
        AddOrUpdateClinicMonitoring = m_Svc.AddOrUpdateClinicMonitoring(_ClinicMonitoring)
    End Function

    Public Function SaveClinicMonitoringScannedFileInformation(ScannedDocument As Model.ClinicMonitoringToScannedDocument) As Integer Implements Model.ICommonDataService.SaveClinicMonitoringScannedFileInformation
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Only the file information object is sent. The wrapper neither reads nor uploads any file
        ' itself.
        SaveClinicMonitoringScannedFileInformation = m_Svc.SaveClinicMonitoringScannedFileInformation(ScannedDocument)
    End Function

    Public Function AddOrUpdateLocalAgencyMonitoringSWOT(_LocalAgencyMonitoringSWOT As Model.LocalAgencyMonitoringSWOT) As Integer Implements Model.ICommonDataService.AddOrUpdateLocalAgencyMonitoringSWOT
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The SWOT object goes out as a copy, and the Integer is the only result returned.
        AddOrUpdateLocalAgencyMonitoringSWOT = m_Svc.AddOrUpdateLocalAgencyMonitoringSWOT(_LocalAgencyMonitoringSWOT)
    End Function

    Public Function GetClinicMonitoringToScannedDocumentByClinicMonitoringID(ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringToScannedDocument) Implements Model.ICommonDataService.GetClinicMonitoringToScannedDocumentByClinicMonitoringID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns the proxy's List of scanned-document links for one ClinicMonitoringID, without
        ' copying.
        GetClinicMonitoringToScannedDocumentByClinicMonitoringID = m_Svc.GetClinicMonitoringToScannedDocumentByClinicMonitoringID(ClinicMonitoringID)
    End Function

    Public Function AddOrUpdateClinicMonitoringToStaff(_ClinicMonitoringToStaff As Model.ClinicMonitoringToStaff) As Integer Implements Model.ICommonDataService.AddOrUpdateClinicMonitoringToStaff
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' _ClinicMonitoringToStaff is serialized whole. The caller's object stays unchanged and
        ' the Integer is the service's reply.
        AddOrUpdateClinicMonitoringToStaff = m_Svc.AddOrUpdateClinicMonitoringToStaff(_ClinicMonitoringToStaff)
    End Function

    Public Function RemoveClinicMonitoringToStaff(_ClinicMonitoringID As Integer) As Boolean Implements Model.ICommonDataService.RemoveClinicMonitoringToStaff
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The argument is a ClinicMonitoringID, not a staff row ID. Which rows are removed is
        ' decided by the service.
        RemoveClinicMonitoringToStaff = m_Svc.RemoveClinicMonitoringToStaff(_ClinicMonitoringID)
    End Function

    Public Function RemoveClinicMonitoringContactToStaff(_ClinicMonitoringID As Integer) As Boolean Implements Model.ICommonDataService.RemoveClinicMonitoringContactToStaff
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Takes a ClinicMonitoringID like RemoveClinicMonitoringToStaff. An exception, not False,
        ' signals a communication failure.
        RemoveClinicMonitoringContactToStaff = m_Svc.RemoveClinicMonitoringContactToStaff(_ClinicMonitoringID)
    End Function

    Public Function AddOrUpdateClinicMonitoringContactToStaff(_ClinicMonitoringContactToStaff As Model.ClinicMonitoringContactToStaff) As Integer Implements Model.ICommonDataService.AddOrUpdateClinicMonitoringContactToStaff
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The contact-to-staff object is sent as a copy, and the Integer reply is passed on
        ' unchecked.
        AddOrUpdateClinicMonitoringContactToStaff = m_Svc.AddOrUpdateClinicMonitoringContactToStaff(_ClinicMonitoringContactToStaff)
    End Function

    Public Function AddOrUpdateClinicMonitoringToMonitoringFunctionalArea(_ClinicMonitoringToMonitoringFunctionalArea As Model.ClinicMonitoringToMonitoringFunctionalArea) As Integer Implements Model.ICommonDataService.AddOrUpdateClinicMonitoringToMonitoringFunctionalArea
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The link object is serialized into the request, and the caller's instance keeps its old
        ' values.
        AddOrUpdateClinicMonitoringToMonitoringFunctionalArea = m_Svc.AddOrUpdateClinicMonitoringToMonitoringFunctionalArea(_ClinicMonitoringToMonitoringFunctionalArea)
    End Function

    Public Function AddOrUpdateClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask(_ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask As Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask) As Integer Implements Model.ICommonDataService.AddOrUpdateClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Same pattern for the three-way link type: send a copy, return the service's Integer.
        AddOrUpdateClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask = m_Svc.AddOrUpdateClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask(_ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask)
    End Function

    Public Function GetClinicMonitoringByID(_ClinicMonitoringID As Integer) As Model.ClinicMonitoring Implements Model.ICommonDataService.GetClinicMonitoringByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' A single ClinicMonitoring is deserialized from the reply on each call.
        GetClinicMonitoringByID = m_Svc.GetClinicMonitoringByID(_ClinicMonitoringID)
    End Function

    Public Function GetClinicMonitoringByClinicID(_ClinicID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoring) Implements Model.ICommonDataService.GetClinicMonitoringByClinicID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Lists the monitoring records for one clinic, returned as the proxy's List.
        GetClinicMonitoringByClinicID = m_Svc.GetClinicMonitoringByClinicID(_ClinicID)
    End Function

    Public Function GetClinicMonitoringByLocalAgencyID(_LocalAgencyID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoring) Implements Model.ICommonDataService.GetClinicMonitoringByLocalAgencyID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Keyed by local agency rather than clinic. The List is passed through uncopied.
        GetClinicMonitoringByLocalAgencyID = m_Svc.GetClinicMonitoringByLocalAgencyID(_LocalAgencyID)
    End Function

    Public Function GetClinicMonitoringByLocalAgencyMonitoringID(_LocalAgencyMonitoringID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoring) Implements Model.ICommonDataService.GetClinicMonitoringByLocalAgencyMonitoringID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Keyed by local agency monitoring ID. The List comes straight from the proxy.
        GetClinicMonitoringByLocalAgencyMonitoringID = m_Svc.GetClinicMonitoringByLocalAgencyMonitoringID(_LocalAgencyMonitoringID)
    End Function

    Public Function GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID(_MonitoringFunctionalAreaID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask) Implements Model.ICommonDataService.GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The argument is forwarded under the name _MonitoringFunctionalAreaID even though the
        ' operation name refers to a different ID. The wrapper passes the Integer unchanged either
        ' way.
        GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID = m_Svc.GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID(_MonitoringFunctionalAreaID)
    End Function

    Public Function GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaID(_MonitoringFunctionalAreaID As Integer) As Model.ClinicMonitoringToMonitoringFunctionalArea Implements Model.ICommonDataService.GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns one link object for the given ID, or whatever the service sends when there is no
        ' match.
        GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaID = m_Svc.GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaID(_MonitoringFunctionalAreaID)
    End Function

    Public Function GetAllMonitoringFunctionalAreasByClinicMonitoringID(_ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringToMonitoringFunctionalArea) Implements Model.ICommonDataService.GetAllMonitoringFunctionalAreasByClinicMonitoringID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' A List of link objects for one clinic monitoring, returned as the proxy built it.
        GetAllMonitoringFunctionalAreasByClinicMonitoringID = m_Svc.GetAllMonitoringFunctionalAreasByClinicMonitoringID(_ClinicMonitoringID)
    End Function

    Public Function GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaIDAndCLinicMonitoringID(_MonitoringFunctionalAreaID As Integer, _ClinicMonitoringID As Integer) As Model.ClinicMonitoringToMonitoringFunctionalArea Implements Model.ICommonDataService.GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaIDAndCLinicMonitoringID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Both IDs are sent together in the order the caller gives them, and a single link object
        ' comes back.
        GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaIDAndCLinicMonitoringID = m_Svc.GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaIDAndCLinicMonitoringID(_MonitoringFunctionalAreaID, _ClinicMonitoringID)
    End Function

    Public Function GetAllClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID(_ClinicMonitoringToMonitoringFunctionalAreaID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask) Implements Model.ICommonDataService.GetAllClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns the task links for one functional-area link ID, as a List that is not copied.
        GetAllClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID = m_Svc.GetAllClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID(_ClinicMonitoringToMonitoringFunctionalAreaID)
    End Function

    Public Function GetAllClinicMonitoringTasksByMonitoringFunctionalAreaID(_MonitoringFunctionalAreaID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringTask) Implements Model.ICommonDataService.GetAllClinicMonitoringTasksByMonitoringFunctionalAreaID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Unlike the method above, the element type here is ClinicMonitoringTask, not the link
        ' type.
        GetAllClinicMonitoringTasksByMonitoringFunctionalAreaID = m_Svc.GetAllClinicMonitoringTasksByMonitoringFunctionalAreaID(_MonitoringFunctionalAreaID)
    End Function

    Public Function GetAllClinicMonitoringTaskFollowUpsForClinicMonitoringTask(ClinicMonitoringToMonitoringFunctionalAreaID As Integer, ClinicMonitoringTaskID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask) Implements Model.ICommonDataService.GetAllClinicMonitoringTaskFollowUpsForClinicMonitoringTask
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Both IDs are sent together. The List of follow-up links is returned without copying.
        GetAllClinicMonitoringTaskFollowUpsForClinicMonitoringTask = m_Svc.GetAllClinicMonitoringTaskFollowUpsForClinicMonitoringTask(ClinicMonitoringToMonitoringFunctionalAreaID, ClinicMonitoringTaskID)
    End Function

    Public Function GetClinicTaskListByFunctionalArea(_FunctionalAreaID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringTask) Implements Model.ICommonDataService.GetClinicTaskListByFunctionalArea
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Takes a functional area ID and returns ClinicMonitoringTask items straight from the
        ' proxy.
        GetClinicTaskListByFunctionalArea = m_Svc.GetClinicTaskListByFunctionalArea(_FunctionalAreaID)
    End Function

    Public Function GetAllLocalAgenciesMonitoring() As System.Collections.Generic.List(Of Model.LocalAgencyMonitoring) Implements Model.ICommonDataService.GetAllLocalAgenciesMonitoring
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Fetched whole on each call. Nothing is cached between calls.
        GetAllLocalAgenciesMonitoring = m_Svc.GetAllLocalAgenciesMonitoring()
    End Function

    Public Function GetLocalAgencySWOTByLocalAgencyMonitoringID(_LocalAgencyMonitoringID As Integer) As Model.LocalAgencyMonitoringSWOT Implements Model.ICommonDataService.GetLocalAgencySWOTByLocalAgencyMonitoringID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns one SWOT object for the given monitoring ID, deserialized fresh.
        GetLocalAgencySWOTByLocalAgencyMonitoringID = m_Svc.GetLocalAgencySWOTByLocalAgencyMonitoringID(_LocalAgencyMonitoringID)
    End Function

    Public Function GetAllClinicMonitoringTasks() As System.Collections.Generic.List(Of Model.ClinicMonitoringTask) Implements Model.ICommonDataService.GetAllClinicMonitoringTasks
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The complete task list comes back in one reply, subject to the binding's size limits.
        GetAllClinicMonitoringTasks = m_Svc.GetAllClinicMonitoringTasks()
    End Function

    Public Function GetLocalAgencyMonitoringByFFY(_FFY As Integer) As System.Collections.Generic.List(Of Model.LocalAgencyMonitoring) Implements Model.ICommonDataService.GetLocalAgencyMonitoringByFFY
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' _FFY is sent as a plain Integer. Its interpretation belongs to the service.
        GetLocalAgencyMonitoringByFFY = m_Svc.GetLocalAgencyMonitoringByFFY(_FFY)
    End Function

    Public Function GetClinicMonitoringToStaff(_ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringToStaff) Implements Model.ICommonDataService.GetClinicMonitoringToStaff
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns staff links for one clinic monitoring as the proxy's List.
        GetClinicMonitoringToStaff = m_Svc.GetClinicMonitoringToStaff(_ClinicMonitoringID)
    End Function

    Public Function GetClinicMonitoringToMonitoringFunctionalAreaByClinicMonitoringID(_ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringToMonitoringFunctionalArea) Implements Model.ICommonDataService.GetClinicMonitoringToMonitoringFunctionalAreaByClinicMonitoringID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Takes the same argument as GetAllMonitoringFunctionalAreasByClinicMonitoringID, but
        ' calls a separate operation with its own result.
        GetClinicMonitoringToMonitoringFunctionalAreaByClinicMonitoringID = m_Svc.GetClinicMonitoringToMonitoringFunctionalAreaByClinicMonitoringID(_ClinicMonitoringID)
    End Function

    Public Function GetClinicMonitoringContactToStaff(_ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringContactToStaff) Implements Model.ICommonDataService.GetClinicMonitoringContactToStaff
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns the contact-to-staff links for one clinic monitoring, without copying.
        GetClinicMonitoringContactToStaff = m_Svc.GetClinicMonitoringContactToStaff(_ClinicMonitoringID)
    End Function

    Public Function GetAllClinicMonitoring() As System.Collections.Generic.List(Of Model.ClinicMonitoring) Implements Model.ICommonDataService.GetAllClinicMonitoring
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Every clinic monitoring record arrives in one reply, subject to the binding's message
        ' limits.
        GetAllClinicMonitoring = m_Svc.GetAllClinicMonitoring()
    End Function

    Public Function GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByID(_SelectedFunctionalAreaMonitoringTaskListID As Integer) As Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask Implements Model.ICommonDataService.GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns a single task link for the given ID, deserialized from the reply.
        GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByID = m_Svc.GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByID(_SelectedFunctionalAreaMonitoringTaskListID)
    End Function

    Public Function AddOrUpdateMonitoringFunctionalArea(_FunctionalArea As Model.MonitoringFunctionalArea, _ClinicMonitoringTasks As System.Collections.Generic.List(Of Model.ClinicMonitoringTask)) As Integer Implements Model.ICommonDataService.AddOrUpdateMonitoringFunctionalArea
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The functional area and its task list are sent together in one request, and the Integer
        ' is the service's reply.
        AddOrUpdateMonitoringFunctionalArea = m_Svc.AddOrUpdateMonitoringFunctionalArea(_FunctionalArea, _ClinicMonitoringTasks)
    End Function

    Public Function ChangeScheduledMonitoringFunctionalArea(_PreviousFunctionalAreaID As Integer, _NewFunctionalAreaID As Integer) As Boolean Implements Model.ICommonDataService.ChangeScheduledMonitoringFunctionalArea
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Both IDs are sent in caller order, previous then new. The Boolean is the service's
        ' answer.
        ChangeScheduledMonitoringFunctionalArea = m_Svc.ChangeScheduledMonitoringFunctionalArea(_PreviousFunctionalAreaID, _NewFunctionalAreaID)
    End Function

    Public Function ChangeScheduledClinicMonitoringTasks(_TaskIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements Model.ICommonDataService.ChangeScheduledClinicMonitoringTasks
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' _TaskIDs is serialized as given, and the service decides what changes.
        ChangeScheduledClinicMonitoringTasks = m_Svc.ChangeScheduledClinicMonitoringTasks(_TaskIDs)
    End Function

    Public Function RemoveMonitoringFunctionalArea(_FunctionalAreaID As Integer) As Boolean Implements Model.ICommonDataService.RemoveMonitoringFunctionalArea
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' False comes from the service. A communication failure throws instead.
        RemoveMonitoringFunctionalArea = m_Svc.RemoveMonitoringFunctionalArea(_FunctionalAreaID)
    End Function

    Public Function RemoveClinicTaskList(_ClinicTaskListID As Integer) As Boolean Implements Model.ICommonDataService.RemoveClinicTaskList
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The ID is forwarded unchanged, and the Boolean reply is returned as is.
        RemoveClinicTaskList = m_Svc.RemoveClinicTaskList(_ClinicTaskListID)
    End Function

    Public Function RemoveClinicMonitoringFunctionalAreaTasks(ClinicMonitoringTaskList As System.Collections.Generic.List(Of Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask)) As Boolean Implements Model.ICommonDataService.RemoveClinicMonitoringFunctionalAreaTasks
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The whole list goes in one request, and one Boolean answers for all of it.
        RemoveClinicMonitoringFunctionalAreaTasks = m_Svc.RemoveClinicMonitoringFunctionalAreaTasks(ClinicMonitoringTaskList)
    End Function

    Public Function RemoveClinicMonitoringSchedule(_ClinicMonitoringID As Integer) As Boolean Implements Model.ICommonDataService.RemoveClinicMonitoringSchedule
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Takes a ClinicMonitoringID. Any cascading removal happens on the service, not here.
        RemoveClinicMonitoringSchedule = m_Svc.RemoveClinicMonitoringSchedule(_ClinicMonitoringID)
    End Function

    ''' <summary>
    ''' The second tuple item is Nullable(Of Integer) and may be empty even when the first item is
    ''' set. Read it through HasValue.
    ''' </summary>
    Public Function GetCountOfOpenFollowupTasksForMonitoringTask(ClinicMonitoringToMonitoringFunctionalAreaID As Integer, ClinicMonitoringTaskID As Integer) As System.Tuple(Of Integer, System.Nullable(Of Integer)) Implements Model.ICommonDataService.GetCountOfOpenFollowupTasksForMonitoringTask
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        GetCountOfOpenFollowupTasksForMonitoringTask = m_Svc.GetCountOfOpenFollowupTasksForMonitoringTask(ClinicMonitoringToMonitoringFunctionalAreaID, ClinicMonitoringTaskID)
    End Function

    Public Function GetCountOfOpenTasksForClinicMonitoring(ClinicMonitoringID As Integer) As Integer Implements Model.ICommonDataService.GetCountOfOpenTasksForClinicMonitoring
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' An Integer result is always a number. The wrapper does not check it against the
        ' follow-up counts from the method above.
        GetCountOfOpenTasksForClinicMonitoring = m_Svc.GetCountOfOpenTasksForClinicMonitoring(ClinicMonitoringID)
    End Function

    ''' <summary>
    ''' The result is Nothing when the service sends no date. Check HasValue before reading Value,
    ''' because Value on an empty Nullable throws InvalidOperationException. The same holds for
    ''' GetLatestCompletedDateForClinicMonitoring.
    ''' </summary>
    Public Function GetLatestFollowupCompletedDateForClinicMonitoringTask(ClinicMonitoringToMonitoringFunctionalAreaID As Integer, ClinicMonitoringTaskID As Integer) As System.Nullable(Of Date) Implements Model.ICommonDataService.GetLatestFollowupCompletedDateForClinicMonitoringTask
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        GetLatestFollowupCompletedDateForClinicMonitoringTask = m_Svc.GetLatestFollowupCompletedDateForClinicMonitoringTask(ClinicMonitoringToMonitoringFunctionalAreaID, ClinicMonitoringTaskID)
    End Function

    Public Function GetLatestCompletedDateForClinicMonitoring(ClinicMonitoringID As Integer) As System.Nullable(Of Date) Implements Model.ICommonDataService.GetLatestCompletedDateForClinicMonitoring
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        GetLatestCompletedDateForClinicMonitoring = m_Svc.GetLatestCompletedDateForClinicMonitoring(ClinicMonitoringID)
    End Function

#End Region

#Region "IHS Phalcon Interface"
    Public Function GetAutomatedTaskBySystemprocessID(ID As Integer) As Model.AutomatedProcessingTask Implements Model.ICommonDataService.GetAutomatedTaskBySystemprocessID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' ID is forwarded unchanged, and the task object comes back deserialized.
        GetAutomatedTaskBySystemprocessID = m_Svc.GetAutomatedTaskBySystemprocessID(ID)
    End Function

    Public Function SaveAutomatedProcessingSchedule(obj As Model.AutomatedProcessingTask) As Integer Implements Model.ICommonDataService.SaveAutomatedProcessingSchedule
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' obj is sent as a copy. The caller's object is not updated, and only the Integer returns.
        SaveAutomatedProcessingSchedule = m_Svc.SaveAutomatedProcessingSchedule(obj)
    End Function

    Public Function GetAutomatedTaskByBatchGroupID(BatchGroupID As Integer) As Model.AutomatedProcessingTask Implements Model.ICommonDataService.GetAutomatedTaskByBatchGroupID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Looks up by BatchGroupID rather than by ID. The result is a new object each call.
        GetAutomatedTaskByBatchGroupID = m_Svc.GetAutomatedTaskByBatchGroupID(BatchGroupID)
    End Function

    Public Function LogResearchSearch(CreatedFromDate As Date, CreatedToDate As Date, SearchID As String) As System.Collections.Generic.List(Of Model.LogSearchResult) Implements Model.ICommonDataService.LogResearchSearch
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Both dates and SearchID go out together. Any date-range logic runs on the service.
        LogResearchSearch = m_Svc.LogResearchSearch(CreatedFromDate, CreatedToDate, SearchID)
    End Function

    Public Function GetResearchLog(ID As Integer) As Model.Log Implements Model.ICommonDataService.GetResearchLog
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns one Model.Log for the ID, deserialized from the reply.
        GetResearchLog = m_Svc.GetResearchLog(ID)
    End Function

    Public Function SavePhalconMessage(phalconMessage As Model.PhalconMessage) As Boolean Implements Model.ICommonDataService.SavePhalconMessage
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' phalconMessage is serialized. The Boolean is the service's answer, and a communication
        ' failure throws instead.
        SavePhalconMessage = m_Svc.SavePhalconMessage(phalconMessage)
    End Function

    Public Function GetPhalconMessage(ID As Integer) As Model.PhalconMessage Implements Model.ICommonDataService.GetPhalconMessage
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' A fresh PhalconMessage is deserialized on each call.
        GetPhalconMessage = m_Svc.GetPhalconMessage(ID)
    End Function

    Public Function GetPhalconMessages(ControlID As String) As System.Collections.Generic.List(Of Model.PhalconMessage) Implements Model.ICommonDataService.GetPhalconMessages
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' ControlID is sent as text, and the List comes back uncopied.
        GetPhalconMessages = m_Svc.GetPhalconMessages(ControlID)
    End Function

    Public Function CallSavePhalconData(messageText As String) As String Implements Model.ICommonDataService.CallSavePhalconData
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' messageText is sent whole, and the returned String is the service's reply, passed on
        ' unchanged.
        CallSavePhalconData = m_Svc.CallSavePhalconData(messageText)
    End Function

    Public Function SendIndividualDataToPhalcon(userName As String, Individuals As System.Collections.Generic.List(Of Model.Individual), ClinicID As Integer, IndividualPhalconIDAssociation As System.Collections.Generic.Dictionary(Of String, String), IndividualChrNumberAssociation As System.Collections.Generic.Dictionary(Of String, String)) As Boolean Implements Model.ICommonDataService.SendIndividualDataToPhalcon
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Both dictionaries map String to String and are serialized with the Individuals list in
        ' one request. The wrapper does not check that their keys match the individuals sent.
        SendIndividualDataToPhalcon = m_Svc.SendIndividualDataToPhalcon(userName, Individuals, ClinicID, IndividualPhalconIDAssociation, IndividualChrNumberAssociation)
    End Function

#End Region

#Region "Communication"
    Public Function OperationsCommunicationMailMerge(CommunicationQueue As Model.CommunicationQueue, CommunicationTemplate As Model.CommunicationTemplate) As String Implements Model.ICommonDataService.OperationsCommunicationMailMerge
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The queue entry and template are sent together. The merge runs on the service, and the
        ' String returned is its output, unchecked here.
        OperationsCommunicationMailMerge = m_Svc.OperationsCommunicationMailMerge(CommunicationQueue, CommunicationTemplate)
    End Function

#End Region

#Region "Report Manager"
    Public Function AddOrUpdateReports(_Reports As System.Collections.Generic.List(Of Model.Reports)) As Boolean Implements Model.ICommonDataService.AddOrUpdateReports
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' All reports go in one request, and a single Boolean answers for the batch.
        AddOrUpdateReports = m_Svc.AddOrUpdateReports(_Reports)
    End Function

    Public Function GetAllReports() As System.Collections.Generic.List(Of Model.Reports) Implements Model.ICommonDataService.GetAllReports
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns the proxy's List without copying. GetAllServerReports below is a separate
        ' operation.
        GetAllReports = m_Svc.GetAllReports()
    End Function

    Public Function GetAllServerReports() As System.Collections.Generic.List(Of Model.Reports) Implements Model.ICommonDataService.GetAllServerReports
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Same return type as GetAllReports, but the service fills it by a different operation.
        GetAllServerReports = m_Svc.GetAllServerReports()
    End Function

    Public Function GetAllReportTypes() As System.Collections.Generic.List(Of Model.ReportType) Implements Model.ICommonDataService.GetAllReportTypes
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The report types are fetched on each call and not cached.
        GetAllReportTypes = m_Svc.GetAllReportTypes()
    End Function

    Public Function GetReportByReportID(_ReportID As Integer) As Model.Reports Implements Model.ICommonDataService.GetReportByReportID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' _ReportID is forwarded unchanged, and one Reports object comes back.
        GetReportByReportID = m_Svc.GetReportByReportID(_ReportID)
    End Function

    Public Function GetLocalizedText(DefaultText As String, LanguageID As Integer) As String Implements Model.ICommonDataService.GetLocalizedText
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Each lookup is a round trip with no local cache, so repeated lookups of the same text
        ' call the service every time.
        GetLocalizedText = m_Svc.GetLocalizedText(DefaultText, LanguageID)
    End Function


    Public Function SaveImmunizationMessage(immunizationMessage As Model.ImmunizationMessage) As Boolean Implements Model.ICommonDataService.SaveImmunizationMessage
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' immunizationMessage is sent as a copy, and the Boolean is the service's result.
        SaveImmunizationMessage = m_Svc.SaveImmunizationMessage(immunizationMessage)
    End Function

    Public Function GetImmunizationMessage(ID As Integer) As Model.ImmunizationMessage Implements Model.ICommonDataService.GetImmunizationMessage
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' A fresh ImmunizationMessage is deserialized per call.
        GetImmunizationMessage = m_Svc.GetImmunizationMessage(ID)
    End Function

    Public Function GetImmunizationMessages(IndividualID As Integer) As System.Collections.Generic.List(Of Model.ImmunizationMessage) Implements Model.ICommonDataService.GetImmunizationMessages
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Keyed by IndividualID. The List is returned as the proxy built it.
        GetImmunizationMessages = m_Svc.GetImmunizationMessages(IndividualID)
    End Function

#End Region

#Region "Localagency"
    ''' <summary>
    ''' No access modifier is given, and a class member in VB defaults to Public, so this is as
    ''' visible as the others.
    ''' </summary>
    Function GetLocalAgencybyFinanceBillingCode(financeBillingCode As String) As Model.LocalAgency Implements Model.ICommonDataService.GetLocalAgencybyFinanceBillingCode
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The code is sent as text, and one LocalAgency is returned from the reply.
        GetLocalAgencybyFinanceBillingCode = m_Svc.GetLocalAgencybyFinanceBillingCode(financeBillingCode)
    End Function
#End Region

#Region "Mail"
    ''' <summary>
    ''' The message object is serialized and sent; the mail itself goes out from the service. A
    ''' service failure surfaces as an exception, not as False, unless the service chooses to return
    ''' False.
    ''' </summary>
    Public Function SendMail(serializeableMailMessage As Framework.Network.SerializeableMailMessage) As Boolean Implements Model.ICommonDataService.SendMail
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The message object must survive serialization, which is why the argument is a
        ' serializable wrapper type rather than a live mail object.
        SendMail = m_Svc.SendMail(serializeableMailMessage)
    End Function
#End Region

#Region "IsServerAvailable"
    ''' <summary>
    ''' The reachability test runs on the service side. The result says whether the service host can
    ''' reach pServerName on pServerPort, not whether this machine can. If the service itself cannot
    ''' be reached, this call throws a communication exception and does not return False. pTimeOut
    ''' is forwarded unchanged; 1500 applies only when the caller omits it.
    ''' </summary>
    Public Function IsServerAvailable(pServerName As String, pServerPort As Integer, Optional pTimeOut As Integer = 1500) As Boolean Implements Model.ICommonDataService.IsServerAvailable
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' All three values, including the timeout, are forwarded without change or range checks.
        IsServerAvailable = m_Svc.IsServerAvailable(pServerName, pServerPort, pTimeOut)
    End Function
#End Region

    Public Function GetReportByRDD(pRDD As String) As Model.Reports Implements Model.ICommonDataService.GetReportByRDD
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' pRDD is forwarded as text, and one Reports object is returned.
        GetReportByRDD = m_Svc.GetReportByRDD(pRDD)
    End Function

    Public Function GetReportByReportName(ReportName As String) As Model.Reports Implements Model.ICommonDataService.GetReportByReportName
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Looks up by name instead of ID. Any match rules are the service's.
        GetReportByReportName = m_Svc.GetReportByReportName(ReportName)
    End Function

    Public Function GetTipReportColumns(IsActiveOnly As Boolean, TipReportColumnIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Model.Lookup.TipReportColumn) Implements Model.ICommonDataService.GetTipReportColumns
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' IsActiveOnly and the ID list are sent together. The List comes back uncopied.
        GetTipReportColumns = m_Svc.GetTipReportColumns(IsActiveOnly, TipReportColumnIDs)
    End Function

    Public Function GetTipReportColumnCalculations(IsActiveOnly As Boolean, TipReportColumnCalculationIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Model.Lookup.TipReportColumnCalculation) Implements Model.ICommonDataService.GetTipReportColumnCalculations
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Same argument shape as GetTipReportColumns, for calculations. The List is returned as
        ' the proxy built it.
        GetTipReportColumnCalculations = m_Svc.GetTipReportColumnCalculations(IsActiveOnly, TipReportColumnCalculationIDs)
    End Function

End Class
End Namespace
