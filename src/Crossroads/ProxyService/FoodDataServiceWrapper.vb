' Implements IFoodDataService by forwarding each call to one generated FoodDataServiceClient proxy
' held in m_Svc. CreateServiceClient builds that proxy from a named endpoint configuration. In
' offline mode, as reported by WrapperHelper, it also rewrites the address and raises the
' serializer item limit. It then replaces the endpoint's credentials with ones from
' DataServiceBase. The constructor calls it once. After that, every public method first checks
' whether the proxy's channel has faulted, rebuilds the proxy if so, and only then makes the
' remote call. Results go back as the proxy returns them, apart from ToList copies where the
' interface declares IList and one Decimal-to-Integer argument conversion.
Option Strict On
Option Explicit On
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports Crossroads.Model
Imports Crossroads.ProxyService.FoodDataService


Namespace Crossroads.ProxyService
    Partial Public Class FoodDataServiceWrapper
        Inherits DataServiceBase
        Implements IFoodDataService

#Region " Declarations "
        ''' <summary>
        ''' The one proxy every method calls through. After its channel faults it is replaced rather
        ''' than reopened, because a faulted channel cannot carry further calls.
        ''' </summary>
        Private m_Svc As FoodDataServiceClient
#End Region

#Region " Private "

        ''' <summary>
        ''' Creates the WCF service client.
        ''' </summary>
        ''' <remarks>Called by constructor and when state of svc = faulted</remarks>
        Private Sub CreateServiceClient()
            ' Only the constructor and the faulted-state checks assign m_Svc, so it is never
            ' Nothing once construction completes. Each call builds a client from the named
            ' endpoint configuration "WSHttpBinding_IFoodDataService", which supplies the binding
            ' and the default address. The previous client, if any, is aborted and replaced.
            If m_Svc IsNot Nothing Then m_Svc.Abort()
            ' The configuration name must match a client endpoint element in the application's
            ' configuration; if it does not, the proxy constructor throws, and because the class
            ' constructor runs this routine, no wrapper instance can be created.
            m_Svc = New FoodDataServiceClient("WSHttpBinding_IFoodDataService")
            ' Holds the ClientCredentials behavior the freshly built endpoint already carries, so
            ' the code below can take it out before the base class's credentials go in.
            Dim creds As ClientCredentials

            ' Offline adjustments are made here, before any call. The first call opens the channel
            ' factory, and after that its endpoint address and behaviors can no longer be changed.
            If WrapperHelper.IsOffline Then
                ' The configured address is passed through WrapperHelper together with the service
                ' name "Food" and a True flag, and the string it returns becomes the new address.
                ' The binding read from configuration is kept as it is.
                m_Svc.Endpoint.Address = New EndpointAddress(WrapperHelper.GetOfflineEndPointAddress(m_Svc.Endpoint.Address.ToString(), "Food", True))
                'Increase Max object count for offline mode.
                For Each op As OperationDescription In m_Svc.Endpoint.Contract.Operations
                    ' Find returns Nothing for any operation that does not use
                    ' DataContractSerializer, so the guard on the next line leaves those
                    ' operations unchanged.
                    Dim dataContractBehavior = op.Behaviors.Find(Of DataContractSerializerOperationBehavior)()
                    ' Int32.MaxValue lifts the practical cap on objects serialized per message for
                    ' these operations, so large object graphs are not rejected while offline.
                    ' When online, the limit stays at whatever the endpoint configuration sets.
                    If dataContractBehavior IsNot Nothing Then dataContractBehavior.MaxItemsInObjectGraph = Int32.MaxValue
                Next
            End If

            'Credentials can remain from previous instantiation,
            'if this routine has been called because the svc state = faulted. 
            'So remove behavior if it is already there. 
            'And always add from default CTOR (MoveCreds are invalid in this case).
            creds = m_Svc.ChannelFactory.Endpoint.Behaviors.Find(Of ClientCredentials)()
            ' The endpoint's behavior collection is keyed by type and throws ArgumentException
            ' when a second ClientCredentials is added, so the existing one must be removed before
            ' the Add on the next line.
            m_Svc.ChannelFactory.Endpoint.Behaviors.Remove(creds)
            ' Each time the proxy is built or rebuilt, it receives credentials freshly obtained
            ' from DataServiceBase.GetClientCredentials(True), not the ones attached to a faulted
            ' predecessor.
            m_Svc.ChannelFactory.Endpoint.Behaviors.Add(MyBase.GetClientCredentials(True))
        End Sub

#End Region

