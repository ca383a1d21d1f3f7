' Gives callers a typed, synchronous client for the redemption data service contract. Every public
' method passes its arguments unchanged to the ClientBase channel and returns what the channel
' returns, with no validation, caching or logic of its own. The constructors differ only in how
' the endpoint is found. ClientBase opens the channel on the first call. Any ordering between
' processing, logging, checking and archiving operations is left to the caller and the service. A
' communication failure that faults the channel leaves the instance unusable, so it must be
' aborted and a new one created.
Option Strict On
Option Explicit On


Namespace RedemptionDataService
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these one-line forwards, so a breakpoint
    ''' has to go in the service implementation to follow a call's real work.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    Public Class RedemptionDataServiceClient
        Inherits System.ServiceModel.ClientBase(Of IRedemptionDataService)
        Implements IRedemptionDataService

        ''' <summary>
        ''' Reads the client endpoint for IRedemptionDataService from application configuration. WCF
        ''' throws at construction if no endpoint for the contract is configured or if the choice
        ''' among several is ambiguous.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects a named client endpoint from configuration, which is needed when more than one
        ''' endpoint serves this contract. An unknown name fails at construction.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Keeps the binding and behaviours of the named configuration entry but replaces its
        ''' address with this string. The string is parsed as a URI, so a malformed value fails here
        ''' rather than on the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Works like the string overload, but the caller supplies a ready EndpointAddress, which
        ''' can also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the endpoint entirely in code with no configuration lookup. Timeouts and message
        ''' size quotas therefore have to be set on the binding before it is passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' This method and the other parameterless Process operations return only a Boolean, so
        ''' which file is read and where it comes from is decided by the service. A False result
        ''' carries no further detail through this client.
        ''' </summary>
        Public Function ProcessIssuanceFile() As Boolean Implements IRedemptionDataService.ProcessIssuanceFile
            Return MyBase.Channel.ProcessIssuanceFile
        End Function

        Public Function ProcessFarmersMarketIssuanceFile() As Boolean Implements IRedemptionDataService.ProcessFarmersMarketIssuanceFile
            Return MyBase.Channel.ProcessFarmersMarketIssuanceFile
        End Function

        ''' <summary>
        ''' The Integer result is returned exactly as the service sends it; this client gives it no
        ''' meaning.
        ''' </summary>
        Public Function UpdateFoodInstrumentReconciliationException(foodInstrumentReconciliationException As Crossroads.Model.FoodInstrumentReconciliationException) As Integer Implements IRedemptionDataService.UpdateFoodInstrumentReconciliationException
            Return MyBase.Channel.UpdateFoodInstrumentReconciliationException(foodInstrumentReconciliationException)
        End Function

        ''' <summary>
        ''' The model object is serialized into the request, so changes the service makes to it are
        ''' not written back into the caller's instance.
        ''' </summary>
        Public Function AddorUpdateFarmersMarketFoodInstrumentReconciliationException(farmersMarketFoodInstrumentReconciliationException As Crossroads.Model.FarmersMarketFoodInstrumentReconciliationException) As Integer Implements IRedemptionDataService.AddorUpdateFarmersMarketFoodInstrumentReconciliationException
            Return MyBase.Channel.AddorUpdateFarmersMarketFoodInstrumentReconciliationException(farmersMarketFoodInstrumentReconciliationException)
        End Function

        ''' <summary>
        ''' UploadRedemptionFile and its Alabama and North Carolina variants are separate contract
        ''' operations. Nothing here chooses among them, so the caller must call the right one.
        ''' </summary>
        Public Function UploadRedemptionFile() As Boolean Implements IRedemptionDataService.UploadRedemptionFile
            Return MyBase.Channel.UploadRedemptionFile
        End Function

        Public Function UploadRedemptionFileforAlabama() As Boolean Implements IRedemptionDataService.UploadRedemptionFileforAlabama
            Return MyBase.Channel.UploadRedemptionFileforAlabama
        End Function

        Public Function UploadRedemptionFileforNorthCarolina() As Boolean Implements IRedemptionDataService.UploadRedemptionFileforNorthCarolina
            Return MyBase.Channel.UploadRedemptionFileforNorthCarolina
        End Function

        ''' <summary>
        ''' Like the other Process operations, this is a blocking call, and a long run on the
        ''' service side can exceed the binding's send timeout. When it does, the call ends in a
        ''' TimeoutException on the client.
        ''' </summary>
        Public Function ProcessRedemptionFile() As Boolean Implements IRedemptionDataService.ProcessRedemptionFile
            Return MyBase.Channel.ProcessRedemptionFile
        End Function

        Public Function ProcessFarmersMarketRedemptionFile() As Boolean Implements IRedemptionDataService.ProcessFarmersMarketRedemptionFile
            Return MyBase.Channel.ProcessFarmersMarketRedemptionFile
        End Function

        ''' <summary>
        ''' This is the farmers market counterpart of ProcessVendorFile. It is a separate operation
        ''' and neither calls the other.
        ''' </summary>
        Public Function ProcessFarmersMarketVendorFile() As Boolean Implements IRedemptionDataService.ProcessFarmersMarketVendorFile
            Return MyBase.Channel.ProcessFarmersMarketVendorFile
        End Function

        ''' <summary>
        ''' ProcessPriceFile's Alabama and North Carolina counterparts appear further down this
        ''' class, unlike ProcessVendorFile, whose variants follow it directly.
        ''' </summary>
        Public Function ProcessPriceFile() As Boolean Implements IRedemptionDataService.ProcessPriceFile
            Return MyBase.Channel.ProcessPriceFile
        End Function

        Public Function ProcessVendorFile() As Boolean Implements IRedemptionDataService.ProcessVendorFile
            Return MyBase.Channel.ProcessVendorFile
        End Function

        Public Function ProcessVendorFileforAlabama() As Boolean Implements IRedemptionDataService.ProcessVendorFileforAlabama
            Return MyBase.Channel.ProcessVendorFileforAlabama
        End Function

        Public Function ProcessVendorFileforNorthCarolina() As Boolean Implements IRedemptionDataService.ProcessVendorFileforNorthCarolina
            Return MyBase.Channel.ProcessVendorFileforNorthCarolina
        End Function

        ''' <summary>
        ''' Sends the override for the service to add or update. The returned Integer comes straight
        ''' from the service.
        ''' </summary>
        Public Function AddOrUpdateFoodInstrumentOverride(foodInstrumentOverride As Crossroads.Model.FoodInstrumentOverride) As Integer Implements IRedemptionDataService.AddOrUpdateFoodInstrumentOverride
            Return MyBase.Channel.AddOrUpdateFoodInstrumentOverride(foodInstrumentOverride)
        End Function

        ''' <summary>
        ''' Looks up by foodInstrumentID, whereas GetFoodInstrumentOverrideByID below takes a bare
        ''' ID, so the two must not be given each other's keys.
        ''' </summary>
        Public Function GetFoodInstrumentOverride(foodInstrumentID As Integer) As Crossroads.Model.FoodInstrumentOverride Implements IRedemptionDataService.GetFoodInstrumentOverride
            Return MyBase.Channel.GetFoodInstrumentOverride(foodInstrumentID)
        End Function

        ''' <summary>
        ''' The List is deserialized fresh on each call. Edits to it stay local, and every call is a
        ''' new round trip.
        ''' </summary>
        Public Function GetOverrideHistory(foodInstrumentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentOverrideWithVendor) Implements IRedemptionDataService.GetOverrideHistory
            Return MyBase.Channel.GetOverrideHistory(foodInstrumentID)
        End Function

        Public Function GetFoodInstrumentOverrideByID(ID As Integer) As Crossroads.Model.FoodInstrumentOverride Implements IRedemptionDataService.GetFoodInstrumentOverrideByID
            Return MyBase.Channel.GetFoodInstrumentOverrideByID(ID)
        End Function

        ''' <summary>
        ''' Each call checks a single food instrument in its own round trip. For many instruments,
        ''' GetFIOverrideCount takes the whole list in one request.
        ''' </summary>
        Public Function ISFIOverridden(foodInstrumentID As Integer) As Boolean Implements IRedemptionDataService.ISFIOverridden
            Return MyBase.Channel.ISFIOverridden(foodInstrumentID)
        End Function

        ''' <summary>
        ''' Each result element is a Tuple(Of Integer, Integer) read as Item1 and Item2. Which item
        ''' is the ID and which is the count is fixed by the service, not by this client.
        ''' </summary>
        Public Function GetFIOverrideCount(FoodInstrumentIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Tuple(Of Integer, Integer)) Implements IRedemptionDataService.GetFIOverrideCount
            Return MyBase.Channel.GetFIOverrideCount(FoodInstrumentIDs)
        End Function

        ''' <summary>
        ''' The parameter is a ctfiReconciliationexceptionID, not a FoodInstrumentID.
        ''' GetFIReconciliationExceptionByFoodInstrumentID below is the lookup by food instrument.
        ''' </summary>
        Public Function GetFIReconciliationExceptionByctFIReconciliationExceptionID(ctfiReconciliationexceptionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentReconciliationException) Implements IRedemptionDataService.GetFIReconciliationExceptionByctFIReconciliationExceptionID
            Return MyBase.Channel.GetFIReconciliationExceptionByctFIReconciliationExceptionID(ctfiReconciliationexceptionID)
        End Function

        ''' <summary>
        ''' The Save operations are Subs, so success shows only as the absence of an exception. The
        ''' updated value is sent as a String, even for the vendor and FI type IDs.
        ''' </summary>
        Public Sub SaveFoodInstrumentUpdatedSerialNumber(FIExceptionID As Integer, UpdatedSerialNr As String, Comments As String) Implements IRedemptionDataService.SaveFoodInstrumentUpdatedSerialNumber
            MyBase.Channel.SaveFoodInstrumentUpdatedSerialNumber(FIExceptionID, UpdatedSerialNr, Comments)
        End Sub

        ''' <summary>
        ''' Of the three Save operations, this is the only one that carries an IsDismissed flag.
        ''' </summary>
        Public Sub SaveFoodInstrumentUpdatedvendorID(FIExceptionID As Integer, UpdatedvendorID As String, Comments As String, IsDismissed As Boolean) Implements IRedemptionDataService.SaveFoodInstrumentUpdatedvendorID
            MyBase.Channel.SaveFoodInstrumentUpdatedvendorID(FIExceptionID, UpdatedvendorID, Comments, IsDismissed)
        End Sub

        Public Sub SaveFoodInstrumentUpdatedFITypeID(FIExceptionID As Integer, UpdatedFITypeID As String, Comments As String) Implements IRedemptionDataService.SaveFoodInstrumentUpdatedFITypeID
            MyBase.Channel.SaveFoodInstrumentUpdatedFITypeID(FIExceptionID, UpdatedFITypeID, Comments)
        End Sub

        Public Function GetFIReconciliationExceptionByFoodInstrumentID(FoodInstrumentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentReconciliationException) Implements IRedemptionDataService.GetFIReconciliationExceptionByFoodInstrumentID
            Return MyBase.Channel.GetFIReconciliationExceptionByFoodInstrumentID(FoodInstrumentID)
        End Function

        ''' <summary>
        ''' Serial numbers are Decimal here but String in the
        ''' ...bySerialNumberandFIReconciliationExceptionId lookups further down, so callers may
        ''' need to convert between the two.
        ''' </summary>
        Public Function GetFIReconciliationExceptionsBySerialNumber(SerialNumber As Decimal) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentReconciliationException) Implements IRedemptionDataService.GetFIReconciliationExceptionsBySerialNumber
            Return MyBase.Channel.GetFIReconciliationExceptionsBySerialNumber(SerialNumber)
        End Function

        Public Function GetFarmersMarketFoodInstrumentReconciliationExceptionsBySerialNumber(serialNumber As Decimal) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrumentReconciliationException) Implements IRedemptionDataService.GetFarmersMarketFoodInstrumentReconciliationExceptionsBySerialNumber
            Return MyBase.Channel.GetFarmersMarketFoodInstrumentReconciliationExceptionsBySerialNumber(serialNumber)
        End Function

        ''' <summary>
        ''' Fetches every exception in one response. If the reply exceeds the binding's maximum
        ''' received message size, the call fails with a communication exception instead of
        ''' returning a partial list.
        ''' </summary>
        Public Function GetAllFIReconciliationExceptions() As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentReconciliationException) Implements IRedemptionDataService.GetAllFIReconciliationExceptions
            Return MyBase.Channel.GetAllFIReconciliationExceptions
        End Function

        Public Function ProcessFITypeCalculation() As Boolean Implements IRedemptionDataService.ProcessFITypeCalculation
            Return MyBase.Channel.ProcessFITypeCalculation
        End Function

        ''' <summary>
        ''' Has no parameters, so which exceptions are reprocessed is chosen entirely by the
        ''' service.
        ''' </summary>
        Public Function ReprocessFIReconciliationExceptions() As Boolean Implements IRedemptionDataService.ReprocessFIReconciliationExceptions
            Return MyBase.Channel.ReprocessFIReconciliationExceptions
        End Function

        Public Function GetBatchProcessLogs() As System.Collections.Generic.List(Of Crossroads.Model.BatchProcessLog) Implements IRedemptionDataService.GetBatchProcessLogs
            Return MyBase.Channel.GetBatchProcessLogs
        End Function

        ''' <summary>
        ''' The three log queries below take different keys: systemProcessID, batchProcessID and
        ''' batchGroupID. Passing the wrong kind of ID still compiles, because all three are
        ''' Integer.
        ''' </summary>
        Public Function GetBatchProcessLogsBySystem(systemProcessID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BatchProcessLog) Implements IRedemptionDataService.GetBatchProcessLogsBySystem
            Return MyBase.Channel.GetBatchProcessLogsBySystem(systemProcessID)
        End Function

        Public Function GetBatchProcessLogsByGroup(batchProcessID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BatchProcessLog) Implements IRedemptionDataService.GetBatchProcessLogsByGroup
            Return MyBase.Channel.GetBatchProcessLogsByGroup(batchProcessID)
        End Function

        Public Function GetAllBatchProcessLogsByGroup(batchGroupID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BatchProcessLog) Implements IRedemptionDataService.GetAllBatchProcessLogsByGroup
            Return MyBase.Channel.GetAllBatchProcessLogsByGroup(batchGroupID)
        End Function

        ''' <summary>
        ''' Returns a single BatchProcessLog rather than a list. Which log it picks is the service's
        ''' rule.
        ''' </summary>
        Public Function GetBatchProcessLogStatus() As Crossroads.Model.BatchProcessLog Implements IRedemptionDataService.GetBatchProcessLogStatus
            Return MyBase.Channel.GetBatchProcessLogStatus
        End Function

        ''' <summary>
        ''' Date is a value type, so this result is never Nothing. Any "no update yet" case has to
        ''' come from the service as some Date value.
        ''' </summary>
        Public Function GetBatchProcessLatestUpdate() As Date Implements IRedemptionDataService.GetBatchProcessLatestUpdate
            Return MyBase.Channel.GetBatchProcessLatestUpdate
        End Function

        Public Function IsBatchProcessSuccessful() As Boolean Implements IRedemptionDataService.IsBatchProcessSuccessful
            Return MyBase.Channel.IsBatchProcessSuccessful
        End Function

        ''' <summary>
        ''' A Sub with no result. The caller learns of failure only through an exception.
        ''' </summary>
        Public Sub ReconcileUnMatchedFoodInstrument(foodInstrumentReconciliationException As Crossroads.Model.FoodInstrumentReconciliationException) Implements IRedemptionDataService.ReconcileUnMatchedFoodInstrument
            MyBase.Channel.ReconcileUnMatchedFoodInstrument(foodInstrumentReconciliationException)
        End Sub

        ''' <summary>
        ''' Filters on IsCompleted on the service side. Passing False and then True covers both
        ''' groups, in two round trips.
        ''' </summary>
        Public Function GetAllFIReconciliationExceptionsbyIsCompletedStatus(IsCompleted As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentReconciliationException) Implements IRedemptionDataService.GetAllFIReconciliationExceptionsbyIsCompletedStatus
            Return MyBase.Channel.GetAllFIReconciliationExceptionsbyIsCompletedStatus(IsCompleted)
        End Function

        ''' <summary>
        ''' Returns a separate deserialized instance, and the argument is not updated in place.
        ''' Callers that need the state the service saved must use the returned object.
        ''' </summary>
        Public Function AddorUpdateFoodInstrumentReconciliationException(fiReconciliationException As Crossroads.Model.FoodInstrumentReconciliationException) As Crossroads.Model.FoodInstrumentReconciliationException Implements IRedemptionDataService.AddorUpdateFoodInstrumentReconciliationException
            Return MyBase.Channel.AddorUpdateFoodInstrumentReconciliationException(fiReconciliationException)
        End Function

        Public Function ProcessPriceFileforAlabama() As Boolean Implements IRedemptionDataService.ProcessPriceFileforAlabama
            Return MyBase.Channel.ProcessPriceFileforAlabama
        End Function

        Public Function ProcessPriceFileforNorthCarolina() As Boolean Implements IRedemptionDataService.ProcessPriceFileforNorthCarolina
            Return MyBase.Channel.ProcessPriceFileforNorthCarolina
        End Function

        ''' <summary>
        ''' batchProcessLogId is ByRef, so the caller's variable goes to the channel call and any
        ''' value the service sends back replaces it. isSucessful is nullable, so Nothing can be
        ''' sent as a third state besides True and False.
        ''' </summary>
        Public Sub LogBatchProcess(ByRef batchProcessLogId As Integer, ctBatchProcessId As Integer, ctBatchProcessErrorId As Integer, fileName As String, innerException As String, recordsCount As Integer, isSucessful As Boolean?) Implements IRedemptionDataService.LogBatchProcess
            MyBase.Channel.LogBatchProcess(batchProcessLogId, ctBatchProcessId, ctBatchProcessErrorId, fileName, innerException, recordsCount, isSucessful)
        End Sub

        ''' <summary>
        ''' Both dates are sent as given. Whether endDate is inclusive, and how time-of-day parts
        ''' are treated, is decided by the service.
        ''' </summary>
        Public Function GetFIReconciliationExceptionCountByExceptionDate(startDate As Date, endDate As Date) As Integer Implements IRedemptionDataService.GetFIReconciliationExceptionCountByExceptionDate
            Return MyBase.Channel.GetFIReconciliationExceptionCountByExceptionDate(startDate, endDate)
        End Function

        ''' <summary>
        ''' Returns a list, whereas GetFoodInstrumentRejectionByFoodInstrumentID below returns a
        ''' single rejection for the same kind of ID.
        ''' </summary>
        Public Function GetFoodInstrumentRejectionsByFoodInstrumentID(FoodInstrumentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentRejection) Implements IRedemptionDataService.GetFoodInstrumentRejectionsByFoodInstrumentID
            Return MyBase.Channel.GetFoodInstrumentRejectionsByFoodInstrumentID(FoodInstrumentID)
        End Function

        Public Function GetFoodInstrumentRejectionByFoodInstrumentID(FoodInstrumentID As Integer) As Crossroads.Model.FoodInstrumentRejection Implements IRedemptionDataService.GetFoodInstrumentRejectionByFoodInstrumentID
            Return MyBase.Channel.GetFoodInstrumentRejectionByFoodInstrumentID(FoodInstrumentID)
        End Function

        ''' <summary>
        ''' The three result items are read as Item1 (Boolean), Item2 (List of String) and Item3
        ''' (String). BatchProcessType and EBTState are plain Integers, so nothing on the client
        ''' checks their range.
        ''' </summary>
        Public Function DownloadXMLResponseMessage(BatchProcessType As Integer, EBTState As Integer) As Tuple(Of Boolean, System.Collections.Generic.List(Of String), String) Implements IRedemptionDataService.DownloadXMLResponseMessage
            Return MyBase.Channel.DownloadXMLResponseMessage(BatchProcessType, EBTState)
        End Function

        ''' <summary>
        ''' Returns Tuple(Of Boolean, String), so Item1 is the Boolean. ArchiveFile and
        ''' ArchiveFileByProcessType use the same order.
        ''' </summary>
        Public Function SendXMLResponseFile(ErrorFileName As String) As Tuple(Of Boolean, String) Implements IRedemptionDataService.SendXMLResponseFile
            Return MyBase.Channel.SendXMLResponseFile(ErrorFileName)
        End Function

        Public Function ArchiveFile(FilePath As String) As Tuple(Of Boolean, String) Implements IRedemptionDataService.ArchiveFile
            Return MyBase.Channel.ArchiveFile(FilePath)
        End Function

        ''' <summary>
        ''' ProcessType is sent as an FtpConfigTypes enum value, so client and service must share
        ''' the same enum definition for it to serialize.
        ''' </summary>
        Public Function ArchiveFileByProcessType(FilePath As String, ProcessType As Crossroads.Model.Lookup.FtpConfigTypes, InputOrOutputDirectoryName As String) As Tuple(Of Boolean, String) Implements IRedemptionDataService.ArchiveFileByProcessType
            Return MyBase.Channel.ArchiveFileByProcessType(FilePath, ProcessType, InputOrOutputDirectoryName)
        End Function

        ''' <summary>
        ''' BatchData is serialized whole into the request, so a large batch counts against the
        ''' service's received message size quota.
        ''' </summary>
        Public Function SaveXMLResponseFile(ErrorFileName As String, BatchData As MIStoEBTBatchFile) As Boolean Implements IRedemptionDataService.SaveXMLResponseFile
            Return MyBase.Channel.SaveXMLResponseFile(ErrorFileName, BatchData)
        End Function

        Public Function CompressFile(FileName As String) As Boolean Implements IRedemptionDataService.CompressFile
            Return MyBase.Channel.CompressFile(FileName)
        End Function

        ''' <summary>
        ''' Each check below is a separate round trip, so its answer can be out of date by the time
        ''' the caller acts on it, for example by calling SaveEBTFile.
        ''' </summary>
        Public Function IsEBTFileCurrentlyExecuting(GivenEBTFile As Crossroads.Model.EBTFile) As Boolean Implements IRedemptionDataService.IsEBTFileCurrentlyExecuting
            Return MyBase.Channel.IsEBTFileCurrentlyExecuting(GivenEBTFile)
        End Function

        Public Function IsEBTFileAlreadySuccessfullyProcessed(GivenEBTFile As Crossroads.Model.EBTFile) As Boolean Implements IRedemptionDataService.IsEBTFileAlreadySuccessfullyProcessed
            Return MyBase.Channel.IsEBTFileAlreadySuccessfullyProcessed(GivenEBTFile)
        End Function

        ''' <summary>
        ''' Returns the Integer the service produces for the saved EBTFile. The GivenEBTFile
        ''' instance itself is not updated.
        ''' </summary>
        Public Function SaveEBTFile(GivenEBTFile As Crossroads.Model.EBTFile) As Integer Implements IRedemptionDataService.SaveEBTFile
            Return MyBase.Channel.SaveEBTFile(GivenEBTFile)
        End Function

        ''' <summary>
        ''' A Sub taking only an Integer, so how that value maps to a batch process is set by the
        ''' service.
        ''' </summary>
        Public Sub EBTBatchProcess(BatchProcess As Integer) Implements IRedemptionDataService.EBTBatchProcess
            MyBase.Channel.EBTBatchProcess(BatchProcess)
        End Sub

        ''' <summary>
        ''' Here the serial number is a String, unlike the Decimal serial-number lookups above.
        ''' </summary>
        Public Function GetFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId(serialNumber As String, ctfiReconciliationExceptionId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentReconciliationException) Implements IRedemptionDataService.GetFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId
            Return MyBase.Channel.GetFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId(serialNumber, ctfiReconciliationExceptionId)
        End Function

        Public Function GetFarmersMarketFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId(serialNumber As String, fiReconciliationExceptionId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrumentReconciliationException) Implements IRedemptionDataService.GetFarmersMarketFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId
            Return MyBase.Channel.GetFarmersMarketFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId(serialNumber, fiReconciliationExceptionId)
        End Function

        ''' <summary>
        ''' Single-item lookup by id. What comes back when nothing matches depends on the service.
        ''' </summary>
        Public Function GetFarmersMarketFoodInstrumentReconciliationExceptionbyId(id As Integer) As Crossroads.Model.FarmersMarketFoodInstrumentReconciliationException Implements IRedemptionDataService.GetFarmersMarketFoodInstrumentReconciliationExceptionbyId
            Return MyBase.Channel.GetFarmersMarketFoodInstrumentReconciliationExceptionbyId(id)
        End Function

        ''' <summary>
        ''' Returns one rejection, while GetFarmersMarketFoodInstrumentRejectionListBySerialNumber
        ''' below returns a list for the same Decimal serial number.
        ''' </summary>
        Public Function FarmersMarketFoodInstrumentRejectionBySerialNumber(SerialNumber As Decimal) As Crossroads.Model.FarmersMarketFoodInstrumentRejection Implements IRedemptionDataService.FarmersMarketFoodInstrumentRejectionBySerialNumber
            Return MyBase.Channel.FarmersMarketFoodInstrumentRejectionBySerialNumber(SerialNumber)
        End Function

        Public Function GetFarmersMarketFoodInstrumentRejectionListBySerialNumber(SerialNumber As Decimal) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrumentRejection) Implements IRedemptionDataService.GetFarmersMarketFoodInstrumentRejectionListBySerialNumber
            Return MyBase.Channel.GetFarmersMarketFoodInstrumentRejectionListBySerialNumber(SerialNumber)
        End Function

        Public Function GetFoodInstrumentReconciliationExceptionbyId(id As Integer) As Crossroads.Model.FoodInstrumentReconciliationException Implements IRedemptionDataService.GetFoodInstrumentReconciliationExceptionbyId
            Return MyBase.Channel.GetFoodInstrumentReconciliationExceptionbyId(id)
        End Function

        ''' <summary>
        ''' The directory string and the BatchGroups value are sent unchanged. Listing the remote
        ''' site is done entirely by the service.
        ''' </summary>
        Public Function GetAllFileNamesFromFTPsite(fileDirecroty As String, filestype As Crossroads.Model.Lookup.BatchGroups) As System.Collections.Generic.List(Of String) Implements IRedemptionDataService.GetAllFileNamesFromFTPsite
            Return MyBase.Channel.GetAllFileNamesFromFTPsite(fileDirecroty, filestype)
        End Function

        ''' <summary>
        ''' A Sub that sends the counter object for the service to save or update. Nothing is
        ''' returned to confirm which happened.
        ''' </summary>
        Public Sub SaveOrUpdateBatchProcessCounter(BatchProcessCounter As Crossroads.Model.BatchProcessFileCount) Implements IRedemptionDataService.SaveOrUpdateBatchProcessCounter
            MyBase.Channel.SaveOrUpdateBatchProcessCounter(BatchProcessCounter)
        End Sub

        ''' <summary>
        ''' Both IDs are plain Integers, and the count comes straight from the service.
        ''' </summary>
        Public Function GetBatchProcessFileCount(BatchGroupID As Integer, WICEBTSystemID As Integer) As Integer Implements IRedemptionDataService.GetBatchProcessFileCount
            Return MyBase.Channel.GetBatchProcessFileCount(BatchGroupID, WICEBTSystemID)
        End Function

        ''' <summary>
        ''' Item order here is Tuple(Of String, Boolean), the reverse of ArchiveFile, so Item2 is
        ''' the Boolean and Item1 the String.
        ''' </summary>
        Public Function DeleteFileFromFTP(FileName As String) As Tuple(Of String, Boolean) Implements IRedemptionDataService.DeleteFileFromFTP
            Return MyBase.Channel.DeleteFileFromFTP(FileName)
        End Function

        ''' <summary>
        ''' Uses the same reversed String-then-Boolean tuple as DeleteFileFromFTP, with the
        ''' FtpConfigTypes value sent as an enum member.
        ''' </summary>
        Public Function DeleteFileFromFTPByProcessType(FileName As String, ProcessType As Crossroads.Model.Lookup.FtpConfigTypes) As Tuple(Of String, Boolean) Implements IRedemptionDataService.DeleteFileFromFTPByProcessType
            Return MyBase.Channel.DeleteFileFromFTPByProcessType(FileName, ProcessType)
        End Function

        ''' <summary>
        ''' Takes no arguments and returns nothing, so a caller can detect failure only through an
        ''' exception from the channel.
        ''' </summary>
        Public Sub ProcessEBTExceptions() Implements IRedemptionDataService.ProcessEBTExceptions
            MyBase.Channel.ProcessEBTExceptions()
        End Sub
    End Class
End Namespace
