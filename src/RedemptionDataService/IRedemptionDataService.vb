' Declares the contract a client uses to call a remote redemption data service through WCF
' (System.ServiceModel), where each method is one operation whose request and reply messages are
' matched by their Action and ReplyAction strings. The operations fall into a few groups. Some
' start batch file jobs for issuance, redemption, vendor and price files, including farmers-market
' and state-specific variants. Others read and update food instrument overrides, reconciliation
' exceptions and rejections, query batch process logs and counters, and move files through
' download, save, compress, archive and delete steps. An interface holds no logic, so every name,
' parameter and return type here is part of the message format both ends must share.
Option Strict On
Option Explicit On

Imports System.Collections.Generic

Namespace RedemptionDataService
    
    ''' <summary>
    ''' ServiceContractAttribute turns the interface into a WCF contract. Its Namespace becomes the
    ''' XML namespace of every message, and ConfigurationName is the contract name that client
    ''' endpoint configuration must quote to bind to this interface, so changing either one breaks
    ''' message matching or existing configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="www.fns.usda.gov/WIC/Crossroads", ConfigurationName:="RedemptionDataService.IRedemptionDataService")>  _
    Public Interface IRedemptionDataService
        
        ''' <summary>
        ''' The request carries no arguments, so it names no file or data, and the Boolean in the
        ''' reply is the only outcome the caller receives. No operation in this contract sets
        ''' IsOneWay, so like the rest this is request-reply and the caller waits until the job
        ''' returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessIssuanceFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessIssuanceFileResponse")>  _
        Function ProcessIssuanceFile() As Boolean
        
        ''' <summary>
        ''' Same shape as ProcessIssuanceFile, a parameterless call whose Boolean reply is the whole
        ''' result, with its own Action string so the service dispatches it as a separate operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessFarmersMarketIssuanceFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessFarmersMarketIssuanceFileResponse")>  _
        Function ProcessFarmersMarketIssuanceFile() As Boolean
        
        ''' <summary>
        ''' Long Action strings are split with &amp; and a line continuation; the pieces are
        ''' constant expressions joined into one literal, so a break in the middle of a word does
        ''' not change the value, which must still match the service exactly. The record travels as
        ''' the single parameter, and its parameter name becomes the element name in the request
        ''' body, so renaming it changes the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/UpdateFoodInstrumentReconci"& _ 
            "liationException", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/UpdateFoodInstrumentReconci"& _ 
            "liationExceptionResponse")>  _
        Function UpdateFoodInstrumentReconciliationException(ByVal foodInstrumentReconciliationException As Global.Crossroads.Model.FoodInstrumentReconciliationException) As Integer
        
        ''' <summary>
        ''' Takes the farmers-market model type instead of FoodInstrumentReconciliationException,
        ''' and returns an Integer as UpdateFoodInstrumentReconciliationException does; the
        ''' signature does not fix what that number means, so callers should not assume it is a
        ''' count or an identifier.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/AddorUpdateFarmersMarketFoodInst"& _ 
            "rumentReconciliationException", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/AddorUpdateFarmersMarketFoodInst"& _ 
            "rumentReconciliationExceptionResponse")>  _
        Function AddorUpdateFarmersMarketFoodInstrumentReconciliationException(ByVal farmersMarketFoodInstrumentReconciliationException As Global.Crossroads.Model.FarmersMarketFoodInstrumentReconciliationException) As Integer
        
        ''' <summary>
        ''' The plain upload and its Alabama and North Carolina variants are separate operations
        ''' with distinct Actions, not one operation with a state argument, so supporting another
        ''' state means adding another operation to this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/UploadRedemptionFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/UploadRedemptionFileResponse")>  _
        Function UploadRedemptionFile() As Boolean
        
        ''' <summary>
        ''' Parameterless like UploadRedemptionFile; the caller picks the state by picking this
        ''' method, because nothing in the request names it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/UploadRedemptionFileforAlabama", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/UploadRedemptionFileforAlabamaResponse")>  _
        Function UploadRedemptionFileforAlabama() As Boolean
        
        ''' <summary>
        ''' The North Carolina counterpart of the two uploads above, again with an empty request and
        ''' a Boolean reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/UploadRedemptionFileforNorthCa"& _ 
            "rolina", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/UploadRedemptionFileforNorthCa"& _ 
            "rolinaResponse")>  _
        Function UploadRedemptionFileforNorthCarolina() As Boolean
        
        ''' <summary>
        ''' UploadRedemptionFile is a separate operation, so a caller that needs both upload and
        ''' processing makes two calls, and nothing in the contract enforces their order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessRedemptionFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessRedemptionFileResponse")>  _
        Function ProcessRedemptionFile() As Boolean
        
        ''' <summary>
        ''' Farmers-market counterpart of ProcessRedemptionFile, with the same empty request and
        ''' Boolean reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessFarmersMarketRedemption"& _ 
            "File", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessFarmersMarketRedemption"& _ 
            "FileResponse")>  _
        Function ProcessFarmersMarketRedemptionFile() As Boolean
        
        ''' <summary>
        ''' Farmers-market vendor processing is its own operation, apart from ProcessVendorFile and
        ''' its state variants below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessFarmersMarketVendorFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessFarmersMarketVendorFileResponse")>  _
        Function ProcessFarmersMarketVendorFile() As Boolean
        
        ''' <summary>
        ''' ProcessPriceFileforAlabama and ProcessPriceFileforNorthCarolina are declared further
        ''' down rather than next to this one, and each has its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessPriceFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessPriceFileResponse")>  _
        Function ProcessPriceFile() As Boolean
        
        ''' <summary>
        ''' The state-specific vendor operations follow directly; all three take nothing and return
        ''' only a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessVendorFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessVendorFileResponse")>  _
        Function ProcessVendorFile() As Boolean
        
        ''' <summary>
        ''' Alabama vendor variant; the state is implied only by which operation is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessVendorFileforAlabama", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessVendorFileforAlabamaResponse")>  _
        Function ProcessVendorFileforAlabama() As Boolean
        
        ''' <summary>
        ''' North Carolina vendor variant, same empty request and Boolean reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessVendorFileforNorthCarol"& _ 
            "ina", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessVendorFileforNorthCarol"& _ 
            "inaResponse")>  _
        Function ProcessVendorFileforNorthCarolina() As Boolean
        
        ''' <summary>
        ''' ServiceKnownTypeAttribute lets a FoodInstrumentOverrideWithVendor instance be passed
        ''' where the declared parameter type is FoodInstrumentOverride. Without it the data
        ''' contract serializer refuses the derived object, because that type does not appear in the
        ''' signature. The Integer reply is the operation's only output.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/AddOrUpdateFoodInstrumentOverr"& _ 
            "ide", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/AddOrUpdateFoodInstrumentOverr"& _ 
            "ideResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Global.Crossroads.Model.FoodInstrumentOverrideWithVendor))>  _
        Function AddOrUpdateFoodInstrumentOverride(ByVal foodInstrumentOverride As Global.Crossroads.Model.FoodInstrumentOverride) As Integer
        
        ''' <summary>
        ''' The same known-type entry covers the reply, so a derived
        ''' FoodInstrumentOverrideWithVendor returned here can be deserialized by the client.
        ''' Callers that need vendor data can test the runtime type of the result. The key is the
        ''' food instrument ID, unlike GetFoodInstrumentOverrideByID, which takes an ID parameter of
        ''' its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFoodInstrumentOverride", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFoodInstrumentOverrideResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Global.Crossroads.Model.FoodInstrumentOverrideWithVendor))>  _
        Function GetFoodInstrumentOverride(ByVal foodInstrumentID As Integer) As Global.Crossroads.Model.FoodInstrumentOverride
        
        ''' <summary>
        ''' Needs no ServiceKnownType because the list element type is
        ''' FoodInstrumentOverrideWithVendor itself, so the derived type is already named in the
        ''' signature; the List is sent as an array and rebuilt as a List on the receiving side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetOverrideHistory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetOverrideHistoryResponse")>  _
        Function GetOverrideHistory(ByVal foodInstrumentID As Integer) As System.Collections.Generic.List(Of Global.Crossroads.Model.FoodInstrumentOverrideWithVendor)
        
        ''' <summary>
        ''' Both this and GetFoodInstrumentOverride take a single Integer, so passing a food
        ''' instrument ID here, or this ID there, compiles without complaint and simply queries the
        ''' other key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFoodInstrumentOverrideByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFoodInstrumentOverrideByIDRe"& _ 
            "sponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Global.Crossroads.Model.FoodInstrumentOverrideWithVendor))>  _
        Function GetFoodInstrumentOverrideByID(ByVal ID As Integer) As Global.Crossroads.Model.FoodInstrumentOverride
        
        ''' <summary>
        ''' Answers with a Boolean only; a caller that also needs the override record has to call
        ''' GetFoodInstrumentOverride as well, which costs a second round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ISFIOverridden", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ISFIOverriddenResponse")>  _
        Function ISFIOverridden(ByVal foodInstrumentID As Integer) As Boolean
        
        ''' <summary>
        ''' One request carries the whole list of IDs and one reply returns a list of Integer pairs,
        ''' instead of a round trip per food instrument. System.Tuple has no descriptive member
        ''' names, so callers read Item1 and Item2 by position, and both ends must agree on what
        ''' each position holds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFIOverrideCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFIOverrideCountResponse")>  _
        Function GetFIOverrideCount(ByVal FoodInstrumentIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer))
        
        ''' <summary>
        ''' Takes one Integer yet returns a list, so the caller must handle an empty list or several
        ''' records rather than expecting exactly one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFIReconciliationException"& _ 
            "ByctFIReconciliationExceptionID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFIReconciliationException"& _ 
            "ByctFIReconciliationExceptionIDResponse")>  _
        Function GetFIReconciliationExceptionByctFIReconciliationExceptionID(ByVal ctfiReconciliationexceptionID As Integer) As System.Collections.Generic.List(Of Global.Crossroads.Model.FoodInstrumentReconciliationException)
        
        ''' <summary>
        ''' A Sub still waits for a reply here: without IsOneWay the caller blocks until the service
        ''' finishes, and a service fault is raised in the caller. The updated serial number is a
        ''' String, while the serial-number lookups below take Decimal, so converting between the
        ''' two must keep the same digits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/SaveFoodInstrumentUpdatedSeria"& _ 
            "lNumber", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/SaveFoodInstrumentUpdatedSeria"& _ 
            "lNumberResponse")>  _
        Sub SaveFoodInstrumentUpdatedSerialNumber(ByVal FIExceptionID As Integer, ByVal UpdatedSerialNr As String, ByVal Comments As String)
        
        ''' <summary>
        ''' Differs from the serial-number and FI type saves by the extra IsDismissed flag. The
        ''' updated vendor ID is passed as a String, although most IDs in this contract are Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/SaveFoodInstrumentUpdatedvend"& _ 
            "orID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/SaveFoodInstrumentUpdatedvend"& _ 
            "orIDResponse")>  _
        Sub SaveFoodInstrumentUpdatedvendorID(ByVal FIExceptionID As Integer, ByVal UpdatedvendorID As String, ByVal Comments As String, ByVal IsDismissed As Boolean)
        
        ''' <summary>
        ''' The updated FI type ID is also sent as a String, so any numeric check happens on the
        ''' service side rather than through the parameter type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/SaveFoodInstrumentUpdatedFITyp"& _ 
            "eID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/SaveFoodInstrumentUpdatedFITyp"& _ 
            "eIDResponse")>  _
        Sub SaveFoodInstrumentUpdatedFITypeID(ByVal FIExceptionID As Integer, ByVal UpdatedFITypeID As String, ByVal Comments As String)
        
        ''' <summary>
        ''' Keyed by food instrument ID rather than by exception ID; the result is a list and can
        ''' hold zero or many records.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFIReconciliationExceptionByF"& _ 
            "oodInstrumentID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFIReconciliationExceptionByF"& _ 
            "oodInstrumentIDResponse")>  _
        Function GetFIReconciliationExceptionByFoodInstrumentID(ByVal FoodInstrumentID As Integer) As System.Collections.Generic.List(Of Global.Crossroads.Model.FoodInstrumentReconciliationException)
        
        ''' <summary>
        ''' The serial number is a Decimal, which holds every digit of a long numeric serial without
        ''' rounding but drops leading zeros. For example, a serial written 00123 arrives as 123,
        ''' whereas the String form taken by
        ''' GetFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId
        ''' keeps them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFIReconciliationExceptionsBySe"& _ 
            "rialNumber", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFIReconciliationExceptionsBySe"& _ 
            "rialNumberResponse")>  _
        Function GetFIReconciliationExceptionsBySerialNumber(ByVal SerialNumber As Decimal) As System.Collections.Generic.List(Of Global.Crossroads.Model.FoodInstrumentReconciliationException)
        
        ''' <summary>
        ''' Farmers-market counterpart of GetFIReconciliationExceptionsBySerialNumber, with the same
        ''' Decimal serial and the same loss of leading zeros.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFarmersMarketFoodInstrument"& _ 
            "ReconciliationExceptionsBySerialNumber", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFarmersMarketFoodInstrument"& _ 
            "ReconciliationExceptionsBySerialNumberResponse")>  _
        Function GetFarmersMarketFoodInstrumentReconciliationExceptionsBySerialNumber(ByVal serialNumber As Decimal) As System.Collections.Generic.List(Of Global.Crossroads.Model.FarmersMarketFoodInstrumentReconciliationException)
        
        ''' <summary>
        ''' The whole list comes back in a single reply message. WCF faults a reply larger than the
        ''' binding's maximum received message size, so a large result needs that limit raised.
        ''' GetAllFIReconciliationExceptionsbyIsCompletedStatus narrows the result by a Boolean
        ''' filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetAllFIReconciliationExceptio"& _ 
            "ns", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetAllFIReconciliationExceptio"& _ 
            "nsResponse")>  _
        Function GetAllFIReconciliationExceptions() As System.Collections.Generic.List(Of Global.Crossroads.Model.FoodInstrumentReconciliationException)
        
        ''' <summary>
        ''' Parameterless job with a Boolean reply, like the file processing operations above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessFITypeCalculation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessFITypeCalculationResponse")>  _
        Function ProcessFITypeCalculation() As Boolean
        
        ''' <summary>
        ''' Also takes no arguments, so the request gives no choice of which exceptions are
        ''' reprocessed; the Boolean reply is the only outcome returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ReprocessFIReconciliationExcep"& _ 
            "tions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ReprocessFIReconciliationExcep"& _ 
            "tionsResponse")>  _
        Function ReprocessFIReconciliationExceptions() As Boolean
        
        ''' <summary>
        ''' The log queries differ only by key: none here, then a system process ID, a parameter
        ''' named batchProcessID, and a parameter named batchGroupID. All are plain Integers, so
        ''' mixing up the key kinds still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetBatchProcessLogs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetBatchProcessLogsResponse")>  _
        Function GetBatchProcessLogs() As System.Collections.Generic.List(Of Global.Crossroads.Model.BatchProcessLog)
        
        ''' <summary>
        ''' Filtered by a system process ID; the reply is a list and may be empty.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetBatchProcessLogsBySystem", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetBatchProcessLogsBySystemResponse")>  _
        Function GetBatchProcessLogsBySystem(ByVal systemProcessID As Integer) As System.Collections.Generic.List(Of Global.Crossroads.Model.BatchProcessLog)
        
        ''' <summary>
        ''' This operation's parameter is named batchProcessID; as an element name in the request it
        ''' must stay as written to match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetBatchProcessLogsByGroup", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetBatchProcessLogsByGroupResponse")>  _
        Function GetBatchProcessLogsByGroup(ByVal batchProcessID As Integer) As System.Collections.Generic.List(Of Global.Crossroads.Model.BatchProcessLog)
        
        ''' <summary>
        ''' Takes batchGroupID, unlike GetBatchProcessLogsByGroup above; the two are separate
        ''' operations with their own Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetAllBatchProcessLogsByGroup", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetAllBatchProcessLogsByGroupResponse")>  _
        Function GetAllBatchProcessLogsByGroup(ByVal batchGroupID As Integer) As System.Collections.Generic.List(Of Global.Crossroads.Model.BatchProcessLog)
        
        ''' <summary>
        ''' Returns a single BatchProcessLog and takes no key, so the request cannot say which log
        ''' to report; because the return type is a class, the reply can be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetBatchProcessLogStatus", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetBatchProcessLogStatusResponse")>  _
        Function GetBatchProcessLogStatus() As Global.Crossroads.Model.BatchProcessLog
        
        ''' <summary>
        ''' Date is a value type, so this reply can never be Nothing and a caller cannot detect a
        ''' missing value with a null check. The DateTime Kind travels with the value, so comparing
        ''' it against local or UTC times needs care.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetBatchProcessLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetBatchProcessLatestUpdateResponse")>  _
        Function GetBatchProcessLatestUpdate() As Date
        
        ''' <summary>
        ''' A Boolean-only answer with no parameters; for log details the caller uses the
        ''' GetBatchProcessLogs queries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/IsBatchProcessSuccessful", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/IsBatchProcessSuccessfulResponse")>  _
        Function IsBatchProcessSuccessful() As Boolean
        
        ''' <summary>
        ''' A Sub taking the whole exception record; the caller learns nothing back except that the
        ''' call returned without a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ReconcileUnMatchedFoodInstrumen"& _ 
            "t", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ReconcileUnMatchedFoodInstrumen"& _ 
            "tResponse")>  _
        Sub ReconcileUnMatchedFoodInstrument(ByVal foodInstrumentReconciliationException As Global.Crossroads.Model.FoodInstrumentReconciliationException)
        
        ''' <summary>
        ''' The Boolean parameter filters the list, so one call with True and one with False
        ''' together cover both completion states.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetAllFIReconciliationExceptions"& _ 
            "byIsCompletedStatus", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetAllFIReconciliationExceptions"& _ 
            "byIsCompletedStatusResponse")>  _
        Function GetAllFIReconciliationExceptionsbyIsCompletedStatus(ByVal IsCompleted As Boolean) As System.Collections.Generic.List(Of Global.Crossroads.Model.FoodInstrumentReconciliationException)
        
        ''' <summary>
        ''' Unlike UpdateFoodInstrumentReconciliationException, which answers with an Integer, this
        ''' returns a FoodInstrumentReconciliationException, so the reply carries a whole record
        ''' back to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/AddorUpdateFoodInstrumentReco"& _ 
            "nciliationException", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/AddorUpdateFoodInstrumentReco"& _ 
            "nciliationExceptionResponse")>  _
        Function AddorUpdateFoodInstrumentReconciliationException(ByVal fiReconciliationException As Global.Crossroads.Model.FoodInstrumentReconciliationException) As Global.Crossroads.Model.FoodInstrumentReconciliationException
        
        ''' <summary>
        ''' Alabama variant of ProcessPriceFile, declared apart from it, with the same empty request
        ''' and Boolean reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessPriceFileforAlabama", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessPriceFileforAlabamaResponse")>  _
        Function ProcessPriceFileforAlabama() As Boolean
        
        ''' <summary>
        ''' North Carolina variant of ProcessPriceFile, again chosen only by operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessPriceFileforNorthCaroli"& _ 
            "na", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessPriceFileforNorthCaroli"& _ 
            "naResponse")>  _
        Function ProcessPriceFileforNorthCarolina() As Boolean
        
        ''' <summary>
        ''' batchProcessLogId is ByRef, which WCF treats as an in/out parameter. The caller's value
        ''' goes out in the request, and the value the service ends with comes back in the reply and
        ''' overwrites the caller's variable. For example, a variable holding 0 before the call
        ''' holds whatever the service set afterwards. isSucessful is Nullable, so True, False and
        ''' Nothing are three distinct values on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/LogBatchProcess", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/LogBatchProcessResponse")>  _
        Sub LogBatchProcess(ByRef batchProcessLogId As Integer, ByVal ctBatchProcessId As Integer, ByVal ctBatchProcessErrorId As Integer, ByVal fileName As String, ByVal innerException As String, ByVal recordsCount As Integer, ByVal isSucessful As System.Nullable(Of Boolean))
        
        ''' <summary>
        ''' Returns only a count for the two Date bounds, so a caller that needs the records
        ''' themselves uses one of the list queries; both bounds carry their DateTime Kind through
        ''' serialization.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFIReconciliationException"& _ 
            "CountByExceptionDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFIReconciliationException"& _ 
            "CountByExceptionDateResponse")>  _
        Function GetFIReconciliationExceptionCountByExceptionDate(ByVal startDate As Date, ByVal endDate As Date) As Integer
        
        ''' <summary>
        ''' Returns a list, while GetFoodInstrumentRejectionByFoodInstrumentID just below returns
        ''' one record for the same Integer key; the names differ only by the plural s.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFoodInstrumentRejectionsByF"& _ 
            "oodInstrumentID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFoodInstrumentRejectionsByF"& _ 
            "oodInstrumentIDResponse")>  _
        Function GetFoodInstrumentRejectionsByFoodInstrumentID(ByVal FoodInstrumentID As Integer) As System.Collections.Generic.List(Of Global.Crossroads.Model.FoodInstrumentRejection)
        
        ''' <summary>
        ''' Single-record form; the reply is a class type and can be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFoodInstrumentRejectionByFoo"& _ 
            "dInstrumentID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFoodInstrumentRejectionByFoo"& _ 
            "dInstrumentIDResponse")>  _
        Function GetFoodInstrumentRejectionByFoodInstrumentID(ByVal FoodInstrumentID As Integer) As Global.Crossroads.Model.FoodInstrumentRejection
        
        ''' <summary>
        ''' Takes two Integers and returns a three-part System.Tuple of a Boolean, a list of strings
        ''' and a string, read by position as Item1, Item2 and Item3 because the tuple has no named
        ''' members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/DownloadXMLResponseMessage", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/DownloadXMLResponseMessageResponse")>  _
        Function DownloadXMLResponseMessage(ByVal BatchProcessType As Integer, ByVal EBTState As Integer) As System.Tuple(Of Boolean, System.Collections.Generic.List(Of String), String)
        
        ''' <summary>
        ''' The reply is a (Boolean, String) pair, the same order ArchiveFile uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/SendXMLResponseFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/SendXMLResponseFileResponse")>  _
        Function SendXMLResponseFile(ByVal ErrorFileName As String) As System.Tuple(Of Boolean, String)
        
        ''' <summary>
        ''' ArchiveFile and ArchiveFileByProcessType return (Boolean, String), but DeleteFileFromFTP
        ''' and DeleteFileFromFTPByProcessType return (String, Boolean). With Option Strict on,
        ''' reading Item1 as the wrong type fails to compile only where that value is used as a
        ''' Boolean or String, so code handling both kinds must watch the order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ArchiveFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ArchiveFileResponse")>  _
        Function ArchiveFile(ByVal FilePath As String) As System.Tuple(Of Boolean, String)
        
        ''' <summary>
        ''' FtpConfigTypes is an enum sent by member name; a value cast from an Integer that is not
        ''' a defined member cannot be serialized, so the call fails on the caller's side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ArchiveFileByProcessType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ArchiveFileByProcessTypeResponse")>  _
        Function ArchiveFileByProcessType(ByVal FilePath As String, ByVal ProcessType As Global.Crossroads.Model.Lookup.FtpConfigTypes, ByVal InputOrOutputDirectoryName As String) As System.Tuple(Of Boolean, String)
        
        ''' <summary>
        ''' MIStoEBTBatchFile is named without the Global qualifier used for the Crossroads.Model
        ''' types, so it resolves through this namespace or the project's imports; moving the
        ''' interface to another namespace can change what it binds to.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/SaveXMLResponseFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/SaveXMLResponseFileResponse")>  _
        Function SaveXMLResponseFile(ByVal ErrorFileName As String, ByVal BatchData As MIStoEBTBatchFile) As Boolean
        
        ''' <summary>
        ''' Takes only a file name and returns a Boolean, so any detail about a failure is not
        ''' carried in the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/CompressFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/CompressFileResponse")>  _
        Function CompressFile(ByVal FileName As String) As Boolean
        
        ''' <summary>
        ''' The EBTFile checks and SaveEBTFile are separate requests, so an answer from one can be
        ''' out of date by the time a following call arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/IsEBTFileCurrentlyExecuting", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/IsEBTFileCurrentlyExecutingResponse")>  _
        Function IsEBTFileCurrentlyExecuting(ByVal GivenEBTFile As Global.Crossroads.Model.EBTFile) As Boolean
        
        ''' <summary>
        ''' Takes the whole EBTFile object rather than a key, so every field of it is serialized
        ''' into the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/IsEBTFileAlreadySuccessfullyPro"& _ 
            "cessed", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/IsEBTFileAlreadySuccessfullyPro"& _ 
            "cessedResponse")>  _
        Function IsEBTFileAlreadySuccessfullyProcessed(ByVal GivenEBTFile As Global.Crossroads.Model.EBTFile) As Boolean
        
        ''' <summary>
        ''' Returns an Integer for the saved EBTFile; the signature does not fix whether it is a key
        ''' or a count.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/SaveEBTFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/SaveEBTFileResponse")>  _
        Function SaveEBTFile(ByVal GivenEBTFile As Global.Crossroads.Model.EBTFile) As Integer
        
        ''' <summary>
        ''' A Sub with one Integer argument; as a request-reply call it blocks until the service
        ''' returns, even though no value comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/EBTBatchProcess", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/EBTBatchProcessResponse")>  _
        Sub EBTBatchProcess(ByVal BatchProcess As Integer)
        
        ''' <summary>
        ''' Takes the serial number as a String together with an Integer ID, unlike the Decimal
        ''' serial lookups above, so leading zeros in the serial are preserved in the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFoodInstrumentReconciliatio"& _ 
            "nExceptionsbySerialNumberandFIReconciliationExceptionId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFoodInstrumentReconciliatio"& _ 
            "nExceptionsbySerialNumberandFIReconciliationExceptionIdResponse")>  _
        Function GetFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId(ByVal serialNumber As String, ByVal ctfiReconciliationExceptionId As Integer) As System.Collections.Generic.List(Of Global.Crossroads.Model.FoodInstrumentReconciliationException)
        
        ''' <summary>
        ''' Farmers-market counterpart of the operation above; its Integer parameter is named
        ''' fiReconciliationExceptionId rather than ctfiReconciliationExceptionId, which matters
        ''' because parameter names become message element names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFarmersMarketFoodInstrumentRe"& _ 
            "conciliationExceptionsbySerialNumberandFIReconciliationExceptionId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFarmersMarketFoodInstrumentRe"& _ 
            "conciliationExceptionsbySerialNumberandFIReconciliationExceptionIdResponse")>  _
        Function GetFarmersMarketFoodInstrumentReconciliationExceptionsbySerialNumberandFIReconciliationExceptionId(ByVal serialNumber As String, ByVal fiReconciliationExceptionId As Integer) As System.Collections.Generic.List(Of Global.Crossroads.Model.FarmersMarketFoodInstrumentReconciliationException)
        
        ''' <summary>
        ''' Single-record lookup by Integer ID; the reply type is a class and can be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFarmersMarketFoodInstrument"& _ 
            "ReconciliationExceptionbyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFarmersMarketFoodInstrument"& _ 
            "ReconciliationExceptionbyIdResponse")>  _
        Function GetFarmersMarketFoodInstrumentReconciliationExceptionbyId(ByVal id As Integer) As Global.Crossroads.Model.FarmersMarketFoodInstrumentReconciliationException
        
        ''' <summary>
        ''' Returns one record for a Decimal serial number;
        ''' GetFarmersMarketFoodInstrumentRejectionListBySerialNumber just below returns the list
        ''' form for the same key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/FarmersMarketFoodInstrumentReje"& _ 
            "ctionBySerialNumber", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/FarmersMarketFoodInstrumentReje"& _ 
            "ctionBySerialNumberResponse")>  _
        Function FarmersMarketFoodInstrumentRejectionBySerialNumber(ByVal SerialNumber As Decimal) As Global.Crossroads.Model.FarmersMarketFoodInstrumentRejection
        
        ''' <summary>
        ''' List form of the lookup above, so the caller must handle an empty list or several
        ''' rejections.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFarmersMarketFoodInstrument"& _ 
            "RejectionListBySerialNumber", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFarmersMarketFoodInstrument"& _ 
            "RejectionListBySerialNumberResponse")>  _
        Function GetFarmersMarketFoodInstrumentRejectionListBySerialNumber(ByVal SerialNumber As Decimal) As System.Collections.Generic.List(Of Global.Crossroads.Model.FarmersMarketFoodInstrumentRejection)
        
        ''' <summary>
        ''' Single-record counterpart of the reconciliation exception list queries, keyed by its
        ''' Integer ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFoodInstrumentReconciliation"& _ 
            "ExceptionbyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetFoodInstrumentReconciliation"& _ 
            "ExceptionbyIdResponse")>  _
        Function GetFoodInstrumentReconciliationExceptionbyId(ByVal id As Integer) As Global.Crossroads.Model.FoodInstrumentReconciliationException
        
        ''' <summary>
        ''' The parameter name fileDirecroty stands as written; it becomes the request element name,
        ''' so it must match the service exactly. BatchGroups is an enum sent by member name, so
        ''' undefined values fail serialization.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetAllFileNamesFromFTPsite", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetAllFileNamesFromFTPsiteResponse")>  _
        Function GetAllFileNamesFromFTPsite(ByVal fileDirecroty As String, ByVal filestype As Global.Crossroads.Model.Lookup.BatchGroups) As System.Collections.Generic.List(Of String)
        
        ''' <summary>
        ''' Sends the whole BatchProcessFileCount object and returns nothing, so the caller reads
        ''' the stored counter back through GetBatchProcessFileCount.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/SaveOrUpdateBatchProcessCounter", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/SaveOrUpdateBatchProcessCounterResponse")>  _
        Sub SaveOrUpdateBatchProcessCounter(ByVal BatchProcessCounter As Global.Crossroads.Model.BatchProcessFileCount)
        
        ''' <summary>
        ''' Keyed by two Integers, a batch group ID and a WIC EBT system ID; passing them in the
        ''' wrong order still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetBatchProcessFileCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/GetBatchProcessFileCountResponse")>  _
        Function GetBatchProcessFileCount(ByVal BatchGroupID As Integer, ByVal WICEBTSystemID As Integer) As Integer
        
        ''' <summary>
        ''' Returns (String, Boolean), the reverse of the archive operations' (Boolean, String)
        ''' order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/DeleteFileFromFTP", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/DeleteFileFromFTPResponse")>  _
        Function DeleteFileFromFTP(ByVal FileName As String) As System.Tuple(Of String, Boolean)
        
        ''' <summary>
        ''' Same reply order as DeleteFileFromFTP; FtpConfigTypes must be a defined enum member to
        ''' serialize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/DeleteFileFromFTPByProcessType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/DeleteFileFromFTPByProcessTypeResponse")>  _
        Function DeleteFileFromFTPByProcessType(ByVal FileName As String, ByVal ProcessType As Global.Crossroads.Model.Lookup.FtpConfigTypes) As System.Tuple(Of String, Boolean)
        
        ''' <summary>
        ''' A parameterless Sub: the request is empty and the reply carries no value, so success is
        ''' known only by the call returning without a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessEBTExceptions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IRedemptionDataService/ProcessEBTExceptionsResponse")>  _
        Sub ProcessEBTExceptions()
    End Interface
    
End Namespace