#Region " Construstor "
        ''' <summary>
        ''' Builds the proxy eagerly, so every interface method can read m_Svc.InnerChannel.State
        ''' without a separate initialization step. Failures in configuration or credential setup
        ''' therefore surface here, at construction.
        ''' </summary>
        Public Sub New()
            CreateServiceClient()
        End Sub
#End Region

#Region "Ebt"

        Public Function GetFoodInstrumentsByIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.IList(Of Model.FoodInstrument) Implements IFoodDataService.GetFoodInstrumentsByIndividualID
            ' Only the Faulted state triggers a rebuild. The check runs before the call, so a call
            ' that itself faults the channel throws to the caller without a retry. The rebuild
            ' then happens on the next call to any method of this instance, because they all share
            ' m_Svc.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If

            ' The proxy's result goes straight back as the interface's IList, so its concrete
            ' collection type is whatever the generated proxy produces.
            Return m_Svc.GetFoodInstrumentsByIndividualID(IndividualID)
        End Function

        Public Function GetEBTRedemptionTransactionDetail(ByVal EBTRedemptionTransactionDetailID As Integer) As Model.EBTRedemptionTransactionDetail Implements IFoodDataService.GetEBTRedemptionTransactionDetail
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If

            ' No argument checks happen in this wrapper. Zero, negative or unknown IDs reach the
            ' service unchanged, and the service decides what comes back for them.
            Return m_Svc.GetEBTRedemptionTransactionDetail(EBTRedemptionTransactionDetailID)
        End Function

        Public Function SaveorUpdateEBTBenefitReconciliationException(ByVal eBTBenefitReconciliationException As Model.EBTBenefitReconciliationException) As Model.EBTBenefitReconciliationException Implements IFoodDataService.SaveorUpdateEBTBenefitReconciliationException
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If

            ' The argument is serialized to the service, so any values the service assigns reach
            ' the caller only through this returned object. Callers should use the return value
            ' rather than the instance they passed in.
            Return m_Svc.SaveorUpdateEBTBenefitReconciliationException(eBTBenefitReconciliationException)
        End Function

#End Region

#Region "NTE Rules"

        Public Function GetAllNteRules() As List(Of Model.NTERule) Implements IFoodDataService.GetAllNteRules

            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The service's list is forwarded unchanged, whether it is empty or not, with no
            ' filtering or sorting in this layer.
            Return m_Svc.GetAllNteRules()

        End Function

#End Region

#Region "Shopping List"

        ''' <summary>
        ''' FamilyWICId is a String and is sent without trimming or null checks, together with the
        ''' numeric FamilyID and LanguageID.
        ''' </summary>
        Public Function GetEBTShoppingList(FamilyID As Integer, FamilyWICId As String, LanguageID As Integer) As List(Of Model.ShoppingListItem) Implements IFoodDataService.GetEBTShoppingList
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetEBTShoppingList(FamilyID, FamilyWICId, LanguageID)
        End Function

#End Region

#Region " NTE Methods "

        Public Function GetNteRule(ID As Integer) As Model.NTERule Implements IFoodDataService.GetNteRule

            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The single-rule lookup uses the same faulted check as the list call above, so it can
            ' run right after GetAllNteRules even if that call faulted the channel.
            Return m_Svc.GetNteRule(ID)

        End Function

        Public Function AddOrUpdateNteRule(rule As Model.NTERule) As Integer Implements IFoodDataService.AddOrUpdateNteRule

            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The Integer result is the service's own and is passed through without
            ' interpretation, as with the other AddOrUpdate and Save methods that return Integer.
            Return m_Svc.AddOrUpdateNteRule(rule)

        End Function
#End Region

        ''' <summary>
        ''' IsAutoBenefit defaults to False when a caller omits it. The resolved value is always
        ''' passed explicitly, so any default declared on the proxy's own method never applies.
        ''' </summary>
        Public Function Issuance(ServerID As Integer, FoodIssuanceParameter As List(Of FoodIssuanceParameter), Optional ByVal IsAutoBenefit As Boolean = False) As List(Of FoodIssuanceReturnObject) Implements IFoodDataService.Issuance
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.Issuance(ServerID, FoodIssuanceParameter, IsAutoBenefit)
        End Function

        Public Function ReplacementIssuance(ServerID As Integer, FoodIssuanceParameter As List(Of FoodIssuanceParameter)) As List(Of FoodIssuanceReturnObject) Implements IFoodDataService.ReplacementIssuance
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Takes the same parameter list as Issuance but has no automatic-benefit flag. The
            ' whole list goes out in one request and one list of FoodIssuanceReturnObject comes
            ' back.
            Return m_Svc.ReplacementIssuance(ServerID, FoodIssuanceParameter)
        End Function
#Region " FMNP Methods "

        Function GetFarmersMarketRedemptionPeriodsBySeasonID(ByVal SeasonID As Integer) As System.Collections.Generic.IList(Of Model.FarmersMarketRedemptionPeriod) Implements IFoodDataService.GetFarmersMarketRedemptionPeriodsBySeasonID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' ToList copies the proxy's sequence into a new List. If the proxy returns Nothing,
            ' the LINQ extension throws ArgumentNullException here instead of passing Nothing on.
            Return m_Svc.GetFarmersMarketRedemptionPeriodsBySeasonID(SeasonID).ToList
        End Function

        Function GetAllFarmersMarketFoodInstruments() As List(Of Model.FarmersMarketFoodInstrument) Implements IFoodDataService.GetAllFarmersMarketFoodInstruments
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Unlike the lookup above, there is no ToList here. Under Option Strict On this direct
            ' return compiles only because the proxy already yields List(Of
            ' Model.FarmersMarketFoodInstrument).
            Return m_Svc.GetAllFarmersMarketFoodInstruments
        End Function

        ''' <summary>
        ''' The ABISearchFilter type serves as both the query and the row type of the results,
        ''' matching the list type the interface declares.
        ''' </summary>
        Function GetAutomatedBenefitQualifiedSearch(filter As ABISearchFilter) As List(Of ABISearchFilter) Implements IFoodDataService.GetAutomatedBenefitQualifiedSearch
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetAutomatedBenefitQualifiedSearch(filter)
        End Function

        ''' <summary>
        ''' Pairs with GetAutomatedBenefitQualifiedSearch on the same filter, but the count is a
        ''' separate round trip. It can therefore differ from that list's length if data changes
        ''' between the two calls.
        ''' </summary>
        Function GetSearchABIQualifiedParticipantsCount(filter As ABISearchFilter) As Integer Implements IFoodDataService.GetSearchABIQualifiedParticipantsCount
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetSearchABIQualifiedParticipantsCount(filter)
        End Function

        Function GetFarmersMarketFoodInstrumentsByFamily(ByVal familyID As Integer) As System.Collections.Generic.IList(Of Model.FarmersMarketFoodInstrument) Implements IFoodDataService.GetFarmersMarketFoodInstrumentsByFamily
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' As with the redemption-period lookup, ToList turns the proxy's sequence into a List
            ' before it is returned as IList.
            Return m_Svc.GetFarmersMarketFoodInstrumentsByFamily(familyID).ToList
        End Function

        Function GetFarmersMarketFoodInstrumentsByIndividualID(ByVal individualID As Integer) As System.Collections.Generic.IList(Of Model.FarmersMarketFoodInstrument) Implements IFoodDataService.GetFarmersMarketFoodInstrumentsByIndividualID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFarmersMarketFoodInstrumentsByIndividualID(individualID).ToList
        End Function

        ''' <summary>
        ''' serialNumber is an Integer here. GetFarmersMarketEBTRedemptionTransactionBySerialNumber
        ''' further down instead takes a Decimal and converts it.
        ''' </summary>
        Function GetFarmersMarketFoodInstrumentBySerialNumber(ByVal serialNumber As Integer) As Model.FarmersMarketFoodInstrument Implements IFoodDataService.GetFarmersMarketFoodInstrumentBySerialNumber
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFarmersMarketFoodInstrumentBySerialNumber(serialNumber)
        End Function
        Function GetFarmersMarketFoodInstrument(ByVal FarmersMarketFoodInstrumentID As Integer) As Model.FarmersMarketFoodInstrument Implements IFoodDataService.GetFarmersMarketFoodInstrument
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFarmersMarketFoodInstrument(FarmersMarketFoodInstrumentID)
        End Function
        Function GetFarmersMarketRedemptionPeriodIssuanceAmountByFamily(ByVal familyID As Integer, ByVal redemptionPeriodID As Integer) As Decimal Implements IFoodDataService.GetFarmersMarketRedemptionPeriodIssuanceAmountByFamily
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Both IDs go out in one request. The amount comes back as Decimal, so the service's
            ' value is not subject to floating-point rounding on the way through.
            Return m_Svc.GetFarmersMarketRedemptionPeriodIssuanceAmountByFamily(familyID, redemptionPeriodID)
        End Function
        Function AddOrUpdateSeason(ByVal Season As Model.FarmersMarketSeason) As Integer Implements IFoodDataService.AddOrUpdateSeason
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.AddOrUpdateSeason(Season)
        End Function
        Function AddOrUpdateStateEligibility(ByVal StateEligibility As Model.FarmersMarketStateEligibility) As Integer Implements IFoodDataService.AddOrUpdateStateEligibility
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.AddOrUpdateStateEligibility(StateEligibility)
        End Function
        Function AddOrUpdateProrationType(ByVal ProrationTypeObj As Model.ProrationType) As Integer Implements IFoodDataService.AddOrUpdateProrationType
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Each AddOrUpdate method in this region sends one object and returns the service's
            ' Integer untouched. Nothing is written back into the argument.
            Return m_Svc.AddOrUpdateProrationType(ProrationTypeObj)
        End Function
        Function GetAllFarmersMarketCategoriesEligibility() As System.Collections.Generic.IList(Of Model.FarmersMarketCategoryEligibility) Implements IFoodDataService.GetAllFarmersMarketCategoriesEligibility
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The ToList copy follows the same pattern as the other IList-returning methods, with
            ' the same exception when the proxy yields Nothing.
            Return m_Svc.GetAllFarmersMarketCategoriesEligibility.ToList
        End Function
        Function GetFarmersMarketCategoryEligibilities(ByVal StateEligibilityID As Integer) As System.Collections.Generic.List(Of Model.FarmersMarketCategoryEligibility) Implements IFoodDataService.GetFarmersMarketCategoryEligibilities
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFarmersMarketCategoryEligibilities(StateEligibilityID)
        End Function
        Function GetFarmersMarketLocationEligibilities(ByVal StateEligibilityID As Integer) As System.Collections.Generic.List(Of Model.FarmersMarketLocationEligibility) Implements IFoodDataService.GetFarmersMarketLocationEligibilities
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFarmersMarketLocationEligibilities(StateEligibilityID)
        End Function
        ''' <summary>
        ''' Both search strings are forwarded as given. Matching rules, case handling and the
        ''' meaning of empty strings are decided by the service.
        ''' </summary>
        Function SearchFoodByName(ByVal categoryitem As String, ByVal subcategoryitem As String) As System.Collections.Generic.List(Of Model.FoodSubcategory) Implements IFoodDataService.SearchFoodByName
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SearchFoodByName(categoryitem, subcategoryitem)
        End Function
        Function GetFarmersMarketStateEligibilityID(ByVal SeasonID As Integer) As Integer Implements IFoodDataService.GetFarmersMarketStateEligibilityID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFarmersMarketStateEligibilityID(SeasonID)
        End Function
        Function GetAllFarmersMarketRedemptionPeriods() As System.Collections.Generic.IList(Of Model.FarmersMarketRedemptionPeriod) Implements IFoodDataService.GetAllFarmersMarketRedemptionPeriods
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetAllFarmersMarketRedemptionPeriods.ToList
        End Function
        Function SaveFoodSubcategoryAuthorization(ByVal Auth As Model.FoodSubcategoryAuthorization) As Integer Implements IFoodDataService.SaveFoodSubcategoryAuthorization
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveFoodSubcategoryAuthorization(Auth)
        End Function
        Function DeleteFoodSubcategoryAuthorization(ByVal AuthID As Integer) As Boolean Implements IFoodDataService.DeleteFoodSubcategoryAuthorization
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The Boolean outcome of the delete is the service's and is passed through. A False
            ' result is not turned into an exception here.
            Return m_Svc.DeleteFoodSubcategoryAuthorization(AuthID)
        End Function
        Function GetSubcatAuthorizations(ByVal FoodCategoryID As Integer) As System.Collections.Generic.List(Of Model.FoodSubcategoryAuthorization) Implements IFoodDataService.GetSubcatAuthorizations
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetSubcatAuthorizations(FoodCategoryID)
        End Function
        Function GetSubcatAuthorizationsLatestUpdate(ByVal FoodCategoryID As Integer) As System.DateTime Implements IFoodDataService.GetSubcatAuthorizationsLatestUpdate
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The wrapper caches nothing, so every call to this or the other LatestUpdate methods
            ' costs a full round trip.
            Return m_Svc.GetSubcatAuthorizationsLatestUpdate(FoodCategoryID)
        End Function
        Function GetFarmersMarketSeason(ByVal SeasonID As Integer) As Model.FarmersMarketSeason Implements IFoodDataService.GetFarmersMarketSeason
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFarmersMarketSeason(SeasonID)
        End Function
        Function GetAllFarmersMarketSeasons() As System.Collections.Generic.List(Of Model.FarmersMarketSeason) Implements IFoodDataService.GetAllFarmersMarketSeasons
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetAllFarmersMarketSeasons
        End Function
        Function SearchFoodSubcategoryDescription(ByVal FoodCategoryID As Integer) As System.Collections.Generic.List(Of Model.FoodSubcategory) Implements IFoodDataService.SearchFoodSubcategoryDescription
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SearchFoodSubcategoryDescription(FoodCategoryID)
        End Function
        Function GetPurchaseSize(ByVal FoodSubcategoryID As Integer) As System.Collections.Generic.List(Of Model.FoodPurchaseSize) Implements IFoodDataService.GetPurchaseSize
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetPurchaseSize(FoodSubcategoryID)
        End Function
        Function UpdateFoodPurchaseSize(ByVal FoodPurchaseSizeDetails As System.Collections.Generic.List(Of Model.FoodPurchaseSize), ByVal FoodSubcategoryID As Integer) As Integer Implements IFoodDataService.UpdateFoodPurchaseSize
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The whole purchase-size list goes in a single request together with the subcategory
            ' ID it belongs to. An empty list is forwarded rather than skipped.
            Return m_Svc.UpdateFoodPurchaseSize(FoodPurchaseSizeDetails, FoodSubcategoryID)
        End Function
        Function AddFoodPurchaseSize(ByVal FoodPurchaseSizeObj As Model.FoodPurchaseSize, ByVal FoodSubcategoryID As Integer) As Integer Implements IFoodDataService.AddFoodPurchaseSize
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.AddFoodPurchaseSize(FoodPurchaseSizeObj, FoodSubcategoryID)
        End Function
        Function DeleteFoodPurchaseSize(ByVal FoodPurchaseSizeObj As Model.FoodPurchaseSize) As Integer Implements IFoodDataService.DeleteFoodPurchaseSize
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The delete takes the whole FoodPurchaseSize object rather than an ID, so the entire
            ' instance is serialized and sent.
            Return m_Svc.DeleteFoodPurchaseSize(FoodPurchaseSizeObj)
        End Function
