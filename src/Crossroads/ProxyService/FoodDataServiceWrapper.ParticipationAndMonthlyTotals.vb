' Implements the food-data contract as a client-side pass-through to the remote service held in
' m_Svc. Every method first checks whether the WCF channel behind m_Svc has faulted and, if it
' has, calls CreateServiceClient. It then calls the m_Svc operation of the same name with its own
' arguments in the same order and returns that result. No method keeps state of its own; the only
' shared state is the m_Svc field, which each method reads once for the check and again for the
' call. A few methods change list types on the way in or out, and one passes two lists by
' reference. Exceptions from the service call are not caught here, so they reach the caller.
Option Strict On
Option Explicit On


Namespace Crossroads.ProxyService
    Partial Public Class FoodDataServiceWrapper
        Inherits Crossroads.Model.DataServiceBase
        Implements Crossroads.Model.IFoodDataService

        ''' <summary>
        ''' Each member in this class follows the same two steps: recover the client if its channel
        ''' is faulted, then forward. This one passes StartDate and EndDate through in that order
        ''' and returns the service's Boolean as is, so any range checking is left to the service.
        ''' </summary>
        Public Function CalculatePricingTierNteValues(ByVal StartDate As Date, ByVal EndDate As Date) As Boolean Implements Crossroads.Model.IFoodDataService.CalculatePricingTierNteValues
            ' A WCF channel in the Faulted state cannot carry more calls, and calling through it
            ' throws. The state is therefore checked before the call. Only Faulted triggers
            ' CreateServiceClient; a client in any other state, Closed included, goes straight to
            ' the forwarded call.
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            ' Me.m_Svc is read again here rather than kept in a local from the check above. If
            ' CreateServiceClient assigned a new client to the field, this call uses that new
            ' client. The check runs only before the call, so a fault raised during this call
            ' propagates to the caller, and the recovery happens on the next call through any
            ' method of this class.
            Return Me.m_Svc.CalculatePricingTierNteValues(StartDate, EndDate)
        End Function
        ''' <summary>
        ''' Forwards upcID, peerGroupID and effectiveDate in that order and returns the service's
        ''' Decimal unchanged. No rounding or defaulting is applied, so a zero or negative amount
        ''' reaches the caller exactly as the service produced it.
        ''' </summary>
        Public Function GetUpcNteAmount(ByVal upcID As Integer, ByVal peerGroupID As Integer, ByVal effectiveDate As Date) As Decimal Implements Crossroads.Model.IFoodDataService.GetUpcNteAmount
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetUpcNteAmount(upcID, peerGroupID, effectiveDate)
        End Function
        ''' <summary>
        ''' Returns the dictionary object the proxy call produced, with no copy made here. Callers
        ''' that change it change only their own result, not any state of this wrapper.
        ''' </summary>
        Public Function GetAverageFoodInstrumentPrices(ByVal effectiveDate As Date) As Generic.Dictionary(Of Integer, Decimal) Implements Crossroads.Model.IFoodDataService.GetAverageFoodInstrumentPrices
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetAverageFoodInstrumentPrices(effectiveDate)
        End Function
        ''' <summary>
        ''' Identifies the month by a single participationMonthID. Other members in this class take
        ''' separate month and year integers instead, so callers must supply the matching form for
        ''' each operation.
        ''' </summary>
        Public Function CalculateParticipationCount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Integer Implements Crossroads.Model.IFoodDataService.CalculateParticipationCount
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.CalculateParticipationCount(stateAgencyID, participationMonthID)
        End Function
        ''' <summary>
        ''' Month and year travel as two plain integers with no range check here. A value such as
        ''' month 13 is forwarded as is, and any rejection comes back from the service as an
        ''' exception.
        ''' </summary>
        Public Function CalculateFullyBreastfedInfantsDuringMonthEndClose(ByVal stateAgencyID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer Implements Crossroads.Model.IFoodDataService.CalculateFullyBreastfedInfantsDuringMonthEndClose
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.CalculateFullyBreastfedInfantsDuringMonthEndClose(stateAgencyID, month, year)
        End Function
        ''' <summary>
        ''' Has the same argument shape as the member above (stateAgencyID, month, year) but
        ''' forwards to a separate service operation. The Integer result is returned unaltered.
        ''' </summary>
        Public Function CalculateSixthMonthPostPartumBreastfeedingWomanDuringMonthEndClose(ByVal stateAgencyID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer Implements Crossroads.Model.IFoodDataService.CalculateSixthMonthPostPartumBreastfeedingWomanDuringMonthEndClose
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.CalculateSixthMonthPostPartumBreastfeedingWomanDuringMonthEndClose(stateAgencyID, month, year)
        End Function
        ''' <summary>
        ''' Returns one Integer for the whole fromDate to toDate span. The member below takes the
        ''' identical arguments but returns a dictionary keyed by Date, so the two differ only in
        ''' the shape of the result they pass back.
        ''' </summary>
        Public Function GetParticipationCountByStateAgency(ByVal stateAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements Crossroads.Model.IFoodDataService.GetParticipationCountByStateAgency
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetParticipationCountByStateAgency(stateAgencyID, fromDate, toDate)
        End Function
        ''' <summary>
        ''' The Date-keyed dictionary comes straight from the proxy call, with no reordering or
        ''' copying. Its key order is whatever the returned object provides.
        ''' </summary>
        Public Function GetMonthlyParticipationCountByStateAgency(ByVal stateAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Generic.Dictionary(Of Date, Integer) Implements Crossroads.Model.IFoodDataService.GetMonthlyParticipationCountByStateAgency
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetMonthlyParticipationCountByStateAgency(stateAgencyID, fromDate, toDate)
        End Function
        ''' <summary>
        ''' Takes month and year as separate integers, in that order after stateAgencyID. For the
        ''' third month of a year Y, the call is (stateAgencyID, 3, Y).
        ''' </summary>
        Public Function GetParticipationCountByStateAgencyAndMonth(ByVal stateAgencyID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer Implements Crossroads.Model.IFoodDataService.GetParticipationCountByStateAgencyAndMonth
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetParticipationCountByStateAgencyAndMonth(stateAgencyID, month, year)
        End Function
        ''' <summary>
        ''' The foodClassificationIDs list is handed to the proxy as the same reference the caller
        ''' passed in. An empty list or Nothing is not filtered here and reaches the service
        ''' unchanged.
        ''' </summary>
        Public Function GetParticipationCountByStateMonthFoodClassifications(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer, ByVal foodClassificationIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements Crossroads.Model.IFoodDataService.GetParticipationCountByStateMonthFoodClassifications
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetParticipationCountByStateMonthFoodClassifications(stateAgencyID, participationMonthID, foodClassificationIDs)
        End Function
        ''' <summary>
        ''' Unlike the member above, this takes a single foodClassificationID rather than a list and
        ''' returns a Decimal. Arguments go out as state agency, participation month,
        ''' classification.
        ''' </summary>
        Public Function GetAverageFoodCostByStateMonthFoodClassification(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer, ByVal foodClassificationID As Integer) As Decimal Implements Crossroads.Model.IFoodDataService.GetAverageFoodCostByStateMonthFoodClassification
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetAverageFoodCostByStateMonthFoodClassification(stateAgencyID, participationMonthID, foodClassificationID)
        End Function
        ''' <summary>
        ''' Keyed by localAgencyID rather than a state agency, with month and year as separate
        ''' integers in that order.
        ''' </summary>
        Public Function GetParticipationCountByLocalAgencyAndMonth(ByVal localAgencyID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer Implements Crossroads.Model.IFoodDataService.GetParticipationCountByLocalAgencyAndMonth
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetParticipationCountByLocalAgencyAndMonth(localAgencyID, month, year)
        End Function
        ''' <summary>
        ''' Shares its exact signature with GetParticipationCountByClinicAndMonth below, but
        ''' forwards to a different service operation. The two are not related in this wrapper, so a
        ''' caller picks one by which remote operation it needs.
        ''' </summary>
        Public Function CalculateParticipationCountByClinicAndMonth(ByVal clinicID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer Implements Crossroads.Model.IFoodDataService.CalculateParticipationCountByClinicAndMonth
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.CalculateParticipationCountByClinicAndMonth(clinicID, month, year)
        End Function
        ''' <summary>
        ''' Same clinicID, month, year signature as the Calculate member above, forwarded to its own
        ''' service operation of the same name.
        ''' </summary>
        Public Function GetParticipationCountByClinicAndMonth(ByVal clinicID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer Implements Crossroads.Model.IFoodDataService.GetParticipationCountByClinicAndMonth
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetParticipationCountByClinicAndMonth(clinicID, month, year)
        End Function
        ''' <summary>
        ''' Takes no agency ID, only the date span. It returns the proxy's Integer-to-Integer
        ''' dictionary unchanged.
        ''' </summary>
        Public Function GetLocalAgenciesAverageParticipationCount(ByVal FromDate As Date, ByVal ToDate As Date) As Generic.Dictionary(Of Integer, Integer) Implements Crossroads.Model.IFoodDataService.GetLocalAgenciesAverageParticipationCount
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetLocalAgenciesAverageParticipationCount(FromDate, ToDate)
        End Function
        ''' <summary>
        ''' The single-agency counterpart of the member above. It forwards LocalAgencyID, FromDate
        ''' and ToDate and returns one Integer.
        ''' </summary>
        Public Function GetLocalAgencyAverageParticipationCount(ByVal LocalAgencyID As Integer, ByVal FromDate As Date, ByVal ToDate As Date) As Integer Implements Crossroads.Model.IFoodDataService.GetLocalAgencyAverageParticipationCount
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetLocalAgencyAverageParticipationCount(LocalAgencyID, FromDate, ToDate)
        End Function
        ''' <summary>
        ''' Has the same arguments as GetLocalAgencyAverageParticipationCount but calls the
        ''' ClosedMonths operation instead. The blank line before End Function does not change
        ''' behaviour.
        ''' </summary>
        Public Function GetLocalAgencyAverageParticipationCountClosedMonths(ByVal LocalAgencyID As Integer, ByVal FromDate As Date, ByVal ToDate As Date) As Integer Implements Crossroads.Model.IFoodDataService.GetLocalAgencyAverageParticipationCountClosedMonths
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetLocalAgencyAverageParticipationCountClosedMonths(LocalAgencyID, FromDate, ToDate)

        End Function
        ''' <summary>
        ''' Argument order differs from its siblings: the WicCategory enum value sits between
        ''' localAgencyID and the dates. It is passed through as the typed enum with no conversion
        ''' here.
        ''' </summary>
        Public Function GetLocalAgencyAverageParticipationCountClosedMonthsByCategory(ByVal localAgencyID As Integer, ByVal wicCategory As Model.WicCategory, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements Crossroads.Model.IFoodDataService.GetLocalAgencyAverageParticipationCountClosedMonthsByCategory
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetLocalAgencyAverageParticipationCountClosedMonthsByCategory(localAgencyID, wicCategory, fromDate, toDate)
        End Function
        ''' <summary>
        ''' Forwards localAgencyID, fromDate and toDate and returns the service's Integer.
        ''' </summary>
        Public Function GetLocalAgencyMaxParticipation(ByVal localAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements Crossroads.Model.IFoodDataService.GetLocalAgencyMaxParticipation
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetLocalAgencyMaxParticipation(localAgencyID, fromDate, toDate)
        End Function
        ''' <summary>
        ''' Same arguments as GetLocalAgencyMaxParticipation, routed to the ClosedMonths operation.
        ''' </summary>
        Public Function GetLocalAgencyMaxParticipationClosedMonths(ByVal localAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements Crossroads.Model.IFoodDataService.GetLocalAgencyMaxParticipationClosedMonths
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetLocalAgencyMaxParticipationClosedMonths(localAgencyID, fromDate, toDate)
        End Function
        ''' <summary>
        ''' Its first parameter is localAgencyID, and that value is what reaches the service in
        ''' first position. The word StateAgency in the method name does not change the argument
        ''' passed.
        ''' </summary>
        Public Function GetStateAgencyMaxParticipationCountByLocalAgencyClosedMonths(ByVal localAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements Crossroads.Model.IFoodDataService.GetStateAgencyMaxParticipationCountByLocalAgencyClosedMonths
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetStateAgencyMaxParticipationCountByLocalAgencyClosedMonths(localAgencyID, fromDate, toDate)
        End Function
        ''' <summary>
        ''' The clinic-level member of the average-participation group. Its arguments are clinicID,
        ''' fromDate, toDate.
        ''' </summary>
        Public Function GetClinicAverageParticipationCount(ByVal clinicID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements Crossroads.Model.IFoodDataService.GetClinicAverageParticipationCount
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetClinicAverageParticipationCount(clinicID, fromDate, toDate)
        End Function
        ''' <summary>
        ''' Same arguments as the clinic average above, forwarded to the ClosedMonths operation.
        ''' </summary>
        Public Function GetClinicAverageParticipationCountClosedMonths(ByVal clinicID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements Crossroads.Model.IFoodDataService.GetClinicAverageParticipationCountClosedMonths
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetClinicAverageParticipationCountClosedMonths(clinicID, fromDate, toDate)
        End Function
        ''' <summary>
        ''' Clinic-level max counterpart. The Integer result is returned as the service gives it.
        ''' </summary>
        Public Function GetClinicMaxParticipationCount(ByVal clinicID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements Crossroads.Model.IFoodDataService.GetClinicMaxParticipationCount
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetClinicMaxParticipationCount(clinicID, fromDate, toDate)
        End Function
        ''' <summary>
        ''' Clinic max restricted to the ClosedMonths operation, with arguments in the same
        ''' clinicID, fromDate, toDate order.
        ''' </summary>
        Public Function GetClinicMaxParticipationCountClosedMonths(ByVal clinicID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer Implements Crossroads.Model.IFoodDataService.GetClinicMaxParticipationCountClosedMonths
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetClinicMaxParticipationCountClosedMonths(clinicID, fromDate, toDate)
        End Function
        ''' <summary>
        ''' ContractId is a String and is forwarded untouched, including Nothing or an empty value.
        ''' The RebateContract object the proxy returns, or Nothing if it returns that, goes
        ''' straight back to the caller.
        ''' </summary>
        Public Function GetCurrentRebateContractFByFormulaSupplierID(ByVal FormulaSupplierID As Integer, ByVal ContractId As String) As Crossroads.Model.RebateContract Implements Crossroads.Model.IFoodDataService.GetCurrentRebateContractFByFormulaSupplierID
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetCurrentRebateContractFByFormulaSupplierID(FormulaSupplierID, ContractId)
        End Function
        ''' <summary>
        ''' Adds AsOfDate after the supplier and contract identifiers. The returned RebateContract
        ''' is whatever the service picked for that date.
        ''' </summary>
        Public Function GetRebateContractThatWasEffective(ByVal FormulaSupplierID As Integer, ByVal ContractId As String, ByVal AsOfDate As Date) As Crossroads.Model.RebateContract Implements Crossroads.Model.IFoodDataService.GetRebateContractThatWasEffective
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetRebateContractThatWasEffective(FormulaSupplierID, ContractId, AsOfDate)
        End Function
        ''' <summary>
        ''' Forwards the rule name string as given, with no trimming or case change applied here.
        ''' </summary>
        Public Function CheckNTERuleName(ByVal NTERuleName As String) As Boolean Implements Crossroads.Model.IFoodDataService.CheckNTERuleName
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.CheckNTERuleName(NTERuleName)
        End Function
        ''' <summary>
        ''' Returns the proxy's List of FoodInstrument for FamilyID directly.
        ''' </summary>
        Public Function GetFoodInstrumentsbyFamilyID(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements Crossroads.Model.IFoodDataService.GetFoodInstrumentsbyFamilyID
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetFoodInstrumentsbyFamilyID(FamilyID)
        End Function
        ''' <summary>
        ''' The interface accepts any IList, but the forwarded call is given
        ''' ParticipationIDs.ToList(). That makes a new List(Of Integer) copy, so the service never
        ''' sees the caller's own list object. ToList throws ArgumentNullException if
        ''' ParticipationIDs is Nothing. That exception comes after the fault check but before any
        ''' service call.
        ''' </summary>
        Public Function DeleteParticipations(ByVal ParticipationIDs As System.Collections.Generic.IList(Of Integer)) As Boolean Implements Crossroads.Model.IFoodDataService.DeleteParticipations
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            ' The ToList call runs after any client recreation above. A null argument therefore
            ' still lets a faulted client be replaced before this line throws.
            Return Me.m_Svc.DeleteParticipations(ParticipationIDs.ToList())
        End Function
        ''' <summary>
        ''' Returns an IList, but the proxy result is passed through ToList first.
        ''' </summary>
        Public Function GetFoodClassifications(ByVal WicCategoryID As Integer, ByVal FormulaGivenAmountID As Integer, ByVal IsMotherOfMultiples As Boolean) As System.Collections.Generic.IList(Of Crossroads.Model.FoodClassification) Implements Crossroads.Model.IFoodDataService.GetFoodClassifications
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            ' The sequence from the service is copied into a new List before return, whatever
            ' collection type the proxy produced. If the proxy returned Nothing, ToList would
            ' throw ArgumentNullException instead of returning Nothing.
            Return Me.m_Svc.GetFoodClassifications(WicCategoryID, FormulaGivenAmountID, IsMotherOfMultiples).ToList()
        End Function
        ''' <summary>
        ''' FamilyID then EffectiveDate, forwarded in that order. The summaries list is returned as
        ''' the proxy gives it.
        ''' </summary>
        Public Function GetFamilyFormulaAmountSummaries(ByVal FamilyID As Integer, ByVal EffectiveDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FamilyFormulaAmountSummary) Implements Crossroads.Model.IFoodDataService.GetFamilyFormulaAmountSummaries
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetFamilyFormulaAmountSummaries(FamilyID, EffectiveDate)
        End Function
        ''' <summary>
        ''' PreviousInvoiceDate comes before InvoiceDate in the call, so swapping them at a call
        ''' site swaps the bounds the service receives.
        ''' </summary>
        Public Function GetFoodInstrumentsByPaidDate(ByVal PreviousInvoiceDate As Date, ByVal InvoiceDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements Crossroads.Model.IFoodDataService.GetFoodInstrumentsByPaidDate
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetFoodInstrumentsByPaidDate(PreviousInvoiceDate, InvoiceDate)
        End Function
        ''' <summary>
        ''' Four integers with month before year at each end: fromMonth, fromYear, toMonth, toYear.
        ''' For months 1 through 3 of a year Y the call is (1, Y, 3, Y). No check is made here that
        ''' the start precedes the end.
        ''' </summary>
        Public Function GetParticipationMonthsInRange(ByVal fromMonth As Integer, ByVal fromYear As Integer, ByVal toMonth As Integer, ByVal toYear As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ParticipationMonth) Implements Crossroads.Model.IFoodDataService.GetParticipationMonthsInRange
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetParticipationMonthsInRange(fromMonth, fromYear, toMonth, toYear)
        End Function
        ''' <summary>
        ''' Takes only a year integer and returns the proxy's List of MonthEndClose.
        ''' </summary>
        Public Function GetMonthlyTotalsbyYear(ByVal year As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose) Implements Crossroads.Model.IFoodDataService.GetMonthlyTotalsbyYear
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetMonthlyTotalsbyYear(year)
        End Function
        ''' <summary>
        ''' Returns a Date-keyed dictionary of MonthEndClose for one stateAgencyID, passed back
        ''' without copying.
        ''' </summary>
        Public Function GetAllMonthlyTotalsByMonth(ByVal stateAgencyID As Integer) As System.Collections.Generic.Dictionary(Of Date, Crossroads.Model.MonthEndClose) Implements Crossroads.Model.IFoodDataService.GetAllMonthlyTotalsByMonth
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetAllMonthlyTotalsByMonth(stateAgencyID)
        End Function
        ''' <summary>
        ''' Looks up by ParticipationMonthID. A Nothing result from the service is returned as
        ''' Nothing.
        ''' </summary>
        Public Function GetParticipationMonthByID(ByVal ParticipationMonthID As Integer) As Crossroads.Model.ParticipationMonth Implements Crossroads.Model.IFoodDataService.GetParticipationMonthByID
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetParticipationMonthByID(ParticipationMonthID)
        End Function
        ''' <summary>
        ''' Takes no arguments, so the period covered is decided entirely by the service.
        ''' </summary>
        Public Function GetRecentOneYearMonthlyTotals() As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose) Implements Crossroads.Model.IFoodDataService.GetRecentOneYearMonthlyTotals
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetRecentOneYearMonthlyTotals()
        End Function
        ''' <summary>
        ''' Argument order is ParticipationMonthID first, then StateAgencyID.
        ''' GetRebateAmountByParticipationMonth below uses the reverse order. For month ID 5 and
        ''' agency 2, this call is (5, 2) while that one is (2, 5).
        ''' </summary>
        Public Function GetTotalFIRedemptionPaidAmount(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Decimal Implements Crossroads.Model.IFoodDataService.GetTotalFIRedemptionPaidAmount
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetTotalFIRedemptionPaidAmount(ParticipationMonthID, StateAgencyID)
        End Function
        ''' <summary>
        ''' Returns the proxy's Date-to-Decimal dictionary for the state agency unchanged.
        ''' </summary>
        Public Function GetMonthlyFIRedemptionPaidAmount(ByVal stateAgencyID As Integer) As Generic.Dictionary(Of Date, Decimal) Implements Crossroads.Model.IFoodDataService.GetMonthlyFIRedemptionPaidAmount
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetMonthlyFIRedemptionPaidAmount(stateAgencyID)
        End Function
        ''' <summary>
        ''' IncludeSent is forwarded as is; which batches it keeps or drops is decided by the
        ''' service.
        ''' </summary>
        Public Function GetAutoBenefitsBatchIssuances(ByVal IncludeSent As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.AutoBenefitsBatchIssuance) Implements Crossroads.Model.IFoodDataService.GetAutoBenefitsBatchIssuances
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetAutoBenefitsBatchIssuances(IncludeSent)
        End Function
        ''' <summary>
        ''' StateAgencyID comes first here, the reverse of GetTotalFIRedemptionPaidAmount above.
        ''' Passing the two integers in the wrong order still compiles, because both are Integer.
        ''' </summary>
        Public Function GetRebateAmountByParticipationMonth(ByVal StateAgencyID As Integer, ByVal ParticipationMonthID As Integer) As Decimal Implements Crossroads.Model.IFoodDataService.GetRebateAmountByParticipationMonth
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetRebateAmountByParticipationMonth(StateAgencyID, ParticipationMonthID)
        End Function
        ''' <summary>
        ''' Declared to return an IList; the proxy's result is copied with ToList.
        ''' </summary>
        Public Function GetRecentOneYearWICCategoryMonthlyTotals(ByVal stateAgencyID As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.MonthlyTotalWICCategory) Implements Crossroads.Model.IFoodDataService.GetRecentOneYearWICCategoryMonthlyTotals
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            ' The copy means the caller gets a fresh List even if the proxy returned an array. A
            ' Nothing result would make ToList throw ArgumentNullException.
            Return Me.m_Svc.GetRecentOneYearWICCategoryMonthlyTotals(stateAgencyID).ToList()
        End Function
        ''' <summary>
        ''' Month ID first, then agency ID, matching the other GetTotalFoodInstruments members below
        ''' and GetTotalFIRedemptionPaidAmount.
        ''' </summary>
        Public Function GetTotalFoodInstrumentsIssuedNotExpired(ByVal participationMonthID As Integer, ByVal stateAgencyID As Integer) As Integer Implements Crossroads.Model.IFoodDataService.GetTotalFoodInstrumentsIssuedNotExpired
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetTotalFoodInstrumentsIssuedNotExpired(participationMonthID, stateAgencyID)
        End Function
        ''' <summary>
        ''' Same two-integer order as the member above: ParticipationMonthID, then StateAgencyID.
        ''' </summary>
        Public Function GetTotalFoodInstrumentsRedeemed(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Integer Implements Crossroads.Model.IFoodDataService.GetTotalFoodInstrumentsRedeemed
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetTotalFoodInstrumentsRedeemed(ParticipationMonthID, StateAgencyID)
        End Function
        ''' <summary>
        ''' Forwards the month ID and agency ID in that order and returns the Integer as given.
        ''' </summary>
        Public Function GetTotalFoodInstrumentsVoided(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Integer Implements Crossroads.Model.IFoodDataService.GetTotalFoodInstrumentsVoided
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetTotalFoodInstrumentsVoided(ParticipationMonthID, StateAgencyID)
        End Function
        ''' <summary>
        ''' The last of the four total counters; it uses the same month-then-agency argument order.
        ''' </summary>
        Public Function GetTotalFoodInstrumentsExpired(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Integer Implements Crossroads.Model.IFoodDataService.GetTotalFoodInstrumentsExpired
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetTotalFoodInstrumentsExpired(ParticipationMonthID, StateAgencyID)
        End Function
        ''' <summary>
        ''' Takes no arguments, so the time span is fixed by the service.
        ''' </summary>
        Public Function GetMonthlyTotalsforthePastThreeYears() As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose) Implements Crossroads.Model.IFoodDataService.GetMonthlyTotalsforthePastThreeYears
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetMonthlyTotalsforthePastThreeYears()
        End Function
        ''' <summary>
        ''' Sends the whole MonthEndClose object. The Integer the service returns is passed back,
        ''' and this wrapper does not write it onto the object.
        ''' </summary>
        Public Function SaveOrUpdateMonthlyTotals(ByVal MonthlyTotal As Crossroads.Model.MonthEndClose) As Integer Implements Crossroads.Model.IFoodDataService.SaveOrUpdateMonthlyTotals
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.SaveOrUpdateMonthlyTotals(MonthlyTotal)
        End Function
        ''' <summary>
        ''' Returns the List(Of Integer) from the service as is; no length match against
        ''' FMParticipations is checked here.
        ''' </summary>
        Public Function InsertFMParticipations(ByVal FMParticipations As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketParticipation)) As System.Collections.Generic.List(Of Integer) Implements Crossroads.Model.IFoodDataService.InsertFMParticipations
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.InsertFMParticipations(FMParticipations)
        End Function
        ''' <summary>
        ''' Returns the service's FarmersMarketIssuanceReturnObject as a single result for the whole
        ''' batch.
        ''' </summary>
        Public Function InsertFMFoodInstrumentAndParticipations(ByVal Participations As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFIAndParticipation)) As Crossroads.Model.FarmersMarketIssuanceReturnObject Implements Crossroads.Model.IFoodDataService.InsertFMFoodInstrumentAndParticipations
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.InsertFMFoodInstrumentAndParticipations(Participations)
        End Function
        ''' <summary>
        ''' FSID and MedicalDocumentationID are forwarded in that order; the Integer result is not
        ''' interpreted here.
        ''' </summary>
        Public Function GetFoodsubcategoryInMedicalDocumentationDetail(ByVal FSID As Integer, ByVal MedicalDocumentationID As Integer) As Integer Implements Crossroads.Model.IFoodDataService.GetFoodsubcategoryInMedicalDocumentationDetail
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetFoodsubcategoryInMedicalDocumentationDetail(FSID, MedicalDocumentationID)
        End Function
        ''' <summary>
        ''' The IDs list is passed by reference to the proxy, unfiltered, and the Individual list
        ''' comes back unchanged.
        ''' </summary>
        Public Function GetAllFoodInstrumentParticipantsForCurrentMonth(ByVal IDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Individual) Implements Crossroads.Model.IFoodDataService.GetAllFoodInstrumentParticipantsForCurrentMonth
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetAllFoodInstrumentParticipantsForCurrentMonth(IDs)
        End Function
        ''' <summary>
        ''' Add-or-update goes through one operation; the Integer it returns is handed back as is.
        ''' </summary>
        Public Function AddOrUpdateFoodSubcategoryProduct(ByVal foodSubcategoryProduct As Crossroads.Model.FoodSubcategoryProduct) As Integer Implements Crossroads.Model.IFoodDataService.AddOrUpdateFoodSubcategoryProduct
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.AddOrUpdateFoodSubcategoryProduct(foodSubcategoryProduct)
        End Function
        ''' <summary>
        ''' Forwards the FIIDs list and returns the detail list for all of them from the single
        ''' service call.
        ''' </summary>
        Public Function GetFoodInstrumentDetailsForMultipleFoodInstruments(ByVal FIIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail) Implements Crossroads.Model.IFoodDataService.GetFoodInstrumentDetailsForMultipleFoodInstruments
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetFoodInstrumentDetailsForMultipleFoodInstruments(FIIDs)
        End Function
        ''' <summary>
        ''' Month and Year come before the ClinicIDs list. The list is forwarded as the caller's
        ''' reference.
        ''' </summary>
        Public Function GetParticipantsByClinicIDList(ByVal Month As Integer, ByVal Year As Integer, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Individual) Implements Crossroads.Model.IFoodDataService.GetParticipantsByClinicIDList
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetParticipantsByClinicIDList(Month, Year, ClinicIDs)
        End Function
        ''' <summary>
        ''' Same argument shape as GetParticipantsByClinicIDList above, but returns Participation
        ''' records.
        ''' </summary>
        Public Function GetFormulaIssuancesByClinicIDList(ByVal Month As Integer, ByVal Year As Integer, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Participation) Implements Crossroads.Model.IFoodDataService.GetFormulaIssuancesByClinicIDList
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetFormulaIssuancesByClinicIDList(Month, Year, ClinicIDs)
        End Function
        ''' <summary>
        ''' The two ID lists are ByRef and are forwarded ByRef. Whatever list the proxy assigns to
        ''' those parameters replaces the caller's variables, so callers read the IDs from those
        ''' arguments after the call, next to the Boolean result.
        ''' </summary>
        Public Function InsertDelayedSignatureParticipations(ByVal Participations As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureParticipation), ByRef FoodInstrumentParticipationIDList As System.Collections.Generic.List(Of Integer), ByRef ParticipationIDList As System.Collections.Generic.List(Of Integer)) As Boolean Implements Crossroads.Model.IFoodDataService.InsertDelayedSignatureParticipations
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            ' The ByRef arguments are passed straight into the proxy call so that its outputs flow
            ' back through this method's own ByRef parameters to the caller.
            Return Me.m_Svc.InsertDelayedSignatureParticipations(Participations, FoodInstrumentParticipationIDList, ParticipationIDList)
        End Function
        ''' <summary>
        ''' The proxy result is copied with ToList before being returned as IList. Arguments go out
        ''' as FamilyID, FICreationStatusID, clinicId.
        ''' </summary>
        Public Function GetDelayedSignatureFoodInstrumentParticipationsByFICreationStatusID(ByVal FamilyID As Integer, ByVal FICreationStatusID As Integer, ByVal clinicId As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation) Implements Crossroads.Model.IFoodDataService.GetDelayedSignatureFoodInstrumentParticipationsByFICreationStatusID
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetDelayedSignatureFoodInstrumentParticipationsByFICreationStatusID(FamilyID, FICreationStatusID, clinicId).ToList()
        End Function
        ''' <summary>
        ''' Takes no arguments; the set of months is decided by the service.
        ''' </summary>
        Public Function GetAvailableMonthsforCurrentYear() As System.Collections.Generic.List(Of Crossroads.Model.ParticipationMonth) Implements Crossroads.Model.IFoodDataService.GetAvailableMonthsforCurrentYear
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetAvailableMonthsforCurrentYear()
        End Function
        ''' <summary>
        ''' Month before year. A Nothing ParticipationMonth from the service is returned as Nothing.
        ''' </summary>
        Public Function GetParticipationMonthByMonth(ByVal month As Integer, ByVal year As Integer) As Crossroads.Model.ParticipationMonth Implements Crossroads.Model.IFoodDataService.GetParticipationMonthByMonth
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetParticipationMonthByMonth(month, year)
        End Function
        ''' <summary>
        ''' Deletes by a list of IDs in one call and returns the service's Boolean.
        ''' </summary>
        Public Function DeleteDelayedSignatureParticipations(ByVal delayedSignatureParticipationIds As System.Collections.Generic.List(Of Integer)) As Boolean Implements Crossroads.Model.IFoodDataService.DeleteDelayedSignatureParticipations
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.DeleteDelayedSignatureParticipations(delayedSignatureParticipationIds)
        End Function
        ''' <summary>
        ''' The whole list is sent in one call, and the Boolean covers the batch as reported by the
        ''' service.
        ''' </summary>
        Public Function SaveorUpdateDelayedSignatureParticipationToFoodInstruments(ByVal delayedSignatureParticipationToFoodInstruments As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation)) As Boolean Implements Crossroads.Model.IFoodDataService.SaveorUpdateDelayedSignatureParticipationToFoodInstruments
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.SaveorUpdateDelayedSignatureParticipationToFoodInstruments(delayedSignatureParticipationToFoodInstruments)
        End Function
        ''' <summary>
        ''' Sends the issuance list in one call; the Boolean is returned unaltered.
        ''' </summary>
        Public Function SaveAutoBenefitsBatchIssuances(ByVal issuances As System.Collections.Generic.List(Of Crossroads.Model.AutoBenefitsBatchIssuance)) As Boolean Implements Crossroads.Model.IFoodDataService.SaveAutoBenefitsBatchIssuances
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.SaveAutoBenefitsBatchIssuances(issuances)
        End Function
        ''' <summary>
        ''' FamilyID and IndividualID are both forwarded, in that order.
        ''' </summary>
        Public Function GetCurrentMonthFoodInstrumentsByFamilyId(ByVal FamilyID As Integer, ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements Crossroads.Model.IFoodDataService.GetCurrentMonthFoodInstrumentsByFamilyId
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetCurrentMonthFoodInstrumentsByFamilyId(FamilyID, IndividualID)
        End Function
        ''' <summary>
        ''' Returns Nullable(Of Date). A value with no date from the service reaches the caller as
        ''' an empty Nullable, so callers must test HasValue.
        ''' </summary>
        Public Function GetCurrentMonthFoodInstrumentLastUseDateByFamilyID(ByVal FamilyID As Integer) As System.Nullable(Of Date) Implements Crossroads.Model.IFoodDataService.GetCurrentMonthFoodInstrumentLastUseDateByFamilyID
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetCurrentMonthFoodInstrumentLastUseDateByFamilyID(FamilyID)
        End Function
        ''' <summary>
        ''' Forwards the classification ID list and returns the Food list as given.
        ''' </summary>
        Public Function GetMedicalFoodsByFoodClassifications(ByVal foodClassificationIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Food) Implements Crossroads.Model.IFoodDataService.GetMedicalFoodsByFoodClassifications
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetMedicalFoodsByFoodClassifications(foodClassificationIDs)
        End Function
        ''' <summary>
        ''' Sends the participation list in one call and returns the Boolean result.
        ''' </summary>
        Public Function SaveorUpdateFoodInstrumentParticipations(ByVal foodInstrumentParticipations As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentParticipation)) As Boolean Implements Crossroads.Model.IFoodDataService.SaveorUpdateFoodInstrumentParticipations
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.SaveorUpdateFoodInstrumentParticipations(foodInstrumentParticipations)
        End Function
        ''' <summary>
        ''' Looks up Participation records for one foodInstrumentId.
        ''' </summary>
        Public Function GetParticipationsbyFoodInstrumentId(ByVal foodInstrumentId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Participation) Implements Crossroads.Model.IFoodDataService.GetParticipationsbyFoodInstrumentId
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetParticipationsbyFoodInstrumentId(foodInstrumentId)
        End Function
        ''' <summary>
        ''' Sends the ID list in one delete call and returns the service's Boolean.
        ''' </summary>
        Public Function DeleteDelayedSignatureParticipationstoFoodInstruments(ByVal DelayedSignatureParticipationstoFoodInstrumentIds As System.Collections.Generic.List(Of Integer)) As Boolean Implements Crossroads.Model.IFoodDataService.DeleteDelayedSignatureParticipationstoFoodInstruments
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.DeleteDelayedSignatureParticipationstoFoodInstruments(DelayedSignatureParticipationstoFoodInstrumentIds)
        End Function
        ''' <summary>
        ''' A Sub, so no result is passed back; failure is seen by the caller only as an exception
        ''' from the service call.
        ''' </summary>
        Public Sub AddMedicaidVerification(ByVal verification As Crossroads.Model.MedicaidVerification) Implements Crossroads.Model.IFoodDataService.AddMedicaidVerification
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Call Me.m_Svc.AddMedicaidVerification(verification)
        End Sub
        ''' <summary>
        ''' Returns Nullable(Of Date); an empty value from the service passes through unchanged.
        ''' </summary>
        Public Function GetNextFoodIssuanceDate(ByVal IndividualID As Integer) As System.Nullable(Of Date) Implements Crossroads.Model.IFoodDataService.GetNextFoodIssuanceDate
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetNextFoodIssuanceDate(IndividualID)
        End Function
        ''' <summary>
        ''' A Sub taking the FoodInstrument list, the existing participation IDs and the
        ''' isDisconnected flag, all forwarded in that order. Nothing comes back apart from
        ''' exceptions.
        ''' </summary>
        Public Sub SaveDelayedSignatureIssuanceForReplacement(ByVal FoodInstruments As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument), ByVal ExistingParticipationIDs As System.Collections.Generic.List(Of Integer), ByVal isDisconnected As Boolean) Implements Crossroads.Model.IFoodDataService.SaveDelayedSignatureIssuanceForReplacement
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Call Me.m_Svc.SaveDelayedSignatureIssuanceForReplacement(FoodInstruments, ExistingParticipationIDs, isDisconnected)
        End Sub
        ''' <summary>
        ''' A Sub; the ID list is forwarded and no result returns.
        ''' </summary>
        Public Sub SaveReplacementIssuanceParticipation(ByVal FoodInstrumentIDs As System.Collections.Generic.List(Of Integer)) Implements Crossroads.Model.IFoodDataService.SaveReplacementIssuanceParticipation
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Call Me.m_Svc.SaveReplacementIssuanceParticipation(FoodInstrumentIDs)
        End Sub
        ''' <summary>
        ''' Returns the MedicaidVerification from the service, or Nothing if the service returns
        ''' Nothing, for the given IndividualID.
        ''' </summary>
        Public Function GetTodayMedicaidVerification(ByVal IndividualID As Integer) As Crossroads.Model.MedicaidVerification Implements Crossroads.Model.IFoodDataService.GetTodayMedicaidVerification
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetTodayMedicaidVerification(IndividualID)
        End Function
        ''' <summary>
        ''' Looks up by one foodinstrumentId and returns the list the proxy produced.
        ''' </summary>
        Public Function GetDelayedSignatureFoodInstrumenttoParticipationsbyFoodInstrumentId(ByVal foodinstrumentId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation) Implements Crossroads.Model.IFoodDataService.GetDelayedSignatureFoodInstrumenttoParticipationsbyFoodInstrumentId
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetDelayedSignatureFoodInstrumenttoParticipationsbyFoodInstrumentId(foodinstrumentId)
        End Function
        ''' <summary>
        ''' Takes no arguments; which month counts as current is decided by the service.
        ''' </summary>
        Public Function GetCurrentParticipationMonth() As Crossroads.Model.ParticipationMonth Implements Crossroads.Model.IFoodDataService.GetCurrentParticipationMonth
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetCurrentParticipationMonth()
        End Function
        ''' <summary>
        ''' Argument order is stateAgencyID, StartDate, EndDate; the List comes back unchanged.
        ''' </summary>
        Public Function GetWICCategoryMonthlyTotalsInRange(ByVal stateAgencyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory) Implements Crossroads.Model.IFoodDataService.GetWICCategoryMonthlyTotalsInRange
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetWICCategoryMonthlyTotalsInRange(stateAgencyID, StartDate, EndDate)
        End Function
        ''' <summary>
        ''' Forwards FamilyID and returns the FoodBenefitData list as given.
        ''' </summary>
        Public Function GetFoodBenefitData(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodBenefitData) Implements Crossroads.Model.IFoodDataService.GetFoodBenefitData
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetFoodBenefitData(FamilyID)
        End Function
        ''' <summary>
        ''' Takes no filter arguments; returns the proxy's List directly, unlike
        ''' GetFoodClassifications, which copies its result with ToList.
        ''' </summary>
        Public Function GetAllFoodClassifications() As System.Collections.Generic.List(Of Crossroads.Model.FoodClassification) Implements Crossroads.Model.IFoodDataService.GetAllFoodClassifications
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetAllFoodClassifications()
        End Function
        ''' <summary>
        ''' The Individuals parameter is a list of Integer IDs, forwarded as the caller's reference.
        ''' </summary>
        Public Function GetFoodPrescriptionAggregatedByIndividual(ByVal Individuals As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescriptionAggregation) Implements Crossroads.Model.IFoodDataService.GetFoodPrescriptionAggregatedByIndividual
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetFoodPrescriptionAggregatedByIndividual(Individuals)
        End Function
        ''' <summary>
        ''' Looks up by a single Integer Id and returns the RebateContract from the service.
        ''' </summary>
        Public Function GetRebateContractbyId(ByVal Id As Integer) As Crossroads.Model.RebateContract Implements Crossroads.Model.IFoodDataService.GetRebateContractbyId
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetRebateContractbyId(Id)
        End Function
        ''' <summary>
        ''' Takes only stateAgencyID; the month used is decided by the service.
        ''' </summary>
        Public Function GetRecentMonthWICCategoryTotals(ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory) Implements Crossroads.Model.IFoodDataService.GetRecentMonthWICCategoryTotals
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetRecentMonthWICCategoryTotals(stateAgencyID)
        End Function
        ''' <summary>
        ''' Agency ID first, then participationMonthID, the reverse of the GetTotalFoodInstruments
        ''' members above.
        ''' </summary>
        Public Function GetMonthWicCategoryTotals(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory) Implements Crossroads.Model.IFoodDataService.GetMonthWicCategoryTotals
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Return Me.m_Svc.GetMonthWicCategoryTotals(stateAgencyID, participationMonthID)
        End Function
        ''' <summary>
        ''' A Sub with the same arguments as GetMonthWicCategoryTotals. It returns nothing, so a
        ''' caller wanting the resulting records must query them afterwards with that member.
        ''' </summary>
        Public Sub CreateMonthlyTotalWicCategoryRecords(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) Implements Crossroads.Model.IFoodDataService.CreateMonthlyTotalWicCategoryRecords
            If Me.m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
                Call Me.CreateServiceClient()
            End If

            Call Me.m_Svc.CreateMonthlyTotalWicCategoryRecords(stateAgencyID, participationMonthID)
        End Sub

    End Class
End Namespace
