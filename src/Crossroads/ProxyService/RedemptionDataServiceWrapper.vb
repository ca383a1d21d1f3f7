' Lets the rest of the program call the remote redemption data service through
' IRedemptionDataService without handling the WCF client lifecycle itself. The class keeps one
' generated client in m_Svc, which CreateServiceClient builds from a named configuration endpoint.
' In offline mode that endpoint is pointed at another address and its serializer object limit is
' raised; in every mode the client's credentials behavior is replaced with the one from
' GetClientCredentials(True). Every public member first checks whether the client's channel has
' faulted and rebuilds the client if so, then passes its arguments through unchanged and returns
' the service's result. The constructor must build the client before any member runs, because
' every member reads m_Svc.InnerChannel.
Option Explicit On
Option Strict On

Imports System.ServiceModel
Imports Crossroads.Model
Imports System.ServiceModel.Description

Namespace Crossroads.ProxyService
''' <summary>
''' Holds no state besides the client, so one instance can serve any number of calls in sequence. If
''' one call faults the channel, only the next call on the same instance recovers, by building a new
''' client.
''' </summary>
Public Class RedemptionDataServiceWrapper
    Inherits DataServiceBase
    Implements IRedemptionDataService

    ''' <summary>
    ''' Only CreateServiceClient assigns this field, and the constructor calls it, so it is never
    ''' Nothing once construction succeeds. Every member reads it on each call, so a rebuild takes
    ''' effect for all later calls at once.
    ''' </summary>
    Dim m_Svc As RedemptionDataService.RedemptionDataServiceClient

    ''' <summary>
    ''' The order matters: the old client is discarded, the new one is created, and then its address
    ''' and behaviors are set. WCF reads the endpoint address and behaviors when the channel factory
    ''' opens on the first call, so they must all be set before any call goes through the client. If
    ''' creating the new client throws, the field still holds the aborted old client and the
    ''' exception reaches the caller.
    ''' </summary>
    Private Sub CreateServiceClient()
        ' Abort is used rather than Close because Close on a faulted channel throws, while Abort
        ' tears the channel down at once without talking to the service. On the first call from
        ' the constructor the field is still Nothing, so this step is skipped.
        If m_Svc IsNot Nothing Then m_Svc.Abort()
        ' The string names a client endpoint in the application configuration, and the binding,
        ' address and contract come from there. If that entry is missing, this constructor throws.
        m_Svc = New RedemptionDataService.RedemptionDataServiceClient("WSHttpBinding_IRedemptionDataService")

        ' Outside offline mode the configured address and the default serializer limits are kept
        ' as they are.
        If WrapperHelper.IsOffline Then
            ' Passes the configured address as text, together with "Redemption" and True, and uses
            ' whatever string comes back as the new address. That string must be a valid absolute
            ' URI, or the EndpointAddress constructor throws.
            m_Svc.Endpoint.Address = New EndpointAddress(WrapperHelper.GetOfflineEndPointAddress(m_Svc.Endpoint.Address.ToString, "Redemption", True))
            ' For each contract operation that has a DataContractSerializerOperationBehavior, this
            ' raises the limit on how many objects one message may serialize or deserialize to
            ' Integer.MaxValue. That way large result lists are not rejected by the default cap.
            For Each ops As OperationDescription In m_Svc.Endpoint.Contract.Operations
                ' Find returns Nothing when the operation carries no data contract serializer
                ' behavior, and the check below skips such operations instead of failing.
                Dim operationBehavior = ops.Behaviors.Find(Of DataContractSerializerOperationBehavior)
                If (Not operationBehavior Is Nothing) Then operationBehavior.MaxItemsInObjectGraph = Integer.MaxValue
            Next
        End If

        ' ClientBase adds a ClientCredentials behavior to each endpoint. It is removed first
        ' because an endpoint's behavior collection is keyed by type and throws when a second
        ' behavior of the same type is added.
        Dim creds As ClientCredentials = m_Svc.ChannelFactory.Endpoint.Behaviors.Find(Of ClientCredentials)()
        m_Svc.ChannelFactory.Endpoint.Behaviors.Remove(creds)
        ' Credentials now come from GetClientCredentials(True) rather than from configuration, for
        ' both the normal and the offline address.
        m_Svc.ChannelFactory.Endpoint.Behaviors.Add(GetClientCredentials(True))
    End Sub

    ''' <summary>
    ''' Building the client here does no network work; the channel opens on the first forwarded
    ''' call.
    ''' </summary>
    Public Sub New()
        CreateServiceClient()
    End Sub

    Public Function ProcessIssuanceFile() As Boolean Implements IRedemptionDataService.ProcessIssuanceFile
        ' A faulted WCF channel cannot be reused, and any call on it throws. So each member checks
        ' for that state and, if found, swaps in a fresh client before forwarding. The call itself
        ' is not wrapped: an exception from the service or transport reaches the caller, and if it
        ' faulted the channel, the next call on this wrapper rebuilds the client. For example, if
        ' call A times out and faults the channel, A's caller gets the exception; call B then sees
        ' Faulted, rebuilds the client, and is sent on the new client.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The method is called without parentheses; VB still invokes it and returns the service's
        ' Boolean unchanged.
        Return m_Svc.ProcessIssuanceFile
    End Function

    Public Function ProcessFarmersMarketIssuanceFile() As Boolean Implements IRedemptionDataService.ProcessFarmersMarketIssuanceFile
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Same rebuild-then-forward pattern as the other members; the result is whatever Boolean
        ' the service reports.
        Return m_Svc.ProcessFarmersMarketIssuanceFile
    End Function

    Public Function UpdateFoodInstrumentReconciliationException(ByVal foodInstrumentReconciliationException As FoodInstrumentReconciliationException) As Integer Implements IRedemptionDataService.UpdateFoodInstrumentReconciliationException
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The entity is serialized and sent; the Integer the service returns is handed back as is,
        ' with no interpretation here.
        Return m_Svc.UpdateFoodInstrumentReconciliationException(foodInstrumentReconciliationException)
    End Function

    Public Function AddorUpdateFarmersMarketFoodInstrumentReconciliationException(ByVal farmersMarketFoodInstrumentReconciliationException As FarmersMarketFoodInstrumentReconciliationException) As Integer Implements IRedemptionDataService.AddorUpdateFarmersMarketFoodInstrumentReconciliationException
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Same as the non-farmers-market update above, but for the farmers market exception type;
        ' the Integer result is passed through unchanged.
        Return m_Svc.AddorUpdateFarmersMarketFoodInstrumentReconciliationException(farmersMarketFoodInstrumentReconciliationException)
    End Function

    Public Function UploadRedemptionFile() As Boolean Implements IRedemptionDataService.UploadRedemptionFile
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' No arguments are sent; the service decides what to upload and reports success as a
        ' Boolean.
        Return m_Svc.UploadRedemptionFile
    End Function
    'Process redemption extract
    Public Function UploadRedemptionFileforAlabama() As Boolean Implements IRedemptionDataService.UploadRedemptionFileforAlabama
        ' The same forwarding pattern as UploadRedemptionFile, against a separate service
        ' operation.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.UploadRedemptionFileforAlabama
    End Function
    'North Carolina
    Public Function UploadRedemptionFileforNorthCarolina() As Boolean Implements IRedemptionDataService.UploadRedemptionFileforNorthCarolina
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.UploadRedemptionFileforNorthCarolina
    End Function

    Public Function ProcessRedemptionFile() As Boolean Implements IRedemptionDataService.ProcessRedemptionFile
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Each Process... and Upload... member that takes no arguments follows this shape. The
        ' wrapper adds no sequencing between them, so any order they must run in is up to the
        ' callers.
        Return m_Svc.ProcessRedemptionFile
    End Function

    Public Function ProcessFarmersMarketRedemptionFile() As Boolean Implements IRedemptionDataService.ProcessFarmersMarketRedemptionFile
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessFarmersMarketRedemptionFile
    End Function

    Public Function ProcessFarmersMarketVendorFile() As Boolean Implements IRedemptionDataService.ProcessFarmersMarketVendorFile
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Forwarded without arguments; the Boolean comes straight from the service.
        Return m_Svc.ProcessFarmersMarketVendorFile
    End Function

    Public Function ProcessPriceFile() As Boolean Implements IRedemptionDataService.ProcessPriceFile
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessPriceFile
    End Function

    Public Function ProcessVendorFile() As Boolean Implements IRedemptionDataService.ProcessVendorFile
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Same shape as ProcessPriceFile; only the target operation differs.
        Return m_Svc.ProcessVendorFile
    End Function
    'Process redemption extract
    Public Function ProcessVendorFileforAlabama() As Boolean Implements IRedemptionDataService.ProcessVendorFileforAlabama
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessVendorFileforAlabama
    End Function
    'North Carolina
    Public Function ProcessVendorFileforNorthCarolina() As Boolean Implements IRedemptionDataService.ProcessVendorFileforNorthCarolina
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessVendorFileforNorthCarolina
    End Function

    Public Function AddOrUpdateFoodInstrumentOverride(ByVal foodInstrumentOverride As FoodInstrumentOverride) As Integer Implements IRedemptionDataService.AddOrUpdateFoodInstrumentOverride
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The override is sent whole; the service's Integer result is returned without change.
        Return m_Svc.AddOrUpdateFoodInstrumentOverride(foodInstrumentOverride)
    End Function

    Public Function GetFoodInstrumentOverride(ByVal foodInstrumentID As Integer) As FoodInstrumentOverride Implements IRedemptionDataService.GetFoodInstrumentOverride
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' If the service has no override for the ID, whatever it returns (possibly Nothing) is
        ' passed back unchanged, so callers must handle that case themselves.
        Return m_Svc.GetFoodInstrumentOverride(foodInstrumentID)
    End Function

    Public Function GetOverrideHistory(ByVal foodInstrumentID As Integer) As List(Of FoodInstrumentOverrideWithVendor) Implements IRedemptionDataService.GetOverrideHistory
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The returned list is the deserialized service result; changing it does not affect the
        ' service.
        Return m_Svc.GetOverrideHistory(foodInstrumentID)
    End Function

    Public Function GetFoodInstrumentOverrideByID(ByVal ID As Integer) As FoodInstrumentOverride Implements IRedemptionDataService.GetFoodInstrumentOverrideByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Looks up by the override record's own ID, whereas GetFoodInstrumentOverride above takes
        ' a food instrument ID.
        Return m_Svc.GetFoodInstrumentOverrideByID(ID)
    End Function

    Public Function ISFIOverridden(ByVal foodInstrumentID As Integer) As Boolean Implements IRedemptionDataService.ISFIOverridden
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns the service's Boolean for the given food instrument ID without caching, so each
        ' call is a round trip.
        Return m_Svc.ISFIOverridden(foodInstrumentID)
    End Function

    ''' <summary>
    ''' The whole ID list goes to the service in one request. The pairs of integers come back as the
    ''' service orders them; the wrapper does not match them to the input IDs.
    ''' </summary>
    Public Function GetFIOverrideCount(ByVal FoodInstrumentIDs As List(Of Integer)) As List(Of Tuple(Of Integer, Integer)) Implements IRedemptionDataService.GetFIOverrideCount
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFIOverrideCount(FoodInstrumentIDs)
    End Function

    ''' <summary>
    ''' The parameter has no ByVal keyword, but VB passes it by value by default, as with the other
    ''' ByVal parameters.
    ''' </summary>
    Public Function GetFIReconciliationExceptionByctFIReconciliationExceptionID(ctfiReconciliationexceptionID As Integer) As List(Of FoodInstrumentReconciliationException) Implements IRedemptionDataService.GetFIReconciliationExceptionByctFIReconciliationExceptionID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFIReconciliationExceptionByctFIReconciliationExceptionID(ctfiReconciliationexceptionID)
    End Function

    Public Sub SaveFoodInstrumentUpdatedSerialNumber(FIExceptionID As Integer, UpdatedSerialNr As String, Comments As String) Implements IRedemptionDataService.SaveFoodInstrumentUpdatedSerialNumber
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' A Sub: nothing is returned, so a failure shows only as an exception from the client
        ' call.
        m_Svc.SaveFoodInstrumentUpdatedSerialNumber(FIExceptionID, UpdatedSerialNr, Comments)
    End Sub
    Public Sub SaveFoodInstrumentUpdatedvendorID(FIExceptionID As Integer, UpdatedvendorID As String, Comments As String, IsDismissed As Boolean) Implements IRedemptionDataService.SaveFoodInstrumentUpdatedvendorID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The vendor ID is sent as a String, and IsDismissed goes along with it; none of the
        ' values are checked here.
        m_Svc.SaveFoodInstrumentUpdatedvendorID(FIExceptionID, UpdatedvendorID, Comments, IsDismissed)
    End Sub
    Public Sub SaveFoodInstrumentUpdatedFITypeID(FIExceptionID As Integer, UpdatedFITypeID As String, Comments As String) Implements IRedemptionDataService.SaveFoodInstrumentUpdatedFITypeID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The FI type ID is also sent as a String, even though other IDs in this class are
        ' Integers.
        m_Svc.SaveFoodInstrumentUpdatedFITypeID(FIExceptionID, UpdatedFITypeID, Comments)
    End Sub

    Public Function GetFIReconciliationExceptionByFoodInstrumentID(ByVal FoodInstrumentID As Integer) As List(Of FoodInstrumentReconciliationException) Implements IRedemptionDataService.GetFIReconciliationExceptionByFoodInstrumentID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns every exception the service finds for the food instrument as a list.
        Return m_Svc.GetFIReconciliationExceptionByFoodInstrumentID(FoodInstrumentID)
    End Function


    Public Function GetFIReconciliationExceptionsBySerialNumber(ByVal SerialNumber As Decimal) As List(Of FoodInstrumentReconciliationException) Implements IRedemptionDataService.GetFIReconciliationExceptionsBySerialNumber
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Here the serial number is a Decimal; the combined lookups further down take it as a
        ' String.
        Return m_Svc.GetFIReconciliationExceptionsBySerialNumber(SerialNumber)
    End Function

    Public Function GetFarmersMarketFoodInstrumentReconciliationExceptionsBySerialNumber(serialNumber As Decimal) As List(Of FarmersMarketFoodInstrumentReconciliationException) Implements IRedemptionDataService.GetFarmersMarketFoodInstrumentReconciliationExceptionsBySerialNumber
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The farmers market version of the serial-number lookup, which returns its own exception
        ' type.
        Return m_Svc.GetFarmersMarketFoodInstrumentReconciliationExceptionsBySerialNumber(serialNumber)
    End Function

    Public Function GetAllFIReconciliationExceptions() As List(Of FoodInstrumentReconciliationException) Implements IRedemptionDataService.GetAllFIReconciliationExceptions
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' No filter is applied here; the size of the result depends only on the service, which is
        ' one reason the offline branch raises MaxItemsInObjectGraph.
        Return m_Svc.GetAllFIReconciliationExceptions()
    End Function

    Public Function ProcessFITypeCalculation() As Boolean Implements IRedemptionDataService.ProcessFITypeCalculation
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Forwarded with explicit parentheses; this behaves the same as the calls written without
        ' them.
        Return m_Svc.ProcessFITypeCalculation()
    End Function

    Public Function ReprocessFIReconciliationExceptions() As Boolean Implements IRedemptionDataService.ReprocessFIReconciliationExceptions
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The Boolean result comes straight from the service.
        Return m_Svc.ReprocessFIReconciliationExceptions
    End Function

    Public Function GetBatchProcessLogs() As List(Of BatchProcessLog) Implements IRedemptionDataService.GetBatchProcessLogs
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns every batch process log the service sends in a single message.
        Return m_Svc.GetBatchProcessLogs()
    End Function

    Public Function GetBatchProcessLogsBySystem(systemProcessID As Integer) As List(Of BatchProcessLog) Implements IRedemptionDataService.GetBatchProcessLogsBySystem
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Filters by the system process ID passed in; the wrapper adds no defaulting or range
        ' check.
        Return m_Svc.GetBatchProcessLogsBySystem(systemProcessID)
    End Function

    Public Function GetBatchProcessLogsByGroup(batchProcessID As Integer) As List(Of BatchProcessLog) Implements IRedemptionDataService.GetBatchProcessLogsByGroup
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Takes a batch process ID, while GetAllBatchProcessLogsByGroup below takes a batch group
        ' ID; the two should not be mixed up.
        Return m_Svc.GetBatchProcessLogsByGroup(batchProcessID)
    End Function

    Public Function GetAllBatchProcessLogsByGroup(batchGroupID As Integer) As List(Of BatchProcessLog) Implements IRedemptionDataService.GetAllBatchProcessLogsByGroup
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Forwards the group ID unchanged and returns the service's list.
        Return m_Svc.GetAllBatchProcessLogsByGroup(batchGroupID)
    End Function

    Public Function GetBatchProcessLogStatus() As BatchProcessLog Implements IRedemptionDataService.GetBatchProcessLogStatus
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns a single log entry, chosen by the service.
        Return m_Svc.GetBatchProcessLogStatus()
    End Function

    Public Function GetBatchProcessLatestUpdate() As Date Implements IRedemptionDataService.GetBatchProcessLatestUpdate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Date is a value type, so this result can never be Nothing.
        Return m_Svc.GetBatchProcessLatestUpdate()
    End Function

    Public Function IsBatchProcessSuccessful() As Boolean Implements IRedemptionDataService.IsBatchProcessSuccessful
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The Boolean result is passed back without being stored, so every check asks the service
        ' again.
        Return m_Svc.IsBatchProcessSuccessful()
    End Function

    Public Sub ReconcileUnMatchedFoodInstrument(foodInstrumentReconciliationException As FoodInstrumentReconciliationException) Implements IRedemptionDataService.ReconcileUnMatchedFoodInstrument
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' A Sub that sends the exception entity; any result shows only through exceptions.
        m_Svc.ReconcileUnMatchedFoodInstrument(foodInstrumentReconciliationException)
    End Sub

    Public Function GetAllFIReconciliationExceptionsbyIsCompletedStatus(ByVal IsCompleted As Boolean) As List(Of FoodInstrumentReconciliationException) Implements IRedemptionDataService.GetAllFIReconciliationExceptionsbyIsCompletedStatus
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' True and False select different sets on the service side; the flag is sent as given.
        Return m_Svc.GetAllFIReconciliationExceptionsbyIsCompletedStatus(IsCompleted)
    End Function

    ''' <summary>
    ''' Unlike UpdateFoodInstrumentReconciliationException, this returns an entity rather than an
    ''' Integer, so callers should use the returned object for any values the service filled in.
    ''' </summary>
    Public Function AddorUpdateFoodInstrumentReconciliationException(fiReconciliationException As FoodInstrumentReconciliationException) As FoodInstrumentReconciliationException Implements IRedemptionDataService.AddorUpdateFoodInstrumentReconciliationException
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddorUpdateFoodInstrumentReconciliationException(fiReconciliationException)
    End Function

    'Process redemption extract

    ' Add ProcessPriceFileforAlabama() function
    Public Function ProcessPriceFileforAlabama() As Boolean Implements IRedemptionDataService.ProcessPriceFileforAlabama
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Same forwarding shape as ProcessPriceFile, against its own operation.
        Return m_Svc.ProcessPriceFileforAlabama
    End Function

    ' Add ProcessPriceFileforNorthCarolina() function
    Public Function ProcessPriceFileforNorthCarolina() As Boolean Implements IRedemptionDataService.ProcessPriceFileforNorthCarolina
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Forwarded without arguments; the Boolean comes from the service.
        Return m_Svc.ProcessPriceFileforNorthCarolina
    End Function

    ''' <summary>
    ''' batchProcessLogId is ByRef and is passed straight through, so the caller's variable ends up
    ''' with whatever the client call leaves in it. isSucessful is a Nullable Boolean, so Nothing is
    ''' a third value and is sent as given.
    ''' </summary>
    Public Sub LogBatchProcess(ByRef batchProcessLogId As Integer, ctBatchProcessId As Integer, ctBatchProcessErrorId As Integer, fileName As String, innerException As String, recordsCount As Integer, isSucessful As Nullable(Of Boolean)) Implements IRedemptionDataService.LogBatchProcess
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.LogBatchProcess(batchProcessLogId, ctBatchProcessId, ctBatchProcessErrorId, fileName, innerException, recordsCount, isSucessful)
    End Sub

    Public Function GetFIReconciliationExceptionCountByExceptionDate(ByVal startDate As Date, ByVal endDate As Date) As Integer Implements IRedemptionDataService.GetFIReconciliationExceptionCountByExceptionDate

        ' The wrapper does not check or reorder the date range; both dates go to the service as
        ' given.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFIReconciliationExceptionCountByExceptionDate(startDate, endDate)

    End Function

    ''' <summary>
    ''' The plural form returns a list of all rejections for the food instrument.
    ''' </summary>
    Public Function  GetFoodInstrumentRejectionsByFoodInstrumentID(FoodInstrumentID As Integer) As List(Of FoodInstrumentRejection) Implements IRedemptionDataService.GetFoodInstrumentRejectionsByFoodInstrumentID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFoodInstrumentRejectionsByFoodInstrumentID(FoodInstrumentID)
    End Function


    ''' <summary>
    ''' The singular form returns one rejection object, chosen by the service.
    ''' </summary>
    Public Function  GetFoodInstrumentRejectionByFoodInstrumentID(FoodInstrumentID As Integer) As FoodInstrumentRejection Implements IRedemptionDataService.GetFoodInstrumentRejectionByFoodInstrumentID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFoodInstrumentRejectionByFoodInstrumentID(FoodInstrumentID)
    End Function
    ''' <summary>
    ''' The two Integer arguments are sent as given, and the three-part tuple is returned unchanged;
    ''' callers read Item1 through Item3.
    ''' </summary>
    Public Function DownloadXMLResponseMessage(BatchProcessType As Integer, EBTState As Integer) As Tuple(Of Boolean, List(Of String), String) Implements IRedemptionDataService.DownloadXMLResponseMessage
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.DownloadXMLResponseMessage(BatchProcessType, EBTState)
    End Function

    ''' <summary>
    ''' Returns the tuple with the Boolean in Item1 and the String in Item2.
    ''' </summary>
    Public Function SendXMLResponseFile(ErrorFileName As String) As Tuple(Of Boolean, String) Implements IRedemptionDataService.SendXMLResponseFile
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SendXMLResponseFile(ErrorFileName)
    End Function

    Public Function ArchiveFile(ByVal FilePath As String) As Tuple(Of Boolean, String) Implements IRedemptionDataService.ArchiveFile
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Same Boolean-then-String tuple order as SendXMLResponseFile.
        Return m_Svc.ArchiveFile(FilePath)
    End Function

    Public Function ArchiveFileByProcessType(ByVal FilePath As String, ByVal ProcessType As Lookup.FtpConfigTypes, InputOrOutputDirectoryName As String) As Tuple(Of Boolean, String) Implements IRedemptionDataService.ArchiveFileByProcessType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The enum value travels as part of the data contract; the directory name is sent as plain
        ' text.
        Return m_Svc.ArchiveFileByProcessType(FilePath, ProcessType, InputOrOutputDirectoryName)
    End Function

    Public Function SaveXMLResponseFile(ErrorFileName As String, BatchData As MIStoEBTBatchFile) As Boolean Implements IRedemptionDataService.SaveXMLResponseFile
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Sends the file name along with the whole batch object; a large batch depends on the
        ' serializer limits set in CreateServiceClient.
        Return m_Svc.SaveXMLResponseFile(ErrorFileName, BatchData)
    End Function

    Public Function CompressFile(ByVal FileName As String) As Boolean Implements IRedemptionDataService.CompressFile
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The file name is sent as given; the compression happens on the service side.
        Return m_Svc.CompressFile(FileName)
    End Function

    Public Function IsEBTFileCurrentlyExecuting(GivenEBTFile As EBTFile) As Boolean Implements IRedemptionDataService.IsEBTFileCurrentlyExecuting
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Each check goes to the service, so the answer reflects the service's state at the time
        ' of the call.
        Return m_Svc.IsEBTFileCurrentlyExecuting(GivenEBTFile)
    End Function

    Public Function IsEBTFileAlreadySuccessfullyProcessed(GivenEBTFile As EBTFile) As Boolean Implements IRedemptionDataService.IsEBTFileAlreadySuccessfullyProcessed
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Callers that pair this with IsEBTFileCurrentlyExecuting make two separate round trips
        ' with no lock between them.
        Return m_Svc.IsEBTFileAlreadySuccessfullyProcessed(GivenEBTFile)
    End Function

    Public Function SaveEBTFile(GivenEBTFile As EBTFile) As Integer Implements IRedemptionDataService.SaveEBTFile
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns the Integer the service assigns after saving the file.
        Return m_Svc.SaveEBTFile(GivenEBTFile)
    End Function

    Public Sub EBTBatchProcess(BatchProcess As Integer) Implements IRedemptionDataService.EBTBatchProcess
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' A Sub: the only sign of failure is an exception from the client.
        m_Svc.EBTBatchProcess(BatchProcess)
    End Sub

    Public Function GetFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId(serialNumber As String, ctfiReconciliationExceptionId As Integer) As List(Of FoodInstrumentReconciliationException) Implements IRedemptionDataService.GetFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Here the serial number is a String, not the Decimal used by
        ' GetFIReconciliationExceptionsBySerialNumber.
        Return m_Svc.GetFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId(serialNumber, ctfiReconciliationExceptionId)
    End Function

    Public Function GetFarmersMarketFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId(serialNumber As String, fiReconciliationExceptionId As Integer) As List(Of FarmersMarketFoodInstrumentReconciliationException) Implements IRedemptionDataService.GetFarmersMarketFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The farmers market version of the combined serial-number and exception-ID lookup.
        Return m_Svc.GetFarmersMarketFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId(serialNumber, fiReconciliationExceptionId)
    End Function


    Public Function GetFarmersMarketFoodInstrumentReconciliationExceptionbyId(id As Integer) As FarmersMarketFoodInstrumentReconciliationException Implements IRedemptionDataService.GetFarmersMarketFoodInstrumentReconciliationExceptionbyId
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns one farmers market exception, or whatever the service sends when none matches.
        Return m_Svc.GetFarmersMarketFoodInstrumentReconciliationExceptionbyId(id)
    End Function

    Public Function FarmersMarketFoodInstrumentRejectionBySerialNumber(SerialNumber As Decimal) As FarmersMarketFoodInstrumentRejection Implements IRedemptionDataService.FarmersMarketFoodInstrumentRejectionBySerialNumber
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns a single rejection, while the List variant below returns all matches.
        Return m_Svc.FarmersMarketFoodInstrumentRejectionBySerialNumber(SerialNumber)
    End Function

    Public Function GetFarmersMarketFoodInstrumentRejectionListBySerialNumber(SerialNumber As Decimal) As List(Of FarmersMarketFoodInstrumentRejection) Implements IRedemptionDataService.GetFarmersMarketFoodInstrumentRejectionListBySerialNumber
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFarmersMarketFoodInstrumentRejectionListBySerialNumber(SerialNumber)
    End Function

    Public Function GetFoodInstrumentReconciliationExceptionbyId(id As Integer) As FoodInstrumentReconciliationException Implements IRedemptionDataService.GetFoodInstrumentReconciliationExceptionbyId
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Looks up a single exception by its ID.
        Return m_Svc.GetFoodInstrumentReconciliationExceptionbyId(id)
    End Function

    Public Function GetAllFileNamesFromFTPsite(ByVal fileDirecroty As String, ByVal filestype As Lookup.BatchGroups) As List(Of String) Implements IRedemptionDataService.GetAllFileNamesFromFTPsite
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The directory text and the batch group enum are passed through unchanged.
        Return m_Svc.GetAllFileNamesFromFTPsite(fileDirecroty, filestype)
    End Function

    Public Sub SaveOrUpdateBatchProcessCounter(BatchProcessCounter As BatchProcessFileCount) Implements IRedemptionDataService.SaveOrUpdateBatchProcessCounter
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' A Sub: the counter object is sent, and nothing comes back on success.
        m_Svc.SaveOrUpdateBatchProcessCounter(BatchProcessCounter)
    End Sub

    Public Function GetBatchProcessFileCount(BatchGroupID As Integer, WICEBTSystemID As Integer) As Integer Implements IRedemptionDataService.GetBatchProcessFileCount
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Both IDs are sent as given; the count is the service's Integer.
        Return m_Svc.GetBatchProcessFileCount(BatchGroupID, WICEBTSystemID)
    End Function

    Public Function DeleteFileFromFTP(FileName As String) As Tuple(Of String, Boolean) Implements IRedemptionDataService.DeleteFileFromFTP
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Note the tuple order here: the String is Item1 and the Boolean is Item2, the reverse of
        ' ArchiveFile.
        Return m_Svc.DeleteFileFromFTP(FileName)
    End Function

    Public Function DeleteFileFromFTPByProcessType(FileName As String, ByVal ProcessType As Lookup.FtpConfigTypes) As Tuple(Of String, Boolean) Implements IRedemptionDataService.DeleteFileFromFTPByProcessType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Same String-then-Boolean tuple order as DeleteFileFromFTP.
        Return m_Svc.DeleteFileFromFTPByProcessType(FileName, ProcessType)
    End Function

    Public Sub ProcessEBTExceptions() Implements IRedemptionDataService.ProcessEBTExceptions
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The last member follows the same pattern: rebuild if faulted, then forward.
        m_Svc.ProcessEBTExceptions()
    End Sub

End Class
End Namespace