#End Region
#Region " Food Classification "
        Function AddOrUpdateFoodClassification(ByVal FoodClassificationObj As Model.FoodClassification) As Integer Implements IFoodDataService.AddOrUpdateFoodClassification
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.AddOrUpdateFoodClassification(FoodClassificationObj)
        End Function
        Function GetFoodClassification(ByVal WicCategoryID As Integer, ByVal AgeCategoryID As Integer, ByVal FormulaGivenAmountID As Integer, ByVal IsMotherOfMultiples As Boolean) As Model.FoodClassification Implements IFoodDataService.GetFoodClassification
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' All four keys, including the IsMotherOfMultiples flag, are sent together as a single
            ' lookup. The wrapper does not check that any combination is valid.
            Return m_Svc.GetFoodClassification(WicCategoryID, AgeCategoryID, FormulaGivenAmountID, IsMotherOfMultiples)
        End Function
        Function GetFoodClassificationByID(ByVal ID As Integer) As Model.FoodClassification Implements IFoodDataService.GetFoodClassificationByID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFoodClassificationByID(ID)
        End Function
        Function GetMaxFormulaAmountInOuncesByAgeCategory(ByVal FoodAgeCategoryID As Integer) As Integer Implements IFoodDataService.GetMaxFormulaAmountInOuncesByAgeCategory
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetMaxFormulaAmountInOuncesByAgeCategory(FoodAgeCategoryID)
        End Function
        Function GetFoodByFoodClassification(ByVal FoodClassificationID As Integer) As System.Collections.Generic.List(Of Model.Food) Implements IFoodDataService.GetFoodByFoodClassification
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFoodByFoodClassification(FoodClassificationID)
        End Function
