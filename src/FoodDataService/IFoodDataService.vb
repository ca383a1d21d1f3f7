' Declares a WCF service contract of request-reply operations, and a proxy calls them through this
' interface. Client and service match each call on its Action and ReplyAction strings, not on the
' VB method name, so an Action string may change only when the service's contract changes the same
' way. Parameters and results are Crossroads.Model types, Tuples, Lists and Dictionaries, all sent
' through the data contract serializer. ByRef parameters travel in both request and reply. Subs
' still wait for an empty reply. Optional defaults are filled in only for VB callers of this
' interface, and the message always carries a value.
Option Strict On
Option Explicit On


Namespace FoodDataService
    
    ''' <summary>
    ''' The food data service contract that FoodDataServiceClient implements. Each Action is the
    ''' namespace, the contract name and the operation joined by "/"; the reply adds "Response".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="www.fns.usda.gov/WIC/Crossroads", ConfigurationName:="FoodDataService.IFoodDataService")>  _
    Public Interface IFoodDataService
        
        ''' <summary>
        ''' Takes a family ID and a FirstDate/LastDate pair and answers with one FoodInstrument, not
        ''' a list, so the reply is a single reference that may arrive as Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMostRecentFIbyFamilyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMostRecentFIbyFamilyIDResponse")>  _
        Function GetMostRecentFIbyFamilyID(ByVal FamilyID As Integer, ByVal FirstDate As Date, ByVal LastDate As Date) As Crossroads.Model.FoodInstrument
        
        ''' <summary>
        ''' Has no result value. The family ID, an Integer creation status ID and three
        ''' farmers-market participation lists all travel in one request message, and the caller
        ''' blocks until the empty reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ProcessFarmersMarketFoodInstrumentsDelayedSignatures", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ProcessFarmersMarketFoodInstrumentsDelayedSignaturesResponse")>  _
        Sub ProcessFarmersMarketFoodInstrumentsDelayedSignatures(ByVal FamilyID As Integer, ByVal FICreationStatusID As Integer, ByVal ProvidedDSFMParticipations As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFarmersMarketParticipation), ByVal ProvidedFMParticipations As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketParticipation), ByVal DsFMPartToFMFIs As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFMFoodInstrumentFMParticipation))
        
        ''' <summary>
        ''' Sends individual IDs plus a list of FDTU dates. Each reply tuple carries a Date in
        ''' Item1, one FoodPrescription in Item2 and a FoodPrescriptionDetail list in Item3.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetIndividualFoodPrescriptionsByFDTU", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetIndividualFoodPrescriptionsByFDTUResponse")>  _
        Function GetIndividualFoodPrescriptionsByFDTU(ByVal IndividualIDList As System.Collections.Generic.List(Of Integer), ByVal FDTUList As System.Collections.Generic.List(Of Date)) As System.Collections.Generic.List(Of System.Tuple(Of Date, Crossroads.Model.FoodPrescription, System.Collections.Generic.List(Of Crossroads.Model.FoodPrescriptionDetail)))
        
        ''' <summary>
        ''' Keyed by a computer-name string. The Integer result is a value type, so the reply always
        ''' holds a number and never Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDisconnectedServer", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDisconnectedServerResponse")>  _
        Function GetDisconnectedServer(ByVal ComputerName As String) As Integer
        
        ''' <summary>
        ''' Sends a MAC address string with a list of clinic IDs. The whole list goes in one message
        ''' and one Boolean comes back for the batch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateDisconnectedServerOnClinicsCheckOut", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateDisconnectedServerOnClinicsCheckOutResponse")>  _
        Function UpdateDisconnectedServerOnClinicsCheckOut(ByVal MACAddress As String, ByVal ClinicsIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Looks up one FoodSubcategoryProduct by an Integer product ID.
        ''' AddOrUpdateFoodSubcategoryProduct writes the same model type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodSubcategoryToProductbyProductId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodSubcategoryToProductbyProductIdResponse")>  _
        Function GetFoodSubcategoryToProductbyProductId(ByVal productId As Integer) As Crossroads.Model.FoodSubcategoryProduct
        
        ''' <summary>
        ''' Both the input and the output are Integer lists. The contract does not tie the reply's
        ''' length or order to the IDs sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetIndividualIDListWithDelayedSignatures", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetIndividualIDListWithDelayedSignaturesResponse")>  _
        Function GetIndividualIDListWithDelayedSignatures(ByVal IndividualIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' The model travels ByVal, so values the service sets on it are not copied back into the
        ''' caller's object. Only the Integer result returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodDistributionRuleMaximumQuantityPerFI", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodDistributionRuleMaximumQuantityPerFIResponse")>  _
        Function AddOrUpdateFoodDistributionRuleMaximumQuantityPerFI(ByVal DistributionRule As Crossroads.Model.FoodDistributionRuleMaximumQuantityPerFI) As Integer
        
        ''' <summary>
        ''' Takes one FoodIssuanceParameter and returns one FoodIssuanceReturnObject. Issuance and
        ''' ReplacementIssuance take a whole list of the same parameter type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/MatchPendingManualFoodInstrumentsToParticipants", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/MatchPendingManualFoodInstrumentsToParticipantsResponse")>  _
        Function MatchPendingManualFoodInstrumentsToParticipants(ByVal Parameter As Crossroads.Model.FoodIssuanceParameter) As Crossroads.Model.FoodIssuanceReturnObject
        
        ''' <summary>
        ''' Carries a food instrument ID and two FoodInstrumentDetail lists of the same type,
        ''' FoodInstrumentDetails then UpdatedFoodInstrumentDetails. Swapping them compiles and is
        ''' sent without complaint, so keep the order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReplaceFoodInstrumentDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReplaceFoodInstrumentDetailsResponse")>  _
        Function ReplaceFoodInstrumentDetails(ByVal FoodInstrumentID As Integer, ByVal FoodInstrumentDetails As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail), ByVal UpdatedFoodInstrumentDetails As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail)) As Crossroads.Model.FoodIssuanceReturnObject
        
        ''' <summary>
        ''' Takes a clinic ID and returns bare Integer IDs, not FoodInstrument objects. Callers
        ''' needing the records can pass the IDs to GetFoodInstrumentsByIds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFoodInstrumentIDListIssuedFromInventory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFoodInstrumentIDListIssuedFromInventoryResponse")>  _
        Function GetDelayedSignatureFoodInstrumentIDListIssuedFromInventory(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Clinic-scoped read that returns full DelayedSignatureFoodInstrumentParticipation
        ''' records. Other operations fetch the same record type by FI creation status, FI ID list,
        ''' family or individual.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFoodInstrumentParticipationsByClinicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFoodInstrumentParticipationsByClinicIDResponse")>  _
        Function GetDelayedSignatureFoodInstrumentParticipationsByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation)
        
        ''' <summary>
        ''' ServerID-scoped form of UpdateFoodInstrumentConsignment, with the same CheckCount input
        ''' and Decimal result and an Integer ServerID placed first. Both are Integers, so keep the
        ''' order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateFoodInstrumentConsignmentByServerID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateFoodInstrumentConsignmentByServerIDResponse")>  _
        Function UpdateFoodInstrumentConsignmentByServerID(ByVal ServerID As Integer, ByVal CheckCount As Integer) As Decimal
        
        ''' <summary>
        ''' Sends a ReturnedFormula and a MidMonthIssuedFormula together in one request, and both
        ''' reach the service in the same call. One Integer returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddReturnedFormula", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddReturnedFormulaResponse")>  _
        Function AddReturnedFormula(ByVal ReturnedFormulaObj As Crossroads.Model.ReturnedFormula, ByVal MidMonthIssuedFormulaObj As Crossroads.Model.MidMonthIssuedFormula) As Integer
        
        ''' <summary>
        ''' Family-scoped count returned as an Integer.
        ''' GetNumberOfPreviousMidMonthIssuanceOperationsForFosterKid is its individual-keyed
        ''' counterpart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNumberOfPreviousMidMonthIssuanceOperations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNumberOfPreviousMidMonthIssuanceOperationsResponse")>  _
        Function GetNumberOfPreviousMidMonthIssuanceOperations(ByVal FamilyID As Integer) As Integer
        
        ''' <summary>
        ''' Counterpart to GetNumberOfPreviousMidMonthIssuanceOperations that is keyed by an
        ''' individual ID instead of a family ID, with the same Integer result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNumberOfPreviousMidMonthIssuanceOperationsForFosterKid", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNumberOfPreviousMidMonthIssuanceOperationsForFosterKidResponse")>  _
        Function GetNumberOfPreviousMidMonthIssuanceOperationsForFosterKid(ByVal IndividualID As Integer) As Integer
        
        ''' <summary>
        ''' Reads the FoodAlternatingQuantity list for one food classification ID.
        ''' SaveAlternatingQuantityDefinition writes the same list type back under the same kind of
        ''' ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAlternatingQuantitiesByFoodClassificationID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAlternatingQuantitiesByFoodClassificationIDResponse")>  _
        Function GetAlternatingQuantitiesByFoodClassificationID(ByVal FoodClassificationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodAlternatingQuantity)
        
        ''' <summary>
        ''' Fetches one ReturnedFormula by Integer ID. The reply is a new object, not the instance
        ''' that was passed to AddReturnedFormula.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetReturnedFormula", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetReturnedFormulaResponse")>  _
        Function GetReturnedFormula(ByVal ReturnedFormulaID As Integer) As Crossroads.Model.ReturnedFormula
        
        ''' <summary>
        ''' Sends a classification ID with a full FoodAlternatingQuantity list, the same shape
        ''' GetAlternatingQuantitiesByFoodClassificationID returns, and gets a Boolean back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveAlternatingQuantityDefinition", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveAlternatingQuantityDefinitionResponse")>  _
        Function SaveAlternatingQuantityDefinition(ByVal FoodClassificationID As Integer, ByVal AltQtys As System.Collections.Generic.List(Of Crossroads.Model.FoodAlternatingQuantity)) As Boolean
        
        ''' <summary>
        ''' Keyed by an inventory transaction ID. The reply is a plain String, which can come back
        ''' as Nothing as well as empty.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetReturnedFoodSubCategoryDescription", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetReturnedFoodSubCategoryDescriptionResponse")>  _
        Function GetReturnedFoodSubCategoryDescription(ByVal InventoryTransactionID As Integer) As String
        
        ''' <summary>
        ''' Clinic-scoped Integer ID list. Its twin for the CAP warehouse has the identical
        ''' signature, so the two are told apart only by Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentIDListAssociatedToInventoryWithSignaturePending", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentIDListAssociatedToInventoryWithSignaturePendingResponse")>  _
        Function GetFoodInstrumentIDListAssociatedToInventoryWithSignaturePending(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Same signature as the inventory variant above, returning Integer IDs for one clinic, but
        ''' routed to its own Action and operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentIDListAssociatedToCAPWarehouseWithSignaturePending", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentIDListAssociatedToCAPWarehouseWithSignaturePendingResponse")>  _
        Function GetFoodInstrumentIDListAssociatedToCAPWarehouseWithSignaturePending(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Filters a caller-supplied FoodInstrument ID list. Input and output are both List(Of
        ''' Integer), and nothing in the contract makes the result a subset.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/FindFoodInstrumentIDListAssociatedToInventory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/FindFoodInstrumentIDListAssociatedToInventoryResponse")>  _
        Function FindFoodInstrumentIDListAssociatedToInventory(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' CAP warehouse form of the ID-list check above. The shape is the same, List(Of Integer)
        ''' in and List(Of Integer) out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/FindFoodInstrumentIDListAssociatedToCAPWarehouse", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/FindFoodInstrumentIDListAssociatedToCAPWarehouseResponse")>  _
        Function FindFoodInstrumentIDListAssociatedToCAPWarehouse(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Combined form of the two preceding Find operations, with the same List(Of Integer) in
        ''' and out, so one call replaces two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/FindFoodInstrumentIDListAssociatedToInventoryOrCAPWarehouse", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/FindFoodInstrumentIDListAssociatedToInventoryOrCAPWarehouseResponse")>  _
        Function FindFoodInstrumentIDListAssociatedToInventoryOrCAPWarehouse(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Takes only a CheckCount and returns a Decimal. The ByServerID variant adds a server ID
        ''' in front of it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateFoodInstrumentConsignment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateFoodInstrumentConsignmentResponse")>  _
        Function UpdateFoodInstrumentConsignment(ByVal CheckCount As Integer) As Decimal
        
        ''' <summary>
        ''' No arguments, so the request body is empty and the service alone chooses what to
        ''' process. Only a Boolean returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReprocessEbtFailures", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReprocessEbtFailuresResponse")>  _
        Function ReprocessEbtFailures() As Boolean
        
        ''' <summary>
        ''' The EBTActivityMessageTypeEnum argument is serialized by member name, so client and
        ''' service must share the same enum members. The String reply is the only result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReprocessEBTFailuresByFailureLogID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReprocessEBTFailuresByFailureLogIDResponse")>  _
        Function ReprocessEBTFailuresByFailureLogID(ByVal FailureLogID As Integer, ByVal EBTActivityMessageType As Crossroads.Model.EBTActivityMessageTypeEnum) As String
        
        ''' <summary>
        ''' Sends one ACHPaymentRequestToScannedDocument ByVal and gets an Integer back. Changes the
        ''' service makes to the model are not seen by the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveScannedFileInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveScannedFileInformationResponse")>  _
        Function SaveScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.ACHPaymentRequestToScannedDocument) As Integer
        
        ''' <summary>
        ''' Returns the same EBTBenefitActivityFile type it takes, but as a newly deserialized
        ''' object, so callers must use the returned instance to see service-set values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateEBTBenefitActivityFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateEBTBenefitActivityFileResponse")>  _
        Function AddOrUpdateEBTBenefitActivityFile(ByVal ebtBenefitActivityfile As Crossroads.Model.EBTBenefitActivityFile) As Crossroads.Model.EBTBenefitActivityFile
        
        ''' <summary>
        ''' Identifies the family twice, by Integer FamilyID and by the string FamilyWICID. Both go
        ''' on the wire, and the contract does not check that they agree.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTCurrentMonthBenefitBalance", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTCurrentMonthBenefitBalanceResponse")>  _
        Function GetEBTCurrentMonthBenefitBalance(ByVal FamilyID As Integer, ByVal FamilyWICID As String) As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceAggregation)
        
        ''' <summary>
        ''' Thirteen arguments: four Integer IDs, three first/last-use Date pairs (current family,
        ''' new, gap), two FoodIssuanceAggregation lists and a Participation list. Many share a
        ''' type, so a swapped argument compiles. The result is a list of EBTRequestResponsePair
        ''' over EBTAdjustBenefitsRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/TransferBenefits", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/TransferBenefitsResponse")>  _
        Function TransferBenefits(ByVal DisconnectedServerID As Integer, ByVal CurrentFamilyID As Integer, ByVal ReceivingFamilyID As Integer, ByVal SelectedClinicID As Integer, ByVal CurrentFamilyFirstUseDate As Date, ByVal CurrentFamilyLastUseDate As Date, ByVal NewFirstUseDate As Date, ByVal NewLastUseDate As Date, ByVal GapFirstUseDate As Date, ByVal GapLastUseDate As Date, ByVal BenefitsTransferring As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceAggregation), ByVal GAPBenefits As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceAggregation), ByVal SelectedIndividualParticipations As System.Collections.Generic.List(Of Crossroads.Model.Participation)) As System.Collections.Generic.List(Of Crossroads.Model.EBTRequestResponsePair(Of Crossroads.Model.EBTAdjustBenefitsRequest))
        
        ''' <summary>
        ''' Besides the Integer result, EBTVoidDetailIDList comes back ByRef. The caller's variable
        ''' is reassigned to the list read from the reply, not filled in place.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateEBTVoid", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateEBTVoidResponse")>  _
        Function AddOrUpdateEBTVoid(ByVal Model As Crossroads.Model.EBTVoid, ByRef EBTVoidDetailIDList As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Same FamilyID and FamilyWICID inputs as GetEBTCurrentMonthBenefitBalance, but answers
        ''' with one FoodInstrument instead of a FoodIssuanceAggregation list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTCurrentMonthAggregatedBenefitBalanceFoodInstrument", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTCurrentMonthAggregatedBenefitBalanceFoodInstrumentResponse")>  _
        Function GetEBTCurrentMonthAggregatedBenefitBalanceFoodInstrument(ByVal FamilyID As Integer, ByVal FamilyWICID As String) As Crossroads.Model.FoodInstrument
        
        ''' <summary>
        ''' Takes a ServerID and a FoodInstrumentID, both Integers, so their order matters. A
        ''' Decimal comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CorrectErrorInUniqueIssuanceID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CorrectErrorInUniqueIssuanceIDResponse")>  _
        Function CorrectErrorInUniqueIssuanceID(ByVal ServerID As Integer, ByVal FoodInstrumentID As Integer) As Decimal
        
        ''' <summary>
        ''' Integer IDs in, Integer IDs out. The reply is its own list, so callers compare its
        ''' contents against what they sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeterminePreviousEBTIssuanceFailures", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeterminePreviousEBTIssuanceFailuresResponse")>  _
        Function DeterminePreviousEBTIssuanceFailures(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Each result tuple holds a transaction detail in Item1, its EBTRedemptionTransaction in
        ''' Item2 and a Nullable(Of Decimal) in Item3. Check Item3.HasValue before reading its
        ''' value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SearchEBTRedemptionFoodItems", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SearchEBTRedemptionFoodItemsResponse")>  _
        Function SearchEBTRedemptionFoodItems(ByVal SearchCriteria As Crossroads.Model.EBTRedemptionOverrideSearchCriteria) As System.Collections.Generic.List(Of System.Tuple(Of Crossroads.Model.EBTRedemptionTransactionDetail, Crossroads.Model.EBTRedemptionTransaction, System.Nullable(Of Decimal)))
        
        ''' <summary>
        ''' Fetches one EBTRedemptionTransaction by Integer ID. GetEBTRedemptionTransactionDetails
        ''' returns the same type paired with a nested string tuple.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTRedemptionTransactionByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTRedemptionTransactionByIDResponse")>  _
        Function GetEBTRedemptionTransactionByID(ByVal EBTRedemptionTransactionID As Integer) As Crossroads.Model.EBTRedemptionTransaction
        
        ''' <summary>
        ''' Takes a family ID plus a subset of individual IDs and sums to one Decimal for the set,
        ''' not one value per individual.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateTotalFoodCostInIndividualsMostRecentCertification", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateTotalFoodCostInIndividualsMostRecentCertificationResponse")>  _
        Function CalculateTotalFoodCostInIndividualsMostRecentCertification(ByVal FamilyID As Integer, ByVal IndividualIDs As System.Collections.Generic.List(Of Integer)) As Decimal
        
        ''' <summary>
        ''' First of five Calculate operations sharing (stateAgencyID, participationMonthID) in that
        ''' order. This one returns Decimal and the other four return Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateTotalEbtRedemption", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateTotalEbtRedemptionResponse")>  _
        Function CalculateTotalEbtRedemption(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Decimal
        
        ''' <summary>
        ''' Same state/month argument order as CalculateTotalEbtRedemption, with an Integer count as
        ''' the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateEbtTransactionCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateEbtTransactionCountResponse")>  _
        Function CalculateEbtTransactionCount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Integer
        
        ''' <summary>
        ''' Integer count over the same stateAgencyID, participationMonthID pair. Both are Integers,
        ''' so swapping them compiles silently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateEbtFoodRedeemedCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateEbtFoodRedeemedCountResponse")>  _
        Function CalculateEbtFoodRedeemedCount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Integer
        
        ''' <summary>
        ''' Another Integer count keyed by stateAgencyID then participationMonthID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateEbtAllFoodIssuedCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateEbtAllFoodIssuedCountResponse")>  _
        Function CalculateEbtAllFoodIssuedCount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Integer
        
        ''' <summary>
        ''' Last of the five Calculate operations keyed by stateAgencyID then participationMonthID,
        ''' and it returns an Integer count.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateEbtFoodVoidedCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateEbtFoodVoidedCountResponse")>  _
        Function CalculateEbtFoodVoidedCount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Integer
        
        ''' <summary>
        ''' Saves one EBTRedemptionOverride and returns an Integer. The ByVal model is not updated
        ''' on the caller's side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveOrUpdateEBTRedemptionOverride", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveOrUpdateEBTRedemptionOverrideResponse")>  _
        Function SaveOrUpdateEBTRedemptionOverride(ByVal EBTRedemptionOverride As Crossroads.Model.EBTRedemptionOverride) As Integer
        
        ''' <summary>
        ''' Takes the whole EBTRedemptionOverride object, not an ID, so the full model is serialized
        ''' just to name the row. One Boolean returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteEBTRedemptionOverride", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteEBTRedemptionOverrideResponse")>  _
        Function DeleteEBTRedemptionOverride(ByVal EBTRedemptionOverride As Crossroads.Model.EBTRedemptionOverride) As Boolean
        
        ''' <summary>
        ''' Batch form of SaveOrUpdateEBTRedemptionOverride. It returns one Boolean for the whole
        ''' list and no per-item IDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveOrUpdateEBTRedemptionOverrideItems", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveOrUpdateEBTRedemptionOverrideItemsResponse")>  _
        Function SaveOrUpdateEBTRedemptionOverrideItems(ByVal EBTRedemptionOverrideList As System.Collections.Generic.List(Of Crossroads.Model.EBTRedemptionOverride)) As Boolean
        
        ''' <summary>
        ''' Keyed by a transaction detail ID with an IsPosted flag. The same ID can give different
        ''' Decimal answers depending on that flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculatePreviousEBTOverridePayment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculatePreviousEBTOverridePaymentResponse")>  _
        Function CalculatePreviousEBTOverridePayment(ByVal EBTRedemptionTransactionDetailID As Integer, ByVal IsPosted As Boolean) As Decimal
        
        ''' <summary>
        ''' Unlike the List results around it, the result is typed IList(Of FoodInstrument), so
        ''' callers see only the interface's members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentsByIndividualID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentsByIndividualIDResponse")>  _
        Function GetFoodInstrumentsByIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' Argument-less Boolean operation, so the service decides the scope entirely. Only a
        ''' success flag returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReconcileEBTBenefitActivity", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReconcileEBTBenefitActivityResponse")>  _
        Function ReconcileEBTBenefitActivity() As Boolean
        
        ''' <summary>
        ''' Takes no arguments and returns a Boolean, with no way for the caller to narrow what is
        ''' processed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AutoBenefitsProcess", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AutoBenefitsProcessResponse")>  _
        Function AutoBenefitsProcess() As Boolean
        
        ''' <summary>
        ''' Takes a fromDate/todate pair plus an includeOutcome switch. Both dates are plain Date
        ''' values, so neither end can be left open.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTBenefitReconciliationExceptionsbyDateandOutcome", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTBenefitReconciliationExceptionsbyDateandOutcomeResponse")>  _
        Function GetEBTBenefitReconciliationExceptionsbyDateandOutcome(ByVal fromDate As Date, ByVal todate As Date, ByVal includeOutcome As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.EBTBenefitReconciliationException)
        
        ''' <summary>
        ''' Paged query where TakeThisMany comes before SkipThisMany. For page 3 with 20 rows a
        ''' page, pass 20 then 40. The filter and each result row share the
        ''' EBTRedemptionDiscrepancySearchObject type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTRedemptionDiscrepancies", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTRedemptionDiscrepanciesResponse")>  _
        Function GetEBTRedemptionDiscrepancies(ByVal IncludeDismissed As Boolean, ByVal TakeThisMany As Integer, ByVal SkipThisMany As Integer, ByVal sortFields As System.Collections.Generic.List(Of Crossroads.Model.SortDescription), ByVal filter As Crossroads.Model.EBTRedemptionDiscrepancySearchObject) As System.Collections.Generic.List(Of Crossroads.Model.EBTRedemptionDiscrepancySearchObject)
        
        ''' <summary>
        ''' Count partner of GetEBTRedemptionDiscrepancies. It takes the same IncludeDismissed flag
        ''' and filter but no paging or sort arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTRedemptionDiscrepancyCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTRedemptionDiscrepancyCountResponse")>  _
        Function GetEBTRedemptionDiscrepancyCount(ByVal IncludeDismissed As Boolean, ByVal filter As Crossroads.Model.EBTRedemptionDiscrepancySearchObject) As Integer
        
        ''' <summary>
        ''' Sends only Integer discrepancy IDs, not objects, and returns a single Boolean for the
        ''' whole list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveEBTRedemptionDiscrepancyDismissals", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveEBTRedemptionDiscrepancyDismissalsResponse")>  _
        Function SaveEBTRedemptionDiscrepancyDismissals(ByVal ListOfDiscrepancyIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Single EBTBenefitActivity by Integer id. The reply is a fresh object that may be
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTBenefitActivitybyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTBenefitActivitybyIdResponse")>  _
        Function GetEBTBenefitActivitybyId(ByVal id As Integer) As Crossroads.Model.EBTBenefitActivity
        
        ''' <summary>
        ''' Fetches one EBTVoidTransaction by Integer id. GetEBTVoidbyId below returns the separate
        ''' EBTVoid type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTVoidTransactionbyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTVoidTransactionbyIdResponse")>  _
        Function GetEBTVoidTransactionbyId(ByVal id As Integer) As Crossroads.Model.EBTVoidTransaction
        
        ''' <summary>
        ''' Returns the EBTVoid model type, the same one AddOrUpdateEBTVoid accepts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTVoidbyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTVoidbyIdResponse")>  _
        Function GetEBTVoidbyId(ByVal id As Integer) As Crossroads.Model.EBTVoid
        
        ''' <summary>
        ''' All three filters are Nullable, so any of them can be sent as Nothing. The contract does
        ''' not say how the service treats an omitted filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SearchOverridePayments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SearchOverridePaymentsResponse")>  _
        Function SearchOverridePayments(ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date), ByVal VendorID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.EBTRedemptionOverridePayment)
        
        ''' <summary>
        ''' Saves one link model ByVal and returns an Integer. The caller's object is left
        ''' untouched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveOrUpdateEBTACHPaymentRequestToEBTRedemptionOverride", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveOrUpdateEBTACHPaymentRequestToEBTRedemptionOverrideResponse")>  _
        Function SaveOrUpdateEBTACHPaymentRequestToEBTRedemptionOverride(ByVal EBTACHPaymentRequestToEBTRedemptionOverride As Crossroads.Model.EBTACHPaymentRequestToEBTRedemptionOverride) As Integer
        
        ''' <summary>
        ''' Keyed by a type nested inside Crossroads.Model.Lookup.EbtMessageType, so the argument is
        ''' written by its full nested name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEbtSecurityAuthorization", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEbtSecurityAuthorizationResponse")>  _
        Function GetEbtSecurityAuthorization(ByVal messageType As Crossroads.Model.Lookup.EbtMessageType.MessageTypeCode) As Crossroads.Model.EBTSecurityAuthorization
        
        ''' <summary>
        ''' Argument-less Boolean trigger, like ReconcileEBTBenefitActivity, with no inputs to
        ''' narrow it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReconcileEBTRedemptions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReconcileEBTRedemptionsResponse")>  _
        Function ReconcileEBTRedemptions() As Boolean
        
        ''' <summary>
        ''' Same FamilyID and FamilyWICID inputs as
        ''' GetEBTCurrentMonthAggregatedBenefitBalanceFoodInstrument, but returns a list of
        ''' FoodInstrument instead of one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTFamilyAggregatedBenefitBalanceFIList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTFamilyAggregatedBenefitBalanceFIListResponse")>  _
        Function GetEBTFamilyAggregatedBenefitBalanceFIList(ByVal FamilyID As Integer, ByVal FamilyWICID As String) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' Result pairs are Tuple(Of Integer, Date) with unnamed components read as Item1 and
        ''' Item2. The contract does not promise one tuple per input ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentParticipationMonthFDTUList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentParticipationMonthFDTUListResponse")>  _
        Function GetCurrentParticipationMonthFDTUList(ByVal IndividualIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Date))
        
        ''' <summary>
        ''' Foster-child issuance keyed by a ParticipantID string. The argument order is server ID,
        ''' clinic ID, the string, the FoodInstrument, then the FoodInstrumentTypeEnum.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IssueEBTFoodBenefitsForFosterChild", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IssueEBTFoodBenefitsForFosterChildResponse")>  _
        Function IssueEBTFoodBenefitsForFosterChild(ByVal DisconnectedServerID As Integer, ByVal SelectedClinicId As Integer, ByVal ParticipantID As String, ByVal FoodInstrument As Crossroads.Model.FoodInstrument, ByVal FoodInstrumentType As Crossroads.Model.FoodInstrumentTypeEnum) As Crossroads.Model.FoodIssuanceReturnObject
        
        ''' <summary>
        ''' Same five-argument shape and order as IssueEBTFoodBenefitsForFosterChild, with a
        ''' FamilyIdentifier string in place of ParticipantID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IssueEBTFoodBenefitsByFamilyIdentifier", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IssueEBTFoodBenefitsByFamilyIdentifierResponse")>  _
        Function IssueEBTFoodBenefitsByFamilyIdentifier(ByVal DisconnectedServerID As Integer, ByVal SelectedClinicId As Integer, ByVal FamilyIdentifier As String, ByVal FoodInstrument As Crossroads.Model.FoodInstrument, ByVal FoodInstrumentType As Crossroads.Model.FoodInstrumentTypeEnum) As Crossroads.Model.FoodIssuanceReturnObject
        
        ''' <summary>
        ''' Unlike IssueEBTFoodBenefitsByFamilyIdentifier, the string identifier comes before
        ''' SelectedClinicId here. With Option Strict on, a swap fails to compile. It takes a
        ''' FarmersMarketFoodInstrument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IssueFMEBTFoodBenefitsByFamilyIdentifier", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IssueFMEBTFoodBenefitsByFamilyIdentifierResponse")>  _
        Function IssueFMEBTFoodBenefitsByFamilyIdentifier(ByVal DisconnectedServerID As Integer, ByVal FamilyIdentifier As String, ByVal SelectedClinicId As Integer, ByVal FMFoodInstrument As Crossroads.Model.FarmersMarketFoodInstrument, ByVal FoodInstrumentType As Crossroads.Model.FoodInstrumentTypeEnum) As Crossroads.Model.FoodIssuanceReturnObject
        
        ''' <summary>
        ''' Follows the farmers-market order of IssueFMEBTFoodBenefitsByFamilyIdentifier, with the
        ''' string ParticipantID before SelectedClinicId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IssueFMEBTFoodBenefitsForFosterChild", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IssueFMEBTFoodBenefitsForFosterChildResponse")>  _
        Function IssueFMEBTFoodBenefitsForFosterChild(ByVal DisconnectedServerID As Integer, ByVal ParticipantID As String, ByVal SelectedClinicId As Integer, ByVal FMFoodInstrument As Crossroads.Model.FarmersMarketFoodInstrument, ByVal FoodInstrumentType As Crossroads.Model.FoodInstrumentTypeEnum) As Crossroads.Model.FoodIssuanceReturnObject
        
        ''' <summary>
        ''' Foster-child counterpart of GetEBTFamilyAggregatedBenefitBalanceFIList. It is keyed by
        ''' an Integer IndividualID plus a FamilyIdentifier string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFosterChildEBTAggregatedBenefitBalanceFIList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFosterChildEBTAggregatedBenefitBalanceFIListResponse")>  _
        Function GetFosterChildEBTAggregatedBenefitBalanceFIList(ByVal IndividualID As Integer, ByVal FamilyIdentifier As String) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' Foster-child counterpart of GetEBTCurrentMonthAggregatedBenefitBalanceFoodInstrument. It
        ''' takes the same IndividualID and FamilyIdentifier pair and returns one FoodInstrument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFosterChildCurrentMonthEBTAggregatedBenefitBalanceFoodInstrument", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFosterChildCurrentMonthEBTAggregatedBenefitBalanceFoodInstrumentResponse")>  _
        Function GetFosterChildCurrentMonthEBTAggregatedBenefitBalanceFoodInstrument(ByVal IndividualID As Integer, ByVal FamilyIdentifier As String) As Crossroads.Model.FoodInstrument
        
        ''' <summary>
        ''' Takes an individual ID only, with no family ID, and returns a FoodInstrument list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentMonthFoodInstrumentsByFosterIndividualID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentMonthFoodInstrumentsByFosterIndividualIDResponse")>  _
        Function GetCurrentMonthFoodInstrumentsByFosterIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' Takes both a FamilyID and a FosterChildID, both Integers, in that order, and returns
        ''' EBTVoidDetail rows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentMonthVoidedDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentMonthVoidedDetailsResponse")>  _
        Function GetCurrentMonthVoidedDetails(ByVal FamilyID As Integer, ByVal FosterChildID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.EBTVoidDetail)
        
        ''' <summary>
        ''' Foster form of GetEBTCurrentMonthBenefitBalance, with an Integer FosterIndividualID then
        ''' a ParticipantID string and the same FoodIssuanceAggregation list result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFosterChildEBTCurrentMonthBenefitBalance", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFosterChildEBTCurrentMonthBenefitBalanceResponse")>  _
        Function GetFosterChildEBTCurrentMonthBenefitBalance(ByVal FosterIndividualID As Integer, ByVal ParticipantID As String) As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceAggregation)
        
        ''' <summary>
        ''' Three Nullable scope IDs come first, then a family string, a required StartDate/EndDate
        ''' pair and a Boolean. Among the value-typed arguments, only the three IDs can be sent as
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetIssuedFormulaFromInventoryOrWarehouse", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetIssuedFormulaFromInventoryOrWarehouseResponse")>  _
        Function GetIssuedFormulaFromInventoryOrWarehouse(ByVal ClinicID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal StateAgencyID As System.Nullable(Of Integer), ByVal WICFamilyID As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal IncludeFormulaWarehouseInSearch As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FormulaIssued)
        
        ''' <summary>
        ''' Batch fetch of FoodInstrument records by ID. The reply order is not tied to the input
        ''' order by the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentsByIds", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentsByIdsResponse")>  _
        Function GetFoodInstrumentsByIds(ByVal FoodInstrumentIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' Request/response pattern: one EBTCardIssuanceRequest in and one EBTResponseMessage out,
        ''' like the other card operations below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IssueEBTCard", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IssueEBTCardResponse")>  _
        Function IssueEBTCard(ByVal request As Crossroads.Model.EBTCardIssuanceRequest) As Crossroads.Model.EBTResponseMessage
        
        ''' <summary>
        ''' Takes an EBTUpdateCardStatusRequest, the same request type that
        ''' DeactivateEBTCardLocalOnly and UpdateEBTFarmersMarketCardStatus accept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateEBTCardStatus", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateEBTCardStatusResponse")>  _
        Function UpdateEBTCardStatus(ByVal request As Crossroads.Model.EBTUpdateCardStatusRequest) As Crossroads.Model.EBTResponseMessage
        
        ''' <summary>
        ''' Same request type as UpdateEBTCardStatus, but it returns a plain Integer instead of an
        ''' EBTResponseMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeactivateEBTCardLocalOnly", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeactivateEBTCardLocalOnlyResponse")>  _
        Function DeactivateEBTCardLocalOnly(ByVal request As Crossroads.Model.EBTUpdateCardStatusRequest) As Integer
        
        ''' <summary>
        ''' Farmers-market twin of UpdateEBTCardStatus, with an identical request type and an
        ''' EBTResponseMessage result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateEBTFarmersMarketCardStatus", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateEBTFarmersMarketCardStatusResponse")>  _
        Function UpdateEBTFarmersMarketCardStatus(ByVal request As Crossroads.Model.EBTUpdateCardStatusRequest) As Crossroads.Model.EBTResponseMessage
        
        ''' <summary>
        ''' Farmers-market twin of ReplaceEBTCard, sharing the EBTCardReplacementRequest argument
        ''' type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReplaceEBTFarmersMarketCard", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReplaceEBTFarmersMarketCardResponse")>  _
        Function ReplaceEBTFarmersMarketCard(ByVal request As Crossroads.Model.EBTCardReplacementRequest) As Crossroads.Model.EBTResponseMessage
        
        ''' <summary>
        ''' Takes an EBTCardReplacementRequest and returns an EBTResponseMessage, the same shape as
        ''' ReplaceEBTFarmersMarketCard.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReplaceEBTCard", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReplaceEBTCardResponse")>  _
        Function ReplaceEBTCard(ByVal request As Crossroads.Model.EBTCardReplacementRequest) As Crossroads.Model.EBTResponseMessage
        
        ''' <summary>
        ''' Takes its own EBTUnlockPINRequest type and returns the shared EBTResponseMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UnlockEBTCardPIN", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UnlockEBTCardPINResponse")>  _
        Function UnlockEBTCardPIN(ByVal request As Crossroads.Model.EBTUnlockPINRequest) As Crossroads.Model.EBTResponseMessage
        
        ''' <summary>
        ''' Uses the same EBTCardIssuanceFilter as GetFarmersMarketCardIssuances, but the reply type
        ''' differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCardIssuances", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCardIssuancesResponse")>  _
        Function GetCardIssuances(ByVal request As Crossroads.Model.EBTCardIssuanceFilter) As Crossroads.Model.EBTCardIssuanceSearchResponse
        
        ''' <summary>
        ''' Takes the same filter type as GetCardIssuances and answers with an
        ''' EBTFarmersMarketCardIssuanceSearchResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketCardIssuances", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketCardIssuancesResponse")>  _
        Function GetFarmersMarketCardIssuances(ByVal request As Crossroads.Model.EBTCardIssuanceFilter) As Crossroads.Model.EBTFarmersMarketCardIssuanceSearchResponse
        
        ''' <summary>
        ''' Accepts an EBTUpdateEBARequest, the type CreateNewEBTUpdateEBARequest returns, and
        ''' answers with an EBTResponseMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CreateOrUpdateEBA", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CreateOrUpdateEBAResponse")>  _
        Function CreateOrUpdateEBA(ByVal request As Crossroads.Model.EBTUpdateEBARequest) As Crossroads.Model.EBTResponseMessage
        
        ''' <summary>
        ''' Its own request type in and an EBTUpdateCertificationResponse out, the response type
        ''' InactivateEBA and ReactivateEBA also return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CreateOrUpdateCertificationEBA", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CreateOrUpdateCertificationEBAResponse")>  _
        Function CreateOrUpdateCertificationEBA(ByVal request As Crossroads.Model.EBTUpdateCertificationEBARequest) As Crossroads.Model.EBTUpdateCertificationResponse
        
        ''' <summary>
        ''' Four of its five arguments are Nullable(Of Integer) and can be Nothing, and
        ''' IsReinstatement is required. The result type fits directly as CreateOrUpdateEBA's
        ''' argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CreateNewEBTUpdateEBARequest", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CreateNewEBTUpdateEBARequestResponse")>  _
        Function CreateNewEBTUpdateEBARequest(ByVal clinicID As System.Nullable(Of Integer), ByVal IsReinstatement As Boolean, ByVal familyID As System.Nullable(Of Integer), ByVal fosterIndividualID As System.Nullable(Of Integer), ByVal mockParticipantID As System.Nullable(Of Integer)) As Crossroads.Model.EBTUpdateEBARequest
        
        ''' <summary>
        ''' Takes an EBTUpdateInactiveEBARequest and shares its EBTUpdateCertificationResponse
        ''' result with CreateOrUpdateCertificationEBA.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/InactivateEBA", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/InactivateEBAResponse")>  _
        Function InactivateEBA(ByVal request As Crossroads.Model.EBTUpdateInactiveEBARequest) As Crossroads.Model.EBTUpdateCertificationResponse
        
        ''' <summary>
        ''' No arguments. Like the other argument-less Boolean operations, the service alone decides
        ''' the scope.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/EBTProcessInactiveCertificationsForEOD", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/EBTProcessInactiveCertificationsForEODResponse")>  _
        Function EBTProcessInactiveCertificationsForEOD() As Boolean
        
        ''' <summary>
        ''' Argument-less read that returns VendorMinimumInventoryDetailSummary rows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetVendorMinimumInventoryValidationDetailSummaries", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetVendorMinimumInventoryValidationDetailSummariesResponse")>  _
        Function GetVendorMinimumInventoryValidationDetailSummaries() As System.Collections.Generic.List(Of Crossroads.Model.VendorMinimumInventoryDetailSummary)
        
        ''' <summary>
        ''' Reactivation counterpart of InactivateEBA, with a request type of its own and the same
        ''' EBTUpdateCertificationResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReactivateEBA", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReactivateEBAResponse")>  _
        Function ReactivateEBA(ByVal request As Crossroads.Model.EBTUpdateReactivateEBARequest) As Crossroads.Model.EBTUpdateCertificationResponse
        
        ''' <summary>
        ''' Two Date arguments, prior then new, that are easy to swap, followed by unnamed Tuple(Of
        ''' Integer, Integer) pairs whose Item1 and Item2 roles are fixed only by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ChangePrescriptionsBasedOnNewRebateContract", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ChangePrescriptionsBasedOnNewRebateContractResponse")>  _
        Function ChangePrescriptionsBasedOnNewRebateContract(ByVal PriorRebateContractEffectiveDate As Date, ByVal NewRebateContractEffectiveDate As Date, ByVal FoodSubcategories As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer))) As Boolean
        
        ''' <summary>
        ''' Filter object in and a list of IndividualToFoodInstrumentSearchResult rows out. There
        ''' are no paging arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SearchForIndividualToFoodInstruments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SearchForIndividualToFoodInstrumentsResponse")>  _
        Function SearchForIndividualToFoodInstruments(ByVal filter As Crossroads.Model.FoodInstrumentSearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.IndividualToFoodInstrumentSearchResult)
        
        ''' <summary>
        ''' Eight arguments, including BenefitsToIssue then BenefitsToVoid, which are the same list
        ''' type and easy to swap. It returns the same request/response pair list as
        ''' TransferBenefits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReplaceCurrentEBTBenefits", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReplaceCurrentEBTBenefitsResponse")>  _
        Function ReplaceCurrentEBTBenefits(ByVal DisconnectedServerID As Integer, ByVal CurrentFamilyID As Integer, ByVal SelectedClinicID As Integer, ByVal CurrentFamilyFirstUseDate As Date, ByVal CurrentFamilyLastUseDate As Date, ByVal BenefitsToIssue As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceAggregation), ByVal BenefitsToVoid As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceAggregation), ByVal SelectedIndividualParticipations As System.Collections.Generic.List(Of Crossroads.Model.Participation)) As System.Collections.Generic.List(Of Crossroads.Model.EBTRequestResponsePair(Of Crossroads.Model.EBTAdjustBenefitsRequest))
        
        ''' <summary>
        ''' Same eight-argument signature as ReplaceCurrentEBTBenefits, but it answers with one
        ''' FoodIssuanceReturnObject instead of a pair list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReplaceCurrentEBTFormulaBenefits", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReplaceCurrentEBTFormulaBenefitsResponse")>  _
        Function ReplaceCurrentEBTFormulaBenefits(ByVal DisconnectedServerID As Integer, ByVal CurrentFamilyID As Integer, ByVal SelectedClinicID As Integer, ByVal CurrentFamilyFirstUseDate As Date, ByVal CurrentFamilyLastUseDate As Date, ByVal BenefitsToIssue As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceAggregation), ByVal BenefitsToVoid As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceAggregation), ByVal SelectedIndividualParticipations As System.Collections.Generic.List(Of Crossroads.Model.Participation)) As Crossroads.Model.FoodIssuanceReturnObject
        
        ''' <summary>
        ''' No arguments and no state agency filter, returning MonthEndClose rows.
        ''' GetMonthlyTotalsforthePastThreeYears has the same shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetRecentOneYearMonthlyTotals", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetRecentOneYearMonthlyTotalsResponse")>  _
        Function GetRecentOneYearMonthlyTotals() As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose)
        
        ''' <summary>
        ''' Argument order here is ParticipationMonthID then StateAgencyID, the reverse of
        ''' CalculateTotalEbtRedemption. Both are Integers, so a swap compiles silently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetTotalFIRedemptionPaidAmount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetTotalFIRedemptionPaidAmountResponse")>  _
        Function GetTotalFIRedemptionPaidAmount(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Decimal
        
        ''' <summary>
        ''' Keys are Date values, unique per entry. A Dictionary keeps no order, so sort its keys
        ''' before showing months in sequence.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthlyFIRedemptionPaidAmount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthlyFIRedemptionPaidAmountResponse")>  _
        Function GetMonthlyFIRedemptionPaidAmount(ByVal stateAgencyID As Integer) As System.Collections.Generic.Dictionary(Of Date, Decimal)
        
        ''' <summary>
        ''' Takes an IncludeSent switch and returns batch records of the type
        ''' SaveAutoBenefitsBatchIssuances writes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAutoBenefitsBatchIssuances", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAutoBenefitsBatchIssuancesResponse")>  _
        Function GetAutoBenefitsBatchIssuances(ByVal IncludeSent As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.AutoBenefitsBatchIssuance)
        
        ''' <summary>
        ''' Takes StateAgencyID first, unlike the GetTotal operations around it, which put
        ''' ParticipationMonthID first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetRebateAmountByParticipationMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetRebateAmountByParticipationMonthResponse")>  _
        Function GetRebateAmountByParticipationMonth(ByVal StateAgencyID As Integer, ByVal ParticipationMonthID As Integer) As Decimal
        
        ''' <summary>
        ''' State-scoped list of MonthlyTotalWICCategory rows with no date arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetRecentOneYearWICCategoryMonthlyTotals", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetRecentOneYearWICCategoryMonthlyTotalsResponse")>  _
        Function GetRecentOneYearWICCategoryMonthlyTotals(ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory)
        
        ''' <summary>
        ''' Month ID first, then state agency ID, the same order as the neighboring GetTotal
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetTotalFoodInstrumentsIssuedNotExpired", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetTotalFoodInstrumentsIssuedNotExpiredResponse")>  _
        Function GetTotalFoodInstrumentsIssuedNotExpired(ByVal participationMonthID As Integer, ByVal stateAgencyID As Integer) As Integer
        
        ''' <summary>
        ''' Integer count keyed by ParticipationMonthID then StateAgencyID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetTotalFoodInstrumentsRedeemed", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetTotalFoodInstrumentsRedeemedResponse")>  _
        Function GetTotalFoodInstrumentsRedeemed(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Integer
        
        ''' <summary>
        ''' Same month-then-state argument order and Integer result as
        ''' GetTotalFoodInstrumentsRedeemed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetTotalFoodInstrumentsVoided", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetTotalFoodInstrumentsVoidedResponse")>  _
        Function GetTotalFoodInstrumentsVoided(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Integer
        
        ''' <summary>
        ''' Last of the four GetTotal counts, keyed by ParticipationMonthID then StateAgencyID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetTotalFoodInstrumentsExpired", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetTotalFoodInstrumentsExpiredResponse")>  _
        Function GetTotalFoodInstrumentsExpired(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Integer
        
        ''' <summary>
        ''' Argument-less, like GetRecentOneYearMonthlyTotals, and returns the same MonthEndClose
        ''' list type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthlyTotalsforthePastThreeYears", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthlyTotalsforthePastThreeYearsResponse")>  _
        Function GetMonthlyTotalsforthePastThreeYears() As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose)
        
        ''' <summary>
        ''' Saves one MonthEndClose and returns an Integer. The caller's copy is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveOrUpdateMonthlyTotals", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveOrUpdateMonthlyTotalsResponse")>  _
        Function SaveOrUpdateMonthlyTotals(ByVal MonthlyTotal As Crossroads.Model.MonthEndClose) As Integer
        
        ''' <summary>
        ''' Inserts a list of farmers-market participations. The reply is a separate Integer list
        ''' whose order the contract does not tie to the input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/InsertFMParticipations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/InsertFMParticipationsResponse")>  _
        Function InsertFMParticipations(ByVal FMParticipations As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketParticipation)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Takes combined FI-and-participation items and returns one
        ''' FarmersMarketIssuanceReturnObject for the whole batch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/InsertFMFoodInstrumentAndParticipations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/InsertFMFoodInstrumentAndParticipationsResponse")>  _
        Function InsertFMFoodInstrumentAndParticipations(ByVal Participations As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFIAndParticipation)) As Crossroads.Model.FarmersMarketIssuanceReturnObject
        
        ''' <summary>
        ''' Two Integer IDs, FSID then MedicalDocumentationID, in that order, with an Integer
        ''' result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodsubcategoryInMedicalDocumentationDetail", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodsubcategoryInMedicalDocumentationDetailResponse")>  _
        Function GetFoodsubcategoryInMedicalDocumentationDetail(ByVal FSID As Integer, ByVal MedicalDocumentationID As Integer) As Integer
        
        ''' <summary>
        ''' Takes a list named IDs and returns Individual records.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFoodInstrumentParticipantsForCurrentMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFoodInstrumentParticipantsForCurrentMonthResponse")>  _
        Function GetAllFoodInstrumentParticipantsForCurrentMonth(ByVal IDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Individual)
        
        ''' <summary>
        ''' Write side for the FoodSubcategoryProduct type that
        ''' GetFoodSubcategoryToProductbyProductId reads, returning an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodSubcategoryProduct", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodSubcategoryProductResponse")>  _
        Function AddOrUpdateFoodSubcategoryProduct(ByVal foodSubcategoryProduct As Crossroads.Model.FoodSubcategoryProduct) As Integer
        
        ''' <summary>
        ''' Details for all requested IDs come back in one flat list, so callers group them by
        ''' instrument themselves.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentDetailsForMultipleFoodInstruments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentDetailsForMultipleFoodInstrumentsResponse")>  _
        Function GetFoodInstrumentDetailsForMultipleFoodInstruments(ByVal FIIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail)
        
        ''' <summary>
        ''' Month and Year are separate Integers rather than a ParticipationMonthID, followed by a
        ''' clinic ID list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipantsByClinicIDList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipantsByClinicIDListResponse")>  _
        Function GetParticipantsByClinicIDList(ByVal Month As Integer, ByVal Year As Integer, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Individual)
        
        ''' <summary>
        ''' Same Month, Year, ClinicIDs arguments as GetParticipantsByClinicIDList, but it returns
        ''' Participation records.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFormulaIssuancesByClinicIDList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFormulaIssuancesByClinicIDListResponse")>  _
        Function GetFormulaIssuancesByClinicIDList(ByVal Month As Integer, ByVal Year As Integer, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Participation)
        
        ''' <summary>
        ''' Besides the Boolean, two ID lists come back ByRef, FoodInstrumentParticipationIDList
        ''' then ParticipationIDList. Both replace the caller's variables.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/InsertDelayedSignatureParticipations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/InsertDelayedSignatureParticipationsResponse")>  _
        Function InsertDelayedSignatureParticipations(ByVal Participations As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureParticipation), ByRef FoodInstrumentParticipationIDList As System.Collections.Generic.List(Of Integer), ByRef ParticipationIDList As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Takes FamilyID, an Integer FICreationStatusID and clinicId. The farmers-market
        ''' counterpart at
        ''' GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFICreationStatusID has no
        ''' clinic argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFoodInstrumentParticipationsByFICreationStatusID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFoodInstrumentParticipationsByFICreationStatusIDResponse")>  _
        Function GetDelayedSignatureFoodInstrumentParticipationsByFICreationStatusID(ByVal FamilyID As Integer, ByVal FICreationStatusID As Integer, ByVal clinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation)
        
        ''' <summary>
        ''' Argument-less list of ParticipationMonth records.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAvailableMonthsforCurrentYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAvailableMonthsforCurrentYearResponse")>  _
        Function GetAvailableMonthsforCurrentYear() As System.Collections.Generic.List(Of Crossroads.Model.ParticipationMonth)
        
        ''' <summary>
        ''' Month comes before year, both as Integers, so keep that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationMonthByMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationMonthByMonthResponse")>  _
        Function GetParticipationMonthByMonth(ByVal month As Integer, ByVal year As Integer) As Crossroads.Model.ParticipationMonth
        
        ''' <summary>
        ''' Deletes by Integer IDs and returns one Boolean for the batch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteDelayedSignatureParticipations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteDelayedSignatureParticipationsResponse")>  _
        Function DeleteDelayedSignatureParticipations(ByVal delayedSignatureParticipationIds As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Saves a list of DelayedSignatureFoodInstrumentParticipation objects with a single
        ''' Boolean result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveorUpdateDelayedSignatureParticipationToFoodInstruments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveorUpdateDelayedSignatureParticipationToFoodInstrumentsResponse")>  _
        Function SaveorUpdateDelayedSignatureParticipationToFoodInstruments(ByVal delayedSignatureParticipationToFoodInstruments As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation)) As Boolean
        
        ''' <summary>
        ''' Writes the AutoBenefitsBatchIssuance list type that GetAutoBenefitsBatchIssuances
        ''' returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveAutoBenefitsBatchIssuances", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveAutoBenefitsBatchIssuancesResponse")>  _
        Function SaveAutoBenefitsBatchIssuances(ByVal issuances As System.Collections.Generic.List(Of Crossroads.Model.AutoBenefitsBatchIssuance)) As Boolean
        
        ''' <summary>
        ''' Takes both FamilyID and IndividualID, both Integers, in that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentMonthFoodInstrumentsByFamilyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentMonthFoodInstrumentsByFamilyIdResponse")>  _
        Function GetCurrentMonthFoodInstrumentsByFamilyId(ByVal FamilyID As Integer, ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' The result is Nullable(Of Date), so Nothing is a possible reply.
        ''' GetFoodLastUseDateForFamily, by contrast, returns a plain Date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentMonthFoodInstrumentLastUseDateByFamilyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentMonthFoodInstrumentLastUseDateByFamilyIDResponse")>  _
        Function GetCurrentMonthFoodInstrumentLastUseDateByFamilyID(ByVal FamilyID As Integer) As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Takes a list of classification IDs and returns Food records as one flat list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMedicalFoodsByFoodClassifications", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMedicalFoodsByFoodClassificationsResponse")>  _
        Function GetMedicalFoodsByFoodClassifications(ByVal foodClassificationIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Food)
        
        ''' <summary>
        ''' Batch save of FoodInstrumentParticipation objects with one Boolean result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveorUpdateFoodInstrumentParticipations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveorUpdateFoodInstrumentParticipationsResponse")>  _
        Function SaveorUpdateFoodInstrumentParticipations(ByVal foodInstrumentParticipations As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentParticipation)) As Boolean
        
        ''' <summary>
        ''' Single-ID form. GetParticipationsByFoodInstrumentIDList takes a list of IDs and returns
        ''' the same Participation type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationsbyFoodInstrumentId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationsbyFoodInstrumentIdResponse")>  _
        Function GetParticipationsbyFoodInstrumentId(ByVal foodInstrumentId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Participation)
        
        ''' <summary>
        ''' Deletes by Integer IDs. The farmers-market counterpart, DeleteDSFMParticipationstoFMFIs,
        ''' takes whole objects instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteDelayedSignatureParticipationstoFoodInstruments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteDelayedSignatureParticipationstoFoodInstrumentsResponse")>  _
        Function DeleteDelayedSignatureParticipationstoFoodInstruments(ByVal DelayedSignatureParticipationstoFoodInstrumentIds As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' A Sub, so nothing comes back, not even an ID. The caller still waits for the empty
        ''' reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddMedicaidVerification", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddMedicaidVerificationResponse")>  _
        Sub AddMedicaidVerification(ByVal verification As Crossroads.Model.MedicaidVerification)
        
        ''' <summary>
        ''' Nullable(Of Date) result, so callers must handle Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNextFoodIssuanceDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNextFoodIssuanceDateResponse")>  _
        Function GetNextFoodIssuanceDate(ByVal IndividualID As Integer) As System.Nullable(Of Date)
        
        ''' <summary>
        ''' A Sub taking FoodInstrument objects, existing participation IDs and an isDisconnected
        ''' flag. It gives no result back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveDelayedSignatureIssuanceForReplacement", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveDelayedSignatureIssuanceForReplacementResponse")>  _
        Sub SaveDelayedSignatureIssuanceForReplacement(ByVal FoodInstruments As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument), ByVal ExistingParticipationIDs As System.Collections.Generic.List(Of Integer), ByVal isDisconnected As Boolean)
        
        ''' <summary>
        ''' A Sub whose only input is a list of FoodInstrument IDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveReplacementIssuanceParticipation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveReplacementIssuanceParticipationResponse")>  _
        Sub SaveReplacementIssuanceParticipation(ByVal FoodInstrumentIDs As System.Collections.Generic.List(Of Integer))
        
        ''' <summary>
        ''' Keyed by individual ID with no date argument. It returns one MedicalVerification-type
        ''' model, which may be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetTodayMedicaidVerification", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetTodayMedicaidVerificationResponse")>  _
        Function GetTodayMedicaidVerification(ByVal IndividualID As Integer) As Crossroads.Model.MedicaidVerification
        
        ''' <summary>
        ''' Takes a single foodinstrumentId.
        ''' GetDelayedSignatureFoodInstrumentParticipationsByFIIDList is the list form with the same
        ''' result type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFoodInstrumenttoParticipationsbyFoodInstrumentId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFoodInstrumenttoParticipationsbyFoodInstrumentIdResponse")>  _
        Function GetDelayedSignatureFoodInstrumenttoParticipationsbyFoodInstrumentId(ByVal foodinstrumentId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation)
        
        ''' <summary>
        ''' Argument-less, returning one ParticipationMonth.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentParticipationMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentParticipationMonthResponse")>  _
        Function GetCurrentParticipationMonth() As Crossroads.Model.ParticipationMonth
        
        ''' <summary>
        ''' Keyed by state agency with a StartDate/EndDate pair. The sibling
        ''' InRangeByParticipationMonth uses month IDs instead of dates.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetWICCategoryMonthlyTotalsInRange", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetWICCategoryMonthlyTotalsInRangeResponse")>  _
        Function GetWICCategoryMonthlyTotalsInRange(ByVal stateAgencyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory)
        
        ''' <summary>
        ''' Family-scoped list of FoodBenefitData.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodBenefitData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodBenefitDataResponse")>  _
        Function GetFoodBenefitData(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodBenefitData)
        
        ''' <summary>
        ''' Argument-less full list of FoodClassification. GetFoodClassifications narrows the list
        ''' by category arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFoodClassifications", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFoodClassificationsResponse")>  _
        Function GetAllFoodClassifications() As System.Collections.Generic.List(Of Crossroads.Model.FoodClassification)
        
        ''' <summary>
        ''' Integer list named Individuals, with one aggregation list coming back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodPrescriptionAggregatedByIndividual", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodPrescriptionAggregatedByIndividualResponse")>  _
        Function GetFoodPrescriptionAggregatedByIndividual(ByVal Individuals As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescriptionAggregation)
        
        ''' <summary>
        ''' Takes an Integer Id. The Current and Effective rebate contract lookups take a String
        ''' ContractId instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetRebateContractbyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetRebateContractbyIdResponse")>  _
        Function GetRebateContractbyId(ByVal Id As Integer) As Crossroads.Model.RebateContract
        
        ''' <summary>
        ''' State-only argument with a MonthlyTotalWICCategory list result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetRecentMonthWICCategoryTotals", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetRecentMonthWICCategoryTotalsResponse")>  _
        Function GetRecentMonthWICCategoryTotals(ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory)
        
        ''' <summary>
        ''' stateAgencyID then participationMonthID, the same order
        ''' CreateMonthlyTotalWicCategoryRecords uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthWicCategoryTotals", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthWicCategoryTotalsResponse")>  _
        Function GetMonthWicCategoryTotals(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory)
        
        ''' <summary>
        ''' A Sub with the same two arguments as GetMonthWicCategoryTotals and no result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CreateMonthlyTotalWicCategoryRecords", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CreateMonthlyTotalWicCategoryRecordsResponse")>  _
        Sub CreateMonthlyTotalWicCategoryRecords(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer)
        
        ''' <summary>
        ''' Returns a Dictionary keyed by Date with Integer counts. Sort the keys for month order,
        ''' since dictionaries keep none.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthlyParticipationCountByLocalAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthlyParticipationCountByLocalAgencyResponse")>  _
        Function GetMonthlyParticipationCountByLocalAgency(ByVal LocalAgencyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.Dictionary(Of Date, Integer)
        
        ''' <summary>
        ''' Same shape as the local agency variant, with a single Integer scope ID and a Date range.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthlyParticipationCountByClinic", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthlyParticipationCountByClinicResponse")>  _
        Function GetMonthlyParticipationCountByClinic(ByVal ClinicID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.Dictionary(Of Date, Integer)
        
        ''' <summary>
        ''' County-scoped form of the Date-keyed participation count dictionary.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthlyParticipationCountByCounty", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthlyParticipationCountByCountyResponse")>  _
        Function GetMonthlyParticipationCountByCounty(ByVal CountyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.Dictionary(Of Date, Integer)
        
        ''' <summary>
        ''' Keyed by a ZipCodeID Integer, not a ZIP string, with the same Date-keyed result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthlyParticipationCountByZipCode", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthlyParticipationCountByZipCodeResponse")>  _
        Function GetMonthlyParticipationCountByZipCode(ByVal ZipCodeID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.Dictionary(Of Date, Integer)
        
        ''' <summary>
        ''' A Sub with two Integer IDs, classification then category, followed by MaxQty and
        ''' MedcalDocQty as Decimals. Both pairs are easy to swap.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateFoodListByFoodCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateFoodListByFoodCategoryResponse")>  _
        Sub UpdateFoodListByFoodCategory(ByVal FoodClassificationID As Integer, ByVal FoodCategoryID As Integer, ByVal MaxQty As Decimal, ByVal MedcalDocQty As Decimal)
        
        ''' <summary>
        ''' Argument-less full list. GetFoodSubcategories narrows it by category.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFoodSubcategories", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFoodSubcategoriesResponse")>  _
        Function GetAllFoodSubcategories() As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory)
        
        ''' <summary>
        ''' Subcategory-keyed Food list. GetFood takes the same Integer and returns the same type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodByFoodSubcategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodByFoodSubcategoryResponse")>  _
        Function GetFoodByFoodSubcategory(ByVal FoodSubcategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Food)
        
        ''' <summary>
        ''' Argument-less list of every UpcAuthorization.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllUPCAuthorizations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllUPCAuthorizationsResponse")>  _
        Function GetAllUPCAuthorizations() As System.Collections.Generic.List(Of Crossroads.Model.UpcAuthorization)
        
        ''' <summary>
        ''' Nested result: Item1 is the transaction, and Item2 is a Tuple of three unnamed Strings
        ''' read as Item2.Item1 to Item2.Item3.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTRedemptionTransactionDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTRedemptionTransactionDetailsResponse")>  _
        Function GetEBTRedemptionTransactionDetails(ByVal EBTRedemptionTransactionID As Integer) As System.Tuple(Of Crossroads.Model.EBTRedemptionTransaction, System.Tuple(Of String, String, String))
        
        ''' <summary>
        ''' Both dates are Nullable and can be sent as Nothing. ClinicID is required.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllEBTTransactionDetailsForClinicView", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllEBTTransactionDetailsForClinicViewResponse")>  _
        Function GetAllEBTTransactionDetailsForClinicView(ByVal startdate As System.Nullable(Of Date), ByVal enddate As System.Nullable(Of Date), ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.JournalTransactionHistory)
        
        ''' <summary>
        ''' Criteria object in and JournalTransactionHistory rows out. The Count operation below
        ''' takes the same criteria.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllEBTTransactionDetailsForVendorView", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllEBTTransactionDetailsForVendorViewResponse")>  _
        Function GetAllEBTTransactionDetailsForVendorView(ByVal criteria As Crossroads.Model.EBTTransactionByVendorSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.JournalTransactionHistory)
        
        ''' <summary>
        ''' Count partner of GetAllEBTTransactionDetailsForVendorView, taking the identical criteria
        ''' type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllEBTTransactionCountForVendorView", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllEBTTransactionCountForVendorViewResponse")>  _
        Function GetAllEBTTransactionCountForVendorView(ByVal criteria As Crossroads.Model.EBTTransactionByVendorSearchCriteria) As Integer
        
        ''' <summary>
        ''' Returns Tuple(Of Boolean, String), so the flag is read from Item1 and the text from
        ''' Item2.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ProcessEBTCardChangeStatus", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ProcessEBTCardChangeStatusResponse")>  _
        Function ProcessEBTCardChangeStatus(ByVal CardStatus As System.Collections.Generic.List(Of Crossroads.Model.EBTCardStatusChangeRequest)) As System.Tuple(Of Boolean, String)
        
        ''' <summary>
        ''' Integer category ID and String code in, Integer ID out. The parameter names carry
        ''' leading underscores.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodSubcategoryID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodSubcategoryIDResponse")>  _
        Function GetFoodSubcategoryID(ByVal _FoodCategoryID As Integer, ByVal _SubcategoryCode As String) As Integer
        
        ''' <summary>
        ''' Batch save with the same Tuple(Of Boolean, String) result shape as
        ''' ProcessEBTCardChangeStatus.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveEBTRedemptionTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveEBTRedemptionTransactionResponse")>  _
        Function SaveEBTRedemptionTransaction(ByVal EbtRedemptionTransactionList As System.Collections.Generic.List(Of Crossroads.Model.EBTRedemptionTransaction)) As System.Tuple(Of Boolean, String)
        
        ''' <summary>
        ''' Farmers-market batch with the same Boolean/String tuple result.
        ''' SaveFarmersMarketEBTRedemptionTransaction saves a single transaction and returns only a
        ''' Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveFMRedemptionTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveFMRedemptionTransactionResponse")>  _
        Function SaveFMRedemptionTransaction(ByVal FmRedemptionTransactionList As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketEBTRedemptionTransaction)) As System.Tuple(Of Boolean, String)
        
        ''' <summary>
        ''' Clinic-scoped list of FoodInstrument objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllDelayedSignatureFoodInstruments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllDelayedSignatureFoodInstrumentsResponse")>  _
        Function GetAllDelayedSignatureFoodInstruments(ByVal clinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' Takes familyId then clinicId, both Integers, so keep that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDealyedSignatureFoodInstrumentsbyFamilyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDealyedSignatureFoodInstrumentsbyFamilyIdResponse")>  _
        Function GetDealyedSignatureFoodInstrumentsbyFamilyId(ByVal familyId As Integer, ByVal clinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' Clinic-scoped farmers-market form. The result type is
        ''' DelayedSignatureFMFoodInstrumentFMParticipation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByClinicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByClinicIDResponse")>  _
        Function GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFMFoodInstrumentFMParticipation)
        
        ''' <summary>
        ''' Returns FarmersMarketFoodInstrument objects for a clinic, the farmers-market counterpart
        ''' to GetAllDelayedSignatureFoodInstruments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllDelayedSignatureFarmersMarketFoodInstruments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllDelayedSignatureFarmersMarketFoodInstrumentsResponse")>  _
        Function GetAllDelayedSignatureFarmersMarketFoodInstruments(ByVal clinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument)
        
        ''' <summary>
        ''' Family-scoped farmers-market delayed-signature read with the same result type as the
        ''' clinic form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFamilyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFamilyIDResponse")>  _
        Function GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFamilyID(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFMFoodInstrumentFMParticipation)
        
        ''' <summary>
        ''' Individual-scoped variant with the same DelayedSignatureFMFoodInstrumentFMParticipation
        ''' list result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByIndividualID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByIndividualIDResponse")>  _
        Function GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFMFoodInstrumentFMParticipation)
        
        ''' <summary>
        ''' FamilyID then an Integer FICreationStatusID, with no clinic argument, unlike the
        ''' non-farmers-market form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFICreationStatusID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFICreationStatusIDResponse")>  _
        Function GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFICreationStatusID(ByVal FamilyID As Integer, ByVal FICreationStatusID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFMFoodInstrumentFMParticipation)
        
        ''' <summary>
        ''' Batch save of farmers-market link objects with one Boolean result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveOrUpdateDelayedSignatureFMParticipationToFMFIs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveOrUpdateDelayedSignatureFMParticipationToFMFIsResponse")>  _
        Function SaveOrUpdateDelayedSignatureFMParticipationToFMFIs(ByVal DsFMPtoFMFIList As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFMFoodInstrumentFMParticipation)) As Boolean
        
        ''' <summary>
        ''' Farmers-market counterpart of InsertDelayedSignatureParticipations. Two ByRef ID lists,
        ''' FMFIParticipationIDList then FMParticipationIDList, come back in the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/InsertDelayedSignatureFMParticipations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/InsertDelayedSignatureFMParticipationsResponse")>  _
        Function InsertDelayedSignatureFMParticipations(ByVal FMParticipations As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFarmersMarketParticipation), ByRef FMFIParticipationIDList As System.Collections.Generic.List(Of Integer), ByRef FMParticipationIDList As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Keys are Tuple(Of Integer, Integer). Tuple compares by value, so a newly built
        ''' Tuple.Create(a, b) finds the matching entry.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentCountByTypeAndStatus", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentCountByTypeAndStatusResponse")>  _
        Function GetFoodInstrumentCountByTypeAndStatus(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As System.Collections.Generic.Dictionary(Of System.Tuple(Of Integer, Integer), Integer)
        
        ''' <summary>
        ''' StartDate and EndDate come first, then a clinic ID list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentIssuanceByDateRangeAndClinicIDList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentIssuanceByDateRangeAndClinicIDListResponse")>  _
        Function GetFoodInstrumentIssuanceByDateRangeAndClinicIDList(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' Doubly nested result: each Certification is paired with a list of Tuple(Of
        ''' FoodInstrument, Signature).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllIndividualsFoodInstrumentIssuancesByCertificationDateRangeAndClinicIDList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllIndividualsFoodInstrumentIssuancesByCertificationDateRangeAndClinicIDListResponse")>  _
        Function GetAllIndividualsFoodInstrumentIssuancesByCertificationDateRangeAndClinicIDList(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of System.Tuple(Of Crossroads.Model.Certification, System.Collections.Generic.List(Of System.Tuple(Of Crossroads.Model.FoodInstrument, Crossroads.Model.Signature))))
        
        ''' <summary>
        ''' String code in, Integer ID out. GetFoodSubcategoryID needs this category ID as its first
        ''' argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodCategoryID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodCategoryIDResponse")>  _
        Function GetFoodCategoryID(ByVal FoodCategoryCode As String) As Integer
        
        ''' <summary>
        ''' Batch save of EBTBenefitActivity rows, returning the shared Tuple(Of Boolean, String).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveEBTDailyBenefitTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveEBTDailyBenefitTransactionResponse")>  _
        Function SaveEBTDailyBenefitTransaction(ByVal EbtDailyBenefitTransactionList As System.Collections.Generic.List(Of Crossroads.Model.EBTBenefitActivity)) As System.Tuple(Of Boolean, String)
        
        ''' <summary>
        ''' Vendor activation batch with the same Tuple(Of Boolean, String) result pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/WICVendorOperationalActivationTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/WICVendorOperationalActivationTransactionResponse")>  _
        Function WICVendorOperationalActivationTransaction(ByVal WICVendorOperationalActivationList As System.Collections.Generic.List(Of Crossroads.Model.VendorEBTOperationalActivation)) As System.Tuple(Of Boolean, String)
        
        ''' <summary>
        ''' Saves one EBTACHPaymentRequest and returns an Integer. The caller's object is unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveEBTACHPaymentRequest", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveEBTACHPaymentRequestResponse")>  _
        Function SaveEBTACHPaymentRequest(ByVal EBTACHPaymentRequest As Crossroads.Model.EBTACHPaymentRequest) As Integer
        
        ''' <summary>
        ''' Argument-less list of every EBTACHPaymentRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllEBTACHPaymentsRequest", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllEBTACHPaymentsRequestResponse")>  _
        Function GetAllEBTACHPaymentsRequest() As System.Collections.Generic.List(Of Crossroads.Model.EBTACHPaymentRequest)
        
        ''' <summary>
        ''' Six arguments: two Integer IDs, the FI ID list, an Integer void reason, a Date and a
        ''' voidinWIC flag. It returns a FoodIssuanceReturnObject.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/VoidEBTFoodInstruments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/VoidEBTFoodInstrumentsResponse")>  _
        Function VoidEBTFoodInstruments(ByVal DisconnectedServerID As Integer, ByVal selectedClinicId As Integer, ByVal foodInstrumentIds As System.Collections.Generic.List(Of Integer), ByVal voidReasonId As Integer, ByVal voidDate As Date, ByVal voidinWIC As Boolean) As Crossroads.Model.FoodIssuanceReturnObject
        
        ''' <summary>
        ''' Signature identical to VoidEBTFoodInstruments, so only the Action separates the
        ''' farmers-market path.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/VoidFMEBTFoodInstruments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/VoidFMEBTFoodInstrumentsResponse")>  _
        Function VoidFMEBTFoodInstruments(ByVal DisconnectedServerID As Integer, ByVal selectedClinicId As Integer, ByVal foodInstrumentIds As System.Collections.Generic.List(Of Integer), ByVal voidReasonId As Integer, ByVal voidDate As Date, ByVal voidinWIC As Boolean) As Crossroads.Model.FoodIssuanceReturnObject
        
        ''' <summary>
        ''' Individual ID list plus one FDTU Date applied to all of them.
        ''' GetFoodPrescriptionsUsedForTheBenefitsIssued has the same signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodPrescriptionsByIndividualIDs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodPrescriptionsByIndividualIDsResponse")>  _
        Function GetFoodPrescriptionsByIndividualIDs(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer), ByVal FDTU As Date) As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescription)
        
        ''' <summary>
        ''' Same arguments and result type as GetFoodPrescriptionsByIndividualIDs. The two differ
        ''' only by operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodPrescriptionsUsedForTheBenefitsIssued", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodPrescriptionsUsedForTheBenefitsIssuedResponse")>  _
        Function GetFoodPrescriptionsUsedForTheBenefitsIssued(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer), ByVal FDTU As Date) As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescription)
        
        ''' <summary>
        ''' Takes only an individual ID list, with no date argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentParticipationMonthFoodPrescriptions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentParticipationMonthFoodPrescriptionsResponse")>  _
        Function GetCurrentParticipationMonthFoodPrescriptions(ByVal IndividualIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescription)
        
        ''' <summary>
        ''' Two adjacent String arguments, WicID then cardNumber, are easy to swap, followed by an
        ''' Integer MaxreqCount.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCardsAndCardHolders", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCardsAndCardHoldersResponse")>  _
        Function GetCardsAndCardHolders(ByVal WicID As String, ByVal cardNumber As String, ByVal MaxreqCount As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CardholderSearchResult)
        
        ''' <summary>
        ''' Only startdate is Nullable, and enddate is a required Date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTTransactionDetailsByPaidDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTTransactionDetailsByPaidDateResponse")>  _
        Function GetEBTTransactionDetailsByPaidDate(ByVal startdate As System.Nullable(Of Date), ByVal enddate As Date) As System.Collections.Generic.List(Of Crossroads.Model.EBTRedemptionTransactionDetail)
        
        ''' <summary>
        ''' Count partner for GetFISearchResultPage and GetFIDetailsPreviews, all three sharing
        ''' FISearchFilter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFICount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFICountResponse")>  _
        Function GetFICount(ByVal filter As Crossroads.Model.FISearchFilter) As Integer
        
        ''' <summary>
        ''' Paged with startRecord before recordCount, the reverse of the take-then-skip order in
        ''' GetEBTRedemptionDiscrepancies. Sort fields come before the filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFISearchResultPage", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFISearchResultPageResponse")>  _
        Function GetFISearchResultPage(ByVal startRecord As Integer, ByVal recordCount As Integer, ByVal sortFields As System.Collections.Generic.List(Of Crossroads.Model.SortDescription), ByVal filter As Crossroads.Model.FISearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentSearchHelperClass)
        
        ''' <summary>
        ''' Takes pageSize and recordCount, not startRecord, plus sort and filter, and returns a
        ''' Dictionary of Integer keys to String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFIDetailsPreviews", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFIDetailsPreviewsResponse")>  _
        Function GetFIDetailsPreviews(ByVal pageSize As Integer, ByVal recordCount As Integer, ByVal sortFields As System.Collections.Generic.List(Of Crossroads.Model.SortDescription), ByVal filter As Crossroads.Model.FISearchFilter) As System.Collections.Generic.Dictionary(Of Integer, String)
        
        ''' <summary>
        ''' Count partner of GetYearEndClosePage, sharing YearEndCloseFilter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetYearEndCloseRecordCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetYearEndCloseRecordCountResponse")>  _
        Function GetYearEndCloseRecordCount(ByVal filter As Crossroads.Model.YearEndCloseFilter) As Integer
        
        ''' <summary>
        ''' Paged by startRecord and recordCount, but with no sort list, unlike
        ''' GetFISearchResultPage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetYearEndClosePage", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetYearEndClosePageResponse")>  _
        Function GetYearEndClosePage(ByVal startRecord As Integer, ByVal recordCount As Integer, ByVal filter As Crossroads.Model.YearEndCloseFilter) As System.Collections.Generic.List(Of Crossroads.Model.ParticipationMonth)
        
        ''' <summary>
        ''' A Sub that returns its data through three ByRef CatHelper lists, issued, voided and
        ''' redeemed, which replace the caller's variables.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTBenefitDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTBenefitDetailsResponse")>  _
        Sub GetEBTBenefitDetails(ByRef BenefitsIssued As System.Collections.Generic.List(Of Crossroads.Model.CatHelper), ByRef BenefitsVoided As System.Collections.Generic.List(Of Crossroads.Model.CatHelper), ByRef BenefitsRedeemed As System.Collections.Generic.List(Of Crossroads.Model.CatHelper), ByVal ParticipationMonth As Crossroads.Model.ParticipationMonth, ByVal StateAgencyID As Integer)
        
        ''' <summary>
        ''' Same signature as GetEBTBenefitDetails, with three ByRef CatHelper lists filled from the
        ''' reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodBenefitDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodBenefitDetailsResponse")>  _
        Sub GetFoodBenefitDetails(ByRef BenefitsIssued As System.Collections.Generic.List(Of Crossroads.Model.CatHelper), ByRef BenefitsVoided As System.Collections.Generic.List(Of Crossroads.Model.CatHelper), ByRef BenefitsRedeemed As System.Collections.Generic.List(Of Crossroads.Model.CatHelper), ByVal ParticipationMonth As Crossroads.Model.ParticipationMonth, ByVal StateAgencyID As Integer)
        
        ''' <summary>
        ''' Only two ByRef lists, issued then voided, come back here, unlike the three in
        ''' GetEBTBenefitDetails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTBenefitActivityDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTBenefitActivityDetailsResponse")>  _
        Sub GetEBTBenefitActivityDetails(ByRef FoodBenefitsIssued As System.Collections.Generic.List(Of Crossroads.Model.CatHelper), ByRef FoodBenefitsVoided As System.Collections.Generic.List(Of Crossroads.Model.CatHelper), ByVal ParticipationMonth As Crossroads.Model.ParticipationMonth, ByVal StateAgencyID As Integer)
        
        ''' <summary>
        ''' Single-ID Boolean check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetWasFoodInstrumentIssuedAsEBT", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetWasFoodInstrumentIssuedAsEBTResponse")>  _
        Function GetWasFoodInstrumentIssuedAsEBT(ByVal FoodInstrumentID As Integer) As Boolean
        
        ''' <summary>
        ''' Month-ID form of GetWICCategoryMonthlyTotalsInRange, with StateAgencyID, then the start
        ''' and end month IDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetWICCategoryMonthlyTotalsInRangeByParticipationMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetWICCategoryMonthlyTotalsInRangeByParticipationMonthResponse")>  _
        Function GetWICCategoryMonthlyTotalsInRangeByParticipationMonth(ByVal StateAgencyID As Integer, ByVal StartParticipationMonthID As Integer, ByVal EndParticipationMonthID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory)
        
        ''' <summary>
        ''' Takes a start and an end participation month ID. GetParticipationMonthsInRange takes
        ''' month and year Integers instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationMonthsInRangeByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationMonthsInRangeByIDResponse")>  _
        Function GetParticipationMonthsInRangeByID(ByVal StartParticipationMonthID As Integer, ByVal EndParticipationMonthID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ParticipationMonth)
        
        ''' <summary>
        ''' Dictionary of Integer keys to Decimal values for one effectiveDate.
        ''' GetAverageFoodInstrumentPrices has the same shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAverageFoodPricesByCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAverageFoodPricesByCategoryResponse")>  _
        Function GetAverageFoodPricesByCategory(ByVal effectiveDate As Date) As System.Collections.Generic.Dictionary(Of Integer, Decimal)
        
        ''' <summary>
        ''' Plain Date result, so unlike GetCurrentMonthFoodInstrumentLastUseDateByFamilyID it can
        ''' never come back as Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodLastUseDateForFamily", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodLastUseDateForFamilyResponse")>  _
        Function GetFoodLastUseDateForFamily(ByVal FamilyID As Integer) As Date
        
        ''' <summary>
        ''' Single-ID Boolean check. GetFoodInstrumentIDListWithFailedEBTVoidTransactions takes a
        ''' whole ID list in one call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CheckifFoodInstrumentcontainsFailureVoidTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CheckifFoodInstrumentcontainsFailureVoidTransactionResponse")>  _
        Function CheckifFoodInstrumentcontainsFailureVoidTransaction(ByVal foodInstrumentId As Integer) As Boolean
        
        ''' <summary>
        ''' FoodCategoryID then FoodClassificationID, both Integers, with a Decimal result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMaximumFoodQuantityByCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMaximumFoodQuantityByCategoryResponse")>  _
        Function GetMaximumFoodQuantityByCategory(ByVal FoodCategoryID As Integer, ByVal FoodClassificationID As Integer) As Decimal
        
        ''' <summary>
        ''' List form of GetParticipationsbyFoodInstrumentId. All participations come back in one
        ''' flat list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationsByFoodInstrumentIDList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationsByFoodInstrumentIDListResponse")>  _
        Function GetParticipationsByFoodInstrumentIDList(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Participation)
        
        ''' <summary>
        ''' Individual-scoped Participation list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationsByIndividualID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationsByIndividualIDResponse")>  _
        Function GetParticipationsByIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Participation)
        
        ''' <summary>
        ''' Maps one Integer ID to another. The result is a value type and never Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationIdbyDelayedSignatureParticipationId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationIdbyDelayedSignatureParticipationIdResponse")>  _
        Function GetParticipationIdbyDelayedSignatureParticipationId(ByVal delayedSignatureparticipationId As Integer) As Integer
        
        ''' <summary>
        ''' FamilyID then IndividualID, both Integers, so keep that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllEBTActivityHistoryforFamily", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllEBTActivityHistoryforFamilyResponse")>  _
        Function GetAllEBTActivityHistoryforFamily(ByVal FamilyID As Integer, ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.EBTActivityHistory)
        
        ''' <summary>
        ''' Takes a queue entry and a template and returns the merged String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/FoodCommunicationMailMerge", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/FoodCommunicationMailMergeResponse")>  _
        Function FoodCommunicationMailMerge(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue, ByVal CommunicationTemplate As Crossroads.Model.CommunicationTemplate) As String
        
        ''' <summary>
        ''' Deletes by Integer id and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteFarmersMarketRedemptionPeriod", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteFarmersMarketRedemptionPeriodResponse")>  _
        Function DeleteFarmersMarketRedemptionPeriod(ByVal id As Integer) As Boolean
        
        ''' <summary>
        ''' Deletes by whole FarmersMarketFoodInstrument objects, not IDs, so each full model is
        ''' serialized.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteFMFoodinstruments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteFMFoodinstrumentsResponse")>  _
        Function DeleteFMFoodinstruments(ByVal FIs As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument)) As Boolean
        
        ''' <summary>
        ''' Also deletes by whole link objects, unlike
        ''' DeleteDelayedSignatureParticipationstoFoodInstruments, which takes Integer IDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteDSFMParticipationstoFMFIs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteDSFMParticipationstoFMFIsResponse")>  _
        Function DeleteDSFMParticipationstoFMFIs(ByVal DsFMPartToFMFIs As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFMFoodInstrumentFMParticipation)) As Boolean
        
        ''' <summary>
        ''' Saves one FormulaInventoryFoodInstrument and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFormulaInventoryFoodInstrument", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFormulaInventoryFoodInstrumentResponse")>  _
        Function AddOrUpdateFormulaInventoryFoodInstrument(ByVal Model As Crossroads.Model.FormulaInventoryFoodInstrument) As Integer
        
        ''' <summary>
        ''' Integer ID list in and out, like the other Find operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/FindFoodInstrumentsIssuedFromInventory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/FindFoodInstrumentsIssuedFromInventoryResponse")>  _
        Function FindFoodInstrumentsIssuedFromInventory(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Batch form of GetDelayedSignatureFoodInstrumenttoParticipationsbyFoodInstrumentId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFoodInstrumentParticipationsByFIIDList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFoodInstrumentParticipationsByFIIDListResponse")>  _
        Function GetDelayedSignatureFoodInstrumentParticipationsByFIIDList(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation)
        
        ''' <summary>
        ''' Saves one FoodInstrumentForcePay and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddorUpdateFoodInstrumentForcePay", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddorUpdateFoodInstrumentForcePayResponse")>  _
        Function AddorUpdateFoodInstrumentForcePay(ByVal foodInstrumentForcePay As Crossroads.Model.FoodInstrumentForcePay) As Integer
        
        ''' <summary>
        ''' Family-scoped read of DelayedSignatureFoodInstrumentParticipation records.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFoodInstrumentParticipationsByFamilyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFoodInstrumentParticipationsByFamilyIDResponse")>  _
        Function GetDelayedSignatureFoodInstrumentParticipationsByFamilyID(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation)
        
        ''' <summary>
        ''' Argument-less Integer result, so the value is supplied entirely by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetForcePayInstrumentTypeId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetForcePayInstrumentTypeIdResponse")>  _
        Function GetForcePayInstrumentTypeId() As Integer
        
        ''' <summary>
        ''' Argument-less Integer result, like GetForcePayInstrumentTypeId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetManualTemplateFoodInstrumentTypeId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetManualTemplateFoodInstrumentTypeIdResponse")>  _
        Function GetManualTemplateFoodInstrumentTypeId() As Integer
        
        ''' <summary>
        ''' Batch form of CheckifFoodInstrumentcontainsFailureVoidTransaction, with Integer IDs in
        ''' and Integer IDs out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentIDListWithFailedEBTVoidTransactions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentIDListWithFailedEBTVoidTransactionsResponse")>  _
        Function GetFoodInstrumentIDListWithFailedEBTVoidTransactions(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Individual-scoped read of the delayed-signature participation type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFoodInstrumentParticipationsByIndividualID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetDelayedSignatureFoodInstrumentParticipationsByIndividualIDResponse")>  _
        Function GetDelayedSignatureFoodInstrumentParticipationsByIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation)
        
        ''' <summary>
        ''' Returns one Individual for one FoodInstrument ID, not a list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipatedIndividualByFoodInstrumentID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipatedIndividualByFoodInstrumentIDResponse")>  _
        Function GetParticipatedIndividualByFoodInstrumentID(ByVal FoodInstrumentID As Integer) As Crossroads.Model.Individual
        
        ''' <summary>
        ''' Returns FoodInstrumentParticipation records. GetParticipationsbyFoodInstrumentId returns
        ''' the Participation type instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentParticipationsByFoodInstrumentID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentParticipationsByFoodInstrumentIDResponse")>  _
        Function GetFoodInstrumentParticipationsByFoodInstrumentID(ByVal FoodInstrumentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentParticipation)
        
        ''' <summary>
        ''' Two byte arrays in Item1 and Item2. They are sent base64-encoded, so large images grow
        ''' the reply and must fit the binding's maximum received message size.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCheckImage", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCheckImageResponse")>  _
        Function GetCheckImage(ByVal FoodInstrument As Crossroads.Model.FoodInstrument) As System.Tuple(Of Byte(), Byte())
        
        ''' <summary>
        ''' Takes an Integer peergroupID and returns FoodSubcategory records.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodSubCatsAvailableOnPriceSurvey", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodSubCatsAvailableOnPriceSurveyResponse")>  _
        Function GetFoodSubCatsAvailableOnPriceSurvey(ByVal peergroupID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory)
        
        ''' <summary>
        ''' PeerGroupID then FoodSubCatID, both Integers, with a Boolean answer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IsFoodSubCatRequiredOnPriceSurvey", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IsFoodSubCatRequiredOnPriceSurveyResponse")>  _
        Function IsFoodSubCatRequiredOnPriceSurvey(ByVal PeerGroupID As Integer, ByVal FoodSubCatID As Integer) As Boolean
        
        ''' <summary>
        ''' Rebate-contract-keyed list of scanned document records.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetRebateContractScannedDocuments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetRebateContractScannedDocumentsResponse")>  _
        Function GetRebateContractScannedDocuments(ByVal RebateContractID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.RebateContractScannedDocument)
        
        ''' <summary>
        ''' IndividualID then ParticipationMonthID, both Integers, so a swap compiles silently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DidIndividualParticipate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DidIndividualParticipateResponse")>  _
        Function DidIndividualParticipate(ByVal IndividualID As Integer, ByVal ParticipationMonthID As Integer) As Boolean
        
        ''' <summary>
        ''' Family-scoped list of FoodInstrumentParticipation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetIssuedFoodInstrumentParticipationsByFamilyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetIssuedFoodInstrumentParticipationsByFamilyIDResponse")>  _
        Function GetIssuedFoodInstrumentParticipationsByFamilyID(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentParticipation)
        
        ''' <summary>
        ''' Medical-documentation-keyed list of scanned documents.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMedicalDocumentationScannedDocuments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMedicalDocumentationScannedDocumentsResponse")>  _
        Function GetMedicalDocumentationScannedDocuments(ByVal MedicalDocumentationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MedicalDocumentationScannedDocument)
        
        ''' <summary>
        ''' Integer count for one family.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetIssuedOrPreviouslyIssuedFoodInstrumentCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetIssuedOrPreviouslyIssuedFoodInstrumentCountResponse")>  _
        Function GetIssuedOrPreviouslyIssuedFoodInstrumentCount(ByVal FamilyID As Integer) As Integer
        
        ''' <summary>
        ''' One Boolean answers for the whole list, so the reply cannot say which individual
        ''' matched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/HasBenefitsIssuedForSelectedIndividualsForFutureMonths", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/HasBenefitsIssuedForSelectedIndividualsForFutureMonthsResponse")>  _
        Function HasBenefitsIssuedForSelectedIndividualsForFutureMonths(ByVal SelectedIndividuals As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Family-scoped list of FamilyIssuanceDay records.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFamilyIssuanceDays", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFamilyIssuanceDaysResponse")>  _
        Function GetFamilyIssuanceDays(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FamilyIssuanceDay)
        
        ''' <summary>
        ''' Takes the creation status as FICreationStatusEnum, whereas the farmers-market form takes
        ''' an Integer FICreationStatusID. A Sub with no result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ProcessNormalFoodInstrumentsDelayedSignatures", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ProcessNormalFoodInstrumentsDelayedSignaturesResponse")>  _
        Sub ProcessNormalFoodInstrumentsDelayedSignatures(ByVal FamilyID As Integer, ByVal CreationStatus As Crossroads.Model.Lookup.FICreationStatusEnum, ByVal ProvidedDSParticipations As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureParticipation), ByVal ProvidedParticipation As System.Collections.Generic.List(Of Crossroads.Model.Participation), ByVal DsPartToFIs As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation))
        
        ''' <summary>
        ''' Serial number filters are Nullable(Of Integer) here. The farmers-market search uses
        ''' non-nullable Decimals. Both printed dates are Nullable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFoodInstrumentsBySearchCriteria", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFoodInstrumentsBySearchCriteriaResponse")>  _
        Function GetAllFoodInstrumentsBySearchCriteria(ByVal FamilyID As Integer, ByVal SerialNumber As System.Nullable(Of Integer), ByVal StartingSerialNumber As System.Nullable(Of Integer), ByVal EndingSerialNumber As System.Nullable(Of Integer), ByVal StartingPrintedDate As System.Nullable(Of Date), ByVal EndingPrintedDate As System.Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' FromDate then ToDate, plus a CurrentFamilyID passed as a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentsEBTByDateRange", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentsEBTByDateRangeResponse")>  _
        Function GetFarmersMarketFoodInstrumentsEBTByDateRange(ByVal FromDate As Date, ByVal ToDate As Date, ByVal CurrentFamilyID As String) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument)
        
        ''' <summary>
        ''' Both FamilyID and CurrentFamilyID are Strings here.
        ''' GetFarmersMarketFoodInstrumentsByFamily takes an Integer familyID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentsEBTByFamilyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentsEBTByFamilyIDResponse")>  _
        Function GetFarmersMarketFoodInstrumentsEBTByFamilyID(ByVal FamilyID As String, ByVal CurrentFamilyID As String) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument)
        
        ''' <summary>
        ''' Two String arguments, EBANumber then CurrentFamilyID, that are easy to swap.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentsEBTByEBANumber", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentsEBTByEBANumberResponse")>  _
        Function GetFarmersMarketFoodInstrumentsEBTByEBANumber(ByVal EBANumber As String, ByVal CurrentFamilyID As String) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument)
        
        ''' <summary>
        ''' Although keyed by one Decimal serial number, it returns a List of
        ''' FarmersMarketFoodInstrument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentEBTBySerialNumber", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentEBTBySerialNumberResponse")>  _
        Function GetFarmersMarketFoodInstrumentEBTBySerialNumber(ByVal SerialNumber As Decimal) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument)
        
        ''' <summary>
        ''' IndividualID is a String here. GetFarmersMarketFoodInstrumentsByIndividualID takes an
        ''' Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentsEBTByIndividualID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentsEBTByIndividualIDResponse")>  _
        Function GetFarmersMarketFoodInstrumentsEBTByIndividualID(ByVal IndividualID As String, ByVal CurrentFamilyID As String) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument)
        
        ''' <summary>
        ''' Seven arguments. The three serial number values are required Decimals, the two printed
        ''' dates are Nullable, and CurrentFamilyID is a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFarmersMarketFoodInstrumentsBySearchCriteria", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFarmersMarketFoodInstrumentsBySearchCriteriaResponse")>  _
        Function GetAllFarmersMarketFoodInstrumentsBySearchCriteria(ByVal FamilyID As Integer, ByVal SerialNumber As Decimal, ByVal StartingSerialNumber As Decimal, ByVal EndingSerialNumber As Decimal, ByVal StartingPrintedDate As System.Nullable(Of Date), ByVal EndingPrintedDate As System.Nullable(Of Date), ByVal CurrentFamilyID As String) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument)
        
        ''' <summary>
        ''' Single FoodInstrument by Integer ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrument", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentResponse")>  _
        Function GetFoodInstrument(ByVal FoodInstrumentID As Integer) As Crossroads.Model.FoodInstrument
        
        ''' <summary>
        ''' Serial number passed as Decimal, returning one FoodInstrument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentBySerialNumber", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentBySerialNumberResponse")>  _
        Function GetFoodInstrumentBySerialNumber(ByVal SerialNumber As Decimal) As Crossroads.Model.FoodInstrument
        
        ''' <summary>
        ''' Argument-less list of the Lookup.FIVoidReason type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFIVoidReasons", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFIVoidReasonsResponse")>  _
        Function GetAllFIVoidReasons() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.FIVoidReason)
        
        ''' <summary>
        ''' Four arguments: server ID, the FI ID list, an Integer void reason and a void date. Only
        ''' a Boolean returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/VoidFoodInstruments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/VoidFoodInstrumentsResponse")>  _
        Function VoidFoodInstruments(ByVal DisconnectedServerID As Integer, ByVal FoodInstrumentList As System.Collections.Generic.List(Of Integer), ByVal VoidReason As Integer, ByVal VoidDate As Date) As Boolean
        
        ''' <summary>
        ''' Takes only a server ID and an FI ID list, with no reason or date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ConversionVoidFoodInstruments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ConversionVoidFoodInstrumentsResponse")>  _
        Function ConversionVoidFoodInstruments(ByVal DisconnectedServerID As Integer, ByVal FoodInstrumentList As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Has no server ID argument, unlike the other void operations, and adds a
        ''' KeepFMParticipationEntry flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/VoidFarmersMarketFoodInstruments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/VoidFarmersMarketFoodInstrumentsResponse")>  _
        Function VoidFarmersMarketFoodInstruments(ByVal FarmersMarketFoodInstrumentListID As System.Collections.Generic.List(Of Integer), ByVal VoidReason As Integer, ByVal VoidDate As Date, ByVal KeepFMParticipationEntry As Boolean) As Boolean
        
        ''' <summary>
        ''' Single read by Integer ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodDistributionRuleMaximumQuantityPerFI", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodDistributionRuleMaximumQuantityPerFIResponse")>  _
        Function GetFoodDistributionRuleMaximumQuantityPerFI(ByVal ID As Integer) As Crossroads.Model.FoodDistributionRuleMaximumQuantityPerFI
        
        ''' <summary>
        ''' maximumQuantityPerFIID is Nullable and may be Nothing. foodDistributionRuleID is
        ''' required.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrGetFoodDistributionRuleMaximumQuantityPerFI", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrGetFoodDistributionRuleMaximumQuantityPerFIResponse")>  _
        Function AddOrGetFoodDistributionRuleMaximumQuantityPerFI(ByVal foodDistributionRuleID As Integer, ByVal maximumQuantityPerFIID As System.Nullable(Of Integer)) As Crossroads.Model.FoodDistributionRuleMaximumQuantityPerFI
        
        ''' <summary>
        ''' Argument-less list of the Lookup.VerbalAlternateFormat type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetVerbalAlternateFormat", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetVerbalAlternateFormatResponse")>  _
        Function GetVerbalAlternateFormat() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.VerbalAlternateFormat)
        
        ''' <summary>
        ''' Two Integer IDs, classification then subcategory, returning one Food, not a list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodByFoodClassificationAndFoodSubcategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodByFoodClassificationAndFoodSubcategoryResponse")>  _
        Function GetFoodByFoodClassificationAndFoodSubcategory(ByVal FoodClassificationID As Integer, ByVal FoodSubcategoryID As Integer) As Crossroads.Model.Food
        
        ''' <summary>
        ''' Clinic-scoped Boolean check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IsClinicEligibleForFarmersMarketBenefits", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IsClinicEligibleForFarmersMarketBenefitsResponse")>  _
        Function IsClinicEligibleForFarmersMarketBenefits(ByVal ClinicID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns a FarmersMarketSeason object, not a Boolean, so a Nothing reply has to be
        ''' handled.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DetermineIfClinicIsInAFarmersMarketSeason", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DetermineIfClinicIsInAFarmersMarketSeasonResponse")>  _
        Function DetermineIfClinicIsInAFarmersMarketSeason(ByVal ClinicID As Integer) As Crossroads.Model.FarmersMarketSeason
        
        ''' <summary>
        ''' Family-scoped list of FarmersMarketParticipation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentFarmersMarketFoodInstrumentParticipations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentFarmersMarketFoodInstrumentParticipationsResponse")>  _
        Function GetCurrentFarmersMarketFoodInstrumentParticipations(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketParticipation)
        
        ''' <summary>
        ''' Four ByRef outputs come back with the Boolean: the new FI ID, a Decimal serial number,
        ''' the FI participation IDs and the participation IDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFarmersMarketFoodInstrument", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFarmersMarketFoodInstrumentResponse")>  _
        Function AddOrUpdateFarmersMarketFoodInstrument(ByVal FoodInstrument As Crossroads.Model.FarmersMarketFoodInstrument, ByRef FoodInstrumentID As Integer, ByRef SerialNumber As Decimal, ByRef FoodInstrumentParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef ParticipationIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Batch form that returns only one Boolean, with none of the ByRef IDs the single-item
        ''' form reports.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddorUpdateFarmersMarketFoodInstruments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddorUpdateFarmersMarketFoodInstrumentsResponse")>  _
        Function AddorUpdateFarmersMarketFoodInstruments(ByVal farmersMarketFoodInstruments As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument)) As Boolean
        
        ''' <summary>
        ''' Returns a new FarmersMarketFoodInstrument object. Callers must use that instance to see
        ''' any values the service set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveorUpdateFarmersMarketFoodInstrument", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveorUpdateFarmersMarketFoodInstrumentResponse")>  _
        Function SaveorUpdateFarmersMarketFoodInstrument(ByVal farmersMarketFoodInstrument As Crossroads.Model.FarmersMarketFoodInstrument) As Crossroads.Model.FarmersMarketFoodInstrument
        
        ''' <summary>
        ''' ServerID-prefixed form of AddOrUpdateFoodInstrument. Five ByRef outputs, including
        ''' FoodInstrumentDetailIDs, which the farmers-market form lacks.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodInstrumentByServerID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodInstrumentByServerIDResponse")>  _
        Function AddOrUpdateFoodInstrumentByServerID(ByVal ServerID As Integer, ByVal FoodInstrument As Crossroads.Model.FoodInstrument, ByRef FoodInstrumentID As Integer, ByRef SerialNumber As Decimal, ByRef FoodInstrumentParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef ParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef FoodInstrumentDetailIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Same five ByRef outputs as the ByServerID form: ID, Decimal serial number, and three ID
        ''' lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodInstrument", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodInstrumentResponse")>  _
        Function AddOrUpdateFoodInstrument(ByVal FoodInstrument As Crossroads.Model.FoodInstrument, ByRef FoodInstrumentID As Integer, ByRef SerialNumber As Decimal, ByRef FoodInstrumentParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef ParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef FoodInstrumentDetailIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' A Sub taking FI IDs only, so no date argument is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateFoodInstrumentPrintDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateFoodInstrumentPrintDateResponse")>  _
        Sub UpdateFoodInstrumentPrintDate(ByVal FoodInstrumentListIDs As System.Collections.Generic.List(Of Integer))
        
        ''' <summary>
        ''' A Sub taking FI IDs, a SignatureID, an Integer Status and a MarkAsPaid flag. SignatureID
        ''' and Status are both Integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateFoodInstrumentSignature", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateFoodInstrumentSignatureResponse")>  _
        Sub UpdateFoodInstrumentSignature(ByVal FoodInstrumentListIDs As System.Collections.Generic.List(Of Integer), ByVal SignatureID As Integer, ByVal Status As Integer, ByVal MarkAsPaid As Boolean)
        
        ''' <summary>
        ''' Returns a List of Integer IDs separate from the inputs. The contract does not tie its
        ''' order to theirs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/InsertParticipations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/InsertParticipationsResponse")>  _
        Function InsertParticipations(ByVal Participations As System.Collections.Generic.List(Of Crossroads.Model.Participation)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Lookup-typed result by Integer ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketAgeCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketAgeCategoryResponse")>  _
        Function GetFarmersMarketAgeCategory(ByVal FarmersMarketAgeCategoryID As Integer) As Crossroads.Model.Lookup.FarmersMarketAgeCategory
        
        ''' <summary>
        ''' Lookup.FoodAgeCategory by Integer ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodAgeCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodAgeCategoryResponse")>  _
        Function GetFoodAgeCategory(ByVal FoodAgeCategoryID As Integer) As Crossroads.Model.Lookup.FoodAgeCategory
        
        ''' <summary>
        ''' Argument-less. GetFarmersMarketStateEligibility takes an explicit FiscalYearID and
        ''' StateAgencyID instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketStateEligibilityforCurrentYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketStateEligibilityforCurrentYearResponse")>  _
        Function GetFarmersMarketStateEligibilityforCurrentYear() As Crossroads.Model.FarmersMarketStateEligibility
        
        ''' <summary>
        ''' FiscalYearID then StateAgencyID, both Integers, so keep that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketStateEligibility", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketStateEligibilityResponse")>  _
        Function GetFarmersMarketStateEligibility(ByVal FiscalYearID As Integer, ByVal StateAgencyID As Integer) As Crossroads.Model.FarmersMarketStateEligibility
        
        ''' <summary>
        ''' Same signature and result type as GetPurchaseSize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodPurchaseSizes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodPurchaseSizesResponse")>  _
        Function GetFoodPurchaseSizes(ByVal FoodSubcategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodPurchaseSize)
        
        ''' <summary>
        ''' Takes a ClinicID, while GetAllFarmersMarketCategoriesEligibility takes no arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFarmersMarketCategoryEligibilitiesForCurrentYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFarmersMarketCategoryEligibilitiesForCurrentYearResponse")>  _
        Function GetAllFarmersMarketCategoryEligibilitiesForCurrentYear(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketCategoryEligibility)
        
        ''' <summary>
        ''' Same signature and result type as GetFoodPrescription.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodPrescriptionHistoryByIndividualID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodPrescriptionHistoryByIndividualIDResponse")>  _
        Function GetFoodPrescriptionHistoryByIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescription)
        
        ''' <summary>
        ''' Each Tuple(Of Integer, Integer, Decimal) has unnamed components, so Item1 and Item2 must
        ''' be filled in the order the service reads them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateFoodInitialQuantities", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateFoodInitialQuantitiesResponse")>  _
        Function UpdateFoodInitialQuantities(ByVal FoodList As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer, Decimal))) As Boolean
        
        ''' <summary>
        ''' Keyed by one FoodPrescriptionID, not by detail IDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteFoodPrescriptionDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteFoodPrescriptionDetailsResponse")>  _
        Function DeleteFoodPrescriptionDetails(ByVal FoodPrescriptionID As Integer) As Boolean
        
        ''' <summary>
        ''' Batch save of Food objects that returns an Integer list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddorUpdateFoodList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddorUpdateFoodListResponse")>  _
        Function AddorUpdateFoodList(ByVal foodList As System.Collections.Generic.List(Of Crossroads.Model.Food)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Takes a FarmersMarketID and returns one void record.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentVoid", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentVoidResponse")>  _
        Function GetFarmersMarketFoodInstrumentVoid(ByVal FarmersMarketID As Integer) As Crossroads.Model.FarmersMarketFoodInstrumentVoid
        
        ''' <summary>
        ''' Individual-scoped FoodInstrument list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetActiveFoodInstrumentsByIndividualID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetActiveFoodInstrumentsByIndividualIDResponse")>  _
        Function GetActiveFoodInstrumentsByIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' Takes a FoodInstrumentID and returns one FoodInstrumentVoid, which may be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentVoid", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentVoidResponse")>  _
        Function GetFoodInstrumentVoid(ByVal FoodInstrumentID As Integer) As Crossroads.Model.FoodInstrumentVoid
        
        ''' <summary>
        ''' Returns one Product for a subcategory ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetProductByFoodSubCategoryID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetProductByFoodSubCategoryIDResponse")>  _
        Function GetProductByFoodSubCategoryID(ByVal FoodSubCategoryID As Integer) As Crossroads.Model.Product
        
        ''' <summary>
        ''' familyId then an Integer fiCreationStatusId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentsbyFamilyIDandFICreationStatus", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentsbyFamilyIDandFICreationStatusResponse")>  _
        Function GetFoodInstrumentsbyFamilyIDandFICreationStatus(ByVal familyId As Integer, ByVal fiCreationStatusId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' A list goes in but a single Integer comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateMedicalDocumentationDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateMedicalDocumentationDetailsResponse")>  _
        Function AddOrUpdateMedicalDocumentationDetails(ByVal MedicalDocumentationDetailList As System.Collections.Generic.List(Of Crossroads.Model.MedicalDocumentationDetail)) As Integer
        
        ''' <summary>
        ''' Saves one FormulaOrder and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFormulaorder", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFormulaorderResponse")>  _
        Function AddOrUpdateFormulaorder(ByVal FormulaOrder As Crossroads.Model.FormulaOrder) As Integer
        
        ''' <summary>
        ''' Three required Integer scope IDs. Unlike GetIssuedFormulaFromInventoryOrWarehouse, none
        ''' of them is Nullable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFundsUsed", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFundsUsedResponse")>  _
        Function GetFarmersMarketFundsUsed(ByVal ClinicID As Integer, ByVal LocalAgencyID As Integer, ByVal StateAgencyID As Integer) As Decimal
        
        ''' <summary>
        ''' Deletes by a list of prescription IDs. DeleteFoodPrescriptionDetails takes one ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteFoodPrescriptions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteFoodPrescriptionsResponse")>  _
        Function DeleteFoodPrescriptions(ByVal FoodPrescriptionIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Returns a new RebateContract object instead of updating the argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveOrUpdateRebateContract", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveOrUpdateRebateContractResponse")>  _
        Function SaveOrUpdateRebateContract(ByVal RebateContract As Crossroads.Model.RebateContract) As Crossroads.Model.RebateContract
        
        ''' <summary>
        ''' Three Nullable filters and one required Boolean whose name states its True and False
        ''' meanings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllRebateContracts", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllRebateContractsResponse")>  _
        Function GetAllRebateContracts(ByVal ManufacturerID As System.Nullable(Of Integer), ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date), ByVal TrueForForecastingModelFalseForNormal As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.RebateContract)
        
        ''' <summary>
        ''' Current-month Participation list for one FI ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentParticipationforCurrentMonthbyFoodInstrumentId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentParticipationforCurrentMonthbyFoodInstrumentIdResponse")>  _
        Function GetFoodInstrumentParticipationforCurrentMonthbyFoodInstrumentId(ByVal foodinstrumentId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Participation)
        
        ''' <summary>
        ''' Family-scoped form of the current-month participation read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentParticipationforCurrentMonthbyFamilyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentParticipationforCurrentMonthbyFamilyIdResponse")>  _
        Function GetFoodInstrumentParticipationforCurrentMonthbyFamilyId(ByVal familyId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Participation)
        
        ''' <summary>
        ''' Returns an Integer list from inserted FoodInstrumentParticipation objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/InsertFoodInstrumentParticipations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/InsertFoodInstrumentParticipationsResponse")>  _
        Function InsertFoodInstrumentParticipations(ByVal FoodInstrumentParticipationList As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentParticipation)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Returns an NTERule. The GetNteUpc...Rule operations return NTEFoodCatSubcatUPCRule
        ''' instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteRuleByUpcID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteRuleByUpcIDResponse")>  _
        Function GetNteRuleByUpcID(ByVal upcID As Integer) As Crossroads.Model.NTERule
        
        ''' <summary>
        ''' Argument-less single rule, which may be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteUpcDefaultRule", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteUpcDefaultRuleResponse")>  _
        Function GetNteUpcDefaultRule() As Crossroads.Model.NTEFoodCatSubcatUPCRule
        
        ''' <summary>
        ''' Argument-less list of NTEFoodCatSubcatUPCRule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteUpcCategoryRules", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteUpcCategoryRulesResponse")>  _
        Function GetNteUpcCategoryRules() As System.Collections.Generic.List(Of Crossroads.Model.NTEFoodCatSubcatUPCRule)
        
        ''' <summary>
        ''' Takes a categoryID and returns the same rule type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteUpcSubcategoryRules", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteUpcSubcategoryRulesResponse")>  _
        Function GetNteUpcSubcategoryRules(ByVal categoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NTEFoodCatSubcatUPCRule)
        
        ''' <summary>
        ''' Despite the singular parameter name upcID, it takes a List(Of Integer).
        ''' GetNteRulesByUpcIDs returns a Dictionary instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteUpcRulesByUpcID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteUpcRulesByUpcIDResponse")>  _
        Function GetNteUpcRulesByUpcID(ByVal upcID As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.NTEFoodCatSubcatUPCRule)
        
        ''' <summary>
        ''' Saves one rule and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateNteUpcRule", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateNteUpcRuleResponse")>  _
        Function AddOrUpdateNteUpcRule(ByVal rule As Crossroads.Model.NTEFoodCatSubcatUPCRule) As Integer
        
        ''' <summary>
        ''' Batch form of AddOrUpdateNteUpcRule that returns an Integer list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateNteUpcRules", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateNteUpcRulesResponse")>  _
        Function AddOrUpdateNteUpcRules(ByVal rules As System.Collections.Generic.List(Of Crossroads.Model.NTEFoodCatSubcatUPCRule)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' A Sub that deletes by whole rule object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteNteUpcRule", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteNteUpcRuleResponse")>  _
        Sub DeleteNteUpcRule(ByVal rule As Crossroads.Model.NTEFoodCatSubcatUPCRule)
        
        ''' <summary>
        ''' Batch delete by objects with no result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteNteUpcRules", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteNteUpcRulesResponse")>  _
        Sub DeleteNteUpcRules(ByVal rules As System.Collections.Generic.List(Of Crossroads.Model.NTEFoodCatSubcatUPCRule))
        
        ''' <summary>
        ''' A Sub, so unlike AddOrUpdateNteUpcRules no IDs return. SavePricingTierList takes the
        ''' same list type and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdatePricingTiers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdatePricingTiersResponse")>  _
        Sub AddOrUpdatePricingTiers(ByVal tiers As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategoryPricingTier))
        
        ''' <summary>
        ''' Five arguments, with SpanInDays and CalculatedDate last. Each tuple is an Integer, a
        ''' Decimal and a Boolean, the same types as the exclusion dictionaries' key and value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteUpcSurveyPriceList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteUpcSurveyPriceListResponse")>  _
        Function GetNteUpcSurveyPriceList(ByVal upcID As Integer, ByVal peerGroupID As Integer, ByVal includeExcludedPrices As Boolean, ByVal SpanInDays As Integer, ByVal CalculatedDate As Date) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Decimal, Boolean))
        
        ''' <summary>
        ''' Identical signature to the survey variant, routed to its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteUpcRedemptionPriceList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteUpcRedemptionPriceListResponse")>  _
        Function GetNteUpcRedemptionPriceList(ByVal upcID As Integer, ByVal peerGroupID As Integer, ByVal includeExcludedPrices As Boolean, ByVal SpanInDays As Integer, ByVal CalculatedDate As Date) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Decimal, Boolean))
        
        ''' <summary>
        ''' A Sub taking Integer keys to Boolean values. Dictionary keys are unique, so each key
        ''' carries one status.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SetNteUpcSurveyPriceExclusions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SetNteUpcSurveyPriceExclusionsResponse")>  _
        Sub SetNteUpcSurveyPriceExclusions(ByVal excludedStatus As System.Collections.Generic.Dictionary(Of Integer, Boolean))
        
        ''' <summary>
        ''' Redemption counterpart to SetNteUpcSurveyPriceExclusions, with the same Dictionary
        ''' shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SetNteUpcRedemptionPriceExclusions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SetNteUpcRedemptionPriceExclusionsResponse")>  _
        Sub SetNteUpcRedemptionPriceExclusions(ByVal excludedStatus As System.Collections.Generic.Dictionary(Of Integer, Boolean))
        
        ''' <summary>
        ''' VendorID then MinDate and MaxDate, with a Decimal sum.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetRedemptionAmountByVendorAndDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetRedemptionAmountByVendorAndDateResponse")>  _
        Function GetRedemptionAmountByVendorAndDate(ByVal VendorID As Integer, ByVal MinDate As Date, ByVal MaxDate As Date) As Decimal
        
        ''' <summary>
        ''' List of detail rows for one type ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodinstrumentTypeDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodinstrumentTypeDetailsResponse")>  _
        Function GetFoodinstrumentTypeDetails(ByVal FoodInstrumentTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentTypeDetail)
        
        ''' <summary>
        ''' UPC ID list plus one peerGroupID, returning NTEUPC records.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteUpcForApprovalByUpcIDs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteUpcForApprovalByUpcIDsResponse")>  _
        Function GetNteUpcForApprovalByUpcIDs(ByVal upcIDs As System.Collections.Generic.List(Of Integer), ByVal peerGroupID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NTEUPC)
        
        ''' <summary>
        ''' Dictionary keyed by Integer. A UPC with no rule may simply be absent, so read it with
        ''' TryGetValue.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteRulesByUpcIDs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteRulesByUpcIDsResponse")>  _
        Function GetNteRulesByUpcIDs(ByVal upcIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, Crossroads.Model.NTEFoodCatSubcatUPCRule)
        
        ''' <summary>
        ''' A Sub with a Dictionary of Integer keys to Boolean values plus an effective date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ApproveUpcNtes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ApproveUpcNtesResponse")>  _
        Sub ApproveUpcNtes(ByVal upcIDs As System.Collections.Generic.Dictionary(Of Integer, Boolean), ByVal effectiveDate As Date)
        
        ''' <summary>
        ''' Same as ApproveUpcNtes plus a trailing peerGroupID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ApproveUpcNtesExcept", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ApproveUpcNtesExceptResponse")>  _
        Sub ApproveUpcNtesExcept(ByVal upcIDs As System.Collections.Generic.Dictionary(Of Integer, Boolean), ByVal effectiveDate As Date, ByVal peerGroupID As Integer)
        
        ''' <summary>
        ''' Signature identical to ApproveUpcNtesExcept, so calling the wrong one compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DenyUpcNtesExcept", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DenyUpcNtesExceptResponse")>  _
        Sub DenyUpcNtesExcept(ByVal upcIDs As System.Collections.Generic.Dictionary(Of Integer, Boolean), ByVal effectiveDate As Date, ByVal peerGroupID As Integer)
        
        ''' <summary>
        ''' Saves one NTEUPC and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateNTEUPC", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateNTEUPCResponse")>  _
        Function UpdateNTEUPC(ByVal NteUpc As Crossroads.Model.NTEUPC) As Integer
        
        ''' <summary>
        ''' Saves one NTEFoodInstrumentType and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateNTEFoodInstrumentType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateNTEFoodInstrumentTypeResponse")>  _
        Function UpdateNTEFoodInstrumentType(ByVal NTEFoodInstrumentType As Crossroads.Model.NTEFoodInstrumentType) As Integer
        
        ''' <summary>
        ''' Only ItemType and Percentage are required. The contract does not fix whether Percentage
        ''' is a fraction or a whole percent, so follow the service's reading.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateNTEByPercentage", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateNTEByPercentageResponse")>  _
        Function UpdateNTEByPercentage(ByVal ItemType As Integer, ByVal PeerGroupID As System.Nullable(Of Integer), ByVal Percentage As Decimal, ByVal EffectiveDate As System.Nullable(Of Date), ByVal FoodCategoryID As System.Nullable(Of Integer), ByVal FoodSubcategoryID As System.Nullable(Of Integer)) As Boolean
        
        ''' <summary>
        ''' StartDate/EndDate pair in, Boolean out. CalculatePricingTierNteValues has the same
        ''' shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateNte", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateNteResponse")>  _
        Function CalculateNte(ByVal StartDate As Date, ByVal EndDate As Date) As Boolean
        
        ''' <summary>
        ''' Single Boolean switch in, Boolean out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateUpcNteAmounts", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateUpcNteAmountsResponse")>  _
        Function CalculateUpcNteAmounts(ByVal recalculateAll As Boolean) As Boolean
        
        ''' <summary>
        ''' Type ID, peer group ID, then date, with a Decimal result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentTypeNteAmount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentTypeNteAmountResponse")>  _
        Function GetFoodInstrumentTypeNteAmount(ByVal foodInstrumentTypeID As Integer, ByVal peerGroupID As Integer, ByVal effectiveDate As Date) As Decimal
        
        ''' <summary>
        ''' Same argument triple as GetNteStats, upcID, peerGroupID then effectiveDate, returning
        ''' Decimal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUpcNteAmount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUpcNteAmountResponse")>  _
        Function GetUpcNteAmount(ByVal upcID As Integer, ByVal peerGroupID As Integer, ByVal effectiveDate As Date) As Decimal
        
        ''' <summary>
        ''' Same Dictionary(Of Integer, Decimal) shape and date argument as
        ''' GetAverageFoodPricesByCategory.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAverageFoodInstrumentPrices", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAverageFoodInstrumentPricesResponse")>  _
        Function GetAverageFoodInstrumentPrices(ByVal effectiveDate As Date) As System.Collections.Generic.Dictionary(Of Integer, Decimal)
        
        ''' <summary>
        ''' stateAgencyID then participationMonthID, with an Integer result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateParticipationCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateParticipationCountResponse")>  _
        Function CalculateParticipationCount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Integer
        
        ''' <summary>
        ''' Uses month and year Integers instead of a participation month ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateFullyBreastfedInfantsDuringMonthEndClose", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateFullyBreastfedInfantsDuringMonthEndCloseResponse")>  _
        Function CalculateFullyBreastfedInfantsDuringMonthEndClose(ByVal stateAgencyID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer
        
        ''' <summary>
        ''' Same state, month, year argument order as the breastfed-infants count.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateSixthMonthPostPartumBreastfeedingWomanDuringMonthEndClose", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateSixthMonthPostPartumBreastfeedingWomanDuringMonthEndCloseResponse")>  _
        Function CalculateSixthMonthPostPartumBreastfeedingWomanDuringMonthEndClose(ByVal stateAgencyID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer
        
        ''' <summary>
        ''' One Integer for the whole date range. GetMonthlyParticipationCountByStateAgency splits
        ''' the same range into a dictionary.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationCountByStateAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationCountByStateAgencyResponse")>  _
        Function GetParticipationCountByStateAgency(ByVal stateAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
        
        ''' <summary>
        ''' Date-keyed dictionary over the range, the same shape as the local agency, clinic, county
        ''' and ZIP variants.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthlyParticipationCountByStateAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthlyParticipationCountByStateAgencyResponse")>  _
        Function GetMonthlyParticipationCountByStateAgency(ByVal stateAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As System.Collections.Generic.Dictionary(Of Date, Integer)
        
        ''' <summary>
        ''' State, month, year order, all Integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationCountByStateAgencyAndMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationCountByStateAgencyAndMonthResponse")>  _
        Function GetParticipationCountByStateAgencyAndMonth(ByVal stateAgencyID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer
        
        ''' <summary>
        ''' Takes a participation month ID and a classification ID list, and returns one Integer for
        ''' the whole list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationCountByStateMonthFoodClassifications", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationCountByStateMonthFoodClassificationsResponse")>  _
        Function GetParticipationCountByStateMonthFoodClassifications(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer, ByVal foodClassificationIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Single classification ID with a Decimal result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAverageFoodCostByStateMonthFoodClassification", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAverageFoodCostByStateMonthFoodClassificationResponse")>  _
        Function GetAverageFoodCostByStateMonthFoodClassification(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer, ByVal foodClassificationID As Integer) As Decimal
        
        ''' <summary>
        ''' localAgencyID, month, year, all Integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationCountByLocalAgencyAndMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationCountByLocalAgencyAndMonthResponse")>  _
        Function GetParticipationCountByLocalAgencyAndMonth(ByVal localAgencyID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer
        
        ''' <summary>
        ''' Signature identical to GetParticipationCountByClinicAndMonth. Only the Action separates
        ''' them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateParticipationCountByClinicAndMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculateParticipationCountByClinicAndMonthResponse")>  _
        Function CalculateParticipationCountByClinicAndMonth(ByVal clinicID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer
        
        ''' <summary>
        ''' Same three Integer arguments as CalculateParticipationCountByClinicAndMonth.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationCountByClinicAndMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationCountByClinicAndMonthResponse")>  _
        Function GetParticipationCountByClinicAndMonth(ByVal clinicID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer
        
        ''' <summary>
        ''' Dictionary of Integer keys to Integer values for a date range, with no scope argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetLocalAgenciesAverageParticipationCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetLocalAgenciesAverageParticipationCountResponse")>  _
        Function GetLocalAgenciesAverageParticipationCount(ByVal FromDate As Date, ByVal ToDate As Date) As System.Collections.Generic.Dictionary(Of Integer, Integer)
        
        ''' <summary>
        ''' An average returned as an Integer, so any fraction is settled by the service before it
        ''' returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetLocalAgencyAverageParticipationCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetLocalAgencyAverageParticipationCountResponse")>  _
        Function GetLocalAgencyAverageParticipationCount(ByVal LocalAgencyID As Integer, ByVal FromDate As Date, ByVal ToDate As Date) As Integer
        
        ''' <summary>
        ''' ClosedMonths variant with the same arguments and Integer result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetLocalAgencyAverageParticipationCountClosedMonths", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetLocalAgencyAverageParticipationCountClosedMonthsResponse")>  _
        Function GetLocalAgencyAverageParticipationCountClosedMonths(ByVal LocalAgencyID As Integer, ByVal FromDate As Date, ByVal ToDate As Date) As Integer
        
        ''' <summary>
        ''' Inserts a WicCategory argument between the agency ID and the date range.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetLocalAgencyAverageParticipationCountClosedMonthsByCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetLocalAgencyAverageParticipationCountClosedMonthsByCategoryResponse")>  _
        Function GetLocalAgencyAverageParticipationCountClosedMonthsByCategory(ByVal localAgencyID As Integer, ByVal wicCategory As Crossroads.Model.WicCategory, ByVal fromDate As Date, ByVal toDate As Date) As Integer
        
        ''' <summary>
        ''' Local agency ID plus a date range, returning an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetLocalAgencyMaxParticipation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetLocalAgencyMaxParticipationResponse")>  _
        Function GetLocalAgencyMaxParticipation(ByVal localAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
        
        ''' <summary>
        ''' ClosedMonths counterpart with an identical signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetLocalAgencyMaxParticipationClosedMonths", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetLocalAgencyMaxParticipationClosedMonthsResponse")>  _
        Function GetLocalAgencyMaxParticipationClosedMonths(ByVal localAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
        
        ''' <summary>
        ''' Despite StateAgency in its name, the only ID it takes is localAgencyID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetStateAgencyMaxParticipationCountByLocalAgencyClosedMonths", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetStateAgencyMaxParticipationCountByLocalAgencyClosedMonthsResponse")>  _
        Function GetStateAgencyMaxParticipationCountByLocalAgencyClosedMonths(ByVal localAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
        
        ''' <summary>
        ''' Clinic average as an Integer, so any fraction is settled by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetClinicAverageParticipationCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetClinicAverageParticipationCountResponse")>  _
        Function GetClinicAverageParticipationCount(ByVal clinicID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
        
        ''' <summary>
        ''' ClosedMonths variant of the clinic average.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetClinicAverageParticipationCountClosedMonths", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetClinicAverageParticipationCountClosedMonthsResponse")>  _
        Function GetClinicAverageParticipationCountClosedMonths(ByVal clinicID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
        
        ''' <summary>
        ''' clinicID, fromDate, toDate, returning an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetClinicMaxParticipationCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetClinicMaxParticipationCountResponse")>  _
        Function GetClinicMaxParticipationCount(ByVal clinicID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
        
        ''' <summary>
        ''' ClosedMonths counterpart of GetClinicMaxParticipationCount.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetClinicMaxParticipationCountClosedMonths", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetClinicMaxParticipationCountClosedMonthsResponse")>  _
        Function GetClinicMaxParticipationCountClosedMonths(ByVal clinicID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
        
        ''' <summary>
        ''' ContractId is a String here. GetRebateContractbyId takes an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentRebateContractFByFormulaSupplierID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentRebateContractFByFormulaSupplierIDResponse")>  _
        Function GetCurrentRebateContractFByFormulaSupplierID(ByVal FormulaSupplierID As Integer, ByVal ContractId As String) As Crossroads.Model.RebateContract
        
        ''' <summary>
        ''' Same two keys as the Current lookup plus an AsOfDate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetRebateContractThatWasEffective", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetRebateContractThatWasEffectiveResponse")>  _
        Function GetRebateContractThatWasEffective(ByVal FormulaSupplierID As Integer, ByVal ContractId As String, ByVal AsOfDate As Date) As Crossroads.Model.RebateContract
        
        ''' <summary>
        ''' String in, Boolean out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CheckNTERuleName", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CheckNTERuleNameResponse")>  _
        Function CheckNTERuleName(ByVal NTERuleName As String) As Boolean
        
        ''' <summary>
        ''' Family-scoped FoodInstrument list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentsbyFamilyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentsbyFamilyIDResponse")>  _
        Function GetFoodInstrumentsbyFamilyID(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' Deletes by participation ID list and returns one Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteParticipations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteParticipationsResponse")>  _
        Function DeleteParticipations(ByVal ParticipationIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Returns a list. GetFoodClassification adds an AgeCategoryID and returns one
        ''' classification.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodClassifications", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodClassificationsResponse")>  _
        Function GetFoodClassifications(ByVal WicCategoryID As Integer, ByVal FormulaGivenAmountID As Integer, ByVal IsMotherOfMultiples As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FoodClassification)
        
        ''' <summary>
        ''' FamilyID plus an EffectiveDate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFamilyFormulaAmountSummaries", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFamilyFormulaAmountSummariesResponse")>  _
        Function GetFamilyFormulaAmountSummaries(ByVal FamilyID As Integer, ByVal EffectiveDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FamilyFormulaAmountSummary)
        
        ''' <summary>
        ''' Two Dates, PreviousInvoiceDate first, then InvoiceDate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentsByPaidDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentsByPaidDateResponse")>  _
        Function GetFoodInstrumentsByPaidDate(ByVal PreviousInvoiceDate As Date, ByVal InvoiceDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' The same ABISearchFilter type is both the argument and each result row.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAutomatedBenefitQualifiedSearch", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAutomatedBenefitQualifiedSearchResponse")>  _
        Function GetAutomatedBenefitQualifiedSearch(ByVal filter As Crossroads.Model.ABISearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.ABISearchFilter)
        
        ''' <summary>
        ''' Count partner sharing ABISearchFilter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetSearchABIQualifiedParticipantsCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetSearchABIQualifiedParticipantsCountResponse")>  _
        Function GetSearchABIQualifiedParticipantsCount(ByVal filter As Crossroads.Model.ABISearchFilter) As Integer
        
        ''' <summary>
        ''' Four Integers in month, year, month, year order, so a swapped pair compiles silently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationMonthsInRange", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationMonthsInRangeResponse")>  _
        Function GetParticipationMonthsInRange(ByVal fromMonth As Integer, ByVal fromYear As Integer, ByVal toMonth As Integer, ByVal toYear As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ParticipationMonth)
        
        ''' <summary>
        ''' Single year Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthlyTotalsbyYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMonthlyTotalsbyYearResponse")>  _
        Function GetMonthlyTotalsbyYear(ByVal year As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose)
        
        ''' <summary>
        ''' Date-keyed Dictionary of MonthEndClose, unordered, so sort the keys for sequence.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllMonthlyTotalsByMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllMonthlyTotalsByMonthResponse")>  _
        Function GetAllMonthlyTotalsByMonth(ByVal stateAgencyID As Integer) As System.Collections.Generic.Dictionary(Of Date, Crossroads.Model.MonthEndClose)
        
        ''' <summary>
        ''' Single ParticipationMonth by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationMonthByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationMonthByIDResponse")>  _
        Function GetParticipationMonthByID(ByVal ParticipationMonthID As Integer) As Crossroads.Model.ParticipationMonth
        
        ''' <summary>
        ''' Single transaction detail by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTRedemptionTransactionDetail", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTRedemptionTransactionDetailResponse")>  _
        Function GetEBTRedemptionTransactionDetail(ByVal EBTRedemptionTransactionDetailID As Integer) As Crossroads.Model.EBTRedemptionTransactionDetail
        
        ''' <summary>
        ''' Returns a new object of the argument's type instead of updating it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveorUpdateEBTBenefitReconciliationException", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveorUpdateEBTBenefitReconciliationExceptionResponse")>  _
        Function SaveorUpdateEBTBenefitReconciliationException(ByVal eBTBenefitReconciliationException As Crossroads.Model.EBTBenefitReconciliationException) As Crossroads.Model.EBTBenefitReconciliationException
        
        ''' <summary>
        ''' Argument-less list of NTERule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllNteRules", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllNteRulesResponse")>  _
        Function GetAllNteRules() As System.Collections.Generic.List(Of Crossroads.Model.NTERule)
        
        ''' <summary>
        ''' FamilyID, FamilyWICId string, then LanguageID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTShoppingList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetEBTShoppingListResponse")>  _
        Function GetEBTShoppingList(ByVal FamilyID As Integer, ByVal FamilyWICId As String, ByVal LanguageID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ShoppingListItem)
        
        ''' <summary>
        ''' Single NTERule by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteRule", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteRuleResponse")>  _
        Function GetNteRule(ByVal ID As Integer) As Crossroads.Model.NTERule
        
        ''' <summary>
        ''' Saves one NTERule and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateNteRule", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateNteRuleResponse")>  _
        Function AddOrUpdateNteRule(ByVal rule As Crossroads.Model.NTERule) As Integer
        
        ''' <summary>
        ''' IsAutoBenefit defaults to False only for VB callers. The message always carries the
        ''' flag. Returns one FoodIssuanceReturnObject list for the batch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/Issuance", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IssuanceResponse")>  _
        Function Issuance(ByVal ServerID As Integer, ByVal FoodIssuanceParameter As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceParameter), Optional ByVal IsAutoBenefit As Boolean = False) As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceReturnObject)
        
        ''' <summary>
        ''' Same ServerID and parameter list as Issuance, with no IsAutoBenefit flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReplacementIssuance", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/ReplacementIssuanceResponse")>  _
        Function ReplacementIssuance(ByVal ServerID As Integer, ByVal FoodIssuanceParameter As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceParameter)) As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceReturnObject)
        
        ''' <summary>
        ''' Season-keyed list of redemption periods.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketRedemptionPeriodsBySeasonID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketRedemptionPeriodsBySeasonIDResponse")>  _
        Function GetFarmersMarketRedemptionPeriodsBySeasonID(ByVal SeasonID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketRedemptionPeriod)
        
        ''' <summary>
        ''' Argument-less full list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFarmersMarketFoodInstruments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFarmersMarketFoodInstrumentsResponse")>  _
        Function GetAllFarmersMarketFoodInstruments() As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument)
        
        ''' <summary>
        ''' Integer familyID. The EBT family lookup takes a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentsByFamily", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentsByFamilyResponse")>  _
        Function GetFarmersMarketFoodInstrumentsByFamily(ByVal familyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument)
        
        ''' <summary>
        ''' Integer individualID, unlike the String in the EBT variant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentsByIndividualID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentsByIndividualIDResponse")>  _
        Function GetFarmersMarketFoodInstrumentsByIndividualID(ByVal individualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument)
        
        ''' <summary>
        ''' Integer serial number returning one FarmersMarketFoodInstrument. The EBT variant takes a
        ''' Decimal and returns a list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentBySerialNumber", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentBySerialNumberResponse")>  _
        Function GetFarmersMarketFoodInstrumentBySerialNumber(ByVal serialNumber As Integer) As Crossroads.Model.FarmersMarketFoodInstrument
        
        ''' <summary>
        ''' Single farmers-market FI by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrument", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketFoodInstrumentResponse")>  _
        Function GetFarmersMarketFoodInstrument(ByVal FarmersMarketFoodInstrumentID As Integer) As Crossroads.Model.FarmersMarketFoodInstrument
        
        ''' <summary>
        ''' familyID then redemptionPeriodID, with a Decimal result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketRedemptionPeriodIssuanceAmountByFamily", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketRedemptionPeriodIssuanceAmountByFamilyResponse")>  _
        Function GetFarmersMarketRedemptionPeriodIssuanceAmountByFamily(ByVal familyID As Integer, ByVal redemptionPeriodID As Integer) As Decimal
        
        ''' <summary>
        ''' Saves a FarmersMarketSeason and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateSeason", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateSeasonResponse")>  _
        Function AddOrUpdateSeason(ByVal Season As Crossroads.Model.FarmersMarketSeason) As Integer
        
        ''' <summary>
        ''' Saves state eligibility and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateStateEligibility", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateStateEligibilityResponse")>  _
        Function AddOrUpdateStateEligibility(ByVal StateEligibility As Crossroads.Model.FarmersMarketStateEligibility) As Integer
        
        ''' <summary>
        ''' Saves a ProrationType and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateProrationType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateProrationTypeResponse")>  _
        Function AddOrUpdateProrationType(ByVal ProrationTypeObj As Crossroads.Model.ProrationType) As Integer
        
        ''' <summary>
        ''' Argument-less list of category eligibilities.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFarmersMarketCategoriesEligibility", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFarmersMarketCategoriesEligibilityResponse")>  _
        Function GetAllFarmersMarketCategoriesEligibility() As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketCategoryEligibility)
        
        ''' <summary>
        ''' Keyed by StateEligibilityID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketCategoryEligibilities", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketCategoryEligibilitiesResponse")>  _
        Function GetFarmersMarketCategoryEligibilities(ByVal StateEligibilityID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketCategoryEligibility)
        
        ''' <summary>
        ''' Same key as GetFarmersMarketCategoryEligibilities, returning location eligibilities.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketLocationEligibilities", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketLocationEligibilitiesResponse")>  _
        Function GetFarmersMarketLocationEligibilities(ByVal StateEligibilityID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketLocationEligibility)
        
        ''' <summary>
        ''' Two String terms, category then subcategory, are easy to swap.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SearchFoodByName", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SearchFoodByNameResponse")>  _
        Function SearchFoodByName(ByVal categoryitem As String, ByVal subcategoryitem As String) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory)
        
        ''' <summary>
        ''' Season ID in, Integer out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketStateEligibilityID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketStateEligibilityIDResponse")>  _
        Function GetFarmersMarketStateEligibilityID(ByVal SeasonID As Integer) As Integer
        
        ''' <summary>
        ''' Argument-less full list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFarmersMarketRedemptionPeriods", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFarmersMarketRedemptionPeriodsResponse")>  _
        Function GetAllFarmersMarketRedemptionPeriods() As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketRedemptionPeriod)
        
        ''' <summary>
        ''' Saves one authorization and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveFoodSubcategoryAuthorization", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveFoodSubcategoryAuthorizationResponse")>  _
        Function SaveFoodSubcategoryAuthorization(ByVal Auth As Crossroads.Model.FoodSubcategoryAuthorization) As Integer
        
        ''' <summary>
        ''' Deletes by Integer AuthID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteFoodSubcategoryAuthorization", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteFoodSubcategoryAuthorizationResponse")>  _
        Function DeleteFoodSubcategoryAuthorization(ByVal AuthID As Integer) As Boolean
        
        ''' <summary>
        ''' Category-keyed authorization list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetSubcatAuthorizations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetSubcatAuthorizationsResponse")>  _
        Function GetSubcatAuthorizations(ByVal FoodCategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategoryAuthorization)
        
        ''' <summary>
        ''' Plain Date result, which cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetSubcatAuthorizationsLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetSubcatAuthorizationsLatestUpdateResponse")>  _
        Function GetSubcatAuthorizationsLatestUpdate(ByVal FoodCategoryID As Integer) As Date
        
        ''' <summary>
        ''' Three Nullable IDs and a String, any of which may be sent empty.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketEBANumber", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketEBANumberResponse")>  _
        Function GetFarmersMarketEBANumber(ByVal ID As System.Nullable(Of Integer), ByVal FamilyID As System.Nullable(Of Integer), ByVal IndividualID As System.Nullable(Of Integer), ByVal FMNPAccountNumber As String) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketEBANumber)
        
        ''' <summary>
        ''' Saves one EBA number record and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveFarmersMarketEBANumber", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveFarmersMarketEBANumberResponse")>  _
        Function SaveFarmersMarketEBANumber(ByVal fmebaNumber As Crossroads.Model.FarmersMarketEBANumber) As Boolean
        
        ''' <summary>
        ''' IndividualID comes before FamilyID here. The by-FoodInstrumentID lookup reverses that
        ''' order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketEBTRedemptionTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketEBTRedemptionTransactionResponse")>  _
        Function GetFarmersMarketEBTRedemptionTransaction(ByVal IndividualID As Integer, ByVal FamilyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketEBTRedemptionTransaction)
        
        ''' <summary>
        ''' Single EBAID in, list out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketEBTRedemptionTransactionByEBAID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketEBTRedemptionTransactionByEBAIDResponse")>  _
        Function GetFarmersMarketEBTRedemptionTransactionByEBAID(ByVal EBAID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketEBTRedemptionTransaction)
        
        ''' <summary>
        ''' Integer serial number, unlike the Decimal serial numbers elsewhere.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketEBTRedemptionTransactionBySerialNumber", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketEBTRedemptionTransactionBySerialNumberResponse")>  _
        Function GetFarmersMarketEBTRedemptionTransactionBySerialNumber(ByVal SerialNumber As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketEBTRedemptionTransaction)
        
        ''' <summary>
        ''' FoodInstrumentID, then FamilyID, then IndividualID, the reverse of the family/individual
        ''' order in GetFarmersMarketEBTRedemptionTransaction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketEBTRedemptionTransactionByFoodInstrumentID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketEBTRedemptionTransactionByFoodInstrumentIDResponse")>  _
        Function GetFarmersMarketEBTRedemptionTransactionByFoodInstrumentID(ByVal FoodInstrumentID As Integer, ByVal FamilyID As Integer, ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketEBTRedemptionTransaction)
        
        ''' <summary>
        ''' Single transaction with a Boolean result. The list form returns Tuple(Of Boolean,
        ''' String).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveFarmersMarketEBTRedemptionTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveFarmersMarketEBTRedemptionTransactionResponse")>  _
        Function SaveFarmersMarketEBTRedemptionTransaction(ByVal transaction As Crossroads.Model.FarmersMarketEBTRedemptionTransaction) As Boolean
        
        ''' <summary>
        ''' Single season by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketSeason", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFarmersMarketSeasonResponse")>  _
        Function GetFarmersMarketSeason(ByVal SeasonID As Integer) As Crossroads.Model.FarmersMarketSeason
        
        ''' <summary>
        ''' Argument-less list of FarmersMarketSeason.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFarmersMarketSeasons", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFarmersMarketSeasonsResponse")>  _
        Function GetAllFarmersMarketSeasons() As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketSeason)
        
        ''' <summary>
        ''' Same signature and result type as GetFoodSubcategories.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SearchFoodSubcategoryDescription", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SearchFoodSubcategoryDescriptionResponse")>  _
        Function SearchFoodSubcategoryDescription(ByVal FoodCategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory)
        
        ''' <summary>
        ''' Same signature and result as GetFoodPurchaseSizes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetPurchaseSize", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetPurchaseSizeResponse")>  _
        Function GetPurchaseSize(ByVal FoodSubcategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodPurchaseSize)
        
        ''' <summary>
        ''' A list plus the FoodSubcategoryID, with an Integer result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateFoodPurchaseSize", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateFoodPurchaseSizeResponse")>  _
        Function UpdateFoodPurchaseSize(ByVal FoodPurchaseSizeDetails As System.Collections.Generic.List(Of Crossroads.Model.FoodPurchaseSize), ByVal FoodSubcategoryID As Integer) As Integer
        
        ''' <summary>
        ''' One object plus a FoodSubcategoryID passed separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddFoodPurchaseSize", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddFoodPurchaseSizeResponse")>  _
        Function AddFoodPurchaseSize(ByVal FoodPurchaseSizeObj As Crossroads.Model.FoodPurchaseSize, ByVal FoodSubcategoryID As Integer) As Integer
        
        ''' <summary>
        ''' Delete that returns an Integer, not a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteFoodPurchaseSize", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteFoodPurchaseSizeResponse")>  _
        Function DeleteFoodPurchaseSize(ByVal FoodPurchaseSizeObj As Crossroads.Model.FoodPurchaseSize) As Integer
        
        ''' <summary>
        ''' Saves one FoodClassification and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodClassification", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodClassificationResponse")>  _
        Function AddOrUpdateFoodClassification(ByVal FoodClassificationObj As Crossroads.Model.FoodClassification) As Integer
        
        ''' <summary>
        ''' Four arguments including AgeCategoryID, returning one classification that may be
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodClassification", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodClassificationResponse")>  _
        Function GetFoodClassification(ByVal WicCategoryID As Integer, ByVal AgeCategoryID As Integer, ByVal FormulaGivenAmountID As Integer, ByVal IsMotherOfMultiples As Boolean) As Crossroads.Model.FoodClassification
        
        ''' <summary>
        ''' Single classification by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodClassificationByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodClassificationByIDResponse")>  _
        Function GetFoodClassificationByID(ByVal ID As Integer) As Crossroads.Model.FoodClassification
        
        ''' <summary>
        ''' Integer result, so whole ounces only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMaxFormulaAmountInOuncesByAgeCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMaxFormulaAmountInOuncesByAgeCategoryResponse")>  _
        Function GetMaxFormulaAmountInOuncesByAgeCategory(ByVal FoodAgeCategoryID As Integer) As Integer
        
        ''' <summary>
        ''' Classification-keyed Food list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodByFoodClassification", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodByFoodClassificationResponse")>  _
        Function GetFoodByFoodClassification(ByVal FoodClassificationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Food)
        
        ''' <summary>
        ''' Saves one FoodCategory and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodCategoryResponse")>  _
        Function AddOrUpdateFoodCategory(ByVal FoodCategoryObj As Crossroads.Model.FoodCategory) As Integer
        
        ''' <summary>
        ''' The classification and subcategory IDs go as separate Integer arguments after the Food.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFood", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodResponse")>  _
        Function AddOrUpdateFood(ByVal FoodObj As Crossroads.Model.Food, ByVal FoodClassificationID As Integer, ByVal FoodSubcategoryID As Integer) As Integer
        
        ''' <summary>
        ''' Same shape as GetFoodByFoodSubcategory.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFood", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodResponse")>  _
        Function GetFood(ByVal SubcategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Food)
        
        ''' <summary>
        ''' Individual-keyed FoodPrescription list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodPrescription", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodPrescriptionResponse")>  _
        Function GetFoodPrescription(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescription)
        
        ''' <summary>
        ''' Prescription and its detail list in one call, answered by a save result object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveFoodPrescription", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveFoodPrescriptionResponse")>  _
        Function SaveFoodPrescription(ByVal FoodPrescription As Crossroads.Model.FoodPrescription, ByVal FoodPrescriptionDetails As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescriptionDetail)) As Crossroads.Model.FoodPrescriptionSaveResultObject
        
        ''' <summary>
        ''' Takes a single detail despite the plural name, and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodPrescriptionDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodPrescriptionDetailsResponse")>  _
        Function AddOrUpdateFoodPrescriptionDetails(ByVal FoodPrescriptionDetailsObj As Crossroads.Model.FoodPrescriptionDetail) As Integer
        
        ''' <summary>
        ''' Batch update of Food objects with one Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateFoodDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateFoodDetailsResponse")>  _
        Function UpdateFoodDetails(ByVal FoodDetails As System.Collections.Generic.List(Of Crossroads.Model.Food)) As Boolean
        
        ''' <summary>
        ''' Subcategory plus its FoodCategoryID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodSubcategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateFoodSubcategoryResponse")>  _
        Function AddOrUpdateFoodSubcategory(ByVal FoodSubcategoryObj As Crossroads.Model.FoodSubcategory, ByVal FoodCategoryID As Integer) As Integer
        
        ''' <summary>
        ''' Single category by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodCategoryResponse")>  _
        Function GetFoodCategory(ByVal FoodCategoryID As Integer) As Crossroads.Model.FoodCategory
        
        ''' <summary>
        ''' Argument-less full category list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFoodCategories", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFoodCategoriesResponse")>  _
        Function GetAllFoodCategories() As System.Collections.Generic.List(Of Crossroads.Model.FoodCategory)
        
        ''' <summary>
        ''' Argument-less Date, the top of a chain: the subcategory variant takes a category ID and
        ''' the food variant a subcategory ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodCategoriesLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodCategoriesLatestUpdateResponse")>  _
        Function GetFoodCategoriesLatestUpdate() As Date
        
        ''' <summary>
        ''' Category-keyed Date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodSubcategoriesLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodSubcategoriesLatestUpdateResponse")>  _
        Function GetFoodSubcategoriesLatestUpdate(ByVal FoodCategoryID As Integer) As Date
        
        ''' <summary>
        ''' Subcategory-keyed Date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodLatestUpdateResponse")>  _
        Function GetFoodLatestUpdate(ByVal FoodSubcategoryID As Integer) As Date
        
        ''' <summary>
        ''' Single subcategory by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodSubcategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodSubcategoryResponse")>  _
        Function GetFoodSubcategory(ByVal FoodSubcategoryID As Integer) As Crossroads.Model.FoodSubcategory
        
        ''' <summary>
        ''' Category-keyed subcategory list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodSubcategories", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodSubcategoriesResponse")>  _
        Function GetFoodSubcategories(ByVal FoodCategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory)
        
        ''' <summary>
        ''' Single Manufacturer by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodManufacturer", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodManufacturerResponse")>  _
        Function GetFoodManufacturer(ByVal ManufacturerID As Integer) As Crossroads.Model.Manufacturer
        
        ''' <summary>
        ''' Subcategory-keyed list of RebateContractSubcatData.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SearchRebateContractsForSubcategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SearchRebateContractsForSubcategoryResponse")>  _
        Function SearchRebateContractsForSubcategory(ByVal FoodSubcategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.RebateContractSubcatData)
        
        ''' <summary>
        ''' Argument-less list of Manufacturer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFoodManufacturers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFoodManufacturersResponse")>  _
        Function GetAllFoodManufacturers() As System.Collections.Generic.List(Of Crossroads.Model.Manufacturer)
        
        ''' <summary>
        ''' Single pricing tier by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetPricingTierByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetPricingTierByIDResponse")>  _
        Function GetPricingTierByID(ByVal PricingTierID As Integer) As Crossroads.Model.FoodSubcategoryPricingTier
        
        ''' <summary>
        ''' Deletes by whole object and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeletePricingTier", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeletePricingTierResponse")>  _
        Function DeletePricingTier(ByVal PricingTier As Crossroads.Model.FoodSubcategoryPricingTier) As Boolean
        
        ''' <summary>
        ''' Same list type as AddOrUpdatePricingTiers, but returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SavePricingTierList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SavePricingTierListResponse")>  _
        Function SavePricingTierList(ByVal PricingTierList As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategoryPricingTier)) As Boolean
        
        ''' <summary>
        ''' Subcategory-keyed tier list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetPricingTiersBySubcatID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetPricingTiersBySubcatIDResponse")>  _
        Function GetPricingTiersBySubcatID(ByVal FoodSubcategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategoryPricingTier)
        
        ''' <summary>
        ''' IncludeDefaults defaults to True only for VB callers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllPricingTiers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllPricingTiersResponse")>  _
        Function GetAllPricingTiers(Optional ByVal IncludeDefaults As Boolean = True) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategoryPricingTier)
        
        ''' <summary>
        ''' Argument-less list of NTEResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUnprocessedNteResults", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUnprocessedNteResultsResponse")>  _
        Function GetUnprocessedNteResults() As System.Collections.Generic.List(Of Crossroads.Model.NTEResult)
        
        ''' <summary>
        ''' Optional EffectiveDate is Nothing, which for a Date is its minimum value, not null, so
        ''' the service always receives a real date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveNteResults", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveNteResultsResponse")>  _
        Sub SaveNteResults(ByVal NteResultList As System.Collections.Generic.List(Of Crossroads.Model.NTEResult), Optional ByVal EffectiveDate As Date = Nothing)
        
        ''' <summary>
        ''' A Sub by Integer CycleID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteNteCycle", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteNteCycleResponse")>  _
        Sub DeleteNteCycle(ByVal CycleID As Integer)
        
        ''' <summary>
        ''' ProcessedOnly defaults to True for VB callers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNTEPrices", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNTEPricesResponse")>  _
        Function GetNTEPrices(ByVal EffectiveDate As Date, Optional ByVal ProcessedOnly As Boolean = True) As System.Collections.Generic.List(Of Crossroads.Model.NTEPrices)
        
        ''' <summary>
        ''' UPC ID list, a peer group and a date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNtePricesByUpcIDs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNtePricesByUpcIDsResponse")>  _
        Function GetNtePricesByUpcIDs(ByVal UpcIDs As System.Collections.Generic.List(Of Integer), ByVal PeerGroupID As Integer, ByVal EffectiveDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.NTEPrices)
        
        ''' <summary>
        ''' Argument-less, the counterpart of GetUnprocessedNteResults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetProcessedNteResults", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetProcessedNteResultsResponse")>  _
        Function GetProcessedNteResults() As System.Collections.Generic.List(Of Crossroads.Model.NTEResult)
        
        ''' <summary>
        ''' Same date-pair shape as CalculateNte.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculatePricingTierNteValues", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/CalculatePricingTierNteValuesResponse")>  _
        Function CalculatePricingTierNteValues(ByVal StartDate As Date, ByVal EndDate As Date) As Boolean
        
        ''' <summary>
        ''' A Sub keyed by the same CycleID as DeleteNteCycle.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/MarkNTECycleAsProcessed", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/MarkNTECycleAsProcessedResponse")>  _
        Sub MarkNTECycleAsProcessed(ByVal CycleID As Integer)
        
        ''' <summary>
        ''' Single NTECycle by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNTECycle", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNTECycleResponse")>  _
        Function GetNTECycle(ByVal CycleID As Integer) As Crossroads.Model.NTECycle
        
        ''' <summary>
        ''' Same argument triple as GetUpcNteAmount.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteStats", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetNteStatsResponse")>  _
        Function GetNteStats(ByVal UpcID As Integer, ByVal PeerGroupID As Integer, ByVal EffectiveDate As Date) As Crossroads.Model.NTEStats
        
        ''' <summary>
        ''' Same shape as GetUPCByID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUpc", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUpcResponse")>  _
        Function GetUpc(ByVal UpcID As Integer) As Crossroads.Model.UPC
        
        ''' <summary>
        ''' UPC-keyed list. GetUpcAuthorization takes the same argument and returns one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUpcAuthorizations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUpcAuthorizationsResponse")>  _
        Function GetUpcAuthorizations(ByVal UpcID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.UpcAuthorization)
        
        ''' <summary>
        ''' Single form of GetUpcAuthorizations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUpcAuthorization", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUpcAuthorizationResponse")>  _
        Function GetUpcAuthorization(ByVal UpcID As Integer) As Crossroads.Model.UpcAuthorization
        
        ''' <summary>
        ''' Filter in and UPC list out, with no paging arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/FindUpcs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/FindUpcsResponse")>  _
        Function FindUpcs(ByVal filter As Crossroads.Model.UpcSearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.UPC)
        
        ''' <summary>
        ''' Count partner sharing UpcSearchFilter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/FindUpcsCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/FindUpcsCountResponse")>  _
        Function FindUpcsCount(ByVal filter As Crossroads.Model.UpcSearchFilter) As Integer
        
        ''' <summary>
        ''' Argument-less full UPC list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllUpcs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllUpcsResponse")>  _
        Function GetAllUpcs() As System.Collections.Generic.List(Of Crossroads.Model.UPC)
        
        ''' <summary>
        ''' Argument-less variant returning the same UPC type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllUpcsWithAuthorization", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllUpcsWithAuthorizationResponse")>  _
        Function GetAllUpcsWithAuthorization() As System.Collections.Generic.List(Of Crossroads.Model.UPC)
        
        ''' <summary>
        ''' Argument-less UPC list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllUpcsNotCashValue", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllUpcsNotCashValueResponse")>  _
        Function GetAllUpcsNotCashValue() As System.Collections.Generic.List(Of Crossroads.Model.UPC)
        
        ''' <summary>
        ''' Subcategory ID plus a PackageTypesOnly flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUpcsBySubcategoryID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUpcsBySubcategoryIDResponse")>  _
        Function GetUpcsBySubcategoryID(ByVal subcategoryID As Integer, ByVal PackageTypesOnly As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.UPC)
        
        ''' <summary>
        ''' String code in, one UPC out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUPCByCode", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUPCByCodeResponse")>  _
        Function GetUPCByCode(ByVal UPCCode As String) As Crossroads.Model.UPC
        
        ''' <summary>
        ''' Integer ID in, one UPC out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUPCByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUPCByIDResponse")>  _
        Function GetUPCByID(ByVal UPCID As Integer) As Crossroads.Model.UPC
        
        ''' <summary>
        ''' String code in, Integer ID out, never Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUPCIDByCode", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUPCIDByCodeResponse")>  _
        Function GetUPCIDByCode(ByVal UPCCode As String) As Integer
        
        ''' <summary>
        ''' String code in, Boolean out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UPCPLUExist", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UPCPLUExistResponse")>  _
        Function UPCPLUExist(ByVal Code As String) As Boolean
        
        ''' <summary>
        ''' An Integer subcategory ID, then two Strings, upc and description.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SearchUpcsInSubcategoryExcludeGeneric", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SearchUpcsInSubcategoryExcludeGenericResponse")>  _
        Function SearchUpcsInSubcategoryExcludeGeneric(ByVal subcategoryID As Integer, ByVal upc As String, ByVal description As String) As System.Collections.Generic.List(Of Crossroads.Model.UPC)
        
        ''' <summary>
        ''' Category-keyed question list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUpcNutritionAssessmentQuestions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUpcNutritionAssessmentQuestionsResponse")>  _
        Function GetUpcNutritionAssessmentQuestions(ByVal FoodCategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.UpcNutritionAssessmentQuestion)
        
        ''' <summary>
        ''' Argument-less full question list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllUpcNutritionAssessmentQuestions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllUpcNutritionAssessmentQuestionsResponse")>  _
        Function GetAllUpcNutritionAssessmentQuestions() As System.Collections.Generic.List(Of Crossroads.Model.UpcNutritionAssessmentQuestion)
        
        ''' <summary>
        ''' UPC-keyed answer list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUpcNutritionAssessmentAnswers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUpcNutritionAssessmentAnswersResponse")>  _
        Function GetUpcNutritionAssessmentAnswers(ByVal UpcID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.UpcNutritionAssessmentAnswer)
        
        ''' <summary>
        ''' UPC-keyed price list. GetLatestUpcWholesalePrice returns one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUpcWholesalePrices", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetUpcWholesalePricesResponse")>  _
        Function GetUpcWholesalePrices(ByVal UpcID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.UpcWholesalePrice)
        
        ''' <summary>
        ''' Single price that may be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetLatestUpcWholesalePrice", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetLatestUpcWholesalePriceResponse")>  _
        Function GetLatestUpcWholesalePrice(ByVal UpcID As Integer) As Crossroads.Model.UpcWholesalePrice
        
        ''' <summary>
        ''' Returns a Boolean plus eight ByRef values. The five Nullable(Of Decimal) ones may come
        ''' back as Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetPriceSurveyData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetPriceSurveyDataResponse")>  _
        Function GetPriceSurveyData(ByVal UpcID As Integer, ByRef NumPriceSurveysSubmitted As Integer, ByRef NumPriceSurveysContainingUpcPrice As Integer, ByRef StatewideAvgUpcPrice As System.Nullable(Of Decimal), ByRef StatewideAvgPerUnitUpcPrice As System.Nullable(Of Decimal), ByRef StatewideAvgPerUnitAllOtherItemsInCategory As System.Nullable(Of Decimal), ByRef StatewideAvgPerUnitAllOtherItemsInSubcategory As System.Nullable(Of Decimal), ByRef WholesalePrice As System.Nullable(Of Decimal), ByRef NumberOfPriceSurveysWithUPC As Integer) As Boolean
        
        ''' <summary>
        ''' Saves one UPC and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateUpc", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateUpcResponse")>  _
        Function AddOrUpdateUpc(ByVal UpcObj As Crossroads.Model.UPC) As Integer
        
        ''' <summary>
        ''' Question plus FoodCategoryID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateUpcNutritionAssessmentQuestion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateUpcNutritionAssessmentQuestionResponse")>  _
        Function AddOrUpdateUpcNutritionAssessmentQuestion(ByVal AssessmentQuestion As Crossroads.Model.UpcNutritionAssessmentQuestion, ByVal FoodCategoryID As Integer) As Integer
        
        ''' <summary>
        ''' Two independent lists. Nothing in the contract ties their lengths together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateUpcNutritionAssessmentQuestions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateUpcNutritionAssessmentQuestionsResponse")>  _
        Function AddOrUpdateUpcNutritionAssessmentQuestions(ByVal AssessmentQuestions As System.Collections.Generic.List(Of Crossroads.Model.UpcNutritionAssessmentQuestion), ByVal FoodCategoryIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Answer plus UpcID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateUpcNutritionAssessmentAnswer", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateUpcNutritionAssessmentAnswerResponse")>  _
        Function AddOrUpdateUpcNutritionAssessmentAnswer(ByVal AssessmentAnswer As Crossroads.Model.UpcNutritionAssessmentAnswer, ByVal UpcID As Integer) As Integer
        
        ''' <summary>
        ''' Answers and UPC IDs as two separate lists with no length link.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateUpcNutritionAssessmentAnswers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateUpcNutritionAssessmentAnswersResponse")>  _
        Function AddOrUpdateUpcNutritionAssessmentAnswers(ByVal AssessmentAnswers As System.Collections.Generic.List(Of Crossroads.Model.UpcNutritionAssessmentAnswer), ByVal UpcIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Price plus UpcID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateUpcWholesalePrice", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateUpcWholesalePriceResponse")>  _
        Function AddOrUpdateUpcWholesalePrice(ByVal WholesalePrice As Crossroads.Model.UpcWholesalePrice, ByVal UpcID As Integer) As Integer
        
        ''' <summary>
        ''' Authorization plus UpcID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateUpcAuthorization", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateUpcAuthorizationResponse")>  _
        Function AddOrUpdateUpcAuthorization(ByVal Authorization As Crossroads.Model.UpcAuthorization, ByVal UpcID As Integer) As Integer
        
        ''' <summary>
        ''' The category and subcategory lists are ByRef and come back replaced. The UPC and
        ''' authorization lists are ByVal. Returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UploadUpcFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UploadUpcFileResponse")>  _
        Function UploadUpcFile(ByRef FoodCategoryList As System.Collections.Generic.List(Of Crossroads.Model.FoodCategory), ByRef FoodSubcategoryList As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory), ByVal UpcList As System.Collections.Generic.List(Of Crossroads.Model.UPC), ByVal UpcAuthorizationList As System.Collections.Generic.List(Of Crossroads.Model.UpcAuthorization), ByVal OnlyApplyInsert As Boolean) As String
        
        ''' <summary>
        ''' Every argument is ByVal, unlike UploadUpcFile, and it adds two trailing Boolean flags.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UploadUpcFileForD6", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UploadUpcFileForD6Response")>  _
        Function UploadUpcFileForD6(ByVal FoodCategoryList As System.Collections.Generic.List(Of Crossroads.Model.FoodCategory), ByVal FoodSubcategoryList As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory), ByVal UOMList As System.Collections.Generic.List(Of Crossroads.Model.Lookup.UnitOfMeasure), ByVal AuthList As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategoryAuthorization), ByVal OnlyApplyInsert As Boolean, ByVal DoNotUpdateSubcatNames As Boolean) As String
        
        ''' <summary>
        ''' ServerID-prefixed form of GenerateFoodInstrumentForComplianceBuy, returning a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GenerateFoodInstrumentForComplianceBuyByServerID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GenerateFoodInstrumentForComplianceBuyByServerIDResponse")>  _
        Function GenerateFoodInstrumentForComplianceBuyByServerID(ByVal ServerID As Integer, ByVal foodInstruments As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument), ByVal IsEBTEnabled As Boolean) As String
        
        ''' <summary>
        ''' FoodInstrument list plus an IsEBTEnabled flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GenerateFoodInstrumentForComplianceBuy", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GenerateFoodInstrumentForComplianceBuyResponse")>  _
        Function GenerateFoodInstrumentForComplianceBuy(ByVal foodInstruments As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument), ByVal IsEBTEnabled As Boolean) As String
        
        ''' <summary>
        ''' ManualTemplate in, one FoodInstrument out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GenerateFoodInstrumentForEducationalBuy", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GenerateFoodInstrumentForEducationalBuyResponse")>  _
        Function GenerateFoodInstrumentForEducationalBuy(ByVal SelectedStandardFoodPackage As Crossroads.Model.ManualTemplate) As Crossroads.Model.FoodInstrument
        
        ''' <summary>
        ''' ServerID-prefixed form of the educational-buy generator.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GenerateFoodInstrumentForEducationalBuyByServerID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GenerateFoodInstrumentForEducationalBuyByServerIDResponse")>  _
        Function GenerateFoodInstrumentForEducationalBuyByServerID(ByVal ServerID As Integer, ByVal SelectedStandardFoodPackage As Crossroads.Model.ManualTemplate) As Crossroads.Model.FoodInstrument
        
        ''' <summary>
        ''' Start and end serial numbers as Decimals.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetManualFoodInsrumentsSearchResults", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetManualFoodInsrumentsSearchResultsResponse")>  _
        Function GetManualFoodInsrumentsSearchResults(ByVal startingSerialNumber As Decimal, ByVal endingSerialNumber As Decimal) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' Takes a whole FoodInstrument and returns an Integer count.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentDetailsCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentDetailsCountResponse")>  _
        Function GetFoodInstrumentDetailsCount(ByVal foodInstrument As Crossroads.Model.FoodInstrument) As Integer
        
        ''' <summary>
        ''' Creation status passed as a Lookup.FICreationStatus object, not an Integer or an enum.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateManualFoodInstrumentsFICreationStatus", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/UpdateManualFoodInstrumentsFICreationStatusResponse")>  _
        Function UpdateManualFoodInstrumentsFICreationStatus(ByVal startingSerialNumber As Decimal, ByVal endingSerialNumber As Decimal, ByVal FICreationStatus As Crossroads.Model.Lookup.FICreationStatus) As Boolean
        
        ''' <summary>
        ''' All four arguments are required value types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetPendingFoodInstrumentsList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetPendingFoodInstrumentsListResponse")>  _
        Function GetPendingFoodInstrumentsList(ByVal serialNumber As Decimal, ByVal printedDate As Date, ByVal startingSerialNumber As Decimal, ByVal endingSerialNumber As Decimal) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' Same four arguments plus a trailing clinicID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetPendingFoodInstrumentsListWithClinicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetPendingFoodInstrumentsListWithClinicIDResponse")>  _
        Function GetPendingFoodInstrumentsListWithClinicID(ByVal serialNumber As Decimal, ByVal printedDate As Date, ByVal startingSerialNumber As Decimal, ByVal endingSerialNumber As Decimal, ByVal clinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' Batch save with one Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveorUpdateFoodInstrumentsList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveorUpdateFoodInstrumentsListResponse")>  _
        Function SaveorUpdateFoodInstrumentsList(ByVal foodInstrumentsList As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)) As Boolean
        
        ''' <summary>
        ''' ServerID-prefixed batch save.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveorUpdateFoodInstrumentsListByServerID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveorUpdateFoodInstrumentsListByServerIDResponse")>  _
        Function SaveorUpdateFoodInstrumentsListByServerID(ByVal ServerID As Integer, ByVal foodInstrumentsList As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)) As Boolean
        
        ''' <summary>
        ''' Argument-less ManualTemplate list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetStandardFoodPackageTypes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetStandardFoodPackageTypesResponse")>  _
        Function GetStandardFoodPackageTypes() As System.Collections.Generic.List(Of Crossroads.Model.ManualTemplate)
        
        ''' <summary>
        ''' Single Integer DaysLeft in, one ProrationRule out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetProrationRule", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetProrationRuleResponse")>  _
        Function GetProrationRule(ByVal DaysLeft As Integer) As Crossroads.Model.ProrationRule
        
        ''' <summary>
        ''' ManualFoodInstrumentType in, ManualTemplate list out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetManualTemplateTypes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetManualTemplateTypesResponse")>  _
        Function GetManualTemplateTypes(ByVal templateType As Crossroads.Model.ManualFoodInstrumentType) As System.Collections.Generic.List(Of Crossroads.Model.ManualTemplate)
        
        ''' <summary>
        ''' Returns bare Integers, not type objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFoodInstrumentTypes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllFoodInstrumentTypesResponse")>  _
        Function GetAllFoodInstrumentTypes() As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Takes a whole ManualTemplate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetManulTemplateDetailsList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetManulTemplateDetailsListResponse")>  _
        Function GetManulTemplateDetailsList(ByVal manualTemplate As Crossroads.Model.ManualTemplate) As System.Collections.Generic.List(Of Crossroads.Model.ManualTemplateDetail)
        
        ''' <summary>
        ''' Returns a new list of the saved detail type, so use it, not the input list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveorUpdateManualTemplateDetailsList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveorUpdateManualTemplateDetailsListResponse")>  _
        Function SaveorUpdateManualTemplateDetailsList(ByVal manualTemplateDetailsList As System.Collections.Generic.List(Of Crossroads.Model.ManualTemplateDetail)) As System.Collections.Generic.List(Of Crossroads.Model.ManualTemplateDetail)
        
        ''' <summary>
        ''' Same save pattern, returning a new detail list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveorUpdateFoodInstrumentDetailsList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/SaveorUpdateFoodInstrumentDetailsListResponse")>  _
        Function SaveorUpdateFoodInstrumentDetailsList(ByVal foodInstrumentDetailsList As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail)) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail)
        
        ''' <summary>
        ''' FI-keyed detail list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentDetailsList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentDetailsListResponse")>  _
        Function GetFoodInstrumentDetailsList(ByVal FoodInstrumentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail)
        
        ''' <summary>
        ''' Prescription-keyed detail list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodPrescriptionDetailsForPrescription", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodPrescriptionDetailsForPrescriptionResponse")>  _
        Function GetFoodPrescriptionDetailsForPrescription(ByVal PrescriptionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescriptionDetail)
        
        ''' <summary>
        ''' Deletes by whole detail objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteFoodInstrumentDetailsList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/DeleteFoodInstrumentDetailsListResponse")>  _
        Function DeleteFoodInstrumentDetailsList(ByVal foodInstrumentDetailsList As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail)) As Boolean
        
        ''' <summary>
        ''' FamilyIssuanceDay is Nullable and may be Nothing, followed by an isDisconnected flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IssueFoodInstruments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IssueFoodInstrumentsResponse")>  _
        Function IssueFoodInstruments(ByVal FoodInstruments As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument), ByVal FamilyIssuanceDay As System.Nullable(Of Integer), ByVal isDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' ServerID-prefixed form of IssueFoodInstruments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IssueFoodInstrumentsByServerID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IssueFoodInstrumentsByServerIDResponse")>  _
        Function IssueFoodInstrumentsByServerID(ByVal ServerID As Integer, ByVal FoodInstruments As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument), ByVal FamilyIssuanceDay As System.Nullable(Of Integer), ByVal isDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' Only the certification end date and FamilyIssuanceDay are Nullable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetIndividualsFutureIssuanceStatus", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetIndividualsFutureIssuanceStatusResponse")>  _
        Function GetIndividualsFutureIssuanceStatus(ByVal IndividualID As Integer, ByVal FamilyIssuanceDay As System.Nullable(Of Integer), ByVal CertificationStartDate As Date, ByVal CertificationEndDate As System.Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.IndividualFutureIssuanceStatus)
        
        ''' <summary>
        ''' One LDTU Date in, one ParticipationMonth out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetParticipationMonthResponse")>  _
        Function GetParticipationMonth(ByVal LDTU As Date) As Crossroads.Model.ParticipationMonth
        
        ''' <summary>
        ''' Lookup.FormulaGivenAmount by Integer ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFormulaGivenAmountByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFormulaGivenAmountByIDResponse")>  _
        Function GetFormulaGivenAmountByID(ByVal ID As Integer) As Crossroads.Model.Lookup.FormulaGivenAmount
        
        ''' <summary>
        ''' ParticipationMonthID comes first. Either Date in the returned tuple may be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetLastCompletedParticipationMonthFirstLastUseDates", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetLastCompletedParticipationMonthFirstLastUseDatesResponse")>  _
        Function GetLastCompletedParticipationMonthFirstLastUseDates(ByVal ParticipationMonthID As Integer, ByVal FamilyID As Integer) As System.Tuple(Of System.Nullable(Of Date), System.Nullable(Of Date))
        
        ''' <summary>
        ''' ComplianceBuyOnly is Nullable(Of Boolean), so it has three states: True, False or
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentsBySerialNumberRangeandFICreationStatus", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentsBySerialNumberRangeandFICreationStatusResponse")>  _
        Function GetFoodInstrumentsBySerialNumberRangeandFICreationStatus(ByVal startingSerialNumber As Decimal, ByVal endingSerialNumber As Decimal, ByVal fiCreationStatusID As Integer, ByVal ComplianceBuyOnly As System.Nullable(Of Boolean)) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' No key is promised for every ID sent, and the Dictionary indexer throws
        ''' KeyNotFoundException for a missing key, so read with TryGetValue.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentRedemptionAmountByIDs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentRedemptionAmountByIDsResponse")>  _
        Function GetFoodInstrumentRedemptionAmountByIDs(ByVal foodInstrumentIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, Decimal)
        
        ''' <summary>
        ''' Same Integer-keyed Decimal dictionary, with a subcategory ID added.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentIssuedCanCountByIDs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodInstrumentIssuedCanCountByIDsResponse")>  _
        Function GetFoodInstrumentIssuedCanCountByIDs(ByVal foodInstrumentIDs As System.Collections.Generic.List(Of Integer), ByVal foodSubcategoryId As Integer) As System.Collections.Generic.Dictionary(Of Integer, Decimal)
        
        ''' <summary>
        ''' Integer-keyed Decimal dictionary for FI IDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFormulaPriceSurveyByFoodInstrumentIDs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFormulaPriceSurveyByFoodInstrumentIDsResponse")>  _
        Function GetFormulaPriceSurveyByFoodInstrumentIDs(ByVal foodInstrumentIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, Decimal)
        
        ''' <summary>
        ''' Same shape as GetFormulaPriceSurveyByFoodInstrumentIDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFormulaPeerGroupPriceSurveyByFoodInstrumentIDs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFormulaPeerGroupPriceSurveyByFoodInstrumentIDsResponse")>  _
        Function GetFormulaPeerGroupPriceSurveyByFoodInstrumentIDs(ByVal foodInstrumentIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, Decimal)
        
        ''' <summary>
        ''' Single ManualTemplate by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetManualTemplate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetManualTemplateResponse")>  _
        Function GetManualTemplate(ByVal id As Integer) As Crossroads.Model.ManualTemplate
        
        ''' <summary>
        ''' Argument-less list of Lookup.MedicalReason.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMedicalReason", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMedicalReasonResponse")>  _
        Function GetMedicalReason() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.MedicalReason)
        
        ''' <summary>
        ''' Returns an Integer plus a ByRef detail ID list that replaces the caller's variable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateMedicalDocumentation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/AddOrUpdateMedicalDocumentationResponse")>  _
        Function AddOrUpdateMedicalDocumentation(ByVal MedicalDocumentationObj As Crossroads.Model.MedicalDocumentation, ByRef MedicalDocumentationDetailIDList As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Family-keyed Participation list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentFoodInstrumentParticipations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetCurrentFoodInstrumentParticipationsResponse")>  _
        Function GetCurrentFoodInstrumentParticipations(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Participation)
        
        ''' <summary>
        ''' Plain Date that cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMostRecentEBTReplacementDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMostRecentEBTReplacementDateResponse")>  _
        Function GetMostRecentEBTReplacementDate(ByVal FamilyID As Integer) As Date
        
        ''' <summary>
        ''' stateAgencyID then currentParticipationMonthID, returning an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAverageMigrantParticipationJulyToJune", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAverageMigrantParticipationJulyToJuneResponse")>  _
        Function GetAverageMigrantParticipationJulyToJune(ByVal stateAgencyID As Integer, ByVal currentParticipationMonthID As Integer) As Integer
        
        ''' <summary>
        ''' Single individual and date, returning one FoodPrescription.
        ''' GetFoodPrescriptionsByIndividualIDs takes a list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodPrescriptionByFDTU", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetFoodPrescriptionByFDTUResponse")>  _
        Function GetFoodPrescriptionByFDTU(ByVal IndividualID As Integer, ByVal FDTU As Date) As Crossroads.Model.FoodPrescription
        
        ''' <summary>
        ''' Individual-keyed list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllMedicalDocumentations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetAllMedicalDocumentationsResponse")>  _
        Function GetAllMedicalDocumentations(ByVal individualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MedicalDocumentation)
        
        ''' <summary>
        ''' Single record by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMedicalDocumentation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetMedicalDocumentationResponse")>  _
        Function GetMedicalDocumentation(ByVal ID As Integer) As Crossroads.Model.MedicalDocumentation
        
        ''' <summary>
        ''' Individual ID plus an asOfDate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetActiveMedicalDocumentations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/GetActiveMedicalDocumentationsResponse")>  _
        Function GetActiveMedicalDocumentations(ByVal individualID As Integer, ByVal asOfDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.MedicalDocumentation)
        
        ''' <summary>
        ''' Returns the nested MedicalDocumentation.ContainsSubcategory type, not a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IsInExistingMedicalDocumentation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFoodDataService/IsInExistingMedicalDocumentationResponse")>  _
        Function IsInExistingMedicalDocumentation(ByVal individualID As Integer, ByVal prescriptionDate As Date, ByVal foodSubcategoryID As Integer) As Crossroads.Model.MedicalDocumentation.ContainsSubcategory
        
    End Interface
End Namespace
