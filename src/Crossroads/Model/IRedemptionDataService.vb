' Declares the batch and reconciliation operations on food instruments: parameterless process and
' upload calls that report a Boolean, reads and writes of reconciliation exceptions, overrides and
' rejections, batch process logging, EBT file and XML response handling, and FTP listing,
' archiving and deletion. The interface declares no state, so nothing here fixes the order in
' which batch calls run; sequencing belongs to callers and the implementing class. Several file
' operations return a Tuple that pairs a success flag with message text, and the position of that
' flag differs between methods.
Namespace Crossroads.Model

''' <summary>
''' What the application calls on the RedemptionDataService; RedemptionDataServiceWrapper implements it over the
''' generated WCF client.
''' </summary>
Public Interface IRedemptionDataService
    ''' <summary>
    ''' Takes no arguments, so any input it needs is resolved inside the implementation, and the
    ''' Boolean is the only outcome the caller sees; the other parameterless Process and Upload
    ''' functions below share this shape.
    ''' </summary>
    Function ProcessIssuanceFile() As Boolean
    Function ProcessFarmersMarketIssuanceFile() As Boolean
    ''' <summary>
    ''' Returns an Integer rather than the updated record, unlike
    ''' AddorUpdateFoodInstrumentReconciliationException further down, which returns the full
    ''' FoodInstrumentReconciliationException.
    ''' </summary>
    Function UpdateFoodInstrumentReconciliationException(ByVal foodInstrumentReconciliationException As FoodInstrumentReconciliationException) As Integer
    Function AddorUpdateFarmersMarketFoodInstrumentReconciliationException(ByVal farmersMarketFoodInstrumentReconciliationException As FarmersMarketFoodInstrumentReconciliationException) As Integer
    Function UploadRedemptionFile() As Boolean
    ''' <summary>
    ''' Has the same signature as UploadRedemptionFile, so nothing in the arguments selects the
    ''' variant; the caller decides which one to call.
    ''' </summary>
    Function UploadRedemptionFileforAlabama() As Boolean
    Function UploadRedemptionFileforNorthCarolina() As Boolean
    Function ProcessRedemptionFile() As Boolean
    Function ProcessFarmersMarketRedemptionFile() As Boolean
    Function ProcessFarmersMarketVendorFile() As Boolean
    Function ProcessPriceFile() As Boolean
    Function ProcessVendorFile() As Boolean
    Function ProcessVendorFileforAlabama() As Boolean
    Function ProcessVendorFileforNorthCarolina() As Boolean
    Function AddOrUpdateFoodInstrumentOverride(ByVal foodInstrumentOverride As FoodInstrumentOverride) As Integer
    Function GetFoodInstrumentOverride(ByVal foodInstrumentID As Integer) As FoodInstrumentOverride
    Function GetOverrideHistory(ByVal foodInstrumentID As Integer) As List(Of FoodInstrumentOverrideWithVendor)
    Function GetFoodInstrumentOverrideByID(ByVal ID As Integer) As FoodInstrumentOverride
    Function ISFIOverridden(ByVal foodInstrumentID As Integer) As Boolean
    ''' <summary>
    ''' Takes a list of IDs and returns a list of Integer pairs, so a single call covers many food
    ''' instruments instead of one ISFIOverridden call per instrument.
    ''' </summary>
    Function GetFIOverrideCount(ByVal FoodInstrumentIDs As List(Of Integer)) As List(Of Tuple(Of Integer, Integer))
    Function GetFIReconciliationExceptionByctFIReconciliationExceptionID(ctfiReconciliationexceptionID As Integer) As List(Of FoodInstrumentReconciliationException)
    ''' <summary>
    ''' These three Subs return nothing, so the call gives no result to check; re-reading the
    ''' exception is the way to see what was saved. The updated value is passed as a String in each.
    ''' </summary>
    Sub SaveFoodInstrumentUpdatedSerialNumber(FIExceptionID As Integer, UpdatedSerialNr As String, Comments As String)
    Sub SaveFoodInstrumentUpdatedvendorID(FIExceptionID As Integer, UpdatedvendorID As String, Comments As String, IsDismissed As Boolean)
    Sub SaveFoodInstrumentUpdatedFITypeID(FIExceptionID As Integer, UpdatedFITypeID As String, Comments As String)
    Function GetFIReconciliationExceptionByFoodInstrumentID(ByVal FoodInstrumentID As Integer) As List(Of FoodInstrumentReconciliationException)
    ''' <summary>
    ''' SerialNumber is a Decimal here, while the lookup that also takes an exception ID takes it as
    ''' a String, so callers convert between the two forms.
    ''' </summary>
    Function GetFIReconciliationExceptionsBySerialNumber(ByVal SerialNumber As Decimal) As List(Of FoodInstrumentReconciliationException)
    Function GetFarmersMarketFoodInstrumentReconciliationExceptionsBySerialNumber(serialNumber As Decimal) As List(Of FarmersMarketFoodInstrumentReconciliationException)
    Function GetAllFIReconciliationExceptions() As List(Of FoodInstrumentReconciliationException)
    Function ProcessFITypeCalculation() As Boolean
    Function ReprocessFIReconciliationExceptions() As Boolean
    Function GetBatchProcessLogs() As List(Of BatchProcessLog)
    Function GetBatchProcessLogsBySystem(systemProcessID As Integer) As List(Of BatchProcessLog)
    Function GetBatchProcessLogsByGroup(batchProcessID As Integer) As List(Of BatchProcessLog)
    Function GetAllBatchProcessLogsByGroup(batchGroupID As Integer) As List(Of BatchProcessLog)
    Function GetBatchProcessLogStatus() As BatchProcessLog
    Function GetBatchProcessLatestUpdate() As Date
    Function IsBatchProcessSuccessful() As Boolean
    Sub ReconcileUnMatchedFoodInstrument(foodInstrumentReconciliationException As FoodInstrumentReconciliationException)
    Function GetAllFIReconciliationExceptionsbyIsCompletedStatus(ByVal IsCompleted As Boolean) As List(Of FoodInstrumentReconciliationException)
    Function AddorUpdateFoodInstrumentReconciliationException(fiReconciliationException As FoodInstrumentReconciliationException) As FoodInstrumentReconciliationException
    Function ProcessPriceFileforAlabama() As Boolean
    Function ProcessPriceFileforNorthCarolina() As Boolean
    ''' <summary>
    ''' batchProcessLogId is ByRef, so the implementation can write a value back into the caller's
    ''' variable; isSucessful is Nullable(Of Boolean), allowing Nothing as well as True and False.
    ''' </summary>
    Sub LogBatchProcess(ByRef batchProcessLogId As Integer, ctBatchProcessId As Integer, ctBatchProcessErrorId As Integer, fileName As String, innerException As String, recordsCount As Integer, isSucessful As Nullable(Of Boolean))
    Function GetFIReconciliationExceptionCountByExceptionDate(ByVal startDate As Date, ByVal endDate As Date) As Integer
    Function GetFoodInstrumentRejectionsByFoodInstrumentID(FoodInstrumentID As Integer) As List(Of FoodInstrumentRejection)
    Function GetFoodInstrumentRejectionByFoodInstrumentID(FoodInstrumentID As Integer) As FoodInstrumentRejection
    ''' <summary>
    ''' Item1 of the Tuple is a Boolean flag, Item2 a list of strings and Item3 a single string.
    ''' </summary>
    Function DownloadXMLResponseMessage(BatchProcessType As Integer, EBTState As Integer) As Tuple(Of Boolean, List(Of String), String)
    Function SendXMLResponseFile(ErrorFileName As String) As Tuple(Of Boolean, String)
    Function ArchiveFile(ByVal FilePath As String) As Tuple(Of Boolean, String)
    ''' <summary>
    ''' Adds a Lookup.FtpConfigTypes and a directory name to what ArchiveFile takes; both return the
    ''' same Tuple(Of Boolean, String).
    ''' </summary>
    Function ArchiveFileByProcessType(ByVal FilePath As String, ByVal ProcessType As Lookup.FtpConfigTypes, InputOrOutputDirectoryName As String) As Tuple(Of Boolean, String)
    Function SaveXMLResponseFile(ErrorFileName As String, BatchData As MIStoEBTBatchFile) As Boolean
    Function CompressFile(ByVal FileName As String) As Boolean
    ''' <summary>
    ''' IsEBTFileCurrentlyExecuting and IsEBTFileAlreadySuccessfullyProcessed both take the same
    ''' EBTFile, so a caller can test both before SaveEBTFile or EBTBatchProcess.
    ''' </summary>
    Function IsEBTFileCurrentlyExecuting(GivenEBTFile As EBTFile) As Boolean
    Function IsEBTFileAlreadySuccessfullyProcessed(GivenEBTFile As EBTFile) As Boolean
    Function SaveEBTFile(GivenEBTFile As EBTFile) As Integer
    Sub EBTBatchProcess(BatchProcess As Integer)
    Function GetFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId(serialNumber As String, ctfiReconciliationExceptionId As Integer) As List(Of FoodInstrumentReconciliationException)
    Function GetFarmersMarketFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId(serialNumber As String, fiReconciliationExceptionId As Integer) As List(Of FarmersMarketFoodInstrumentReconciliationException)
    Function GetFarmersMarketFoodInstrumentReconciliationExceptionbyId(id As Integer) As FarmersMarketFoodInstrumentReconciliationException
    Function FarmersMarketFoodInstrumentRejectionBySerialNumber(SerialNumber As Decimal) As FarmersMarketFoodInstrumentRejection
    Function GetFarmersMarketFoodInstrumentRejectionListBySerialNumber(SerialNumber As Decimal) As List(Of FarmersMarketFoodInstrumentRejection)
    Function GetFoodInstrumentReconciliationExceptionbyId(id As Integer) As FoodInstrumentReconciliationException
    ''' <summary>
    ''' The Lookup.BatchGroups argument travels with the directory, so the same directory can be
    ''' queried for different groups.
    ''' </summary>
    Function GetAllFileNamesFromFTPsite(ByVal fileDirecroty As String, ByVal filestype As Lookup.BatchGroups) As List(Of String)
    Sub SaveOrUpdateBatchProcessCounter(BatchProcessCounter As BatchProcessFileCount)
    Function GetBatchProcessFileCount(BatchGroupID As Integer, WICEBTSystemID As Integer) As Integer
    ''' <summary>
    ''' Unlike the archive calls, this Tuple puts the String in Item1 and the Boolean in Item2; the
    ''' ProcessType variant below has the same order.
    ''' </summary>
    Function DeleteFileFromFTP(FileName As String) As Tuple(Of String, Boolean)
    Function DeleteFileFromFTPByProcessType(FileName As String, ByVal ProcessType As Lookup.FtpConfigTypes) As Tuple(Of String, Boolean)
    Sub ProcessEBTExceptions()
End Interface

End Namespace