#End Region

#Region "PrescriptionAndFoodMaintenance"
        Function AddOrUpdateFoodCategory(ByVal FoodCategoryObj As Model.FoodCategory) As Integer Implements IFoodDataService.AddOrUpdateFoodCategory
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.AddOrUpdateFoodCategory(FoodCategoryObj)
        End Function
        Function AddOrUpdateFood(ByVal FoodObj As Model.Food, ByVal FoodClassificationID As Integer, ByVal FoodSubcategoryID As Integer) As Integer Implements IFoodDataService.AddOrUpdateFood
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.AddOrUpdateFood(FoodObj, FoodClassificationID, FoodSubcategoryID)
        End Function
        Function GetFood(ByVal SubcategoryID As Integer) As System.Collections.Generic.List(Of Model.Food) Implements IFoodDataService.GetFood
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFood(SubcategoryID)
        End Function
        Function GetFoodPrescription(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Model.FoodPrescription) Implements IFoodDataService.GetFoodPrescription
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFoodPrescription(IndividualID)
        End Function
        Function SaveFoodPrescription(ByVal FoodPrescription As Model.FoodPrescription, ByVal FoodPrescriptionDetails As List(Of FoodPrescriptionDetail)) As Model.FoodPrescriptionSaveResultObject Implements IFoodDataService.SaveFoodPrescription
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The prescription header and its detail rows travel in one request. The outcome comes
            ' back as a FoodPrescriptionSaveResultObject rather than a plain ID or flag.
            Return m_Svc.SaveFoodPrescription(FoodPrescription, FoodPrescriptionDetails)
        End Function
        Function AddOrUpdateFoodPrescriptionDetails(ByVal FoodPrescriptionDetailsObj As Model.FoodPrescriptionDetail) As Integer Implements IFoodDataService.AddOrUpdateFoodPrescriptionDetails
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.AddOrUpdateFoodPrescriptionDetails(FoodPrescriptionDetailsObj)
        End Function
        Function UpdateFoodDetails(ByVal FoodDetails As System.Collections.Generic.List(Of Model.Food)) As Boolean Implements IFoodDataService.UpdateFoodDetails
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The whole food list is updated in one call, and a single Boolean reports the result
            ' for all of it.
            Return m_Svc.UpdateFoodDetails(FoodDetails)
        End Function

        Function AddOrUpdateFoodSubcategory(ByVal FoodSubcategoryObj As Model.FoodSubcategory, ByVal FoodCategoryID As Integer) As Integer Implements IFoodDataService.AddOrUpdateFoodSubcategory
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.AddOrUpdateFoodSubcategory(FoodSubcategoryObj, FoodCategoryID)
        End Function
        Function GetFoodCategory(ByVal FoodCategoryID As Integer) As Model.FoodCategory Implements IFoodDataService.GetFoodCategory
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFoodCategory(FoodCategoryID)
        End Function
        Function GetAllFoodCategories() As System.Collections.Generic.IList(Of Model.FoodCategory) Implements IFoodDataService.GetAllFoodCategories
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The ToList copy here gives callers a List behind the IList interface, whatever
            ' collection type the proxy returns.
            Return m_Svc.GetAllFoodCategories.ToList
        End Function
        Function GetFoodCategoriesLatestUpdate() As System.DateTime Implements IFoodDataService.GetFoodCategoriesLatestUpdate
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFoodCategoriesLatestUpdate()
        End Function
        Function GetFoodSubcategoriesLatestUpdate(ByVal FoodCategoryID As Integer) As Date Implements IFoodDataService.GetFoodSubcategoriesLatestUpdate
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Date in Visual Basic is the same type as System.DateTime, so this and
            ' GetFoodCategoriesLatestUpdate return identical value types despite the different
            ' spellings.
            Return m_Svc.GetFoodSubcategoriesLatestUpdate(FoodCategoryID)
        End Function
        Function GetFoodLatestUpdate(ByVal FoodSubcategoryID As Integer) As Date Implements IFoodDataService.GetFoodLatestUpdate
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFoodLatestUpdate(FoodSubcategoryID)
        End Function
        Function GetFoodSubcategory(ByVal FoodSubcategoryID As Integer) As Model.FoodSubcategory Implements IFoodDataService.GetFoodSubcategory
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFoodSubcategory(FoodSubcategoryID)
        End Function
        Function GetFoodSubcategories(ByVal FoodCategoryID As Integer) As System.Collections.Generic.IList(Of Model.FoodSubcategory) Implements IFoodDataService.GetFoodSubcategories
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Copied with ToList like the category list. A Nothing result from the proxy raises
            ' ArgumentNullException at this line.
            Return m_Svc.GetFoodSubcategories(FoodCategoryID).ToList
        End Function
        Function GetFoodManufacturer(ByVal ManufacturerID As Integer) As Model.Manufacturer Implements IFoodDataService.GetFoodManufacturer
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFoodManufacturer(ManufacturerID)
        End Function

        Function SearchRebateContractsForSubcategory(ByVal FoodSubcategoryID As Integer) As List(Of Model.RebateContractSubcatData) Implements IFoodDataService.SearchRebateContractsForSubcategory
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Subcategory rebate data is fetched live each time. Repeated calls for the same ID
            ' each reach the service.
            Return m_Svc.SearchRebateContractsForSubcategory(FoodSubcategoryID)
        End Function


        Function GetAllFoodManufacturers() As System.Collections.Generic.IList(Of Model.Manufacturer) Implements IFoodDataService.GetAllFoodManufacturers
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Same ToList pattern as GetAllFoodCategories, so manufacturers come back as a List
            ' behind IList.
            Return m_Svc.GetAllFoodManufacturers.ToList
        End Function
