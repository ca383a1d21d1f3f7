Imports Crossroads.Model
Imports Crossroads.Framework.ModelHelpers
Imports Crossroads.Model.Lookup

Namespace Crossroads.ProxyService
Partial Public Class FoodDataServiceWrapper
    Inherits DataServiceBase
    Implements IFoodDataService

#Region "svc"

#End Region

#Region "IFoodDataService"


#Region "GetIssuedOrPreviouslyIssuedFoodInstrumentCount"
    Public Function IsFoodSubCatRequiredOnPriceSurvey(ByVal PeerGroupID As Integer, ByVal FoodSubCatID As Integer) As Boolean Implements IFoodDataService.IsFoodSubCatRequiredOnPriceSurvey
        ' A WCF channel in the Faulted state rejects every further call. Without this check, one
        ' failed request would leave the wrapper unusable for good. Only Faulted triggers a
        ' rebuild; any other state is used as it stands. The check runs before the call, so a
        ' fault raised by the call itself still reaches the caller as an exception, and the client
        ' is rebuilt on the next call. The same guard opens every method below for the same
        ' reason.
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        ' The arguments go to the service in declaration order, as they do in every forwarding
        ' method here.
        Return m_Svc.IsFoodSubCatRequiredOnPriceSurvey(PeerGroupID, FoodSubCatID)
    End Function

    Public Function GetRebateContractScannedDocuments(ByVal RebateContractID As Integer) As System.Collections.Generic.List(Of Model.RebateContractScannedDocument) Implements Model.IFoodDataService.GetRebateContractScannedDocuments
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetRebateContractScannedDocuments(RebateContractID)
    End Function

    Public Function DidIndividualParticipate(ByVal IndividualID As Integer, ByVal ParticipationMonthID As Integer) As Boolean Implements Model.IFoodDataService.DidIndividualParticipate
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.DidIndividualParticipate(IndividualID, ParticipationMonthID)
    End Function


    Public Function GetIssuedFoodInstrumentParticipationsByFamilyID(ByVal FamilyID As Integer) As List(Of FoodInstrumentParticipation) Implements IFoodDataService.GetIssuedFoodInstrumentParticipationsByFamilyID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetIssuedFoodInstrumentParticipationsByFamilyID(FamilyID)
    End Function

    Public Function GetMedicalDocumentationScannedDocuments(ByVal MedicalDocumentationID As Integer) As System.Collections.Generic.List(Of Model.MedicalDocumentationScannedDocument) Implements Model.IFoodDataService.GetMedicalDocumentationScannedDocuments
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetMedicalDocumentationScannedDocuments(MedicalDocumentationID)
    End Function


    Public Function GetIssuedOrPreviouslyIssuedFoodInstrumentCount(ByVal FamilyID As Integer) As Integer Implements Model.IFoodDataService.GetIssuedOrPreviouslyIssuedFoodInstrumentCount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetIssuedOrPreviouslyIssuedFoodInstrumentCount(FamilyID)
    End Function

    ''' <summary>
    ''' The list goes to the service unchanged. Nothing here checks it for Nothing, emptiness or
    ''' duplicate IDs.
    ''' </summary>
    Public Function HasBenefitsIssuedForSelectedIndividualsForFutureMonths(ByVal SelectedIndividuals As List(Of Integer)) As Boolean Implements Model.IFoodDataService.HasBenefitsIssuedForSelectedIndividualsForFutureMonths
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.HasBenefitsIssuedForSelectedIndividualsForFutureMonths(SelectedIndividuals)
    End Function

#End Region

#Region "IFoodInstrumentService"

#Region "PostNormalFoodInstrumentDelayedSignature"

    Public Function GetFamilyIssuanceDays(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Model.FamilyIssuanceDay) Implements Model.IFoodDataService.GetFamilyIssuanceDays
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetFamilyIssuanceDays(FamilyID)
    End Function

