' Forwards each IFoodDataService member for farmers market instruments, food instruments,
' prescriptions, rebate contracts and NTE rules and prices to the service client in m_Svc, and
' hands back that client's result. Results pass through unchanged, except where the interface asks
' for an IList and the code copies the result with ToList. Every member first reads
' m_Svc.InnerChannel.State and, only if it is Faulted, calls CreateServiceClient before using
' m_Svc. This means a channel left faulted by an earlier failed call is dealt with at the start of
' the next call, not inside the call that failed. No member catches exceptions, so any error from
' the forwarded call reaches the caller directly.
Imports Crossroads.Model

Namespace Crossroads.ProxyService
Partial Public Class FoodDataServiceWrapper
    Inherits DataServiceBase
    Implements IFoodDataService


    ''' <summary>
    ''' The fault check matches only CommunicationState.Faulted, so a channel that is Closed,
    ''' Closing or still Opening goes straight to the call. The check runs before the call and
    ''' nothing runs after it. If this call faults the channel, the exception goes to the caller,
    ''' and CreateServiceClient runs on the next call to any member of this class.
    ''' </summary>
    Public Function GetFarmersMarketFoodInstrumentsEBTByDateRange(FromDate As Date, ToDate As Date, CurrentFamilyID As String) As System.Collections.Generic.List(Of FarmersMarketFoodInstrument) Implements Model.IFoodDataService.GetFarmersMarketFoodInstrumentsEBTByDateRange
        ' m_Svc is read again after CreateServiceClient returns, so the call on the next line uses
        ' whatever client that method leaves in m_Svc. Copying m_Svc into a local before this
        ' check would keep the faulted client.
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        ' FromDate and ToDate are forwarded as given, with no ordering or time-of-day adjustment
        ' here, so how a reversed or same-day range is treated depends on the service.
        Return m_Svc.GetFarmersMarketFoodInstrumentsEBTByDateRange(FromDate, ToDate, CurrentFamilyID)
    End Function

    ''' <summary>
    ''' Both IDs are Strings here, while the search-criteria method below takes FamilyID as an
    ''' Integer. The text is forwarded without parsing, so no format check happens in this class.
    ''' </summary>
    Public Function GetFarmersMarketFoodInstrumentsEBTByFamilyID(FamilyID As String, CurrentFamilyID As String) As System.Collections.Generic.List(Of FarmersMarketFoodInstrument) Implements Model.IFoodDataService.GetFarmersMarketFoodInstrumentsEBTByFamilyID
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFarmersMarketFoodInstrumentsEBTByFamilyID(FamilyID, CurrentFamilyID)
    End Function


    ''' <summary>
    ''' Follows the same shape as the family and individual lookups: one key plus CurrentFamilyID,
    ''' with the list returned unchanged.
    ''' </summary>
    Public Function GetFarmersMarketFoodInstrumentsEBTByEBANumber(EBANumber As String, CurrentFamilyID As String) As System.Collections.Generic.List(Of FarmersMarketFoodInstrument) Implements Model.IFoodDataService.GetFarmersMarketFoodInstrumentsEBTByEBANumber
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFarmersMarketFoodInstrumentsEBTByEBANumber(EBANumber, CurrentFamilyID)
    End Function

    ''' <summary>
    ''' Unlike the other EBT lookups, this takes no CurrentFamilyID and keys on a Decimal
    ''' SerialNumber, the type used for serial numbers throughout this file. It still returns a List
    ''' rather than a single instrument.
    ''' </summary>
    Public Function GetFarmersMarketFoodInstrumentEBTBySerialNumber(SerialNumber As Decimal) As System.Collections.Generic.List(Of FarmersMarketFoodInstrument) Implements Model.IFoodDataService.GetFarmersMarketFoodInstrumentEBTBySerialNumber
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFarmersMarketFoodInstrumentEBTBySerialNumber(SerialNumber)
    End Function

    ''' <summary>
    ''' IndividualID is a String here but an Integer in GetFoodPrescriptionHistoryByIndividualID and
    ''' GetActiveFoodInstrumentsByIndividualID, so callers must supply the matching type for each
    ''' lookup.
    ''' </summary>
    Public Function GetFarmersMarketFoodInstrumentsEBTByIndividualID(IndividualID As String, CurrentFamilyID As String) As System.Collections.Generic.List(Of FarmersMarketFoodInstrument) Implements Model.IFoodDataService.GetFarmersMarketFoodInstrumentsEBTByIndividualID
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFarmersMarketFoodInstrumentsEBTByIndividualID(IndividualID, CurrentFamilyID)
    End Function

    ''' <summary>
    ''' SerialNumber and both printed dates are nullable and reach the service as Nothing when
    ''' unset. StartingSerialNumber and EndingSerialNumber are plain Decimal, so a value is always
    ''' sent for them: a caller that passes nothing meaningful still sends 0 for each.
    ''' </summary>
    Public Function GetAllFarmersMarketFoodInstrumentsBySearchCriteria(FamilyID As Integer, SerialNumber As Decimal?, StartingSerialNumber As Decimal, EndingSerialNumber As Decimal, StartingPrintedDate As Date?, EndingPrintedDate As Date?, CurrentFamilyID As String) As System.Collections.Generic.List(Of FarmersMarketFoodInstrument) Implements Model.IFoodDataService.GetAllFarmersMarketFoodInstrumentsBySearchCriteria

        ' This check applies to all seven arguments together: the whole search is one service
        ' call, so a fault replaces the client once, not once per criterion.
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetAllFarmersMarketFoodInstrumentsBySearchCriteria(FamilyID, SerialNumber, StartingSerialNumber, EndingSerialNumber, StartingPrintedDate, EndingPrintedDate, CurrentFamilyID)

    End Function


    ''' <summary>
    ''' Returns a single Model.FoodInstrument, not a list. Whatever the service returns for an
    ''' unknown ID, including Nothing, reaches the caller unchanged.
    ''' </summary>
    Public Function GetFoodInstrument(FoodInstrumentID As Integer) As Model.FoodInstrument Implements Model.IFoodDataService.GetFoodInstrument
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFoodInstrument(FoodInstrumentID)
    End Function


    ''' <summary>
    ''' Same single-instrument result as GetFoodInstrument, but keyed on the Decimal serial number
    ''' instead of the Integer ID.
    ''' </summary>
    Public Function GetFoodInstrumentBySerialNumber(SerialNumber As Decimal) As Model.FoodInstrument Implements Model.IFoodDataService.GetFoodInstrumentBySerialNumber
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFoodInstrumentBySerialNumber(SerialNumber)
    End Function

    ''' <summary>
    ''' Takes no arguments and returns the void-reason lookup list as the service supplies it, with
    ''' no caching here, so every call makes a new request.
    ''' </summary>
    Public Function GetAllFIVoidReasons() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.FIVoidReason) Implements Model.IFoodDataService.GetAllFIVoidReasons
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetAllFIVoidReasons()
    End Function

    ''' <summary>
    ''' The Boolean result comes straight from the service. FoodInstrumentList holds Integer IDs,
    ''' and VoidReason and VoidDate apply to every ID in that one call.
    ''' </summary>
    Public Function VoidFoodInstruments(DisconnectedServerID As Integer, FoodInstrumentList As System.Collections.Generic.List(Of Integer), VoidReason As Integer, VoidDate As Date) As Boolean Implements Model.IFoodDataService.VoidFoodInstruments
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.VoidFoodInstruments(DisconnectedServerID, FoodInstrumentList, VoidReason, VoidDate)
    End Function

    ''' <summary>
    ''' Takes the same first two arguments as VoidFoodInstruments but has no reason or date to pass
    ''' on; only DisconnectedServerID and the ID list reach the service.
    ''' </summary>
    Public Function ConversionVoidFoodInstruments(DisconnectedServerID As Integer, FoodInstrumentList As System.Collections.Generic.List(Of Integer)) As Boolean Implements Model.IFoodDataService.ConversionVoidFoodInstruments
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.ConversionVoidFoodInstruments(DisconnectedServerID, FoodInstrumentList)
    End Function

    ''' <summary>
    ''' KeepFMParticipationEntry is Optional with default False. A caller that omits it still sends
    ''' an explicit False, and calls made through IFoodDataService use the default declared on the
    ''' interface member.
    ''' </summary>
    Public Function VoidFarmersMarketFoodInstruments(FarmersMarketFoodInstrumentListID As System.Collections.Generic.List(Of Integer), VoidReason As Integer, VoidDate As Date, Optional KeepFMParticipationEntry As Boolean = False) As Boolean Implements Model.IFoodDataService.VoidFarmersMarketFoodInstruments
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.VoidFarmersMarketFoodInstruments(FarmersMarketFoodInstrumentListID, VoidReason, VoidDate, KeepFMParticipationEntry)
    End Function

    ''' <summary>
    ''' Looks up by a single Integer ID and returns the service's object unchanged.
    ''' </summary>
    Public Function GetFoodDistributionRuleMaximumQuantityPerFI(ID As Integer) As FoodDistributionRuleMaximumQuantityPerFI Implements Model.IFoodDataService.GetFoodDistributionRuleMaximumQuantityPerFI
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFoodDistributionRuleMaximumQuantityPerFI(ID)
    End Function

    ''' <summary>
    ''' maximumQuantityPerFIID is nullable and is forwarded as Nothing when unset. The service
    ''' decides whether to add a row or return an existing one.
    ''' </summary>
    Public Function AddOrGetFoodDistributionRuleMaximumQuantityPerFI(foodDistributionRuleID As Integer, maximumQuantityPerFIID As Integer?) As FoodDistributionRuleMaximumQuantityPerFI Implements Model.IFoodDataService.AddOrGetFoodDistributionRuleMaximumQuantityPerFI
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.AddOrGetFoodDistributionRuleMaximumQuantityPerFI(foodDistributionRuleID, maximumQuantityPerFIID)
    End Function

    ''' <summary>
    ''' Takes no arguments and, like the void-reason lookup, returns the service's list without
    ''' caching.
    ''' </summary>
    Public Function GetVerbalAlternateFormat() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.VerbalAlternateFormat) Implements Model.IFoodDataService.GetVerbalAlternateFormat
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetVerbalAlternateFormat()
    End Function

    ''' <summary>
    ''' Both IDs are needed to pick one Food, and both are forwarded unchanged; the result is a
    ''' single Food, not a list.
    ''' </summary>
    Public Function GetFoodByFoodClassificationAndFoodSubcategory(FoodClassificationID As Integer, FoodSubcategoryID As Integer) As Food Implements Model.IFoodDataService.GetFoodByFoodClassificationAndFoodSubcategory
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFoodByFoodClassificationAndFoodSubcategory(FoodClassificationID, FoodSubcategoryID)
    End Function

    ''' <summary>
    ''' The Boolean comes from the service; no eligibility rule is evaluated in this class.
    ''' </summary>
    Public Function IsClinicEligibleForFarmersMarketBenefits(ClinicID As Integer) As Boolean Implements Model.IFoodDataService.IsClinicEligibleForFarmersMarketBenefits
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.IsClinicEligibleForFarmersMarketBenefits(ClinicID)
    End Function

    ''' <summary>
    ''' Returns a FarmersMarketSeason object rather than a Boolean, so callers get the service's
    ''' season data for the clinic directly.
    ''' </summary>
    Public Function DetermineIfClinicIsInAFarmersMarketSeason(ClinicID As Integer) As FarmersMarketSeason Implements Model.IFoodDataService.DetermineIfClinicIsInAFarmersMarketSeason
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.DetermineIfClinicIsInAFarmersMarketSeason(ClinicID)
    End Function

    ''' <summary>
    ''' ToList builds a new List from the service's result so it matches the IList return type. If
    ''' the service returns Nothing, ToList throws ArgumentNullException here instead of passing
    ''' Nothing back.
    ''' </summary>
    Public Function GetCurrentFarmersMarketFoodInstrumentParticipations(FamilyID As Integer) As Collections.Generic.IList(Of FarmersMarketParticipation) Implements Model.IFoodDataService.GetCurrentFarmersMarketFoodInstrumentParticipations
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetCurrentFarmersMarketFoodInstrumentParticipations(FamilyID).ToList
    End Function

    ''' <summary>
    ''' The four ByRef parameters are the ways this member returns data besides its Boolean result.
    ''' </summary>
    Public Function AddOrUpdateFarmersMarketFoodInstrument(FoodInstrument As Crossroads.Model.FarmersMarketFoodInstrument, ByRef FoodInstrumentID As Integer, ByRef SerialNumber As Decimal, ByRef FoodInstrumentParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef ParticipationIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements Model.IFoodDataService.AddOrUpdateFarmersMarketFoodInstrument
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        ' The ByRef variables are handed on as they are, so any values the service call writes
        ' into them end up in the caller's variables. This method assigns none of them itself.
        Return m_Svc.AddOrUpdateFarmersMarketFoodInstrument(FoodInstrument, FoodInstrumentID, SerialNumber, FoodInstrumentParticipationIDs, ParticipationIDs)

    End Function

    ''' <summary>
    ''' The batch form takes a whole list and returns only a Boolean, so callers get no per-item IDs
    ''' back, unlike the single-item ByRef form above.
    ''' </summary>
    Public Function AddorUpdateFarmersMarketFoodInstruments(farmersMarketFoodInstruments As System.Collections.Generic.List(Of FarmersMarketFoodInstrument)) As Boolean Implements Model.IFoodDataService.AddorUpdateFarmersMarketFoodInstruments
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.AddorUpdateFarmersMarketFoodInstruments(farmersMarketFoodInstruments)
    End Function

    ''' <summary>
    ''' Returns a FarmersMarketFoodInstrument from the service instead of using ByRef outputs, so
    ''' callers read the saved values from the returned object.
    ''' </summary>
    Public Function SaveorUpdateFarmersMarketFoodInstrument(farmersMarketFoodInstrument As FarmersMarketFoodInstrument) As FarmersMarketFoodInstrument Implements Model.IFoodDataService.SaveorUpdateFarmersMarketFoodInstrument
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.SaveorUpdateFarmersMarketFoodInstrument(farmersMarketFoodInstrument)
    End Function

    ''' <summary>
    ''' Same ByRef outputs as AddOrUpdateFoodInstrument plus a leading ServerID.
    ''' FoodInstrumentDetailIDs is the extra output list that the farmers market form above does not
    ''' have.
    ''' </summary>
    Public Function AddOrUpdateFoodInstrumentByServerID(ServerID As Integer, FoodInstrument As FoodInstrument, ByRef FoodInstrumentID As Integer, ByRef SerialNumber As Decimal, ByRef FoodInstrumentParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef ParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef FoodInstrumentDetailIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements Model.IFoodDataService.AddOrUpdateFoodInstrumentByServerID
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        ' All three ByRef lists and both ByRef scalars are passed on in the same order as they are
        ' declared, so any reordering must change the declaration and this call together.
        Return m_Svc.AddOrUpdateFoodInstrumentByServerID(ServerID, FoodInstrument, FoodInstrumentID, SerialNumber, FoodInstrumentParticipationIDs, ParticipationIDs, FoodInstrumentDetailIDs)
    End Function

    ''' <summary>
    ''' Like the ServerID form without the ServerID. Its six arguments map one-to-one onto the
    ''' service call.
    ''' </summary>
    Public Function AddOrUpdateFoodInstrument(FoodInstrument As Crossroads.Model.FoodInstrument, ByRef FoodInstrumentID As Integer, ByRef SerialNumber As Decimal, ByRef FoodInstrumentParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef ParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef FoodInstrumentDetailIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements Model.IFoodDataService.AddOrUpdateFoodInstrument
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.AddOrUpdateFoodInstrument(FoodInstrument, FoodInstrumentID, SerialNumber, FoodInstrumentParticipationIDs, ParticipationIDs, FoodInstrumentDetailIDs)
    End Function

    ''' <summary>
    ''' This is a Sub, so success returns nothing. A failure reaches the caller only as an exception
    ''' from the service call.
    ''' </summary>
    Public Sub UpdateFoodInstrumentPrintDate(FoodInstrumentListIDs As System.Collections.Generic.List(Of Integer)) Implements Model.IFoodDataService.UpdateFoodInstrumentPrintDate
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        m_Svc.UpdateFoodInstrumentPrintDate(FoodInstrumentListIDs)
    End Sub

    ''' <summary>
    ''' Status and MarkAsPaid apply to every ID in FoodInstrumentListIDs in one call. Like the
    ''' print-date update, no result comes back.
    ''' </summary>
    Public Sub UpdateFoodInstrumentSignature(FoodInstrumentListIDs As System.Collections.Generic.List(Of Integer), SignatureID As Integer, Status As Integer, MarkAsPaid As Boolean) Implements Model.IFoodDataService.UpdateFoodInstrumentSignature
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        m_Svc.UpdateFoodInstrumentSignature(FoodInstrumentListIDs, SignatureID, Status, MarkAsPaid)
    End Sub

    ''' <summary>
    ''' Returns the service's List(Of Integer) unchanged; it is not checked here against the count
    ''' of Participations sent.
    ''' </summary>
    Public Function InsertParticipations(Participations As System.Collections.Generic.List(Of Participation)) As System.Collections.Generic.List(Of Integer) Implements Model.IFoodDataService.InsertParticipations
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.InsertParticipations(Participations)
    End Function

    ''' <summary>
    ''' A single lookup object by ID, returned unchanged.
    ''' </summary>
    Public Function GetFarmersMarketAgeCategory(FarmersMarketAgeCategoryID As Integer) As Model.Lookup.FarmersMarketAgeCategory Implements Model.IFoodDataService.GetFarmersMarketAgeCategory
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFarmersMarketAgeCategory(FarmersMarketAgeCategoryID)
    End Function

    ''' <summary>
    ''' Takes the same form as the farmers market age-category lookup, but returns the food age
    ''' category type.
    ''' </summary>
    Public Function GetFoodAgeCategory(FoodAgeCategoryID As Integer) As Model.Lookup.FoodAgeCategory Implements Model.IFoodDataService.GetFoodAgeCategory
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFoodAgeCategory(FoodAgeCategoryID)
    End Function

    ''' <summary>
    ''' Takes no arguments. Which year counts as current is decided by the service, not by a date
    ''' computed in this class.
    ''' </summary>
    Public Function GetFarmersMarketStateEligibilityforCurrentYear() As Model.FarmersMarketStateEligibility Implements Model.IFoodDataService.GetFarmersMarketStateEligibilityforCurrentYear
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFarmersMarketStateEligibilityforCurrentYear()
    End Function

    ''' <summary>
    ''' The explicit form of the current-year lookup: FiscalYearID and StateAgencyID are chosen by
    ''' the caller.
    ''' </summary>
    Public Function GetFarmersMarketStateEligibility(FiscalYearID As Integer, StateAgencyID As Integer) As Model.FarmersMarketStateEligibility Implements Model.IFoodDataService.GetFarmersMarketStateEligibility
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFarmersMarketStateEligibility(FiscalYearID, StateAgencyID)
    End Function

    ''' <summary>
    ''' ToList adapts the service result to IList. A Nothing result throws ArgumentNullException
    ''' rather than reaching the caller.
    ''' </summary>
    Public Function GetFoodPurchaseSizes(FoodSubcategoryID As Integer) As System.Collections.Generic.IList(Of FoodPurchaseSize) Implements Model.IFoodDataService.GetFoodPurchaseSizes
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFoodPurchaseSizes(FoodSubcategoryID).ToList
    End Function

    ''' <summary>
    ''' Same IList conversion as the purchase-size lookup; the current-year filter is applied by the
    ''' service.
    ''' </summary>
    Public Function GetAllFarmersMarketCategoryEligibilitiesForCurrentYear(ClinicID As Integer) As System.Collections.Generic.IList(Of Model.FarmersMarketCategoryEligibility) Implements Model.IFoodDataService.GetAllFarmersMarketCategoryEligibilitiesForCurrentYear
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetAllFarmersMarketCategoryEligibilitiesForCurrentYear(ClinicID).ToList
    End Function

    ''' <summary>
    ''' The history is copied into a new List with ToList, so the caller owns a list separate from
    ''' the service client's result.
    ''' </summary>
    Public Function GetFoodPrescriptionHistoryByIndividualID(IndividualID As Integer) As System.Collections.Generic.IList(Of Model.FoodPrescription) Implements Model.IFoodDataService.GetFoodPrescriptionHistoryByIndividualID
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFoodPrescriptionHistoryByIndividualID(IndividualID).ToList
    End Function

    ''' <summary>
    ''' Each Tuple(Of Integer, Integer, Decimal) is forwarded as-is; this class does not read its
    ''' parts.
    ''' </summary>
    Public Function UpdateFoodInitialQuantities(FoodList As System.Collections.Generic.IList(Of System.Tuple(Of Integer, Integer, Decimal))) As Boolean Implements Model.IFoodDataService.UpdateFoodInitialQuantities
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        ' The fault check runs before ToList is evaluated. So if FoodList is Nothing,
        ' CreateServiceClient may still run, and then ToList throws ArgumentNullException before
        ' any service call is made.
        Return m_Svc.UpdateFoodInitialQuantities(FoodList.ToList)
    End Function

    ''' <summary>
    ''' Returns the service's Boolean, with no check here that FoodPrescriptionID exists.
    ''' </summary>
    Public Function DeleteFoodPrescriptionDetails(FoodPrescriptionID As Integer) As Boolean Implements Model.IFoodDataService.DeleteFoodPrescriptionDetails
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.DeleteFoodPrescriptionDetails(FoodPrescriptionID)
    End Function

    ''' <summary>
    ''' Returns the List(Of Integer) from the service unchanged.
    ''' </summary>
    Public Function AddorUpdateFoodList(foodList As System.Collections.Generic.List(Of Model.Food)) As System.Collections.Generic.List(Of Integer) Implements Model.IFoodDataService.AddorUpdateFoodList
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.AddorUpdateFoodList(foodList)
    End Function

    ''' <summary>
    ''' Keyed by FarmersMarketID and returns a single FarmersMarketFoodInstrumentVoid.
    ''' </summary>
    Public Function GetFarmersMarketFoodInstrumentVoid(FarmersMarketID As Integer) As FarmersMarketFoodInstrumentVoid Implements Model.IFoodDataService.GetFarmersMarketFoodInstrumentVoid
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFarmersMarketFoodInstrumentVoid(FarmersMarketID)
    End Function

    ''' <summary>
    ''' The food instrument counterpart of GetFarmersMarketFoodInstrumentVoid, keyed by
    ''' FoodInstrumentID.
    ''' </summary>
    Public Function GetFoodInstrumentVoid(FoodInstrumentID As Integer) As FoodInstrumentVoid Implements Model.IFoodDataService.GetFoodInstrumentVoid
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFoodInstrumentVoid(FoodInstrumentID)
    End Function

    ''' <summary>
    ''' What counts as active is decided by the service. Unlike the IList members, this returns the
    ''' service's List directly with no copy.
    ''' </summary>
    Public Function GetActiveFoodInstrumentsByIndividualID(IndividualID As Integer) As System.Collections.Generic.List(Of Model.FoodInstrument) Implements Model.IFoodDataService.GetActiveFoodInstrumentsByIndividualID
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetActiveFoodInstrumentsByIndividualID(IndividualID)
    End Function

    ''' <summary>
    ''' Returns a single Model.Product for the subcategory, as sent back by the service.
    ''' </summary>
    Public Function GetProductByFoodSubCategoryID(FoodSubCategoryID As Integer) As Model.Product Implements Model.IFoodDataService.GetProductByFoodSubCategoryID
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetProductByFoodSubCategoryID(FoodSubCategoryID)
    End Function

    ''' <summary>
    ''' Both IDs are Integers and are forwarded as given; fiCreationStatusId is not checked against
    ''' any lookup here.
    ''' </summary>
    Public Function GetFoodInstrumentsbyFamilyIDandFICreationStatus(familyId As Integer, fiCreationStatusId As Integer) As System.Collections.Generic.List(Of Model.FoodInstrument) Implements Model.IFoodDataService.GetFoodInstrumentsbyFamilyIDandFICreationStatus
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFoodInstrumentsbyFamilyIDandFICreationStatus(familyId, fiCreationStatusId)
    End Function

    ''' <summary>
    ''' Takes an IList and returns a single Integer, not a list of IDs.
    ''' </summary>
    Public Function AddOrUpdateMedicalDocumentationDetails(MedicalDocumentationDetailList As System.Collections.Generic.IList(Of Model.MedicalDocumentationDetail)) As Integer Implements Model.IFoodDataService.AddOrUpdateMedicalDocumentationDetails

        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        ' The caller's IList is copied into a new List with ToList before sending. Items the
        ' caller adds to its list after this call do not affect what was sent, and a Nothing list
        ' throws ArgumentNullException.
        Return m_Svc.AddOrUpdateMedicalDocumentationDetails(MedicalDocumentationDetailList.ToList)
    End Function

    ''' <summary>
    ''' Returns the Integer from the service unchanged.
    ''' </summary>
    Public Function AddOrUpdateFormulaorder(FormulaOrder As Model.FormulaOrder) As Integer Implements Model.IFoodDataService.AddOrUpdateFormulaorder
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.AddOrUpdateFormulaorder(FormulaOrder)
    End Function

    ''' <summary>
    ''' The three IDs are forwarded together, and the Decimal total is computed by the service, not
    ''' summed here.
    ''' </summary>
    Public Function GetFarmersMarketFundsUsed(ClinicID As Integer, LocalAgencyID As Integer, StateAgencyID As Integer) As Decimal Implements Model.IFoodDataService.GetFarmersMarketFundsUsed
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFarmersMarketFundsUsed(ClinicID, LocalAgencyID, StateAgencyID)
    End Function
    ''' <summary>
    ''' Accepts an IList but must send a List, hence the ToList copy on the next line.
    ''' </summary>
    Public Function DeleteFoodPrescriptions(FoodPrescriptionIDs As System.Collections.Generic.IList(Of Integer)) As Boolean Implements Model.IFoodDataService.DeleteFoodPrescriptions
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        ' As with the other IList parameters, the fault check runs first, then ToList; a Nothing
        ' argument throws ArgumentNullException before the service is called.
        Return m_Svc.DeleteFoodPrescriptions(FoodPrescriptionIDs.ToList)
    End Function

    ''' <summary>
    ''' Returns a Model.RebateContract from the service, so callers wanting the saved state should
    ''' read the return value.
    ''' </summary>
    Public Function SaveOrUpdateRebateContract(RebateContract As Model.RebateContract) As Model.RebateContract Implements Model.IFoodDataService.SaveOrUpdateRebateContract
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.SaveOrUpdateRebateContract(RebateContract)
    End Function

    ''' <summary>
    ''' The three nullable filters reach the service as Nothing when unset, and the Boolean is
    ''' forwarded unchanged.
    ''' </summary>
    Public Function GetAllRebateContracts(ManufacturerID As Integer?, StartDate As Date?, EndDate As Date?, TrueForForecastingModelFalseForNormal As Boolean) As System.Collections.Generic.List(Of Model.RebateContract) Implements Model.IFoodDataService.GetAllRebateContracts
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetAllRebateContracts(ManufacturerID, StartDate, EndDate, TrueForForecastingModelFalseForNormal)
    End Function

    ''' <summary>
    ''' The current-month window is applied by the service; no date is computed or passed from here.
    ''' </summary>
    Public Function GetFoodInstrumentParticipationforCurrentMonthbyFoodInstrumentId(foodinstrumentId As Integer) As System.Collections.Generic.List(Of Model.Participation) Implements Model.IFoodDataService.GetFoodInstrumentParticipationforCurrentMonthbyFoodInstrumentId
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFoodInstrumentParticipationforCurrentMonthbyFoodInstrumentId(foodinstrumentId)
    End Function

    ''' <summary>
    ''' The same current-month lookup as the one above, keyed by familyId instead of by instrument.
    ''' </summary>
    Public Function GetFoodInstrumentParticipationforCurrentMonthbyFamilyId(familyId As Integer) As System.Collections.Generic.List(Of Model.Participation) Implements Model.IFoodDataService.GetFoodInstrumentParticipationforCurrentMonthbyFamilyId
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFoodInstrumentParticipationforCurrentMonthbyFamilyId(familyId)
    End Function

    ''' <summary>
    ''' Returns the service's list of Integer IDs unchanged, like InsertParticipations.
    ''' </summary>
    Public Function InsertFoodInstrumentParticipations(FoodInstrumentParticipationList As System.Collections.Generic.List(Of Model.FoodInstrumentParticipation)) As System.Collections.Generic.List(Of Integer) Implements Model.IFoodDataService.InsertFoodInstrumentParticipations
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.InsertFoodInstrumentParticipations(FoodInstrumentParticipationList)
    End Function

    ''' <summary>
    ''' Returns a single Model.NTERule for one upcID. GetNteRulesByUpcIDs below fetches many at
    ''' once, keyed by ID.
    ''' </summary>
    Public Function GetNteRuleByUpcID(upcID As Integer) As Model.NTERule Implements Model.IFoodDataService.GetNteRuleByUpcID
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetNteRuleByUpcID(upcID)
    End Function

    ''' <summary>
    ''' Takes no arguments and returns one rule object.
    ''' </summary>
    Public Function GetNteUpcDefaultRule() As Model.NTEFoodCatSubcatUPCRule Implements Model.IFoodDataService.GetNteUpcDefaultRule
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        ' The call has no parentheses; VB still invokes the parameterless service method and
        ' returns its result.
        Return m_Svc.GetNteUpcDefaultRule
    End Function

    Public Function GetNteUpcCategoryRules() As System.Collections.Generic.List(Of Model.NTEFoodCatSubcatUPCRule) Implements Model.IFoodDataService.GetNteUpcCategoryRules
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        ' Same parenthesis-free call as GetNteUpcDefaultRule, but returns a list.
        Return m_Svc.GetNteUpcCategoryRules
    End Function

    ''' <summary>
    ''' Narrows to one categoryID. The list comes back as the service built it, with no filtering
    ''' here.
    ''' </summary>
    Public Function GetNteUpcSubcategoryRules(categoryID As Integer) As System.Collections.Generic.List(Of Model.NTEFoodCatSubcatUPCRule) Implements Model.IFoodDataService.GetNteUpcSubcategoryRules
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetNteUpcSubcategoryRules(categoryID)
    End Function

    ''' <summary>
    ''' Despite the singular name, upcID is a List(Of Integer), so one call covers several UPC IDs.
    ''' </summary>
    Public Function GetNteUpcRulesByUpcID(upcID As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Model.NTEFoodCatSubcatUPCRule) Implements Model.IFoodDataService.GetNteUpcRulesByUpcID
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetNteUpcRulesByUpcID(upcID)
    End Function

    ''' <summary>
    ''' The single-rule save returns one Integer; the plural form below returns a list.
    ''' </summary>
    Public Function AddOrUpdateNteUpcRule(rule As Model.NTEFoodCatSubcatUPCRule) As Integer Implements Model.IFoodDataService.AddOrUpdateNteUpcRule
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.AddOrUpdateNteUpcRule(rule)
    End Function

    ''' <summary>
    ''' Sends every rule in one call and returns the service's List(Of Integer).
    ''' </summary>
    Public Function AddOrUpdateNteUpcRules(rules As System.Collections.Generic.List(Of Model.NTEFoodCatSubcatUPCRule)) As System.Collections.Generic.List(Of Integer) Implements Model.IFoodDataService.AddOrUpdateNteUpcRules
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.AddOrUpdateNteUpcRules(rules)
    End Function

    ''' <summary>
    ''' A Sub with no result, so a failed delete shows up only as an exception.
    ''' </summary>
    Public Sub DeleteNteUpcRule(rule As Model.NTEFoodCatSubcatUPCRule) Implements Model.IFoodDataService.DeleteNteUpcRule
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        m_Svc.DeleteNteUpcRule(rule)
    End Sub

    ''' <summary>
    ''' The batch form of DeleteNteUpcRule, done in one service call.
    ''' </summary>
    Public Sub DeleteNteUpcRules(rules As System.Collections.Generic.List(Of Model.NTEFoodCatSubcatUPCRule)) Implements Model.IFoodDataService.DeleteNteUpcRules
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        m_Svc.DeleteNteUpcRules(rules)
    End Sub

    ''' <summary>
    ''' Sends all tiers in one call and returns nothing.
    ''' </summary>
    Public Sub AddOrUpdatePricingTiers(tiers As System.Collections.Generic.List(Of Model.FoodSubcategoryPricingTier)) Implements Model.IFoodDataService.AddOrUpdatePricingTiers
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        m_Svc.AddOrUpdatePricingTiers(tiers)
    End Sub

    ''' <summary>
    ''' SpanInDays and CalculatedDate go to the service unchanged; no date window is worked out
    ''' here. Each Tuple(Of Integer, Decimal, Boolean) is passed through as built by the service.
    ''' </summary>
    Public Function GetNteUpcSurveyPriceList(upcID As Integer, peerGroupID As Integer, includeExcludedPrices As Boolean, SpanInDays As Integer, CalculatedDate As Date) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Decimal, Boolean)) Implements Model.IFoodDataService.GetNteUpcSurveyPriceList
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetNteUpcSurveyPriceList(upcID, peerGroupID, includeExcludedPrices, SpanInDays, CalculatedDate)
    End Function

    ''' <summary>
    ''' Same arguments and Tuple shape as the survey price list, but calls the redemption price
    ''' method.
    ''' </summary>
    Public Function GetNteUpcRedemptionPriceList(upcID As Integer, peerGroupID As Integer, includeExcludedPrices As Boolean, SpanInDays As Integer, CalculatedDate As Date) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Decimal, Boolean)) Implements Model.IFoodDataService.GetNteUpcRedemptionPriceList
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetNteUpcRedemptionPriceList(upcID, peerGroupID, includeExcludedPrices, SpanInDays, CalculatedDate)
    End Function

    ''' <summary>
    ''' The Dictionary(Of Integer, Boolean) is forwarded whole, with no check of its keys here.
    ''' </summary>
    Public Sub SetNteUpcSurveyPriceExclusions(excludedStatus As System.Collections.Generic.Dictionary(Of Integer, Boolean)) Implements Model.IFoodDataService.SetNteUpcSurveyPriceExclusions
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        m_Svc.SetNteUpcSurveyPriceExclusions(excludedStatus)
    End Sub

    ''' <summary>
    ''' Mirrors SetNteUpcSurveyPriceExclusions but calls the redemption exclusions method.
    ''' </summary>
    Public Sub SetNteUpcRedemptionPriceExclusions(excludedStatus As System.Collections.Generic.Dictionary(Of Integer, Boolean)) Implements Model.IFoodDataService.SetNteUpcRedemptionPriceExclusions
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        m_Svc.SetNteUpcRedemptionPriceExclusions(excludedStatus)
    End Sub

    ''' <summary>
    ''' MinDate and MaxDate are forwarded as given; how the bounds are applied depends on the
    ''' service.
    ''' </summary>
    Public Function GetRedemptionAmountByVendorAndDate(VendorID As Integer, MinDate As Date, MaxDate As Date) As Decimal Implements Model.IFoodDataService.GetRedemptionAmountByVendorAndDate
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetRedemptionAmountByVendorAndDate(VendorID, MinDate, MaxDate)
    End Function

    ''' <summary>
    ''' Returns the service's list for one FoodInstrumentTypeID unchanged.
    ''' </summary>
    Public Function GetFoodinstrumentTypeDetails(FoodInstrumentTypeID As Integer) As System.Collections.Generic.List(Of Model.FoodInstrumentTypeDetail) Implements Model.IFoodDataService.GetFoodinstrumentTypeDetails
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFoodinstrumentTypeDetails(FoodInstrumentTypeID)
    End Function

    ''' <summary>
    ''' Takes a list of UPC IDs plus one peerGroupID, so every ID in the list is looked up for that
    ''' same peer group.
    ''' </summary>
    Public Function GetNteUpcForApprovalByUpcIDs(upcIDs As System.Collections.Generic.List(Of Integer), peerGroupID As Integer) As System.Collections.Generic.List(Of Model.NTEUPC) Implements Model.IFoodDataService.GetNteUpcForApprovalByUpcIDs
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetNteUpcForApprovalByUpcIDs(upcIDs, peerGroupID)
    End Function

    ''' <summary>
    ''' Returns a Dictionary keyed by Integer. Whether it has an entry for every requested ID is up
    ''' to the service.
    ''' </summary>
    Public Function GetNteRulesByUpcIDs(upcIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, Model.NTEFoodCatSubcatUPCRule) Implements Model.IFoodDataService.GetNteRulesByUpcIDs
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetNteRulesByUpcIDs(upcIDs)
    End Function

    ''' <summary>
    ''' Takes a Dictionary(Of Integer, Boolean) and one effectiveDate that applies to every entry in
    ''' the call.
    ''' </summary>
    Public Sub ApproveUpcNtes(upcIDs As System.Collections.Generic.Dictionary(Of Integer, Boolean), effectiveDate As Date) Implements Model.IFoodDataService.ApproveUpcNtes
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        m_Svc.ApproveUpcNtes(upcIDs, effectiveDate)
    End Sub

    ''' <summary>
    ''' Like ApproveUpcNtes but also forwards peerGroupID.
    ''' </summary>
    Public Sub ApproveUpcNtesExcept(upcIDs As System.Collections.Generic.Dictionary(Of Integer, Boolean), effectiveDate As Date, peerGroupID As Integer) Implements Model.IFoodDataService.ApproveUpcNtesExcept
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        m_Svc.ApproveUpcNtesExcept(upcIDs, effectiveDate, peerGroupID)
    End Sub

    ''' <summary>
    ''' Has the same arguments as ApproveUpcNtesExcept but calls the deny method.
    ''' </summary>
    Public Sub DenyUpcNtesExcept(upcIDs As System.Collections.Generic.Dictionary(Of Integer, Boolean), effectiveDate As Date, peerGroupID As Integer) Implements Model.IFoodDataService.DenyUpcNtesExcept
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        m_Svc.DenyUpcNtesExcept(upcIDs, effectiveDate, peerGroupID)
    End Sub

    ''' <summary>
    ''' Returns the service's Integer unchanged.
    ''' </summary>
    Public Function UpdateNTEUPC(NteUpc As Model.NTEUPC) As Integer Implements Model.IFoodDataService.UpdateNTEUPC
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.UpdateNTEUPC(NteUpc)
    End Function

    ''' <summary>
    ''' Returns an Integer like UpdateNTEUPC, but for an NTEFoodInstrumentType.
    ''' </summary>
    Public Function UpdateNTEFoodInstrumentType(NTEFoodInstrumentType As Model.NTEFoodInstrumentType) As Integer Implements Model.IFoodDataService.UpdateNTEFoodInstrumentType
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.UpdateNTEFoodInstrumentType(NTEFoodInstrumentType)
    End Function

    ''' <summary>
    ''' The parameters written with ? after the name are Nullable, the same as Integer? or Date?
    ''' written on the type, and reach the service as Nothing when unset. ItemType and Percentage
    ''' are plain values and are always sent.
    ''' </summary>
    Public Function UpdateNTEByPercentage(ItemType As Integer, PeerGroupID? As Integer, Percentage As Decimal, EffectiveDate? As Date, FoodCategoryID? As Integer, FoodSubcategoryID? As Integer) As Boolean Implements Model.IFoodDataService.UpdateNTEByPercentage
        If m_Svc.InnerChannel.State.Equals(ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.UpdateNTEByPercentage(ItemType, PeerGroupID, Percentage, EffectiveDate, FoodCategoryID, FoodSubcategoryID)
    End Function

    ''' <summary>
    ''' StartDate and EndDate are forwarded unchanged. The Boolean result comes from the service,
    ''' and this class computes nothing.
    ''' </summary>
    Public Function CalculateNte(StartDate As Date, EndDate As Date) As Boolean Implements Model.IFoodDataService.CalculateNte
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.CalculateNte(StartDate, EndDate)
    End Function

    ''' <summary>
    ''' recalculateAll is passed through as-is.
    ''' </summary>
    Public Function CalculateUpcNteAmounts(recalculateAll As Boolean) As Boolean Implements Model.IFoodDataService.CalculateUpcNteAmounts
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.CalculateUpcNteAmounts(recalculateAll)
    End Function

    ''' <summary>
    ''' The Decimal amount for the type, peer group and date comes from the service unchanged.
    ''' </summary>
    Public Function GetFoodInstrumentTypeNteAmount(foodInstrumentTypeID As Integer, peerGroupID As Integer, effectiveDate As Date) As Decimal Implements Model.IFoodDataService.GetFoodInstrumentTypeNteAmount
        If m_Svc.InnerChannel.State.Equals(System.ServiceModel.CommunicationState.Faulted) Then Call CreateServiceClient()
        Return m_Svc.GetFoodInstrumentTypeNteAmount(foodInstrumentTypeID, peerGroupID, effectiveDate)
    End Function

End Class
End Namespace