#End Region

#Region "Pricing Tiers"


        Function GetPricingTierByID(ByVal PricingTierID As Integer) As FoodSubcategoryPricingTier Implements IFoodDataService.GetPricingTierByID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetPricingTierByID(PricingTierID)
        End Function

        Function DeletePricingTier(ByVal PricingTier As FoodSubcategoryPricingTier) As Boolean Implements IFoodDataService.DeletePricingTier
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The whole pricing tier object is sent for deletion, and the service's Boolean is
            ' returned unchanged.
            Return m_Svc.DeletePricingTier(PricingTier)
        End Function

        Function SavePricingTierList(ByVal PricingTierList As List(Of FoodSubcategoryPricingTier)) As Boolean Implements IFoodDataService.SavePricingTierList

            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The full tier list is saved in one request, and one Boolean covers the outcome of
            ' every tier in it.
            Return m_Svc.SavePricingTierList(PricingTierList)
        End Function

        Function GetPricingTiersBySubcatID(ByVal FoodSubcategoryID As Integer) As List(Of FoodSubcategoryPricingTier) Implements IFoodDataService.GetPricingTiersBySubcatID

            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetPricingTiersBySubcatID(FoodSubcategoryID)
        End Function

        Function GetAllPricingTiers(Optional IncludeDefaults As Boolean = True) As List(Of FoodSubcategoryPricingTier) Implements IFoodDataService.GetAllPricingTiers

            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' IncludeDefaults defaults to True and is always passed explicitly, so callers that
            ' omit it get the tier list with defaults included.
            Return m_Svc.GetAllPricingTiers(IncludeDefaults)
        End Function