#Region "ProcessNormalFoodInstrumentsDelayedSignatures"
    ''' <summary>
    ''' This is a Sub, so the only sign of failure is an exception from the client call. The three
    ''' lists are forwarded as given, with no check here that they agree with each other or with
    ''' FamilyID.
    ''' </summary>
    Public Sub ProcessNormalFoodInstrumentsDelayedSignatures(ByVal FamilyID As Integer, ByVal CreationStatus As Model.Lookup.FICreationStatusEnum, ByVal ProvidedDSParticipations As System.Collections.Generic.List(Of Model.DelayedSignatureParticipation), ByVal ProvidedParticipation As System.Collections.Generic.List(Of Model.Participation), ByVal DsPartToFIs As System.Collections.Generic.List(Of Model.DelayedSignatureFoodInstrumentParticipation)) Implements Model.IFoodDataService.ProcessNormalFoodInstrumentsDelayedSignatures

        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If


        ' The CreationStatus enum value is forwarded as it stands.
        m_Svc.ProcessNormalFoodInstrumentsDelayedSignatures(FamilyID, CreationStatus, ProvidedDSParticipations, ProvidedParticipation, DsPartToFIs)

    End Sub
#End Region

#End Region

#Region "FI"

    ''' <summary>
    ''' FirstDate and LastDate share a type, so swapping them would still compile. Nothing here
    ''' checks that FirstDate comes before LastDate.
    ''' </summary>
    Public Function GetMostRecentFIbyFamilyID(ByVal FamilyID As Integer, ByVal FirstDate As Date, ByVal LastDate As Date) As Model.FoodInstrument Implements Model.IFoodDataService.GetMostRecentFIbyFamilyID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetMostRecentFIbyFamilyID(FamilyID, FirstDate, LastDate)
    End Function

#End Region

#End Region

#Region "FM"

    ''' <summary>
    ''' Unlike the normal delayed-signature Sub, this one takes the creation status as a raw
    ''' Integer. It is forwarded without any range check. Failure shows only as an exception.
    ''' </summary>
    Public Sub ProcessFarmersMarketFoodInstrumentsDelayedSignatures(ByVal FamilyID As Integer, ByVal FICreationStatusID As Integer, ByVal ProvidedDSFMParticipations As System.Collections.Generic.List(Of Model.DelayedSignatureFarmersMarketParticipation), ByVal ProvidedFMParticipations As System.Collections.Generic.List(Of Model.FarmersMarketParticipation), ByVal DsFMPartToFMFIs As System.Collections.Generic.List(Of Model.DelayedSignatureFMFoodInstrumentFMParticipation)) Implements Model.IFoodDataService.ProcessFarmersMarketFoodInstrumentsDelayedSignatures
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        m_Svc.ProcessFarmersMarketFoodInstrumentsDelayedSignatures(FamilyID, FICreationStatusID, ProvidedDSFMParticipations, ProvidedFMParticipations, DsFMPartToFMFIs)
    End Sub

#End Region

    ''' <summary>
    ''' The two lists are passed separately. Nothing here checks their lengths or pairs their
    ''' entries.
    ''' </summary>
    Public Function GetIndividualFoodPrescriptionsByFDTU(ByVal IndividualIDList As List(Of Integer), ByVal FDTUList As List(Of Date)) As List(Of Tuple(Of Date, FoodPrescription, List(Of FoodPrescriptionDetail))) Implements IFoodDataService.GetIndividualFoodPrescriptionsByFDTU
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetIndividualFoodPrescriptionsByFDTU(IndividualIDList, FDTUList)
    End Function

    ''' <summary>
    ''' ComputerName is forwarded exactly as given, with no trimming and no case change here.
    ''' </summary>
    Public Function GetDisconnectedServer(ByVal ComputerName As String) As Integer Implements Model.IFoodDataService.GetDisconnectedServer
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetDisconnectedServer(ComputerName)
    End Function

    ''' <summary>
    ''' MACAddress is forwarded as given. This wrapper applies no format check.
    ''' </summary>
    Public Function UpdateDisconnectedServerOnClinicsCheckOut(ByVal MACAddress As String, ByVal ClinicsIDs As List(Of Integer)) As Boolean Implements IFoodDataService.UpdateDisconnectedServerOnClinicsCheckOut
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.UpdateDisconnectedServerOnClinicsCheckOut(MACAddress, ClinicsIDs)
    End Function

    Public Function GetFoodSubcategoryToProductbyProductId(ByVal productId As Integer) As FoodSubcategoryProduct Implements Model.IFoodDataService.GetFoodSubcategoryToProductbyProductId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetFoodSubcategoryToProductbyProductId(productId)
    End Function

    Public Function GetIndividualIDListWithDelayedSignatures(ByVal IndividualIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer) Implements Model.IFoodDataService.GetIndividualIDListWithDelayedSignatures
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetIndividualIDListWithDelayedSignatures(IndividualIDList)
    End Function

    Public Function AddOrUpdateFoodDistributionRuleMaximumQuantityPerFI(ByVal DistributionRule As Model.FoodDistributionRuleMaximumQuantityPerFI) As Integer Implements Model.IFoodDataService.AddOrUpdateFoodDistributionRuleMaximumQuantityPerFI
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.AddOrUpdateFoodDistributionRuleMaximumQuantityPerFI(DistributionRule)
    End Function

#Region "As a CPA, I want to be able to match a new cross-clinic paper FI to its previous clinic in the event that the family is using it at my clinic so that I do not issue previously issued benefits"

    ''' <summary>
    ''' The whole parameter object is forwarded. Any matching of manual food instruments happens in
    ''' the service call, not in this wrapper.
    ''' </summary>
    Public Function MatchPendingManualFoodInstrumentsToParticipants(ByVal Parameter As Model.FoodIssuanceParameter) As Model.FoodIssuanceReturnObject Implements IFoodDataService.MatchPendingManualFoodInstrumentsToParticipants
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.MatchPendingManualFoodInstrumentsToParticipants(Parameter)
    End Function

#End Region

    ''' <summary>
    ''' FoodInstrumentDetails and UpdatedFoodInstrumentDetails have the same type. Swapping them
    ''' here or at the call site would compile and send the lists in the wrong roles.
    ''' </summary>
    Public Function ReplaceFoodInstrumentDetails(ByVal FoodInstrumentID As Integer, ByVal FoodInstrumentDetails As System.Collections.Generic.List(Of Model.FoodInstrumentDetail), ByVal UpdatedFoodInstrumentDetails As System.Collections.Generic.List(Of Model.FoodInstrumentDetail)) As Model.FoodIssuanceReturnObject Implements Model.IFoodDataService.ReplaceFoodInstrumentDetails
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        ' The two detail lists must keep this order.
        Return m_Svc.ReplaceFoodInstrumentDetails(FoodInstrumentID, FoodInstrumentDetails, UpdatedFoodInstrumentDetails)
    End Function

    Public Function GetDelayedSignatureFoodInstrumentIDListIssuedFromInventory(ByVal ClinicID As Integer) As List(Of Integer) Implements IFoodDataService.GetDelayedSignatureFoodInstrumentIDListIssuedFromInventory
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetDelayedSignatureFoodInstrumentIDListIssuedFromInventory(ClinicID)
    End Function


    Public Function GetDelayedSignatureFoodInstrumentParticipationsByClinicID(ByVal ClinicID As Integer) As List(Of DelayedSignatureFoodInstrumentParticipation) Implements IFoodDataService.GetDelayedSignatureFoodInstrumentParticipationsByClinicID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetDelayedSignatureFoodInstrumentParticipationsByClinicID(ClinicID)
    End Function

    Public Function UpdateFoodInstrumentConsignmentByServerID(ByVal ServerID As Integer, ByVal CheckCount As Integer) As Decimal Implements IFoodDataService.UpdateFoodInstrumentConsignmentByServerID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.UpdateFoodInstrumentConsignmentByServerID(ServerID, CheckCount)
    End Function

    ''' <summary>
    ''' Both objects are forwarded together in one call. Nothing here checks either one for Nothing.
    ''' </summary>
    Public Function AddReturnedFormula(ByVal ReturnedFormulaObj As ReturnedFormula, ByVal MidMonthIssuedFormulaObj As MidMonthIssuedFormula) As Integer Implements IFoodDataService.AddReturnedFormula
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.AddReturnedFormula(ReturnedFormulaObj, MidMonthIssuedFormulaObj)
    End Function


    Public Function GetNumberOfPreviousMidMonthIssuanceOperations(ByVal FamilyID As Integer) As Integer Implements IFoodDataService.GetNumberOfPreviousMidMonthIssuanceOperations
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetNumberOfPreviousMidMonthIssuanceOperations(FamilyID)
    End Function

    Public Function GetNumberOfPreviousMidMonthIssuanceOperationsForFosterKid(ByVal IndividualID As Integer) As Integer Implements IFoodDataService.GetNumberOfPreviousMidMonthIssuanceOperationsForFosterKid
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetNumberOfPreviousMidMonthIssuanceOperationsForFosterKid(IndividualID)
    End Function

    Public Function GetAlternatingQuantitiesByFoodClassificationID(ByVal FoodClassificationID As Integer) As List(Of FoodAlternatingQuantity) Implements IFoodDataService.GetAlternatingQuantitiesByFoodClassificationID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetAlternatingQuantitiesByFoodClassificationID(FoodClassificationID)
    End Function

    Public Function GetReturnedFormula(ByVal ReturnedFormulaID As Integer) As ReturnedFormula Implements IFoodDataService.GetReturnedFormula
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetReturnedFormula(ReturnedFormulaID)
    End Function


    ''' <summary>
    ''' Nothing here checks that the entries in AltQtys belong to FoodClassificationID.
    ''' </summary>
    Public Function SaveAlternatingQuantityDefinition(ByVal FoodClassificationID As Integer, ByVal AltQtys As List(Of FoodAlternatingQuantity)) As Boolean Implements IFoodDataService.SaveAlternatingQuantityDefinition
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.SaveAlternatingQuantityDefinition(FoodClassificationID, AltQtys)
    End Function

    Public Function GetReturnedFoodSubCategoryDescription(ByVal InventoryTransactionID As Integer) As String Implements IFoodDataService.GetReturnedFoodSubCategoryDescription
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetReturnedFoodSubCategoryDescription(InventoryTransactionID)
    End Function

    Public Function GetFoodInstrumentIDListAssociatedToInventoryWithSignaturePending(ClinicID As Integer) As List(Of Integer) Implements IFoodDataService.GetFoodInstrumentIDListAssociatedToInventoryWithSignaturePending
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetFoodInstrumentIDListAssociatedToInventoryWithSignaturePending(ClinicID)
    End Function

    Public Function GetFoodInstrumentIDListAssociatedToCAPWarehouseWithSignaturePending(ClinicID As Integer) As List(Of Integer) Implements IFoodDataService.GetFoodInstrumentIDListAssociatedToCAPWarehouseWithSignaturePending
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetFoodInstrumentIDListAssociatedToCAPWarehouseWithSignaturePending(ClinicID)
    End Function

    Public Function FindFoodInstrumentIDListAssociatedToInventory(FoodInstrumentIDList As List(Of Integer)) As List(Of Integer) Implements IFoodDataService.FindFoodInstrumentIDListAssociatedToInventory
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.FindFoodInstrumentIDListAssociatedToInventory(FoodInstrumentIDList)
    End Function

    Public Function FindFoodInstrumentIDListAssociatedToCAPWarehouse(FoodInstrumentIDList As List(Of Integer)) As List(Of Integer) Implements IFoodDataService.FindFoodInstrumentIDListAssociatedToCAPWarehouse
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.FindFoodInstrumentIDListAssociatedToCAPWarehouse(FoodInstrumentIDList)
    End Function

    Public Function FindFoodInstrumentIDListAssociatedToInventoryOrCAPWarehouse(FoodInstrumentIDList As List(Of Integer)) As List(Of Integer) Implements IFoodDataService.FindFoodInstrumentIDListAssociatedToInventoryOrCAPWarehouse
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.FindFoodInstrumentIDListAssociatedToInventoryOrCAPWarehouse(FoodInstrumentIDList)
    End Function

    ''' <summary>
    ''' This overload has no ServerID, unlike UpdateFoodInstrumentConsignmentByServerID above.
    ''' CheckCount is forwarded unchecked, including zero or negative values.
    ''' </summary>
    Public Function UpdateFoodInstrumentConsignment(CheckCount As Integer) As Decimal Implements IFoodDataService.UpdateFoodInstrumentConsignment
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.UpdateFoodInstrumentConsignment(CheckCount)
    End Function

    ''' <summary>
    ''' A parameterless batch call. It still goes through the fault check, so a trigger that follows
    ''' a failed request gets a fresh client.
    ''' </summary>
    Public Function ReprocessEbtFailures() As Boolean Implements IFoodDataService.ReprocessEbtFailures
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.ReprocessEbtFailures()
    End Function

    ''' <summary>
    ''' The message type enum is forwarded unchanged alongside the log ID.
    ''' </summary>
    Public Function ReprocessEBTFailuresByFailureLogID(ByVal FailureLogID As Integer, ByVal EBTActivityMessageType As EBTActivityMessageTypeEnum) As String Implements IFoodDataService.ReprocessEBTFailuresByFailureLogID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.ReprocessEBTFailuresByFailureLogID(FailureLogID, EBTActivityMessageType)
    End Function

    Public Function SaveScannedFileInformation(ByVal ScannedDocument As ACHPaymentRequestToScannedDocument) As Integer Implements IFoodDataService.SaveScannedFileInformation
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.SaveScannedFileInformation(ScannedDocument)
    End Function

    Public Function AddOrUpdateEBTBenefitActivityFile(ByVal ebtBenefitActivityfile As EBTBenefitActivityFile) As EBTBenefitActivityFile Implements IFoodDataService.AddOrUpdateEBTBenefitActivityFile
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.AddOrUpdateEBTBenefitActivityFile(ebtBenefitActivityfile)
    End Function

    ''' <summary>
    ''' FamilyID and FamilyWICID are both sent. Nothing here checks that they identify the same
    ''' family.
    ''' </summary>
    Public Function GetEBTCurrentMonthBenefitBalance(ByVal FamilyID As Integer, ByVal FamilyWICID As String) As List(Of FoodIssuanceAggregation) Implements IFoodDataService.GetEBTCurrentMonthBenefitBalance
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetEBTCurrentMonthBenefitBalance(FamilyID, FamilyWICID)
    End Function

    ''' <summary>
    ''' A Date parameter cannot be Nothing, so every one of the eight date arguments always carries
    ''' a value, even where a range does not apply.
    ''' </summary>
    Public Function TransferBenefits(ByVal DisconnectedServerID As Integer, ByVal CurrentFamilyID As Integer, ByVal ReceivingFamilyID As Integer, ByVal SelectedClinicID As Integer, ByVal CurrentFamilyFirstUseDate As Date,
                                     ByVal CurrentFamilyLastUseDate As Date, ByVal NewFirstUseDate As Date, ByVal NewLastUseDate As Date, ByVal GapFirstUseDate As Date, ByVal GapLastUseDate As Date,
                                     ByVal BenefitsTransferring As List(Of FoodIssuanceAggregation), ByVal GAPBenefits As List(Of FoodIssuanceAggregation), ByVal SelectedIndividualParticipations As List(Of Participation)) As List(Of EBTRequestResponsePair(Of EBTAdjustBenefitsRequest)) Implements IFoodDataService.TransferBenefits
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        ' The arguments go through in declaration order. Eight Date parameters sit side by side
        ' and two lists share the FoodIssuanceAggregation type. A reordering here would compile
        ' and silently send the wrong dates or the wrong benefits.
        Return m_Svc.TransferBenefits(DisconnectedServerID, CurrentFamilyID, ReceivingFamilyID, SelectedClinicID, CurrentFamilyFirstUseDate,
                                     CurrentFamilyLastUseDate, NewFirstUseDate, NewLastUseDate, GapFirstUseDate, GapLastUseDate, BenefitsTransferring, GAPBenefits, SelectedIndividualParticipations)
    End Function

