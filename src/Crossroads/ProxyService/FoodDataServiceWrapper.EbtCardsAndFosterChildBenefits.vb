' Forwards food instrument, EBT card, benefit account, benefit adjustment and farmers market card
' requests to the service client held in m_Svc, and hands back its results unchanged. Before each
' call, the method checks whether the client's inner channel has faulted and, if it has, calls
' CreateServiceClient. It then reads m_Svc again for the actual call. No method adds validation,
' caching or error handling of its own, so exceptions from the service or the channel reach the
' caller as they are. The methods share only the m_Svc field and keep no state between calls.
Imports System.ServiceModel
Imports Crossroads.Model
Namespace Crossroads.ProxyService
Partial Public Class FoodDataServiceWrapper
    Inherits Crossroads.Model.DataServiceBase
    Implements IFoodDataService

#Region " Food Instrument DAL calls "
    Function GetFosterChildEBTAggregatedBenefitBalanceFIList(IndividualID As Integer, FamilyIdentifier As String) As System.Collections.Generic.List(Of FoodInstrument) Implements IFoodDataService.GetFosterChildEBTAggregatedBenefitBalanceFIList
        ' The check runs before the call because a WCF channel in the Faulted state cannot be used
        ' again, and any call on it throws. Only Faulted triggers the rebuild; a channel in any
        ' other state is used as it is. m_Svc is read again on the next line, so the call goes to
        ' whatever client CreateServiceClient has stored in that field.
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' FamilyIdentifier is a String here, while GetCurrentMonthVoidedDetails takes the family
        ' as an Integer. Callers must supply the form each method declares, because nothing is
        ' converted on the way through.
        Return Me.m_Svc.GetFosterChildEBTAggregatedBenefitBalanceFIList(IndividualID, FamilyIdentifier)
    End Function

    ''' <summary>
    ''' Returns a single FoodInstrument rather than a list. Whatever the service returns, including
    ''' Nothing, goes straight back to the caller.
    ''' </summary>
    Function GetFosterChildCurrentMonthEBTAggregatedBenefitBalanceFoodInstrument(IndividualID As Integer, FamilyIdentifier As String) As FoodInstrument Implements IFoodDataService.GetFosterChildCurrentMonthEBTAggregatedBenefitBalanceFoodInstrument
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.GetFosterChildCurrentMonthEBTAggregatedBenefitBalanceFoodInstrument(IndividualID, FamilyIdentifier)
    End Function

    ''' <summary>
    ''' Takes only the individual ID, with no family argument, unlike the two methods above.
    ''' </summary>
    Function GetCurrentMonthFoodInstrumentsByFosterIndividualID(IndividualID As Integer) As System.Collections.Generic.List(Of FoodInstrument) Implements IFoodDataService.GetCurrentMonthFoodInstrumentsByFosterIndividualID
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.GetCurrentMonthFoodInstrumentsByFosterIndividualID(IndividualID)
    End Function

    ''' <summary>
    ''' FamilyID and FosterChildID are both Integer, so passing them in swapped order compiles
    ''' without complaint. For example, (12, 7) and (7, 12) reach the service as different requests.
    ''' </summary>
    Function GetCurrentMonthVoidedDetails(FamilyID As Integer, FosterChildID As Integer) As System.Collections.Generic.List(Of EBTVoidDetail) Implements IFoodDataService.GetCurrentMonthVoidedDetails
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.GetCurrentMonthVoidedDetails(FamilyID, FosterChildID)
    End Function


    ''' <summary>
    ''' The ParticipantID argument is a String even though the individual ID beside it is an
    ''' Integer. It is passed through unchanged.
    ''' </summary>
    Function GetFosterChildEBTCurrentMonthBenefitBalance(FosterIndividualID As Integer, ParticipantID As String) As System.Collections.Generic.List(Of FoodIssuanceAggregation) Implements IFoodDataService.GetFosterChildEBTCurrentMonthBenefitBalance
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.GetFosterChildEBTCurrentMonthBenefitBalance(FosterIndividualID, ParticipantID)
    End Function

    ''' <summary>
    ''' The three nullable agency IDs are forwarded as Integer?, so a Nothing value reaches the
    ''' service as Nothing and no default is substituted. All seven arguments keep their declared
    ''' order, including the Boolean that is forwarded last.
    ''' </summary>
    Function GetIssuedFormulaFromInventoryOrWarehouse(ClinicID As Integer?, LocalAgencyID As Integer?, StateAgencyID As Integer?, WICFamilyID As String, StartDate As Date, EndDate As Date, IncludeFormulaWarehouseInSearch As Boolean) As System.Collections.Generic.List(Of FormulaIssued) Implements IFoodDataService.GetIssuedFormulaFromInventoryOrWarehouse
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.GetIssuedFormulaFromInventoryOrWarehouse(ClinicID, LocalAgencyID, StateAgencyID, WICFamilyID, StartDate, EndDate, IncludeFormulaWarehouseInSearch)
    End Function

    ''' <summary>
    ''' The ID list is passed through as it is. An empty list or Nothing is not checked here, and
    ''' the service's response decides what comes back.
    ''' </summary>
    Function GetFoodInstrumentsByIds(FoodInstrumentIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of FoodInstrument) Implements IFoodDataService.GetFoodInstrumentsByIds
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.GetFoodInstrumentsByIds(FoodInstrumentIDs)
    End Function

