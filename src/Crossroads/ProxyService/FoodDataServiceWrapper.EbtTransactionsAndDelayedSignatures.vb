' Forwards food, EBT, participation, food-instrument and delayed-signature requests from
' IFoodDataService to the WCF client held in m_Svc, and adds no business logic of its own. Every
' member first reads m_Svc.InnerChannel.State. Only when that state is Faulted does it call
' CreateServiceClient, because WCF will not carry further calls on a faulted channel. Arguments,
' including ByRef lists and nullable dates, go to the proxy unchanged and in the same order,
' except for one list that is copied with ToList. The proxy's return value or exception reaches
' the caller directly. Nothing is caught, so a call that faults the channel throws to its own
' caller, and the rebuild happens on the next call.
Imports Crossroads.Model
Imports Crossroads.Framework
Imports System.ServiceModel
Imports System.Linq

Namespace Crossroads.ProxyService
    Partial Public Class FoodDataServiceWrapper
        Inherits Crossroads.Model.DataServiceBase
        Implements Crossroads.Model.IFoodDataService

        ''' <summary>
        ''' Returns total participations for each month during specified time period for the specified local agency. 
        ''' </summary>
        ''' <param name="LocalAgencyID">Local agency identifier to filter by</param>
        ''' <param name="StartDate">Date to start month range</param>
        ''' <param name="EndDate">Date to end month range</param>
        ''' <returns>Dictionary where key is the start date of that month and the value is number of participations during that month</returns>
        Public Function GetMonthlyParticipationCountByLocalAgency(LocalAgencyID As Integer, StartDate As Date, EndDate As Date) As Dictionary(Of Date, Integer) Implements IFoodDataService.GetMonthlyParticipationCountByLocalAgency
            ' Only the Faulted state triggers CreateServiceClient, so a channel that is Closed or
            ' still Opening passes this test unchanged. The call below reads m_Svc again after the
            ' rebuild, so it uses whatever client CreateServiceClient leaves there. Without the
            ' test, one failed request would make every later call through this wrapper throw.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' The dictionary comes back from the proxy untouched. Date keys compare on their full
            ' value, including time of day, so a lookup key must match a returned key exactly, not
            ' just fall in the same month.
            Return m_Svc.GetMonthlyParticipationCountByLocalAgency(LocalAgencyID, StartDate, EndDate)
        End Function

        ''' <summary>
        ''' Returns total participations for each month during specified time period for the specified clinic.
        ''' </summary>
        ''' <param name="ClinicID">Clinic identifier to filter by</param>
        ''' <param name="StartDate">Date to start month range</param>
        ''' <param name="EndDate">Date to end month range</param>
        ''' <returns>Dictionary where key is the start date of that month and the value is number of participations during that month</returns>
        Public Function GetMonthlyParticipationCountByClinic(ClinicID As Integer, StartDate As Date, EndDate As Date) As Dictionary(Of Date, Integer) Implements IFoodDataService.GetMonthlyParticipationCountByClinic
            ' This has the same shape as the local agency version and differs only in the
            ' identifier sent. A clinic ID passed to the agency method would still compile and
            ' run.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetMonthlyParticipationCountByClinic(ClinicID, StartDate, EndDate)
        End Function

        ''' <summary>
        ''' Returns total participations for each month during specified time period for the specified county.
        ''' </summary>
        ''' <param name="CountyID">County identifier to filter by</param>
        ''' <param name="StartDate">Date to start month range</param>
        ''' <param name="EndDate">Date to end month range</param>
        ''' <returns>Dictionary where key is the start date of that month and the value is number of participations during that month</returns>
        Public Function GetMonthlyParticipationCountByCounty(CountyID As Integer, StartDate As Date, EndDate As Date) As Dictionary(Of Date, Integer) Implements IFoodDataService.GetMonthlyParticipationCountByCounty
            ' StartDate and EndDate are forwarded without any check that StartDate comes before
            ' EndDate, so how a reversed range is treated is left to the service.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetMonthlyParticipationCountByCounty(CountyID, StartDate, EndDate)
        End Function

        ''' <summary>
        ''' Returns total participations for each month during specified time period for the specified zip code.
        ''' </summary>
        ''' <param name="ZipCodeID">Zip code identifier to filter by</param>
        ''' <param name="StartDate">Date to start month range</param>
        ''' <param name="EndDate">Date to end month range</param>
        ''' <returns>Dictionary where key is the start date of that month and the value is number of participations during that month</returns>
        Public Function GetMonthlyParticipationCountByZipCode(ZipCodeID As Integer, StartDate As Date, EndDate As Date) As Dictionary(Of Date, Integer) Implements IFoodDataService.GetMonthlyParticipationCountByZipCode
            ' All four monthly count methods return the same Dictionary(Of Date, Integer) shape. A
            ' caller can therefore call them with the same StartDate and EndDate and line up the
            ' results by their Date keys.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetMonthlyParticipationCountByZipCode(ZipCodeID, StartDate, EndDate)
        End Function

        ''' <summary>
        ''' Updates the maximum allowed amount per month for the specified food category.
        ''' </summary>
        ''' <param name="FoodClassificationID">Food classification identifier to filter by</param>
        ''' <param name="FoodCategoryID">Food category identifier to filter by</param>
        ''' <param name="MaxQty">Max quantity value to store</param>
        Public Sub UpdateFoodListByFoodCategory(FoodClassificationID As Integer, FoodCategoryID As Integer, MaxQty As Decimal, MedcalDocQty As Decimal) Implements IFoodDataService.UpdateFoodListByFoodCategory
            ' MaxQty and MedcalDocQty are both Decimal and are forwarded in that order, so
            ' swapping them at a call site compiles and stores each value in the other's place. As
            ' a Sub this returns nothing, so a failed update shows up only as an exception from
            ' the proxy.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            m_Svc.UpdateFoodListByFoodCategory(FoodClassificationID, FoodCategoryID, MaxQty, MedcalDocQty)
        End Sub

        ''' <summary>
        ''' Returns all food subcategories available in the database. 
        ''' </summary>
        Public Function GetAllFoodSubcategories() As List(Of FoodSubcategory) Implements IFoodDataService.GetAllFoodSubcategories
            ' Visual Basic allows the empty argument list to be left off, so this still performs
            ' the remote call on every invocation. Nothing here caches the list.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllFoodSubcategories
        End Function

        ''' <summary>
        ''' Returns all food items that are part of the specified food subcategory.
        ''' </summary>
        ''' <param name="FoodSubcategoryID">Food subcategory identifier to filter by</param>
        Public Function GetFoodByFoodSubcategory(FoodSubcategoryID As Integer) As List(Of Food) Implements IFoodDataService.GetFoodByFoodSubcategory
            ' No local filtering happens here: the subcategory ID goes straight to the service,
            ' and the returned list is passed back as received.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetFoodByFoodSubcategory(FoodSubcategoryID)
        End Function

        ''' <summary>
        ''' Returns the list of all UPC authorizations 
        ''' </summary>
        Public Function GetAllUPCAuthorizations() As System.Collections.Generic.List(Of UpcAuthorization) Implements IFoodDataService.GetAllUPCAuthorizations
            ' This call takes no parameters, so each call fetches the whole authorization list
            ' from the service. Callers that need a subset must filter after it arrives.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllUPCAuthorizations()
        End Function

        ''' <summary>
        ''' Returns the detailed information when a user clicks on a EBT transaction row in vendor view
        ''' </summary>
        Public Function GetEBTRedemptionTransactionDetails(EBTRedemptionTransactionID As Integer) As Tuple(Of EBTRedemptionTransaction, Tuple(Of String, String, String)) Implements IFoodDataService.GetEBTRedemptionTransactionDetails
            ' The result nests the transaction with a second tuple of three strings. Read the
            ' transaction from result.Item1 and the strings from result.Item2.Item1 through
            ' result.Item2.Item3.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetEBTRedemptionTransactionDetails(EBTRedemptionTransactionID)
        End Function

        ''' <summary>
        ''' Returns all clinic transaction history from the EBTREDEMPTIONTRANSACTION for the selected Start Date, End Date and Clinic ID
        ''' </summary>
        Public Function GetAllEBTTransactionDetailsForClinicView(startdate As Date?, enddate As Date?, ClinicID As Integer) As List(Of JournalTransactionHistory) Implements IFoodDataService.GetAllEBTTransactionDetailsForClinicView
            ' Both dates are Date? and reach the service as Nothing when the caller leaves them
            ' unset. This wrapper supplies no default for either, while ClinicID always carries a
            ' value.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllEBTTransactionDetailsForClinicView(startdate, enddate, ClinicID)
        End Function

        ''' <summary>
        ''' Returns EBT transactions for vendor 
        ''' </summary>
        Public Function GetAllEBTTransactionDetailsForVendorView(criteria As EBTTransactionByVendorSearchCriteria) As List(Of JournalTransactionHistory) Implements IFoodDataService.GetAllEBTTransactionDetailsForVendorView
            ' No null check happens here, so a Nothing criteria object reaches the proxy as is.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllEBTTransactionDetailsForVendorView(criteria)
        End Function

        ''' <summary>
        ''' Returns EBT transaction count for vendor 
        ''' </summary>
        Public Function GetAllEBTTransactionCountForVendorView(criteria As EBTTransactionByVendorSearchCriteria) As Integer Implements IFoodDataService.GetAllEBTTransactionCountForVendorView
            ' This takes the same EBTTransactionByVendorSearchCriteria as the details call above,
            ' so one criteria object can serve both calls.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllEBTTransactionCountForVendorView(criteria)
        End Function

        ''' <summary>
        ''' The whole batch of status change requests goes out in a single remote call. The Boolean
        ''' in Item1 and the String in Item2 come back exactly as the service built them. Transport
        ''' errors are thrown rather than folded into that tuple.
        ''' </summary>
        Public Function ProcessEBTCardChangeStatus(CardStatus As List(Of EBTCardStatusChangeRequest)) As Tuple(Of Boolean, String) Implements IFoodDataService.ProcessEBTCardChangeStatus
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.ProcessEBTCardChangeStatus(CardStatus)
        End Function

        ''' <summary>
        ''' The String code and the Integer category go to the service unchanged, with no trimming
        ''' or case change here. The caller must pass the code in the form the service matches.
        ''' </summary>
        Public Function GetFoodSubcategoryID(_FoodCategoryID As Integer, _SubcategoryCode As String) As Integer Implements IFoodDataService.GetFoodSubcategoryID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetFoodSubcategoryID(_FoodCategoryID, _SubcategoryCode)
        End Function

        ''' <summary>
        ''' The whole list is forwarded in one call. It is not checked for Nothing or emptiness
        ''' here, so an empty batch still makes a round trip.
        ''' </summary>
        Public Function SaveEBTRedemptionTransaction(EbtRedemptionTransactionList As List(Of EBTRedemptionTransaction)) As Tuple(Of Boolean, String) Implements IFoodDataService.SaveEBTRedemptionTransaction
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.SaveEBTRedemptionTransaction(EbtRedemptionTransactionList)
        End Function

        ''' <summary>
        ''' This is the farmers market counterpart of the save above and takes
        ''' FarmersMarketEBTRedemptionTransaction items. Because the two lists hold separate types,
        ''' each kind must go through its own method.
        ''' </summary>
        Public Function SaveFMRedemptionTransaction(FmRedemptionTransactionList As List(Of FarmersMarketEBTRedemptionTransaction)) As Tuple(Of Boolean, String) Implements IFoodDataService.SaveFMRedemptionTransaction
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.SaveFMRedemptionTransaction(FmRedemptionTransactionList)
        End Function

        ''' <summary>
        ''' Gets all Delayed signature food Instruments 
        ''' </summary>
        ''' <returns>List of FoodInstrumnt</returns>
        Public Function GetAllDelayedSignatureFoodInstruments(clinicId As Integer) As List(Of FoodInstrument) Implements IFoodDataService.GetAllDelayedSignatureFoodInstruments
            ' clinicId is the only filter sent. Nothing in this wrapper caches results, so every
            ' call goes to the service.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllDelayedSignatureFoodInstruments(clinicId)
        End Function

        ''' <summary>
        ''' Gets all delayed signature food instruments by family Id and clinic id
        ''' </summary>
        ''' <param name="familyId"> family Id</param>
        ''' <param name="clinicId">clinic Id</param>
        ''' <returns>List of Food INstruments</returns>
        Public Function GetDealyedSignatureFoodInstrumentsbyFamilyId(familyId As Integer, clinicId As Integer) As List(Of FoodInstrument) _
            Implements IFoodDataService.GetDealyedSignatureFoodInstrumentsbyFamilyId
            ' The proxy method and the interface member share one spelling, so renaming either
            ' side means updating this Implements clause and the forwarded call together.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetDealyedSignatureFoodInstrumentsbyFamilyId(familyId, clinicId)
        End Function

        ''' <summary>
        ''' This returns DelayedSignatureFMFoodInstrumentFMParticipation items for one clinic. The
        ''' ByFamilyID, ByIndividualID and ByFICreationStatusID variants below return the same type
        ''' under other filters.
        ''' </summary>
        Public Function GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByClinicID(ClinicID As Integer) As List(Of DelayedSignatureFMFoodInstrumentFMParticipation) Implements IFoodDataService.GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByClinicID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByClinicID(ClinicID)
        End Function

        ''' <summary>
        ''' Gets all Delayed signature Farmers Market food Instruments
        ''' </summary>
        ''' <param name="clinicId">Clinic Id</param>
        ''' <returns>list of FarmersMarketFoodInstrument</returns>
        Public Function GetAllDelayedSignatureFarmersMarketFoodInstruments(clinicId As Integer) As List(Of FarmersMarketFoodInstrument) Implements IFoodDataService.GetAllDelayedSignatureFarmersMarketFoodInstruments
            ' This returns the farmers market instruments themselves rather than the participation
            ' items from the method above, so callers needing both make two calls.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllDelayedSignatureFarmersMarketFoodInstruments(clinicId)
        End Function

        ''' <summary>
        ''' This filters by family only and takes no clinic argument, unlike the clinic-based method
        ''' above.
        ''' </summary>
        Public Function GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFamilyID(FamilyID As Integer) As List(Of DelayedSignatureFMFoodInstrumentFMParticipation) Implements IFoodDataService.GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFamilyID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFamilyID(FamilyID)
        End Function

        ''' <summary>
        ''' This takes an individual rather than a family. The service decides how that filter is
        ''' applied, and this wrapper adds none of its own.
        ''' </summary>
        Public Function GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByIndividualID(IndividualID As Integer) As List(Of DelayedSignatureFMFoodInstrumentFMParticipation) Implements IFoodDataService.GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByIndividualID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByIndividualID(IndividualID)
        End Function

        ''' <summary>
        ''' Both arguments are Integers in FamilyID, FICreationStatusID order. Passing them reversed
        ''' compiles and queries with swapped values.
        ''' </summary>
        Public Function GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFICreationStatusID(FamilyID As Integer, FICreationStatusID As Integer) As List(Of DelayedSignatureFMFoodInstrumentFMParticipation) Implements IFoodDataService.GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFICreationStatusID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFICreationStatusID(FamilyID, FICreationStatusID)
        End Function

        ''' <summary>
        ''' This returns a plain Boolean rather than the Tuple(Of Boolean, String) of the EBT save
        ''' methods, so the service's answer arrives without any accompanying text.
        ''' </summary>
        Public Function SaveOrUpdateDelayedSignatureFMParticipationToFMFIs(DsFMPtoFMFIList As List(Of DelayedSignatureFMFoodInstrumentFMParticipation)) As Boolean Implements IFoodDataService.SaveOrUpdateDelayedSignatureFMParticipationToFMFIs
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' ToList builds a new list holding the same items, so the proxy receives a different
            ' list object from the caller's. A Nothing argument makes ToList throw
            ' ArgumentNullException before any remote call. The other methods in this class
            ' forward Nothing as is.
            Return m_Svc.SaveOrUpdateDelayedSignatureFMParticipationToFMFIs(DsFMPtoFMFIList.ToList)
        End Function

        ''' <summary>
        ''' Both ID lists are ByRef, so the caller's variables can be replaced, but only if the
        ''' proxy's matching parameters are ByRef as well.
        ''' </summary>
        Public Function InsertDelayedSignatureFMParticipations(FMParticipations As List(Of DelayedSignatureFarmersMarketParticipation), ByRef FMFIParticipationIDList As List(Of Integer), ByRef FMParticipationIDList As List(Of Integer)) As Boolean Implements IFoodDataService.InsertDelayedSignatureFMParticipations
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' The ByRef arguments are handed on directly rather than through locals, so any
            ' reassignment made by the proxy lands in the caller's variables.
            Return m_Svc.InsertDelayedSignatureFMParticipations(FMParticipations, FMFIParticipationIDList, FMParticipationIDList)
        End Function

        ''' <summary>
        ''' Keys are Tuple(Of Integer, Integer), which compare by value. A lookup such as
        ''' counts(Tuple.Create(2, 5)) therefore finds an entry built from the same two numbers,
        ''' even though it is a different Tuple object. Indexing a missing key throws
        ''' KeyNotFoundException, so TryGetValue suits combinations with no entry.
        ''' </summary>
        Public Function GetFoodInstrumentCountByTypeAndStatus(stateAgencyID As Integer, participationMonthID As Integer) As Dictionary(Of System.Tuple(Of Integer, Integer), Integer) Implements IFoodDataService.GetFoodInstrumentCountByTypeAndStatus
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetFoodInstrumentCountByTypeAndStatus(stateAgencyID, participationMonthID)
        End Function

        ''' <summary>
        ''' ClinicIDs is sent as one list in a single request rather than one call per clinic. An
        ''' empty or Nothing list is not rejected here.
        ''' </summary>
        Public Function GetFoodInstrumentIssuanceByDateRangeAndClinicIDList(StartDate As Date, EndDate As Date, ClinicIDs As List(Of Integer)) As List(Of FoodInstrument) Implements IFoodDataService.GetFoodInstrumentIssuanceByDateRangeAndClinicIDList
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetFoodInstrumentIssuanceByDateRangeAndClinicIDList(StartDate, EndDate, ClinicIDs)
        End Function

        ''' <summary>
        ''' Each outer entry pairs a Certification with a list of FoodInstrument and Signature
        ''' tuples. For a given entry, read the i-th instrument as entry.Item2(i).Item1 and its
        ''' signature as entry.Item2(i).Item2.
        ''' </summary>
        Public Function GetAllIndividualsFoodInstrumentIssuancesByCertificationDateRangeAndClinicIDList(StartDate As Date, EndDate As Date, ClinicIDs As List(Of Integer)) As List(Of Tuple(Of Certification, List(Of Tuple(Of FoodInstrument, Signature)))) Implements IFoodDataService.GetAllIndividualsFoodInstrumentIssuancesByCertificationDateRangeAndClinicIDList
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllIndividualsFoodInstrumentIssuancesByCertificationDateRangeAndClinicIDList(StartDate, EndDate, ClinicIDs)
        End Function

        ''' <summary>
        ''' This maps a category code String to an Integer in one remote call. Nothing is cached, so
        ''' repeated lookups of the same code each cost a round trip.
        ''' </summary>
        Public Function GetFoodCategoryID(FoodCategoryCode As String) As Integer Implements IFoodDataService.GetFoodCategoryID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetFoodCategoryID(FoodCategoryCode)
        End Function

        ''' <summary>
        ''' This follows the same batch pattern and returns the same Tuple(Of Boolean, String) as
        ''' SaveEBTRedemptionTransaction, but for EBTBenefitActivity items.
        ''' </summary>
        Public Function SaveEBTDailyBenefitTransaction(EbtDailyBenefitTransactionList As List(Of EBTBenefitActivity)) As Tuple(Of Boolean, String) Implements IFoodDataService.SaveEBTDailyBenefitTransaction
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.SaveEBTDailyBenefitTransaction(EbtDailyBenefitTransactionList)
        End Function

        ''' <summary>
        ''' The name reads like an action, but the method works like the save methods: one list goes
        ''' in and one Tuple(Of Boolean, String) comes out, unchanged.
        ''' </summary>
        Public Function WICVendorOperationalActivationTransaction(WICVendorOperationalActivationList As List(Of VendorEBTOperationalActivation)) As Tuple(Of Boolean, String) Implements IFoodDataService.WICVendorOperationalActivationTransaction
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.WICVendorOperationalActivationTransaction(WICVendorOperationalActivationList)
        End Function

        ''' <summary>
        ''' Saves given ebt ACH payment requst and returns ID of ACH payment that was created
        ''' </summary>
        ''' <returns>ID of ACH payment that was created</returns>
        Public Function SaveEBTACHPaymentRequest(EBTACHPaymentRequest As EBTACHPaymentRequest) As Integer Implements IFoodDataService.SaveEBTACHPaymentRequest
            ' The Integer comes straight from the service. Nothing here writes it back onto the
            ' EBTACHPaymentRequest argument, so a caller that wants the ID on the object must set
            ' it.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.SaveEBTACHPaymentRequest(EBTACHPaymentRequest)
        End Function

        ''' <summary>
        ''' Returns all ebt ACH payments
        ''' </summary>
        Public Function GetAllEBTACHPaymentsRequest() As List(Of EBTACHPaymentRequest) Implements IFoodDataService.GetAllEBTACHPaymentsRequest
            ' No filter is sent, so every stored ACH payment request comes back in one list.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllEBTACHPaymentsRequest()
        End Function

        ''' <summary>
        ''' DisconnectedServerID, selectedClinicId and voidReasonId are all Integers, and their
        ''' order is kept exactly. Swapping any two at a call site compiles without warning.
        ''' voidDate and voidinWIC are forwarded as given.
        ''' </summary>
        Public Function VoidEBTFoodInstruments(DisconnectedServerID As Integer, selectedClinicId As Integer, foodInstrumentIds As List(Of Integer), voidReasonId As Integer, voidDate As Date, voidinWIC As Boolean) As FoodIssuanceReturnObject Implements IFoodDataService.VoidEBTFoodInstruments
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.VoidEBTFoodInstruments(DisconnectedServerID, selectedClinicId, foodInstrumentIds, voidReasonId, voidDate, voidinWIC)
        End Function

        ''' <summary>
        ''' This takes the same six parameters as VoidEBTFoodInstruments and differs only in the
        ''' proxy operation called. The compiler cannot catch picking the wrong one of the two.
        ''' </summary>
        Public Function VoidFMEBTFoodInstruments(DisconnectedServerID As Integer, selectedClinicId As Integer, foodInstrumentIds As List(Of Integer), voidReasonId As Integer, voidDate As Date, voidinWIC As Boolean) As FoodIssuanceReturnObject Implements IFoodDataService.VoidFMEBTFoodInstruments
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.VoidFMEBTFoodInstruments(DisconnectedServerID, selectedClinicId, foodInstrumentIds, voidReasonId, voidDate, voidinWIC)
        End Function

        ''' <summary>
        ''' FDTU is a single Date applied to the whole IndividualIDs list, so callers that need
        ''' different dates per individual make separate calls.
        ''' </summary>
        Public Function GetFoodPrescriptionsByIndividualIDs(IndividualIDs As List(Of Integer), FDTU As Date) As List(Of FoodPrescription) Implements IFoodDataService.GetFoodPrescriptionsByIndividualIDs
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetFoodPrescriptionsByIndividualIDs(IndividualIDs, FDTU)
        End Function

        ''' <summary>
        ''' This takes the same argument pair as the method above but is routed to a separate
        ''' service operation.
        ''' </summary>
        Public Function GetFoodPrescriptionsUsedForTheBenefitsIssued(IndividualIDs As List(Of Integer), FDTU As Date) As List(Of FoodPrescription) Implements IFoodDataService.GetFoodPrescriptionsUsedForTheBenefitsIssued
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetFoodPrescriptionsUsedForTheBenefitsIssued(IndividualIDs, FDTU)
        End Function

        ''' <summary>
        ''' Unlike the two FDTU-based methods above, no date argument is sent, so any choice of
        ''' month is made by the service.
        ''' </summary>
        Public Function GetCurrentParticipationMonthFoodPrescriptions(IndividualIDList As List(Of Integer)) As List(Of FoodPrescription) Implements IFoodDataService.GetCurrentParticipationMonthFoodPrescriptions
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetCurrentParticipationMonthFoodPrescriptions(IndividualIDList)
        End Function

        ''' <summary>
        ''' WicID and cardNumber are adjacent Strings, so their order at call sites matters.
        ''' MaxreqCount is forwarded unchanged, and this wrapper does not trim the returned list to
        ''' it.
        ''' </summary>
        Public Function GetCardsAndCardHolders(WicID As String, cardNumber As String, MaxreqCount As Integer) As List(Of CardholderSearchResult) Implements IFoodDataService.GetCardsAndCardHolders
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetCardsAndCardHolders(WicID, cardNumber, MaxreqCount)
        End Function

        ''' <summary>
        ''' startdate is Date? and may go out as Nothing. enddate is a plain Date, so assigning
        ''' Nothing to it in Visual Basic yields Date.MinValue, not an empty end.
        ''' </summary>
        Public Function GetEBTTransactionDetailsByPaidDate(startdate As Date?, enddate As Date) As List(Of EBTRedemptionTransactionDetail) Implements IFoodDataService.GetEBTTransactionDetailsByPaidDate
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetEBTTransactionDetailsByPaidDate(startdate, enddate)
        End Function

        ''' <summary>
        ''' This counts with an FISearchFilter. The same filter type feeds GetFISearchResultPage and
        ''' GetFIDetailsPreviews, so one filter object can drive a count and its pages.
        ''' </summary>
        Public Function GetFICount(filter As FISearchFilter) As Integer Implements IFoodDataService.GetFICount
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetFICount(filter)
        End Function

        ''' <summary>
        ''' startRecord, recordCount and sortFields reach the service unchanged, with no bounds
        ''' checks here. A negative start, or a count beyond what GetFICount reports, is left to the
        ''' service.
        ''' </summary>
        Public Function GetFISearchResultPage(startRecord As Integer, recordCount As Integer, sortFields As List(Of SortDescription), filter As FISearchFilter) As List(Of FoodInstrumentSearchHelperClass) Implements IFoodDataService.GetFISearchResultPage
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetFISearchResultPage(startRecord, recordCount, sortFields, filter)
        End Function

        ''' <summary>
        ''' This takes the same sort fields and filter as GetFISearchResultPage, with its two
        ''' Integers passed in pageSize, recordCount order. It returns a Dictionary(Of Integer,
        ''' String).
        ''' </summary>
        Public Function GetFIDetailsPreviews(pageSize As Integer, recordCount As Integer, sortFields As List(Of SortDescription), filter As FISearchFilter) As Dictionary(Of Integer, String) Implements IFoodDataService.GetFIDetailsPreviews
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetFIDetailsPreviews(pageSize, recordCount, sortFields, filter)
        End Function

        ''' <summary>
        ''' This pairs with GetYearEndClosePage, which takes the same YearEndCloseFilter type.
        ''' </summary>
        Public Function GetYearEndCloseRecordCount(filter As YearEndCloseFilter) As Integer Implements IFoodDataService.GetYearEndCloseRecordCount
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetYearEndCloseRecordCount(filter)
        End Function

        ''' <summary>
        ''' This is paged by startRecord and recordCount like the FI search, but it sends no sort
        ''' list, so row order is whatever the service applies.
        ''' </summary>
        Public Function GetYearEndClosePage(startRecord As Integer, recordCount As Integer, filter As YearEndCloseFilter) As List(Of ParticipationMonth) Implements IFoodDataService.GetYearEndClosePage
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetYearEndClosePage(startRecord, recordCount, filter)
        End Function

        ''' <summary>
        ''' The three lists come back through ByRef arguments rather than a return value, so callers
        ''' must pass variables. New lists reach the caller only if the proxy's matching parameters
        ''' are ByRef too.
        ''' </summary>
        Public Sub GetEBTBenefitDetails(ByRef BenefitsIssued As List(Of CatHelper), ByRef BenefitsVoided As List(Of CatHelper), ByRef BenefitsRedeemed As List(Of CatHelper), ParticipationMonth As ParticipationMonth, StateAgencyID As Integer) Implements IFoodDataService.GetEBTBenefitDetails
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            m_Svc.GetEBTBenefitDetails(BenefitsIssued, BenefitsVoided, BenefitsRedeemed, ParticipationMonth, StateAgencyID)
        End Sub

        ''' <summary>
        ''' The parameter list is identical to GetEBTBenefitDetails, so the compiler cannot tell a
        ''' call meant for one from the other; only the proxy operation differs.
        ''' </summary>
        Public Sub GetFoodBenefitDetails(ByRef BenefitsIssued As List(Of CatHelper), ByRef BenefitsVoided As List(Of CatHelper), ByRef BenefitsRedeemed As List(Of CatHelper), ParticipationMonth As ParticipationMonth, StateAgencyID As Integer) Implements IFoodDataService.GetFoodBenefitDetails
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            m_Svc.GetFoodBenefitDetails(BenefitsIssued, BenefitsVoided, BenefitsRedeemed, ParticipationMonth, StateAgencyID)
        End Sub

        ''' <summary>
        ''' This fills two ByRef lists rather than the three in the methods above.
        ''' </summary>
        Public Sub GetEBTBenefitActivityDetails(ByRef FoodBenefitsIssued As List(Of CatHelper), ByRef FoodBenefitsVoided As List(Of CatHelper), ParticipationMonth As ParticipationMonth, StateAgencyID As Integer) Implements IFoodDataService.GetEBTBenefitActivityDetails
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            m_Svc.GetEBTBenefitActivityDetails(FoodBenefitsIssued, FoodBenefitsVoided, ParticipationMonth, StateAgencyID)
        End Sub

        ''' <summary>
        ''' This returns one Boolean for one instrument, so checking many instruments costs one
        ''' round trip each.
        ''' </summary>
        Public Function GetWasFoodInstrumentIssuedAsEBT(FoodInstrumentID As Integer) As Boolean Implements IFoodDataService.GetWasFoodInstrumentIssuedAsEBT
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetWasFoodInstrumentIssuedAsEBT(FoodInstrumentID)
        End Function

        ''' <summary>
        ''' The range is given as two participation month IDs, not dates.
        ''' GetParticipationMonthsInRangeByID takes the same pair, so both can be asked for the same
        ''' range.
        ''' </summary>
        Public Function GetWICCategoryMonthlyTotalsInRangeByParticipationMonth(StateAgencyID As Integer, StartParticipationMonthID As Integer, EndParticipationMonthID As Integer) As List(Of MonthlyTotalWICCategory) Implements IFoodDataService.GetWICCategoryMonthlyTotalsInRangeByParticipationMonth
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetWICCategoryMonthlyTotalsInRangeByParticipationMonth(StateAgencyID, StartParticipationMonthID, EndParticipationMonthID)
        End Function

        ''' <summary>
        ''' IDs are sent in start, end order, and whether the end ID is included is decided by the
        ''' service.
        ''' </summary>
        Public Function GetParticipationMonthsInRangeByID(StartParticipationMonthID As Integer, EndParticipationMonthID As Integer) As List(Of ParticipationMonth) Implements IFoodDataService.GetParticipationMonthsInRangeByID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetParticipationMonthsInRangeByID(StartParticipationMonthID, EndParticipationMonthID)
        End Function

        ''' <summary>
        ''' Each Integer key maps to a Decimal average. Indexing a key that is absent throws
        ''' KeyNotFoundException, so TryGetValue suits sparse results.
        ''' </summary>
        Public Function GetAverageFoodPricesByCategory(effectiveDate As Date) As Dictionary(Of Integer, Decimal) Implements IFoodDataService.GetAverageFoodPricesByCategory
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAverageFoodPricesByCategory(effectiveDate)
        End Function

        ''' <summary>
        ''' The return type is a non-nullable Date, so the result can never be Nothing; whatever the
        ''' service sends arrives as some Date value.
        ''' </summary>
        Public Function GetFoodLastUseDateForFamily(FamilyID As Integer) As Date Implements IFoodDataService.GetFoodLastUseDateForFamily
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetFoodLastUseDateForFamily(FamilyID)
        End Function

        ''' <summary>
        ''' This checks one instrument. GetFoodInstrumentIDListWithFailedEBTVoidTransactions covers
        ''' a whole ID list in one call.
        ''' </summary>
        Public Function CheckifFoodInstrumentcontainsFailureVoidTransaction(foodInstrumentId As Integer) As Boolean Implements IFoodDataService.CheckifFoodInstrumentcontainsFailureVoidTransaction
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.CheckifFoodInstrumentcontainsFailureVoidTransaction(foodInstrumentId)
        End Function

        ''' <summary>
        ''' The order here is category then classification, which is the reverse of
        ''' UpdateFoodListByFoodCategory. Both are Integers, so mixing them up compiles.
        ''' </summary>
        Public Function GetMaximumFoodQuantityByCategory(FoodCategoryID As Integer, FoodClassificationID As Integer) As Decimal Implements IFoodDataService.GetMaximumFoodQuantityByCategory
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetMaximumFoodQuantityByCategory(FoodCategoryID, FoodClassificationID)
        End Function

        ''' <summary>
        ''' The whole ID list goes in one request, and an empty list is still sent.
        ''' </summary>
        Public Function GetParticipationsByFoodInstrumentIDList(FoodInstrumentIDList As List(Of Integer)) As List(Of Participation) Implements IFoodDataService.GetParticipationsByFoodInstrumentIDList
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetParticipationsByFoodInstrumentIDList(FoodInstrumentIDList)
        End Function

        ''' <summary>
        ''' Only the individual ID is sent, with no date range.
        ''' </summary>
        Public Function GetParticipationsByIndividualID(IndividualID As Integer) As List(Of Participation) Implements IFoodDataService.GetParticipationsByIndividualID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetParticipationsByIndividualID(IndividualID)
        End Function

        ''' <summary>
        ''' The Integer result is passed back exactly as the service returns it, with no check for a
        ''' missing match.
        ''' </summary>
        Public Function GetParticipationIdbyDelayedSignatureParticipationId(delayedSignatureparticipationId As Integer) As Integer Implements IFoodDataService.GetParticipationIdbyDelayedSignatureParticipationId
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetParticipationIdbyDelayedSignatureParticipationId(delayedSignatureparticipationId)
        End Function

        ''' <summary>
        ''' FamilyID and IndividualID are sent together, and how the service combines them is not
        ''' decided here.
        ''' </summary>
        Public Function GetAllEBTActivityHistoryforFamily(FamilyID As Integer, IndividualID As Integer) As List(Of EBTActivityHistory) Implements IFoodDataService.GetAllEBTActivityHistoryforFamily
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllEBTActivityHistoryforFamily(FamilyID, IndividualID)
        End Function

        ''' <summary>
        ''' Both the queue entry and the template travel to the service, which returns the merged
        ''' String. No merging happens in this wrapper.
        ''' </summary>
        Public Function FoodCommunicationMailMerge(CommunicationQueue As CommunicationQueue, CommunicationTemplate As CommunicationTemplate) As String Implements IFoodDataService.FoodCommunicationMailMerge
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.FoodCommunicationMailMerge(CommunicationQueue, CommunicationTemplate)
        End Function

        ''' <summary>
        ''' The service's Boolean is returned directly, and no exception is raised here when it is
        ''' False.
        ''' </summary>
        Public Function DeleteFarmersMarketRedemptionPeriod(id As Integer) As Boolean Implements IFoodDataService.DeleteFarmersMarketRedemptionPeriod
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.DeleteFarmersMarketRedemptionPeriod(id)
        End Function

        ''' <summary>
        ''' Full FarmersMarketFoodInstrument objects are sent rather than IDs, so the whole list is
        ''' serialized into the request.
        ''' </summary>
        Public Function DeleteFMFoodinstruments(FIs As List(Of FarmersMarketFoodInstrument)) As Boolean Implements IFoodDataService.DeleteFMFoodinstruments
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.DeleteFMFoodinstruments(FIs)
        End Function

        ''' <summary>
        ''' This takes the same item type that SaveOrUpdateDelayedSignatureFMParticipationToFMFIs
        ''' saves, but it passes the caller's list directly rather than a ToList copy.
        ''' </summary>
        Public Function DeleteDSFMParticipationstoFMFIs(DsFMPartToFMFIs As List(Of DelayedSignatureFMFoodInstrumentFMParticipation)) As Boolean Implements IFoodDataService.DeleteDSFMParticipationstoFMFIs
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.DeleteDSFMParticipationstoFMFIs(DsFMPartToFMFIs)
        End Function

        ''' <summary>
        ''' A single operation covers both add and update, and the returned Integer comes straight
        ''' from the service.
        ''' </summary>
        Public Function AddOrUpdateFormulaInventoryFoodInstrument(Model As FormulaInventoryFoodInstrument) As Integer Implements IFoodDataService.AddOrUpdateFormulaInventoryFoodInstrument
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.AddOrUpdateFormulaInventoryFoodInstrument(Model)
        End Function

        ''' <summary>
        ''' Both the input and the result are Integer ID lists, so the result can be matched against
        ''' the input with Contains or Intersect.
        ''' </summary>
        Public Function FindFoodInstrumentsIssuedFromInventory(FoodInstrumentIDList As List(Of Integer)) As List(Of Integer) Implements IFoodDataService.FindFoodInstrumentsIssuedFromInventory
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.FindFoodInstrumentsIssuedFromInventory(FoodInstrumentIDList)
        End Function

        ''' <summary>
        ''' This returns DelayedSignatureFoodInstrumentParticipation items for a list of instrument
        ''' IDs. The ByFamilyID and ByIndividualID methods below return the same type.
        ''' </summary>
        Public Function GetDelayedSignatureFoodInstrumentParticipationsByFIIDList(FoodInstrumentIDList As List(Of Integer)) As List(Of DelayedSignatureFoodInstrumentParticipation) Implements IFoodDataService.GetDelayedSignatureFoodInstrumentParticipationsByFIIDList
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetDelayedSignatureFoodInstrumentParticipationsByFIIDList(FoodInstrumentIDList)
        End Function

        ''' <summary>
        ''' Like AddOrUpdateFormulaInventoryFoodInstrument, one call covers add and update and hands
        ''' back the service's Integer.
        ''' </summary>
        Public Function AddorUpdateFoodInstrumentForcePay(foodInstrumentForcePay As FoodInstrumentForcePay) As Integer Implements IFoodDataService.AddorUpdateFoodInstrumentForcePay
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.AddorUpdateFoodInstrumentForcePay(foodInstrumentForcePay)
        End Function

        ''' <summary>
        ''' This filters by family alone, with no clinic or instrument list.
        ''' </summary>
        Public Function GetDelayedSignatureFoodInstrumentParticipationsByFamilyID(FamilyID As Integer) As List(Of DelayedSignatureFoodInstrumentParticipation) Implements IFoodDataService.GetDelayedSignatureFoodInstrumentParticipationsByFamilyID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetDelayedSignatureFoodInstrumentParticipationsByFamilyID(FamilyID)
        End Function

        ''' <summary>
        ''' The type ID is fetched from the service rather than held as a constant. Nothing caches
        ''' it, so each call is a round trip, and a caller using it in a loop can keep the value.
        ''' </summary>
        Public Function GetForcePayInstrumentTypeId() As Integer Implements IFoodDataService.GetForcePayInstrumentTypeId
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetForcePayInstrumentTypeId()
        End Function

        ''' <summary>
        ''' This follows the same pattern as GetForcePayInstrumentTypeId, for a different type ID.
        ''' </summary>
        Public Function GetManualTemplateFoodInstrumentTypeId() As Integer Implements IFoodDataService.GetManualTemplateFoodInstrumentTypeId
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetManualTemplateFoodInstrumentTypeId()
        End Function

        ''' <summary>
        ''' This is the list form of CheckifFoodInstrumentcontainsFailureVoidTransaction: it sends
        ''' one request and returns Integer IDs that can be compared with the input list.
        ''' </summary>
        Public Function GetFoodInstrumentIDListWithFailedEBTVoidTransactions(FoodInstrumentIDList As List(Of Integer)) As List(Of Integer) Implements IFoodDataService.GetFoodInstrumentIDListWithFailedEBTVoidTransactions
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetFoodInstrumentIDListWithFailedEBTVoidTransactions(FoodInstrumentIDList)
        End Function

        ''' <summary>
        ''' This is the individual-level counterpart of the family lookup above and returns the same
        ''' element type.
        ''' </summary>
        Public Function GetDelayedSignatureFoodInstrumentParticipationsByIndividualID(IndividualID As Integer) As List(Of DelayedSignatureFoodInstrumentParticipation) Implements IFoodDataService.GetDelayedSignatureFoodInstrumentParticipationsByIndividualID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetDelayedSignatureFoodInstrumentParticipationsByIndividualID(IndividualID)
        End Function

        ''' <summary>
        ''' This returns a single Crossroads.Model.Individual rather than a list, so a caller must
        ''' handle whatever the service sends for an instrument with no match.
        ''' </summary>
        Public Function GetParticipatedIndividualByFoodInstrumentID(FoodInstrumentID As Integer) As Crossroads.Model.Individual Implements IFoodDataService.GetParticipatedIndividualByFoodInstrumentID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetParticipatedIndividualByFoodInstrumentID(FoodInstrumentID)
        End Function

        ''' <summary>
        ''' For the same instrument ID, this returns every FoodInstrumentParticipation as a list,
        ''' while the method above returns one Individual.
        ''' </summary>
        Public Function GetFoodInstrumentParticipationsByFoodInstrumentID(FoodInstrumentID As Integer) As List(Of FoodInstrumentParticipation) Implements IFoodDataService.GetFoodInstrumentParticipationsByFoodInstrumentID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetFoodInstrumentParticipationsByFoodInstrumentID(FoodInstrumentID)
        End Function

        ''' <summary>
        ''' Item1 and Item2 are two separate byte arrays, returned exactly as the service sends
        ''' them. Nothing here converts them into images.
        ''' </summary>
        Public Function GetCheckImage(FoodInstrument As FoodInstrument) As Tuple(Of Byte(), Byte()) Implements IFoodDataService.GetCheckImage
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetCheckImage(FoodInstrument)
        End Function

        ''' <summary>
        ''' peergroupID is the only filter. The result uses FoodSubcategory, like
        ''' GetAllFoodSubcategories, so results from the two calls can be compared directly.
        ''' </summary>
        Public Function GetFoodSubCatsAvailableOnPriceSurvey(peergroupID As Integer) As List(Of FoodSubcategory) Implements IFoodDataService.GetFoodSubCatsAvailableOnPriceSurvey
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetFoodSubCatsAvailableOnPriceSurvey(peergroupID)
        End Function

    End Class
End Namespace