#Region "AddOrUpdateEBTVoid"
    ''' <summary>
    ''' EBTVoidDetailIDList is ByRef because the interface declares it so. The caller's variable is
    ''' handed straight to the client call rather than copied into a local.
    ''' </summary>
    Public Function AddOrUpdateEBTVoid(ByVal Model As EBTVoid, ByRef EBTVoidDetailIDList As List(Of Integer)) As Integer Implements IFoodDataService.AddOrUpdateEBTVoid
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        ' Model here is the parameter of type EBTVoid, not the Model namespace used in other
        ' signatures.
        Return m_Svc.AddOrUpdateEBTVoid(Model, EBTVoidDetailIDList)
    End Function

    ''' <summary>
    ''' Takes the same FamilyID and FamilyWICID pair as GetEBTCurrentMonthBenefitBalance, but
    ''' returns a single FoodInstrument instead of a list.
    ''' </summary>
    Public Function GetEBTCurrentMonthAggregatedBenefitBalanceFoodInstrument(FamilyID As Integer, FamilyWICID As String) As FoodInstrument Implements IFoodDataService.GetEBTCurrentMonthAggregatedBenefitBalanceFoodInstrument
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetEBTCurrentMonthAggregatedBenefitBalanceFoodInstrument(FamilyID, FamilyWICID)
    End Function