#End Region

#Region " Card Management DAL calls "
    ''' <summary>
    ''' Card operations return the service's EBTResponseMessage as it is. The wrapper does not
    ''' inspect success or failure, so the caller has to read the message itself.
    ''' </summary>
    Function IssueEBTCard(request As EBTCardIssuanceRequest) As EBTResponseMessage Implements IFoodDataService.IssueEBTCard
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.IssueEBTCard(request)
    End Function

    ''' <summary>
    ''' This takes the same request type as DeactivateEBTCardLocalOnly and
    ''' UpdateEBTFarmersMarketCardStatus. The method chosen, not the request, decides which service
    ''' operation runs.
    ''' </summary>
    Function UpdateEBTCardStatus(request As EBTUpdateCardStatusRequest) As EBTResponseMessage Implements IFoodDataService.UpdateEBTCardStatus
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.UpdateEBTCardStatus(request)
    End Function

    ''' <summary>
    ''' Unlike the other card operations, this returns an Integer. The wrapper passes that value
    ''' back without interpreting it.
    ''' </summary>
    Function DeactivateEBTCardLocalOnly(request As EBTUpdateCardStatusRequest) As Integer Implements IFoodDataService.DeactivateEBTCardLocalOnly
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.DeactivateEBTCardLocalOnly(request)
    End Function

    ''' <summary>
    ''' Shares EBTCardReplacementRequest with ReplaceEBTFarmersMarketCard. Each method calls its own
    ''' service operation with the same request shape.
    ''' </summary>
    Function ReplaceEBTCard(request As EBTCardReplacementRequest) As EBTResponseMessage Implements IFoodDataService.ReplaceEBTCard
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.ReplaceEBTCard(request)
    End Function

    Function ReplaceEBTFarmersMarketCard(request As EBTCardReplacementRequest) As EBTResponseMessage Implements IFoodDataService.ReplaceEBTFarmersMarketCard
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.ReplaceEBTFarmersMarketCard(request)
    End Function

    Function UnlockEBTCardPIN(request As EBTUnlockPINRequest) As EBTResponseMessage Implements IFoodDataService.UnlockEBTCardPIN
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.UnlockEBTCardPIN(request)
    End Function

    ''' <summary>
    ''' The filter type here is also used by GetFarmersMarketCardIssuances, but the two methods
    ''' return different response types.
    ''' </summary>
    Function GetCardIssuances(request As EBTCardIssuanceFilter) As EBTCardIssuanceSearchResponse Implements IFoodDataService.GetCardIssuances
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.GetCardIssuances(request)
    End Function

    Function CreateOrUpdateEBA(request As EBTUpdateEBARequest) As EBTResponseMessage Implements IFoodDataService.CreateOrUpdateEBA
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.CreateOrUpdateEBA(request)
    End Function

    ''' <summary>
    ''' Returns an EBTUpdateCertificationResponse rather than an EBTResponseMessage. InactivateEBA
    ''' and ReactivateEBA use the same return type.
    ''' </summary>
    Function CreateOrUpdateCertificationEBA(request As EBTUpdateCertificationEBARequest) As EBTUpdateCertificationResponse Implements IFoodDataService.CreateOrUpdateCertificationEBA
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.CreateOrUpdateCertificationEBA(request)
    End Function

    ''' <summary>
    ''' The request object comes back from the service rather than being built locally. All five
    ''' arguments are forwarded in order, and any Nothing among the nullable ones is sent as
    ''' Nothing.
    ''' </summary>
    Function CreateNewEBTUpdateEBARequest(clinicID As Integer?, IsReinstatement As Boolean, familyID As Integer?, fosterIndividualID As Integer?, mockParticipantID As Integer?) As EBTUpdateEBARequest Implements IFoodDataService.CreateNewEBTUpdateEBARequest
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.CreateNewEBTUpdateEBARequest(clinicID, IsReinstatement, familyID, fosterIndividualID, mockParticipantID)
    End Function

    Function InactivateEBA(request As EBTUpdateInactiveEBARequest) As EBTUpdateCertificationResponse Implements IFoodDataService.InactivateEBA
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.InactivateEBA(request)
    End Function

    ''' <summary>
    ''' Takes no arguments and returns the service's Boolean directly. A fault raised during the
    ''' call propagates instead of turning into False.
    ''' </summary>
    Function EBTProcessInactiveCertificationsForEOD() As Boolean Implements IFoodDataService.EBTProcessInactiveCertificationsForEOD
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.EBTProcessInactiveCertificationsForEOD()
    End Function

    ''' <summary>
    ''' This parameterless query returns the service's list exactly as received.
    ''' </summary>
    Function GetVendorMinimumInventoryValidationDetailSummaries() As List(Of VendorMinimumInventoryDetailSummary) Implements IFoodDataService.GetVendorMinimumInventoryValidationDetailSummaries
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.GetVendorMinimumInventoryValidationDetailSummaries()
    End Function

    Function ReactivateEBA(request As EBTUpdateReactivateEBARequest) As EBTUpdateCertificationResponse Implements IFoodDataService.ReactivateEBA
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.ReactivateEBA(request)
    End Function

    ''' <summary>
    ''' The list of integer pairs is forwarded without inspection. Both dates are sent as given, in
    ''' prior-then-new order, and nothing checks that one comes before the other.
    ''' </summary>
    Function ChangePrescriptionsBasedOnNewRebateContract(PriorRebateContractEffectiveDate As Date, NewRebateContractEffectiveDate As Date, FoodSubcategories As List(Of Tuple(Of Integer, Integer))) As Boolean Implements IFoodDataService.ChangePrescriptionsBasedOnNewRebateContract
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.ChangePrescriptionsBasedOnNewRebateContract(PriorRebateContractEffectiveDate, NewRebateContractEffectiveDate, FoodSubcategories)
    End Function

    ''' <summary>
    ''' The search filter goes to the service unchanged, so any defaults or limits come from the
    ''' filter object or the service, not from here.
    ''' </summary>
    Function SearchForIndividualToFoodInstruments(filter As FoodInstrumentSearchFilter) As List(Of IndividualToFoodInstrumentSearchResult) Implements IFoodDataService.SearchForIndividualToFoodInstruments
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.SearchForIndividualToFoodInstruments(filter)
    End Function

#End Region

#Region " EBT Adjust Benefit Calls "
    ''' <summary>
    ''' BenefitsToIssue and BenefitsToVoid have the same type, so swapping them would still compile.
    ''' The eight arguments must keep this order because they are passed positionally. The result
    ''' pairs each adjustment request with its response, as returned by the service.
    ''' </summary>
    Function ReplaceCurrentEBTBenefits(DisconnectedServerID As Integer, CurrentFamilyID As Integer, SelectedClinicID As Integer, CurrentFamilyFirstUseDate As Date, CurrentFamilyLastUseDate As Date, BenefitsToIssue As List(Of FoodIssuanceAggregation), BenefitsToVoid As List(Of FoodIssuanceAggregation), SelectedIndividualParticipations As List(Of Participation)) As List(Of EBTRequestResponsePair(Of EBTAdjustBenefitsRequest)) Implements IFoodDataService.ReplaceCurrentEBTBenefits
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.ReplaceCurrentEBTBenefits(DisconnectedServerID, CurrentFamilyID, SelectedClinicID, CurrentFamilyFirstUseDate, CurrentFamilyLastUseDate, BenefitsToIssue, BenefitsToVoid, SelectedIndividualParticipations)
    End Function

    ''' <summary>
    ''' Takes exactly the same parameters as ReplaceCurrentEBTBenefits but calls a separate
    ''' operation. It returns a FoodIssuanceReturnObject instead of request/response pairs.
    ''' </summary>
    Function ReplaceCurrentEBTFormulaBenefits(DisconnectedServerID As Integer, CurrentFamilyID As Integer, SelectedClinicID As Integer, CurrentFamilyFirstUseDate As Date, CurrentFamilyLastUseDate As Date, BenefitsToIssue As List(Of FoodIssuanceAggregation), BenefitsToVoid As List(Of FoodIssuanceAggregation), SelectedIndividualParticipations As List(Of Participation)) As Crossroads.Model.FoodIssuanceReturnObject Implements IFoodDataService.ReplaceCurrentEBTFormulaBenefits
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.ReplaceCurrentEBTFormulaBenefits(DisconnectedServerID, CurrentFamilyID, SelectedClinicID, CurrentFamilyFirstUseDate, CurrentFamilyLastUseDate, BenefitsToIssue, BenefitsToVoid, SelectedIndividualParticipations)
    End Function

#End Region

#Region "Farmers Market Cards"

    ''' <summary>
    ''' Declared Public explicitly; methods without a modifier in this class are Public as well,
    ''' because that is the VB default for class members.
    ''' </summary>
    Public Function GetFarmersMarketCardIssuances(request As EBTCardIssuanceFilter) As EBTFarmersMarketCardIssuanceSearchResponse Implements IFoodDataService.GetFarmersMarketCardIssuances
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.GetFarmersMarketCardIssuances(request)
    End Function

    ''' <summary>
    ''' Uses the same request type as UpdateEBTCardStatus but calls the farmers market operation.
    ''' Sending a request through the wrong one of the two would not be caught here.
    ''' </summary>
    Public Function UpdateEBTFarmersMarketCardStatus(request As EBTUpdateCardStatusRequest) As EBTResponseMessage Implements IFoodDataService.UpdateEBTFarmersMarketCardStatus
        If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return Me.m_Svc.UpdateEBTFarmersMarketCardStatus(request)
    End Function

#End Region

End Class
End Namespace