#End Region

#Region " NTE "

        Public Function GetUnprocessedNteResults() As List(Of NTEResult) Implements IFoodDataService.GetUnprocessedNteResults
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Unprocessed and processed NTE results come from separate service calls (see
            ' GetProcessedNteResults). This wrapper keeps no state linking the two.
            Return m_Svc.GetUnprocessedNteResults()
        End Function

        Public Sub SaveNteResults(NteResultList As List(Of NTEResult), Optional ByVal EffectiveDate As Date = Nothing) Implements IFoodDataService.SaveNteResults
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' When EffectiveDate is omitted, it holds Date's default value, DateTime.MinValue,
            ' because Nothing assigned to a Date yields that value rather than a missing one. That
            ' value is sent and the service decides how to treat it. As a Sub, this method reports
            ' failure only through exceptions from the proxy.
            m_Svc.SaveNteResults(NteResultList, EffectiveDate)
        End Sub

        Public Sub DeleteNteCycle(CycleID As Integer) Implements IFoodDataService.DeleteNteCycle
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The delete returns nothing, so a missing or invalid CycleID can only surface as a
            ' service exception.
            m_Svc.DeleteNteCycle(CycleID)
        End Sub


        Public Function GetNTEPrices(EffectiveDate As Date, Optional ProcessedOnly As Boolean = True) As List(Of NTEPrices) Implements IFoodDataService.GetNTEPrices
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' ProcessedOnly defaults to True and is always forwarded, so callers get processed
            ' prices unless they pass False.
            Return m_Svc.GetNTEPrices(EffectiveDate, ProcessedOnly)
        End Function
        Public Function GetNtePricesByUpcIDs(UpcIDs As List(Of Integer), PeerGroupID As Integer, EffectiveDate As Date) As List(Of NTEPrices) Implements IFoodDataService.GetNtePricesByUpcIDs
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The UPC ID list is sent whole. An empty list is forwarded rather than
            ' short-circuited to an empty result here.
            Return m_Svc.GetNtePricesByUpcIDs(UpcIDs, PeerGroupID, EffectiveDate)
        End Function

        Public Function GetProcessedNteResults() As List(Of NTEResult) Implements IFoodDataService.GetProcessedNteResults
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetProcessedNteResults()
        End Function

        Public Sub MarkNTECycleAsProcessed(CycleID As Integer) Implements IFoodDataService.MarkNTECycleAsProcessed
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Marks a cycle through a one-way-looking Sub with no result. Callers learn of failure
            ' only from exceptions thrown by the proxy call.
            m_Svc.MarkNTECycleAsProcessed(CycleID)
        End Sub

        Public Function GetNTECycle(CycleID As Integer) As NTECycle Implements IFoodDataService.GetNTECycle
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Retrieves one cycle by the same CycleID that DeleteNteCycle and
            ' MarkNTECycleAsProcessed accept.
            Return m_Svc.GetNTECycle(CycleID)
        End Function


#End Region

#Region "Nte Stats"


        Public Function GetNteStats(UpcID As Integer, PeerGroupID As Integer, EffectiveDate As Date) As NTEStats Implements IFoodDataService.GetNteStats
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If

            ' The UPC, peer group and effective date are sent together as one statistics lookup,
            ' with no local validation of any of the three.
            Return m_Svc.GetNteStats(UpcID, PeerGroupID, EffectiveDate)
        End Function

#End Region

#Region " FMNP EBA "

        Function GetFarmersMarketEBANumber(ByVal ID As System.Nullable(Of Integer), ByVal FamilyID As System.Nullable(Of Integer), ByVal IndividualID As System.Nullable(Of Integer), ByVal FMNPAccountNumber As String) As System.Collections.Generic.List(Of Model.FarmersMarketEBANumber) Implements IFoodDataService.GetFarmersMarketEBANumber
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Each Nullable argument is forwarded as is, so a key left as Nothing reaches the
            ' service as an absent value. The service decides how absent keys affect the search.
            Return m_Svc.GetFarmersMarketEBANumber(ID, FamilyID, IndividualID, FMNPAccountNumber)
        End Function
        Public Function SaveFarmersMarketEBANumber(ByVal fmebaNumber As FarmersMarketEBANumber) As Boolean Implements IFoodDataService.SaveFarmersMarketEBANumber
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The save reports success as the service's Boolean. A False result is returned to the
            ' caller, not thrown.
            Return m_Svc.SaveFarmersMarketEBANumber(fmebaNumber)
        End Function

#End Region

#Region " FMNP EBT Redemption "


        Function GetFarmersMarketEBTRedemptionTransaction(ByVal IndividualID As Integer, ByVal FamilyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Model.FarmersMarketEBTRedemptionTransaction) Implements IFoodDataService.GetFarmersMarketEBTRedemptionTransaction
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' StartDate and EndDate are forwarded without checking their order, so a reversed
            ' range goes to the service unchanged.
            Return m_Svc.GetFarmersMarketEBTRedemptionTransaction(IndividualID, FamilyID, StartDate, EndDate)
        End Function

        Function GetFarmersMarketEBTRedemptionTransactionByEBAID(ByVal EBAID As Integer) As System.Collections.Generic.List(Of Model.FarmersMarketEBTRedemptionTransaction) Implements IFoodDataService.GetFarmersMarketEBTRedemptionTransactionByEBAID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFarmersMarketEBTRedemptionTransactionByEBAID(EBAID)
        End Function

        Function GetFarmersMarketEBTRedemptionTransactionBySerialNumber(ByVal SerialNumber As Decimal) As System.Collections.Generic.List(Of Model.FarmersMarketEBTRedemptionTransaction) Implements IFoodDataService.GetFarmersMarketEBTRedemptionTransactionBySerialNumber
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Convert.ToInt32 rounds a Decimal to the nearest integer, choosing the even one on
            ' ties: 12.5 becomes 12 and 13.5 becomes 14. Values outside the Int32 range throw
            ' OverflowException before any request is sent.
            Return m_Svc.GetFarmersMarketEBTRedemptionTransactionBySerialNumber(Convert.ToInt32(SerialNumber))
        End Function

        Function GetFarmersMarketEBTRedemptionTransactionByFoodInstrumentID(ByVal FoodInstrumentID As Integer, ByVal FamilyID As Integer, ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Model.FarmersMarketEBTRedemptionTransaction) Implements IFoodDataService.GetFarmersMarketEBTRedemptionTransactionByFoodInstrumentID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The instrument, family and individual IDs are all sent together. The wrapper does
            ' not check that they belong to one another.
            Return m_Svc.GetFarmersMarketEBTRedemptionTransactionByFoodInstrumentID(FoodInstrumentID, FamilyID, IndividualID)
        End Function

        Function SaveFarmersMarketEBTRedemptionTransaction(ByVal transaction As FarmersMarketEBTRedemptionTransaction) As Boolean Implements IFoodDataService.SaveFarmersMarketEBTRedemptionTransaction
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The transaction object is serialized to the service, and its Boolean result is
            ' returned without retry. If this call faults the channel, the next method call
            ' rebuilds the proxy.
            Return m_Svc.SaveFarmersMarketEBTRedemptionTransaction(transaction)
        End Function
#End Region

    End Class
End Namespace