#End Region
    Public Function CorrectErrorInUniqueIssuanceID(ByVal ServerID As Integer, ByVal FoodInstrumentID As Integer) As Decimal Implements IFoodDataService.CorrectErrorInUniqueIssuanceID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.CorrectErrorInUniqueIssuanceID(ServerID, FoodInstrumentID)
    End Function

    ''' <summary>
    ''' The list is forwarded unchanged. Nothing here checks it for Nothing, emptiness or
    ''' duplicates.
    ''' </summary>
    Public Function DeterminePreviousEBTIssuanceFailures(FoodInstrumentIDList As List(Of Integer)) As List(Of Integer) Implements IFoodDataService.DeterminePreviousEBTIssuanceFailures
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.DeterminePreviousEBTIssuanceFailures(FoodInstrumentIDList)
    End Function

    ''' <summary>
    ''' The Decimal? in each tuple comes back from the service as it is. This wrapper does not
    ''' replace a missing value with zero.
    ''' </summary>
    Public Function SearchEBTRedemptionFoodItems(SearchCriteria As EBTRedemptionOverrideSearchCriteria) As List(Of Tuple(Of EBTRedemptionTransactionDetail, EBTRedemptionTransaction, Decimal?)) Implements IFoodDataService.SearchEBTRedemptionFoodItems
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.SearchEBTRedemptionFoodItems(SearchCriteria)
    End Function

    Public Function GetEBTRedemptionTransactionByID(EBTRedemptionTransactionID As Integer) As EBTRedemptionTransaction Implements IFoodDataService.GetEBTRedemptionTransactionByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetEBTRedemptionTransactionByID(EBTRedemptionTransactionID)
    End Function

    Public Function CalculateTotalFoodCostInIndividualsMostRecentCertification(FamilyID As Integer, IndividualIDs As List(Of Integer)) As Decimal Implements IFoodDataService.CalculateTotalFoodCostInIndividualsMostRecentCertification
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.CalculateTotalFoodCostInIndividualsMostRecentCertification(FamilyID, IndividualIDs)
    End Function

    ''' <summary>
    ''' All five Ebt monthly totals take the same pair: stateAgencyID first, then
    ''' participationMonthID. Both are Integers, so a swap would compile.
    ''' </summary>
    Public Function CalculateTotalEbtRedemption(stateAgencyID As Integer, participationMonthID As Integer) As Decimal Implements IFoodDataService.CalculateTotalEbtRedemption
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.CalculateTotalEbtRedemption(stateAgencyID, participationMonthID)
    End Function

    Public Function CalculateEbtTransactionCount(stateAgencyID As Integer, participationMonthID As Integer) As Integer Implements IFoodDataService.CalculateEbtTransactionCount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.CalculateEbtTransactionCount(stateAgencyID, participationMonthID)
    End Function

    Public Function CalculateEbtFoodRedeemedCount(stateAgencyID As Integer, participationMonthID As Integer) As Integer Implements IFoodDataService.CalculateEbtFoodRedeemedCount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.CalculateEbtFoodRedeemedCount(stateAgencyID, participationMonthID)
    End Function

    Public Function CalculateEbtAllFoodIssuedCount(stateAgencyID As Integer, participationMonthID As Integer) As Integer Implements IFoodDataService.CalculateEbtAllFoodIssuedCount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.CalculateEbtAllFoodIssuedCount(stateAgencyID, participationMonthID)
    End Function

    Public Function CalculateEbtFoodVoidedCount(stateAgencyID As Integer, participationMonthID As Integer) As Integer Implements IFoodDataService.CalculateEbtFoodVoidedCount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.CalculateEbtFoodVoidedCount(stateAgencyID, participationMonthID)
    End Function

    Public Function SaveOrUpdateEBTRedemptionOverride(ByVal EBTRedemptionOverride As EBTRedemptionOverride) As Integer Implements IFoodDataService.SaveOrUpdateEBTRedemptionOverride
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.SaveOrUpdateEBTRedemptionOverride(EBTRedemptionOverride)
    End Function

    ''' <summary>
    ''' Forwards the whole override object rather than an ID.
    ''' </summary>
    Public Function DeleteEBTRedemptionOverride(EBTRedemptionOverride As EBTRedemptionOverride) As Boolean Implements IFoodDataService.DeleteEBTRedemptionOverride
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.DeleteEBTRedemptionOverride(EBTRedemptionOverride)
    End Function

    ''' <summary>
    ''' The list is sent in one call. Nothing here splits it into batches or checks it for Nothing.
    ''' </summary>
    Public Function SaveOrUpdateEBTRedemptionOverrideItems(EBTRedemptionOverrideList As List(Of EBTRedemptionOverride)) As Boolean Implements IFoodDataService.SaveOrUpdateEBTRedemptionOverrideItems
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.SaveOrUpdateEBTRedemptionOverrideItems(EBTRedemptionOverrideList)
    End Function

    ''' <summary>
    ''' IsPosted is forwarded as given and chooses nothing on this side.
    ''' </summary>
    Public Function CalculatePreviousEBTOverridePayment(EBTRedemptionTransactionDetailID As Integer, IsPosted As Boolean) As Decimal Implements IFoodDataService.CalculatePreviousEBTOverridePayment
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.CalculatePreviousEBTOverridePayment(EBTRedemptionTransactionDetailID, IsPosted)
    End Function

    Public Function AutoBenefitsProcess() As Boolean Implements IFoodDataService.AutoBenefitsProcess
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.AutoBenefitsProcess()
    End Function

    Public Function ReconcileEBTBenefitActivity() As Boolean Implements IFoodDataService.ReconcileEBTBenefitActivity
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.ReconcileEBTBenefitActivity()
    End Function

    ''' <summary>
    ''' fromDate and todate are forwarded without any check that fromDate comes first.
    ''' </summary>
    Public Function GetEBTBenefitReconciliationExceptionsbyDateandOutcome(ByVal fromDate As Date, ByVal todate As Date, ByVal includeOutcome As Boolean) As List(Of EBTBenefitReconciliationException) Implements IFoodDataService.GetEBTBenefitReconciliationExceptionsbyDateandOutcome
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetEBTBenefitReconciliationExceptionsbyDateandOutcome(fromDate, todate, includeOutcome)
    End Function

    ''' <summary>
    ''' TakeThisMany and SkipThisMany are not checked here, so zero or negative values reach the
    ''' service unchanged. sortFields and filter are forwarded even when they are Nothing.
    ''' </summary>
    Public Function GetEBTRedemptionDiscrepancies(ByVal IncludeDismissed As Boolean, ByVal TakeThisMany As Integer, ByVal SkipThisMany As Integer, ByVal sortFields As List(Of SortDescription), ByVal filter As EBTRedemptionDiscrepancySearchObject) As List(Of EBTRedemptionDiscrepancySearchObject) Implements IFoodDataService.GetEBTRedemptionDiscrepancies
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetEBTRedemptionDiscrepancies(IncludeDismissed, TakeThisMany, SkipThisMany, sortFields, filter)
    End Function

    ''' <summary>
    ''' Takes the same IncludeDismissed and filter as GetEBTRedemptionDiscrepancies, but no paging
    ''' or sort arguments.
    ''' </summary>
    Public Function GetEBTRedemptionDiscrepancyCount(ByVal IncludeDismissed As Boolean, ByVal filter As EBTRedemptionDiscrepancySearchObject) As Integer Implements IFoodDataService.GetEBTRedemptionDiscrepancyCount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetEBTRedemptionDiscrepancyCount(IncludeDismissed, filter)
    End Function

    ''' <summary>
    ''' The ID list is forwarded unchanged. Nothing here removes duplicates.
    ''' </summary>
    Public Function SaveEBTRedemptionDiscrepancyDismissals(ByVal ListOfDiscrepancyIDs As List(Of Integer)) As Boolean Implements IFoodDataService.SaveEBTRedemptionDiscrepancyDismissals
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.SaveEBTRedemptionDiscrepancyDismissals(ListOfDiscrepancyIDs)
    End Function

    Public Function GetEBTBenefitActivitybyId(ByVal id As Integer) As EBTBenefitActivity Implements IFoodDataService.GetEBTBenefitActivitybyId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetEBTBenefitActivitybyId(id)
    End Function

    Public Function GetEBTVoidTransactionbyId(ByVal id As Integer) As EBTVoidTransaction Implements IFoodDataService.GetEBTVoidTransactionbyId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetEBTVoidTransactionbyId(id)
    End Function

    Public Function GetEBTVoidbyId(ByVal id As Integer) As EBTVoid Implements IFoodDataService.GetEBTVoidbyId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetEBTVoidbyId(id)
    End Function

    ''' <summary>
    ''' Each filter is Nullable. Nothing passed for any of them goes to the service as Nothing
    ''' rather than being replaced with a default here.
    ''' </summary>
    Public Function SearchOverridePayments(StartDate As Nullable(Of Date), EndDate As Nullable(Of Date), VendorID As Nullable(Of Integer)) As List(Of EBTRedemptionOverridePayment)  Implements IFoodDataService.SearchOverridePayments
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.SearchOverridePayments(StartDate, EndDate, VendorID)
    End Function

    Public Function SaveOrUpdateEBTACHPaymentRequestToEBTRedemptionOverride(EBTACHPaymentRequestToEBTRedemptionOverride As EBTACHPaymentRequestToEBTRedemptionOverride) As Integer Implements IFoodDataService.SaveOrUpdateEBTACHPaymentRequestToEBTRedemptionOverride
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.SaveOrUpdateEBTACHPaymentRequestToEBTRedemptionOverride(EBTACHPaymentRequestToEBTRedemptionOverride)
    End Function

    ''' <summary>
    ''' The nested MessageTypeCode enum is forwarded unchanged.
    ''' </summary>
    Public Function GetEbtSecurityAuthorization(ByVal messageType As EbtMessageType.MessageTypeCode) As EBTSecurityAuthorization Implements IFoodDataService.GetEbtSecurityAuthorization
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetEbtSecurityAuthorization(messageType)
    End Function

    Public Function ReconcileEBTRedemptions() As Boolean Implements IFoodDataService.ReconcileEBTRedemptions
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.ReconcileEBTRedemptions()
    End Function

    Public Function GetEBTFamilyAggregatedBenefitBalanceFIList(FamilyID As Integer, FamilyWICID As String) As List(Of FoodInstrument) Implements IFoodDataService.GetEBTFamilyAggregatedBenefitBalanceFIList
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetEBTFamilyAggregatedBenefitBalanceFIList(FamilyID, FamilyWICID)
    End Function


    ''' <summary>
    ''' Each returned tuple pairs an Integer with a Date, exactly as the service sends them.
    ''' </summary>
    Public Function GetCurrentParticipationMonthFDTUList(ByVal IndividualIDList As List(Of Integer)) As List(Of Tuple(Of Integer, Date)) Implements IFoodDataService.GetCurrentParticipationMonthFDTUList
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.GetCurrentParticipationMonthFDTUList(IndividualIDList)
    End Function

#Region "EBT Benefits For Foster Children to Issue EBT FI"
    ''' <summary>
    ''' ParticipantID is a String, not an Integer ID, and it is forwarded without any format check.
    ''' </summary>
    Public Function IssueEBTFoodBenefitsForFosterChild(ByVal DisconnectedServerID As Integer, ByVal SelectedClinicId As Integer,
                                                       ByVal ParticipantID As String, ByVal FoodInstrument As FoodInstrument,
                                                       ByVal FoodInstrumentType As FoodInstrumentTypeEnum) As FoodIssuanceReturnObject _
        Implements IFoodDataService.IssueEBTFoodBenefitsForFosterChild
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'The object was faulted so we make a new one
            CreateServiceClient()
        End If
        Return m_Svc.IssueEBTFoodBenefitsForFosterChild(DisconnectedServerID, SelectedClinicId, ParticipantID,
                                                        FoodInstrument, FoodInstrumentType)
    End Function

    ''' <summary>
    ''' FamilyIdentifier is a String and is forwarded without any format check.
    ''' </summary>
    Public Function IssueEBTFoodBenefitsByFamilyIdentifier(ByVal DisconnectedServerID As Integer, ByVal SelectedClinicId As Integer,
                                                           ByVal FamilyIdentifier As String, ByVal FoodInstrument As FoodInstrument,
                                                           ByVal FoodInstrumentType As FoodInstrumentTypeEnum) As FoodIssuanceReturnObject _
        Implements IFoodDataService.IssueEBTFoodBenefitsByFamilyIdentifier
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'the object was faulted so we make a new one
            CreateServiceClient()
        End If

        Return m_Svc.IssueEBTFoodBenefitsByFamilyIdentifier(DisconnectedServerID, SelectedClinicId, FamilyIdentifier,
                                                            FoodInstrument, FoodInstrumentType)
    End Function
#End Region

#Region "EBT FM Benefits for Foster Child to Issue EBT FMFI"
    ''' <summary>
    ''' Takes a FarmersMarketFoodInstrument rather than a FoodInstrument, unlike the EBT issuance
    ''' methods in the previous region.
    ''' </summary>
    Public Function IssueFMEBTFoodBenefitsForFosterChild(ByVal DisconnectedServerID As Integer, ByVal SelectedClinicId As Integer,
                                                         ByVal ParticipantID As String, ByVal FMFoodInstrument As FarmersMarketFoodInstrument,
                                                         ByVal FoodInstrumentType As FoodInstrumentTypeEnum) As FoodIssuanceReturnObject _
        Implements IFoodDataService.IssueFMEBTFoodBenefitsForFosterChild
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'The object was faulted so we make a new one
            CreateServiceClient()
        End If
        Return m_Svc.IssueFMEBTFoodBenefitsForFosterChild(DisconnectedServerID, ParticipantID, SelectedClinicId,
                                                          FMFoodInstrument, FoodInstrumentType)
    End Function

    ''' <summary>
    ''' Takes a FarmersMarketFoodInstrument, as the foster-child method above does.
    ''' </summary>
    Public Function IssueFMEBTFoodBenefitsByFamilyIdentifier(ByVal DisconnectedServerID As Integer, ByVal SelectedClinicId As Integer,
                                                             ByVal FamilyIdentifier As String, ByVal FMFoodInstrument As FarmersMarketFoodInstrument,
                                                             ByVal FoodInstrumentType As FoodInstrumentTypeEnum) As FoodIssuanceReturnObject _
        Implements IFoodDataService.IssueFMEBTFoodBenefitsByFamilyIdentifier
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then
            'The object was faulted so we make a new one
            CreateServiceClient()
        End If
        Return m_Svc.IssueFMEBTFoodBenefitsByFamilyIdentifier(DisconnectedServerID, FamilyIdentifier, SelectedClinicId,
                                                              FMFoodInstrument, FoodInstrumentType)
    End Function
#End Region


#End Region

End Class
End Namespace
