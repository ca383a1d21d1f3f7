' Exposes the IFoodDataService contract as synchronous members of one client class. The contract
' covers food instruments and their participations, delayed signatures, EBT cards, benefits and
' redemptions, farmers market issuance, formula, NTE pricing, UPCs and participation statistics.
' Each member hands its arguments to the channel inherited from ClientBase and returns the reply
' as it arrives, so all behaviour beyond passing arguments lives on the service side. All members
' share that one channel: construct the client, call members in any order, then Close it, or Abort
' it once a call has left it faulted. Some members work in pairs, such as a count and a page query
' that must receive the same filter, and some return data only through ByRef arguments.
Namespace FoodDataService

    ''' <summary>
    ''' Typed client for IFoodDataService. Every member passes its arguments unchanged to the
    ''' channel that ClientBase builds, with no checks, retries or caching of its own. The channel
    ''' opens on the first call if Open was not called. After a call faults the client, every later
    ''' call throws CommunicationObjectFaultedException, so call Abort on a faulted instance and
    ''' create a new one. Errors are not caught here, so TimeoutException, CommunicationException
    ''' and FaultException reach the caller. The class implements every IFoodDataService member, so
    ''' the interface and this class must change together; updating the service reference rewrites
    ''' this file. DebuggerStepThrough makes the debugger step over these members, so to stop inside
    ''' one, set a breakpoint there.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    Public Class FoodDataServiceClient
        Inherits System.ServiceModel.ClientBase(Of FoodDataService.IFoodDataService)
        Implements FoodDataService.IFoodDataService

        ''' <summary>
        ''' Uses the one client endpoint for this contract in the application configuration.
        ''' Construction throws InvalidOperationException if there is no such endpoint or more than
        ''' one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' endpointConfigurationName must match the name of a client endpoint in configuration, or
        ''' construction throws InvalidOperationException.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Binding and behaviors come from the named configuration entry, and only the address is
        ''' replaced. A string that is not a valid absolute URI throws UriFormatException.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string overload, but takes a ready EndpointAddress, which can also carry
        ''' identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Skips configuration entirely, so no configured behaviors are applied. Timeouts and
        ''' message size quotas must be set on the binding before it is passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' FirstDate and LastDate are both plain Date and are sent in the order given, so swapping
        ''' them compiles and sends a reversed range. The single FoodInstrument is returned exactly
        ''' as the reply carries it, and this member adds no check for the case where nothing
        ''' matched.
        ''' </summary>
        Public Function GetMostRecentFIbyFamilyID(ByVal FamilyID As Integer, ByVal FirstDate As Date, ByVal LastDate As Date) As Crossroads.Model.FoodInstrument Implements FoodDataService.IFoodDataService.GetMostRecentFIbyFamilyID
            Return MyBase.Channel.GetMostRecentFIbyFamilyID(FamilyID, FirstDate, LastDate)
        End Function

        ''' <summary>
        ''' A Sub, so the caller learns of failure only through an exception. The ids of any records
        ''' the service creates do not come back from this call.
        ''' </summary>
        Public Sub ProcessFarmersMarketFoodInstrumentsDelayedSignatures(ByVal FamilyID As Integer, ByVal FICreationStatusID As Integer, ByVal ProvidedDSFMParticipations As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFarmersMarketParticipation), ByVal ProvidedFMParticipations As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketParticipation), ByVal DsFMPartToFMFIs As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFMFoodInstrumentFMParticipation)) Implements FoodDataService.IFoodDataService.ProcessFarmersMarketFoodInstrumentsDelayedSignatures
            ' FamilyID and FICreationStatusID are both Integer and sit side by side, so exchanging
            ' them compiles and sends the wrong value in each slot. The three lists travel in the
            ' same request as the two ids.
            MyBase.Channel.ProcessFarmersMarketFoodInstrumentsDelayedSignatures(FamilyID, FICreationStatusID, ProvidedDSFMParticipations, ProvidedFMParticipations, DsFMPartToFMFIs)
        End Sub

        ''' <summary>
        ''' Each tuple is positional: Item1 is the Date, Item2 the FoodPrescription and Item3 the
        ''' list of FoodPrescriptionDetail. Changing that order breaks every caller silently.
        ''' </summary>
        Public Function GetIndividualFoodPrescriptionsByFDTU(ByVal IndividualIDList As System.Collections.Generic.List(Of Integer), ByVal FDTUList As System.Collections.Generic.List(Of Date)) As System.Collections.Generic.List(Of System.Tuple(Of Date, Crossroads.Model.FoodPrescription, System.Collections.Generic.List(Of Crossroads.Model.FoodPrescriptionDetail))) Implements FoodDataService.IFoodDataService.GetIndividualFoodPrescriptionsByFDTU
            ' The two lists are sent as separate arguments. Nothing on this side pairs the Nth
            ' individual id with the Nth date, so how the service combines them is decided
            ' entirely by the service.
            Return MyBase.Channel.GetIndividualFoodPrescriptionsByFDTU(IndividualIDList, FDTUList)
        End Function

        ''' <summary>
        ''' ComputerName is sent exactly as given, including case and surrounding spaces. This
        ''' member gives the Integer result no special meaning, so zero or negative values are
        ''' handed back like any other.
        ''' </summary>
        Public Function GetDisconnectedServer(ByVal ComputerName As String) As Integer Implements FoodDataService.IFoodDataService.GetDisconnectedServer
            Return MyBase.Channel.GetDisconnectedServer(ComputerName)
        End Function

        ''' <summary>
        ''' MACAddress is an unparsed String, so its separators and letter case reach the service
        ''' untouched. The Boolean is the service's answer; transport and service errors still
        ''' arrive as exceptions rather than as False.
        ''' </summary>
        Public Function UpdateDisconnectedServerOnClinicsCheckOut(ByVal MACAddress As String, ByVal ClinicsIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements FoodDataService.IFoodDataService.UpdateDisconnectedServerOnClinicsCheckOut
            Return MyBase.Channel.UpdateDisconnectedServerOnClinicsCheckOut(MACAddress, ClinicsIDs)
        End Function

        ''' <summary>
        ''' One product id per request. The FoodSubcategoryProduct comes back as the reply carries
        ''' it; AddOrUpdateFoodSubcategoryProduct writes the same type.
        ''' </summary>
        Public Function GetFoodSubcategoryToProductbyProductId(ByVal productId As Integer) As Crossroads.Model.FoodSubcategoryProduct Implements FoodDataService.IFoodDataService.GetFoodSubcategoryToProductbyProductId
            Return MyBase.Channel.GetFoodSubcategoryToProductbyProductId(productId)
        End Function

        ''' <summary>
        ''' The whole id list goes out in one request and a separate List(Of Integer) comes back.
        ''' The argument is left as passed, so compare the reply with the input by value rather than
        ''' by position or length.
        ''' </summary>
        Public Function GetIndividualIDListWithDelayedSignatures(ByVal IndividualIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.GetIndividualIDListWithDelayedSignatures
            Return MyBase.Channel.GetIndividualIDListWithDelayedSignatures(IndividualIDList)
        End Function

        ''' <summary>
        ''' The rule object is ByVal, so the reply writes nothing back into it, and the Integer
        ''' result is the only output. GetFoodDistributionRuleMaximumQuantityPerFI reads a rule by
        ''' an Integer ID.
        ''' </summary>
        Public Function AddOrUpdateFoodDistributionRuleMaximumQuantityPerFI(ByVal DistributionRule As Crossroads.Model.FoodDistributionRuleMaximumQuantityPerFI) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateFoodDistributionRuleMaximumQuantityPerFI
            Return MyBase.Channel.AddOrUpdateFoodDistributionRuleMaximumQuantityPerFI(DistributionRule)
        End Function

        ''' <summary>
        ''' Takes a single FoodIssuanceParameter and returns one FoodIssuanceReturnObject. Issuance
        ''' and ReplacementIssuance, by contrast, take a list of parameters and return a list of
        ''' results.
        ''' </summary>
        Public Function MatchPendingManualFoodInstrumentsToParticipants(ByVal Parameter As Crossroads.Model.FoodIssuanceParameter) As Crossroads.Model.FoodIssuanceReturnObject Implements FoodDataService.IFoodDataService.MatchPendingManualFoodInstrumentsToParticipants
            Return MyBase.Channel.MatchPendingManualFoodInstrumentsToParticipants(Parameter)
        End Function

        ''' <summary>
        ''' FoodInstrumentDetails and UpdatedFoodInstrumentDetails have the same type, List(Of
        ''' FoodInstrumentDetail), so passing them in the wrong order compiles and hands the service
        ''' the lists reversed.
        ''' </summary>
        Public Function ReplaceFoodInstrumentDetails(ByVal FoodInstrumentID As Integer, ByVal FoodInstrumentDetails As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail), ByVal UpdatedFoodInstrumentDetails As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail)) As Crossroads.Model.FoodIssuanceReturnObject Implements FoodDataService.IFoodDataService.ReplaceFoodInstrumentDetails
            Return MyBase.Channel.ReplaceFoodInstrumentDetails(FoodInstrumentID, FoodInstrumentDetails, UpdatedFoodInstrumentDetails)
        End Function

        ''' <summary>
        ''' Scoped to one ClinicID. Covering several clinics takes one request per clinic, and each
        ''' request is a separate round trip on the shared channel.
        ''' </summary>
        Public Function GetDelayedSignatureFoodInstrumentIDListIssuedFromInventory(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.GetDelayedSignatureFoodInstrumentIDListIssuedFromInventory
            Return MyBase.Channel.GetDelayedSignatureFoodInstrumentIDListIssuedFromInventory(ClinicID)
        End Function

        ''' <summary>
        ''' Returns full DelayedSignatureFoodInstrumentParticipation objects for the clinic, where
        ''' the member above returns only Integer ids for the same ClinicID. When only ids are
        ''' needed, the id list makes the smaller reply.
        ''' </summary>
        Public Function GetDelayedSignatureFoodInstrumentParticipationsByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation) Implements FoodDataService.IFoodDataService.GetDelayedSignatureFoodInstrumentParticipationsByClinicID
            Return MyBase.Channel.GetDelayedSignatureFoodInstrumentParticipationsByClinicID(ClinicID)
        End Function

        ''' <summary>
        ''' ServerID and CheckCount are both Integer, so their order is enforced only by position.
        ''' UpdateFoodInstrumentConsignment sends the same CheckCount without a ServerID and also
        ''' returns a Decimal.
        ''' </summary>
        Public Function UpdateFoodInstrumentConsignmentByServerID(ByVal ServerID As Integer, ByVal CheckCount As Integer) As Decimal Implements FoodDataService.IFoodDataService.UpdateFoodInstrumentConsignmentByServerID
            Return MyBase.Channel.UpdateFoodInstrumentConsignmentByServerID(ServerID, CheckCount)
        End Function

        ''' <summary>
        ''' Both objects travel together in one request, so the service receives the
        ''' returned-formula record and the mid-month issuance record at once. Only the Integer
        ''' result comes back; neither argument is updated from the reply.
        ''' </summary>
        Public Function AddReturnedFormula(ByVal ReturnedFormulaObj As Crossroads.Model.ReturnedFormula, ByVal MidMonthIssuedFormulaObj As Crossroads.Model.MidMonthIssuedFormula) As Integer Implements FoodDataService.IFoodDataService.AddReturnedFormula
            Return MyBase.Channel.AddReturnedFormula(ReturnedFormulaObj, MidMonthIssuedFormulaObj)
        End Function

        ''' <summary>
        ''' Counts by FamilyID. The foster-child variant below takes an IndividualID instead. Both
        ''' are Integer, so passing an individual id here compiles and queries the family scope with
        ''' it.
        ''' </summary>
        Public Function GetNumberOfPreviousMidMonthIssuanceOperations(ByVal FamilyID As Integer) As Integer Implements FoodDataService.IFoodDataService.GetNumberOfPreviousMidMonthIssuanceOperations
            Return MyBase.Channel.GetNumberOfPreviousMidMonthIssuanceOperations(FamilyID)
        End Function

        ''' <summary>
        ''' Takes an IndividualID, not a FamilyID. Otherwise it has the same Integer in and Integer
        ''' out as the family variant above.
        ''' </summary>
        Public Function GetNumberOfPreviousMidMonthIssuanceOperationsForFosterKid(ByVal IndividualID As Integer) As Integer Implements FoodDataService.IFoodDataService.GetNumberOfPreviousMidMonthIssuanceOperationsForFosterKid
            Return MyBase.Channel.GetNumberOfPreviousMidMonthIssuanceOperationsForFosterKid(IndividualID)
        End Function

        ''' <summary>
        ''' Reads a List(Of FoodAlternatingQuantity) by FoodClassificationID.
        ''' SaveAlternatingQuantityDefinition takes the same id and a list of the same type.
        ''' </summary>
        Public Function GetAlternatingQuantitiesByFoodClassificationID(ByVal FoodClassificationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodAlternatingQuantity) Implements FoodDataService.IFoodDataService.GetAlternatingQuantitiesByFoodClassificationID
            Return MyBase.Channel.GetAlternatingQuantitiesByFoodClassificationID(FoodClassificationID)
        End Function

        ''' <summary>
        ''' One Integer id per request; the ReturnedFormula object is returned as the reply carries
        ''' it, with no null handling added here.
        ''' </summary>
        Public Function GetReturnedFormula(ByVal ReturnedFormulaID As Integer) As Crossroads.Model.ReturnedFormula Implements FoodDataService.IFoodDataService.GetReturnedFormula
            Return MyBase.Channel.GetReturnedFormula(ReturnedFormulaID)
        End Function

        ''' <summary>
        ''' The whole AltQtys list is sent in one request together with its FoodClassificationID.
        ''' The Boolean is the service's answer; errors are exceptions, never a False result.
        ''' </summary>
        Public Function SaveAlternatingQuantityDefinition(ByVal FoodClassificationID As Integer, ByVal AltQtys As System.Collections.Generic.List(Of Crossroads.Model.FoodAlternatingQuantity)) As Boolean Implements FoodDataService.IFoodDataService.SaveAlternatingQuantityDefinition
            Return MyBase.Channel.SaveAlternatingQuantityDefinition(FoodClassificationID, AltQtys)
        End Function

        ''' <summary>
        ''' Keyed by an inventory transaction id, not by a subcategory id. The String is returned
        ''' unformatted, and no handling is added for an empty or missing description.
        ''' </summary>
        Public Function GetReturnedFoodSubCategoryDescription(ByVal InventoryTransactionID As Integer) As String Implements FoodDataService.IFoodDataService.GetReturnedFoodSubCategoryDescription
            Return MyBase.Channel.GetReturnedFoodSubCategoryDescription(InventoryTransactionID)
        End Function

        ''' <summary>
        ''' Same ClinicID input and List(Of Integer) output as the CAP warehouse query below. The
        ''' two differ only in the operation invoked, so covering both sources for one clinic takes
        ''' two round trips.
        ''' </summary>
        Public Function GetFoodInstrumentIDListAssociatedToInventoryWithSignaturePending(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.GetFoodInstrumentIDListAssociatedToInventoryWithSignaturePending
            Return MyBase.Channel.GetFoodInstrumentIDListAssociatedToInventoryWithSignaturePending(ClinicID)
        End Function

        ''' <summary>
        ''' Counterpart of the inventory query above, with identical argument and result types.
        ''' </summary>
        Public Function GetFoodInstrumentIDListAssociatedToCAPWarehouseWithSignaturePending(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.GetFoodInstrumentIDListAssociatedToCAPWarehouseWithSignaturePending
            Return MyBase.Channel.GetFoodInstrumentIDListAssociatedToCAPWarehouseWithSignaturePending(ClinicID)
        End Function

        ''' <summary>
        ''' Sends the ids to test and returns a separate List(Of Integer). The argument is ByVal and
        ''' is not narrowed in place, so callers must use the returned list.
        ''' </summary>
        Public Function FindFoodInstrumentIDListAssociatedToInventory(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.FindFoodInstrumentIDListAssociatedToInventory
            Return MyBase.Channel.FindFoodInstrumentIDListAssociatedToInventory(FoodInstrumentIDList)
        End Function

        ''' <summary>
        ''' Same shape as FindFoodInstrumentIDListAssociatedToInventory, so the two can be called
        ''' with the same id list.
        ''' </summary>
        Public Function FindFoodInstrumentIDListAssociatedToCAPWarehouse(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.FindFoodInstrumentIDListAssociatedToCAPWarehouse
            Return MyBase.Channel.FindFoodInstrumentIDListAssociatedToCAPWarehouse(FoodInstrumentIDList)
        End Function

        ''' <summary>
        ''' One request in place of the two separate Find calls above. For example, testing 100 ids
        ''' against both sources costs one round trip here and two with the separate members.
        ''' </summary>
        Public Function FindFoodInstrumentIDListAssociatedToInventoryOrCAPWarehouse(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.FindFoodInstrumentIDListAssociatedToInventoryOrCAPWarehouse
            Return MyBase.Channel.FindFoodInstrumentIDListAssociatedToInventoryOrCAPWarehouse(FoodInstrumentIDList)
        End Function

        ''' <summary>
        ''' Same CheckCount argument and Decimal result as
        ''' UpdateFoodInstrumentConsignmentByServerID, without the ServerID.
        ''' </summary>
        Public Function UpdateFoodInstrumentConsignment(ByVal CheckCount As Integer) As Decimal Implements FoodDataService.IFoodDataService.UpdateFoodInstrumentConsignment
            Return MyBase.Channel.UpdateFoodInstrumentConsignment(CheckCount)
        End Function

        ''' <summary>
        ''' Takes no arguments, so the set of failures handled is chosen on the service side. The
        ''' caller waits for the Boolean for at most the binding's SendTimeout.
        ''' </summary>
        Public Function ReprocessEbtFailures() As Boolean Implements FoodDataService.IFoodDataService.ReprocessEbtFailures
            Return MyBase.Channel.ReprocessEbtFailures()
        End Function

        ''' <summary>
        ''' Returns a String, not a Boolean as ReprocessEbtFailures does, so the outcome must be
        ''' read from the text the service sends. Client and service must agree on the members of
        ''' EBTActivityMessageTypeEnum.
        ''' </summary>
        Public Function ReprocessEBTFailuresByFailureLogID(ByVal FailureLogID As Integer, ByVal EBTActivityMessageType As Crossroads.Model.EBTActivityMessageTypeEnum) As String Implements FoodDataService.IFoodDataService.ReprocessEBTFailuresByFailureLogID
            Return MyBase.Channel.ReprocessEBTFailuresByFailureLogID(FailureLogID, EBTActivityMessageType)
        End Function

        ''' <summary>
        ''' The scanned-document link object is ByVal and is not updated from the reply, so the
        ''' Integer result is the only output.
        ''' </summary>
        Public Function SaveScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.ACHPaymentRequestToScannedDocument) As Integer Implements FoodDataService.IFoodDataService.SaveScannedFileInformation
            Return MyBase.Channel.SaveScannedFileInformation(ScannedDocument)
        End Function

        ''' <summary>
        ''' Returns an EBTBenefitActivityFile rather than an id. Callers should use the returned
        ''' object, not the one they passed in, to see what the service sent back.
        ''' </summary>
        Public Function AddOrUpdateEBTBenefitActivityFile(ByVal ebtBenefitActivityfile As Crossroads.Model.EBTBenefitActivityFile) As Crossroads.Model.EBTBenefitActivityFile Implements FoodDataService.IFoodDataService.AddOrUpdateEBTBenefitActivityFile
            Return MyBase.Channel.AddOrUpdateEBTBenefitActivityFile(ebtBenefitActivityfile)
        End Function

        ''' <summary>
        ''' Sends both a numeric FamilyID and a String FamilyWICID. This member does not check that
        ''' the two refer to the same family.
        ''' </summary>
        Public Function GetEBTCurrentMonthBenefitBalance(ByVal FamilyID As Integer, ByVal FamilyWICID As String) As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceAggregation) Implements FoodDataService.IFoodDataService.GetEBTCurrentMonthBenefitBalance
            Return MyBase.Channel.GetEBTCurrentMonthBenefitBalance(FamilyID, FamilyWICID)
        End Function

        ''' <summary>
        ''' All thirteen arguments travel in one request. DisconnectedServerID, CurrentFamilyID,
        ''' ReceivingFamilyID and SelectedClinicID are four adjacent Integers, so a swap among them
        ''' compiles silently. The six Dates come in three ordered first/last pairs: current, new,
        ''' then gap. BenefitsTransferring and GAPBenefits share one list type, so exchanging those
        ''' two also compiles.
        ''' </summary>
        Public Function TransferBenefits(ByVal DisconnectedServerID As Integer, ByVal CurrentFamilyID As Integer, ByVal ReceivingFamilyID As Integer, ByVal SelectedClinicID As Integer, ByVal CurrentFamilyFirstUseDate As Date, ByVal CurrentFamilyLastUseDate As Date, ByVal NewFirstUseDate As Date, ByVal NewLastUseDate As Date, ByVal GapFirstUseDate As Date, ByVal GapLastUseDate As Date, ByVal BenefitsTransferring As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceAggregation), ByVal GAPBenefits As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceAggregation), ByVal SelectedIndividualParticipations As System.Collections.Generic.List(Of Crossroads.Model.Participation)) As System.Collections.Generic.List(Of Crossroads.Model.EBTRequestResponsePair(Of Crossroads.Model.EBTAdjustBenefitsRequest)) Implements FoodDataService.IFoodDataService.TransferBenefits
            Return MyBase.Channel.TransferBenefits(DisconnectedServerID, CurrentFamilyID, ReceivingFamilyID, SelectedClinicID, CurrentFamilyFirstUseDate, CurrentFamilyLastUseDate, NewFirstUseDate, NewLastUseDate, GapFirstUseDate, GapLastUseDate, BenefitsTransferring, GAPBenefits, SelectedIndividualParticipations)
        End Function

        ''' <summary>
        ''' EBTVoidDetailIDList is ByRef, so the reply overwrites the caller's variable. Pass a
        ''' variable, not a property or a value in parentheses, or the returned list is dropped.
        ''' </summary>
        Public Function AddOrUpdateEBTVoid(ByVal Model As Crossroads.Model.EBTVoid, ByRef EBTVoidDetailIDList As System.Collections.Generic.List(Of Integer)) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateEBTVoid
            Return MyBase.Channel.AddOrUpdateEBTVoid(Model, EBTVoidDetailIDList)
        End Function

        ''' <summary>
        ''' Returns one aggregated FoodInstrument for the current month.
        ''' GetEBTFamilyAggregatedBenefitBalanceFIList takes the same FamilyID and FamilyWICID pair
        ''' and returns a list instead.
        ''' </summary>
        Public Function GetEBTCurrentMonthAggregatedBenefitBalanceFoodInstrument(ByVal FamilyID As Integer, ByVal FamilyWICID As String) As Crossroads.Model.FoodInstrument Implements FoodDataService.IFoodDataService.GetEBTCurrentMonthAggregatedBenefitBalanceFoodInstrument
            Return MyBase.Channel.GetEBTCurrentMonthAggregatedBenefitBalanceFoodInstrument(FamilyID, FamilyWICID)
        End Function

        ''' <summary>
        ''' ServerID comes first and both arguments are Integer. The result is a Decimal, not a
        ''' Boolean, so the caller reads the outcome from the value the service returns.
        ''' </summary>
        Public Function CorrectErrorInUniqueIssuanceID(ByVal ServerID As Integer, ByVal FoodInstrumentID As Integer) As Decimal Implements FoodDataService.IFoodDataService.CorrectErrorInUniqueIssuanceID
            Return MyBase.Channel.CorrectErrorInUniqueIssuanceID(ServerID, FoodInstrumentID)
        End Function

        ''' <summary>
        ''' Filters a list of food instrument ids on the service side. The argument is left as
        ''' passed, and the reply is a separate List(Of Integer).
        ''' </summary>
        Public Function DeterminePreviousEBTIssuanceFailures(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.DeterminePreviousEBTIssuanceFailures
            Return MyBase.Channel.DeterminePreviousEBTIssuanceFailures(FoodInstrumentIDList)
        End Function

        ''' <summary>
        ''' Item3 is Nullable(Of Decimal) and can be Nothing. Check HasValue before reading Value,
        ''' which throws InvalidOperationException when empty.
        ''' </summary>
        Public Function SearchEBTRedemptionFoodItems(ByVal SearchCriteria As Crossroads.Model.EBTRedemptionOverrideSearchCriteria) As System.Collections.Generic.List(Of System.Tuple(Of Crossroads.Model.EBTRedemptionTransactionDetail, Crossroads.Model.EBTRedemptionTransaction, System.Nullable(Of Decimal))) Implements FoodDataService.IFoodDataService.SearchEBTRedemptionFoodItems
            Return MyBase.Channel.SearchEBTRedemptionFoodItems(SearchCriteria)
        End Function

        ''' <summary>
        ''' Returns the transaction only. GetEBTRedemptionTransactionDetails takes the same Integer
        ''' and returns the transaction paired with a nested tuple of three Strings.
        ''' </summary>
        Public Function GetEBTRedemptionTransactionByID(ByVal EBTRedemptionTransactionID As Integer) As Crossroads.Model.EBTRedemptionTransaction Implements FoodDataService.IFoodDataService.GetEBTRedemptionTransactionByID
            Return MyBase.Channel.GetEBTRedemptionTransactionByID(EBTRedemptionTransactionID)
        End Function

        ''' <summary>
        ''' Decimal keeps amounts exact in base ten: 0.10 added ten times is exactly 1.00, which
        ''' Double cannot guarantee. FamilyID and IndividualIDs are sent together, and nothing here
        ''' checks that the individuals belong to the family.
        ''' </summary>
        Public Function CalculateTotalFoodCostInIndividualsMostRecentCertification(ByVal FamilyID As Integer, ByVal IndividualIDs As System.Collections.Generic.List(Of Integer)) As Decimal Implements FoodDataService.IFoodDataService.CalculateTotalFoodCostInIndividualsMostRecentCertification
            Return MyBase.Channel.CalculateTotalFoodCostInIndividualsMostRecentCertification(FamilyID, IndividualIDs)
        End Function

        ''' <summary>
        ''' All five CalculateEbt members here take stateAgencyID first and participationMonthID
        ''' second. GetTotalFIRedemptionPaidAmount and the GetTotalFoodInstruments members take them
        ''' the other way round. Both are Integer, so a call copied from the wrong pattern sends
        ''' agency 7 as month 7 with no error.
        ''' </summary>
        Public Function CalculateTotalEbtRedemption(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Decimal Implements FoodDataService.IFoodDataService.CalculateTotalEbtRedemption
            Return MyBase.Channel.CalculateTotalEbtRedemption(stateAgencyID, participationMonthID)
        End Function

        ''' <summary>
        ''' Returns an Integer count, while CalculateTotalEbtRedemption returns a Decimal amount for
        ''' the same two arguments.
        ''' </summary>
        Public Function CalculateEbtTransactionCount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Integer Implements FoodDataService.IFoodDataService.CalculateEbtTransactionCount
            Return MyBase.Channel.CalculateEbtTransactionCount(stateAgencyID, participationMonthID)
        End Function

        ''' <summary>
        ''' Same argument order as the other CalculateEbt members: agency, then month.
        ''' </summary>
        Public Function CalculateEbtFoodRedeemedCount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Integer Implements FoodDataService.IFoodDataService.CalculateEbtFoodRedeemedCount
            Return MyBase.Channel.CalculateEbtFoodRedeemedCount(stateAgencyID, participationMonthID)
        End Function

        ''' <summary>
        ''' Same agency-then-month order. The Integer count is returned unchanged.
        ''' </summary>
        Public Function CalculateEbtAllFoodIssuedCount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Integer Implements FoodDataService.IFoodDataService.CalculateEbtAllFoodIssuedCount
            Return MyBase.Channel.CalculateEbtAllFoodIssuedCount(stateAgencyID, participationMonthID)
        End Function

        ''' <summary>
        ''' Same agency-then-month order as the four members above.
        ''' </summary>
        Public Function CalculateEbtFoodVoidedCount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Integer Implements FoodDataService.IFoodDataService.CalculateEbtFoodVoidedCount
            Return MyBase.Channel.CalculateEbtFoodVoidedCount(stateAgencyID, participationMonthID)
        End Function

        ''' <summary>
        ''' The override object is ByVal and is not updated from the reply.
        ''' DeleteEBTRedemptionOverride takes the whole object rather than this Integer.
        ''' </summary>
        Public Function SaveOrUpdateEBTRedemptionOverride(ByVal EBTRedemptionOverride As Crossroads.Model.EBTRedemptionOverride) As Integer Implements FoodDataService.IFoodDataService.SaveOrUpdateEBTRedemptionOverride
            Return MyBase.Channel.SaveOrUpdateEBTRedemptionOverride(EBTRedemptionOverride)
        End Function

        ''' <summary>
        ''' Sends the entire EBTRedemptionOverride, so the request carries every serialized field of
        ''' the object, not only a key.
        ''' </summary>
        Public Function DeleteEBTRedemptionOverride(ByVal EBTRedemptionOverride As Crossroads.Model.EBTRedemptionOverride) As Boolean Implements FoodDataService.IFoodDataService.DeleteEBTRedemptionOverride
            Return MyBase.Channel.DeleteEBTRedemptionOverride(EBTRedemptionOverride)
        End Function

        ''' <summary>
        ''' Saves the whole list in one request and returns a single Boolean, so a False cannot say
        ''' which item was not saved. SaveOrUpdateEBTRedemptionOverride gives one result per object.
        ''' </summary>
        Public Function SaveOrUpdateEBTRedemptionOverrideItems(ByVal EBTRedemptionOverrideList As System.Collections.Generic.List(Of Crossroads.Model.EBTRedemptionOverride)) As Boolean Implements FoodDataService.IFoodDataService.SaveOrUpdateEBTRedemptionOverrideItems
            Return MyBase.Channel.SaveOrUpdateEBTRedemptionOverrideItems(EBTRedemptionOverrideList)
        End Function

        ''' <summary>
        ''' IsPosted is required and has no default, so every call must state which case it asks
        ''' for. The Decimal result is returned unchanged.
        ''' </summary>
        Public Function CalculatePreviousEBTOverridePayment(ByVal EBTRedemptionTransactionDetailID As Integer, ByVal IsPosted As Boolean) As Decimal Implements FoodDataService.IFoodDataService.CalculatePreviousEBTOverridePayment
            Return MyBase.Channel.CalculatePreviousEBTOverridePayment(EBTRedemptionTransactionDetailID, IsPosted)
        End Function

        ''' <summary>
        ''' Declared as IList, not List, so callers should use only IList members such as Count, the
        ''' indexer and Add.
        ''' </summary>
        Public Function GetFoodInstrumentsByIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetFoodInstrumentsByIndividualID
            Return MyBase.Channel.GetFoodInstrumentsByIndividualID(IndividualID)
        End Function

        ''' <summary>
        ''' The whole reconciliation is one request, so the reply must arrive within the binding's
        ''' SendTimeout. A client-side timeout does not stop work already running on the service.
        ''' </summary>
        Public Function ReconcileEBTBenefitActivity() As Boolean Implements FoodDataService.IFoodDataService.ReconcileEBTBenefitActivity
            Return MyBase.Channel.ReconcileEBTBenefitActivity()
        End Function

        ''' <summary>
        ''' One request: if the client times out, the caller cannot tell from this call how far the
        ''' service got.
        ''' </summary>
        Public Function AutoBenefitsProcess() As Boolean Implements FoodDataService.IFoodDataService.AutoBenefitsProcess
            Return MyBase.Channel.AutoBenefitsProcess()
        End Function

        ''' <summary>
        ''' fromDate and todate are full Date values, time of day included; a todate at midnight
        ''' marks the start of that day if the service compares whole values. includeOutcome is a
        ''' plain Boolean, so it is always sent.
        ''' </summary>
        Public Function GetEBTBenefitReconciliationExceptionsbyDateandOutcome(ByVal fromDate As Date, ByVal todate As Date, ByVal includeOutcome As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.EBTBenefitReconciliationException) Implements FoodDataService.IFoodDataService.GetEBTBenefitReconciliationExceptionsbyDateandOutcome
            Return MyBase.Channel.GetEBTBenefitReconciliationExceptionsbyDateandOutcome(fromDate, todate, includeOutcome)
        End Function

        ''' <summary>
        ''' Skip and take page the results. For page 3 at 25 rows, pass SkipThisMany = 2 × 25 = 50
        ''' and TakeThisMany = 25. Keep sortFields the same across pages, or rows shift between
        ''' them.
        ''' </summary>
        Public Function GetEBTRedemptionDiscrepancies(ByVal IncludeDismissed As Boolean, ByVal TakeThisMany As Integer, ByVal SkipThisMany As Integer, ByVal sortFields As System.Collections.Generic.List(Of Crossroads.Model.SortDescription), ByVal filter As Crossroads.Model.EBTRedemptionDiscrepancySearchObject) As System.Collections.Generic.List(Of Crossroads.Model.EBTRedemptionDiscrepancySearchObject) Implements FoodDataService.IFoodDataService.GetEBTRedemptionDiscrepancies
            ' TakeThisMany comes before SkipThisMany and both are Integer. In the page-3 example,
            ' passing (50, 25) instead of (25, 50) asks for 50 rows after skipping 25, and the
            ' call still compiles.
            Return MyBase.Channel.GetEBTRedemptionDiscrepancies(IncludeDismissed, TakeThisMany, SkipThisMany, sortFields, filter)
        End Function

        ''' <summary>
        ''' Pass the same IncludeDismissed and filter as for the page request so the total matches
        ''' the rows. A count of 60 at 25 per page gives 3 pages of 25, 25 and 10.
        ''' </summary>
        Public Function GetEBTRedemptionDiscrepancyCount(ByVal IncludeDismissed As Boolean, ByVal filter As Crossroads.Model.EBTRedemptionDiscrepancySearchObject) As Integer Implements FoodDataService.IFoodDataService.GetEBTRedemptionDiscrepancyCount
            Return MyBase.Channel.GetEBTRedemptionDiscrepancyCount(IncludeDismissed, filter)
        End Function

        ''' <summary>
        ''' One Boolean covers the whole id list. The list is ByVal and comes back unchanged
        ''' whatever the result.
        ''' </summary>
        Public Function SaveEBTRedemptionDiscrepancyDismissals(ByVal ListOfDiscrepancyIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements FoodDataService.IFoodDataService.SaveEBTRedemptionDiscrepancyDismissals
            Return MyBase.Channel.SaveEBTRedemptionDiscrepancyDismissals(ListOfDiscrepancyIDs)
        End Function

        ''' <summary>
        ''' The parameter is simply named id, and nothing in the signature tells a benefit activity
        ''' id from a void id, so the caller must pick the member that matches the id it holds.
        ''' </summary>
        Public Function GetEBTBenefitActivitybyId(ByVal id As Integer) As Crossroads.Model.EBTBenefitActivity Implements FoodDataService.IFoodDataService.GetEBTBenefitActivitybyId
            Return MyBase.Channel.GetEBTBenefitActivitybyId(id)
        End Function

        ''' <summary>
        ''' Looks up a void transaction by id. GetEBTVoidbyId below takes an Integer of the same
        ''' name but returns an EBTVoid.
        ''' </summary>
        Public Function GetEBTVoidTransactionbyId(ByVal id As Integer) As Crossroads.Model.EBTVoidTransaction Implements FoodDataService.IFoodDataService.GetEBTVoidTransactionbyId
            Return MyBase.Channel.GetEBTVoidTransactionbyId(id)
        End Function

        ''' <summary>
        ''' Returns the EBTVoid whose detail ids AddOrUpdateEBTVoid reports back through its ByRef
        ''' list.
        ''' </summary>
        Public Function GetEBTVoidbyId(ByVal id As Integer) As Crossroads.Model.EBTVoid Implements FoodDataService.IFoodDataService.GetEBTVoidbyId
            Return MyBase.Channel.GetEBTVoidbyId(id)
        End Function

        ''' <summary>
        ''' Each argument is Nullable. Nothing is sent as null, which differs from any date or
        ''' vendor id value.
        ''' </summary>
        Public Function SearchOverridePayments(ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date), ByVal VendorID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.EBTRedemptionOverridePayment) Implements FoodDataService.IFoodDataService.SearchOverridePayments
            Return MyBase.Channel.SearchOverridePayments(StartDate, EndDate, VendorID)
        End Function

        ''' <summary>
        ''' The link object is ByVal and is not updated from the reply, so the Integer result is the
        ''' only value returned.
        ''' </summary>
        Public Function SaveOrUpdateEBTACHPaymentRequestToEBTRedemptionOverride(ByVal EBTACHPaymentRequestToEBTRedemptionOverride As Crossroads.Model.EBTACHPaymentRequestToEBTRedemptionOverride) As Integer Implements FoodDataService.IFoodDataService.SaveOrUpdateEBTACHPaymentRequestToEBTRedemptionOverride
            Return MyBase.Channel.SaveOrUpdateEBTACHPaymentRequestToEBTRedemptionOverride(EBTACHPaymentRequestToEBTRedemptionOverride)
        End Function

        ''' <summary>
        ''' messageType is an enum nested in Lookup.EbtMessageType. Client and service must define
        ''' the same members for it.
        ''' </summary>
        Public Function GetEbtSecurityAuthorization(ByVal messageType As Crossroads.Model.Lookup.EbtMessageType.MessageTypeCode) As Crossroads.Model.EBTSecurityAuthorization Implements FoodDataService.IFoodDataService.GetEbtSecurityAuthorization
            Return MyBase.Channel.GetEbtSecurityAuthorization(messageType)
        End Function

        ''' <summary>
        ''' Takes no arguments and returns a single Boolean, like ReconcileEBTBenefitActivity. The
        ''' whole run is one request, so the caller waits up to the binding's send timeout.
        ''' </summary>
        Public Function ReconcileEBTRedemptions() As Boolean Implements FoodDataService.IFoodDataService.ReconcileEBTRedemptions
            Return MyBase.Channel.ReconcileEBTRedemptions()
        End Function

        ''' <summary>
        ''' List counterpart of GetEBTCurrentMonthAggregatedBenefitBalanceFoodInstrument for the
        ''' same FamilyID and FamilyWICID pair.
        ''' </summary>
        Public Function GetEBTFamilyAggregatedBenefitBalanceFIList(ByVal FamilyID As Integer, ByVal FamilyWICID As String) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetEBTFamilyAggregatedBenefitBalanceFIList
            Return MyBase.Channel.GetEBTFamilyAggregatedBenefitBalanceFIList(FamilyID, FamilyWICID)
        End Function

        ''' <summary>
        ''' Item1 is the Integer and Item2 the Date, read by position only.
        ''' </summary>
        Public Function GetCurrentParticipationMonthFDTUList(ByVal IndividualIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Date)) Implements FoodDataService.IFoodDataService.GetCurrentParticipationMonthFDTUList
            Return MyBase.Channel.GetCurrentParticipationMonthFDTUList(IndividualIDList)
        End Function

        ''' <summary>
        ''' Here SelectedClinicId is second and ParticipantID third, while
        ''' IssueFMEBTFoodBenefitsForFosterChild puts ParticipantID second and the clinic id third.
        ''' When Option Strict is Off, a positional call copied between them converts an Integer to
        ''' String instead of failing to compile.
        ''' </summary>
        Public Function IssueEBTFoodBenefitsForFosterChild(ByVal DisconnectedServerID As Integer, ByVal SelectedClinicId As Integer, ByVal ParticipantID As String, ByVal FoodInstrument As Crossroads.Model.FoodInstrument, ByVal FoodInstrumentType As Crossroads.Model.FoodInstrumentTypeEnum) As Crossroads.Model.FoodIssuanceReturnObject Implements FoodDataService.IFoodDataService.IssueEBTFoodBenefitsForFosterChild
            Return MyBase.Channel.IssueEBTFoodBenefitsForFosterChild(DisconnectedServerID, SelectedClinicId, ParticipantID, FoodInstrument, FoodInstrumentType)
        End Function

        ''' <summary>
        ''' Same argument order as the foster-child member above: server, clinic, then
        ''' FamilyIdentifier. The FM variant below swaps the clinic id and the identifier.
        ''' </summary>
        Public Function IssueEBTFoodBenefitsByFamilyIdentifier(ByVal DisconnectedServerID As Integer, ByVal SelectedClinicId As Integer, ByVal FamilyIdentifier As String, ByVal FoodInstrument As Crossroads.Model.FoodInstrument, ByVal FoodInstrumentType As Crossroads.Model.FoodInstrumentTypeEnum) As Crossroads.Model.FoodIssuanceReturnObject Implements FoodDataService.IFoodDataService.IssueEBTFoodBenefitsByFamilyIdentifier
            Return MyBase.Channel.IssueEBTFoodBenefitsByFamilyIdentifier(DisconnectedServerID, SelectedClinicId, FamilyIdentifier, FoodInstrument, FoodInstrumentType)
        End Function

        ''' <summary>
        ''' FamilyIdentifier comes before SelectedClinicId here, the reverse of
        ''' IssueEBTFoodBenefitsByFamilyIdentifier. The instrument is a FarmersMarketFoodInstrument
        ''' rather than a FoodInstrument.
        ''' </summary>
        Public Function IssueFMEBTFoodBenefitsByFamilyIdentifier(ByVal DisconnectedServerID As Integer, ByVal FamilyIdentifier As String, ByVal SelectedClinicId As Integer, ByVal FMFoodInstrument As Crossroads.Model.FarmersMarketFoodInstrument, ByVal FoodInstrumentType As Crossroads.Model.FoodInstrumentTypeEnum) As Crossroads.Model.FoodIssuanceReturnObject Implements FoodDataService.IFoodDataService.IssueFMEBTFoodBenefitsByFamilyIdentifier
            Return MyBase.Channel.IssueFMEBTFoodBenefitsByFamilyIdentifier(DisconnectedServerID, FamilyIdentifier, SelectedClinicId, FMFoodInstrument, FoodInstrumentType)
        End Function

        ''' <summary>
        ''' Like the FM family member above, the String identifier precedes the clinic id.
        ''' </summary>
        Public Function IssueFMEBTFoodBenefitsForFosterChild(ByVal DisconnectedServerID As Integer, ByVal ParticipantID As String, ByVal SelectedClinicId As Integer, ByVal FMFoodInstrument As Crossroads.Model.FarmersMarketFoodInstrument, ByVal FoodInstrumentType As Crossroads.Model.FoodInstrumentTypeEnum) As Crossroads.Model.FoodIssuanceReturnObject Implements FoodDataService.IFoodDataService.IssueFMEBTFoodBenefitsForFosterChild
            Return MyBase.Channel.IssueFMEBTFoodBenefitsForFosterChild(DisconnectedServerID, ParticipantID, SelectedClinicId, FMFoodInstrument, FoodInstrumentType)
        End Function

        ''' <summary>
        ''' Foster-child counterpart of GetEBTFamilyAggregatedBenefitBalanceFIList, keyed by
        ''' IndividualID and FamilyIdentifier instead of FamilyID and FamilyWICID.
        ''' </summary>
        Public Function GetFosterChildEBTAggregatedBenefitBalanceFIList(ByVal IndividualID As Integer, ByVal FamilyIdentifier As String) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetFosterChildEBTAggregatedBenefitBalanceFIList
            Return MyBase.Channel.GetFosterChildEBTAggregatedBenefitBalanceFIList(IndividualID, FamilyIdentifier)
        End Function

        ''' <summary>
        ''' Single-instrument counterpart of the foster-child list member above, with the same two
        ''' arguments.
        ''' </summary>
        Public Function GetFosterChildCurrentMonthEBTAggregatedBenefitBalanceFoodInstrument(ByVal IndividualID As Integer, ByVal FamilyIdentifier As String) As Crossroads.Model.FoodInstrument Implements FoodDataService.IFoodDataService.GetFosterChildCurrentMonthEBTAggregatedBenefitBalanceFoodInstrument
            Return MyBase.Channel.GetFosterChildCurrentMonthEBTAggregatedBenefitBalanceFoodInstrument(IndividualID, FamilyIdentifier)
        End Function

        ''' <summary>
        ''' Keyed by an individual id rather than a family id. Both are Integer, so the compiler
        ''' cannot tell them apart.
        ''' </summary>
        Public Function GetCurrentMonthFoodInstrumentsByFosterIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetCurrentMonthFoodInstrumentsByFosterIndividualID
            Return MyBase.Channel.GetCurrentMonthFoodInstrumentsByFosterIndividualID(IndividualID)
        End Function

        ''' <summary>
        ''' FamilyID and FosterChildID are both Integer with FamilyID first; a swap compiles and
        ''' sends each id in the other slot.
        ''' </summary>
        Public Function GetCurrentMonthVoidedDetails(ByVal FamilyID As Integer, ByVal FosterChildID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.EBTVoidDetail) Implements FoodDataService.IFoodDataService.GetCurrentMonthVoidedDetails
            Return MyBase.Channel.GetCurrentMonthVoidedDetails(FamilyID, FosterChildID)
        End Function

        ''' <summary>
        ''' Foster-child counterpart of GetEBTCurrentMonthBenefitBalance. The second argument is a
        ''' String participant id, not a family WIC id.
        ''' </summary>
        Public Function GetFosterChildEBTCurrentMonthBenefitBalance(ByVal FosterIndividualID As Integer, ByVal ParticipantID As String) As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceAggregation) Implements FoodDataService.IFoodDataService.GetFosterChildEBTCurrentMonthBenefitBalance
            Return MyBase.Channel.GetFosterChildEBTCurrentMonthBenefitBalance(FosterIndividualID, ParticipantID)
        End Function

        ''' <summary>
        ''' The three agency and clinic ids are Nullable. Sending Nothing for one is a different
        ''' request from sending 0.
        ''' </summary>
        Public Function GetIssuedFormulaFromInventoryOrWarehouse(ByVal ClinicID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal StateAgencyID As System.Nullable(Of Integer), ByVal WICFamilyID As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal IncludeFormulaWarehouseInSearch As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FormulaIssued) Implements FoodDataService.IFoodDataService.GetIssuedFormulaFromInventoryOrWarehouse
            ' StartDate and EndDate are plain Date, so unlike the Nullable ids they always carry a
            ' value. WICFamilyID is a String and is sent as null when the caller passes Nothing.
            Return MyBase.Channel.GetIssuedFormulaFromInventoryOrWarehouse(ClinicID, LocalAgencyID, StateAgencyID, WICFamilyID, StartDate, EndDate, IncludeFormulaWarehouseInSearch)
        End Function

        ''' <summary>
        ''' Fetches many instruments in one round trip: 50 ids cost one request here, but 50
        ''' separate calls to GetFoodInstrument.
        ''' </summary>
        Public Function GetFoodInstrumentsByIds(ByVal FoodInstrumentIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetFoodInstrumentsByIds
            Return MyBase.Channel.GetFoodInstrumentsByIds(FoodInstrumentIDs)
        End Function

        ''' <summary>
        ''' Returns an EBTResponseMessage rather than throwing for every outcome, so callers must
        ''' inspect the response even when the call returns normally.
        ''' </summary>
        Public Function IssueEBTCard(ByVal request As Crossroads.Model.EBTCardIssuanceRequest) As Crossroads.Model.EBTResponseMessage Implements FoodDataService.IFoodDataService.IssueEBTCard
            Return MyBase.Channel.IssueEBTCard(request)
        End Function

        ''' <summary>
        ''' Takes the same EBTUpdateCardStatusRequest type as DeactivateEBTCardLocalOnly and
        ''' UpdateEBTFarmersMarketCardStatus, so one request object fits all three.
        ''' </summary>
        Public Function UpdateEBTCardStatus(ByVal request As Crossroads.Model.EBTUpdateCardStatusRequest) As Crossroads.Model.EBTResponseMessage Implements FoodDataService.IFoodDataService.UpdateEBTCardStatus
            Return MyBase.Channel.UpdateEBTCardStatus(request)
        End Function

        ''' <summary>
        ''' Same request type as UpdateEBTCardStatus, but the result is an Integer rather than an
        ''' EBTResponseMessage, so the two cannot be handled by the same response code.
        ''' </summary>
        Public Function DeactivateEBTCardLocalOnly(ByVal request As Crossroads.Model.EBTUpdateCardStatusRequest) As Integer Implements FoodDataService.IFoodDataService.DeactivateEBTCardLocalOnly
            Return MyBase.Channel.DeactivateEBTCardLocalOnly(request)
        End Function

        ''' <summary>
        ''' Farmers market counterpart of UpdateEBTCardStatus, with the same request and response
        ''' types.
        ''' </summary>
        Public Function UpdateEBTFarmersMarketCardStatus(ByVal request As Crossroads.Model.EBTUpdateCardStatusRequest) As Crossroads.Model.EBTResponseMessage Implements FoodDataService.IFoodDataService.UpdateEBTFarmersMarketCardStatus
            Return MyBase.Channel.UpdateEBTFarmersMarketCardStatus(request)
        End Function

        ''' <summary>
        ''' Shares EBTCardReplacementRequest with ReplaceEBTCard; only the operation invoked
        ''' differs.
        ''' </summary>
        Public Function ReplaceEBTFarmersMarketCard(ByVal request As Crossroads.Model.EBTCardReplacementRequest) As Crossroads.Model.EBTResponseMessage Implements FoodDataService.IFoodDataService.ReplaceEBTFarmersMarketCard
            Return MyBase.Channel.ReplaceEBTFarmersMarketCard(request)
        End Function

        ''' <summary>
        ''' Same request and response types as ReplaceEBTFarmersMarketCard.
        ''' </summary>
        Public Function ReplaceEBTCard(ByVal request As Crossroads.Model.EBTCardReplacementRequest) As Crossroads.Model.EBTResponseMessage Implements FoodDataService.IFoodDataService.ReplaceEBTCard
            Return MyBase.Channel.ReplaceEBTCard(request)
        End Function

        ''' <summary>
        ''' Like the other card operations, the outcome is carried in the returned
        ''' EBTResponseMessage.
        ''' </summary>
        Public Function UnlockEBTCardPIN(ByVal request As Crossroads.Model.EBTUnlockPINRequest) As Crossroads.Model.EBTResponseMessage Implements FoodDataService.IFoodDataService.UnlockEBTCardPIN
            Return MyBase.Channel.UnlockEBTCardPIN(request)
        End Function

        ''' <summary>
        ''' Uses the same EBTCardIssuanceFilter type as GetFarmersMarketCardIssuances, so one filter
        ''' object can serve both. Each member returns its own response type.
        ''' </summary>
        Public Function GetCardIssuances(ByVal request As Crossroads.Model.EBTCardIssuanceFilter) As Crossroads.Model.EBTCardIssuanceSearchResponse Implements FoodDataService.IFoodDataService.GetCardIssuances
            Return MyBase.Channel.GetCardIssuances(request)
        End Function

        ''' <summary>
        ''' Farmers market counterpart of GetCardIssuances, taking the same filter type.
        ''' </summary>
        Public Function GetFarmersMarketCardIssuances(ByVal request As Crossroads.Model.EBTCardIssuanceFilter) As Crossroads.Model.EBTFarmersMarketCardIssuanceSearchResponse Implements FoodDataService.IFoodDataService.GetFarmersMarketCardIssuances
            Return MyBase.Channel.GetFarmersMarketCardIssuances(request)
        End Function

        ''' <summary>
        ''' Returns an EBTResponseMessage. CreateOrUpdateCertificationEBA below returns an
        ''' EBTUpdateCertificationResponse, so their results are handled differently.
        ''' </summary>
        Public Function CreateOrUpdateEBA(ByVal request As Crossroads.Model.EBTUpdateEBARequest) As Crossroads.Model.EBTResponseMessage Implements FoodDataService.IFoodDataService.CreateOrUpdateEBA
            Return MyBase.Channel.CreateOrUpdateEBA(request)
        End Function

        ''' <summary>
        ''' Returns the same EBTUpdateCertificationResponse type as InactivateEBA and ReactivateEBA.
        ''' </summary>
        Public Function CreateOrUpdateCertificationEBA(ByVal request As Crossroads.Model.EBTUpdateCertificationEBARequest) As Crossroads.Model.EBTUpdateCertificationResponse Implements FoodDataService.IFoodDataService.CreateOrUpdateCertificationEBA
            Return MyBase.Channel.CreateOrUpdateCertificationEBA(request)
        End Function

        ''' <summary>
        ''' Each Nullable id sent as Nothing arrives as null, not 0, so "no id" and id 0 are
        ''' different requests.
        ''' </summary>
        Public Function CreateNewEBTUpdateEBARequest(ByVal clinicID As System.Nullable(Of Integer), ByVal IsReinstatement As Boolean, ByVal familyID As System.Nullable(Of Integer), ByVal fosterIndividualID As System.Nullable(Of Integer), ByVal mockParticipantID As System.Nullable(Of Integer)) As Crossroads.Model.EBTUpdateEBARequest Implements FoodDataService.IFoodDataService.CreateNewEBTUpdateEBARequest
            Return MyBase.Channel.CreateNewEBTUpdateEBARequest(clinicID, IsReinstatement, familyID, fosterIndividualID, mockParticipantID)
        End Function

        ''' <summary>
        ''' Each EBA state change has its own request type (inactive, reactivate, certification),
        ''' but all three share this response type.
        ''' </summary>
        Public Function InactivateEBA(ByVal request As Crossroads.Model.EBTUpdateInactiveEBARequest) As Crossroads.Model.EBTUpdateCertificationResponse Implements FoodDataService.IFoodDataService.InactivateEBA
            Return MyBase.Channel.InactivateEBA(request)
        End Function

        ''' <summary>
        ''' Takes no arguments and returns one Boolean. The service chooses the certifications, and
        ''' the single request is bounded by the binding's send timeout.
        ''' </summary>
        Public Function EBTProcessInactiveCertificationsForEOD() As Boolean Implements FoodDataService.IFoodDataService.EBTProcessInactiveCertificationsForEOD
            Return MyBase.Channel.EBTProcessInactiveCertificationsForEOD()
        End Function

        ''' <summary>
        ''' Takes no arguments, so the whole summary list comes back in one reply sized by the
        ''' service.
        ''' </summary>
        Public Function GetVendorMinimumInventoryValidationDetailSummaries() As System.Collections.Generic.List(Of Crossroads.Model.VendorMinimumInventoryDetailSummary) Implements FoodDataService.IFoodDataService.GetVendorMinimumInventoryValidationDetailSummaries
            Return MyBase.Channel.GetVendorMinimumInventoryValidationDetailSummaries()
        End Function

        ''' <summary>
        ''' Reactivation counterpart of InactivateEBA, with the same response type.
        ''' </summary>
        Public Function ReactivateEBA(ByVal request As Crossroads.Model.EBTUpdateReactivateEBARequest) As Crossroads.Model.EBTUpdateCertificationResponse Implements FoodDataService.IFoodDataService.ReactivateEBA
            Return MyBase.Channel.ReactivateEBA(request)
        End Function

        ''' <summary>
        ''' Each pair in FoodSubcategories is read as Item1 and Item2. The order in each pair is the
        ''' only contract.
        ''' </summary>
        Public Function ChangePrescriptionsBasedOnNewRebateContract(ByVal PriorRebateContractEffectiveDate As Date, ByVal NewRebateContractEffectiveDate As Date, ByVal FoodSubcategories As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer))) As Boolean Implements FoodDataService.IFoodDataService.ChangePrescriptionsBasedOnNewRebateContract
            ' PriorRebateContractEffectiveDate comes before NewRebateContractEffectiveDate and
            ' both are plain Date, so swapping them compiles and sends the dates reversed.
            Return MyBase.Channel.ChangePrescriptionsBasedOnNewRebateContract(PriorRebateContractEffectiveDate, NewRebateContractEffectiveDate, FoodSubcategories)
        End Function

        ''' <summary>
        ''' The filter object is sent whole, and a list of search results comes back. Nothing is
        ''' paged on this side.
        ''' </summary>
        Public Function SearchForIndividualToFoodInstruments(ByVal filter As Crossroads.Model.FoodInstrumentSearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.IndividualToFoodInstrumentSearchResult) Implements FoodDataService.IFoodDataService.SearchForIndividualToFoodInstruments
            Return MyBase.Channel.SearchForIndividualToFoodInstruments(filter)
        End Function

        ''' <summary>
        ''' BenefitsToIssue comes before BenefitsToVoid and both are List(Of
        ''' FoodIssuanceAggregation), so swapping them compiles and reverses what is issued and what
        ''' is voided.
        ''' </summary>
        Public Function ReplaceCurrentEBTBenefits(ByVal DisconnectedServerID As Integer, ByVal CurrentFamilyID As Integer, ByVal SelectedClinicID As Integer, ByVal CurrentFamilyFirstUseDate As Date, ByVal CurrentFamilyLastUseDate As Date, ByVal BenefitsToIssue As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceAggregation), ByVal BenefitsToVoid As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceAggregation), ByVal SelectedIndividualParticipations As System.Collections.Generic.List(Of Crossroads.Model.Participation)) As System.Collections.Generic.List(Of Crossroads.Model.EBTRequestResponsePair(Of Crossroads.Model.EBTAdjustBenefitsRequest)) Implements FoodDataService.IFoodDataService.ReplaceCurrentEBTBenefits
            Return MyBase.Channel.ReplaceCurrentEBTBenefits(DisconnectedServerID, CurrentFamilyID, SelectedClinicID, CurrentFamilyFirstUseDate, CurrentFamilyLastUseDate, BenefitsToIssue, BenefitsToVoid, SelectedIndividualParticipations)
        End Function

        ''' <summary>
        ''' Takes the same eight arguments as ReplaceCurrentEBTBenefits but returns one
        ''' FoodIssuanceReturnObject instead of a list of request/response pairs.
        ''' </summary>
        Public Function ReplaceCurrentEBTFormulaBenefits(ByVal DisconnectedServerID As Integer, ByVal CurrentFamilyID As Integer, ByVal SelectedClinicID As Integer, ByVal CurrentFamilyFirstUseDate As Date, ByVal CurrentFamilyLastUseDate As Date, ByVal BenefitsToIssue As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceAggregation), ByVal BenefitsToVoid As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceAggregation), ByVal SelectedIndividualParticipations As System.Collections.Generic.List(Of Crossroads.Model.Participation)) As Crossroads.Model.FoodIssuanceReturnObject Implements FoodDataService.IFoodDataService.ReplaceCurrentEBTFormulaBenefits
            Return MyBase.Channel.ReplaceCurrentEBTFormulaBenefits(DisconnectedServerID, CurrentFamilyID, SelectedClinicID, CurrentFamilyFirstUseDate, CurrentFamilyLastUseDate, BenefitsToIssue, BenefitsToVoid, SelectedIndividualParticipations)
        End Function

        ''' <summary>
        ''' Takes no arguments, so the service decides which year of totals to return.
        ''' </summary>
        Public Function GetRecentOneYearMonthlyTotals() As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose) Implements FoodDataService.IFoodDataService.GetRecentOneYearMonthlyTotals
            Return MyBase.Channel.GetRecentOneYearMonthlyTotals()
        End Function

        ''' <summary>
        ''' ParticipationMonthID comes first here, unlike the CalculateEbt members, which take the
        ''' agency first. Both are Integer, so the wrong order still compiles.
        ''' </summary>
        Public Function GetTotalFIRedemptionPaidAmount(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Decimal Implements FoodDataService.IFoodDataService.GetTotalFIRedemptionPaidAmount
            Return MyBase.Channel.GetTotalFIRedemptionPaidAmount(ParticipationMonthID, StateAgencyID)
        End Function

        ''' <summary>
        ''' Dictionary keys compare by the full Date, time of day included, so a lookup must use the
        ''' exact key value sent. The indexer throws KeyNotFoundException for a month not present;
        ''' use TryGetValue.
        ''' </summary>
        Public Function GetMonthlyFIRedemptionPaidAmount(ByVal stateAgencyID As Integer) As System.Collections.Generic.Dictionary(Of Date, Decimal) Implements FoodDataService.IFoodDataService.GetMonthlyFIRedemptionPaidAmount
            Return MyBase.Channel.GetMonthlyFIRedemptionPaidAmount(stateAgencyID)
        End Function

        ''' <summary>
        ''' IncludeSent is a plain Boolean with no default, so every call states which batches it
        ''' wants.
        ''' </summary>
        Public Function GetAutoBenefitsBatchIssuances(ByVal IncludeSent As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.AutoBenefitsBatchIssuance) Implements FoodDataService.IFoodDataService.GetAutoBenefitsBatchIssuances
            Return MyBase.Channel.GetAutoBenefitsBatchIssuances(IncludeSent)
        End Function

        ''' <summary>
        ''' StateAgencyID comes first here, the opposite of GetTotalFIRedemptionPaidAmount, even
        ''' though both return a Decimal for a month.
        ''' </summary>
        Public Function GetRebateAmountByParticipationMonth(ByVal StateAgencyID As Integer, ByVal ParticipationMonthID As Integer) As Decimal Implements FoodDataService.IFoodDataService.GetRebateAmountByParticipationMonth
            Return MyBase.Channel.GetRebateAmountByParticipationMonth(StateAgencyID, ParticipationMonthID)
        End Function

        ''' <summary>
        ''' One request per state agency; the list of monthly category totals comes back whole.
        ''' </summary>
        Public Function GetRecentOneYearWICCategoryMonthlyTotals(ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory) Implements FoodDataService.IFoodDataService.GetRecentOneYearWICCategoryMonthlyTotals
            Return MyBase.Channel.GetRecentOneYearWICCategoryMonthlyTotals(stateAgencyID)
        End Function

        ''' <summary>
        ''' Month first, then agency, as in the other GetTotalFoodInstruments members.
        ''' </summary>
        Public Function GetTotalFoodInstrumentsIssuedNotExpired(ByVal participationMonthID As Integer, ByVal stateAgencyID As Integer) As Integer Implements FoodDataService.IFoodDataService.GetTotalFoodInstrumentsIssuedNotExpired
            Return MyBase.Channel.GetTotalFoodInstrumentsIssuedNotExpired(participationMonthID, stateAgencyID)
        End Function

        ''' <summary>
        ''' Same month-then-agency order as GetTotalFoodInstrumentsIssuedNotExpired.
        ''' </summary>
        Public Function GetTotalFoodInstrumentsRedeemed(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Integer Implements FoodDataService.IFoodDataService.GetTotalFoodInstrumentsRedeemed
            Return MyBase.Channel.GetTotalFoodInstrumentsRedeemed(ParticipationMonthID, StateAgencyID)
        End Function

        ''' <summary>
        ''' Same month-then-agency order as the members above.
        ''' </summary>
        Public Function GetTotalFoodInstrumentsVoided(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Integer Implements FoodDataService.IFoodDataService.GetTotalFoodInstrumentsVoided
            Return MyBase.Channel.GetTotalFoodInstrumentsVoided(ParticipationMonthID, StateAgencyID)
        End Function

        ''' <summary>
        ''' Same month-then-agency order; the Integer count is returned unchanged.
        ''' </summary>
        Public Function GetTotalFoodInstrumentsExpired(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Integer Implements FoodDataService.IFoodDataService.GetTotalFoodInstrumentsExpired
            Return MyBase.Channel.GetTotalFoodInstrumentsExpired(ParticipationMonthID, StateAgencyID)
        End Function

        ''' <summary>
        ''' Takes no arguments, so the three-year range is decided on the service side.
        ''' </summary>
        Public Function GetMonthlyTotalsforthePastThreeYears() As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose) Implements FoodDataService.IFoodDataService.GetMonthlyTotalsforthePastThreeYears
            Return MyBase.Channel.GetMonthlyTotalsforthePastThreeYears()
        End Function

        ''' <summary>
        ''' The MonthEndClose object is ByVal and is not updated from the reply, so the Integer
        ''' result is the only output.
        ''' </summary>
        Public Function SaveOrUpdateMonthlyTotals(ByVal MonthlyTotal As Crossroads.Model.MonthEndClose) As Integer Implements FoodDataService.IFoodDataService.SaveOrUpdateMonthlyTotals
            Return MyBase.Channel.SaveOrUpdateMonthlyTotals(MonthlyTotal)
        End Function

        ''' <summary>
        ''' Sends the participations list in one request and returns a separate List(Of Integer).
        ''' The objects passed in are not updated from the reply.
        ''' </summary>
        Public Function InsertFMParticipations(ByVal FMParticipations As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketParticipation)) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.InsertFMParticipations
            Return MyBase.Channel.InsertFMParticipations(FMParticipations)
        End Function

        ''' <summary>
        ''' Sends all combined instrument-and-participation items in one request and returns a
        ''' single FarmersMarketIssuanceReturnObject for the batch.
        ''' </summary>
        Public Function InsertFMFoodInstrumentAndParticipations(ByVal Participations As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFIAndParticipation)) As Crossroads.Model.FarmersMarketIssuanceReturnObject Implements FoodDataService.IFoodDataService.InsertFMFoodInstrumentAndParticipations
            Return MyBase.Channel.InsertFMFoodInstrumentAndParticipations(Participations)
        End Function

        ''' <summary>
        ''' FSID and MedicalDocumentationID are both Integer, with FSID first; the order is enforced
        ''' only by position.
        ''' </summary>
        Public Function GetFoodsubcategoryInMedicalDocumentationDetail(ByVal FSID As Integer, ByVal MedicalDocumentationID As Integer) As Integer Implements FoodDataService.IFoodDataService.GetFoodsubcategoryInMedicalDocumentationDetail
            Return MyBase.Channel.GetFoodsubcategoryInMedicalDocumentationDetail(FSID, MedicalDocumentationID)
        End Function

        ''' <summary>
        ''' Sends the id list and returns Individual objects. Nothing here relates each result to an
        ''' input id by position.
        ''' </summary>
        Public Function GetAllFoodInstrumentParticipantsForCurrentMonth(ByVal IDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Individual) Implements FoodDataService.IFoodDataService.GetAllFoodInstrumentParticipantsForCurrentMonth
            Return MyBase.Channel.GetAllFoodInstrumentParticipantsForCurrentMonth(IDs)
        End Function

        ''' <summary>
        ''' The product link is ByVal, so the Integer result is all that returns.
        ''' GetFoodSubcategoryToProductbyProductId reads the same type.
        ''' </summary>
        Public Function AddOrUpdateFoodSubcategoryProduct(ByVal foodSubcategoryProduct As Crossroads.Model.FoodSubcategoryProduct) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateFoodSubcategoryProduct
            Return MyBase.Channel.AddOrUpdateFoodSubcategoryProduct(foodSubcategoryProduct)
        End Function

        ''' <summary>
        ''' Fetches details for many instruments in one request, where GetFoodInstrumentDetailsList
        ''' takes one FoodInstrumentID per call.
        ''' </summary>
        Public Function GetFoodInstrumentDetailsForMultipleFoodInstruments(ByVal FIIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail) Implements FoodDataService.IFoodDataService.GetFoodInstrumentDetailsForMultipleFoodInstruments
            Return MyBase.Channel.GetFoodInstrumentDetailsForMultipleFoodInstruments(FIIDs)
        End Function

        ''' <summary>
        ''' Month comes before Year and both are Integer. Calling with (2024, 3) compiles and sends
        ''' 2024 as the month.
        ''' </summary>
        Public Function GetParticipantsByClinicIDList(ByVal Month As Integer, ByVal Year As Integer, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Individual) Implements FoodDataService.IFoodDataService.GetParticipantsByClinicIDList
            Return MyBase.Channel.GetParticipantsByClinicIDList(Month, Year, ClinicIDs)
        End Function

        ''' <summary>
        ''' Same Month, Year and ClinicIDs order as GetParticipantsByClinicIDList.
        ''' </summary>
        Public Function GetFormulaIssuancesByClinicIDList(ByVal Month As Integer, ByVal Year As Integer, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Participation) Implements FoodDataService.IFoodDataService.GetFormulaIssuancesByClinicIDList
            Return MyBase.Channel.GetFormulaIssuancesByClinicIDList(Month, Year, ClinicIDs)
        End Function

        ''' <summary>
        ''' Both id lists are ByRef and are replaced by the lists in the reply. The Boolean result
        ''' carries no ids.
        ''' </summary>
        Public Function InsertDelayedSignatureParticipations(ByVal Participations As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureParticipation), ByRef FoodInstrumentParticipationIDList As System.Collections.Generic.List(Of Integer), ByRef ParticipationIDList As System.Collections.Generic.List(Of Integer)) As Boolean Implements FoodDataService.IFoodDataService.InsertDelayedSignatureParticipations
            Return MyBase.Channel.InsertDelayedSignatureParticipations(Participations, FoodInstrumentParticipationIDList, ParticipationIDList)
        End Function

        ''' <summary>
        ''' Takes a clinicId after the status id. The farmers market counterpart,
        ''' GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFICreationStatusID, has no
        ''' clinic argument.
        ''' </summary>
        Public Function GetDelayedSignatureFoodInstrumentParticipationsByFICreationStatusID(ByVal FamilyID As Integer, ByVal FICreationStatusID As Integer, ByVal clinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation) Implements FoodDataService.IFoodDataService.GetDelayedSignatureFoodInstrumentParticipationsByFICreationStatusID
            Return MyBase.Channel.GetDelayedSignatureFoodInstrumentParticipationsByFICreationStatusID(FamilyID, FICreationStatusID, clinicId)
        End Function

        ''' <summary>
        ''' Takes no arguments, so the current year is decided on the service side.
        ''' </summary>
        Public Function GetAvailableMonthsforCurrentYear() As System.Collections.Generic.List(Of Crossroads.Model.ParticipationMonth) Implements FoodDataService.IFoodDataService.GetAvailableMonthsforCurrentYear
            Return MyBase.Channel.GetAvailableMonthsforCurrentYear()
        End Function

        ''' <summary>
        ''' month comes before year; with both Integer, (2024, 3) compiles and sends 2024 as the
        ''' month.
        ''' </summary>
        Public Function GetParticipationMonthByMonth(ByVal month As Integer, ByVal year As Integer) As Crossroads.Model.ParticipationMonth Implements FoodDataService.IFoodDataService.GetParticipationMonthByMonth
            Return MyBase.Channel.GetParticipationMonthByMonth(month, year)
        End Function

        ''' <summary>
        ''' Deletes by id list and returns one Boolean for the whole list.
        ''' </summary>
        Public Function DeleteDelayedSignatureParticipations(ByVal delayedSignatureParticipationIds As System.Collections.Generic.List(Of Integer)) As Boolean Implements FoodDataService.IFoodDataService.DeleteDelayedSignatureParticipations
            Return MyBase.Channel.DeleteDelayedSignatureParticipations(delayedSignatureParticipationIds)
        End Function

        ''' <summary>
        ''' Saves the full list in one request. A single Boolean covers all items.
        ''' </summary>
        Public Function SaveorUpdateDelayedSignatureParticipationToFoodInstruments(ByVal delayedSignatureParticipationToFoodInstruments As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation)) As Boolean Implements FoodDataService.IFoodDataService.SaveorUpdateDelayedSignatureParticipationToFoodInstruments
            Return MyBase.Channel.SaveorUpdateDelayedSignatureParticipationToFoodInstruments(delayedSignatureParticipationToFoodInstruments)
        End Function

        ''' <summary>
        ''' One request and one Boolean for the whole batch; the list passed in is not updated from
        ''' the reply.
        ''' </summary>
        Public Function SaveAutoBenefitsBatchIssuances(ByVal issuances As System.Collections.Generic.List(Of Crossroads.Model.AutoBenefitsBatchIssuance)) As Boolean Implements FoodDataService.IFoodDataService.SaveAutoBenefitsBatchIssuances
            Return MyBase.Channel.SaveAutoBenefitsBatchIssuances(issuances)
        End Function

        ''' <summary>
        ''' FamilyID comes before IndividualID and both are Integer, so a swap compiles silently.
        ''' </summary>
        Public Function GetCurrentMonthFoodInstrumentsByFamilyId(ByVal FamilyID As Integer, ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetCurrentMonthFoodInstrumentsByFamilyId
            Return MyBase.Channel.GetCurrentMonthFoodInstrumentsByFamilyId(FamilyID, IndividualID)
        End Function

        ''' <summary>
        ''' Returns Nullable(Of Date). Test HasValue first, because reading Value when it is Nothing
        ''' throws InvalidOperationException.
        ''' </summary>
        Public Function GetCurrentMonthFoodInstrumentLastUseDateByFamilyID(ByVal FamilyID As Integer) As System.Nullable(Of Date) Implements FoodDataService.IFoodDataService.GetCurrentMonthFoodInstrumentLastUseDateByFamilyID
            Return MyBase.Channel.GetCurrentMonthFoodInstrumentLastUseDateByFamilyID(FamilyID)
        End Function

        ''' <summary>
        ''' Sends a list of classification ids and returns Food items. Nothing here groups the
        ''' result by classification.
        ''' </summary>
        Public Function GetMedicalFoodsByFoodClassifications(ByVal foodClassificationIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Food) Implements FoodDataService.IFoodDataService.GetMedicalFoodsByFoodClassifications
            Return MyBase.Channel.GetMedicalFoodsByFoodClassifications(foodClassificationIDs)
        End Function

        ''' <summary>
        ''' One Boolean for the whole list. InsertFoodInstrumentParticipations, by contrast, returns
        ''' a List(Of Integer).
        ''' </summary>
        Public Function SaveorUpdateFoodInstrumentParticipations(ByVal foodInstrumentParticipations As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentParticipation)) As Boolean Implements FoodDataService.IFoodDataService.SaveorUpdateFoodInstrumentParticipations
            Return MyBase.Channel.SaveorUpdateFoodInstrumentParticipations(foodInstrumentParticipations)
        End Function

        ''' <summary>
        ''' Returns Participation objects for one instrument.
        ''' GetParticipationsByFoodInstrumentIDList covers many instruments in one round trip.
        ''' </summary>
        Public Function GetParticipationsbyFoodInstrumentId(ByVal foodInstrumentId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Participation) Implements FoodDataService.IFoodDataService.GetParticipationsbyFoodInstrumentId
            Return MyBase.Channel.GetParticipationsbyFoodInstrumentId(foodInstrumentId)
        End Function

        ''' <summary>
        ''' Deletes by a list of link ids and returns one Boolean for the batch.
        ''' </summary>
        Public Function DeleteDelayedSignatureParticipationstoFoodInstruments(ByVal DelayedSignatureParticipationstoFoodInstrumentIds As System.Collections.Generic.List(Of Integer)) As Boolean Implements FoodDataService.IFoodDataService.DeleteDelayedSignatureParticipationstoFoodInstruments
            Return MyBase.Channel.DeleteDelayedSignatureParticipationstoFoodInstruments(DelayedSignatureParticipationstoFoodInstrumentIds)
        End Function

        ''' <summary>
        ''' A Sub, so the caller gets no id or status back; only an exception reports failure.
        ''' GetTodayMedicaidVerification reads by IndividualID.
        ''' </summary>
        Public Sub AddMedicaidVerification(ByVal verification As Crossroads.Model.MedicaidVerification) Implements FoodDataService.IFoodDataService.AddMedicaidVerification
            MyBase.Channel.AddMedicaidVerification(verification)
        End Sub

        ''' <summary>
        ''' Nullable result: check HasValue before Value.
        ''' </summary>
        Public Function GetNextFoodIssuanceDate(ByVal IndividualID As Integer) As System.Nullable(Of Date) Implements FoodDataService.IFoodDataService.GetNextFoodIssuanceDate
            Return MyBase.Channel.GetNextFoodIssuanceDate(IndividualID)
        End Function

        ''' <summary>
        ''' A Sub, so an exception is the only failure signal the caller gets.
        ''' </summary>
        Public Sub SaveDelayedSignatureIssuanceForReplacement(ByVal FoodInstruments As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument), ByVal ExistingParticipationIDs As System.Collections.Generic.List(Of Integer), ByVal isDisconnected As Boolean) Implements FoodDataService.IFoodDataService.SaveDelayedSignatureIssuanceForReplacement
            MyBase.Channel.SaveDelayedSignatureIssuanceForReplacement(FoodInstruments, ExistingParticipationIDs, isDisconnected)
        End Sub

        Public Sub SaveReplacementIssuanceParticipation(ByVal FoodInstrumentIDs As System.Collections.Generic.List(Of Integer)) Implements FoodDataService.IFoodDataService.SaveReplacementIssuanceParticipation
            ' A Sub taking only ids. Nothing comes back, and failure shows only as an exception.
            MyBase.Channel.SaveReplacementIssuanceParticipation(FoodInstrumentIDs)
        End Sub

        Public Function GetTodayMedicaidVerification(ByVal IndividualID As Integer) As Crossroads.Model.MedicaidVerification Implements FoodDataService.IFoodDataService.GetTodayMedicaidVerification
            ' Returns a single MedicaidVerification for the individual. This member adds no
            ' handling for the case where none exists.
            Return MyBase.Channel.GetTodayMedicaidVerification(IndividualID)
        End Function

        Public Function GetDelayedSignatureFoodInstrumenttoParticipationsbyFoodInstrumentId(ByVal foodinstrumentId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation) Implements FoodDataService.IFoodDataService.GetDelayedSignatureFoodInstrumenttoParticipationsbyFoodInstrumentId
            ' Looks up by one food instrument id.
            ' GetDelayedSignatureFoodInstrumentParticipationsByFIIDList covers a list of ids in
            ' one request.
            Return MyBase.Channel.GetDelayedSignatureFoodInstrumenttoParticipationsbyFoodInstrumentId(foodinstrumentId)
        End Function

        Public Function GetCurrentParticipationMonth() As Crossroads.Model.ParticipationMonth Implements FoodDataService.IFoodDataService.GetCurrentParticipationMonth
            ' Takes no arguments, so the current month is decided by the service. Each call is a
            ' separate round trip.
            Return MyBase.Channel.GetCurrentParticipationMonth()
        End Function

        Public Function GetWICCategoryMonthlyTotalsInRange(ByVal stateAgencyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory) Implements FoodDataService.IFoodDataService.GetWICCategoryMonthlyTotalsInRange
            ' StartDate and EndDate are plain Date with time included, and are sent after the
            ' agency id.
            Return MyBase.Channel.GetWICCategoryMonthlyTotalsInRange(stateAgencyID, StartDate, EndDate)
        End Function

        Public Function GetFoodBenefitData(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodBenefitData) Implements FoodDataService.IFoodDataService.GetFoodBenefitData
            ' One FamilyID per request; the FoodBenefitData list comes back whole.
            Return MyBase.Channel.GetFoodBenefitData(FamilyID)
        End Function

        Public Function GetAllFoodClassifications() As System.Collections.Generic.List(Of Crossroads.Model.FoodClassification) Implements FoodDataService.IFoodDataService.GetAllFoodClassifications
            ' Takes no arguments, so the whole classification list comes in one reply.
            Return MyBase.Channel.GetAllFoodClassifications()
        End Function

        Public Function GetFoodPrescriptionAggregatedByIndividual(ByVal Individuals As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescriptionAggregation) Implements FoodDataService.IFoodDataService.GetFoodPrescriptionAggregatedByIndividual
            ' Sends the individual id list in one request and returns aggregations. Their relation
            ' to the input ids is decided by the service.
            Return MyBase.Channel.GetFoodPrescriptionAggregatedByIndividual(Individuals)
        End Function

        Public Function GetRebateContractbyId(ByVal Id As Integer) As Crossroads.Model.RebateContract Implements FoodDataService.IFoodDataService.GetRebateContractbyId
            ' One Integer id per request; the RebateContract is returned as the reply carries it.
            Return MyBase.Channel.GetRebateContractbyId(Id)
        End Function

        Public Function GetRecentMonthWICCategoryTotals(ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory) Implements FoodDataService.IFoodDataService.GetRecentMonthWICCategoryTotals
            ' Takes only the agency, so which month counts as recent is decided by the service.
            Return MyBase.Channel.GetRecentMonthWICCategoryTotals(stateAgencyID)
        End Function

        Public Function GetMonthWicCategoryTotals(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory) Implements FoodDataService.IFoodDataService.GetMonthWicCategoryTotals
            ' Agency first, then month, matching the CalculateEbt members.
            Return MyBase.Channel.GetMonthWicCategoryTotals(stateAgencyID, participationMonthID)
        End Function

        Public Sub CreateMonthlyTotalWicCategoryRecords(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) Implements FoodDataService.IFoodDataService.CreateMonthlyTotalWicCategoryRecords
            ' A Sub with agency first and month second. It returns nothing, so an exception is the
            ' only failure signal.
            MyBase.Channel.CreateMonthlyTotalWicCategoryRecords(stateAgencyID, participationMonthID)
        End Sub

        ''' <summary>
        ''' Keys are full Date values, time of day included. Look months up with TryGetValue, since
        ''' the indexer throws KeyNotFoundException for a missing month.
        ''' </summary>
        Public Function GetMonthlyParticipationCountByLocalAgency(ByVal LocalAgencyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.Dictionary(Of Date, Integer) Implements FoodDataService.IFoodDataService.GetMonthlyParticipationCountByLocalAgency
            Return MyBase.Channel.GetMonthlyParticipationCountByLocalAgency(LocalAgencyID, StartDate, EndDate)
        End Function

        ''' <summary>
        ''' Same key rules as GetMonthlyParticipationCountByLocalAgency: exact Date keys, and
        ''' TryGetValue for months that may be missing.
        ''' </summary>
        Public Function GetMonthlyParticipationCountByClinic(ByVal ClinicID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.Dictionary(Of Date, Integer) Implements FoodDataService.IFoodDataService.GetMonthlyParticipationCountByClinic
            Return MyBase.Channel.GetMonthlyParticipationCountByClinic(ClinicID, StartDate, EndDate)
        End Function

        ''' <summary>
        ''' Same Date-key lookup rules as the other monthly participation counts.
        ''' </summary>
        Public Function GetMonthlyParticipationCountByCounty(ByVal CountyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.Dictionary(Of Date, Integer) Implements FoodDataService.IFoodDataService.GetMonthlyParticipationCountByCounty
            Return MyBase.Channel.GetMonthlyParticipationCountByCounty(CountyID, StartDate, EndDate)
        End Function

        ''' <summary>
        ''' Same Date-key lookup rules as the other monthly participation counts.
        ''' </summary>
        Public Function GetMonthlyParticipationCountByZipCode(ByVal ZipCodeID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.Dictionary(Of Date, Integer) Implements FoodDataService.IFoodDataService.GetMonthlyParticipationCountByZipCode
            Return MyBase.Channel.GetMonthlyParticipationCountByZipCode(ZipCodeID, StartDate, EndDate)
        End Function

        ''' <summary>
        ''' A Sub: nothing comes back to confirm the update, so only an exception signals failure.
        ''' </summary>
        Public Sub UpdateFoodListByFoodCategory(ByVal FoodClassificationID As Integer, ByVal FoodCategoryID As Integer, ByVal MaxQty As Decimal, ByVal MedcalDocQty As Decimal) Implements FoodDataService.IFoodDataService.UpdateFoodListByFoodCategory
            ' MaxQty and MedcalDocQty are both Decimal and adjacent, so their order is enforced
            ' only by position. FoodClassificationID and FoodCategoryID are likewise two adjacent
            ' Integers.
            MyBase.Channel.UpdateFoodListByFoodCategory(FoodClassificationID, FoodCategoryID, MaxQty, MedcalDocQty)
        End Sub

        Public Function GetAllFoodSubcategories() As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory) Implements FoodDataService.IFoodDataService.GetAllFoodSubcategories
            ' Takes no arguments, so every subcategory the service returns comes in one reply.
            Return MyBase.Channel.GetAllFoodSubcategories()
        End Function

        Public Function GetFoodByFoodSubcategory(ByVal FoodSubcategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Food) Implements FoodDataService.IFoodDataService.GetFoodByFoodSubcategory
            ' Same Integer-in, Food-list-out shape as GetFood, which also takes a subcategory id.
            Return MyBase.Channel.GetFoodByFoodSubcategory(FoodSubcategoryID)
        End Function

        Public Function GetAllUPCAuthorizations() As System.Collections.Generic.List(Of Crossroads.Model.UpcAuthorization) Implements FoodDataService.IFoodDataService.GetAllUPCAuthorizations
            ' Takes no arguments, so the whole list arrives in one reply, bounded by the binding's
            ' MaxReceivedMessageSize.
            Return MyBase.Channel.GetAllUPCAuthorizations()
        End Function

        ''' <summary>
        ''' The result nests a Tuple of three Strings inside Item2. Those Strings are positional,
        ''' read as Item2.Item1 to Item2.Item3.
        ''' </summary>
        Public Function GetEBTRedemptionTransactionDetails(ByVal EBTRedemptionTransactionID As Integer) As System.Tuple(Of Crossroads.Model.EBTRedemptionTransaction, System.Tuple(Of String, String, String)) Implements FoodDataService.IFoodDataService.GetEBTRedemptionTransactionDetails
            Return MyBase.Channel.GetEBTRedemptionTransactionDetails(EBTRedemptionTransactionID)
        End Function

        Public Function GetAllEBTTransactionDetailsForClinicView(ByVal startdate As System.Nullable(Of Date), ByVal enddate As System.Nullable(Of Date), ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.JournalTransactionHistory) Implements FoodDataService.IFoodDataService.GetAllEBTTransactionDetailsForClinicView
            ' startdate and enddate are both Nullable and are sent as null when Nothing. ClinicID
            ' is a plain Integer and is always sent.
            Return MyBase.Channel.GetAllEBTTransactionDetailsForClinicView(startdate, enddate, ClinicID)
        End Function

        ''' <summary>
        ''' Use the same criteria for GetAllEBTTransactionCountForVendorView so the count matches
        ''' the rows returned.
        ''' </summary>
        Public Function GetAllEBTTransactionDetailsForVendorView(ByVal criteria As Crossroads.Model.EBTTransactionByVendorSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.JournalTransactionHistory) Implements FoodDataService.IFoodDataService.GetAllEBTTransactionDetailsForVendorView
            Return MyBase.Channel.GetAllEBTTransactionDetailsForVendorView(criteria)
        End Function

        ''' <summary>
        ''' The count uses the criteria object as given. Any difference from the criteria used for
        ''' the detail list makes the two disagree.
        ''' </summary>
        Public Function GetAllEBTTransactionCountForVendorView(ByVal criteria As Crossroads.Model.EBTTransactionByVendorSearchCriteria) As Integer Implements FoodDataService.IFoodDataService.GetAllEBTTransactionCountForVendorView
            Return MyBase.Channel.GetAllEBTTransactionCountForVendorView(criteria)
        End Function

        ''' <summary>
        ''' The Boolean and the String come back together as Item1 and Item2. A normal return can
        ''' carry any Boolean, so callers must test Item1 rather than rely on an exception.
        ''' </summary>
        Public Function ProcessEBTCardChangeStatus(ByVal CardStatus As System.Collections.Generic.List(Of Crossroads.Model.EBTCardStatusChangeRequest)) As System.Tuple(Of Boolean, String) Implements FoodDataService.IFoodDataService.ProcessEBTCardChangeStatus
            Return MyBase.Channel.ProcessEBTCardChangeStatus(CardStatus)
        End Function

        Public Function GetFoodSubcategoryID(ByVal _FoodCategoryID As Integer, ByVal _SubcategoryCode As String) As Integer Implements FoodDataService.IFoodDataService.GetFoodSubcategoryID
            ' _FoodCategoryID is an Integer and _SubcategoryCode a String. The Integer result
            ' comes straight from the service.
            Return MyBase.Channel.GetFoodSubcategoryID(_FoodCategoryID, _SubcategoryCode)
        End Function

        ''' <summary>
        ''' As with ProcessEBTCardChangeStatus, test Item1 of the returned tuple; a normal return
        ''' alone says nothing about its value.
        ''' </summary>
        Public Function SaveEBTRedemptionTransaction(ByVal EbtRedemptionTransactionList As System.Collections.Generic.List(Of Crossroads.Model.EBTRedemptionTransaction)) As System.Tuple(Of Boolean, String) Implements FoodDataService.IFoodDataService.SaveEBTRedemptionTransaction
            Return MyBase.Channel.SaveEBTRedemptionTransaction(EbtRedemptionTransactionList)
        End Function

        ''' <summary>
        ''' Test Item1 of the returned tuple; Item2 travels with it in the same reply.
        ''' </summary>
        Public Function SaveFMRedemptionTransaction(ByVal FmRedemptionTransactionList As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketEBTRedemptionTransaction)) As System.Tuple(Of Boolean, String) Implements FoodDataService.IFoodDataService.SaveFMRedemptionTransaction
            Return MyBase.Channel.SaveFMRedemptionTransaction(FmRedemptionTransactionList)
        End Function

        ''' <summary>
        ''' One clinic per request. GetDealyedSignatureFoodInstrumentsbyFamilyId narrows the same
        ''' query by family as well.
        ''' </summary>
        Public Function GetAllDelayedSignatureFoodInstruments(ByVal clinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetAllDelayedSignatureFoodInstruments
            Return MyBase.Channel.GetAllDelayedSignatureFoodInstruments(clinicId)
        End Function

        Public Function GetDealyedSignatureFoodInstrumentsbyFamilyId(ByVal familyId As Integer, ByVal clinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetDealyedSignatureFoodInstrumentsbyFamilyId
            ' familyId comes before clinicId and both are Integer, so a swap compiles silently.
            Return MyBase.Channel.GetDealyedSignatureFoodInstrumentsbyFamilyId(familyId, clinicId)
        End Function

        Public Function GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFMFoodInstrumentFMParticipation) Implements FoodDataService.IFoodDataService.GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByClinicID
            ' Farmers market counterpart of the clinic-scoped delayed-signature participation
            ' query.
            Return MyBase.Channel.GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByClinicID(ClinicID)
        End Function

        Public Function GetAllDelayedSignatureFarmersMarketFoodInstruments(ByVal clinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument) Implements FoodDataService.IFoodDataService.GetAllDelayedSignatureFarmersMarketFoodInstruments
            ' Returns FarmersMarketFoodInstrument items for the clinic, unlike
            ' GetAllDelayedSignatureFoodInstruments, which returns FoodInstrument.
            Return MyBase.Channel.GetAllDelayedSignatureFarmersMarketFoodInstruments(clinicId)
        End Function

        Public Function GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFamilyID(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFMFoodInstrumentFMParticipation) Implements FoodDataService.IFoodDataService.GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFamilyID
            ' Same result type as the clinic and individual variants, keyed here by FamilyID.
            Return MyBase.Channel.GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFamilyID(FamilyID)
        End Function

        Public Function GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFMFoodInstrumentFMParticipation) Implements FoodDataService.IFoodDataService.GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByIndividualID
            ' Keyed by IndividualID; the signature alone does not tell it apart from a family id.
            Return MyBase.Channel.GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByIndividualID(IndividualID)
        End Function

        Public Function GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFICreationStatusID(ByVal FamilyID As Integer, ByVal FICreationStatusID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFMFoodInstrumentFMParticipation) Implements FoodDataService.IFoodDataService.GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFICreationStatusID
            ' Takes no clinic argument, unlike the non-farmers-market variant, which also takes a
            ' clinicId.
            Return MyBase.Channel.GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFICreationStatusID(FamilyID, FICreationStatusID)
        End Function

        Public Function SaveOrUpdateDelayedSignatureFMParticipationToFMFIs(ByVal DsFMPtoFMFIList As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFMFoodInstrumentFMParticipation)) As Boolean Implements FoodDataService.IFoodDataService.SaveOrUpdateDelayedSignatureFMParticipationToFMFIs
            ' Saves the whole link list in one request and returns one Boolean.
            Return MyBase.Channel.SaveOrUpdateDelayedSignatureFMParticipationToFMFIs(DsFMPtoFMFIList)
        End Function

        Public Function InsertDelayedSignatureFMParticipations(ByVal FMParticipations As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFarmersMarketParticipation), ByRef FMFIParticipationIDList As System.Collections.Generic.List(Of Integer), ByRef FMParticipationIDList As System.Collections.Generic.List(Of Integer)) As Boolean Implements FoodDataService.IFoodDataService.InsertDelayedSignatureFMParticipations
            ' FMFIParticipationIDList and FMParticipationIDList are ByRef and are overwritten from
            ' the reply, as in InsertDelayedSignatureParticipations. Pass variables so the lists
            ' are kept.
            Return MyBase.Channel.InsertDelayedSignatureFMParticipations(FMParticipations, FMFIParticipationIDList, FMParticipationIDList)
        End Function

        ''' <summary>
        ''' Keys are Tuple(Of Integer, Integer), which compare by value, so a new Tuple.Create(a, b)
        ''' finds an existing entry. A pair not in the reply makes the indexer throw
        ''' KeyNotFoundException.
        ''' </summary>
        Public Function GetFoodInstrumentCountByTypeAndStatus(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As System.Collections.Generic.Dictionary(Of System.Tuple(Of Integer, Integer), Integer) Implements FoodDataService.IFoodDataService.GetFoodInstrumentCountByTypeAndStatus
            Return MyBase.Channel.GetFoodInstrumentCountByTypeAndStatus(stateAgencyID, participationMonthID)
        End Function

        Public Function GetFoodInstrumentIssuanceByDateRangeAndClinicIDList(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetFoodInstrumentIssuanceByDateRangeAndClinicIDList
            ' StartDate and EndDate are plain Date and precede the clinic list; a reversed range
            ' is sent as given.
            Return MyBase.Channel.GetFoodInstrumentIssuanceByDateRangeAndClinicIDList(StartDate, EndDate, ClinicIDs)
        End Function

        Public Function GetAllIndividualsFoodInstrumentIssuancesByCertificationDateRangeAndClinicIDList(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of System.Tuple(Of Crossroads.Model.Certification, System.Collections.Generic.List(Of System.Tuple(Of Crossroads.Model.FoodInstrument, Crossroads.Model.Signature)))) Implements FoodDataService.IFoodDataService.GetAllIndividualsFoodInstrumentIssuancesByCertificationDateRangeAndClinicIDList
            ' Each result pairs a Certification (Item1) with a list of FoodInstrument and
            ' Signature pairs (Item2). Reading a signature therefore means Item2(i).Item2, and
            ' every level is positional.
            Return MyBase.Channel.GetAllIndividualsFoodInstrumentIssuancesByCertificationDateRangeAndClinicIDList(StartDate, EndDate, ClinicIDs)
        End Function

        Public Function GetFoodCategoryID(ByVal FoodCategoryCode As String) As Integer Implements FoodDataService.IFoodDataService.GetFoodCategoryID
            ' Takes a String code and returns an Integer. Any handling of an unknown code is left
            ' to the service.
            Return MyBase.Channel.GetFoodCategoryID(FoodCategoryCode)
        End Function

        ''' <summary>
        ''' Test Item1 of the returned tuple; returning without an exception does not fix its value.
        ''' </summary>
        Public Function SaveEBTDailyBenefitTransaction(ByVal EbtDailyBenefitTransactionList As System.Collections.Generic.List(Of Crossroads.Model.EBTBenefitActivity)) As System.Tuple(Of Boolean, String) Implements FoodDataService.IFoodDataService.SaveEBTDailyBenefitTransaction
            Return MyBase.Channel.SaveEBTDailyBenefitTransaction(EbtDailyBenefitTransactionList)
        End Function

        ''' <summary>
        ''' Test Item1 of the returned tuple, as with the other list-save calls.
        ''' </summary>
        Public Function WICVendorOperationalActivationTransaction(ByVal WICVendorOperationalActivationList As System.Collections.Generic.List(Of Crossroads.Model.VendorEBTOperationalActivation)) As System.Tuple(Of Boolean, String) Implements FoodDataService.IFoodDataService.WICVendorOperationalActivationTransaction
            Return MyBase.Channel.WICVendorOperationalActivationTransaction(WICVendorOperationalActivationList)
        End Function

        Public Function SaveEBTACHPaymentRequest(ByVal EBTACHPaymentRequest As Crossroads.Model.EBTACHPaymentRequest) As Integer Implements FoodDataService.IFoodDataService.SaveEBTACHPaymentRequest
            ' The payment request is ByVal and is not updated from the reply, so the Integer
            ' result is the only output.
            Return MyBase.Channel.SaveEBTACHPaymentRequest(EBTACHPaymentRequest)
        End Function

        Public Function GetAllEBTACHPaymentsRequest() As System.Collections.Generic.List(Of Crossroads.Model.EBTACHPaymentRequest) Implements FoodDataService.IFoodDataService.GetAllEBTACHPaymentsRequest
            ' Takes no arguments, so every payment request the service returns arrives in one
            ' reply.
            Return MyBase.Channel.GetAllEBTACHPaymentsRequest()
        End Function

        Public Function VoidEBTFoodInstruments(ByVal DisconnectedServerID As Integer, ByVal selectedClinicId As Integer, ByVal foodInstrumentIds As System.Collections.Generic.List(Of Integer), ByVal voidReasonId As Integer, ByVal voidDate As Date, ByVal voidinWIC As Boolean) As Crossroads.Model.FoodIssuanceReturnObject Implements FoodDataService.IFoodDataService.VoidEBTFoodInstruments
            ' voidReasonId sits between the id list and the date, and voidinWIC is a plain Boolean
            ' with no default. Every call must state both.
            Return MyBase.Channel.VoidEBTFoodInstruments(DisconnectedServerID, selectedClinicId, foodInstrumentIds, voidReasonId, voidDate, voidinWIC)
        End Function

        Public Function VoidFMEBTFoodInstruments(ByVal DisconnectedServerID As Integer, ByVal selectedClinicId As Integer, ByVal foodInstrumentIds As System.Collections.Generic.List(Of Integer), ByVal voidReasonId As Integer, ByVal voidDate As Date, ByVal voidinWIC As Boolean) As Crossroads.Model.FoodIssuanceReturnObject Implements FoodDataService.IFoodDataService.VoidFMEBTFoodInstruments
            ' Same six arguments as VoidEBTFoodInstruments, but applied through the farmers market
            ' operation.
            Return MyBase.Channel.VoidFMEBTFoodInstruments(DisconnectedServerID, selectedClinicId, foodInstrumentIds, voidReasonId, voidDate, voidinWIC)
        End Function

        Public Function GetFoodPrescriptionsByIndividualIDs(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer), ByVal FDTU As Date) As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescription) Implements FoodDataService.IFoodDataService.GetFoodPrescriptionsByIndividualIDs
            ' FDTU is a plain Date and is sent with its time of day.
            ' GetFoodPrescriptionsUsedForTheBenefitsIssued takes the same arguments.
            Return MyBase.Channel.GetFoodPrescriptionsByIndividualIDs(IndividualIDs, FDTU)
        End Function

        Public Function GetFoodPrescriptionsUsedForTheBenefitsIssued(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer), ByVal FDTU As Date) As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescription) Implements FoodDataService.IFoodDataService.GetFoodPrescriptionsUsedForTheBenefitsIssued
            ' Same argument shape as GetFoodPrescriptionsByIndividualIDs; the two differ only in
            ' the operation invoked.
            Return MyBase.Channel.GetFoodPrescriptionsUsedForTheBenefitsIssued(IndividualIDs, FDTU)
        End Function

        Public Function GetCurrentParticipationMonthFoodPrescriptions(ByVal IndividualIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescription) Implements FoodDataService.IFoodDataService.GetCurrentParticipationMonthFoodPrescriptions
            ' Takes no date, so the service decides the current month.
            Return MyBase.Channel.GetCurrentParticipationMonthFoodPrescriptions(IndividualIDList)
        End Function

        Public Function GetCardsAndCardHolders(ByVal WicID As String, ByVal cardNumber As String, ByVal MaxreqCount As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CardholderSearchResult) Implements FoodDataService.IFoodDataService.GetCardsAndCardHolders
            ' WicID and cardNumber are both String and adjacent, so a swap compiles. MaxreqCount
            ' is passed through without any range check here.
            Return MyBase.Channel.GetCardsAndCardHolders(WicID, cardNumber, MaxreqCount)
        End Function

        ''' <summary>
        ''' Only startdate can be Nothing. enddate is a plain Date and is always sent as a value.
        ''' </summary>
        Public Function GetEBTTransactionDetailsByPaidDate(ByVal startdate As System.Nullable(Of Date), ByVal enddate As Date) As System.Collections.Generic.List(Of Crossroads.Model.EBTRedemptionTransactionDetail) Implements FoodDataService.IFoodDataService.GetEBTTransactionDetailsByPaidDate
            Return MyBase.Channel.GetEBTTransactionDetailsByPaidDate(startdate, enddate)
        End Function

        Public Function GetFICount(ByVal filter As Crossroads.Model.FISearchFilter) As Integer Implements FoodDataService.IFoodDataService.GetFICount
            ' Pass the same filter given to GetFISearchResultPage so the total matches the pages.
            Return MyBase.Channel.GetFICount(filter)
        End Function

        ''' <summary>
        ''' Use the filter given to GetFICount so pages and total agree. For example, 103 records at
        ''' 20 per page make 6 pages, the last holding 3.
        ''' </summary>
        Public Function GetFISearchResultPage(ByVal startRecord As Integer, ByVal recordCount As Integer, ByVal sortFields As System.Collections.Generic.List(Of Crossroads.Model.SortDescription), ByVal filter As Crossroads.Model.FISearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentSearchHelperClass) Implements FoodDataService.IFoodDataService.GetFISearchResultPage
            ' startRecord and recordCount are both Integer and adjacent, so swapping them
            ' compiles. sortFields should stay the same across pages so rows do not shift.
            Return MyBase.Channel.GetFISearchResultPage(startRecord, recordCount, sortFields, filter)
        End Function

        ''' <summary>
        ''' Keys are Integer. Use TryGetValue for ids that may be missing, since the indexer throws
        ''' KeyNotFoundException.
        ''' </summary>
        Public Function GetFIDetailsPreviews(ByVal pageSize As Integer, ByVal recordCount As Integer, ByVal sortFields As System.Collections.Generic.List(Of Crossroads.Model.SortDescription), ByVal filter As Crossroads.Model.FISearchFilter) As System.Collections.Generic.Dictionary(Of Integer, String) Implements FoodDataService.IFoodDataService.GetFIDetailsPreviews
            ' pageSize and recordCount are both Integer, so their order is enforced only by
            ' position.
            Return MyBase.Channel.GetFIDetailsPreviews(pageSize, recordCount, sortFields, filter)
        End Function

        Public Function GetYearEndCloseRecordCount(ByVal filter As Crossroads.Model.YearEndCloseFilter) As Integer Implements FoodDataService.IFoodDataService.GetYearEndCloseRecordCount
            ' Pass the same filter given to GetYearEndClosePage.
            Return MyBase.Channel.GetYearEndCloseRecordCount(filter)
        End Function

        ''' <summary>
        ''' Pair with GetYearEndCloseRecordCount using the same filter, so the page and the total
        ''' describe the same rows.
        ''' </summary>
        Public Function GetYearEndClosePage(ByVal startRecord As Integer, ByVal recordCount As Integer, ByVal filter As Crossroads.Model.YearEndCloseFilter) As System.Collections.Generic.List(Of Crossroads.Model.ParticipationMonth) Implements FoodDataService.IFoodDataService.GetYearEndClosePage
            Return MyBase.Channel.GetYearEndClosePage(startRecord, recordCount, filter)
        End Function

        ''' <summary>
        ''' A Sub whose only results are the three ByRef lists, replaced when the reply arrives.
        ''' Pass variables: a property or a value in parentheses passes a temporary, and the results
        ''' are lost.
        ''' </summary>
        Public Sub GetEBTBenefitDetails(ByRef BenefitsIssued As System.Collections.Generic.List(Of Crossroads.Model.CatHelper), ByRef BenefitsVoided As System.Collections.Generic.List(Of Crossroads.Model.CatHelper), ByRef BenefitsRedeemed As System.Collections.Generic.List(Of Crossroads.Model.CatHelper), ByVal ParticipationMonth As Crossroads.Model.ParticipationMonth, ByVal StateAgencyID As Integer) Implements FoodDataService.IFoodDataService.GetEBTBenefitDetails
            MyBase.Channel.GetEBTBenefitDetails(BenefitsIssued, BenefitsVoided, BenefitsRedeemed, ParticipationMonth, StateAgencyID)
        End Sub

        ''' <summary>
        ''' Results come back only through the three ByRef lists. Pass variables so the returned
        ''' lists land in them.
        ''' </summary>
        Public Sub GetFoodBenefitDetails(ByRef BenefitsIssued As System.Collections.Generic.List(Of Crossroads.Model.CatHelper), ByRef BenefitsVoided As System.Collections.Generic.List(Of Crossroads.Model.CatHelper), ByRef BenefitsRedeemed As System.Collections.Generic.List(Of Crossroads.Model.CatHelper), ByVal ParticipationMonth As Crossroads.Model.ParticipationMonth, ByVal StateAgencyID As Integer) Implements FoodDataService.IFoodDataService.GetFoodBenefitDetails
            MyBase.Channel.GetFoodBenefitDetails(BenefitsIssued, BenefitsVoided, BenefitsRedeemed, ParticipationMonth, StateAgencyID)
        End Sub

        ''' <summary>
        ''' Results come back only through the two ByRef lists. Pass variables, not expressions.
        ''' </summary>
        Public Sub GetEBTBenefitActivityDetails(ByRef FoodBenefitsIssued As System.Collections.Generic.List(Of Crossroads.Model.CatHelper), ByRef FoodBenefitsVoided As System.Collections.Generic.List(Of Crossroads.Model.CatHelper), ByVal ParticipationMonth As Crossroads.Model.ParticipationMonth, ByVal StateAgencyID As Integer) Implements FoodDataService.IFoodDataService.GetEBTBenefitActivityDetails
            MyBase.Channel.GetEBTBenefitActivityDetails(FoodBenefitsIssued, FoodBenefitsVoided, ParticipationMonth, StateAgencyID)
        End Sub

        Public Function GetWasFoodInstrumentIssuedAsEBT(ByVal FoodInstrumentID As Integer) As Boolean Implements FoodDataService.IFoodDataService.GetWasFoodInstrumentIssuedAsEBT
            ' Looks up one instrument per request; the Boolean is the service's answer.
            Return MyBase.Channel.GetWasFoodInstrumentIssuedAsEBT(FoodInstrumentID)
        End Function

        Public Function GetWICCategoryMonthlyTotalsInRangeByParticipationMonth(ByVal StateAgencyID As Integer, ByVal StartParticipationMonthID As Integer, ByVal EndParticipationMonthID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory) Implements FoodDataService.IFoodDataService.GetWICCategoryMonthlyTotalsInRangeByParticipationMonth
            ' Range by participation month ids, not by dates. Start comes before end, and both are
            ' Integer.
            Return MyBase.Channel.GetWICCategoryMonthlyTotalsInRangeByParticipationMonth(StateAgencyID, StartParticipationMonthID, EndParticipationMonthID)
        End Function

        Public Function GetParticipationMonthsInRangeByID(ByVal StartParticipationMonthID As Integer, ByVal EndParticipationMonthID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ParticipationMonth) Implements FoodDataService.IFoodDataService.GetParticipationMonthsInRangeByID
            ' Both are Integer month ids, start first; a reversed pair is sent as given.
            Return MyBase.Channel.GetParticipationMonthsInRangeByID(StartParticipationMonthID, EndParticipationMonthID)
        End Function

        ''' <summary>
        ''' Keys are Integer ids. A key not in the reply makes the indexer throw
        ''' KeyNotFoundException, so use TryGetValue.
        ''' </summary>
        Public Function GetAverageFoodPricesByCategory(ByVal effectiveDate As Date) As System.Collections.Generic.Dictionary(Of Integer, Decimal) Implements FoodDataService.IFoodDataService.GetAverageFoodPricesByCategory
            Return MyBase.Channel.GetAverageFoodPricesByCategory(effectiveDate)
        End Function

        ''' <summary>
        ''' Returns a plain Date, which has no null case. In VB, comparing it with Nothing compares
        ''' it with Date.MinValue.
        ''' </summary>
        Public Function GetFoodLastUseDateForFamily(ByVal FamilyID As Integer) As Date Implements FoodDataService.IFoodDataService.GetFoodLastUseDateForFamily
            Return MyBase.Channel.GetFoodLastUseDateForFamily(FamilyID)
        End Function

        Public Function CheckifFoodInstrumentcontainsFailureVoidTransaction(ByVal foodInstrumentId As Integer) As Boolean Implements FoodDataService.IFoodDataService.CheckifFoodInstrumentcontainsFailureVoidTransaction
            ' One id per request; the Boolean comes from the service.
            ' GetFoodInstrumentIDListWithFailedEBTVoidTransactions checks many ids in one round
            ' trip.
            Return MyBase.Channel.CheckifFoodInstrumentcontainsFailureVoidTransaction(foodInstrumentId)
        End Function

        Public Function GetMaximumFoodQuantityByCategory(ByVal FoodCategoryID As Integer, ByVal FoodClassificationID As Integer) As Decimal Implements FoodDataService.IFoodDataService.GetMaximumFoodQuantityByCategory
            ' FoodCategoryID comes first here, while GetFoodByFoodClassificationAndFoodSubcategory
            ' takes the classification id first. Both are Integer, so a call copied between them
            ' compiles.
            Return MyBase.Channel.GetMaximumFoodQuantityByCategory(FoodCategoryID, FoodClassificationID)
        End Function

        Public Function GetParticipationsByFoodInstrumentIDList(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Participation) Implements FoodDataService.IFoodDataService.GetParticipationsByFoodInstrumentIDList
            ' List form of GetParticipationsbyFoodInstrumentId: one request for many instruments.
            Return MyBase.Channel.GetParticipationsByFoodInstrumentIDList(FoodInstrumentIDList)
        End Function

        Public Function GetParticipationsByIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Participation) Implements FoodDataService.IFoodDataService.GetParticipationsByIndividualID
            ' Keyed by IndividualID; the full Participation list comes back in one reply.
            Return MyBase.Channel.GetParticipationsByIndividualID(IndividualID)
        End Function

        Public Function GetParticipationIdbyDelayedSignatureParticipationId(ByVal delayedSignatureparticipationId As Integer) As Integer Implements FoodDataService.IFoodDataService.GetParticipationIdbyDelayedSignatureParticipationId
            ' Maps one id to another. The Integer returned comes straight from the service, with
            ' no special case for a missing mapping.
            Return MyBase.Channel.GetParticipationIdbyDelayedSignatureParticipationId(delayedSignatureparticipationId)
        End Function

        Public Function GetAllEBTActivityHistoryforFamily(ByVal FamilyID As Integer, ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.EBTActivityHistory) Implements FoodDataService.IFoodDataService.GetAllEBTActivityHistoryforFamily
            ' FamilyID comes before IndividualID and both are Integer, so a swap compiles.
            Return MyBase.Channel.GetAllEBTActivityHistoryforFamily(FamilyID, IndividualID)
        End Function

        Public Function FoodCommunicationMailMerge(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue, ByVal CommunicationTemplate As Crossroads.Model.CommunicationTemplate) As String Implements FoodDataService.IFoodDataService.FoodCommunicationMailMerge
            ' Both objects are sent whole, and the merged text comes back as a single String.
            Return MyBase.Channel.FoodCommunicationMailMerge(CommunicationQueue, CommunicationTemplate)
        End Function

        Public Function DeleteFarmersMarketRedemptionPeriod(ByVal id As Integer) As Boolean Implements FoodDataService.IFoodDataService.DeleteFarmersMarketRedemptionPeriod
            ' Deletes by Integer id and returns the service's Boolean.
            Return MyBase.Channel.DeleteFarmersMarketRedemptionPeriod(id)
        End Function

        Public Function DeleteFMFoodinstruments(ByVal FIs As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument)) As Boolean Implements FoodDataService.IFoodDataService.DeleteFMFoodinstruments
            ' Sends whole FarmersMarketFoodInstrument objects rather than ids, so the request
            ' grows with each object's fields.
            Return MyBase.Channel.DeleteFMFoodinstruments(FIs)
        End Function

        Public Function DeleteDSFMParticipationstoFMFIs(ByVal DsFMPartToFMFIs As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFMFoodInstrumentFMParticipation)) As Boolean Implements FoodDataService.IFoodDataService.DeleteDSFMParticipationstoFMFIs
            ' Sends whole link objects rather than ids, unlike
            ' DeleteDelayedSignatureParticipationstoFoodInstruments, which takes a list of
            ' Integers.
            Return MyBase.Channel.DeleteDSFMParticipationstoFMFIs(DsFMPartToFMFIs)
        End Function

        Public Function AddOrUpdateFormulaInventoryFoodInstrument(ByVal Model As Crossroads.Model.FormulaInventoryFoodInstrument) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateFormulaInventoryFoodInstrument
            ' The model is ByVal and is not updated from the reply, so the Integer result is the
            ' only output.
            Return MyBase.Channel.AddOrUpdateFormulaInventoryFoodInstrument(Model)
        End Function

        Public Function FindFoodInstrumentsIssuedFromInventory(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.FindFoodInstrumentsIssuedFromInventory
            ' Sends the ids to test and returns a separate list; the argument is not narrowed in
            ' place.
            Return MyBase.Channel.FindFoodInstrumentsIssuedFromInventory(FoodInstrumentIDList)
        End Function

        Public Function GetDelayedSignatureFoodInstrumentParticipationsByFIIDList(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation) Implements FoodDataService.IFoodDataService.GetDelayedSignatureFoodInstrumentParticipationsByFIIDList
            ' List form of the by-instrument delayed-signature lookup: one request for many ids.
            Return MyBase.Channel.GetDelayedSignatureFoodInstrumentParticipationsByFIIDList(FoodInstrumentIDList)
        End Function

        Public Function AddorUpdateFoodInstrumentForcePay(ByVal foodInstrumentForcePay As Crossroads.Model.FoodInstrumentForcePay) As Integer Implements FoodDataService.IFoodDataService.AddorUpdateFoodInstrumentForcePay
            ' The force-pay record is ByVal, so only the Integer result comes back.
            Return MyBase.Channel.AddorUpdateFoodInstrumentForcePay(foodInstrumentForcePay)
        End Function

        Public Function GetDelayedSignatureFoodInstrumentParticipationsByFamilyID(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation) Implements FoodDataService.IFoodDataService.GetDelayedSignatureFoodInstrumentParticipationsByFamilyID
            ' Keyed by FamilyID; compare with the by-individual and by-FI-list variants, which
            ' share the same result type.
            Return MyBase.Channel.GetDelayedSignatureFoodInstrumentParticipationsByFamilyID(FamilyID)
        End Function

        Public Function GetForcePayInstrumentTypeId() As Integer Implements FoodDataService.IFoodDataService.GetForcePayInstrumentTypeId
            ' Takes no arguments, yet each call costs a round trip. A caller needing the value
            ' often has to keep it itself.
            Return MyBase.Channel.GetForcePayInstrumentTypeId()
        End Function

        Public Function GetManualTemplateFoodInstrumentTypeId() As Integer Implements FoodDataService.IFoodDataService.GetManualTemplateFoodInstrumentTypeId
            ' Takes no arguments and, like GetForcePayInstrumentTypeId, makes one round trip per
            ' call.
            Return MyBase.Channel.GetManualTemplateFoodInstrumentTypeId()
        End Function

        Public Function GetFoodInstrumentIDListWithFailedEBTVoidTransactions(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.GetFoodInstrumentIDListWithFailedEBTVoidTransactions
            ' Sends the ids to check and returns a separate List(Of Integer); the argument is left
            ' as passed.
            Return MyBase.Channel.GetFoodInstrumentIDListWithFailedEBTVoidTransactions(FoodInstrumentIDList)
        End Function

        Public Function GetDelayedSignatureFoodInstrumentParticipationsByIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation) Implements FoodDataService.IFoodDataService.GetDelayedSignatureFoodInstrumentParticipationsByIndividualID
            ' Keyed by IndividualID; shares the result type of the family and clinic variants.
            Return MyBase.Channel.GetDelayedSignatureFoodInstrumentParticipationsByIndividualID(IndividualID)
        End Function

        Public Function GetParticipatedIndividualByFoodInstrumentID(ByVal FoodInstrumentID As Integer) As Crossroads.Model.Individual Implements FoodDataService.IFoodDataService.GetParticipatedIndividualByFoodInstrumentID
            ' Returns one Individual for an instrument, with no null handling added here.
            Return MyBase.Channel.GetParticipatedIndividualByFoodInstrumentID(FoodInstrumentID)
        End Function

        Public Function GetFoodInstrumentParticipationsByFoodInstrumentID(ByVal FoodInstrumentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentParticipation) Implements FoodDataService.IFoodDataService.GetFoodInstrumentParticipationsByFoodInstrumentID
            ' Returns FoodInstrumentParticipation items, a different type from the Participation
            ' list returned by GetParticipationsbyFoodInstrumentId for the same id.
            Return MyBase.Channel.GetFoodInstrumentParticipationsByFoodInstrumentID(FoodInstrumentID)
        End Function

        ''' <summary>
        ''' Returns two byte arrays as Item1 and Item2, read by position. The whole FoodInstrument
        ''' is sent in the request, not only its id.
        ''' </summary>
        Public Function GetCheckImage(ByVal FoodInstrument As Crossroads.Model.FoodInstrument) As System.Tuple(Of Byte(), Byte()) Implements FoodDataService.IFoodDataService.GetCheckImage
            Return MyBase.Channel.GetCheckImage(FoodInstrument)
        End Function

        Public Function GetFoodSubCatsAvailableOnPriceSurvey(ByVal peergroupID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory) Implements FoodDataService.IFoodDataService.GetFoodSubCatsAvailableOnPriceSurvey
            ' peergroupID is passed through unchanged; IsFoodSubCatRequiredOnPriceSurvey takes the
            ' same peer group id plus a subcategory id.
            Return MyBase.Channel.GetFoodSubCatsAvailableOnPriceSurvey(peergroupID)
        End Function

        Public Function IsFoodSubCatRequiredOnPriceSurvey(ByVal PeerGroupID As Integer, ByVal FoodSubCatID As Integer) As Boolean Implements FoodDataService.IFoodDataService.IsFoodSubCatRequiredOnPriceSurvey
            ' PeerGroupID comes before FoodSubCatID and both are Integer, so a swap compiles.
            Return MyBase.Channel.IsFoodSubCatRequiredOnPriceSurvey(PeerGroupID, FoodSubCatID)
        End Function

        Public Function GetRebateContractScannedDocuments(ByVal RebateContractID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.RebateContractScannedDocument) Implements FoodDataService.IFoodDataService.GetRebateContractScannedDocuments
            ' Returns the scanned-document records for the contract in one reply, whose size the
            ' binding's MaxReceivedMessageSize must allow.
            Return MyBase.Channel.GetRebateContractScannedDocuments(RebateContractID)
        End Function

        Public Function DidIndividualParticipate(ByVal IndividualID As Integer, ByVal ParticipationMonthID As Integer) As Boolean Implements FoodDataService.IFoodDataService.DidIndividualParticipate
            ' IndividualID comes before ParticipationMonthID and both are Integer, so a swap
            ' compiles and asks about the wrong pair.
            Return MyBase.Channel.DidIndividualParticipate(IndividualID, ParticipationMonthID)
        End Function

        Public Function GetIssuedFoodInstrumentParticipationsByFamilyID(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentParticipation) Implements FoodDataService.IFoodDataService.GetIssuedFoodInstrumentParticipationsByFamilyID
            ' Keyed by FamilyID. GetIssuedOrPreviouslyIssuedFoodInstrumentCount returns only a
            ' count for the same id.
            Return MyBase.Channel.GetIssuedFoodInstrumentParticipationsByFamilyID(FamilyID)
        End Function

        Public Function GetMedicalDocumentationScannedDocuments(ByVal MedicalDocumentationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MedicalDocumentationScannedDocument) Implements FoodDataService.IFoodDataService.GetMedicalDocumentationScannedDocuments
            ' Same shape as GetRebateContractScannedDocuments, keyed here by medical documentation
            ' id.
            Return MyBase.Channel.GetMedicalDocumentationScannedDocuments(MedicalDocumentationID)
        End Function

        Public Function GetIssuedOrPreviouslyIssuedFoodInstrumentCount(ByVal FamilyID As Integer) As Integer Implements FoodDataService.IFoodDataService.GetIssuedOrPreviouslyIssuedFoodInstrumentCount
            ' Returns a count only; the instruments themselves need a separate list query.
            Return MyBase.Channel.GetIssuedOrPreviouslyIssuedFoodInstrumentCount(FamilyID)
        End Function

        Public Function HasBenefitsIssuedForSelectedIndividualsForFutureMonths(ByVal SelectedIndividuals As System.Collections.Generic.List(Of Integer)) As Boolean Implements FoodDataService.IFoodDataService.HasBenefitsIssuedForSelectedIndividualsForFutureMonths
            ' Sends the selected individual ids and returns a single Boolean for the whole set.
            Return MyBase.Channel.HasBenefitsIssuedForSelectedIndividualsForFutureMonths(SelectedIndividuals)
        End Function

        Public Function GetFamilyIssuanceDays(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FamilyIssuanceDay) Implements FoodDataService.IFoodDataService.GetFamilyIssuanceDays
            ' One FamilyID per request; the list of issuance days comes back whole.
            Return MyBase.Channel.GetFamilyIssuanceDays(FamilyID)
        End Function

        ''' <summary>
        ''' A Sub taking the status as the FICreationStatusEnum type. The caller gets no result, so
        ''' an exception is the only failure signal.
        ''' </summary>
        Public Sub ProcessNormalFoodInstrumentsDelayedSignatures(ByVal FamilyID As Integer, ByVal CreationStatus As Crossroads.Model.Lookup.FICreationStatusEnum, ByVal ProvidedDSParticipations As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureParticipation), ByVal ProvidedParticipation As System.Collections.Generic.List(Of Crossroads.Model.Participation), ByVal DsPartToFIs As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation)) Implements FoodDataService.IFoodDataService.ProcessNormalFoodInstrumentsDelayedSignatures
            MyBase.Channel.ProcessNormalFoodInstrumentsDelayedSignatures(FamilyID, CreationStatus, ProvidedDSParticipations, ProvidedParticipation, DsPartToFIs)
        End Sub

        ''' <summary>
        ''' The serial number and printed-date criteria are Nullable. Nothing is sent as null,
        ''' distinct from 0 or any date.
        ''' </summary>
        Public Function GetAllFoodInstrumentsBySearchCriteria(ByVal FamilyID As Integer, ByVal SerialNumber As System.Nullable(Of Integer), ByVal StartingSerialNumber As System.Nullable(Of Integer), ByVal EndingSerialNumber As System.Nullable(Of Integer), ByVal StartingPrintedDate As System.Nullable(Of Date), ByVal EndingPrintedDate As System.Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetAllFoodInstrumentsBySearchCriteria
            Return MyBase.Channel.GetAllFoodInstrumentsBySearchCriteria(FamilyID, SerialNumber, StartingSerialNumber, EndingSerialNumber, StartingPrintedDate, EndingPrintedDate)
        End Function

        Public Function GetFarmersMarketFoodInstrumentsEBTByDateRange(ByVal FromDate As Date, ByVal ToDate As Date, ByVal CurrentFamilyID As String) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument) Implements FoodDataService.IFoodDataService.GetFarmersMarketFoodInstrumentsEBTByDateRange
            ' CurrentFamilyID is a String here, while most members in this class take FamilyID as
            ' an Integer. An Integer passed in converts only when Option Strict is Off.
            Return MyBase.Channel.GetFarmersMarketFoodInstrumentsEBTByDateRange(FromDate, ToDate, CurrentFamilyID)
        End Function

        Public Function GetFarmersMarketFoodInstrumentsEBTByFamilyID(ByVal FamilyID As String, ByVal CurrentFamilyID As String) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument) Implements FoodDataService.IFoodDataService.GetFarmersMarketFoodInstrumentsEBTByFamilyID
            ' Both FamilyID and CurrentFamilyID are String here and adjacent, so swapping them
            ' compiles.
            Return MyBase.Channel.GetFarmersMarketFoodInstrumentsEBTByFamilyID(FamilyID, CurrentFamilyID)
        End Function

        Public Function GetFarmersMarketFoodInstrumentsEBTByEBANumber(ByVal EBANumber As String, ByVal CurrentFamilyID As String) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument) Implements FoodDataService.IFoodDataService.GetFarmersMarketFoodInstrumentsEBTByEBANumber
            ' EBANumber and CurrentFamilyID are both String and adjacent, so their order is
            ' enforced only by position.
            Return MyBase.Channel.GetFarmersMarketFoodInstrumentsEBTByEBANumber(EBANumber, CurrentFamilyID)
        End Function

        Public Function GetFarmersMarketFoodInstrumentEBTBySerialNumber(ByVal SerialNumber As Decimal) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument) Implements FoodDataService.IFoodDataService.GetFarmersMarketFoodInstrumentEBTBySerialNumber
            ' SerialNumber is Decimal here, while GetFarmersMarketFoodInstrumentBySerialNumber
            ' takes an Integer. A Decimal passed to that one converts only with Option Strict Off,
            ' and CInt rounds half to even: 2.5 becomes 2, 3.5 becomes 4.
            Return MyBase.Channel.GetFarmersMarketFoodInstrumentEBTBySerialNumber(SerialNumber)
        End Function

        Public Function GetFarmersMarketFoodInstrumentsEBTByIndividualID(ByVal IndividualID As String, ByVal CurrentFamilyID As String) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument) Implements FoodDataService.IFoodDataService.GetFarmersMarketFoodInstrumentsEBTByIndividualID
            ' IndividualID is a String here, not an Integer, so a numeric id needs conversion
            ' before the call when Option Strict is On.
            Return MyBase.Channel.GetFarmersMarketFoodInstrumentsEBTByIndividualID(IndividualID, CurrentFamilyID)
        End Function

        ''' <summary>
        ''' The serial number arguments here are plain Decimal and cannot be Nothing; only the
        ''' printed dates are Nullable.
        ''' </summary>
        Public Function GetAllFarmersMarketFoodInstrumentsBySearchCriteria(ByVal FamilyID As Integer, ByVal SerialNumber As Decimal, ByVal StartingSerialNumber As Decimal, ByVal EndingSerialNumber As Decimal, ByVal StartingPrintedDate As System.Nullable(Of Date), ByVal EndingPrintedDate As System.Nullable(Of Date), ByVal CurrentFamilyID As String) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument) Implements FoodDataService.IFoodDataService.GetAllFarmersMarketFoodInstrumentsBySearchCriteria
            Return MyBase.Channel.GetAllFarmersMarketFoodInstrumentsBySearchCriteria(FamilyID, SerialNumber, StartingSerialNumber, EndingSerialNumber, StartingPrintedDate, EndingPrintedDate, CurrentFamilyID)
        End Function

        Public Function GetFoodInstrument(ByVal FoodInstrumentID As Integer) As Crossroads.Model.FoodInstrument Implements FoodDataService.IFoodDataService.GetFoodInstrument
            ' One id per request. GetFoodInstrumentsByIds fetches many in one round trip.
            Return MyBase.Channel.GetFoodInstrument(FoodInstrumentID)
        End Function

        Public Function GetFoodInstrumentBySerialNumber(ByVal SerialNumber As Decimal) As Crossroads.Model.FoodInstrument Implements FoodDataService.IFoodDataService.GetFoodInstrumentBySerialNumber
            ' SerialNumber is Decimal, so values beyond Integer.MaxValue (2,147,483,647) can be
            ' sent without conversion.
            Return MyBase.Channel.GetFoodInstrumentBySerialNumber(SerialNumber)
        End Function

        Public Function GetAllFIVoidReasons() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.FIVoidReason) Implements FoodDataService.IFoodDataService.GetAllFIVoidReasons
            ' Takes no arguments, so the full void-reason list comes back in one reply.
            Return MyBase.Channel.GetAllFIVoidReasons()
        End Function

        ''' <summary>
        ''' The Boolean comes from the service, so callers must test it. Transport and service
        ''' errors still arrive as exceptions, not as False.
        ''' </summary>
        Public Function VoidFoodInstruments(ByVal DisconnectedServerID As Integer, ByVal FoodInstrumentList As System.Collections.Generic.List(Of Integer), ByVal VoidReason As Integer, ByVal VoidDate As Date) As Boolean Implements FoodDataService.IFoodDataService.VoidFoodInstruments
            Return MyBase.Channel.VoidFoodInstruments(DisconnectedServerID, FoodInstrumentList, VoidReason, VoidDate)
        End Function

        Public Function ConversionVoidFoodInstruments(ByVal DisconnectedServerID As Integer, ByVal FoodInstrumentList As System.Collections.Generic.List(Of Integer)) As Boolean Implements FoodDataService.IFoodDataService.ConversionVoidFoodInstruments
            ' Takes only the server id and the instrument ids, with no reason or date, unlike
            ' VoidFoodInstruments. The Boolean still has to be checked.
            Return MyBase.Channel.ConversionVoidFoodInstruments(DisconnectedServerID, FoodInstrumentList)
        End Function

        ''' <summary>
        ''' As with VoidFoodInstruments, test the returned Boolean and handle exceptions separately.
        ''' </summary>
        Public Function VoidFarmersMarketFoodInstruments(ByVal FarmersMarketFoodInstrumentListID As System.Collections.Generic.List(Of Integer), ByVal VoidReason As Integer, ByVal VoidDate As Date, ByVal KeepFMParticipationEntry As Boolean) As Boolean Implements FoodDataService.IFoodDataService.VoidFarmersMarketFoodInstruments
            Return MyBase.Channel.VoidFarmersMarketFoodInstruments(FarmersMarketFoodInstrumentListID, VoidReason, VoidDate, KeepFMParticipationEntry)
        End Function

        Public Function GetFoodDistributionRuleMaximumQuantityPerFI(ByVal ID As Integer) As Crossroads.Model.FoodDistributionRuleMaximumQuantityPerFI Implements FoodDataService.IFoodDataService.GetFoodDistributionRuleMaximumQuantityPerFI
            ' Reads one rule by Integer ID; AddOrGetFoodDistributionRuleMaximumQuantityPerFI
            ' returns the same type.
            Return MyBase.Channel.GetFoodDistributionRuleMaximumQuantityPerFI(ID)
        End Function

        ''' <summary>
        ''' maximumQuantityPerFIID is Nullable. Nothing is sent as null, which differs from any id
        ''' value.
        ''' </summary>
        Public Function AddOrGetFoodDistributionRuleMaximumQuantityPerFI(ByVal foodDistributionRuleID As Integer, ByVal maximumQuantityPerFIID As System.Nullable(Of Integer)) As Crossroads.Model.FoodDistributionRuleMaximumQuantityPerFI Implements FoodDataService.IFoodDataService.AddOrGetFoodDistributionRuleMaximumQuantityPerFI
            Return MyBase.Channel.AddOrGetFoodDistributionRuleMaximumQuantityPerFI(foodDistributionRuleID, maximumQuantityPerFIID)
        End Function

        Public Function GetVerbalAlternateFormat() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.VerbalAlternateFormat) Implements FoodDataService.IFoodDataService.GetVerbalAlternateFormat
            ' Takes no arguments, so the list is decided by the service.
            Return MyBase.Channel.GetVerbalAlternateFormat()
        End Function

        Public Function GetFoodByFoodClassificationAndFoodSubcategory(ByVal FoodClassificationID As Integer, ByVal FoodSubcategoryID As Integer) As Crossroads.Model.Food Implements FoodDataService.IFoodDataService.GetFoodByFoodClassificationAndFoodSubcategory
            ' FoodClassificationID comes first; GetMaximumFoodQuantityByCategory takes its
            ' category id first, so calls copied between them swap meanings.
            Return MyBase.Channel.GetFoodByFoodClassificationAndFoodSubcategory(FoodClassificationID, FoodSubcategoryID)
        End Function

        Public Function IsClinicEligibleForFarmersMarketBenefits(ByVal ClinicID As Integer) As Boolean Implements FoodDataService.IFoodDataService.IsClinicEligibleForFarmersMarketBenefits
            ' One clinic per request; the Boolean is the service's answer.
            Return MyBase.Channel.IsClinicEligibleForFarmersMarketBenefits(ClinicID)
        End Function

        Public Function DetermineIfClinicIsInAFarmersMarketSeason(ByVal ClinicID As Integer) As Crossroads.Model.FarmersMarketSeason Implements FoodDataService.IFoodDataService.DetermineIfClinicIsInAFarmersMarketSeason
            ' Returns a FarmersMarketSeason object rather than a Boolean, and no handling is added
            ' here for a clinic outside a season.
            Return MyBase.Channel.DetermineIfClinicIsInAFarmersMarketSeason(ClinicID)
        End Function

        Public Function GetCurrentFarmersMarketFoodInstrumentParticipations(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketParticipation) Implements FoodDataService.IFoodDataService.GetCurrentFarmersMarketFoodInstrumentParticipations
            ' Keyed by FamilyID; returns FarmersMarketParticipation items.
            Return MyBase.Channel.GetCurrentFarmersMarketFoodInstrumentParticipations(FamilyID)
        End Function

        ''' <summary>
        ''' FoodInstrumentID, SerialNumber and both id lists are ByRef and are overwritten from the
        ''' reply. This is the only way the saved ids reach the caller; the Boolean does not carry
        ''' them.
        ''' </summary>
        Public Function AddOrUpdateFarmersMarketFoodInstrument(ByVal FoodInstrument As Crossroads.Model.FarmersMarketFoodInstrument, ByRef FoodInstrumentID As Integer, ByRef SerialNumber As Decimal, ByRef FoodInstrumentParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef ParticipationIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements FoodDataService.IFoodDataService.AddOrUpdateFarmersMarketFoodInstrument
            Return MyBase.Channel.AddOrUpdateFarmersMarketFoodInstrument(FoodInstrument, FoodInstrumentID, SerialNumber, FoodInstrumentParticipationIDs, ParticipationIDs)
        End Function

        Public Function AddorUpdateFarmersMarketFoodInstruments(ByVal farmersMarketFoodInstruments As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument)) As Boolean Implements FoodDataService.IFoodDataService.AddorUpdateFarmersMarketFoodInstruments
            ' Saves a list and returns one Boolean. The single-item
            ' AddOrUpdateFarmersMarketFoodInstrument returns ids through ByRef arguments instead.
            Return MyBase.Channel.AddorUpdateFarmersMarketFoodInstruments(farmersMarketFoodInstruments)
        End Function

        Public Function SaveorUpdateFarmersMarketFoodInstrument(ByVal farmersMarketFoodInstrument As Crossroads.Model.FarmersMarketFoodInstrument) As Crossroads.Model.FarmersMarketFoodInstrument Implements FoodDataService.IFoodDataService.SaveorUpdateFarmersMarketFoodInstrument
            ' Returns a FarmersMarketFoodInstrument rather than ByRef ids, so callers read the
            ' saved values from the returned object.
            Return MyBase.Channel.SaveorUpdateFarmersMarketFoodInstrument(farmersMarketFoodInstrument)
        End Function

        ''' <summary>
        ''' The id, serial number and three id lists are ByRef and are overwritten from the reply.
        ''' Pass variables so the values are kept.
        ''' </summary>
        Public Function AddOrUpdateFoodInstrumentByServerID(ByVal ServerID As Integer, ByVal FoodInstrument As Crossroads.Model.FoodInstrument, ByRef FoodInstrumentID As Integer, ByRef SerialNumber As Decimal, ByRef FoodInstrumentParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef ParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef FoodInstrumentDetailIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements FoodDataService.IFoodDataService.AddOrUpdateFoodInstrumentByServerID
            Return MyBase.Channel.AddOrUpdateFoodInstrumentByServerID(ServerID, FoodInstrument, FoodInstrumentID, SerialNumber, FoodInstrumentParticipationIDs, ParticipationIDs, FoodInstrumentDetailIDs)
        End Function

        ''' <summary>
        ''' Same ByRef outputs as AddOrUpdateFoodInstrumentByServerID, without the ServerID
        ''' argument.
        ''' </summary>
        Public Function AddOrUpdateFoodInstrument(ByVal FoodInstrument As Crossroads.Model.FoodInstrument, ByRef FoodInstrumentID As Integer, ByRef SerialNumber As Decimal, ByRef FoodInstrumentParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef ParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef FoodInstrumentDetailIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements FoodDataService.IFoodDataService.AddOrUpdateFoodInstrument
            Return MyBase.Channel.AddOrUpdateFoodInstrument(FoodInstrument, FoodInstrumentID, SerialNumber, FoodInstrumentParticipationIDs, ParticipationIDs, FoodInstrumentDetailIDs)
        End Function

        Public Sub UpdateFoodInstrumentPrintDate(ByVal FoodInstrumentListIDs As System.Collections.Generic.List(Of Integer)) Implements FoodDataService.IFoodDataService.UpdateFoodInstrumentPrintDate
            ' A Sub taking only ids. Nothing comes back, so only an exception shows failure.
            MyBase.Channel.UpdateFoodInstrumentPrintDate(FoodInstrumentListIDs)
        End Sub

        ''' <summary>
        ''' A Sub: the caller gets no confirmation beyond the absence of an exception.
        ''' </summary>
        Public Sub UpdateFoodInstrumentSignature(ByVal FoodInstrumentListIDs As System.Collections.Generic.List(Of Integer), ByVal SignatureID As Integer, ByVal Status As Integer, ByVal MarkAsPaid As Boolean) Implements FoodDataService.IFoodDataService.UpdateFoodInstrumentSignature
            ' Status is a plain Integer rather than an enum, so any Integer compiles. SignatureID
            ' and Status are adjacent Integers whose order is enforced only by position.
            MyBase.Channel.UpdateFoodInstrumentSignature(FoodInstrumentListIDs, SignatureID, Status, MarkAsPaid)
        End Sub

        Public Function InsertParticipations(ByVal Participations As System.Collections.Generic.List(Of Crossroads.Model.Participation)) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.InsertParticipations
            ' Returns a separate List(Of Integer); the Participation objects passed in are not
            ' updated from the reply.
            Return MyBase.Channel.InsertParticipations(Participations)
        End Function

        Public Function GetFarmersMarketAgeCategory(ByVal FarmersMarketAgeCategoryID As Integer) As Crossroads.Model.Lookup.FarmersMarketAgeCategory Implements FoodDataService.IFoodDataService.GetFarmersMarketAgeCategory
            ' One Integer id in, one lookup object out.
            Return MyBase.Channel.GetFarmersMarketAgeCategory(FarmersMarketAgeCategoryID)
        End Function

        Public Function GetFoodAgeCategory(ByVal FoodAgeCategoryID As Integer) As Crossroads.Model.Lookup.FoodAgeCategory Implements FoodDataService.IFoodDataService.GetFoodAgeCategory
            ' Same lookup shape as GetFarmersMarketAgeCategory, for food age categories.
            Return MyBase.Channel.GetFoodAgeCategory(FoodAgeCategoryID)
        End Function

        Public Function GetFarmersMarketStateEligibilityforCurrentYear() As Crossroads.Model.FarmersMarketStateEligibility Implements FoodDataService.IFoodDataService.GetFarmersMarketStateEligibilityforCurrentYear
            ' Takes no arguments, so the current year is decided by the service.
            Return MyBase.Channel.GetFarmersMarketStateEligibilityforCurrentYear()
        End Function

        Public Function GetFarmersMarketStateEligibility(ByVal FiscalYearID As Integer, ByVal StateAgencyID As Integer) As Crossroads.Model.FarmersMarketStateEligibility Implements FoodDataService.IFoodDataService.GetFarmersMarketStateEligibility
            ' FiscalYearID comes before StateAgencyID and both are Integer, so a swap compiles.
            Return MyBase.Channel.GetFarmersMarketStateEligibility(FiscalYearID, StateAgencyID)
        End Function

        Public Function GetFoodPurchaseSizes(ByVal FoodSubcategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodPurchaseSize) Implements FoodDataService.IFoodDataService.GetFoodPurchaseSizes
            ' Same Integer-in, FoodPurchaseSize-list-out shape as GetPurchaseSize; the two differ
            ' only in the operation invoked.
            Return MyBase.Channel.GetFoodPurchaseSizes(FoodSubcategoryID)
        End Function

        Public Function GetAllFarmersMarketCategoryEligibilitiesForCurrentYear(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketCategoryEligibility) Implements FoodDataService.IFoodDataService.GetAllFarmersMarketCategoryEligibilitiesForCurrentYear
            ' Scoped by ClinicID, while GetAllFarmersMarketCategoriesEligibility takes no
            ' arguments.
            Return MyBase.Channel.GetAllFarmersMarketCategoryEligibilitiesForCurrentYear(ClinicID)
        End Function

        Public Function GetFoodPrescriptionHistoryByIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescription) Implements FoodDataService.IFoodDataService.GetFoodPrescriptionHistoryByIndividualID
            ' Full history for one individual, returned in one reply.
            Return MyBase.Channel.GetFoodPrescriptionHistoryByIndividualID(IndividualID)
        End Function

        ''' <summary>
        ''' Each tuple is positional (Integer, Integer, Decimal), read as Item1 to Item3.
        ''' </summary>
        Public Function UpdateFoodInitialQuantities(ByVal FoodList As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer, Decimal))) As Boolean Implements FoodDataService.IFoodDataService.UpdateFoodInitialQuantities
            Return MyBase.Channel.UpdateFoodInitialQuantities(FoodList)
        End Function

        Public Function DeleteFoodPrescriptionDetails(ByVal FoodPrescriptionID As Integer) As Boolean Implements FoodDataService.IFoodDataService.DeleteFoodPrescriptionDetails
            ' Deletes by prescription id and returns the service's Boolean.
            Return MyBase.Channel.DeleteFoodPrescriptionDetails(FoodPrescriptionID)
        End Function

        Public Function AddorUpdateFoodList(ByVal foodList As System.Collections.Generic.List(Of Crossroads.Model.Food)) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.AddorUpdateFoodList
            ' Returns a separate List(Of Integer); the Food objects passed in are not updated.
            Return MyBase.Channel.AddorUpdateFoodList(foodList)
        End Function

        Public Function GetFarmersMarketFoodInstrumentVoid(ByVal FarmersMarketID As Integer) As Crossroads.Model.FarmersMarketFoodInstrumentVoid Implements FoodDataService.IFoodDataService.GetFarmersMarketFoodInstrumentVoid
            ' The argument is named FarmersMarketID and is an Integer passed through unchanged.
            Return MyBase.Channel.GetFarmersMarketFoodInstrumentVoid(FarmersMarketID)
        End Function

        Public Function GetActiveFoodInstrumentsByIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetActiveFoodInstrumentsByIndividualID
            ' Keyed by IndividualID, like GetFoodInstrumentsByIndividualID, but returns a List
            ' rather than an IList.
            Return MyBase.Channel.GetActiveFoodInstrumentsByIndividualID(IndividualID)
        End Function

        Public Function GetFoodInstrumentVoid(ByVal FoodInstrumentID As Integer) As Crossroads.Model.FoodInstrumentVoid Implements FoodDataService.IFoodDataService.GetFoodInstrumentVoid
            ' Returns one FoodInstrumentVoid for an instrument, with no null handling added here.
            Return MyBase.Channel.GetFoodInstrumentVoid(FoodInstrumentID)
        End Function

        Public Function GetProductByFoodSubCategoryID(ByVal FoodSubCategoryID As Integer) As Crossroads.Model.Product Implements FoodDataService.IFoodDataService.GetProductByFoodSubCategoryID
            ' Returns a single Product for a subcategory.
            Return MyBase.Channel.GetProductByFoodSubCategoryID(FoodSubCategoryID)
        End Function

        Public Function GetFoodInstrumentsbyFamilyIDandFICreationStatus(ByVal familyId As Integer, ByVal fiCreationStatusId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetFoodInstrumentsbyFamilyIDandFICreationStatus
            ' familyId comes first and fiCreationStatusId second; both are Integer.
            Return MyBase.Channel.GetFoodInstrumentsbyFamilyIDandFICreationStatus(familyId, fiCreationStatusId)
        End Function

        Public Function AddOrUpdateMedicalDocumentationDetails(ByVal MedicalDocumentationDetailList As System.Collections.Generic.List(Of Crossroads.Model.MedicalDocumentationDetail)) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateMedicalDocumentationDetails
            ' Sends the whole detail list and returns one Integer, not a list of ids.
            Return MyBase.Channel.AddOrUpdateMedicalDocumentationDetails(MedicalDocumentationDetailList)
        End Function

        Public Function AddOrUpdateFormulaorder(ByVal FormulaOrder As Crossroads.Model.FormulaOrder) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateFormulaorder
            ' The order is ByVal, so only the Integer result comes back.
            Return MyBase.Channel.AddOrUpdateFormulaorder(FormulaOrder)
        End Function

        Public Function GetFarmersMarketFundsUsed(ByVal ClinicID As Integer, ByVal LocalAgencyID As Integer, ByVal StateAgencyID As Integer) As Decimal Implements FoodDataService.IFoodDataService.GetFarmersMarketFundsUsed
            ' ClinicID, LocalAgencyID and StateAgencyID are plain Integers here, unlike the
            ' Nullable ids of GetIssuedFormulaFromInventoryOrWarehouse, so all three are always
            ' sent as values.
            Return MyBase.Channel.GetFarmersMarketFundsUsed(ClinicID, LocalAgencyID, StateAgencyID)
        End Function

        Public Function DeleteFoodPrescriptions(ByVal FoodPrescriptionIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements FoodDataService.IFoodDataService.DeleteFoodPrescriptions
            ' Deletes by a list of prescription ids and returns one Boolean for the batch.
            Return MyBase.Channel.DeleteFoodPrescriptions(FoodPrescriptionIDs)
        End Function

        Public Function SaveOrUpdateRebateContract(ByVal RebateContract As Crossroads.Model.RebateContract) As Crossroads.Model.RebateContract Implements FoodDataService.IFoodDataService.SaveOrUpdateRebateContract
            ' Returns a RebateContract rather than an id, so callers read the saved values from
            ' the returned object.
            Return MyBase.Channel.SaveOrUpdateRebateContract(RebateContract)
        End Function

        ''' <summary>
        ''' The three filter arguments are Nullable and are sent as null when Nothing.
        ''' </summary>
        Public Function GetAllRebateContracts(ByVal ManufacturerID As System.Nullable(Of Integer), ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date), ByVal TrueForForecastingModelFalseForNormal As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.RebateContract) Implements FoodDataService.IFoodDataService.GetAllRebateContracts
            ' TrueForForecastingModelFalseForNormal is a plain Boolean with no default, so every
            ' call must choose one of the two modes.
            Return MyBase.Channel.GetAllRebateContracts(ManufacturerID, StartDate, EndDate, TrueForForecastingModelFalseForNormal)
        End Function

        Public Function GetFoodInstrumentParticipationforCurrentMonthbyFoodInstrumentId(ByVal foodinstrumentId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Participation) Implements FoodDataService.IFoodDataService.GetFoodInstrumentParticipationforCurrentMonthbyFoodInstrumentId
            ' Keyed by a single instrument id; the current month is decided by the service.
            Return MyBase.Channel.GetFoodInstrumentParticipationforCurrentMonthbyFoodInstrumentId(foodinstrumentId)
        End Function

        Public Function GetFoodInstrumentParticipationforCurrentMonthbyFamilyId(ByVal familyId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Participation) Implements FoodDataService.IFoodDataService.GetFoodInstrumentParticipationforCurrentMonthbyFamilyId
            ' Keyed by familyId; same result type as the by-instrument variant.
            Return MyBase.Channel.GetFoodInstrumentParticipationforCurrentMonthbyFamilyId(familyId)
        End Function

        Public Function InsertFoodInstrumentParticipations(ByVal FoodInstrumentParticipationList As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentParticipation)) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.InsertFoodInstrumentParticipations
            ' Returns a separate List(Of Integer); the participations passed in are not updated.
            Return MyBase.Channel.InsertFoodInstrumentParticipations(FoodInstrumentParticipationList)
        End Function

        Public Function GetNteRuleByUpcID(ByVal upcID As Integer) As Crossroads.Model.NTERule Implements FoodDataService.IFoodDataService.GetNteRuleByUpcID
            ' Returns an NTERule, while GetNteUpcRulesByUpcID returns NTEFoodCatSubcatUPCRule
            ' items, a different type.
            Return MyBase.Channel.GetNteRuleByUpcID(upcID)
        End Function

        Public Function GetNteUpcDefaultRule() As Crossroads.Model.NTEFoodCatSubcatUPCRule Implements FoodDataService.IFoodDataService.GetNteUpcDefaultRule
            ' Takes no arguments and returns a single default rule.
            Return MyBase.Channel.GetNteUpcDefaultRule()
        End Function

        Public Function GetNteUpcCategoryRules() As System.Collections.Generic.List(Of Crossroads.Model.NTEFoodCatSubcatUPCRule) Implements FoodDataService.IFoodDataService.GetNteUpcCategoryRules
            ' Takes no arguments; GetNteUpcSubcategoryRules narrows by a category id.
            Return MyBase.Channel.GetNteUpcCategoryRules()
        End Function

        Public Function GetNteUpcSubcategoryRules(ByVal categoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NTEFoodCatSubcatUPCRule) Implements FoodDataService.IFoodDataService.GetNteUpcSubcategoryRules
            ' One categoryID per request.
            Return MyBase.Channel.GetNteUpcSubcategoryRules(categoryID)
        End Function

        Public Function GetNteUpcRulesByUpcID(ByVal upcID As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.NTEFoodCatSubcatUPCRule) Implements FoodDataService.IFoodDataService.GetNteUpcRulesByUpcID
            ' The parameter is named upcID but is a list, so many ids go out in one request.
            Return MyBase.Channel.GetNteUpcRulesByUpcID(upcID)
        End Function

        Public Function AddOrUpdateNteUpcRule(ByVal rule As Crossroads.Model.NTEFoodCatSubcatUPCRule) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateNteUpcRule
            ' The rule is ByVal, so only the Integer result comes back.
            Return MyBase.Channel.AddOrUpdateNteUpcRule(rule)
        End Function

        Public Function AddOrUpdateNteUpcRules(ByVal rules As System.Collections.Generic.List(Of Crossroads.Model.NTEFoodCatSubcatUPCRule)) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.AddOrUpdateNteUpcRules
            ' Saves the list in one request and returns a separate List(Of Integer).
            Return MyBase.Channel.AddOrUpdateNteUpcRules(rules)
        End Function

        Public Sub DeleteNteUpcRule(ByVal rule As Crossroads.Model.NTEFoodCatSubcatUPCRule) Implements FoodDataService.IFoodDataService.DeleteNteUpcRule
            ' A Sub that sends the whole rule object; an exception is the only failure signal.
            MyBase.Channel.DeleteNteUpcRule(rule)
        End Sub

        Public Sub DeleteNteUpcRules(ByVal rules As System.Collections.Generic.List(Of Crossroads.Model.NTEFoodCatSubcatUPCRule)) Implements FoodDataService.IFoodDataService.DeleteNteUpcRules
            ' List form of DeleteNteUpcRule, also a Sub with no result.
            MyBase.Channel.DeleteNteUpcRules(rules)
        End Sub

        Public Sub AddOrUpdatePricingTiers(ByVal tiers As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategoryPricingTier)) Implements FoodDataService.IFoodDataService.AddOrUpdatePricingTiers
            ' A Sub: the tiers are sent and nothing comes back, so ids assigned by the service do
            ' not reach the caller here.
            MyBase.Channel.AddOrUpdatePricingTiers(tiers)
        End Sub

        ''' <summary>
        ''' Each result tuple is (Integer, Decimal, Boolean), read as Item1 to Item3 by position.
        ''' </summary>
        Public Function GetNteUpcSurveyPriceList(ByVal upcID As Integer, ByVal peerGroupID As Integer, ByVal includeExcludedPrices As Boolean, ByVal SpanInDays As Integer, ByVal CalculatedDate As Date) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Decimal, Boolean)) Implements FoodDataService.IFoodDataService.GetNteUpcSurveyPriceList
            ' SpanInDays is an Integer passed through without any range check. CalculatedDate is a
            ' full Date sent with its time of day.
            Return MyBase.Channel.GetNteUpcSurveyPriceList(upcID, peerGroupID, includeExcludedPrices, SpanInDays, CalculatedDate)
        End Function

        Public Function GetNteUpcRedemptionPriceList(ByVal upcID As Integer, ByVal peerGroupID As Integer, ByVal includeExcludedPrices As Boolean, ByVal SpanInDays As Integer, ByVal CalculatedDate As Date) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Decimal, Boolean)) Implements FoodDataService.IFoodDataService.GetNteUpcRedemptionPriceList
            ' Same arguments and tuple shape as GetNteUpcSurveyPriceList.
            Return MyBase.Channel.GetNteUpcRedemptionPriceList(upcID, peerGroupID, includeExcludedPrices, SpanInDays, CalculatedDate)
        End Function

        ''' <summary>
        ''' A Dictionary allows each Integer key only once, so adding the same id twice while
        ''' building it throws ArgumentException.
        ''' </summary>
        Public Sub SetNteUpcSurveyPriceExclusions(ByVal excludedStatus As System.Collections.Generic.Dictionary(Of Integer, Boolean)) Implements FoodDataService.IFoodDataService.SetNteUpcSurveyPriceExclusions
            MyBase.Channel.SetNteUpcSurveyPriceExclusions(excludedStatus)
        End Sub

        ''' <summary>
        ''' Keys are unique per call, as in SetNteUpcSurveyPriceExclusions.
        ''' </summary>
        Public Sub SetNteUpcRedemptionPriceExclusions(ByVal excludedStatus As System.Collections.Generic.Dictionary(Of Integer, Boolean)) Implements FoodDataService.IFoodDataService.SetNteUpcRedemptionPriceExclusions
            MyBase.Channel.SetNteUpcRedemptionPriceExclusions(excludedStatus)
        End Sub

        Public Function GetRedemptionAmountByVendorAndDate(ByVal VendorID As Integer, ByVal MinDate As Date, ByVal MaxDate As Date) As Decimal Implements FoodDataService.IFoodDataService.GetRedemptionAmountByVendorAndDate
            ' MinDate comes before MaxDate and both are plain Date, so a reversed range is sent as
            ' given.
            Return MyBase.Channel.GetRedemptionAmountByVendorAndDate(VendorID, MinDate, MaxDate)
        End Function

        Public Function GetFoodinstrumentTypeDetails(ByVal FoodInstrumentTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentTypeDetail) Implements FoodDataService.IFoodDataService.GetFoodinstrumentTypeDetails
            ' One type id per request; the list of type details comes back whole.
            Return MyBase.Channel.GetFoodinstrumentTypeDetails(FoodInstrumentTypeID)
        End Function

        Public Function GetNteUpcForApprovalByUpcIDs(ByVal upcIDs As System.Collections.Generic.List(Of Integer), ByVal peerGroupID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NTEUPC) Implements FoodDataService.IFoodDataService.GetNteUpcForApprovalByUpcIDs
            ' upcIDs is a list and peerGroupID a single Integer; all ids share that peer group.
            Return MyBase.Channel.GetNteUpcForApprovalByUpcIDs(upcIDs, peerGroupID)
        End Function

        ''' <summary>
        ''' Ids sent but absent from the reply have no key. Use TryGetValue, since the indexer
        ''' throws KeyNotFoundException.
        ''' </summary>
        Public Function GetNteRulesByUpcIDs(ByVal upcIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, Crossroads.Model.NTEFoodCatSubcatUPCRule) Implements FoodDataService.IFoodDataService.GetNteRulesByUpcIDs
            Return MyBase.Channel.GetNteRulesByUpcIDs(upcIDs)
        End Function

        ''' <summary>
        ''' upcIDs is a Dictionary, so each id appears once per call. A duplicate Add while building
        ''' it throws ArgumentException.
        ''' </summary>
        Public Sub ApproveUpcNtes(ByVal upcIDs As System.Collections.Generic.Dictionary(Of Integer, Boolean), ByVal effectiveDate As Date) Implements FoodDataService.IFoodDataService.ApproveUpcNtes
            MyBase.Channel.ApproveUpcNtes(upcIDs, effectiveDate)
        End Sub

        ''' <summary>
        ''' Same one-entry-per-id rule for upcIDs as ApproveUpcNtes.
        ''' </summary>
        Public Sub ApproveUpcNtesExcept(ByVal upcIDs As System.Collections.Generic.Dictionary(Of Integer, Boolean), ByVal effectiveDate As Date, ByVal peerGroupID As Integer) Implements FoodDataService.IFoodDataService.ApproveUpcNtesExcept
            MyBase.Channel.ApproveUpcNtesExcept(upcIDs, effectiveDate, peerGroupID)
        End Sub

        ''' <summary>
        ''' Same one-entry-per-id rule for upcIDs as ApproveUpcNtes.
        ''' </summary>
        Public Sub DenyUpcNtesExcept(ByVal upcIDs As System.Collections.Generic.Dictionary(Of Integer, Boolean), ByVal effectiveDate As Date, ByVal peerGroupID As Integer) Implements FoodDataService.IFoodDataService.DenyUpcNtesExcept
            MyBase.Channel.DenyUpcNtesExcept(upcIDs, effectiveDate, peerGroupID)
        End Sub

        Public Function UpdateNTEUPC(ByVal NteUpc As Crossroads.Model.NTEUPC) As Integer Implements FoodDataService.IFoodDataService.UpdateNTEUPC
            ' The NTEUPC object is ByVal, so only the Integer result comes back.
            Return MyBase.Channel.UpdateNTEUPC(NteUpc)
        End Function

        Public Function UpdateNTEFoodInstrumentType(ByVal NTEFoodInstrumentType As Crossroads.Model.NTEFoodInstrumentType) As Integer Implements FoodDataService.IFoodDataService.UpdateNTEFoodInstrumentType
            ' Same ByVal-in, Integer-out pattern as UpdateNTEUPC.
            Return MyBase.Channel.UpdateNTEFoodInstrumentType(NTEFoodInstrumentType)
        End Function

        ''' <summary>
        ''' PeerGroupID, EffectiveDate and the category ids are Nullable. Nothing is sent as null,
        ''' distinct from 0 or a date.
        ''' </summary>
        Public Function UpdateNTEByPercentage(ByVal ItemType As Integer, ByVal PeerGroupID As System.Nullable(Of Integer), ByVal Percentage As Decimal, ByVal EffectiveDate As System.Nullable(Of Date), ByVal FoodCategoryID As System.Nullable(Of Integer), ByVal FoodSubcategoryID As System.Nullable(Of Integer)) As Boolean Implements FoodDataService.IFoodDataService.UpdateNTEByPercentage
            Return MyBase.Channel.UpdateNTEByPercentage(ItemType, PeerGroupID, Percentage, EffectiveDate, FoodCategoryID, FoodSubcategoryID)
        End Function

        ''' <summary>
        ''' One request for the whole date range. The reply must arrive within the binding's
        ''' SendTimeout, and a client timeout does not stop the service.
        ''' </summary>
        Public Function CalculateNte(ByVal StartDate As Date, ByVal EndDate As Date) As Boolean Implements FoodDataService.IFoodDataService.CalculateNte
            Return MyBase.Channel.CalculateNte(StartDate, EndDate)
        End Function

        ''' <summary>
        ''' One request, so the same SendTimeout limit applies as for CalculateNte.
        ''' </summary>
        Public Function CalculateUpcNteAmounts(ByVal recalculateAll As Boolean) As Boolean Implements FoodDataService.IFoodDataService.CalculateUpcNteAmounts
            Return MyBase.Channel.CalculateUpcNteAmounts(recalculateAll)
        End Function

        Public Function GetFoodInstrumentTypeNteAmount(ByVal foodInstrumentTypeID As Integer, ByVal peerGroupID As Integer, ByVal effectiveDate As Date) As Decimal Implements FoodDataService.IFoodDataService.GetFoodInstrumentTypeNteAmount
            ' Three arguments identify the amount; the Decimal is returned unchanged.
            Return MyBase.Channel.GetFoodInstrumentTypeNteAmount(foodInstrumentTypeID, peerGroupID, effectiveDate)
        End Function

        Public Function GetUpcNteAmount(ByVal upcID As Integer, ByVal peerGroupID As Integer, ByVal effectiveDate As Date) As Decimal Implements FoodDataService.IFoodDataService.GetUpcNteAmount
            ' Same argument pattern as GetFoodInstrumentTypeNteAmount, keyed by UPC.
            Return MyBase.Channel.GetUpcNteAmount(upcID, peerGroupID, effectiveDate)
        End Function

        Public Function GetAverageFoodInstrumentPrices(ByVal effectiveDate As Date) As System.Collections.Generic.Dictionary(Of Integer, Decimal) Implements FoodDataService.IFoodDataService.GetAverageFoodInstrumentPrices
            ' Keys are Integer. Use TryGetValue for any key that may be missing, because the
            ' indexer throws KeyNotFoundException.
            Return MyBase.Channel.GetAverageFoodInstrumentPrices(effectiveDate)
        End Function

        Public Function CalculateParticipationCount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Integer Implements FoodDataService.IFoodDataService.CalculateParticipationCount
            ' Agency first, then month id, matching the CalculateEbt members.
            Return MyBase.Channel.CalculateParticipationCount(stateAgencyID, participationMonthID)
        End Function

        Public Function CalculateFullyBreastfedInfantsDuringMonthEndClose(ByVal stateAgencyID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer Implements FoodDataService.IFoodDataService.CalculateFullyBreastfedInfantsDuringMonthEndClose
            ' stateAgencyID, month and year are three adjacent Integers, so (agency, 2024, 3)
            ' compiles and sends 2024 as the month.
            Return MyBase.Channel.CalculateFullyBreastfedInfantsDuringMonthEndClose(stateAgencyID, month, year)
        End Function

        Public Function CalculateSixthMonthPostPartumBreastfeedingWomanDuringMonthEndClose(ByVal stateAgencyID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer Implements FoodDataService.IFoodDataService.CalculateSixthMonthPostPartumBreastfeedingWomanDuringMonthEndClose
            ' Same agency, month, year order as CalculateFullyBreastfedInfantsDuringMonthEndClose.
            Return MyBase.Channel.CalculateSixthMonthPostPartumBreastfeedingWomanDuringMonthEndClose(stateAgencyID, month, year)
        End Function

        Public Function GetParticipationCountByStateAgency(ByVal stateAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements FoodDataService.IFoodDataService.GetParticipationCountByStateAgency
            ' fromDate and toDate are plain Date values sent after the agency id.
            Return MyBase.Channel.GetParticipationCountByStateAgency(stateAgencyID, fromDate, toDate)
        End Function

        Public Function GetMonthlyParticipationCountByStateAgency(ByVal stateAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As System.Collections.Generic.Dictionary(Of Date, Integer) Implements FoodDataService.IFoodDataService.GetMonthlyParticipationCountByStateAgency
            ' Keys are full Date values. Look months up with TryGetValue, as with the other
            ' monthly participation counts.
            Return MyBase.Channel.GetMonthlyParticipationCountByStateAgency(stateAgencyID, fromDate, toDate)
        End Function

        Public Function GetParticipationCountByStateAgencyAndMonth(ByVal stateAgencyID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer Implements FoodDataService.IFoodDataService.GetParticipationCountByStateAgencyAndMonth
            ' month comes before year after the agency id; all three are Integer.
            Return MyBase.Channel.GetParticipationCountByStateAgencyAndMonth(stateAgencyID, month, year)
        End Function

        Public Function GetParticipationCountByStateMonthFoodClassifications(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer, ByVal foodClassificationIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements FoodDataService.IFoodDataService.GetParticipationCountByStateMonthFoodClassifications
            ' The classification ids go out as one list, and a single Integer count comes back.
            Return MyBase.Channel.GetParticipationCountByStateMonthFoodClassifications(stateAgencyID, participationMonthID, foodClassificationIDs)
        End Function

        Public Function GetAverageFoodCostByStateMonthFoodClassification(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer, ByVal foodClassificationID As Integer) As Decimal Implements FoodDataService.IFoodDataService.GetAverageFoodCostByStateMonthFoodClassification
            ' Three Integers in agency, month, classification order; a swap compiles.
            Return MyBase.Channel.GetAverageFoodCostByStateMonthFoodClassification(stateAgencyID, participationMonthID, foodClassificationID)
        End Function

        Public Function GetParticipationCountByLocalAgencyAndMonth(ByVal localAgencyID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer Implements FoodDataService.IFoodDataService.GetParticipationCountByLocalAgencyAndMonth
            ' month before year, as in the agency variant.
            Return MyBase.Channel.GetParticipationCountByLocalAgencyAndMonth(localAgencyID, month, year)
        End Function

        Public Function CalculateParticipationCountByClinicAndMonth(ByVal clinicID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer Implements FoodDataService.IFoodDataService.CalculateParticipationCountByClinicAndMonth
            ' Same arguments and result as GetParticipationCountByClinicAndMonth; the two differ
            ' only in the operation invoked.
            Return MyBase.Channel.CalculateParticipationCountByClinicAndMonth(clinicID, month, year)
        End Function

        Public Function GetParticipationCountByClinicAndMonth(ByVal clinicID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer Implements FoodDataService.IFoodDataService.GetParticipationCountByClinicAndMonth
            ' Same signature as CalculateParticipationCountByClinicAndMonth.
            Return MyBase.Channel.GetParticipationCountByClinicAndMonth(clinicID, month, year)
        End Function

        ''' <summary>
        ''' Keys are Integer. Use TryGetValue for ids that may be missing from the reply.
        ''' </summary>
        Public Function GetLocalAgenciesAverageParticipationCount(ByVal FromDate As Date, ByVal ToDate As Date) As System.Collections.Generic.Dictionary(Of Integer, Integer) Implements FoodDataService.IFoodDataService.GetLocalAgenciesAverageParticipationCount
            Return MyBase.Channel.GetLocalAgenciesAverageParticipationCount(FromDate, ToDate)
        End Function

        Public Function GetLocalAgencyAverageParticipationCount(ByVal LocalAgencyID As Integer, ByVal FromDate As Date, ByVal ToDate As Date) As Integer Implements FoodDataService.IFoodDataService.GetLocalAgencyAverageParticipationCount
            ' Id first, then a plain Date range; the Integer result is returned unchanged.
            Return MyBase.Channel.GetLocalAgencyAverageParticipationCount(LocalAgencyID, FromDate, ToDate)
        End Function

        Public Function GetLocalAgencyAverageParticipationCountClosedMonths(ByVal LocalAgencyID As Integer, ByVal FromDate As Date, ByVal ToDate As Date) As Integer Implements FoodDataService.IFoodDataService.GetLocalAgencyAverageParticipationCountClosedMonths
            ' Same arguments as GetLocalAgencyAverageParticipationCount; only the operation
            ' differs.
            Return MyBase.Channel.GetLocalAgencyAverageParticipationCountClosedMonths(LocalAgencyID, FromDate, ToDate)
        End Function

        Public Function GetLocalAgencyAverageParticipationCountClosedMonthsByCategory(ByVal localAgencyID As Integer, ByVal wicCategory As Crossroads.Model.WicCategory, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements FoodDataService.IFoodDataService.GetLocalAgencyAverageParticipationCountClosedMonthsByCategory
            ' wicCategory is a model object sent whole between the id and the date range.
            Return MyBase.Channel.GetLocalAgencyAverageParticipationCountClosedMonthsByCategory(localAgencyID, wicCategory, fromDate, toDate)
        End Function

        Public Function GetLocalAgencyMaxParticipation(ByVal localAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements FoodDataService.IFoodDataService.GetLocalAgencyMaxParticipation
            ' Same id-and-range pattern as the average members.
            Return MyBase.Channel.GetLocalAgencyMaxParticipation(localAgencyID, fromDate, toDate)
        End Function

        Public Function GetLocalAgencyMaxParticipationClosedMonths(ByVal localAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements FoodDataService.IFoodDataService.GetLocalAgencyMaxParticipationClosedMonths
            ' Same arguments as GetLocalAgencyMaxParticipation.
            Return MyBase.Channel.GetLocalAgencyMaxParticipationClosedMonths(localAgencyID, fromDate, toDate)
        End Function

        Public Function GetStateAgencyMaxParticipationCountByLocalAgencyClosedMonths(ByVal localAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements FoodDataService.IFoodDataService.GetStateAgencyMaxParticipationCountByLocalAgencyClosedMonths
            ' Takes a local agency id despite the state agency in its name; pass the argument the
            ' signature asks for.
            Return MyBase.Channel.GetStateAgencyMaxParticipationCountByLocalAgencyClosedMonths(localAgencyID, fromDate, toDate)
        End Function

        Public Function GetClinicAverageParticipationCount(ByVal clinicID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements FoodDataService.IFoodDataService.GetClinicAverageParticipationCount
            ' Clinic counterpart of the local agency average, with the same argument order.
            Return MyBase.Channel.GetClinicAverageParticipationCount(clinicID, fromDate, toDate)
        End Function

        Public Function GetClinicAverageParticipationCountClosedMonths(ByVal clinicID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements FoodDataService.IFoodDataService.GetClinicAverageParticipationCountClosedMonths
            ' Same clinic, from, to order.
            Return MyBase.Channel.GetClinicAverageParticipationCountClosedMonths(clinicID, fromDate, toDate)
        End Function

        Public Function GetClinicMaxParticipationCount(ByVal clinicID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements FoodDataService.IFoodDataService.GetClinicMaxParticipationCount
            ' Same clinic, from, to order; returns an Integer maximum.
            Return MyBase.Channel.GetClinicMaxParticipationCount(clinicID, fromDate, toDate)
        End Function

        Public Function GetClinicMaxParticipationCountClosedMonths(ByVal clinicID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements FoodDataService.IFoodDataService.GetClinicMaxParticipationCountClosedMonths
            ' Same clinic, from, to order.
            Return MyBase.Channel.GetClinicMaxParticipationCountClosedMonths(clinicID, fromDate, toDate)
        End Function

        Public Function GetCurrentRebateContractFByFormulaSupplierID(ByVal FormulaSupplierID As Integer, ByVal ContractId As String) As Crossroads.Model.RebateContract Implements FoodDataService.IFoodDataService.GetCurrentRebateContractFByFormulaSupplierID
            ' FormulaSupplierID is an Integer and ContractId a String. Both are sent exactly as
            ' given.
            Return MyBase.Channel.GetCurrentRebateContractFByFormulaSupplierID(FormulaSupplierID, ContractId)
        End Function

        Public Function GetRebateContractThatWasEffective(ByVal FormulaSupplierID As Integer, ByVal ContractId As String, ByVal AsOfDate As Date) As Crossroads.Model.RebateContract Implements FoodDataService.IFoodDataService.GetRebateContractThatWasEffective
            ' Same first two arguments as GetCurrentRebateContractFByFormulaSupplierID, plus an
            ' AsOfDate sent with its time of day.
            Return MyBase.Channel.GetRebateContractThatWasEffective(FormulaSupplierID, ContractId, AsOfDate)
        End Function

        Public Function CheckNTERuleName(ByVal NTERuleName As String) As Boolean Implements FoodDataService.IFoodDataService.CheckNTERuleName
            ' Sends the name as given; how case or spacing is compared is up to the service.
            Return MyBase.Channel.CheckNTERuleName(NTERuleName)
        End Function

        Public Function GetFoodInstrumentsbyFamilyID(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetFoodInstrumentsbyFamilyID
            ' Keyed by FamilyID; returns every FoodInstrument the service lists for the family in
            ' one reply.
            Return MyBase.Channel.GetFoodInstrumentsbyFamilyID(FamilyID)
        End Function

        Public Function DeleteParticipations(ByVal ParticipationIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements FoodDataService.IFoodDataService.DeleteParticipations
            ' Deletes by a list of ids and returns one Boolean.
            Return MyBase.Channel.DeleteParticipations(ParticipationIDs)
        End Function

        Public Function GetFoodClassifications(ByVal WicCategoryID As Integer, ByVal FormulaGivenAmountID As Integer, ByVal IsMotherOfMultiples As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FoodClassification) Implements FoodDataService.IFoodDataService.GetFoodClassifications
            ' Three arguments, versus four for GetFoodClassification, which also takes an
            ' AgeCategoryID.
            Return MyBase.Channel.GetFoodClassifications(WicCategoryID, FormulaGivenAmountID, IsMotherOfMultiples)
        End Function

        Public Function GetFamilyFormulaAmountSummaries(ByVal FamilyID As Integer, ByVal EffectiveDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FamilyFormulaAmountSummary) Implements FoodDataService.IFoodDataService.GetFamilyFormulaAmountSummaries
            ' EffectiveDate is a plain Date sent with its time of day.
            Return MyBase.Channel.GetFamilyFormulaAmountSummaries(FamilyID, EffectiveDate)
        End Function

        Public Function GetFoodInstrumentsByPaidDate(ByVal PreviousInvoiceDate As Date, ByVal InvoiceDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetFoodInstrumentsByPaidDate
            ' PreviousInvoiceDate comes before InvoiceDate and both are plain Date, so swapping
            ' them compiles.
            Return MyBase.Channel.GetFoodInstrumentsByPaidDate(PreviousInvoiceDate, InvoiceDate)
        End Function

        Public Function GetAutomatedBenefitQualifiedSearch(ByVal filter As Crossroads.Model.ABISearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.ABISearchFilter) Implements FoodDataService.IFoodDataService.GetAutomatedBenefitQualifiedSearch
            ' The result has the same type as the filter, ABISearchFilter, so a returned item
            ' could be passed back in as a filter.
            Return MyBase.Channel.GetAutomatedBenefitQualifiedSearch(filter)
        End Function

        ''' <summary>
        ''' Use the filter given to GetAutomatedBenefitQualifiedSearch so this count describes the
        ''' same rows.
        ''' </summary>
        Public Function GetSearchABIQualifiedParticipantsCount(ByVal filter As Crossroads.Model.ABISearchFilter) As Integer Implements FoodDataService.IFoodDataService.GetSearchABIQualifiedParticipantsCount
            Return MyBase.Channel.GetSearchABIQualifiedParticipantsCount(filter)
        End Function

        Public Function GetParticipationMonthsInRange(ByVal fromMonth As Integer, ByVal fromYear As Integer, ByVal toMonth As Integer, ByVal toYear As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ParticipationMonth) Implements FoodDataService.IFoodDataService.GetParticipationMonthsInRange
            ' fromMonth, fromYear, toMonth and toYear are four adjacent Integers; (2024, 1, 2024,
            ' 6) compiles and sends 2024 as the start month.
            Return MyBase.Channel.GetParticipationMonthsInRange(fromMonth, fromYear, toMonth, toYear)
        End Function

        Public Function GetMonthlyTotalsbyYear(ByVal year As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose) Implements FoodDataService.IFoodDataService.GetMonthlyTotalsbyYear
            ' One year per request.
            Return MyBase.Channel.GetMonthlyTotalsbyYear(year)
        End Function

        ''' <summary>
        ''' Keys compare by the full Date value. Use TryGetValue, since a missing month makes the
        ''' indexer throw KeyNotFoundException.
        ''' </summary>
        Public Function GetAllMonthlyTotalsByMonth(ByVal stateAgencyID As Integer) As System.Collections.Generic.Dictionary(Of Date, Crossroads.Model.MonthEndClose) Implements FoodDataService.IFoodDataService.GetAllMonthlyTotalsByMonth
            Return MyBase.Channel.GetAllMonthlyTotalsByMonth(stateAgencyID)
        End Function

        Public Function GetParticipationMonthByID(ByVal ParticipationMonthID As Integer) As Crossroads.Model.ParticipationMonth Implements FoodDataService.IFoodDataService.GetParticipationMonthByID
            ' One id per request, unlike GetParticipationMonthByMonth, which takes a month and a
            ' year.
            Return MyBase.Channel.GetParticipationMonthByID(ParticipationMonthID)
        End Function

        Public Function GetEBTRedemptionTransactionDetail(ByVal EBTRedemptionTransactionDetailID As Integer) As Crossroads.Model.EBTRedemptionTransactionDetail Implements FoodDataService.IFoodDataService.GetEBTRedemptionTransactionDetail
            ' Returns a single detail row, whereas SearchEBTRedemptionFoodItems returns many.
            Return MyBase.Channel.GetEBTRedemptionTransactionDetail(EBTRedemptionTransactionDetailID)
        End Function

        Public Function SaveorUpdateEBTBenefitReconciliationException(ByVal eBTBenefitReconciliationException As Crossroads.Model.EBTBenefitReconciliationException) As Crossroads.Model.EBTBenefitReconciliationException Implements FoodDataService.IFoodDataService.SaveorUpdateEBTBenefitReconciliationException
            ' Returns the exception record rather than an id, so callers read saved values from
            ' the returned object.
            Return MyBase.Channel.SaveorUpdateEBTBenefitReconciliationException(eBTBenefitReconciliationException)
        End Function

        Public Function GetAllNteRules() As System.Collections.Generic.List(Of Crossroads.Model.NTERule) Implements FoodDataService.IFoodDataService.GetAllNteRules
            ' Takes no arguments; the whole rule list comes in one reply.
            Return MyBase.Channel.GetAllNteRules()
        End Function

        Public Function GetEBTShoppingList(ByVal FamilyID As Integer, ByVal FamilyWICId As String, ByVal LanguageID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ShoppingListItem) Implements FoodDataService.IFoodDataService.GetEBTShoppingList
            ' LanguageID is an Integer passed through as given, after the two family identifiers.
            Return MyBase.Channel.GetEBTShoppingList(FamilyID, FamilyWICId, LanguageID)
        End Function

        Public Function GetNteRule(ByVal ID As Integer) As Crossroads.Model.NTERule Implements FoodDataService.IFoodDataService.GetNteRule
            ' One rule id per request; AddOrUpdateNteRule writes the same NTERule type.
            Return MyBase.Channel.GetNteRule(ID)
        End Function

        Public Function AddOrUpdateNteRule(ByVal rule As Crossroads.Model.NTERule) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateNteRule
            ' The rule is ByVal, so only the Integer result comes back.
            Return MyBase.Channel.AddOrUpdateNteRule(rule)
        End Function

        ''' <summary>
        ''' IsAutoBenefit defaults to False. VB compiles an omitted optional argument's default into
        ''' each calling site, so a caller built against another default keeps sending it until
        ''' rebuilt.
        ''' </summary>
        Public Function Issuance(ByVal ServerID As Integer, ByVal FoodIssuanceParameter As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceParameter), Optional ByVal IsAutoBenefit As Boolean = False) As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceReturnObject) Implements FoodDataService.IFoodDataService.Issuance
            ' The whole parameter list goes out in one request, and a list of
            ' FoodIssuanceReturnObject comes back.
            Return MyBase.Channel.Issuance(ServerID, FoodIssuanceParameter, IsAutoBenefit)
        End Function

        Public Function ReplacementIssuance(ByVal ServerID As Integer, ByVal FoodIssuanceParameter As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceParameter)) As System.Collections.Generic.List(Of Crossroads.Model.FoodIssuanceReturnObject) Implements FoodDataService.IFoodDataService.ReplacementIssuance
            ' Same first two arguments as Issuance but without IsAutoBenefit.
            Return MyBase.Channel.ReplacementIssuance(ServerID, FoodIssuanceParameter)
        End Function

        Public Function GetFarmersMarketRedemptionPeriodsBySeasonID(ByVal SeasonID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketRedemptionPeriod) Implements FoodDataService.IFoodDataService.GetFarmersMarketRedemptionPeriodsBySeasonID
            ' One season id per request; GetAllFarmersMarketRedemptionPeriods takes no filter.
            Return MyBase.Channel.GetFarmersMarketRedemptionPeriodsBySeasonID(SeasonID)
        End Function

        ''' <summary>
        ''' Returns the whole list in one reply. A reply larger than the binding's
        ''' MaxReceivedMessageSize is rejected on receipt, so that quota must fit the largest list
        ''' expected.
        ''' </summary>
        Public Function GetAllFarmersMarketFoodInstruments() As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument) Implements FoodDataService.IFoodDataService.GetAllFarmersMarketFoodInstruments
            Return MyBase.Channel.GetAllFarmersMarketFoodInstruments()
        End Function

        Public Function GetFarmersMarketFoodInstrumentsByFamily(ByVal familyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument) Implements FoodDataService.IFoodDataService.GetFarmersMarketFoodInstrumentsByFamily
            ' Keyed by an Integer familyID.
            Return MyBase.Channel.GetFarmersMarketFoodInstrumentsByFamily(familyID)
        End Function

        Public Function GetFarmersMarketFoodInstrumentsByIndividualID(ByVal individualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFoodInstrument) Implements FoodDataService.IFoodDataService.GetFarmersMarketFoodInstrumentsByIndividualID
            ' Keyed by an Integer individualID, unlike
            ' GetFarmersMarketFoodInstrumentsEBTByIndividualID, which takes a String.
            Return MyBase.Channel.GetFarmersMarketFoodInstrumentsByIndividualID(individualID)
        End Function

        Public Function GetFarmersMarketFoodInstrumentBySerialNumber(ByVal serialNumber As Integer) As Crossroads.Model.FarmersMarketFoodInstrument Implements FoodDataService.IFoodDataService.GetFarmersMarketFoodInstrumentBySerialNumber
            ' serialNumber is an Integer here, while
            ' GetFarmersMarketFoodInstrumentEBTBySerialNumber takes a Decimal. Values above
            ' 2,147,483,647 cannot be passed to this member.
            Return MyBase.Channel.GetFarmersMarketFoodInstrumentBySerialNumber(serialNumber)
        End Function

        Public Function GetFarmersMarketFoodInstrument(ByVal FarmersMarketFoodInstrumentID As Integer) As Crossroads.Model.FarmersMarketFoodInstrument Implements FoodDataService.IFoodDataService.GetFarmersMarketFoodInstrument
            ' One instrument id per request.
            Return MyBase.Channel.GetFarmersMarketFoodInstrument(FarmersMarketFoodInstrumentID)
        End Function

        Public Function GetFarmersMarketRedemptionPeriodIssuanceAmountByFamily(ByVal familyID As Integer, ByVal redemptionPeriodID As Integer) As Decimal Implements FoodDataService.IFoodDataService.GetFarmersMarketRedemptionPeriodIssuanceAmountByFamily
            ' familyID comes before redemptionPeriodID and both are Integer; the Decimal is
            ' returned unchanged.
            Return MyBase.Channel.GetFarmersMarketRedemptionPeriodIssuanceAmountByFamily(familyID, redemptionPeriodID)
        End Function

        Public Function AddOrUpdateSeason(ByVal Season As Crossroads.Model.FarmersMarketSeason) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateSeason
            ' The season object is ByVal, so only the Integer result comes back.
            Return MyBase.Channel.AddOrUpdateSeason(Season)
        End Function

        Public Function AddOrUpdateStateEligibility(ByVal StateEligibility As Crossroads.Model.FarmersMarketStateEligibility) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateStateEligibility
            ' Same ByVal-in, Integer-out pattern as AddOrUpdateSeason.
            Return MyBase.Channel.AddOrUpdateStateEligibility(StateEligibility)
        End Function

        Public Function AddOrUpdateProrationType(ByVal ProrationTypeObj As Crossroads.Model.ProrationType) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateProrationType
            ' Same ByVal-in, Integer-out pattern.
            Return MyBase.Channel.AddOrUpdateProrationType(ProrationTypeObj)
        End Function

        Public Function GetAllFarmersMarketCategoriesEligibility() As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketCategoryEligibility) Implements FoodDataService.IFoodDataService.GetAllFarmersMarketCategoriesEligibility
            ' Takes no arguments, unlike GetFarmersMarketCategoryEligibilities, which filters by a
            ' state eligibility id.
            Return MyBase.Channel.GetAllFarmersMarketCategoriesEligibility()
        End Function

        Public Function GetFarmersMarketCategoryEligibilities(ByVal StateEligibilityID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketCategoryEligibility) Implements FoodDataService.IFoodDataService.GetFarmersMarketCategoryEligibilities
            ' Keyed by the Integer returned from GetFarmersMarketStateEligibilityID or held on a
            ' record.
            Return MyBase.Channel.GetFarmersMarketCategoryEligibilities(StateEligibilityID)
        End Function

        Public Function GetFarmersMarketLocationEligibilities(ByVal StateEligibilityID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketLocationEligibility) Implements FoodDataService.IFoodDataService.GetFarmersMarketLocationEligibilities
            ' Same key as GetFarmersMarketCategoryEligibilities, returning location eligibilities
            ' instead.
            Return MyBase.Channel.GetFarmersMarketLocationEligibilities(StateEligibilityID)
        End Function

        Public Function SearchFoodByName(ByVal categoryitem As String, ByVal subcategoryitem As String) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory) Implements FoodDataService.IFoodDataService.SearchFoodByName
            ' categoryitem and subcategoryitem are both String and adjacent, so swapping them
            ' compiles.
            Return MyBase.Channel.SearchFoodByName(categoryitem, subcategoryitem)
        End Function

        Public Function GetFarmersMarketStateEligibilityID(ByVal SeasonID As Integer) As Integer Implements FoodDataService.IFoodDataService.GetFarmersMarketStateEligibilityID
            ' Maps a season id to another Integer id; the value comes straight from the service.
            Return MyBase.Channel.GetFarmersMarketStateEligibilityID(SeasonID)
        End Function

        Public Function GetAllFarmersMarketRedemptionPeriods() As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketRedemptionPeriod) Implements FoodDataService.IFoodDataService.GetAllFarmersMarketRedemptionPeriods
            ' Takes no arguments; every period arrives in one reply.
            Return MyBase.Channel.GetAllFarmersMarketRedemptionPeriods()
        End Function

        Public Function SaveFoodSubcategoryAuthorization(ByVal Auth As Crossroads.Model.FoodSubcategoryAuthorization) As Integer Implements FoodDataService.IFoodDataService.SaveFoodSubcategoryAuthorization
            ' The authorization is ByVal, so only the Integer result comes back.
            ' DeleteFoodSubcategoryAuthorization takes an Integer AuthID.
            Return MyBase.Channel.SaveFoodSubcategoryAuthorization(Auth)
        End Function

        Public Function DeleteFoodSubcategoryAuthorization(ByVal AuthID As Integer) As Boolean Implements FoodDataService.IFoodDataService.DeleteFoodSubcategoryAuthorization
            ' Deletes by an Integer id and returns the service's Boolean.
            Return MyBase.Channel.DeleteFoodSubcategoryAuthorization(AuthID)
        End Function

        Public Function GetSubcatAuthorizations(ByVal FoodCategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategoryAuthorization) Implements FoodDataService.IFoodDataService.GetSubcatAuthorizations
            ' Keyed by FoodCategoryID; GetSubcatAuthorizationsLatestUpdate takes the same id.
            Return MyBase.Channel.GetSubcatAuthorizations(FoodCategoryID)
        End Function

        Public Function GetSubcatAuthorizationsLatestUpdate(ByVal FoodCategoryID As Integer) As Date Implements FoodDataService.IFoodDataService.GetSubcatAuthorizationsLatestUpdate
            ' Returns a plain Date, so there is no null case; comparing it with Nothing in VB
            ' compares it with Date.MinValue.
            Return MyBase.Channel.GetSubcatAuthorizationsLatestUpdate(FoodCategoryID)
        End Function

        ''' <summary>
        ''' ID, FamilyID and IndividualID are Nullable and are sent as null when Nothing.
        ''' </summary>
        Public Function GetFarmersMarketEBANumber(ByVal ID As System.Nullable(Of Integer), ByVal FamilyID As System.Nullable(Of Integer), ByVal IndividualID As System.Nullable(Of Integer), ByVal FMNPAccountNumber As String) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketEBANumber) Implements FoodDataService.IFoodDataService.GetFarmersMarketEBANumber
            Return MyBase.Channel.GetFarmersMarketEBANumber(ID, FamilyID, IndividualID, FMNPAccountNumber)
        End Function

        Public Function SaveFarmersMarketEBANumber(ByVal fmebaNumber As Crossroads.Model.FarmersMarketEBANumber) As Boolean Implements FoodDataService.IFoodDataService.SaveFarmersMarketEBANumber
            ' Returns one Boolean; the object passed in is not updated from the reply.
            Return MyBase.Channel.SaveFarmersMarketEBANumber(fmebaNumber)
        End Function

        Public Function GetFarmersMarketEBTRedemptionTransaction(ByVal IndividualID As Integer, ByVal FamilyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketEBTRedemptionTransaction) Implements FoodDataService.IFoodDataService.GetFarmersMarketEBTRedemptionTransaction
            ' IndividualID comes before FamilyID and both are Integer, the reverse of many
            ' family-first members here, so a copied call can swap them.
            Return MyBase.Channel.GetFarmersMarketEBTRedemptionTransaction(IndividualID, FamilyID, StartDate, EndDate)
        End Function

        Public Function GetFarmersMarketEBTRedemptionTransactionByEBAID(ByVal EBAID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketEBTRedemptionTransaction) Implements FoodDataService.IFoodDataService.GetFarmersMarketEBTRedemptionTransactionByEBAID
            ' One EBA id per request.
            Return MyBase.Channel.GetFarmersMarketEBTRedemptionTransactionByEBAID(EBAID)
        End Function

        Public Function GetFarmersMarketEBTRedemptionTransactionBySerialNumber(ByVal SerialNumber As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketEBTRedemptionTransaction) Implements FoodDataService.IFoodDataService.GetFarmersMarketEBTRedemptionTransactionBySerialNumber
            ' SerialNumber is an Integer here, like GetFarmersMarketFoodInstrumentBySerialNumber,
            ' so values above 2,147,483,647 cannot be sent.
            Return MyBase.Channel.GetFarmersMarketEBTRedemptionTransactionBySerialNumber(SerialNumber)
        End Function

        Public Function GetFarmersMarketEBTRedemptionTransactionByFoodInstrumentID(ByVal FoodInstrumentID As Integer, ByVal FamilyID As Integer, ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketEBTRedemptionTransaction) Implements FoodDataService.IFoodDataService.GetFarmersMarketEBTRedemptionTransactionByFoodInstrumentID
            ' FoodInstrumentID, FamilyID and IndividualID are three adjacent Integers, so their
            ' order is enforced only by position.
            Return MyBase.Channel.GetFarmersMarketEBTRedemptionTransactionByFoodInstrumentID(FoodInstrumentID, FamilyID, IndividualID)
        End Function

        Public Function SaveFarmersMarketEBTRedemptionTransaction(ByVal transaction As Crossroads.Model.FarmersMarketEBTRedemptionTransaction) As Boolean Implements FoodDataService.IFoodDataService.SaveFarmersMarketEBTRedemptionTransaction
            ' Single-transaction save returning one Boolean. SaveFMRedemptionTransaction takes a
            ' list and returns a tuple.
            Return MyBase.Channel.SaveFarmersMarketEBTRedemptionTransaction(transaction)
        End Function

        Public Function GetFarmersMarketSeason(ByVal SeasonID As Integer) As Crossroads.Model.FarmersMarketSeason Implements FoodDataService.IFoodDataService.GetFarmersMarketSeason
            ' One season id per request.
            Return MyBase.Channel.GetFarmersMarketSeason(SeasonID)
        End Function

        Public Function GetAllFarmersMarketSeasons() As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketSeason) Implements FoodDataService.IFoodDataService.GetAllFarmersMarketSeasons
            ' Takes no arguments; every season arrives in one reply.
            Return MyBase.Channel.GetAllFarmersMarketSeasons()
        End Function

        Public Function SearchFoodSubcategoryDescription(ByVal FoodCategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory) Implements FoodDataService.IFoodDataService.SearchFoodSubcategoryDescription
            ' Despite its name, it takes a category id and returns FoodSubcategory items.
            Return MyBase.Channel.SearchFoodSubcategoryDescription(FoodCategoryID)
        End Function

        Public Function GetPurchaseSize(ByVal FoodSubcategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodPurchaseSize) Implements FoodDataService.IFoodDataService.GetPurchaseSize
            ' Same signature as GetFoodPurchaseSizes.
            Return MyBase.Channel.GetPurchaseSize(FoodSubcategoryID)
        End Function

        Public Function UpdateFoodPurchaseSize(ByVal FoodPurchaseSizeDetails As System.Collections.Generic.List(Of Crossroads.Model.FoodPurchaseSize), ByVal FoodSubcategoryID As Integer) As Integer Implements FoodDataService.IFoodDataService.UpdateFoodPurchaseSize
            ' The list comes first and FoodSubcategoryID second; one Integer comes back for the
            ' whole list.
            Return MyBase.Channel.UpdateFoodPurchaseSize(FoodPurchaseSizeDetails, FoodSubcategoryID)
        End Function

        Public Function AddFoodPurchaseSize(ByVal FoodPurchaseSizeObj As Crossroads.Model.FoodPurchaseSize, ByVal FoodSubcategoryID As Integer) As Integer Implements FoodDataService.IFoodDataService.AddFoodPurchaseSize
            ' Same object-then-id order as UpdateFoodPurchaseSize.
            Return MyBase.Channel.AddFoodPurchaseSize(FoodPurchaseSizeObj, FoodSubcategoryID)
        End Function

        Public Function DeleteFoodPurchaseSize(ByVal FoodPurchaseSizeObj As Crossroads.Model.FoodPurchaseSize) As Integer Implements FoodDataService.IFoodDataService.DeleteFoodPurchaseSize
            ' Takes only the object, with no subcategory id, unlike the add and update members.
            Return MyBase.Channel.DeleteFoodPurchaseSize(FoodPurchaseSizeObj)
        End Function

        Public Function AddOrUpdateFoodClassification(ByVal FoodClassificationObj As Crossroads.Model.FoodClassification) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateFoodClassification
            ' The classification is ByVal, so only the Integer result comes back.
            Return MyBase.Channel.AddOrUpdateFoodClassification(FoodClassificationObj)
        End Function

        Public Function GetFoodClassification(ByVal WicCategoryID As Integer, ByVal AgeCategoryID As Integer, ByVal FormulaGivenAmountID As Integer, ByVal IsMotherOfMultiples As Boolean) As Crossroads.Model.FoodClassification Implements FoodDataService.IFoodDataService.GetFoodClassification
            ' Four arguments select one classification; WicCategoryID, AgeCategoryID and
            ' FormulaGivenAmountID are adjacent Integers whose order only position enforces.
            Return MyBase.Channel.GetFoodClassification(WicCategoryID, AgeCategoryID, FormulaGivenAmountID, IsMotherOfMultiples)
        End Function

        Public Function GetFoodClassificationByID(ByVal ID As Integer) As Crossroads.Model.FoodClassification Implements FoodDataService.IFoodDataService.GetFoodClassificationByID
            ' One classification id per request.
            Return MyBase.Channel.GetFoodClassificationByID(ID)
        End Function

        Public Function GetMaxFormulaAmountInOuncesByAgeCategory(ByVal FoodAgeCategoryID As Integer) As Integer Implements FoodDataService.IFoodDataService.GetMaxFormulaAmountInOuncesByAgeCategory
            ' Returns an Integer, so any fraction of an ounce is not represented in the result.
            Return MyBase.Channel.GetMaxFormulaAmountInOuncesByAgeCategory(FoodAgeCategoryID)
        End Function

        Public Function GetFoodByFoodClassification(ByVal FoodClassificationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Food) Implements FoodDataService.IFoodDataService.GetFoodByFoodClassification
            ' One classification id per request; returns a list of Food.
            Return MyBase.Channel.GetFoodByFoodClassification(FoodClassificationID)
        End Function

        Public Function AddOrUpdateFoodCategory(ByVal FoodCategoryObj As Crossroads.Model.FoodCategory) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateFoodCategory
            ' The category is ByVal, so only the Integer result comes back.
            Return MyBase.Channel.AddOrUpdateFoodCategory(FoodCategoryObj)
        End Function

        Public Function AddOrUpdateFood(ByVal FoodObj As Crossroads.Model.Food, ByVal FoodClassificationID As Integer, ByVal FoodSubcategoryID As Integer) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateFood
            ' FoodClassificationID and FoodSubcategoryID are adjacent Integers, so a swap
            ' compiles.
            Return MyBase.Channel.AddOrUpdateFood(FoodObj, FoodClassificationID, FoodSubcategoryID)
        End Function

        Public Function GetFood(ByVal SubcategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Food) Implements FoodDataService.IFoodDataService.GetFood
            ' Same shape as GetFoodByFoodSubcategory, taking a subcategory id.
            Return MyBase.Channel.GetFood(SubcategoryID)
        End Function

        Public Function GetFoodPrescription(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescription) Implements FoodDataService.IFoodDataService.GetFoodPrescription
            ' Despite the singular name, returns a list of prescriptions for the individual.
            Return MyBase.Channel.GetFoodPrescription(IndividualID)
        End Function

        Public Function SaveFoodPrescription(ByVal FoodPrescription As Crossroads.Model.FoodPrescription, ByVal FoodPrescriptionDetails As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescriptionDetail)) As Crossroads.Model.FoodPrescriptionSaveResultObject Implements FoodDataService.IFoodDataService.SaveFoodPrescription
            ' The prescription and its details go out together in one request, and a
            ' FoodPrescriptionSaveResultObject comes back.
            Return MyBase.Channel.SaveFoodPrescription(FoodPrescription, FoodPrescriptionDetails)
        End Function

        Public Function AddOrUpdateFoodPrescriptionDetails(ByVal FoodPrescriptionDetailsObj As Crossroads.Model.FoodPrescriptionDetail) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateFoodPrescriptionDetails
            ' Saves one detail per request; SaveFoodPrescription sends a whole list with its
            ' header.
            Return MyBase.Channel.AddOrUpdateFoodPrescriptionDetails(FoodPrescriptionDetailsObj)
        End Function

        Public Function UpdateFoodDetails(ByVal FoodDetails As System.Collections.Generic.List(Of Crossroads.Model.Food)) As Boolean Implements FoodDataService.IFoodDataService.UpdateFoodDetails
            ' One Boolean for the whole Food list.
            Return MyBase.Channel.UpdateFoodDetails(FoodDetails)
        End Function

        Public Function AddOrUpdateFoodSubcategory(ByVal FoodSubcategoryObj As Crossroads.Model.FoodSubcategory, ByVal FoodCategoryID As Integer) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateFoodSubcategory
            ' Object first, then FoodCategoryID, matching AddFoodPurchaseSize's object-then-id
            ' order.
            Return MyBase.Channel.AddOrUpdateFoodSubcategory(FoodSubcategoryObj, FoodCategoryID)
        End Function

        Public Function GetFoodCategory(ByVal FoodCategoryID As Integer) As Crossroads.Model.FoodCategory Implements FoodDataService.IFoodDataService.GetFoodCategory
            ' One category id per request.
            Return MyBase.Channel.GetFoodCategory(FoodCategoryID)
        End Function

        Public Function GetAllFoodCategories() As System.Collections.Generic.List(Of Crossroads.Model.FoodCategory) Implements FoodDataService.IFoodDataService.GetAllFoodCategories
            ' Takes no arguments; the whole category list comes in one reply.
            Return MyBase.Channel.GetAllFoodCategories()
        End Function

        Public Function GetFoodCategoriesLatestUpdate() As Date Implements FoodDataService.IFoodDataService.GetFoodCategoriesLatestUpdate
            ' A plain Date with no null case. Comparing it with Nothing in VB compares it with
            ' Date.MinValue.
            Return MyBase.Channel.GetFoodCategoriesLatestUpdate()
        End Function

        Public Function GetFoodSubcategoriesLatestUpdate(ByVal FoodCategoryID As Integer) As Date Implements FoodDataService.IFoodDataService.GetFoodSubcategoriesLatestUpdate
            ' Same plain-Date result as GetFoodCategoriesLatestUpdate, keyed by category.
            Return MyBase.Channel.GetFoodSubcategoriesLatestUpdate(FoodCategoryID)
        End Function

        Public Function GetFoodLatestUpdate(ByVal FoodSubcategoryID As Integer) As Date Implements FoodDataService.IFoodDataService.GetFoodLatestUpdate
            ' Same plain-Date result, keyed by subcategory.
            Return MyBase.Channel.GetFoodLatestUpdate(FoodSubcategoryID)
        End Function

        Public Function GetFoodSubcategory(ByVal FoodSubcategoryID As Integer) As Crossroads.Model.FoodSubcategory Implements FoodDataService.IFoodDataService.GetFoodSubcategory
            ' One subcategory id per request.
            Return MyBase.Channel.GetFoodSubcategory(FoodSubcategoryID)
        End Function

        Public Function GetFoodSubcategories(ByVal FoodCategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory) Implements FoodDataService.IFoodDataService.GetFoodSubcategories
            ' Keyed by category; returns that category's subcategories in one reply.
            Return MyBase.Channel.GetFoodSubcategories(FoodCategoryID)
        End Function

        Public Function GetFoodManufacturer(ByVal ManufacturerID As Integer) As Crossroads.Model.Manufacturer Implements FoodDataService.IFoodDataService.GetFoodManufacturer
            ' One manufacturer id per request.
            Return MyBase.Channel.GetFoodManufacturer(ManufacturerID)
        End Function

        Public Function SearchRebateContractsForSubcategory(ByVal FoodSubcategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.RebateContractSubcatData) Implements FoodDataService.IFoodDataService.SearchRebateContractsForSubcategory
            ' Keyed by subcategory; returns RebateContractSubcatData items.
            Return MyBase.Channel.SearchRebateContractsForSubcategory(FoodSubcategoryID)
        End Function

        Public Function GetAllFoodManufacturers() As System.Collections.Generic.List(Of Crossroads.Model.Manufacturer) Implements FoodDataService.IFoodDataService.GetAllFoodManufacturers
            ' Takes no arguments; every manufacturer arrives in one reply.
            Return MyBase.Channel.GetAllFoodManufacturers()
        End Function

        Public Function GetPricingTierByID(ByVal PricingTierID As Integer) As Crossroads.Model.FoodSubcategoryPricingTier Implements FoodDataService.IFoodDataService.GetPricingTierByID
            ' One tier id per request.
            Return MyBase.Channel.GetPricingTierByID(PricingTierID)
        End Function

        Public Function DeletePricingTier(ByVal PricingTier As Crossroads.Model.FoodSubcategoryPricingTier) As Boolean Implements FoodDataService.IFoodDataService.DeletePricingTier
            ' Sends the whole tier object to delete and returns a Boolean.
            Return MyBase.Channel.DeletePricingTier(PricingTier)
        End Function

        Public Function SavePricingTierList(ByVal PricingTierList As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategoryPricingTier)) As Boolean Implements FoodDataService.IFoodDataService.SavePricingTierList
            ' Saves the list with one Boolean result. AddOrUpdatePricingTiers is a Sub with no
            ' result at all.
            Return MyBase.Channel.SavePricingTierList(PricingTierList)
        End Function

        Public Function GetPricingTiersBySubcatID(ByVal FoodSubcategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategoryPricingTier) Implements FoodDataService.IFoodDataService.GetPricingTiersBySubcatID
            ' Keyed by subcategory; GetAllPricingTiers takes only the IncludeDefaults flag.
            Return MyBase.Channel.GetPricingTiersBySubcatID(FoodSubcategoryID)
        End Function

        ''' <summary>
        ''' Leaving IncludeDefaults out sends True, so pass False explicitly to send False.
        ''' </summary>
        Public Function GetAllPricingTiers(Optional ByVal IncludeDefaults As Boolean = True) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategoryPricingTier) Implements FoodDataService.IFoodDataService.GetAllPricingTiers
            Return MyBase.Channel.GetAllPricingTiers(IncludeDefaults)
        End Function

        Public Function GetUnprocessedNteResults() As System.Collections.Generic.List(Of Crossroads.Model.NTEResult) Implements FoodDataService.IFoodDataService.GetUnprocessedNteResults
            ' Takes no arguments; GetProcessedNteResults returns the same type for the processed
            ' set.
            Return MyBase.Channel.GetUnprocessedNteResults()
        End Function

        ''' <summary>
        ''' An omitted EffectiveDate is Nothing, which for Date is Date.MinValue (1/1/0001 00:00).
        ''' The service receives that date, not a null.
        ''' </summary>
        Public Sub SaveNteResults(ByVal NteResultList As System.Collections.Generic.List(Of Crossroads.Model.NTEResult), Optional ByVal EffectiveDate As Date = Nothing) Implements FoodDataService.IFoodDataService.SaveNteResults
            MyBase.Channel.SaveNteResults(NteResultList, EffectiveDate)
        End Sub

        Public Sub DeleteNteCycle(ByVal CycleID As Integer) Implements FoodDataService.IFoodDataService.DeleteNteCycle
            ' A Sub that takes only the cycle id; an exception is the only failure signal.
            MyBase.Channel.DeleteNteCycle(CycleID)
        End Sub

        ''' <summary>
        ''' Leaving ProcessedOnly out sends True, so pass False explicitly to send False.
        ''' </summary>
        Public Function GetNTEPrices(ByVal EffectiveDate As Date, Optional ByVal ProcessedOnly As Boolean = True) As System.Collections.Generic.List(Of Crossroads.Model.NTEPrices) Implements FoodDataService.IFoodDataService.GetNTEPrices
            Return MyBase.Channel.GetNTEPrices(EffectiveDate, ProcessedOnly)
        End Function

        Public Function GetNtePricesByUpcIDs(ByVal UpcIDs As System.Collections.Generic.List(Of Integer), ByVal PeerGroupID As Integer, ByVal EffectiveDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.NTEPrices) Implements FoodDataService.IFoodDataService.GetNtePricesByUpcIDs
            ' UpcIDs is a list, while PeerGroupID and EffectiveDate apply to every id in it.
            Return MyBase.Channel.GetNtePricesByUpcIDs(UpcIDs, PeerGroupID, EffectiveDate)
        End Function

        Public Function GetProcessedNteResults() As System.Collections.Generic.List(Of Crossroads.Model.NTEResult) Implements FoodDataService.IFoodDataService.GetProcessedNteResults
            ' Takes no arguments; counterpart of GetUnprocessedNteResults.
            Return MyBase.Channel.GetProcessedNteResults()
        End Function

        Public Function CalculatePricingTierNteValues(ByVal StartDate As Date, ByVal EndDate As Date) As Boolean Implements FoodDataService.IFoodDataService.CalculatePricingTierNteValues
            ' StartDate comes before EndDate and both are plain Date. The whole range is one
            ' request bounded by the send timeout.
            Return MyBase.Channel.CalculatePricingTierNteValues(StartDate, EndDate)
        End Function

        Public Sub MarkNTECycleAsProcessed(ByVal CycleID As Integer) Implements FoodDataService.IFoodDataService.MarkNTECycleAsProcessed
            ' A Sub keyed by cycle id; it returns nothing to confirm the change.
            MyBase.Channel.MarkNTECycleAsProcessed(CycleID)
        End Sub

        Public Function GetNTECycle(ByVal CycleID As Integer) As Crossroads.Model.NTECycle Implements FoodDataService.IFoodDataService.GetNTECycle
            ' One cycle id per request.
            Return MyBase.Channel.GetNTECycle(CycleID)
        End Function

        Public Function GetNteStats(ByVal UpcID As Integer, ByVal PeerGroupID As Integer, ByVal EffectiveDate As Date) As Crossroads.Model.NTEStats Implements FoodDataService.IFoodDataService.GetNteStats
            ' UpcID, PeerGroupID and EffectiveDate, in the same order as GetUpcNteAmount.
            Return MyBase.Channel.GetNteStats(UpcID, PeerGroupID, EffectiveDate)
        End Function

        Public Function GetUpc(ByVal UpcID As Integer) As Crossroads.Model.UPC Implements FoodDataService.IFoodDataService.GetUpc
            ' Same Integer-in, UPC-out shape as GetUPCByID.
            Return MyBase.Channel.GetUpc(UpcID)
        End Function

        Public Function GetUpcAuthorizations(ByVal UpcID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.UpcAuthorization) Implements FoodDataService.IFoodDataService.GetUpcAuthorizations
            ' Returns a list, while GetUpcAuthorization takes the same id and returns a single
            ' item.
            Return MyBase.Channel.GetUpcAuthorizations(UpcID)
        End Function

        Public Function GetUpcAuthorization(ByVal UpcID As Integer) As Crossroads.Model.UpcAuthorization Implements FoodDataService.IFoodDataService.GetUpcAuthorization
            ' Single-item counterpart of GetUpcAuthorizations.
            Return MyBase.Channel.GetUpcAuthorization(UpcID)
        End Function

        Public Function FindUpcs(ByVal filter As Crossroads.Model.UpcSearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.UPC) Implements FoodDataService.IFoodDataService.FindUpcs
            ' The filter is sent whole. Use the same filter with FindUpcsCount so the count
            ' matches.
            Return MyBase.Channel.FindUpcs(filter)
        End Function

        ''' <summary>
        ''' Pass the filter given to FindUpcs so the count and the rows agree.
        ''' </summary>
        Public Function FindUpcsCount(ByVal filter As Crossroads.Model.UpcSearchFilter) As Integer Implements FoodDataService.IFoodDataService.FindUpcsCount
            Return MyBase.Channel.FindUpcsCount(filter)
        End Function

        ''' <summary>
        ''' The full UPC list comes in one reply, so the binding's MaxReceivedMessageSize must fit
        ''' it or the call fails on receipt.
        ''' </summary>
        Public Function GetAllUpcs() As System.Collections.Generic.List(Of Crossroads.Model.UPC) Implements FoodDataService.IFoodDataService.GetAllUpcs
            Return MyBase.Channel.GetAllUpcs()
        End Function

        Public Function GetAllUpcsWithAuthorization() As System.Collections.Generic.List(Of Crossroads.Model.UPC) Implements FoodDataService.IFoodDataService.GetAllUpcsWithAuthorization
            ' Takes no arguments, so the reply size is bounded only by the binding's
            ' MaxReceivedMessageSize, as with GetAllUpcs.
            Return MyBase.Channel.GetAllUpcsWithAuthorization()
        End Function

        Public Function GetAllUpcsNotCashValue() As System.Collections.Generic.List(Of Crossroads.Model.UPC) Implements FoodDataService.IFoodDataService.GetAllUpcsNotCashValue
            ' Same no-argument, whole-list reply as GetAllUpcs.
            Return MyBase.Channel.GetAllUpcsNotCashValue()
        End Function

        Public Function GetUpcsBySubcategoryID(ByVal subcategoryID As Integer, ByVal PackageTypesOnly As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.UPC) Implements FoodDataService.IFoodDataService.GetUpcsBySubcategoryID
            ' PackageTypesOnly is a plain Boolean with no default.
            Return MyBase.Channel.GetUpcsBySubcategoryID(subcategoryID, PackageTypesOnly)
        End Function

        Public Function GetUPCByCode(ByVal UPCCode As String) As Crossroads.Model.UPC Implements FoodDataService.IFoodDataService.GetUPCByCode
            ' The code is a String sent as given; GetUPCIDByCode returns only the id for the same
            ' code.
            Return MyBase.Channel.GetUPCByCode(UPCCode)
        End Function

        Public Function GetUPCByID(ByVal UPCID As Integer) As Crossroads.Model.UPC Implements FoodDataService.IFoodDataService.GetUPCByID
            ' Same signature as GetUpc.
            Return MyBase.Channel.GetUPCByID(UPCID)
        End Function

        Public Function GetUPCIDByCode(ByVal UPCCode As String) As Integer Implements FoodDataService.IFoodDataService.GetUPCIDByCode
            ' Returns only the Integer id, where GetUPCByCode returns the whole UPC for the same
            ' code.
            Return MyBase.Channel.GetUPCIDByCode(UPCCode)
        End Function

        Public Function UPCPLUExist(ByVal Code As String) As Boolean Implements FoodDataService.IFoodDataService.UPCPLUExist
            ' Sends the code as given and returns the service's Boolean.
            Return MyBase.Channel.UPCPLUExist(Code)
        End Function

        Public Function SearchUpcsInSubcategoryExcludeGeneric(ByVal subcategoryID As Integer, ByVal upc As String, ByVal description As String) As System.Collections.Generic.List(Of Crossroads.Model.UPC) Implements FoodDataService.IFoodDataService.SearchUpcsInSubcategoryExcludeGeneric
            ' upc and description are both String and adjacent, so swapping them compiles.
            Return MyBase.Channel.SearchUpcsInSubcategoryExcludeGeneric(subcategoryID, upc, description)
        End Function

        Public Function GetUpcNutritionAssessmentQuestions(ByVal FoodCategoryID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.UpcNutritionAssessmentQuestion) Implements FoodDataService.IFoodDataService.GetUpcNutritionAssessmentQuestions
            ' Keyed by category; GetAllUpcNutritionAssessmentQuestions takes no filter.
            Return MyBase.Channel.GetUpcNutritionAssessmentQuestions(FoodCategoryID)
        End Function

        Public Function GetAllUpcNutritionAssessmentQuestions() As System.Collections.Generic.List(Of Crossroads.Model.UpcNutritionAssessmentQuestion) Implements FoodDataService.IFoodDataService.GetAllUpcNutritionAssessmentQuestions
            ' Takes no arguments; all questions arrive in one reply.
            Return MyBase.Channel.GetAllUpcNutritionAssessmentQuestions()
        End Function

        Public Function GetUpcNutritionAssessmentAnswers(ByVal UpcID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.UpcNutritionAssessmentAnswer) Implements FoodDataService.IFoodDataService.GetUpcNutritionAssessmentAnswers
            ' Keyed by UpcID; AddOrUpdateUpcNutritionAssessmentAnswer writes the same type for a
            ' UPC.
            Return MyBase.Channel.GetUpcNutritionAssessmentAnswers(UpcID)
        End Function

        Public Function GetUpcWholesalePrices(ByVal UpcID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.UpcWholesalePrice) Implements FoodDataService.IFoodDataService.GetUpcWholesalePrices
            ' Full price list for a UPC; GetLatestUpcWholesalePrice returns one item.
            Return MyBase.Channel.GetUpcWholesalePrices(UpcID)
        End Function

        Public Function GetLatestUpcWholesalePrice(ByVal UpcID As Integer) As Crossroads.Model.UpcWholesalePrice Implements FoodDataService.IFoodDataService.GetLatestUpcWholesalePrice
            ' Single-item counterpart of GetUpcWholesalePrices.
            Return MyBase.Channel.GetLatestUpcWholesalePrice(UpcID)
        End Function

        ''' <summary>
        ''' Eight ByRef outputs are filled from the reply, and the Boolean alone carries none of
        ''' them. The Nullable(Of Decimal) outputs can be Nothing, so check HasValue before reading
        ''' Value.
        ''' </summary>
        Public Function GetPriceSurveyData(ByVal UpcID As Integer, ByRef NumPriceSurveysSubmitted As Integer, ByRef NumPriceSurveysContainingUpcPrice As Integer, ByRef StatewideAvgUpcPrice As System.Nullable(Of Decimal), ByRef StatewideAvgPerUnitUpcPrice As System.Nullable(Of Decimal), ByRef StatewideAvgPerUnitAllOtherItemsInCategory As System.Nullable(Of Decimal), ByRef StatewideAvgPerUnitAllOtherItemsInSubcategory As System.Nullable(Of Decimal), ByRef WholesalePrice As System.Nullable(Of Decimal), ByRef NumberOfPriceSurveysWithUPC As Integer) As Boolean Implements FoodDataService.IFoodDataService.GetPriceSurveyData
            Return MyBase.Channel.GetPriceSurveyData(UpcID, NumPriceSurveysSubmitted, NumPriceSurveysContainingUpcPrice, StatewideAvgUpcPrice, StatewideAvgPerUnitUpcPrice, StatewideAvgPerUnitAllOtherItemsInCategory, StatewideAvgPerUnitAllOtherItemsInSubcategory, WholesalePrice, NumberOfPriceSurveysWithUPC)
        End Function

        Public Function AddOrUpdateUpc(ByVal UpcObj As Crossroads.Model.UPC) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateUpc
            ' The UPC is ByVal, so only the Integer result comes back.
            Return MyBase.Channel.AddOrUpdateUpc(UpcObj)
        End Function

        Public Function AddOrUpdateUpcNutritionAssessmentQuestion(ByVal AssessmentQuestion As Crossroads.Model.UpcNutritionAssessmentQuestion, ByVal FoodCategoryID As Integer) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateUpcNutritionAssessmentQuestion
            ' Object first, then FoodCategoryID.
            Return MyBase.Channel.AddOrUpdateUpcNutritionAssessmentQuestion(AssessmentQuestion, FoodCategoryID)
        End Function

        Public Function AddOrUpdateUpcNutritionAssessmentQuestions(ByVal AssessmentQuestions As System.Collections.Generic.List(Of Crossroads.Model.UpcNutritionAssessmentQuestion), ByVal FoodCategoryIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.AddOrUpdateUpcNutritionAssessmentQuestions
            ' AssessmentQuestions and FoodCategoryIDs are separate lists; nothing here checks that
            ' they match in length.
            Return MyBase.Channel.AddOrUpdateUpcNutritionAssessmentQuestions(AssessmentQuestions, FoodCategoryIDs)
        End Function

        Public Function AddOrUpdateUpcNutritionAssessmentAnswer(ByVal AssessmentAnswer As Crossroads.Model.UpcNutritionAssessmentAnswer, ByVal UpcID As Integer) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateUpcNutritionAssessmentAnswer
            ' Object first, then UpcID.
            Return MyBase.Channel.AddOrUpdateUpcNutritionAssessmentAnswer(AssessmentAnswer, UpcID)
        End Function

        Public Function AddOrUpdateUpcNutritionAssessmentAnswers(ByVal AssessmentAnswers As System.Collections.Generic.List(Of Crossroads.Model.UpcNutritionAssessmentAnswer), ByVal UpcIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.AddOrUpdateUpcNutritionAssessmentAnswers
            ' AssessmentAnswers and UpcIDs are separate lists, and nothing here aligns them.
            Return MyBase.Channel.AddOrUpdateUpcNutritionAssessmentAnswers(AssessmentAnswers, UpcIDs)
        End Function

        Public Function AddOrUpdateUpcWholesalePrice(ByVal WholesalePrice As Crossroads.Model.UpcWholesalePrice, ByVal UpcID As Integer) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateUpcWholesalePrice
            ' Object first, then UpcID; only the Integer comes back.
            Return MyBase.Channel.AddOrUpdateUpcWholesalePrice(WholesalePrice, UpcID)
        End Function

        Public Function AddOrUpdateUpcAuthorization(ByVal Authorization As Crossroads.Model.UpcAuthorization, ByVal UpcID As Integer) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateUpcAuthorization
            ' Same object-then-id pattern as AddOrUpdateUpcWholesalePrice.
            Return MyBase.Channel.AddOrUpdateUpcAuthorization(Authorization, UpcID)
        End Function

        ''' <summary>
        ''' FoodCategoryList and FoodSubcategoryList are ByRef and are replaced by the lists in the
        ''' reply. UpcList and UpcAuthorizationList are only sent.
        ''' </summary>
        Public Function UploadUpcFile(ByRef FoodCategoryList As System.Collections.Generic.List(Of Crossroads.Model.FoodCategory), ByRef FoodSubcategoryList As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory), ByVal UpcList As System.Collections.Generic.List(Of Crossroads.Model.UPC), ByVal UpcAuthorizationList As System.Collections.Generic.List(Of Crossroads.Model.UpcAuthorization), ByVal OnlyApplyInsert As Boolean) As String Implements FoodDataService.IFoodDataService.UploadUpcFile
            Return MyBase.Channel.UploadUpcFile(FoodCategoryList, FoodSubcategoryList, UpcList, UpcAuthorizationList, OnlyApplyInsert)
        End Function

        ''' <summary>
        ''' Unlike UploadUpcFile, every list here is ByVal, so no data comes back through the
        ''' arguments; only the returned String does.
        ''' </summary>
        Public Function UploadUpcFileForD6(ByVal FoodCategoryList As System.Collections.Generic.List(Of Crossroads.Model.FoodCategory), ByVal FoodSubcategoryList As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory), ByVal UOMList As System.Collections.Generic.List(Of Crossroads.Model.Lookup.UnitOfMeasure), ByVal AuthList As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategoryAuthorization), ByVal OnlyApplyInsert As Boolean, ByVal DoNotUpdateSubcatNames As Boolean) As String Implements FoodDataService.IFoodDataService.UploadUpcFileForD6
            Return MyBase.Channel.UploadUpcFileForD6(FoodCategoryList, FoodSubcategoryList, UOMList, AuthList, OnlyApplyInsert, DoNotUpdateSubcatNames)
        End Function

        Public Function GenerateFoodInstrumentForComplianceBuyByServerID(ByVal ServerID As Integer, ByVal foodInstruments As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument), ByVal IsEBTEnabled As Boolean) As String Implements FoodDataService.IFoodDataService.GenerateFoodInstrumentForComplianceBuyByServerID
            ' Returns a String, not objects. IsEBTEnabled is a plain Boolean with no default.
            Return MyBase.Channel.GenerateFoodInstrumentForComplianceBuyByServerID(ServerID, foodInstruments, IsEBTEnabled)
        End Function

        Public Function GenerateFoodInstrumentForComplianceBuy(ByVal foodInstruments As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument), ByVal IsEBTEnabled As Boolean) As String Implements FoodDataService.IFoodDataService.GenerateFoodInstrumentForComplianceBuy
            ' Same as the ByServerID variant without the ServerID.
            Return MyBase.Channel.GenerateFoodInstrumentForComplianceBuy(foodInstruments, IsEBTEnabled)
        End Function

        Public Function GenerateFoodInstrumentForEducationalBuy(ByVal SelectedStandardFoodPackage As Crossroads.Model.ManualTemplate) As Crossroads.Model.FoodInstrument Implements FoodDataService.IFoodDataService.GenerateFoodInstrumentForEducationalBuy
            ' The template is sent whole and one FoodInstrument comes back.
            Return MyBase.Channel.GenerateFoodInstrumentForEducationalBuy(SelectedStandardFoodPackage)
        End Function

        Public Function GenerateFoodInstrumentForEducationalBuyByServerID(ByVal ServerID As Integer, ByVal SelectedStandardFoodPackage As Crossroads.Model.ManualTemplate) As Crossroads.Model.FoodInstrument Implements FoodDataService.IFoodDataService.GenerateFoodInstrumentForEducationalBuyByServerID
            ' Same as GenerateFoodInstrumentForEducationalBuy with a leading ServerID.
            Return MyBase.Channel.GenerateFoodInstrumentForEducationalBuyByServerID(ServerID, SelectedStandardFoodPackage)
        End Function

        Public Function GetManualFoodInsrumentsSearchResults(ByVal startingSerialNumber As Decimal, ByVal endingSerialNumber As Decimal) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetManualFoodInsrumentsSearchResults
            ' startingSerialNumber comes before endingSerialNumber and both are Decimal, so a
            ' reversed range compiles.
            Return MyBase.Channel.GetManualFoodInsrumentsSearchResults(startingSerialNumber, endingSerialNumber)
        End Function

        ''' <summary>
        ''' The whole FoodInstrument is sent to get a count, so the request grows with the object
        ''' passed in.
        ''' </summary>
        Public Function GetFoodInstrumentDetailsCount(ByVal foodInstrument As Crossroads.Model.FoodInstrument) As Integer Implements FoodDataService.IFoodDataService.GetFoodInstrumentDetailsCount
            Return MyBase.Channel.GetFoodInstrumentDetailsCount(foodInstrument)
        End Function

        Public Function UpdateManualFoodInstrumentsFICreationStatus(ByVal startingSerialNumber As Decimal, ByVal endingSerialNumber As Decimal, ByVal FICreationStatus As Crossroads.Model.Lookup.FICreationStatus) As Boolean Implements FoodDataService.IFoodDataService.UpdateManualFoodInstrumentsFICreationStatus
            ' The status is a Lookup.FICreationStatus object, not an Integer id as in
            ' GetFoodInstrumentsbyFamilyIDandFICreationStatus.
            Return MyBase.Channel.UpdateManualFoodInstrumentsFICreationStatus(startingSerialNumber, endingSerialNumber, FICreationStatus)
        End Function

        Public Function GetPendingFoodInstrumentsList(ByVal serialNumber As Decimal, ByVal printedDate As Date, ByVal startingSerialNumber As Decimal, ByVal endingSerialNumber As Decimal) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetPendingFoodInstrumentsList
            ' serialNumber, startingSerialNumber and endingSerialNumber are all Decimal.
            ' printedDate is a plain Date, so every argument is always sent as a value.
            Return MyBase.Channel.GetPendingFoodInstrumentsList(serialNumber, printedDate, startingSerialNumber, endingSerialNumber)
        End Function

        Public Function GetPendingFoodInstrumentsListWithClinicID(ByVal serialNumber As Decimal, ByVal printedDate As Date, ByVal startingSerialNumber As Decimal, ByVal endingSerialNumber As Decimal, ByVal clinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetPendingFoodInstrumentsListWithClinicID
            ' Same as GetPendingFoodInstrumentsList with a clinicID added last.
            Return MyBase.Channel.GetPendingFoodInstrumentsListWithClinicID(serialNumber, printedDate, startingSerialNumber, endingSerialNumber, clinicID)
        End Function

        Public Function SaveorUpdateFoodInstrumentsList(ByVal foodInstrumentsList As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)) As Boolean Implements FoodDataService.IFoodDataService.SaveorUpdateFoodInstrumentsList
            ' One Boolean for the whole list of instruments.
            Return MyBase.Channel.SaveorUpdateFoodInstrumentsList(foodInstrumentsList)
        End Function

        Public Function SaveorUpdateFoodInstrumentsListByServerID(ByVal ServerID As Integer, ByVal foodInstrumentsList As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)) As Boolean Implements FoodDataService.IFoodDataService.SaveorUpdateFoodInstrumentsListByServerID
            ' Same as SaveorUpdateFoodInstrumentsList with a leading ServerID.
            Return MyBase.Channel.SaveorUpdateFoodInstrumentsListByServerID(ServerID, foodInstrumentsList)
        End Function

        Public Function GetStandardFoodPackageTypes() As System.Collections.Generic.List(Of Crossroads.Model.ManualTemplate) Implements FoodDataService.IFoodDataService.GetStandardFoodPackageTypes
            ' Takes no arguments; all templates arrive in one reply.
            Return MyBase.Channel.GetStandardFoodPackageTypes()
        End Function

        Public Function GetProrationRule(ByVal DaysLeft As Integer) As Crossroads.Model.ProrationRule Implements FoodDataService.IFoodDataService.GetProrationRule
            ' DaysLeft is an Integer passed through without a range check.
            Return MyBase.Channel.GetProrationRule(DaysLeft)
        End Function

        Public Function GetManualTemplateTypes(ByVal templateType As Crossroads.Model.ManualFoodInstrumentType) As System.Collections.Generic.List(Of Crossroads.Model.ManualTemplate) Implements FoodDataService.IFoodDataService.GetManualTemplateTypes
            ' templateType is a ManualFoodInstrumentType value sent as given.
            Return MyBase.Channel.GetManualTemplateTypes(templateType)
        End Function

        Public Function GetAllFoodInstrumentTypes() As System.Collections.Generic.List(Of Integer) Implements FoodDataService.IFoodDataService.GetAllFoodInstrumentTypes
            ' Returns Integer ids only, not type objects.
            Return MyBase.Channel.GetAllFoodInstrumentTypes()
        End Function

        Public Function GetManulTemplateDetailsList(ByVal manualTemplate As Crossroads.Model.ManualTemplate) As System.Collections.Generic.List(Of Crossroads.Model.ManualTemplateDetail) Implements FoodDataService.IFoodDataService.GetManulTemplateDetailsList
            ' The template is sent whole to get its details.
            Return MyBase.Channel.GetManulTemplateDetailsList(manualTemplate)
        End Function

        Public Function SaveorUpdateManualTemplateDetailsList(ByVal manualTemplateDetailsList As System.Collections.Generic.List(Of Crossroads.Model.ManualTemplateDetail)) As System.Collections.Generic.List(Of Crossroads.Model.ManualTemplateDetail) Implements FoodDataService.IFoodDataService.SaveorUpdateManualTemplateDetailsList
            ' Returns the saved detail list rather than ids, so callers read saved values from the
            ' returned objects.
            Return MyBase.Channel.SaveorUpdateManualTemplateDetailsList(manualTemplateDetailsList)
        End Function

        Public Function SaveorUpdateFoodInstrumentDetailsList(ByVal foodInstrumentDetailsList As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail)) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail) Implements FoodDataService.IFoodDataService.SaveorUpdateFoodInstrumentDetailsList
            ' Same list-in, list-out pattern as SaveorUpdateManualTemplateDetailsList.
            Return MyBase.Channel.SaveorUpdateFoodInstrumentDetailsList(foodInstrumentDetailsList)
        End Function

        Public Function GetFoodInstrumentDetailsList(ByVal FoodInstrumentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail) Implements FoodDataService.IFoodDataService.GetFoodInstrumentDetailsList
            ' One instrument id per request; GetFoodInstrumentDetailsForMultipleFoodInstruments
            ' takes many.
            Return MyBase.Channel.GetFoodInstrumentDetailsList(FoodInstrumentID)
        End Function

        Public Function GetFoodPrescriptionDetailsForPrescription(ByVal PrescriptionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescriptionDetail) Implements FoodDataService.IFoodDataService.GetFoodPrescriptionDetailsForPrescription
            ' One prescription id per request.
            Return MyBase.Channel.GetFoodPrescriptionDetailsForPrescription(PrescriptionID)
        End Function

        Public Function DeleteFoodInstrumentDetailsList(ByVal foodInstrumentDetailsList As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail)) As Boolean Implements FoodDataService.IFoodDataService.DeleteFoodInstrumentDetailsList
            ' Sends whole detail objects and returns one Boolean.
            Return MyBase.Channel.DeleteFoodInstrumentDetailsList(foodInstrumentDetailsList)
        End Function

        ''' <summary>
        ''' FamilyIssuanceDay is Nullable and is sent as null when Nothing, distinct from any day
        ''' number.
        ''' </summary>
        Public Function IssueFoodInstruments(ByVal FoodInstruments As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument), ByVal FamilyIssuanceDay As System.Nullable(Of Integer), ByVal isDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.IssueFoodInstruments
            Return MyBase.Channel.IssueFoodInstruments(FoodInstruments, FamilyIssuanceDay, isDisconnected)
        End Function

        Public Function IssueFoodInstrumentsByServerID(ByVal ServerID As Integer, ByVal FoodInstruments As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument), ByVal FamilyIssuanceDay As System.Nullable(Of Integer), ByVal isDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.IssueFoodInstrumentsByServerID
            ' Same as IssueFoodInstruments with a leading ServerID; FamilyIssuanceDay is still
            ' Nullable.
            Return MyBase.Channel.IssueFoodInstrumentsByServerID(ServerID, FoodInstruments, FamilyIssuanceDay, isDisconnected)
        End Function

        ''' <summary>
        ''' Only CertificationEndDate can be Nothing; CertificationStartDate is always sent as a
        ''' value.
        ''' </summary>
        Public Function GetIndividualsFutureIssuanceStatus(ByVal IndividualID As Integer, ByVal FamilyIssuanceDay As System.Nullable(Of Integer), ByVal CertificationStartDate As Date, ByVal CertificationEndDate As System.Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.IndividualFutureIssuanceStatus) Implements FoodDataService.IFoodDataService.GetIndividualsFutureIssuanceStatus
            Return MyBase.Channel.GetIndividualsFutureIssuanceStatus(IndividualID, FamilyIssuanceDay, CertificationStartDate, CertificationEndDate)
        End Function

        Public Function GetParticipationMonth(ByVal LDTU As Date) As Crossroads.Model.ParticipationMonth Implements FoodDataService.IFoodDataService.GetParticipationMonth
            ' LDTU is a plain Date sent with its time of day.
            Return MyBase.Channel.GetParticipationMonth(LDTU)
        End Function

        Public Function GetFormulaGivenAmountByID(ByVal ID As Integer) As Crossroads.Model.Lookup.FormulaGivenAmount Implements FoodDataService.IFoodDataService.GetFormulaGivenAmountByID
            ' One id per request.
            Return MyBase.Channel.GetFormulaGivenAmountByID(ID)
        End Function

        ''' <summary>
        ''' Both tuple items are Nullable(Of Date), and each can be Nothing on its own. Check
        ''' HasValue on Item1 and Item2 separately.
        ''' </summary>
        Public Function GetLastCompletedParticipationMonthFirstLastUseDates(ByVal ParticipationMonthID As Integer, ByVal FamilyID As Integer) As System.Tuple(Of System.Nullable(Of Date), System.Nullable(Of Date)) Implements FoodDataService.IFoodDataService.GetLastCompletedParticipationMonthFirstLastUseDates
            Return MyBase.Channel.GetLastCompletedParticipationMonthFirstLastUseDates(ParticipationMonthID, FamilyID)
        End Function

        ''' <summary>
        ''' ComplianceBuyOnly has three states: True, False and Nothing. Nothing is sent as null,
        ''' distinct from False.
        ''' </summary>
        Public Function GetFoodInstrumentsBySerialNumberRangeandFICreationStatus(ByVal startingSerialNumber As Decimal, ByVal endingSerialNumber As Decimal, ByVal fiCreationStatusID As Integer, ByVal ComplianceBuyOnly As System.Nullable(Of Boolean)) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements FoodDataService.IFoodDataService.GetFoodInstrumentsBySerialNumberRangeandFICreationStatus
            Return MyBase.Channel.GetFoodInstrumentsBySerialNumberRangeandFICreationStatus(startingSerialNumber, endingSerialNumber, fiCreationStatusID, ComplianceBuyOnly)
        End Function

        ''' <summary>
        ''' Keys are food instrument ids. Ids sent but not in the reply have no entry, so use
        ''' TryGetValue rather than the indexer, which throws KeyNotFoundException.
        ''' </summary>
        Public Function GetFoodInstrumentRedemptionAmountByIDs(ByVal foodInstrumentIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, Decimal) Implements FoodDataService.IFoodDataService.GetFoodInstrumentRedemptionAmountByIDs
            Return MyBase.Channel.GetFoodInstrumentRedemptionAmountByIDs(foodInstrumentIDs)
        End Function

        ''' <summary>
        ''' Same key rules as GetFoodInstrumentRedemptionAmountByIDs: use TryGetValue for each id
        ''' sent.
        ''' </summary>
        Public Function GetFoodInstrumentIssuedCanCountByIDs(ByVal foodInstrumentIDs As System.Collections.Generic.List(Of Integer), ByVal foodSubcategoryId As Integer) As System.Collections.Generic.Dictionary(Of Integer, Decimal) Implements FoodDataService.IFoodDataService.GetFoodInstrumentIssuedCanCountByIDs
            Return MyBase.Channel.GetFoodInstrumentIssuedCanCountByIDs(foodInstrumentIDs, foodSubcategoryId)
        End Function

        ''' <summary>
        ''' Keys are food instrument ids. Look them up with TryGetValue, since a missing id makes
        ''' the indexer throw.
        ''' </summary>
        Public Function GetFormulaPriceSurveyByFoodInstrumentIDs(ByVal foodInstrumentIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, Decimal) Implements FoodDataService.IFoodDataService.GetFormulaPriceSurveyByFoodInstrumentIDs
            Return MyBase.Channel.GetFormulaPriceSurveyByFoodInstrumentIDs(foodInstrumentIDs)
        End Function

        ''' <summary>
        ''' Same TryGetValue rule as the other id-keyed dictionaries.
        ''' </summary>
        Public Function GetFormulaPeerGroupPriceSurveyByFoodInstrumentIDs(ByVal foodInstrumentIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, Decimal) Implements FoodDataService.IFoodDataService.GetFormulaPeerGroupPriceSurveyByFoodInstrumentIDs
            Return MyBase.Channel.GetFormulaPeerGroupPriceSurveyByFoodInstrumentIDs(foodInstrumentIDs)
        End Function

        Public Function GetManualTemplate(ByVal id As Integer) As Crossroads.Model.ManualTemplate Implements FoodDataService.IFoodDataService.GetManualTemplate
            ' One template id per request.
            Return MyBase.Channel.GetManualTemplate(id)
        End Function

        Public Function GetMedicalReason() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.MedicalReason) Implements FoodDataService.IFoodDataService.GetMedicalReason
            ' Takes no arguments; the lookup list arrives in one reply.
            Return MyBase.Channel.GetMedicalReason()
        End Function

        ''' <summary>
        ''' MedicalDocumentationDetailIDList is ByRef and is replaced from the reply. The Integer
        ''' result does not include those ids.
        ''' </summary>
        Public Function AddOrUpdateMedicalDocumentation(ByVal MedicalDocumentationObj As Crossroads.Model.MedicalDocumentation, ByRef MedicalDocumentationDetailIDList As System.Collections.Generic.List(Of Integer)) As Integer Implements FoodDataService.IFoodDataService.AddOrUpdateMedicalDocumentation
            Return MyBase.Channel.AddOrUpdateMedicalDocumentation(MedicalDocumentationObj, MedicalDocumentationDetailIDList)
        End Function

        Public Function GetCurrentFoodInstrumentParticipations(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Participation) Implements FoodDataService.IFoodDataService.GetCurrentFoodInstrumentParticipations
            ' Keyed by FamilyID; returns Participation items.
            Return MyBase.Channel.GetCurrentFoodInstrumentParticipations(FamilyID)
        End Function

        ''' <summary>
        ''' Returns a plain Date with no null case. Comparing it with Nothing in VB compares it with
        ''' Date.MinValue.
        ''' </summary>
        Public Function GetMostRecentEBTReplacementDate(ByVal FamilyID As Integer) As Date Implements FoodDataService.IFoodDataService.GetMostRecentEBTReplacementDate
            Return MyBase.Channel.GetMostRecentEBTReplacementDate(FamilyID)
        End Function

        Public Function GetAverageMigrantParticipationJulyToJune(ByVal stateAgencyID As Integer, ByVal currentParticipationMonthID As Integer) As Integer Implements FoodDataService.IFoodDataService.GetAverageMigrantParticipationJulyToJune
            ' Agency first, then the current month id.
            Return MyBase.Channel.GetAverageMigrantParticipationJulyToJune(stateAgencyID, currentParticipationMonthID)
        End Function

        Public Function GetFoodPrescriptionByFDTU(ByVal IndividualID As Integer, ByVal FDTU As Date) As Crossroads.Model.FoodPrescription Implements FoodDataService.IFoodDataService.GetFoodPrescriptionByFDTU
            ' FDTU is a plain Date sent with its time of day; one prescription comes back.
            Return MyBase.Channel.GetFoodPrescriptionByFDTU(IndividualID, FDTU)
        End Function

        Public Function GetAllMedicalDocumentations(ByVal individualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MedicalDocumentation) Implements FoodDataService.IFoodDataService.GetAllMedicalDocumentations
            ' Every documentation record for the individual, in one reply.
            Return MyBase.Channel.GetAllMedicalDocumentations(individualID)
        End Function

        Public Function GetMedicalDocumentation(ByVal ID As Integer) As Crossroads.Model.MedicalDocumentation Implements FoodDataService.IFoodDataService.GetMedicalDocumentation
            ' One documentation id per request.
            Return MyBase.Channel.GetMedicalDocumentation(ID)
        End Function

        Public Function GetActiveMedicalDocumentations(ByVal individualID As Integer, ByVal asOfDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.MedicalDocumentation) Implements FoodDataService.IFoodDataService.GetActiveMedicalDocumentations
            ' asOfDate is a plain Date sent with its time of day.
            Return MyBase.Channel.GetActiveMedicalDocumentations(individualID, asOfDate)
        End Function

        Public Function IsInExistingMedicalDocumentation(ByVal individualID As Integer, ByVal prescriptionDate As Date, ByVal foodSubcategoryID As Integer) As Crossroads.Model.MedicalDocumentation.ContainsSubcategory Implements FoodDataService.IFoodDataService.IsInExistingMedicalDocumentation
            ' Returns MedicalDocumentation.ContainsSubcategory, a type nested in the model class.
            ' The three arguments are individual id, date and subcategory id.
            Return MyBase.Channel.IsInExistingMedicalDocumentation(individualID, prescriptionDate, foodSubcategoryID)
        End Function
    End Class
End Namespace
