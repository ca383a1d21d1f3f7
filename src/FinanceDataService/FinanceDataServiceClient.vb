' Gives callers a typed client for the IFinanceDataService contract. A caller builds a
' FinanceDataServiceClient with one of its five endpoint choices and then calls its methods. Each
' method passes its arguments unchanged, in the same order, to MyBase.Channel, the proxy channel
' that ClientBase builds for the chosen endpoint, and returns whatever the service reply carries.
' No member here keeps state, validates input, caches a result or retries, so each call is exactly
' one round trip and every rule on IDs, dates and filters lives in the service. The only shared
' state is the channel held by ClientBase: it opens on the first call, and a timeout or
' communication failure leaves it Faulted, after which the instance must be aborted and replaced
' rather than reused.
Option Strict On
Option Explicit On


Namespace FinanceDataService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these one-line wrappers, so breakpoints
    ''' belong at the call site or in the service. Inheriting ClientBase(Of IFinanceDataService)
    ''' supplies the Channel, the open and close lifecycle and IDisposable. Implementing the same
    ''' interface lets callers depend on IFinanceDataService and receive this client or any other
    ''' implementation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class FinanceDataServiceClient
        Inherits System.ServiceModel.ClientBase(Of FinanceDataService.IFinanceDataService)
        Implements FinanceDataService.IFinanceDataService
        
        ''' <summary>
        ''' With no arguments, ClientBase looks in the application configuration for the client
        ''' endpoint bound to the IFinanceDataService contract. It throws InvalidOperationException
        ''' when it finds none, or when it finds more than one and so cannot choose.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName selects a named endpoint element from configuration. Binding,
        ''' address and behaviors all come from that element, and an unknown name throws
        ''' InvalidOperationException at construction rather than at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named endpoint but replaces its address with
        ''' remoteAddress. The string is parsed into an EndpointAddress, so a malformed URI fails
        ''' here, before any call is made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes a ready EndpointAddress. That object can also
        ''' carry an identity or headers which a plain string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from code: configuration is not consulted for the endpoint,
        ''' so every binding setting the service needs, such as timeouts and message size quotas,
        ''' must already be set on the binding passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' PotentialEligibleID travels as a plain Integer, and the Boolean is exactly what the
        ''' reply holds. A transport error or service fault reaches the caller as an exception,
        ''' never as a False return, because nothing here catches anything.
        ''' </summary>
        Public Function DeletePotentialEligibleData(ByVal PotentialEligibleID As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.DeletePotentialEligibleData
            ' The first call on a fresh instance also opens the channel implicitly, so connection
            ' errors can surface on this line even though it only forwards.
            Return MyBase.Channel.DeletePotentialEligibleData(PotentialEligibleID)
        End Function
        
        ''' <summary>
        ''' Takes no arguments. The List(Of ForecastComponentFoodBasket) is deserialized anew from
        ''' each reply, so edits the caller makes to it stay local until an object is passed to a
        ''' save operation such as SaveorUpdateForecastComponentFoodBasket.
        ''' </summary>
        Public Function GetAllFoodBasketForecastComponents() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodBasket) Implements FinanceDataService.IFinanceDataService.GetAllFoodBasketForecastComponents
            ' VB lets the empty parentheses be omitted; this line still invokes the interface
            ' operation and is not a property read.
            Return MyBase.Channel.GetAllFoodBasketForecastComponents
        End Function
        
        ''' <summary>
        ''' Scoped by state agency. The two methods below return the same List(Of
        ''' CaseloadMonitorData) for a local agency or a clinic, each paired with the same
        ''' fiscalYearID, so one display routine can serve all three.
        ''' </summary>
        Public Function GetCaseloadMonitoringByStateAgency(ByVal stateAgencyID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadMonitorData) Implements FinanceDataService.IFinanceDataService.GetCaseloadMonitoringByStateAgency
            Return MyBase.Channel.GetCaseloadMonitoringByStateAgency(stateAgencyID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' localAgencyID comes first, then fiscalYearID. Both are Integers, so swapping them still
        ''' compiles under Option Strict but sends the wrong values.
        ''' </summary>
        Public Function GetCaseloadMonitoringByLocalAgency(ByVal localAgencyID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadMonitorData) Implements FinanceDataService.IFinanceDataService.GetCaseloadMonitoringByLocalAgency
            Return MyBase.Channel.GetCaseloadMonitoringByLocalAgency(localAgencyID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' Has the same shape as the two methods above, with only the meaning of the first argument
        ''' changed. The client does not check that the clinic exists before making the round trip.
        ''' </summary>
        Public Function GetCaseloadMonitoringByClinic(ByVal clinicID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadMonitorData) Implements FinanceDataService.IFinanceDataService.GetCaseloadMonitoringByClinic
            Return MyBase.Channel.GetCaseloadMonitoringByClinic(clinicID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' One Integer key goes in and a List(Of ForecastComponentFoodPrescriptionDetail) comes
        ''' out. An empty list or Nothing is handed back exactly as received, with no substitution.
        ''' </summary>
        Public Function GetForecastComponentFoodPrescriptionDetailsByForecastComponentFoodPrescriptionID(ByVal forecastComponentFoodPrescriptionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodPrescriptionDetail) Implements FinanceDataService.IFinanceDataService.GetForecastComponentFoodPrescriptionDetailsByForecastComponentFoodPrescriptionID
            Return MyBase.Channel.GetForecastComponentFoodPrescriptionDetailsByForecastComponentFoodPrescriptionID(forecastComponentFoodPrescriptionID)
        End Function
        
        ''' <summary>
        ''' The basket ID comes first and stateAgencyID second. The result type matches
        ''' GetForecastComponentFoodPrescriptionDefault, so either list can feed the same caller
        ''' code.
        ''' </summary>
        Public Function GetForecastComponentFoodPrescriptionsByFoodBasketID(ByVal forecastComponentFoodBasketId As Integer, ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodPrescription) Implements FinanceDataService.IFinanceDataService.GetForecastComponentFoodPrescriptionsByFoodBasketID
            Return MyBase.Channel.GetForecastComponentFoodPrescriptionsByFoodBasketID(forecastComponentFoodBasketId, stateAgencyID)
        End Function
        
        ''' <summary>
        ''' Takes only stateAgencyID and returns the same List(Of ForecastComponentFoodPrescription)
        ''' type as the basket-based lookup above.
        ''' </summary>
        Public Function GetForecastComponentFoodPrescriptionDefault(ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodPrescription) Implements FinanceDataService.IFinanceDataService.GetForecastComponentFoodPrescriptionDefault
            Return MyBase.Channel.GetForecastComponentFoodPrescriptionDefault(stateAgencyID)
        End Function
        
        ''' <summary>
        ''' The PotentialEligible object and deletedDetailIDs are serialized into one request, so
        ''' the service works on copies and the caller's instances are left as they were; the
        ''' returned Integer is the only thing that comes back. An empty deletedDetailIDs list sends
        ''' zero IDs, while Nothing sends a null list, and the service can tell the two apart.
        ''' </summary>
        Public Function SaveOrUpdatePotentialEligible(ByVal PotentialEligible As Crossroads.Model.PotentialEligible, ByVal deletedDetailIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements FinanceDataService.IFinanceDataService.SaveOrUpdatePotentialEligible
            Return MyBase.Channel.SaveOrUpdatePotentialEligible(PotentialEligible, deletedDetailIDs)
        End Function
        
        ''' <summary>
        ''' ParticipationMonthID comes first, then YearTypeID. FiscalYear is a reference type, so
        ''' the result may be Nothing if the reply holds no object.
        ''' </summary>
        Public Function GetFiscalYearByParticipationMonth(ByVal ParticipationMonthID As Integer, ByVal YearTypeID As Integer) As Crossroads.Model.FiscalYear Implements FinanceDataService.IFinanceDataService.GetFiscalYearByParticipationMonth
            Return MyBase.Channel.GetFiscalYearByParticipationMonth(ParticipationMonthID, YearTypeID)
        End Function
        
        ''' <summary>
        ''' Looks up a single record by basket ID. Each call returns a new
        ''' ForecastComponentFoodBasket instance that shares no reference with earlier results for
        ''' the same ID.
        ''' </summary>
        Public Function GetForecastComponentFoodBasketbyID(ByVal forecastComponentFoodBasketId As Integer) As Crossroads.Model.ForecastComponentFoodBasket Implements FinanceDataService.IFinanceDataService.GetForecastComponentFoodBasketbyID
            Return MyBase.Channel.GetForecastComponentFoodBasketbyID(forecastComponentFoodBasketId)
        End Function
        
        ''' <summary>
        ''' Returns a ForecastComponentRebateContractChange rather than an ID. Because the argument
        ''' was sent as a serialized copy, any values the service assigns can only be read from the
        ''' returned object, not from the one passed in.
        ''' </summary>
        Public Function SaveorUpdateForecastComponentRebateContractChange(ByVal forecastComponentRebateContractChange As Crossroads.Model.ForecastComponentRebateContractChange) As Crossroads.Model.ForecastComponentRebateContractChange Implements FinanceDataService.IFinanceDataService.SaveorUpdateForecastComponentRebateContractChange
            Return MyBase.Channel.SaveorUpdateForecastComponentRebateContractChange(forecastComponentRebateContractChange)
        End Function
        
        ''' <summary>
        ''' The delete counterpart of the save above, keyed by one Integer. The Boolean is exactly
        ''' what the service reported.
        ''' </summary>
        Public Function DeleteForecastComponentRebateContractchangebyId(ByVal id As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.DeleteForecastComponentRebateContractchangebyId
            Return MyBase.Channel.DeleteForecastComponentRebateContractchangebyId(id)
        End Function
        
        ''' <summary>
        ''' Takes three Integer IDs, in the order contract change, participation month, based-on
        ''' month. The Decimal result is a value type, so there is no Nothing case to handle, only a
        ''' number or an exception.
        ''' </summary>
        Public Function CalculateForecastComponentRebateAdjustment(ByVal forecastComponentRebateContractChangeID As Integer, ByVal participationMonthID As Integer, ByVal basedOnParticipationMonthID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.CalculateForecastComponentRebateAdjustment
            Return MyBase.Channel.CalculateForecastComponentRebateAdjustment(forecastComponentRebateContractChangeID, participationMonthID, basedOnParticipationMonthID)
        End Function
        
        ''' <summary>
        ''' Component travels one way, but ForecastComponentID and ParticipationGrowthDetailIDs are
        ''' ByRef, so the values in the reply are written back into the caller's variables. Example:
        ''' a caller passes ForecastComponentID = 0 and an empty list. After the call it holds
        ''' whatever ID and list the reply carried, and the list variable now points to a new List
        ''' instance rather than the one passed in.
        ''' </summary>
        Public Function AddOrUpdateForecastComponentParticipationGrowth(ByVal Component As Crossroads.Model.ForecastComponentParticipationGrowth, ByRef ForecastComponentID As Integer, ByRef ParticipationGrowthDetailIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements FinanceDataService.IFinanceDataService.AddOrUpdateForecastComponentParticipationGrowth
            Return MyBase.Channel.AddOrUpdateForecastComponentParticipationGrowth(Component, ForecastComponentID, ParticipationGrowthDetailIDs)
        End Function
        
        ''' <summary>
        ''' Takes a whole ParticipationMonth object rather than its ID. The List(Of Decimal) carries
        ''' no labels, so the position of each entry is the only thing that tells them apart.
        ''' </summary>
        Public Function GetGrantAmountforFoodandNSA(ByVal ParticipationMonth As Crossroads.Model.ParticipationMonth, ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Decimal) Implements FinanceDataService.IFinanceDataService.GetGrantAmountforFoodandNSA
            Return MyBase.Channel.GetGrantAmountforFoodandNSA(ParticipationMonth, StateAgencyID)
        End Function
        
        ''' <summary>
        ''' The parameter is spelled fedearalFiscalYearID. The spelling matters only to callers that
        ''' use named arguments such as fedearalFiscalYearID:=.
        ''' </summary>
        Public Function GetCurrentFoodGrantAmount(ByVal stateAgencyID As Integer, ByVal fedearalFiscalYearID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.GetCurrentFoodGrantAmount
            Return MyBase.Channel.GetCurrentFoodGrantAmount(stateAgencyID, fedearalFiscalYearID)
        End Function
        
        ''' <summary>
        ''' Has the same signature as GetCurrentFoodGrantAmount and differs only in the operation
        ''' name, so calling one in place of the other still type-checks.
        ''' </summary>
        Public Function GetCurrentNsaGrantAmount(ByVal stateAgencyID As Integer, ByVal fedearalFiscalYearID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.GetCurrentNsaGrantAmount
            Return MyBase.Channel.GetCurrentNsaGrantAmount(stateAgencyID, fedearalFiscalYearID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer count for one PotentialEligibleID.
        ''' GetPotentialEligibleDetailCountByLevelType further down counts against a level type and
        ''' value instead.
        ''' </summary>
        Public Function GetPotentialEligibleDetailCount(ByVal PotentialEligibleID As Integer) As Integer Implements FinanceDataService.IFinanceDataService.GetPotentialEligibleDetailCount
            Return MyBase.Channel.GetPotentialEligibleDetailCount(PotentialEligibleID)
        End Function
        
        ''' <summary>
        ''' A parameterless call returning a Decimal. Each call is a new round trip, so calling it
        ''' inside a loop repeats the request every time.
        ''' </summary>
        Public Function GetEstimatedOverallInflationRate() As Decimal Implements FinanceDataService.IFinanceDataService.GetEstimatedOverallInflationRate
            Return MyBase.Channel.GetEstimatedOverallInflationRate
        End Function
        
        ''' <summary>
        ''' overallInflationRate is Nullable(Of Decimal): Nothing is sent as no value, which differs
        ''' from sending 0. foodCategoryInflationRates is a Dictionary(Of Integer, Decimal), so a
        ''' duplicate key already fails with ArgumentException while the caller builds it, before
        ''' any call is made.
        ''' </summary>
        Public Function GetAllFoodClassificationsAveragePricesByVariousFoodCategoryInflationRates(ByVal participationMonthId As Integer, ByVal overallInflationRate As System.Nullable(Of Decimal), ByVal foodCategoryInflationRates As System.Collections.Generic.Dictionary(Of Integer, Decimal)) As Decimal Implements FinanceDataService.IFinanceDataService.GetAllFoodClassificationsAveragePricesByVariousFoodCategoryInflationRates
            Return MyBase.Channel.GetAllFoodClassificationsAveragePricesByVariousFoodCategoryInflationRates(participationMonthId, overallInflationRate, foodCategoryInflationRates)
        End Function
        
        ''' <summary>
        ''' The Dictionary(Of Integer, Decimal) is rebuilt from the reply. Its key and value types
        ''' match the foodCategoryInflationRates parameter of the method above.
        ''' </summary>
        Public Function CalculateFoodCategoryUsage(ByVal ForParticipationMonthID As Integer) As System.Collections.Generic.Dictionary(Of Integer, Decimal) Implements FinanceDataService.IFinanceDataService.CalculateFoodCategoryUsage
            Return MyBase.Channel.CalculateFoodCategoryUsage(ForParticipationMonthID)
        End Function
        
        ''' <summary>
        ''' Three model objects go in and a Decimal comes out. The second parameter is spelled
        ''' startParticiaptionMonth, which matters only for named-argument calls.
        ''' </summary>
        Public Function GetFoodCostInflationRateWithCategoryInflations(ByVal currentParticipationMonth As Crossroads.Model.ParticipationMonth, ByVal startParticiaptionMonth As Crossroads.Model.ParticipationMonth, ByVal foodCostInflationForecastComponent As Crossroads.Model.ForecastComponentFoodCostInflation) As Decimal Implements FinanceDataService.IFinanceDataService.GetFoodCostInflationRateWithCategoryInflations
            Return MyBase.Channel.GetFoodCostInflationRateWithCategoryInflations(currentParticipationMonth, startParticiaptionMonth, foodCostInflationForecastComponent)
        End Function
        
        ''' <summary>
        ''' Fetches one MedicaidBillingFile by ID. GetMedicaidBillingDetailsByFileID takes the same
        ''' kind of ID and returns the detail rows.
        ''' </summary>
        Public Function GetMedicaidBillingFileByID(ByVal medicaidBillingFileID As Integer) As Crossroads.Model.MedicaidBillingFile Implements FinanceDataService.IFinanceDataService.GetMedicaidBillingFileByID
            Return MyBase.Channel.GetMedicaidBillingFileByID(medicaidBillingFileID)
        End Function
        
        ''' <summary>
        ''' Takes two Dates, start then end. The client neither reorders nor checks them, so an end
        ''' before the start reaches the service as given. Dates are serialized, so their Kind
        ''' (Local, Utc, Unspecified) can affect how the service reads them.
        ''' </summary>
        Public Function GetMedicaidBillingFilesInDateRange(ByVal startDate As Date, ByVal endDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingFile) Implements FinanceDataService.IFinanceDataService.GetMedicaidBillingFilesInDateRange
            Return MyBase.Channel.GetMedicaidBillingFilesInDateRange(startDate, endDate)
        End Function
        
        ''' <summary>
        ''' Puts all criteria in one MedicaidBillingFileFilter, so adding a criterion changes that
        ''' model type, not this signature.
        ''' </summary>
        Public Function GetMedicaidBillingFilesFiltered(ByVal filter As Crossroads.Model.MedicaidBillingFileFilter) As System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingFile) Implements FinanceDataService.IFinanceDataService.GetMedicaidBillingFilesFiltered
            Return MyBase.Channel.GetMedicaidBillingFilesFiltered(filter)
        End Function
        
        ''' <summary>
        ''' Returns a Dictionary(Of Integer, Date), in which each Integer key occurs at most once.
        ''' </summary>
        Public Function GetMedicaidBillingFileDates() As System.Collections.Generic.Dictionary(Of Integer, Date) Implements FinanceDataService.IFinanceDataService.GetMedicaidBillingFileDates
            Return MyBase.Channel.GetMedicaidBillingFileDates
        End Function
        
        ''' <summary>
        ''' Looks up a single MedicaidBillingDetail by its Integer ID. The result may be Nothing if
        ''' the reply carries no object.
        ''' </summary>
        Public Function GetMedicaidBillingDetailByID(ByVal medicaidBillingDetailID As Integer) As Crossroads.Model.MedicaidBillingDetail Implements FinanceDataService.IFinanceDataService.GetMedicaidBillingDetailByID
            Return MyBase.Channel.GetMedicaidBillingDetailByID(medicaidBillingDetailID)
        End Function
        
        ''' <summary>
        ''' Takes no arguments. The selection rule is entirely the service's, since nothing is sent
        ''' to narrow it.
        ''' </summary>
        Public Function GetMedicaidBillingDetailsUnresolved() As System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingDetail) Implements FinanceDataService.IFinanceDataService.GetMedicaidBillingDetailsUnresolved
            Return MyBase.Channel.GetMedicaidBillingDetailsUnresolved
        End Function
        
        ''' <summary>
        ''' Returns the detail rows for one file ID, the same kind of ID that
        ''' SaveMedicaidBillingFile returns and GetMedicaidBillingFileByID accepts.
        ''' </summary>
        Public Function GetMedicaidBillingDetailsByFileID(ByVal medicaidBillingFileID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingDetail) Implements FinanceDataService.IFinanceDataService.GetMedicaidBillingDetailsByFileID
            Return MyBase.Channel.GetMedicaidBillingDetailsByFileID(medicaidBillingFileID)
        End Function
        
        ''' <summary>
        ''' Takes a single MedicaidBillingDetailStatus.Status value. To query several statuses in
        ''' one call, GetMedicaidBillingDetailsByFilter below accepts a list.
        ''' </summary>
        Public Function GetMedicaidBillingDetailsByStatus(ByVal status As Crossroads.Model.Lookup.MedicaidBillingDetailStatus.Status) As System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingDetail) Implements FinanceDataService.IFinanceDataService.GetMedicaidBillingDetailsByStatus
            Return MyBase.Channel.GetMedicaidBillingDetailsByStatus(status)
        End Function
        
        ''' <summary>
        ''' The three Nullable(Of Integer) criteria follow the status list. Nothing for
        ''' billingFileID, individualID or responseCode sends no value, which differs from sending
        ''' 0, and a Nothing statuses list travels as null.
        ''' </summary>
        Public Function GetMedicaidBillingDetailsByFilter(ByVal statuses As System.Collections.Generic.List(Of Crossroads.Model.Lookup.MedicaidBillingDetailStatus.Status), ByVal billingFileID As System.Nullable(Of Integer), ByVal individualID As System.Nullable(Of Integer), ByVal responseCode As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingDetail) Implements FinanceDataService.IFinanceDataService.GetMedicaidBillingDetailsByFilter
            Return MyBase.Channel.GetMedicaidBillingDetailsByFilter(statuses, billingFileID, individualID, responseCode)
        End Function
        
        ''' <summary>
        ''' Counts using a MedicaidBillingDetailFilter. The client keeps nothing between calls, so a
        ''' caller that pairs this count with GetMedicaidBillingDetailsPage must build the same
        ''' filter for both requests; nothing here ties them together.
        ''' </summary>
        Public Function GetMedicaidBillingDetailsRecordCount(ByVal filter As Crossroads.Model.MedicaidBillingDetailFilter) As Integer Implements FinanceDataService.IFinanceDataService.GetMedicaidBillingDetailsRecordCount
            Return MyBase.Channel.GetMedicaidBillingDetailsRecordCount(filter)
        End Function
        
        ''' <summary>
        ''' startRecord, recordCount, sortFields and filter go to the service exactly as given, and
        ''' a Nothing sortFields list travels as null.
        ''' </summary>
        Public Function GetMedicaidBillingDetailsPage(ByVal startRecord As Integer, ByVal recordCount As Integer, ByVal sortFields As System.Collections.Generic.List(Of Crossroads.Model.SortDescription), ByVal filter As Crossroads.Model.MedicaidBillingDetailFilter) As System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingDetail) Implements FinanceDataService.IFinanceDataService.GetMedicaidBillingDetailsPage
            Return MyBase.Channel.GetMedicaidBillingDetailsPage(startRecord, recordCount, sortFields, filter)
        End Function
        
        ''' <summary>
        ''' Shares the sortFields and filter types with the page method, but takes pageSize first
        ''' and returns a Dictionary(Of Integer, String) rather than detail objects.
        ''' </summary>
        Public Function GetMedicaidBillingDetailsPreview(ByVal pageSize As Integer, ByVal recordCount As Integer, ByVal sortFields As System.Collections.Generic.List(Of Crossroads.Model.SortDescription), ByVal filter As Crossroads.Model.MedicaidBillingDetailFilter) As System.Collections.Generic.Dictionary(Of Integer, String) Implements FinanceDataService.IFinanceDataService.GetMedicaidBillingDetailsPreview
            Return MyBase.Channel.GetMedicaidBillingDetailsPreview(pageSize, recordCount, sortFields, filter)
        End Function
        
        ''' <summary>
        ''' The Dictionary maps an Integer key to one Status, so two different statuses for the same
        ''' key cannot be sent in a single call. The operation name is spelled
        ''' SaveMedicadBillingDetailStatuses and must be called as spelled.
        ''' </summary>
        Public Sub SaveMedicadBillingDetailStatuses(ByVal updatedStatuses As System.Collections.Generic.Dictionary(Of Integer, Crossroads.Model.Lookup.MedicaidBillingDetailStatus.Status)) Implements FinanceDataService.IFinanceDataService.SaveMedicadBillingDetailStatuses
            ' Nothing is returned to the caller; finishing without an exception is the only
            ' signal.
            MyBase.Channel.SaveMedicadBillingDetailStatuses(updatedStatuses)
        End Sub
        
        ''' <summary>
        ''' Returns an Integer for the saved file. SaveMedicaidBillingDetails below sends the detail
        ''' rows in a separate round trip, and this class opens no transaction around the two calls.
        ''' </summary>
        Public Function SaveMedicaidBillingFile(ByVal file As Crossroads.Model.MedicaidBillingFile) As Integer Implements FinanceDataService.IFinanceDataService.SaveMedicaidBillingFile
            Return MyBase.Channel.SaveMedicaidBillingFile(file)
        End Function
        
        ''' <summary>
        ''' The whole list goes in one message, so its size is bounded by the message size quota of
        ''' the binding the client was built with.
        ''' </summary>
        Public Sub SaveMedicaidBillingDetails(ByVal details As System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingDetail)) Implements FinanceDataService.IFinanceDataService.SaveMedicaidBillingDetails
            MyBase.Channel.SaveMedicaidBillingDetails(details)
        End Sub
        
        ''' <summary>
        ''' Takes stateAgencyID and then participationMonthID and returns a Decimal.
        ''' GetMedicaidBilledAmount below has the identical signature.
        ''' </summary>
        Public Function GetMedicaidPaidAmount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.GetMedicaidPaidAmount
            Return MyBase.Channel.GetMedicaidPaidAmount(stateAgencyID, participationMonthID)
        End Function
        
        ''' <summary>
        ''' Differs from GetMedicaidPaidAmount only in the operation invoked. The argument order is
        ''' the same, state agency first.
        ''' </summary>
        Public Function GetMedicaidBilledAmount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.GetMedicaidBilledAmount
            Return MyBase.Channel.GetMedicaidBilledAmount(stateAgencyID, participationMonthID)
        End Function
        
        ''' <summary>
        ''' Takes a full FiscalYear object, which is serialized as a whole rather than reduced to an
        ''' ID.
        ''' </summary>
        Public Function GetNSAForwardSpendAmountByFY(ByVal fiscalyear As Crossroads.Model.FiscalYear) As Decimal Implements FinanceDataService.IFinanceDataService.GetNSAForwardSpendAmountByFY
            Return MyBase.Channel.GetNSAForwardSpendAmountByFY(fiscalyear)
        End Function
        
        ''' <summary>
        ''' The result is keyed by String, so entries are found by exact key text, not by position.
        ''' </summary>
        Public Function GetFoodandNSABackSpendAmountByFY(ByVal fiscalyear As Crossroads.Model.FiscalYear) As System.Collections.Generic.Dictionary(Of String, Decimal) Implements FinanceDataService.IFinanceDataService.GetFoodandNSABackSpendAmountByFY
            Return MyBase.Channel.GetFoodandNSABackSpendAmountByFY(fiscalyear)
        End Function
        
        ''' <summary>
        ''' The order here is stateAgencyID, basket ID, participationMonthId. That differs from
        ''' GetForecastComponentFoodPrescriptionsByFoodBasketID, where the basket ID comes first,
        ''' and all three are Integers, so a mix-up is not caught when compiling.
        ''' </summary>
        Public Function GetForecastComponentFoodBasketInflatedCostbyParticipationMonthId(ByVal stateAgencyID As Integer, ByVal forecastComponentFoodBasketId As Integer, ByVal participationMonthId As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.GetForecastComponentFoodBasketInflatedCostbyParticipationMonthId
            Return MyBase.Channel.GetForecastComponentFoodBasketInflatedCostbyParticipationMonthId(stateAgencyID, forecastComponentFoodBasketId, participationMonthId)
        End Function
        
        ''' <summary>
        ''' Returns full Algorithm objects for a domain ID. GetAlgorithmNamesByDomainID takes the
        ''' same ID and returns only an Integer-to-String map.
        ''' </summary>
        Public Function GetAlgorithmsByAlgorithmDomainID(ByVal domainID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Algorithm) Implements FinanceDataService.IFinanceDataService.GetAlgorithmsByAlgorithmDomainID
            Return MyBase.Channel.GetAlgorithmsByAlgorithmDomainID(domainID)
        End Function
        
        ''' <summary>
        ''' The delete counterpart of SaveorUpdateForecastComponentWaitList, which returns an
        ''' Integer, while this returns the service's Boolean.
        ''' </summary>
        Public Function DeleteForecastComponentWaitListbyId(ByVal forecastComponentWaitListId As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.DeleteForecastComponentWaitListbyId
            Return MyBase.Channel.DeleteForecastComponentWaitListbyId(forecastComponentWaitListId)
        End Function
        
        ''' <summary>
        ''' Takes stateAgencyID, fundID, startDate and endDate, in that order. The List(Of
        ''' StateAccountingTransaction) is the same type that
        ''' GetStateAccountingTransactionsByFundAndFiscalYear returns.
        ''' </summary>
        Public Function GetExpenditureDetailsByLevelinfoes(ByVal stateAgencyID As Integer, ByVal fundID As Integer, ByVal startDate As Date, ByVal endDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingTransaction) Implements FinanceDataService.IFinanceDataService.GetExpenditureDetailsByLevelinfoes
            Return MyBase.Channel.GetExpenditureDetailsByLevelinfoes(stateAgencyID, fundID, startDate, endDate)
        End Function
        
        ''' <summary>
        ''' All three arguments are Integers (ParticipationMonthID, StateAgencyID, AppUserID), so
        ''' the compiler cannot catch a swap. The Boolean is the service's answer.
        ''' </summary>
        Public Function ReOpenMonthForAllClinics(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer, ByVal AppUserID As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.ReOpenMonthForAllClinics
            Return MyBase.Channel.ReOpenMonthForAllClinics(ParticipationMonthID, StateAgencyID, AppUserID)
        End Function
        
        ''' <summary>
        ''' Deletes by one LevelInfo ID. DeleteLevelInfobyId and GetLevelInfoByID are separate round
        ''' trips with nothing linking them.
        ''' </summary>
        Public Function DeleteLevelInfobyId(ByVal levelInfoId As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.DeleteLevelInfobyId
            Return MyBase.Channel.DeleteLevelInfobyId(levelInfoId)
        End Function
        
        ''' <summary>
        ''' FiscalyearID comes before StateAgencyID here, the reverse of several methods in this
        ''' class that take the state agency first.
        ''' </summary>
        Public Function IsFiscalYearClosed(ByVal FiscalyearID As Integer, ByVal StateAgencyID As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.IsFiscalYearClosed
            Return MyBase.Channel.IsFiscalYearClosed(FiscalyearID, StateAgencyID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer from the service. The ForecastComponentWaitList argument is a copy,
        ''' so any ID the service assigns reaches the caller only through this return value.
        ''' </summary>
        Public Function SaveorUpdateForecastComponentWaitList(ByVal forecastComponentWaitlist As Crossroads.Model.ForecastComponentWaitList) As Integer Implements FinanceDataService.IFinanceDataService.SaveorUpdateForecastComponentWaitList
            Return MyBase.Channel.SaveorUpdateForecastComponentWaitList(forecastComponentWaitlist)
        End Function
        
        ''' <summary>
        ''' Returns an Integer. GetStateAgencyInvoiceAdjustmentTotal below reads totals per invoice
        ''' ID.
        ''' </summary>
        Public Function SaveOrUpdateStateAgencyInvoiceAdjustment(ByVal StateAgencyInvoiceAdjustment As Crossroads.Model.StateAgencyInvoiceAdjustment) As Integer Implements FinanceDataService.IFinanceDataService.SaveOrUpdateStateAgencyInvoiceAdjustment
            Return MyBase.Channel.SaveOrUpdateStateAgencyInvoiceAdjustment(StateAgencyInvoiceAdjustment)
        End Function
        
        ''' <summary>
        ''' A Decimal total for one StateAgencyInvoiceID; as a value type it cannot be Nothing.
        ''' </summary>
        Public Function GetStateAgencyInvoiceAdjustmentTotal(ByVal StateAgencyInvoiceID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.GetStateAgencyInvoiceAdjustmentTotal
            Return MyBase.Channel.GetStateAgencyInvoiceAdjustmentTotal(StateAgencyInvoiceID)
        End Function
        
        ''' <summary>
        ''' A Sub taking one YearEndConversionToScannedDocument.
        ''' GetYearEndConversionToScannedDocuments further down reads such records back by
        ''' conversion ID.
        ''' </summary>
        Public Sub SaveYearEndConversionScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.YearEndConversionToScannedDocument) Implements FinanceDataService.IFinanceDataService.SaveYearEndConversionScannedFileInformation
            MyBase.Channel.SaveYearEndConversionScannedFileInformation(ScannedDocument)
        End Sub
        
        ''' <summary>
        ''' Looks up one record by ID. The Integer parameter is named ID, as in several other
        ''' lookups here.
        ''' </summary>
        Public Function GetStateAccountingYearEndConversionByID(ByVal ID As Integer) As Crossroads.Model.StateAccountingYearEndConversion Implements FinanceDataService.IFinanceDataService.GetStateAccountingYearEndConversionByID
            Return MyBase.Channel.GetStateAccountingYearEndConversionByID(ID)
        End Function
        
        ''' <summary>
        ''' A Sub for fund-conversion scanned documents. Its read counterpart is
        ''' GetFundConversionScannedDocuments further down.
        ''' </summary>
        Public Sub SaveFundConversionScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.FundConversionToScannedDocument) Implements FinanceDataService.IFinanceDataService.SaveFundConversionScannedFileInformation
            MyBase.Channel.SaveFundConversionScannedFileInformation(ScannedDocument)
        End Sub
        
        ''' <summary>
        ''' Returns one FundConversion, or Nothing if the reply holds none.
        ''' </summary>
        Public Function GetFundConversionByID(ByVal ID As Integer) As Crossroads.Model.FundConversion Implements FinanceDataService.IFinanceDataService.GetFundConversionByID
            Return MyBase.Channel.GetFundConversionByID(ID)
        End Function
        
        ''' <summary>
        ''' Returns a List(Of StateAccountingYearEndConversion) for one fiscal year ID, the same
        ''' element type that GetStateAccountingYearEndConversionByID returns one at a time.
        ''' </summary>
        Public Function GetForwardSpendByFiscalYearID(ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingYearEndConversion) Implements FinanceDataService.IFinanceDataService.GetForwardSpendByFiscalYearID
            Return MyBase.Channel.GetForwardSpendByFiscalYearID(fiscalYearID)
        End Function
        
        ''' <summary>
        ''' Single transaction by Integer ID. GetStateAccountingTransactionByTransactionID further
        ''' down looks one up by a String key instead.
        ''' </summary>
        Public Function GetStateAccountingTransactionByID(ByVal ID As Integer) As Crossroads.Model.StateAccountingTransaction Implements FinanceDataService.IFinanceDataService.GetStateAccountingTransactionByID
            Return MyBase.Channel.GetStateAccountingTransactionByID(ID)
        End Function
        
        ''' <summary>
        ''' A Sub that sends the whole StateAccountingYearEndConversion object. Nothing comes back,
        ''' so any change the service makes is seen only by fetching the record again.
        ''' </summary>
        Public Sub UpdateStateAccYearEndConversion(ByVal yearEndConversion As Crossroads.Model.StateAccountingYearEndConversion) Implements FinanceDataService.IFinanceDataService.UpdateStateAccYearEndConversion
            MyBase.Channel.UpdateStateAccYearEndConversion(yearEndConversion)
        End Sub
        
        ''' <summary>
        ''' Takes StartDate, EndDate, StateAgencyID and ParticipationMonthID and returns an
        ''' EBCICalculationResult. GetEBTEBCICalculationResult below has the identical signature and
        ''' result type.
        ''' </summary>
        Public Function GetEBCICalculationResult(ByVal StartDate As Date, ByVal EndDate As Date, ByVal StateAgencyID As Integer, ByVal ParticipationMonthID As Integer) As Crossroads.Model.EBCICalculationResult Implements FinanceDataService.IFinanceDataService.GetEBCICalculationResult
            Return MyBase.Channel.GetEBCICalculationResult(StartDate, EndDate, StateAgencyID, ParticipationMonthID)
        End Function
        
        ''' <summary>
        ''' Differs from GetEBCICalculationResult only in the operation invoked, so callers choosing
        ''' between the two need nothing but a different method name.
        ''' </summary>
        Public Function GetEBTEBCICalculationResult(ByVal StartDate As Date, ByVal EndDate As Date, ByVal StateAgencyID As Integer, ByVal ParticipationMonthID As Integer) As Crossroads.Model.EBCICalculationResult Implements FinanceDataService.IFinanceDataService.GetEBTEBCICalculationResult
            Return MyBase.Channel.GetEBTEBCICalculationResult(StartDate, EndDate, StateAgencyID, ParticipationMonthID)
        End Function
        
        ''' <summary>
        ''' Returns every detail for one PotentialEligibleID. The paged pair below is the
        ''' alternative when only a slice is needed.
        ''' </summary>
        Public Function GetPotentialEligibleDetails(ByVal PotentialEligibleID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PotentialEligibleDetail) Implements FinanceDataService.IFinanceDataService.GetPotentialEligibleDetails
            Return MyBase.Channel.GetPotentialEligibleDetails(PotentialEligibleID)
        End Function
        
        ''' <summary>
        ''' Sends a list of details and receives a List(Of Integer). The client does not match the
        ''' returned entries to the sent ones; any such pairing is up to the caller.
        ''' </summary>
        Public Function SavePotentialEligibleDetails(ByVal details As System.Collections.Generic.List(Of Crossroads.Model.PotentialEligibleDetail)) As System.Collections.Generic.List(Of Integer) Implements FinanceDataService.IFinanceDataService.SavePotentialEligibleDetails
            Return MyBase.Channel.SavePotentialEligibleDetails(details)
        End Function
        
        ''' <summary>
        ''' Uses PotentialEligibleDetailFilter. It pairs with GetPotentialEligibleDetailsPage the
        ''' same way the Medicaid count and page methods pair, with no state shared between the two
        ''' calls.
        ''' </summary>
        Public Function GetPotentialEligibleDetailsRecordCount(ByVal filter As Crossroads.Model.PotentialEligibleDetailFilter) As Integer Implements FinanceDataService.IFinanceDataService.GetPotentialEligibleDetailsRecordCount
            Return MyBase.Channel.GetPotentialEligibleDetailsRecordCount(filter)
        End Function
        
        ''' <summary>
        ''' startRecord, recordCount, sortFields and filter are passed unchanged. The result type
        ''' matches GetPotentialEligibleDetails.
        ''' </summary>
        Public Function GetPotentialEligibleDetailsPage(ByVal startRecord As Integer, ByVal recordCount As Integer, ByVal sortFields As System.Collections.Generic.List(Of Crossroads.Model.SortDescription), ByVal filter As Crossroads.Model.PotentialEligibleDetailFilter) As System.Collections.Generic.List(Of Crossroads.Model.PotentialEligibleDetail) Implements FinanceDataService.IFinanceDataService.GetPotentialEligibleDetailsPage
            Return MyBase.Channel.GetPotentialEligibleDetailsPage(startRecord, recordCount, sortFields, filter)
        End Function
        
        ''' <summary>
        ''' Takes no arguments. GetFundYearsEndCloseByFundID below returns the same List(Of
        ''' FundYearEndClose) type narrowed by a fund ID.
        ''' </summary>
        Public Function GetFundYearsEndClose() As System.Collections.Generic.List(Of Crossroads.Model.FundYearEndClose) Implements FinanceDataService.IFinanceDataService.GetFundYearsEndClose
            Return MyBase.Channel.GetFundYearsEndClose
        End Function
        
        ''' <summary>
        ''' The parameters are stateagencyID and then fiscalyearID, both Integers, and the result is
        ''' a single Decimal.
        ''' </summary>
        Public Function GetVendorCollections(ByVal stateagencyID As Integer, ByVal fiscalyearID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.GetVendorCollections
            Return MyBase.Channel.GetVendorCollections(stateagencyID, fiscalyearID)
        End Function
        
        ''' <summary>
        ''' Returns a List(Of Fund) for one FiscalYearID. GetAllFunds and GetFundsExclude further
        ''' down take no arguments.
        ''' </summary>
        Public Function GetFundsAvailableForFiscalYear(ByVal FiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Fund) Implements FinanceDataService.IFinanceDataService.GetFundsAvailableForFiscalYear
            Return MyBase.Channel.GetFundsAvailableForFiscalYear(FiscalYearID)
        End Function
        
        ''' <summary>
        ''' The dates come first and StateAgencyID last. GetMonthEndClosesInRangeByStateAgency uses
        ''' the same order, while GetMonthEndClosesInRange puts the state agency first.
        ''' </summary>
        Public Function GetYearEndClosesInRangeByStateAgency(ByVal StartDate As Date, ByVal EndDate As Date, ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.YearEndClose) Implements FinanceDataService.IFinanceDataService.GetYearEndClosesInRangeByStateAgency
            Return MyBase.Channel.GetYearEndClosesInRangeByStateAgency(StartDate, EndDate, StateAgencyID)
        End Function
        
        ''' <summary>
        ''' Returns one YearEndClose for a FiscalYearID. GetYearEndClose further down takes a
        ''' ParticipationMonthID instead.
        ''' </summary>
        Public Function GetYearEndCloseByFiscalYear(ByVal FiscalYearID As Integer) As Crossroads.Model.YearEndClose Implements FinanceDataService.IFinanceDataService.GetYearEndCloseByFiscalYear
            Return MyBase.Channel.GetYearEndCloseByFiscalYear(FiscalYearID)
        End Function
        
        ''' <summary>
        ''' The fund-scoped form of GetFundYearsEndClose, with the same result type.
        ''' </summary>
        Public Function GetFundYearsEndCloseByFundID(ByVal FundID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FundYearEndClose) Implements FinanceDataService.IFinanceDataService.GetFundYearsEndCloseByFundID
            Return MyBase.Channel.GetFundYearsEndCloseByFundID(FundID)
        End Function
        
        ''' <summary>
        ''' Sends one FundYearEndClose and returns an Integer. The object passed in is not changed
        ''' by the call.
        ''' </summary>
        Public Function SaveOrUpdateFundYearEndClose(ByVal FundYear As Crossroads.Model.FundYearEndClose) As Integer Implements FinanceDataService.IFinanceDataService.SaveOrUpdateFundYearEndClose
            Return MyBase.Channel.SaveOrUpdateFundYearEndClose(FundYear)
        End Function
        
        ''' <summary>
        ''' Returns a System.Data.DataSet, which is serialized with its schema and tables, so large
        ''' results press on the binding's message size quota.
        ''' </summary>
        Public Function GenerateReport(ByVal stateagencyID As Integer, ByVal ParticipationMonth As Crossroads.Model.ParticipationMonth) As System.Data.DataSet Implements FinanceDataService.IFinanceDataService.GenerateReport
            Return MyBase.Channel.GenerateReport(stateagencyID, ParticipationMonth)
        End Function
        
        ''' <summary>
        ''' Sends three lists in one message: a flat List(Of MonthEndClose) and two lists of lists.
        ''' The client does not check that their lengths correspond, so any length rule between them
        ''' is enforced only by the service.
        ''' </summary>
        Public Function Upload798Report(ByVal MonthEndCloseList As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose), ByVal MonthEndCloseClinicList As System.Collections.Generic.List(Of System.Collections.Generic.List(Of Crossroads.Model.MonthEndCloseClinic)), ByVal MonthlyTotalWICCategoryList As System.Collections.Generic.List(Of System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory))) As Boolean Implements FinanceDataService.IFinanceDataService.Upload798Report
            Return MyBase.Channel.Upload798Report(MonthEndCloseList, MonthEndCloseClinicList, MonthlyTotalWICCategoryList)
        End Function
        
        ''' <summary>
        ''' EffectiveDate comes first and ClinicID second. The Integer result is a value type, never
        ''' Nothing.
        ''' </summary>
        Public Function GetCaseLoadByClinicID(ByVal EffectiveDate As Date, ByVal ClinicID As Integer) As Integer Implements FinanceDataService.IFinanceDataService.GetCaseLoadByClinicID
            Return MyBase.Channel.GetCaseLoadByClinicID(EffectiveDate, ClinicID)
        End Function
        
        ''' <summary>
        ''' Returns the List(Of RebateInvoicePurchaseDetail) for one RebateInvoiceID.
        ''' GetRebateInvoicePurchaseDetail below returns the same type from different inputs.
        ''' </summary>
        Public Function GetRebateInvoicePurchaseDetailsThatIsAlreadySaved(ByVal RebateInvoiceID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.RebateInvoicePurchaseDetail) Implements FinanceDataService.IFinanceDataService.GetRebateInvoicePurchaseDetailsThatIsAlreadySaved
            Return MyBase.Channel.GetRebateInvoicePurchaseDetailsThatIsAlreadySaved(RebateInvoiceID)
        End Function
        
        ''' <summary>
        ''' LastInvoiceDate is Nullable(Of Date), so Nothing sends no date, while redemptiondate is
        ''' required. ContractId is a String that may be Nothing, and it is passed on as such.
        ''' </summary>
        Public Function GetRebateInvoicePurchaseDetail(ByVal LastInvoiceDate As System.Nullable(Of Date), ByVal redemptiondate As Date, ByVal FormulaSupplierID As Integer, ByVal IsEBTEnabled As Boolean, ByVal ContractId As String) As System.Collections.Generic.List(Of Crossroads.Model.RebateInvoicePurchaseDetail) Implements FinanceDataService.IFinanceDataService.GetRebateInvoicePurchaseDetail
            Return MyBase.Channel.GetRebateInvoicePurchaseDetail(LastInvoiceDate, redemptiondate, FormulaSupplierID, IsEBTEnabled, ContractId)
        End Function
        
        ''' <summary>
        ''' Takes a yearTypeId Integer. GetPriorFiscalYear, GetNextFiscalYear and
        ''' GetCurrentFiscalYear take a YearTypeEnum instead, so these are not interchangeable
        ''' without a conversion.
        ''' </summary>
        Public Function GetLastFiscalYear(ByVal yearTypeId As Integer) As Crossroads.Model.FiscalYear Implements FinanceDataService.IFinanceDataService.GetLastFiscalYear
            Return MyBase.Channel.GetLastFiscalYear(yearTypeId)
        End Function
        
        ''' <summary>
        ''' FormulaSupplierID is Nullable(Of Integer): Nothing sends no supplier, which differs from
        ''' supplier 0. State is passed on as a plain String.
        ''' </summary>
        Public Function GenerateAndUploadRebateFile(ByVal State As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal FormulaSupplierID As System.Nullable(Of Integer)) As Boolean Implements FinanceDataService.IFinanceDataService.GenerateAndUploadRebateFile
            Return MyBase.Channel.GenerateAndUploadRebateFile(State, StartDate, EndDate, FormulaSupplierID)
        End Function
        
        ''' <summary>
        ''' The first six arguments travel one way. remaining, nextFilePiece and errorMessage are
        ''' ByRef and are overwritten from the reply when the call returns. Because remaining is
        ''' typed Object, whatever runtime type it holds must be one the serializer can handle, or
        ''' the call fails while the request is being built. Example: after the call, errorMessage
        ''' holds the reply's text, even if the caller had set it beforehand.
        ''' </summary>
        Public Function GenerateRebateInvoiceDetailFile(ByVal LastInvoiceDate As System.Nullable(Of Date), ByVal LastRedemptionDate As Date, ByVal IsEBT As Boolean, ByVal FormulaSupplierID As Integer, ByVal ContractId As String, ByVal RebateInvoiceID As Integer, ByRef remaining As Object, ByRef nextFilePiece As String, ByRef errorMessage As String) As Boolean Implements FinanceDataService.IFinanceDataService.GenerateRebateInvoiceDetailFile
            Return MyBase.Channel.GenerateRebateInvoiceDetailFile(LastInvoiceDate, LastRedemptionDate, IsEBT, FormulaSupplierID, ContractId, RebateInvoiceID, remaining, nextFilePiece, errorMessage)
        End Function
        
        ''' <summary>
        ''' A parameterless operation returning a Boolean. The client passes on no context, so
        ''' everything it acts on is chosen by the service.
        ''' </summary>
        Public Function GenerateandUpdateGADLOCData() As Boolean Implements FinanceDataService.IFinanceDataService.GenerateandUpdateGADLOCData
            Return MyBase.Channel.GenerateandUpdateGADLOCData
        End Function
        
        ''' <summary>
        ''' StateAgencyID first, then the start and end participation month IDs, all Integers.
        ''' GetMonthEndCloseClinicListInRangeByParticipationMonth below swaps the first argument for
        ''' a ClinicID.
        ''' </summary>
        Public Function GetMonthEndClosesInRangeByParticipationMonth(ByVal StateAgencyID As Integer, ByVal StartParticipationMonthID As Integer, ByVal EndParticipationMonthID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose) Implements FinanceDataService.IFinanceDataService.GetMonthEndClosesInRangeByParticipationMonth
            Return MyBase.Channel.GetMonthEndClosesInRangeByParticipationMonth(StateAgencyID, StartParticipationMonthID, EndParticipationMonthID)
        End Function
        
        ''' <summary>
        ''' The same range shape as the method above, keyed by ClinicID, returning
        ''' MonthEndCloseClinic rows.
        ''' </summary>
        Public Function GetMonthEndCloseClinicListInRangeByParticipationMonth(ByVal ClinicID As Integer, ByVal StartParticipationMonthID As Integer, ByVal EndParticipationMonthID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthEndCloseClinic) Implements FinanceDataService.IFinanceDataService.GetMonthEndCloseClinicListInRangeByParticipationMonth
            Return MyBase.Channel.GetMonthEndCloseClinicListInRangeByParticipationMonth(ClinicID, StartParticipationMonthID, EndParticipationMonthID)
        End Function
        
        ''' <summary>
        ''' clinicId and localagencyId are both Nullable(Of Integer), so either, both or neither can
        ''' be sent as no value. The client does not require that exactly one be set.
        ''' </summary>
        Public Function CheckforClinicorLocalAgencyThresholdOverflow(ByVal clinicId As System.Nullable(Of Integer), ByVal localagencyId As System.Nullable(Of Integer)) As Boolean Implements FinanceDataService.IFinanceDataService.CheckforClinicorLocalAgencyThresholdOverflow
            Return MyBase.Channel.CheckforClinicorLocalAgencyThresholdOverflow(clinicId, localagencyId)
        End Function
        
        ''' <summary>
        ''' clinicId comes first, then startdate. It returns one CaseloadClinic, or Nothing.
        ''' </summary>
        Public Function GetCaseLoadClinicbyClinicId(ByVal clinicId As Integer, ByVal startdate As Date) As Crossroads.Model.CaseloadClinic Implements FinanceDataService.IFinanceDataService.GetCaseLoadClinicbyClinicId
            Return MyBase.Channel.GetCaseLoadClinicbyClinicId(clinicId, startdate)
        End Function
        
        ''' <summary>
        ''' The local agency form of the method above, with the same ID-then-date order.
        ''' </summary>
        Public Function GetCaseLoadLocalagencybyLocalAgencyId(ByVal localagencyId As Integer, ByVal startdate As Date) As Crossroads.Model.CaseloadLocalAgency Implements FinanceDataService.IFinanceDataService.GetCaseLoadLocalagencybyLocalAgencyId
            Return MyBase.Channel.GetCaseLoadLocalagencybyLocalAgencyId(localagencyId, startdate)
        End Function
        
        ''' <summary>
        ''' stateAgencyID comes first here, the reverse of GetMonthClosed further down, which takes
        ''' ParticipationMonthID first. Both return a MonthEndClose.
        ''' </summary>
        Public Function GetMonthEndCloseByParticipationMonth(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Crossroads.Model.MonthEndClose Implements FinanceDataService.IFinanceDataService.GetMonthEndCloseByParticipationMonth
            Return MyBase.Channel.GetMonthEndCloseByParticipationMonth(stateAgencyID, participationMonthID)
        End Function
        
        ''' <summary>
        ''' Takes stateagencyid, LastRedemptionDate and FormulaSupplierID and returns a Decimal.
        ''' </summary>
        Public Function PreviousClosedMonthsTotalInvoiceAmount(ByVal stateagencyid As Integer, ByVal LastRedemptionDate As Date, ByVal FormulaSupplierID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.PreviousClosedMonthsTotalInvoiceAmount
            Return MyBase.Channel.PreviousClosedMonthsTotalInvoiceAmount(stateagencyid, LastRedemptionDate, FormulaSupplierID)
        End Function
        
        ''' <summary>
        ''' Returns every FundBudget for the three IDs. GetFundBudget and SaveFundBudget further
        ''' down work with single records.
        ''' </summary>
        Public Function GetFundBudgetVersions(ByVal stateAgencyID As Integer, ByVal fundID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FundBudget) Implements FinanceDataService.IFinanceDataService.GetFundBudgetVersions
            Return MyBase.Channel.GetFundBudgetVersions(stateAgencyID, fundID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' localAgencyID is Nullable(Of Integer), so Nothing sends no local agency. The result is
        ''' keyed by the ExpenseRevenueCategory.Category enum, so each category appears at most
        ''' once.
        ''' </summary>
        Public Function GetLatestFundBudgetAmounts(ByVal stateAgencyID As Integer, ByVal localAgencyID As System.Nullable(Of Integer), ByVal fundID As Integer, ByVal fiscalYearID As Integer, ByVal asOfDate As Date) As System.Collections.Generic.Dictionary(Of Crossroads.Model.Lookup.ExpenseRevenueCategory.Category, Decimal) Implements FinanceDataService.IFinanceDataService.GetLatestFundBudgetAmounts
            Return MyBase.Channel.GetLatestFundBudgetAmounts(stateAgencyID, localAgencyID, fundID, fiscalYearID, asOfDate)
        End Function
        
        ''' <summary>
        ''' Single FundBudget by ID, or Nothing.
        ''' </summary>
        Public Function GetFundBudget(ByVal fundBudgetID As Integer) As Crossroads.Model.FundBudget Implements FinanceDataService.IFinanceDataService.GetFundBudget
            Return MyBase.Channel.GetFundBudget(fundBudgetID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer for the saved FundBudget. The caller's object does not receive any ID
        ''' the service assigns.
        ''' </summary>
        Public Function SaveFundBudget(ByVal fundBudget As Crossroads.Model.FundBudget) As Integer Implements FinanceDataService.IFinanceDataService.SaveFundBudget
            Return MyBase.Channel.SaveFundBudget(fundBudget)
        End Function
        
        ''' <summary>
        ''' Takes two Strings, communicationTemplateType and communicationTypeName. It returns a
        ''' CommunicationTemplate, which can then be passed to FinanceCommunicationMailMerge below.
        ''' </summary>
        Public Function GetCommunicationTypeByCommunicationTemplateType(ByVal communicationTemplateType As String, ByVal communicationTypeName As String) As Crossroads.Model.CommunicationTemplate Implements FinanceDataService.IFinanceDataService.GetCommunicationTypeByCommunicationTemplateType
            Return MyBase.Channel.GetCommunicationTypeByCommunicationTemplateType(communicationTemplateType, communicationTypeName)
        End Function
        
        ''' <summary>
        ''' Sends a CommunicationQueue and a CommunicationTemplate and returns a String. The client
        ''' makes no local change to either object.
        ''' </summary>
        Public Function FinanceCommunicationMailMerge(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue, ByVal CommunicationTemplate As Crossroads.Model.CommunicationTemplate) As String Implements FinanceDataService.IFinanceDataService.FinanceCommunicationMailMerge
            Return MyBase.Channel.FinanceCommunicationMailMerge(CommunicationQueue, CommunicationTemplate)
        End Function
        
        ''' <summary>
        ''' Counts sanctions with a SanctionFilter. It pairs with GetSanctionPage, and the same
        ''' filter must be built for both calls.
        ''' </summary>
        Public Function GetSanctionRecordCount(ByVal filter As Crossroads.Model.SanctionFilter) As Integer Implements FinanceDataService.IFinanceDataService.GetSanctionRecordCount
            Return MyBase.Channel.GetSanctionRecordCount(filter)
        End Function
        
        ''' <summary>
        ''' The paged sanction query, with the same parameter layout as the other page methods here:
        ''' startRecord, recordCount, sortFields, filter.
        ''' </summary>
        Public Function GetSanctionPage(ByVal startRecord As Integer, ByVal recordCount As Integer, ByVal sortFields As System.Collections.Generic.List(Of Crossroads.Model.SortDescription), ByVal filter As Crossroads.Model.SanctionFilter) As System.Collections.Generic.List(Of Crossroads.Model.Sanction) Implements FinanceDataService.IFinanceDataService.GetSanctionPage
            Return MyBase.Channel.GetSanctionPage(startRecord, recordCount, sortFields, filter)
        End Function
        
        ''' <summary>
        ''' Counts with SanctionTransactionFilter, a separate filter type from SanctionFilter, so
        ''' the two kinds of filter cannot be mixed up at compile time.
        ''' </summary>
        Public Function GetSanctionTransactionRecordCount(ByVal filter As Crossroads.Model.SanctionTransactionFilter) As Integer Implements FinanceDataService.IFinanceDataService.GetSanctionTransactionRecordCount
            Return MyBase.Channel.GetSanctionTransactionRecordCount(filter)
        End Function
        
        ''' <summary>
        ''' The page counterpart for sanction transactions, returning List(Of SanctionTransaction).
        ''' </summary>
        Public Function GetSanctionTransactionPage(ByVal startRecord As Integer, ByVal recordCount As Integer, ByVal sortFields As System.Collections.Generic.List(Of Crossroads.Model.SortDescription), ByVal filter As Crossroads.Model.SanctionTransactionFilter) As System.Collections.Generic.List(Of Crossroads.Model.SanctionTransaction) Implements FinanceDataService.IFinanceDataService.GetSanctionTransactionPage
            Return MyBase.Channel.GetSanctionTransactionPage(startRecord, recordCount, sortFields, filter)
        End Function
        
        ''' <summary>
        ''' A Sub taking sanctionID and commentThreadID, both Integers, in that order.
        ''' </summary>
        Public Sub SaveSanctionCommentThreadID(ByVal sanctionID As Integer, ByVal commentThreadID As Integer) Implements FinanceDataService.IFinanceDataService.SaveSanctionCommentThreadID
            MyBase.Channel.SaveSanctionCommentThreadID(sanctionID, commentThreadID)
        End Sub
        
        ''' <summary>
        ''' Takes pretransactionID first and transactionID second. UnlinkSanctionPayment below takes
        ''' only the transactionID.
        ''' </summary>
        Public Sub LinkSanctionPayment(ByVal pretransactionID As Integer, ByVal transactionID As Integer) Implements FinanceDataService.IFinanceDataService.LinkSanctionPayment
            MyBase.Channel.LinkSanctionPayment(pretransactionID, transactionID)
        End Sub
        
        ''' <summary>
        ''' Takes one transactionID. Nothing is returned, so whether a link existed is not reported
        ''' to the caller.
        ''' </summary>
        Public Sub UnlinkSanctionPayment(ByVal transactionID As Integer) Implements FinanceDataService.IFinanceDataService.UnlinkSanctionPayment
            MyBase.Channel.UnlinkSanctionPayment(transactionID)
        End Sub
        
        ''' <summary>
        ''' Saves a SanctionToPayment and returns an Integer. DeleteSanctionTransaction below takes
        ''' a sanctionToPaymentID.
        ''' </summary>
        Public Function SaveSanctionTransaction(ByVal transaction As Crossroads.Model.SanctionToPayment) As Integer Implements FinanceDataService.IFinanceDataService.SaveSanctionTransaction
            Return MyBase.Channel.SaveSanctionTransaction(transaction)
        End Function
        
        ''' <summary>
        ''' A Sub, so the caller gets no Boolean for the delete, unlike the Function-based deletes
        ''' elsewhere in this class.
        ''' </summary>
        Public Sub DeleteSanctionTransaction(ByVal sanctionToPaymentID As Integer) Implements FinanceDataService.IFinanceDataService.DeleteSanctionTransaction
            MyBase.Channel.DeleteSanctionTransaction(sanctionToPaymentID)
        End Sub
        
        ''' <summary>
        ''' The whole list of SanctionScannedDocument is sent at once, bounded by the binding's
        ''' message size quota. A List(Of Integer) comes back.
        ''' </summary>
        Public Function SaveSanctionScannedDocuments(ByVal documents As System.Collections.Generic.List(Of Crossroads.Model.SanctionScannedDocument)) As System.Collections.Generic.List(Of Integer) Implements FinanceDataService.IFinanceDataService.SaveSanctionScannedDocuments
            Return MyBase.Channel.SaveSanctionScannedDocuments(documents)
        End Function
        
        ''' <summary>
        ''' Returns the scanned documents for one sanctionID.
        ''' </summary>
        Public Function GetSanctionScannedDocuments(ByVal sanctionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.SanctionScannedDocument) Implements FinanceDataService.IFinanceDataService.GetSanctionScannedDocuments
            Return MyBase.Channel.GetSanctionScannedDocuments(sanctionID)
        End Function
        
        ''' <summary>
        ''' Takes vendorID, caseNumber, sanctionAmount and sanctionDate, and returns an Integer.
        ''' SaveFamilySanction below has the same parameter types with a family ID first.
        ''' </summary>
        Public Function SaveVendorSanction(ByVal vendorID As Integer, ByVal caseNumber As String, ByVal sanctionAmount As Decimal, ByVal sanctionDate As Date) As Integer Implements FinanceDataService.IFinanceDataService.SaveVendorSanction
            Return MyBase.Channel.SaveVendorSanction(vendorID, caseNumber, sanctionAmount, sanctionDate)
        End Function
        
        ''' <summary>
        ''' Has the same signatures as SaveVendorSanction, so passing a vendor ID here type-checks
        ''' without complaint.
        ''' </summary>
        Public Function SaveFamilySanction(ByVal FamilyID As Integer, ByVal CaseNumber As String, ByVal SanctionAmount As Decimal, ByVal SanctionDate As Date) As Integer Implements FinanceDataService.IFinanceDataService.SaveFamilySanction
            Return MyBase.Channel.SaveFamilySanction(FamilyID, CaseNumber, SanctionAmount, SanctionDate)
        End Function
        
        ''' <summary>
        ''' A parameterless Boolean operation. Any timeout is the one set on the binding for the
        ''' whole call.
        ''' </summary>
        Public Function GenerateAndTransmitMedicaidClaims837File() As Boolean Implements FinanceDataService.IFinanceDataService.GenerateAndTransmitMedicaidClaims837File
            Return MyBase.Channel.GenerateAndTransmitMedicaidClaims837File
        End Function
        
        ''' <summary>
        ''' A parameterless Boolean, like the method above, and independent of it on the client
        ''' side.
        ''' </summary>
        Public Function RetrieveAndProcessMedicaidAdvice835File() As Boolean Implements FinanceDataService.IFinanceDataService.RetrieveAndProcessMedicaidAdvice835File
            Return MyBase.Channel.RetrieveAndProcessMedicaidAdvice835File
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns the service's Boolean.
        ''' </summary>
        Public Function HasLevelInfoForStatePreviousFiscalYears() As Boolean Implements FinanceDataService.IFinanceDataService.HasLevelInfoForStatePreviousFiscalYears
            Return MyBase.Channel.HasLevelInfoForStatePreviousFiscalYears
        End Function
        
        ''' <summary>
        ''' SelectedLevel is a Crossroads.Model.LevelEnum, and IsExpenses and IsRevenues are
        ''' independent Booleans. The client does not stop both being True or both False.
        ''' </summary>
        Public Function GetLevelInfoCountByLevelID(ByVal SelectedFiscalYearID As Integer, ByVal SelectedLevel As Crossroads.Model.LevelEnum, ByVal SelectedLevelIDToBeReplaced As Integer, ByVal IsExpenses As Boolean, ByVal IsRevenues As Boolean) As Integer Implements FinanceDataService.IFinanceDataService.GetLevelInfoCountByLevelID
            Return MyBase.Channel.GetLevelInfoCountByLevelID(SelectedFiscalYearID, SelectedLevel, SelectedLevelIDToBeReplaced, IsExpenses, IsRevenues)
        End Function
        
        ''' <summary>
        ''' Carries the same fiscal year, level and flag arguments as GetLevelInfoCountByLevelID,
        ''' plus ExistingLevelID and NewLevelID, both Integers in that order.
        ''' </summary>
        Public Function UpdateLevelInfoWithReplacedCode(ByVal SelectedFiscalYearID As Integer, ByVal SelectedLevel As Crossroads.Model.LevelEnum, ByVal ExistingLevelID As Integer, ByVal NewLevelID As Integer, ByVal IsExpenses As Boolean, ByVal IsRevenues As Boolean) As Boolean Implements FinanceDataService.IFinanceDataService.UpdateLevelInfoWithReplacedCode
            Return MyBase.Channel.UpdateLevelInfoWithReplacedCode(SelectedFiscalYearID, SelectedLevel, ExistingLevelID, NewLevelID, IsExpenses, IsRevenues)
        End Function
        
        ''' <summary>
        ''' Takes one GrantID and returns the service's Boolean.
        ''' </summary>
        Public Function FinishSoftDeletionOfGrant(ByVal GrantID As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.FinishSoftDeletionOfGrant
            Return MyBase.Channel.FinishSoftDeletionOfGrant(GrantID)
        End Function
        
        ''' <summary>
        ''' FundID comes first, then fiscalYearID. It returns the List(Of Grant) type that
        ''' GetAllGrants also returns.
        ''' </summary>
        Public Function GetGrantsByFundIDAndFiscalYear(ByVal FundID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Grant) Implements FinanceDataService.IFinanceDataService.GetGrantsByFundIDAndFiscalYear
            Return MyBase.Channel.GetGrantsByFundIDAndFiscalYear(FundID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' Sends a List(Of Integer) of grant IDs plus one Date and returns a single Decimal. A
        ''' Nothing list travels as null.
        ''' </summary>
        Public Function GetGrantAwardDocumentsByGrants(ByVal GrantIds As System.Collections.Generic.List(Of Integer), ByVal Receiveddate As Date) As Decimal Implements FinanceDataService.IFinanceDataService.GetGrantAwardDocumentsByGrants
            Return MyBase.Channel.GetGrantAwardDocumentsByGrants(GrantIds, Receiveddate)
        End Function
        
        ''' <summary>
        ''' The file is a List(Of Byte) and is serialized element by element, so large files can
        ''' exceed the binding's quota. The returned String is the only result.
        ''' </summary>
        Public Function SaveSF425ReportinServer(ByVal File As System.Collections.Generic.List(Of Byte), ByVal ReportingEndDate As Date, ByVal Is425A As Boolean) As String Implements FinanceDataService.IFinanceDataService.SaveSF425ReportinServer
            Return MyBase.Channel.SaveSF425ReportinServer(File, ReportingEndDate, Is425A)
        End Function
        
        ''' <summary>
        ''' Takes five arguments, including two Strings and a Date, and returns a Boolean. A Nothing
        ''' Name or Description is sent as null.
        ''' </summary>
        Public Function IsPotentialEligibleFileDuplicate(ByVal Name As String, ByVal estimateddate As Date, ByVal RepresentedYear As Integer, ByVal Description As String, ByVal UnitType As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.IsPotentialEligibleFileDuplicate
            Return MyBase.Channel.IsPotentialEligibleFileDuplicate(Name, estimateddate, RepresentedYear, Description, UnitType)
        End Function
        
        ''' <summary>
        ''' A parameterless Integer result, never Nothing.
        ''' </summary>
        Public Function CalculateEstimatedRebateInvoicePaymentDayOfMonth() As Integer Implements FinanceDataService.IFinanceDataService.CalculateEstimatedRebateInvoicePaymentDayOfMonth
            Return MyBase.Channel.CalculateEstimatedRebateInvoicePaymentDayOfMonth
        End Function
        
        ''' <summary>
        ''' Takes three Integers: SelectedLevelTypeID, SelectedLevelTypeValue and EligibledataSet.
        ''' </summary>
        Public Function GetPotentialEligibleDetailCountByLevelType(ByVal SelectedLevelTypeID As Integer, ByVal SelectedLevelTypeValue As Integer, ByVal EligibledataSet As Integer) As Integer Implements FinanceDataService.IFinanceDataService.GetPotentialEligibleDetailCountByLevelType
            Return MyBase.Channel.GetPotentialEligibleDetailCountByLevelType(SelectedLevelTypeID, SelectedLevelTypeValue, EligibledataSet)
        End Function
        
        ''' <summary>
        ''' Takes eleven arguments in a fixed order, six of them Strings. A misplaced String still
        ''' compiles, so callers should keep the order exactly. The result is an immutable Tuple of
        ''' StateAccountingError and String, read through Item1 and Item2.
        ''' </summary>
        Public Function ProcessWebStateAccountingTransaction(ByVal auditId As String, ByVal level1 As String, ByVal level2 As String, ByVal level3 As String, ByVal level4 As String, ByVal documentKey As String, ByVal effectiveDate As Date, ByVal amount As Decimal, ByVal recordType As Crossroads.Model.AccountingFileType, ByVal DescriptionOfTransaction As String, ByVal LocalAgencyCode As String) As System.Tuple(Of Crossroads.Model.StateAccountingError, String) Implements FinanceDataService.IFinanceDataService.ProcessWebStateAccountingTransaction
            Return MyBase.Channel.ProcessWebStateAccountingTransaction(auditId, level1, level2, level3, level4, documentKey, effectiveDate, amount, recordType, DescriptionOfTransaction, LocalAgencyCode)
        End Function
        
        ''' <summary>
        ''' Returns the FundConversionToScannedDocument list for one FundConversionID, the read side
        ''' of SaveFundConversionScannedFileInformation.
        ''' </summary>
        Public Function GetFundConversionScannedDocuments(ByVal FundConversionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FundConversionToScannedDocument) Implements FinanceDataService.IFinanceDataService.GetFundConversionScannedDocuments
            Return MyBase.Channel.GetFundConversionScannedDocuments(FundConversionID)
        End Function
        
        ''' <summary>
        ''' The read side of SaveYearEndConversionScannedFileInformation, keyed by
        ''' YearEndConversionID.
        ''' </summary>
        Public Function GetYearEndConversionToScannedDocuments(ByVal YearEndConversionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.YearEndConversionToScannedDocument) Implements FinanceDataService.IFinanceDataService.GetYearEndConversionToScannedDocuments
            Return MyBase.Channel.GetYearEndConversionToScannedDocuments(YearEndConversionID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer for the saved StateAgencyInvoiceSetting.
        ''' </summary>
        Public Function SaveOrUpdateStateAgencyInvoiceSetting(ByVal StateAgencyInvoiceSetting As Crossroads.Model.StateAgencyInvoiceSetting) As Integer Implements FinanceDataService.IFinanceDataService.SaveOrUpdateStateAgencyInvoiceSetting
            Return MyBase.Channel.SaveOrUpdateStateAgencyInvoiceSetting(StateAgencyInvoiceSetting)
        End Function
        
        ''' <summary>
        ''' The local agency form of GetMonthEndCloseClinicListInRangeByParticipationMonth, with the
        ''' same start and end month arguments.
        ''' </summary>
        Public Function GetMonthEndCloseClinicListInRangeByParticipationMonthAndLocalAgency(ByVal LocalAgencyID As Integer, ByVal StartParticipationMonthID As Integer, ByVal EndParticipationMonthID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthEndCloseClinic) Implements FinanceDataService.IFinanceDataService.GetMonthEndCloseClinicListInRangeByParticipationMonthAndLocalAgency
            Return MyBase.Channel.GetMonthEndCloseClinicListInRangeByParticipationMonthAndLocalAgency(LocalAgencyID, StartParticipationMonthID, EndParticipationMonthID)
        End Function
        
        ''' <summary>
        ''' A parameterless Boolean. SearchUnallocatedTransactions further down takes criteria,
        ''' while this sends none.
        ''' </summary>
        Public Function ReprocessUnallocatedTransactions() As Boolean Implements FinanceDataService.IFinanceDataService.ReprocessUnallocatedTransactions
            Return MyBase.Channel.ReprocessUnallocatedTransactions
        End Function
        
        ''' <summary>
        ''' A parameterless Boolean; no file name or path passes through the client.
        ''' </summary>
        Public Function ProcessAidtoCountiesFile() As Boolean Implements FinanceDataService.IFinanceDataService.ProcessAidtoCountiesFile
            Return MyBase.Channel.ProcessAidtoCountiesFile
        End Function
        
        ''' <summary>
        ''' Returns one FtpConfig for a FormulaSupplierID, or Nothing.
        ''' </summary>
        Public Function GetFtpConfigByFormulaSupplierID(ByVal FormulaSupplierID As Integer) As Crossroads.Model.FtpConfig Implements FinanceDataService.IFinanceDataService.GetFtpConfigByFormulaSupplierID
            Return MyBase.Channel.GetFtpConfigByFormulaSupplierID(FormulaSupplierID)
        End Function
        
        ''' <summary>
        ''' Sends the FtpConfig and then FormulaSupplierID, and returns a FormulaSupplierToFtpConfig
        ''' rather than the FtpConfig passed in.
        ''' </summary>
        Public Function InsertOrUpdateFormulaSupplierToFtpConfig(ByVal FtpConfig As Crossroads.Model.FtpConfig, ByVal FormulaSupplierID As Integer) As Crossroads.Model.FormulaSupplierToFtpConfig Implements FinanceDataService.IFinanceDataService.InsertOrUpdateFormulaSupplierToFtpConfig
            Return MyBase.Channel.InsertOrUpdateFormulaSupplierToFtpConfig(FtpConfig, FormulaSupplierID)
        End Function
        
        ''' <summary>
        ''' localAgencyID comes first, then fiscalYearID, and the result is an Integer.
        ''' </summary>
        Public Function GetUnpublishedCaseloadAssignmentLocalAgency(ByVal localAgencyID As Integer, ByVal fiscalYearID As Integer) As Integer Implements FinanceDataService.IFinanceDataService.GetUnpublishedCaseloadAssignmentLocalAgency
            Return MyBase.Channel.GetUnpublishedCaseloadAssignmentLocalAgency(localAgencyID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' Adds TrialAllocationname, a String that may be Nothing, to the local agency and fiscal
        ''' year IDs.
        ''' </summary>
        Public Function GetCaseloadTrialAssignmentLocalAgency(ByVal localAgencyID As Integer, ByVal fiscalYearID As Integer, ByVal TrialAllocationname As String) As Integer Implements FinanceDataService.IFinanceDataService.GetCaseloadTrialAssignmentLocalAgency
            Return MyBase.Channel.GetCaseloadTrialAssignmentLocalAgency(localAgencyID, fiscalYearID, TrialAllocationname)
        End Function
        
        ''' <summary>
        ''' Takes clinicID, then fiscalYearId, and returns an Integer.
        ''' </summary>
        Public Function GetCaseloadAssignmentClinic(ByVal clinicID As Integer, ByVal fiscalYearId As Integer) As Integer Implements FinanceDataService.IFinanceDataService.GetCaseloadAssignmentClinic
            Return MyBase.Channel.GetCaseloadAssignmentClinic(clinicID, fiscalYearId)
        End Function
        
        ''' <summary>
        ''' The parameter is spelled forecastComponentypeId. It returns the List(Of
        ''' ForecastComponent) type that GetAllForecastComponents returns unfiltered.
        ''' </summary>
        Public Function GetForeCastComponentsbytypeId(ByVal forecastComponentypeId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponent) Implements FinanceDataService.IFinanceDataService.GetForeCastComponentsbytypeId
            Return MyBase.Channel.GetForeCastComponentsbytypeId(forecastComponentypeId)
        End Function
        
        ''' <summary>
        ''' Returns the food category inflations for one foodCostInflationId.
        ''' </summary>
        Public Function GetForecastComponentFoodCategoryInflationsByFoodCostInflationID(ByVal foodCostInflationId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodCategoryInflation) Implements FinanceDataService.IFinanceDataService.GetForecastComponentFoodCategoryInflationsByFoodCostInflationID
            Return MyBase.Channel.GetForecastComponentFoodCategoryInflationsByFoodCostInflationID(foodCostInflationId)
        End Function
        
        ''' <summary>
        ''' A parameterless list of StateAgencyInvoice. GetLastStateAgencyInvoiceTransaction below
        ''' returns a single one.
        ''' </summary>
        Public Function GetStateAgencyInvoiceTransactions() As System.Collections.Generic.List(Of Crossroads.Model.StateAgencyInvoice) Implements FinanceDataService.IFinanceDataService.GetStateAgencyInvoiceTransactions
            Return MyBase.Channel.GetStateAgencyInvoiceTransactions
        End Function
        
        ''' <summary>
        ''' IsEBT is the only argument, a plain Boolean, so there is no "not specified" case.
        ''' </summary>
        Public Function GetLastStateAgencyInvoiceTransaction(ByVal IsEBT As Boolean) As Crossroads.Model.StateAgencyInvoice Implements FinanceDataService.IFinanceDataService.GetLastStateAgencyInvoiceTransaction
            Return MyBase.Channel.GetLastStateAgencyInvoiceTransaction(IsEBT)
        End Function
        
        ''' <summary>
        ''' AccountingPreTransactionCategory is an Integer, followed by two Dates.
        ''' GetTransactionsByStartDate further down takes only the two dates.
        ''' </summary>
        Public Function GetPreTransactionsByStartDate(ByVal AccountingPreTransactionCategory As Integer, ByVal PreviousInvoiceDate As Date, ByVal InvoiceDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingPreTransaction) Implements FinanceDataService.IFinanceDataService.GetPreTransactionsByStartDate
            Return MyBase.Channel.GetPreTransactionsByStartDate(AccountingPreTransactionCategory, PreviousInvoiceDate, InvoiceDate)
        End Function
        
        ''' <summary>
        ''' Single ForecastModel by ID, or Nothing.
        ''' </summary>
        Public Function GetForecastModelByID(ByVal forecastModelID As Integer) As Crossroads.Model.ForecastModel Implements FinanceDataService.IFinanceDataService.GetForecastModelByID
            Return MyBase.Channel.GetForecastModelByID(forecastModelID)
        End Function
        
        ''' <summary>
        ''' Returns all ForecastModel objects for one stateAgencyID.
        ''' </summary>
        Public Function GetAllForecastModels(ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ForecastModel) Implements FinanceDataService.IFinanceDataService.GetAllForecastModels
            Return MyBase.Channel.GetAllForecastModels(stateAgencyID)
        End Function
        
        ''' <summary>
        ''' Takes stateAgencyID and returns one ForecastModel rather than a list.
        ''' </summary>
        Public Function Get798ForecastModel(ByVal stateAgencyID As Integer) As Crossroads.Model.ForecastModel Implements FinanceDataService.IFinanceDataService.Get798ForecastModel
            Return MyBase.Channel.Get798ForecastModel(stateAgencyID)
        End Function
        
        ''' <summary>
        ''' The Boolean delete counterpart of AddOrUpdateForecastModel.
        ''' </summary>
        Public Function DeleteForecastModelByID(ByVal ForecastModelID As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.DeleteForecastModelByID
            Return MyBase.Channel.DeleteForecastModelByID(ForecastModelID)
        End Function
        
        ''' <summary>
        ''' Model travels one way. ExternalFactorIDCollection, CreatedBy and LastModifiedBy are
        ''' ByRef and are replaced by the reply's values. Example: a caller holding an AppUser in
        ''' CreatedBy before the call ends up with whatever AppUser the reply carried, possibly
        ''' Nothing, and it is a different instance from the one passed in.
        ''' </summary>
        Public Function AddOrUpdateForecastModel(ByVal Model As Crossroads.Model.ForecastModel, ByRef ExternalFactorIDCollection As System.Collections.Generic.List(Of Integer), ByRef CreatedBy As Crossroads.Model.AppUser, ByRef LastModifiedBy As Crossroads.Model.AppUser) As Integer Implements FinanceDataService.IFinanceDataService.AddOrUpdateForecastModel
            Return MyBase.Channel.AddOrUpdateForecastModel(Model, ExternalFactorIDCollection, CreatedBy, LastModifiedBy)
        End Function
        
        ''' <summary>
        ''' Returns an Integer for the saved StateAgencyInvoice.
        ''' </summary>
        Public Function SaveOrUpdateStateAgencyInvoice(ByVal StateAgencyInvoice As Crossroads.Model.StateAgencyInvoice) As Integer Implements FinanceDataService.IFinanceDataService.SaveOrUpdateStateAgencyInvoice
            Return MyBase.Channel.SaveOrUpdateStateAgencyInvoice(StateAgencyInvoice)
        End Function
        
        ''' <summary>
        ''' Returns an Integer-to-String map. GetExternalFactorByID below fetches the full object
        ''' for one of its keys.
        ''' </summary>
        Public Function GetExternalFactorNames() As System.Collections.Generic.Dictionary(Of Integer, String) Implements FinanceDataService.IFinanceDataService.GetExternalFactorNames
            Return MyBase.Channel.GetExternalFactorNames
        End Function
        
        ''' <summary>
        ''' Single ExternalFactor by ID, or Nothing.
        ''' </summary>
        Public Function GetExternalFactorByID(ByVal ID As Integer) As Crossroads.Model.ExternalFactor Implements FinanceDataService.IFinanceDataService.GetExternalFactorByID
            Return MyBase.Channel.GetExternalFactorByID(ID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer for the saved ExternalFactor.
        ''' </summary>
        Public Function SaveExternalFactor(ByVal factor As Crossroads.Model.ExternalFactor) As Integer Implements FinanceDataService.IFinanceDataService.SaveExternalFactor
            Return MyBase.Channel.SaveExternalFactor(factor)
        End Function
        
        ''' <summary>
        ''' Single ExternalFactorCorrelation by ID.
        ''' </summary>
        Public Function GetExternalFactorCorrelationByID(ByVal ID As Integer) As Crossroads.Model.ExternalFactorCorrelation Implements FinanceDataService.IFinanceDataService.GetExternalFactorCorrelationByID
            Return MyBase.Channel.GetExternalFactorCorrelationByID(ID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer for the saved correlation. The calculation methods further down take
        ''' an externalFactorCorrelationID.
        ''' </summary>
        Public Function SaveExternalFactorCorrelation(ByVal correlation As Crossroads.Model.ExternalFactorCorrelation) As Integer Implements FinanceDataService.IFinanceDataService.SaveExternalFactorCorrelation
            Return MyBase.Channel.SaveExternalFactorCorrelation(correlation)
        End Function
        
        ''' <summary>
        ''' A parameterless list. GetForeCastComponentsbytypeId above narrows the same type by a
        ''' type ID.
        ''' </summary>
        Public Function GetAllForecastComponents() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponent) Implements FinanceDataService.IFinanceDataService.GetAllForecastComponents
            Return MyBase.Channel.GetAllForecastComponents
        End Function
        
        ''' <summary>
        ''' Takes StateAgencyID and returns one MonthEndClose, or Nothing when the reply carries
        ''' none.
        ''' </summary>
        Public Function GetLastClosedMonth(ByVal StateAgencyID As Integer) As Crossroads.Model.MonthEndClose Implements FinanceDataService.IFinanceDataService.GetLastClosedMonth
            Return MyBase.Channel.GetLastClosedMonth(StateAgencyID)
        End Function
        
        ''' <summary>
        ''' Like GetLastClosedMonth, with a participationMonthID added after stateAgencyID.
        ''' </summary>
        Public Function GetLastClosedMonthBeforeGivenMonth(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Crossroads.Model.MonthEndClose Implements FinanceDataService.IFinanceDataService.GetLastClosedMonthBeforeGivenMonth
            Return MyBase.Channel.GetLastClosedMonthBeforeGivenMonth(stateAgencyID, participationMonthID)
        End Function
        
        ''' <summary>
        ''' Returns a List(Of Integer) of IDs for one stateAgencyID, with no other details attached.
        ''' </summary>
        Public Function GetClosedParticipationMonthIDs(ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of Integer) Implements FinanceDataService.IFinanceDataService.GetClosedParticipationMonthIDs
            Return MyBase.Channel.GetClosedParticipationMonthIDs(stateAgencyID)
        End Function
        
        ''' <summary>
        ''' The result maps an Integer key to an Integer value, so each key occurs once.
        ''' </summary>
        Public Function GetEbtFoodCategoryCounts(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As System.Collections.Generic.Dictionary(Of Integer, Integer) Implements FinanceDataService.IFinanceDataService.GetEbtFoodCategoryCounts
            Return MyBase.Channel.GetEbtFoodCategoryCounts(stateAgencyID, participationMonthID)
        End Function
        
        ''' <summary>
        ''' Takes ExpenseRevenueCategoryID and FiscalYearID and returns a single Integer, never
        ''' Nothing.
        ''' </summary>
        Public Function GetFundIDByExpenseRevenueCategory(ByVal ExpenseRevenueCategoryID As Integer, ByVal FiscalYearID As Integer) As Integer Implements FinanceDataService.IFinanceDataService.GetFundIDByExpenseRevenueCategory
            Return MyBase.Channel.GetFundIDByExpenseRevenueCategory(ExpenseRevenueCategoryID, FiscalYearID)
        End Function
        
        ''' <summary>
        ''' Like the method above, but takes a Date in place of the fiscal year ID.
        ''' </summary>
        Public Function GetFundIDByExpenseRevenueCategoryAndDate(ByVal ExpenseRevenueCategoryID As Integer, ByVal currentDate As Date) As Integer Implements FinanceDataService.IFinanceDataService.GetFundIDByExpenseRevenueCategoryAndDate
            Return MyBase.Channel.GetFundIDByExpenseRevenueCategoryAndDate(ExpenseRevenueCategoryID, currentDate)
        End Function
        
        ''' <summary>
        ''' Returns every ID as a List(Of Integer) for one category, where the two methods above
        ''' return a single Integer.
        ''' </summary>
        Public Function GetAllFundIDsByExpenseRevenueCategory(ByVal expenseRevenueCategoryID As Integer) As System.Collections.Generic.List(Of Integer) Implements FinanceDataService.IFinanceDataService.GetAllFundIDsByExpenseRevenueCategory
            Return MyBase.Channel.GetAllFundIDsByExpenseRevenueCategory(expenseRevenueCategoryID)
        End Function
        
        ''' <summary>
        ''' A parameterless list of ForecastComponentSeasonalityFoodCost, the type that
        ''' SaveorUpdateForecastComponentSeasonalityFoodCost accepts and returns.
        ''' </summary>
        Public Function GetForecastComponentSeasonalityFoodCostList() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentSeasonalityFoodCost) Implements FinanceDataService.IFinanceDataService.GetForecastComponentSeasonalityFoodCostList
            Return MyBase.Channel.GetForecastComponentSeasonalityFoodCostList
        End Function
        
        ''' <summary>
        ''' A parameterless list of ForecastComponentParticipationTrendByMonth.
        ''' GetAllParticipationTrendByMonthForecastComponents further down returns the same type.
        ''' </summary>
        Public Function GetForecastComponentParticipationTrendByMonthList() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentParticipationTrendByMonth) Implements FinanceDataService.IFinanceDataService.GetForecastComponentParticipationTrendByMonthList
            Return MyBase.Channel.GetForecastComponentParticipationTrendByMonthList
        End Function
        
        ''' <summary>
        ''' Sends a List(Of GrantAllocation) and a stateAgencyID and returns a Boolean. The list is
        ''' serialized in full.
        ''' </summary>
        Public Function DoMatchingStateFMAdminFundsExist(ByVal grantAllocations As System.Collections.Generic.List(Of Crossroads.Model.GrantAllocation), ByVal stateAgencyID As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.DoMatchingStateFMAdminFundsExist
            Return MyBase.Channel.DoMatchingStateFMAdminFundsExist(grantAllocations, stateAgencyID)
        End Function
        
        ''' <summary>
        ''' A parameterless list. DeleteForecastComponentExternalFactorbyId further down takes one
        ''' of its IDs.
        ''' </summary>
        Public Function GetForecastComponentExternalFactors() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentExternalFactor) Implements FinanceDataService.IFinanceDataService.GetForecastComponentExternalFactors
            Return MyBase.Channel.GetForecastComponentExternalFactors
        End Function
        
        ''' <summary>
        ''' Single ForecastComponent by ID. SaveorUpdateForecastComponent further down returns the
        ''' same type.
        ''' </summary>
        Public Function GetForecastComponentbyId(ByVal forecastComponentId As Integer) As Crossroads.Model.ForecastComponent Implements FinanceDataService.IFinanceDataService.GetForecastComponentbyId
            Return MyBase.Channel.GetForecastComponentbyId(forecastComponentId)
        End Function
        
        ''' <summary>
        ''' Takes firstDate and lastDate and returns StateAccountingPreTransaction rows, the type
        ''' that GetTransactionsByID returns singly.
        ''' </summary>
        Public Function GetTransactionsByStartDate(ByVal firstDate As Date, ByVal lastDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingPreTransaction) Implements FinanceDataService.IFinanceDataService.GetTransactionsByStartDate
            Return MyBase.Channel.GetTransactionsByStartDate(firstDate, lastDate)
        End Function
        
        ''' <summary>
        ''' A parameterless list. Its element type is the one
        ''' SaveorUpdateForecastComponentFoodCostInflation accepts and returns.
        ''' </summary>
        Public Function GetAllFoodCostInflationForecastComponents() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodCostInflation) Implements FinanceDataService.IFinanceDataService.GetAllFoodCostInflationForecastComponents
            Return MyBase.Channel.GetAllFoodCostInflationForecastComponents
        End Function
        
        ''' <summary>
        ''' Has the same signature and result type as
        ''' GetForecastComponentParticipationTrendByMonthList above; only the operation invoked
        ''' differs.
        ''' </summary>
        Public Function GetAllParticipationTrendByMonthForecastComponents() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentParticipationTrendByMonth) Implements FinanceDataService.IFinanceDataService.GetAllParticipationTrendByMonthForecastComponents
            Return MyBase.Channel.GetAllParticipationTrendByMonthForecastComponents
        End Function
        
        ''' <summary>
        ''' A parameterless list of ForecastComponentParticipationGrowth, the type that
        ''' AddOrUpdateForecastComponentParticipationGrowth sends.
        ''' </summary>
        Public Function GetAllParticipationGrowthForecastComponents() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentParticipationGrowth) Implements FinanceDataService.IFinanceDataService.GetAllParticipationGrowthForecastComponents
            Return MyBase.Channel.GetAllParticipationGrowthForecastComponents
        End Function
        
        ''' <summary>
        ''' A parameterless list of ForecastComponentWaitList.
        ''' </summary>
        Public Function GetAllWaitListForecastComponents() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentWaitList) Implements FinanceDataService.IFinanceDataService.GetAllWaitListForecastComponents
            Return MyBase.Channel.GetAllWaitListForecastComponents
        End Function
        
        ''' <summary>
        ''' The method name is spelled GetForecastCompenentRebateContractChangeByID and must be
        ''' called that way. It returns one record by ID.
        ''' </summary>
        Public Function GetForecastCompenentRebateContractChangeByID(ByVal ID As Integer) As Crossroads.Model.ForecastComponentRebateContractChange Implements FinanceDataService.IFinanceDataService.GetForecastCompenentRebateContractChangeByID
            Return MyBase.Channel.GetForecastCompenentRebateContractChangeByID(ID)
        End Function
        
        ''' <summary>
        ''' A parameterless list of ForecastComponentRebateContractChange.
        ''' </summary>
        Public Function GetAllRebateContractChangeForecastComponents() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentRebateContractChange) Implements FinanceDataService.IFinanceDataService.GetAllRebateContractChangeForecastComponents
            Return MyBase.Channel.GetAllRebateContractChangeForecastComponents
        End Function
        
        ''' <summary>
        ''' The save returns the object type itself. The caller should use the return value, since
        ''' the argument was sent as a copy.
        ''' </summary>
        Public Function SaveorUpdateForecastComponentSeasonalityFoodCost(ByVal forecastComponentSeasonalityFoodCost As Crossroads.Model.ForecastComponentSeasonalityFoodCost) As Crossroads.Model.ForecastComponentSeasonalityFoodCost Implements FinanceDataService.IFinanceDataService.SaveorUpdateForecastComponentSeasonalityFoodCost
            Return MyBase.Channel.SaveorUpdateForecastComponentSeasonalityFoodCost(forecastComponentSeasonalityFoodCost)
        End Function
        
        ''' <summary>
        ''' Returns an Integer. UpdateMonthEndClose below takes the same type and returns a Boolean,
        ''' so the two are not interchangeable.
        ''' </summary>
        Public Function SaveMonthEndClose(ByVal MonthEndClose As Crossroads.Model.MonthEndClose) As Integer Implements FinanceDataService.IFinanceDataService.SaveMonthEndClose
            Return MyBase.Channel.SaveMonthEndClose(MonthEndClose)
        End Function
        
        ''' <summary>
        ''' The update form, returning the service's Boolean.
        ''' </summary>
        Public Function UpdateMonthEndClose(ByVal MonthEndClose As Crossroads.Model.MonthEndClose) As Boolean Implements FinanceDataService.IFinanceDataService.UpdateMonthEndClose
            Return MyBase.Channel.UpdateMonthEndClose(MonthEndClose)
        End Function
        
        ''' <summary>
        ''' Returns all MonthEndClose records for one StateAgencyID.
        ''' </summary>
        Public Function GetAllClosedMonths(ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose) Implements FinanceDataService.IFinanceDataService.GetAllClosedMonths
            Return MyBase.Channel.GetAllClosedMonths(StateAgencyID)
        End Function
        
        ''' <summary>
        ''' Takes ParticipationMonthID and returns one FiscalYear, or Nothing.
        ''' </summary>
        Public Function GetClosedFiscalYear(ByVal ParticipationMonthID As Integer) As Crossroads.Model.FiscalYear Implements FinanceDataService.IFinanceDataService.GetClosedFiscalYear
            Return MyBase.Channel.GetClosedFiscalYear(ParticipationMonthID)
        End Function
        
        ''' <summary>
        ''' Save and update return the full object, following the same pattern as the seasonality
        ''' and food cost inflation saves.
        ''' </summary>
        Public Function SaveorUpdateForecastComponentParticipationTrendByMonth(ByVal forecastComponentParticipationTrendByMonth As Crossroads.Model.ForecastComponentParticipationTrendByMonth) As Crossroads.Model.ForecastComponentParticipationTrendByMonth Implements FinanceDataService.IFinanceDataService.SaveorUpdateForecastComponentParticipationTrendByMonth
            Return MyBase.Channel.SaveorUpdateForecastComponentParticipationTrendByMonth(forecastComponentParticipationTrendByMonth)
        End Function
        
        ''' <summary>
        ''' Boolean delete by Integer Id for the trend-by-month components.
        ''' </summary>
        Public Function DeleteForecastComponentParticipationTrendByMonthbyId(ByVal Id As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.DeleteForecastComponentParticipationTrendByMonthbyId
            Return MyBase.Channel.DeleteForecastComponentParticipationTrendByMonthbyId(Id)
        End Function
        
        ''' <summary>
        ''' Boolean delete by Integer Id for the seasonality food cost components.
        ''' </summary>
        Public Function DeleteForecastComponentSeasonalityFoodCostbyId(ByVal Id As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.DeleteForecastComponentSeasonalityFoodCostbyId
            Return MyBase.Channel.DeleteForecastComponentSeasonalityFoodCostbyId(Id)
        End Function
        
        ''' <summary>
        ''' Returns the saved ForecastComponentFoodCostInflation object rather than an ID.
        ''' </summary>
        Public Function SaveorUpdateForecastComponentFoodCostInflation(ByVal forecastComponentFoodCostInflation As Crossroads.Model.ForecastComponentFoodCostInflation) As Crossroads.Model.ForecastComponentFoodCostInflation Implements FinanceDataService.IFinanceDataService.SaveorUpdateForecastComponentFoodCostInflation
            Return MyBase.Channel.SaveorUpdateForecastComponentFoodCostInflation(forecastComponentFoodCostInflation)
        End Function
        
        ''' <summary>
        ''' Boolean delete for the food cost inflation records.
        ''' </summary>
        Public Function DeleteForecastComponentFoodCostInflationByID(ByVal forecastComponentFoodCostInflationId As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.DeleteForecastComponentFoodCostInflationByID
            Return MyBase.Channel.DeleteForecastComponentFoodCostInflationByID(forecastComponentFoodCostInflationId)
        End Function
        
        ''' <summary>
        ''' Returns an Integer, unlike the food cost inflation save above, which returns the object.
        ''' </summary>
        Public Function SaveorUpdateForecastComponentFoodCategoryInflation(ByVal forecastComponentFoodCategoryInflation As Crossroads.Model.ForecastComponentFoodCategoryInflation) As Integer Implements FinanceDataService.IFinanceDataService.SaveorUpdateForecastComponentFoodCategoryInflation
            Return MyBase.Channel.SaveorUpdateForecastComponentFoodCategoryInflation(forecastComponentFoodCategoryInflation)
        End Function
        
        ''' <summary>
        ''' Boolean delete for the food category inflation records.
        ''' </summary>
        Public Function DeleteForecastComponentFoodCategoryInflationByID(ByVal forecastComponentFoodCategoryInflationId As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.DeleteForecastComponentFoodCategoryInflationByID
            Return MyBase.Channel.DeleteForecastComponentFoodCategoryInflationByID(forecastComponentFoodCategoryInflationId)
        End Function
        
        ''' <summary>
        ''' Returns the saved ForecastComponent; any values the service assigns are visible only on
        ''' that returned object.
        ''' </summary>
        Public Function SaveorUpdateForecastComponent(ByVal forecastComponent As Crossroads.Model.ForecastComponent) As Crossroads.Model.ForecastComponent Implements FinanceDataService.IFinanceDataService.SaveorUpdateForecastComponent
            Return MyBase.Channel.SaveorUpdateForecastComponent(forecastComponent)
        End Function
        
        ''' <summary>
        ''' Single LevelInfo by ID, or Nothing.
        ''' </summary>
        Public Function GetLevelInfoByID(ByVal LevelInfoID As Integer) As Crossroads.Model.LevelInfo Implements FinanceDataService.IFinanceDataService.GetLevelInfoByID
            Return MyBase.Channel.GetLevelInfoByID(LevelInfoID)
        End Function
        
        ''' <summary>
        ''' FromDate and ToDate are Nullable(Of Date), so either end of the range can be left open
        ''' by sending Nothing. TransactionAmount is a plain Decimal and cannot be omitted.
        ''' </summary>
        Public Function SearchUnallocatedTransactions(ByVal AccountingPreTransactionCategory As Integer, ByVal FromDate As System.Nullable(Of Date), ByVal ToDate As System.Nullable(Of Date), ByVal TransactionAmount As Decimal) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingUnallocatedTransaction) Implements FinanceDataService.IFinanceDataService.SearchUnallocatedTransactions
            Return MyBase.Channel.SearchUnallocatedTransactions(AccountingPreTransactionCategory, FromDate, ToDate, TransactionAmount)
        End Function
        
        ''' <summary>
        ''' Sends the selected StateAccountingUnallocatedTransaction objects in full, not just their
        ''' IDs, and returns a Boolean.
        ''' </summary>
        Public Function DeleteUnallocatedTransacions(ByVal SelectedUnallocatedTransactions As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingUnallocatedTransaction)) As Boolean Implements FinanceDataService.IFinanceDataService.DeleteUnallocatedTransacions
            Return MyBase.Channel.DeleteUnallocatedTransacions(SelectedUnallocatedTransactions)
        End Function
        
        ''' <summary>
        ''' Has the same signature as SearchUnallocatedTransactions; only the operation invoked
        ''' differs.
        ''' </summary>
        Public Function SearchAllUnallocatedTransactions(ByVal AccountingPreTransactionCategory As Integer, ByVal FromDate As System.Nullable(Of Date), ByVal ToDate As System.Nullable(Of Date), ByVal TransactionAmount As Decimal) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingUnallocatedTransaction) Implements FinanceDataService.IFinanceDataService.SearchAllUnallocatedTransactions
            Return MyBase.Channel.SearchAllUnallocatedTransactions(AccountingPreTransactionCategory, FromDate, ToDate, TransactionAmount)
        End Function
        
        ''' <summary>
        ''' Takes a FiscalYear object followed by two Integer IDs and returns a Decimal.
        ''' </summary>
        Public Function GetNetRemainingBalance(ByVal fiscalyear As Crossroads.Model.FiscalYear, ByVal StateAgencyID As Integer, ByVal fundID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.GetNetRemainingBalance
            Return MyBase.Channel.GetNetRemainingBalance(fiscalyear, StateAgencyID, fundID)
        End Function
        
        ''' <summary>
        ''' Currentyear is an Integer and yeartype a YearTypeEnum. GetNextFiscalYear further down
        ''' has the identical signature.
        ''' </summary>
        Public Function GetPriorFiscalYear(ByVal Currentyear As Integer, ByVal yeartype As Crossroads.Model.YearTypeEnum) As Crossroads.Model.FiscalYear Implements FinanceDataService.IFinanceDataService.GetPriorFiscalYear
            Return MyBase.Channel.GetPriorFiscalYear(Currentyear, yeartype)
        End Function
        
        ''' <summary>
        ''' Takes a SpendForwardOrBackSpendHelperClass and returns one Integer. SaveForwardSpend
        ''' further down takes the same type but returns a List(Of Integer).
        ''' </summary>
        Public Function SaveBackSpend(ByVal backspend As Crossroads.Model.SpendForwardOrBackSpendHelperClass) As Integer Implements FinanceDataService.IFinanceDataService.SaveBackSpend
            Return MyBase.Channel.SaveBackSpend(backspend)
        End Function
        
        ''' <summary>
        ''' Boolean delete by Integer ID.
        ''' </summary>
        Public Function DeleteStateAccountingYearEndConversion(ByVal ID As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.DeleteStateAccountingYearEndConversion
            Return MyBase.Channel.DeleteStateAccountingYearEndConversion(ID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer for the saved StateAccountingAllocatedTransaction.
        ''' </summary>
        Public Function SaveorUpdateStateAccountingAllocatedTransaction(ByVal AllocatedTransaction As Crossroads.Model.StateAccountingAllocatedTransaction) As Integer Implements FinanceDataService.IFinanceDataService.SaveorUpdateStateAccountingAllocatedTransaction
            Return MyBase.Channel.SaveorUpdateStateAccountingAllocatedTransaction(AllocatedTransaction)
        End Function
        
        ''' <summary>
        ''' Returns an Integer for the saved StateAccountingTransaction.
        ''' </summary>
        Public Function SaveorUpdateStateAccountingTransaction(ByVal StateAccountingTransaction As Crossroads.Model.StateAccountingTransaction) As Integer Implements FinanceDataService.IFinanceDataService.SaveorUpdateStateAccountingTransaction
            Return MyBase.Channel.SaveorUpdateStateAccountingTransaction(StateAccountingTransaction)
        End Function
        
        ''' <summary>
        ''' Returns a List(Of Integer), where SaveBackSpend returns a single Integer for the same
        ''' argument type.
        ''' </summary>
        Public Function SaveForwardSpend(ByVal spendforward As Crossroads.Model.SpendForwardOrBackSpendHelperClass) As System.Collections.Generic.List(Of Integer) Implements FinanceDataService.IFinanceDataService.SaveForwardSpend
            Return MyBase.Channel.SaveForwardSpend(spendforward)
        End Function
        
        ''' <summary>
        ''' Has the same argument types as GetPriorFiscalYear, so only the method chosen decides
        ''' which year is asked for.
        ''' </summary>
        Public Function GetNextFiscalYear(ByVal Currentyear As Integer, ByVal yeartype As Crossroads.Model.YearTypeEnum) As Crossroads.Model.FiscalYear Implements FinanceDataService.IFinanceDataService.GetNextFiscalYear
            Return MyBase.Channel.GetNextFiscalYear(Currentyear, yeartype)
        End Function
        
        ''' <summary>
        ''' Takes a FiscalYear object and a fundID and returns one StateAccountingYearEndConversion,
        ''' or Nothing.
        ''' </summary>
        Public Function GetYearEndConversionforBackSpend(ByVal fiscalyear As Crossroads.Model.FiscalYear, ByVal fundID As Integer) As Crossroads.Model.StateAccountingYearEndConversion Implements FinanceDataService.IFinanceDataService.GetYearEndConversionforBackSpend
            Return MyBase.Channel.GetYearEndConversionforBackSpend(fiscalyear, fundID)
        End Function
        
        ''' <summary>
        ''' Takes an Integer category and a FiscalYear object.
        ''' </summary>
        Public Function GetUnallocatedTransactionsByFiscalYear(ByVal UnallocatedTransactionCategory As Integer, ByVal FiscalYear As Crossroads.Model.FiscalYear) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingUnallocatedTransaction) Implements FinanceDataService.IFinanceDataService.GetUnallocatedTransactionsByFiscalYear
            Return MyBase.Channel.GetUnallocatedTransactionsByFiscalYear(UnallocatedTransactionCategory, FiscalYear)
        End Function
        
        ''' <summary>
        ''' Takes ParticipationMonthID first and StateAgencyID second.
        ''' GetMonthEndCloseByParticipationMonth takes the same IDs in the opposite order.
        ''' </summary>
        Public Function GetMonthClosed(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Crossroads.Model.MonthEndClose Implements FinanceDataService.IFinanceDataService.GetMonthClosed
            Return MyBase.Channel.GetMonthClosed(ParticipationMonthID, StateAgencyID)
        End Function
        
        ''' <summary>
        ''' Boolean delete by Integer id.
        ''' </summary>
        Public Function DeleteForecastComponentExternalFactorbyId(ByVal id As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.DeleteForecastComponentExternalFactorbyId
            Return MyBase.Channel.DeleteForecastComponentExternalFactorbyId(id)
        End Function
        
        ''' <summary>
        ''' Takes four Integer IDs: correlation, state agency, participation month, start
        ''' participation month. CalculateForecastComponentExternalFactorParticipationAdjustment
        ''' below has the identical signature.
        ''' </summary>
        Public Function CalculateForecastComponentExternalFactorFoodCostAdjustment(ByVal externalFactorCorrelationID As Integer, ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer, ByVal startParticipationMonthID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.CalculateForecastComponentExternalFactorFoodCostAdjustment
            Return MyBase.Channel.CalculateForecastComponentExternalFactorFoodCostAdjustment(externalFactorCorrelationID, stateAgencyID, participationMonthID, startParticipationMonthID)
        End Function
        
        ''' <summary>
        ''' Differs from the food cost adjustment method above only in the operation invoked, and
        ''' also returns a Decimal.
        ''' </summary>
        Public Function CalculateForecastComponentExternalFactorParticipationAdjustment(ByVal externalFactorCorrelationID As Integer, ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer, ByVal startParticipationMonthID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.CalculateForecastComponentExternalFactorParticipationAdjustment
            Return MyBase.Channel.CalculateForecastComponentExternalFactorParticipationAdjustment(externalFactorCorrelationID, stateAgencyID, participationMonthID, startParticipationMonthID)
        End Function
        
        ''' <summary>
        ''' A parameterless FiscalYear result, which may be Nothing.
        ''' </summary>
        Public Function GetLastFiscalYearClosed() As Crossroads.Model.FiscalYear Implements FinanceDataService.IFinanceDataService.GetLastFiscalYearClosed
            Return MyBase.Channel.GetLastFiscalYearClosed
        End Function
        
        ''' <summary>
        ''' The yearType parameter here is an Integer, unlike the YearTypeEnum taken by
        ''' GetFiscalYear and GetCurrentFiscalYear.
        ''' </summary>
        Public Function GetFiscalYearByDate(ByVal dateInYear As Date, ByVal yearType As Integer) As Crossroads.Model.FiscalYear Implements FinanceDataService.IFinanceDataService.GetFiscalYearByDate
            Return MyBase.Channel.GetFiscalYearByDate(dateInYear, yearType)
        End Function
        
        ''' <summary>
        ''' Takes a ParticipationMonthID. GetYearEndCloseByFiscalYear takes a FiscalYearID and
        ''' returns the same type.
        ''' </summary>
        Public Function GetYearEndClose(ByVal ParticipationMonthID As Integer) As Crossroads.Model.YearEndClose Implements FinanceDataService.IFinanceDataService.GetYearEndClose
            Return MyBase.Channel.GetYearEndClose(ParticipationMonthID)
        End Function
        
        ''' <summary>
        ''' Sends the YearEndClose and an AppUserID and returns an Integer.
        ''' </summary>
        Public Function SaveorUpdateYearEndClose(ByVal YearEndClose As Crossroads.Model.YearEndClose, ByVal AppUserID As Integer) As Integer Implements FinanceDataService.IFinanceDataService.SaveorUpdateYearEndClose
            Return MyBase.Channel.SaveorUpdateYearEndClose(YearEndClose, AppUserID)
        End Function
        
        ''' <summary>
        ''' Returns the saved FundConversion object rather than an ID.
        ''' </summary>
        Public Function SaveFundConversion(ByVal fundconversion As Crossroads.Model.FundConversion) As Crossroads.Model.FundConversion Implements FinanceDataService.IFinanceDataService.SaveFundConversion
            Return MyBase.Channel.SaveFundConversion(fundconversion)
        End Function
        
        ''' <summary>
        ''' Takes fiscalYearID first, then StateAgencyID.
        ''' </summary>
        Public Function GetFundConversionByFiscalYearAndStateAgency(ByVal fiscalYearID As Integer, ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FundConversion) Implements FinanceDataService.IFinanceDataService.GetFundConversionByFiscalYearAndStateAgency
            Return MyBase.Channel.GetFundConversionByFiscalYearAndStateAgency(fiscalYearID, StateAgencyID)
        End Function
        
        ''' <summary>
        ''' fundConversionTypeIDs is a List(Of Integer) sent in full; Nothing travels as a null
        ''' list.
        ''' </summary>
        Public Function GetFundConversionAmount(ByVal stateAgencyID As Integer, ByVal fiscalYearID As Integer, ByVal fundConversionTypeIDs As System.Collections.Generic.List(Of Integer)) As Decimal Implements FinanceDataService.IFinanceDataService.GetFundConversionAmount
            Return MyBase.Channel.GetFundConversionAmount(stateAgencyID, fiscalYearID, fundConversionTypeIDs)
        End Function
        
        ''' <summary>
        ''' fiscalYearID comes first here, then expenseRevenueCategoryID.
        ''' GetLevelInfobyExpenseRevenueCategoryId further down puts the category first and adds a
        ''' ChartofAccountsCategory.
        ''' </summary>
        Public Function GetLevelInfoByExpenseRevenueCategoryandFiscalyear(ByVal fiscalYearID As Integer, ByVal expenseRevenueCategoryID As Integer) As Crossroads.Model.LevelInfo Implements FinanceDataService.IFinanceDataService.GetLevelInfoByExpenseRevenueCategoryandFiscalyear
            Return MyBase.Channel.GetLevelInfoByExpenseRevenueCategoryandFiscalyear(fiscalYearID, expenseRevenueCategoryID)
        End Function
        
        ''' <summary>
        ''' Returns a list of LevelInfo for one fiscal year ID.
        ''' </summary>
        Public Function GetOutsourcedAgencyLevelInfos(ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LevelInfo) Implements FinanceDataService.IFinanceDataService.GetOutsourcedAgencyLevelInfos
            Return MyBase.Channel.GetOutsourcedAgencyLevelInfos(fiscalYearID)
        End Function
        
        ''' <summary>
        ''' Takes a FiscalYear object and a stateAgencyID and returns a Decimal.
        ''' </summary>
        Public Function CalculateAGPForTYPEIIConversion(ByVal fiscalYear As Crossroads.Model.FiscalYear, ByVal stateAgencyID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.CalculateAGPForTYPEIIConversion
            Return MyBase.Channel.CalculateAGPForTYPEIIConversion(fiscalYear, stateAgencyID)
        End Function
        
        ''' <summary>
        ''' Single StateAccountingExpenseReport by ID.
        ''' GetStateAccountingExpenseReportDetailsByReportID below fetches the detail rows
        ''' separately.
        ''' </summary>
        Public Function GetStateAccountingExpenseReportByID(ByVal reportID As Integer) As Crossroads.Model.StateAccountingExpenseReport Implements FinanceDataService.IFinanceDataService.GetStateAccountingExpenseReportByID
            Return MyBase.Channel.GetStateAccountingExpenseReportByID(reportID)
        End Function
        
        ''' <summary>
        ''' A parameterless list. Any details must be fetched per report with
        ''' GetStateAccountingExpenseReportDetailsByReportID.
        ''' </summary>
        Public Function GetAllStateAccountingExpenseReportsNoDetails() As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingExpenseReport) Implements FinanceDataService.IFinanceDataService.GetAllStateAccountingExpenseReportsNoDetails
            Return MyBase.Channel.GetAllStateAccountingExpenseReportsNoDetails
        End Function
        
        ''' <summary>
        ''' Takes LocalAgencyID then ParticipationMonthID and returns an Integer. Two callers asking
        ''' at once each get their own reply, and this client reserves nothing between calls.
        ''' </summary>
        Public Function GetNextExpenseReportVersionNumber(ByVal LocalAgencyID As Integer, ByVal ParticipationMonthID As Integer) As Integer Implements FinanceDataService.IFinanceDataService.GetNextExpenseReportVersionNumber
            Return MyBase.Channel.GetNextExpenseReportVersionNumber(LocalAgencyID, ParticipationMonthID)
        End Function
        
        ''' <summary>
        ''' The local agency filtered form of GetAllStateAccountingExpenseReportsNoDetails.
        ''' </summary>
        Public Function GetAllStateAccountingExpenseReportsByLocalAgencyNoDetails(ByVal localAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingExpenseReport) Implements FinanceDataService.IFinanceDataService.GetAllStateAccountingExpenseReportsByLocalAgencyNoDetails
            Return MyBase.Channel.GetAllStateAccountingExpenseReportsByLocalAgencyNoDetails(localAgencyID)
        End Function
        
        ''' <summary>
        ''' Returns the StateAccountingExpenseReportDetail list for one reportID.
        ''' </summary>
        Public Function GetStateAccountingExpenseReportDetailsByReportID(ByVal reportID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingExpenseReportDetail) Implements FinanceDataService.IFinanceDataService.GetStateAccountingExpenseReportDetailsByReportID
            Return MyBase.Channel.GetStateAccountingExpenseReportDetailsByReportID(reportID)
        End Function
        
        ''' <summary>
        ''' Returns the saved report object, which is where any service-assigned values appear.
        ''' </summary>
        Public Function SaveStateAccountingExpenseReport(ByVal report As Crossroads.Model.StateAccountingExpenseReport) As Crossroads.Model.StateAccountingExpenseReport Implements FinanceDataService.IFinanceDataService.SaveStateAccountingExpenseReport
            Return MyBase.Channel.SaveStateAccountingExpenseReport(report)
        End Function
        
        ''' <summary>
        ''' Returns the scanned document links for one reportID.
        ''' </summary>
        Public Function GetStateAccountingExpenseReportScannedDocuments(ByVal reportID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingExpenseReportToScannedDocument) Implements FinanceDataService.IFinanceDataService.GetStateAccountingExpenseReportScannedDocuments
            Return MyBase.Channel.GetStateAccountingExpenseReportScannedDocuments(reportID)
        End Function
        
        ''' <summary>
        ''' Takes four Strings in level order 1 to 4. Swapping two still compiles, and Nothing for
        ''' any of them travels as null.
        ''' </summary>
        Public Function GetLevelInfoByLevelsCode(ByVal Level1 As String, ByVal Level2 As String, ByVal Level3 As String, ByVal Level4 As String) As Crossroads.Model.LevelInfo Implements FinanceDataService.IFinanceDataService.GetLevelInfoByLevelsCode
            Return MyBase.Channel.GetLevelInfoByLevelsCode(Level1, Level2, Level3, Level4)
        End Function
        
        ''' <summary>
        ''' Returns an Integer for the saved unallocated transaction.
        ''' </summary>
        Public Function SaveorUpdateStateAccountingUnallocatedTransaction(ByVal StateAccountingUnallocatedTransaction As Crossroads.Model.StateAccountingUnallocatedTransaction) As Integer Implements FinanceDataService.IFinanceDataService.SaveorUpdateStateAccountingUnallocatedTransaction
            Return MyBase.Channel.SaveorUpdateStateAccountingUnallocatedTransaction(StateAccountingUnallocatedTransaction)
        End Function
        
        ''' <summary>
        ''' The key is a String TransactionID, unlike GetStateAccountingTransactionByID, which takes
        ''' an Integer.
        ''' </summary>
        Public Function GetStateAccountingTransactionByTransactionID(ByVal TransactionID As String) As Crossroads.Model.StateAccountingTransaction Implements FinanceDataService.IFinanceDataService.GetStateAccountingTransactionByTransactionID
            Return MyBase.Channel.GetStateAccountingTransactionByTransactionID(TransactionID)
        End Function
        
        ''' <summary>
        ''' The unallocated counterpart of the String-keyed lookup above.
        ''' </summary>
        Public Function GetStateAccountingUnallocatedTransactionByTransactionID(ByVal TransactionID As String) As Crossroads.Model.StateAccountingUnallocatedTransaction Implements FinanceDataService.IFinanceDataService.GetStateAccountingUnallocatedTransactionByTransactionID
            Return MyBase.Channel.GetStateAccountingUnallocatedTransactionByTransactionID(TransactionID)
        End Function
        
        ''' <summary>
        ''' A parameterless Boolean operation.
        ''' </summary>
        Public Function ProcessFinanceTransactionFile() As Boolean Implements FinanceDataService.IFinanceDataService.ProcessFinanceTransactionFile
            Return MyBase.Channel.ProcessFinanceTransactionFile
        End Function
        
        ''' <summary>
        ''' Returns a Dictionary(Of Integer, Decimal) for one local agency and fiscal year.
        ''' </summary>
        Public Function GetFundBudgetsByLocalAgency(ByVal localAgencyID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.Dictionary(Of Integer, Decimal) Implements FinanceDataService.IFinanceDataService.GetFundBudgetsByLocalAgency
            Return MyBase.Channel.GetFundBudgetsByLocalAgency(localAgencyID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' Keyed by fundID and fiscalYearID, and also returns a Dictionary(Of Integer, Decimal).
        ''' </summary>
        Public Function GetBudgetsByFund(ByVal fundID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.Dictionary(Of Integer, Decimal) Implements FinanceDataService.IFinanceDataService.GetBudgetsByFund
            Return MyBase.Channel.GetBudgetsByFund(fundID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' Takes the same IDs as GetBudgetsByFund but returns a single Decimal.
        ''' </summary>
        Public Function GetStateBudgetByFund(ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.GetStateBudgetByFund
            Return MyBase.Channel.GetStateBudgetByFund(fundID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' Sends a list of AccountingTransaction.AccountingTransactionVA and returns a
        ''' ResponseTransaction. AlabamaFinancialTransaction below uses a different element type, so
        ''' the two lists cannot be swapped.
        ''' </summary>
        Public Function VAFinancialTransaction(ByVal Transaction As System.Collections.Generic.List(Of Crossroads.Model.AccountingTransaction.AccountingTransactionVA)) As Crossroads.Model.ResponseTransaction Implements FinanceDataService.IFinanceDataService.VAFinancialTransaction
            Return MyBase.Channel.VAFinancialTransaction(Transaction)
        End Function
        
        ''' <summary>
        ''' Mirrors VAFinancialTransaction with AccountingTransactionAl elements and the same
        ''' ResponseTransaction result.
        ''' </summary>
        Public Function AlabamaFinancialTransaction(ByVal Transaction As System.Collections.Generic.List(Of Crossroads.Model.AccountingTransaction.AccountingTransactionAl)) As Crossroads.Model.ResponseTransaction Implements FinanceDataService.IFinanceDataService.AlabamaFinancialTransaction
            Return MyBase.Channel.AlabamaFinancialTransaction(Transaction)
        End Function
        
        ''' <summary>
        ''' The parameters begin with underscores: _ParticipationMonthID and _FileName. The Byte()
        ''' result arrives as a whole array in a single reply.
        ''' </summary>
        Public Function GetFNS798Report(ByVal _ParticipationMonthID As Integer, ByVal _FileName As String) As Byte() Implements FinanceDataService.IFinanceDataService.GetFNS798Report
            Return MyBase.Channel.GetFNS798Report(_ParticipationMonthID, _FileName)
        End Function
        
        ''' <summary>
        ''' Returns an Integer for the FNS798Report object. SaveFNS798ReportWithFile below also
        ''' sends file bytes.
        ''' </summary>
        Public Function SaveFNS798Report(ByVal fns798report As Crossroads.Model.FNS798Report) As Integer Implements FinanceDataService.IFinanceDataService.SaveFNS798Report
            Return MyBase.Channel.SaveFNS798Report(fns798report)
        End Function
        
        ''' <summary>
        ''' Path is ByRef, so after the call it holds the String from the reply, overwriting
        ''' whatever the caller passed in.
        ''' </summary>
        Public Function SaveFNS798ReportWithFile(ByVal fns798report As Crossroads.Model.FNS798Report, ByVal File As System.Collections.Generic.List(Of Byte), ByRef Path As String) As Integer Implements FinanceDataService.IFinanceDataService.SaveFNS798ReportWithFile
            Return MyBase.Channel.SaveFNS798ReportWithFile(fns798report, File, Path)
        End Function
        
        ''' <summary>
        ''' The method name is spelled RetriveFNS798ReportbyID. It returns one FNS798Report by ID.
        ''' </summary>
        Public Function RetriveFNS798ReportbyID(ByVal ID As Integer) As Crossroads.Model.FNS798Report Implements FinanceDataService.IFinanceDataService.RetriveFNS798ReportbyID
            Return MyBase.Channel.RetriveFNS798ReportbyID(ID)
        End Function
        
        ''' <summary>
        ''' Takes ParticipationMonthID then StateAgencyID and returns a list.
        ''' </summary>
        Public Function GetFNS798ReportByParticipationMonthID(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FNS798Report) Implements FinanceDataService.IFinanceDataService.GetFNS798ReportByParticipationMonthID
            Return MyBase.Channel.GetFNS798ReportByParticipationMonthID(ParticipationMonthID, StateAgencyID)
        End Function
        
        ''' <summary>
        ''' TrialAllocationname is a String after the two IDs, and the result is a List(Of
        ''' CaseloadLocalAgency).
        ''' </summary>
        Public Function GetLocalAgencyCaseloadWithPriorYearData(ByVal stateAgencyID As Integer, ByVal fiscalYearID As Integer, ByVal TrialAllocationname As String) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadLocalAgency) Implements FinanceDataService.IFinanceDataService.GetLocalAgencyCaseloadWithPriorYearData
            Return MyBase.Channel.GetLocalAgencyCaseloadWithPriorYearData(stateAgencyID, fiscalYearID, TrialAllocationname)
        End Function
        
        ''' <summary>
        ''' Has the same result type as the method above, but takes no trial allocation name.
        ''' </summary>
        Public Function GetLocalAgenciesCaseloadByStateAgencyID(ByVal stateAgencyID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadLocalAgency) Implements FinanceDataService.IFinanceDataService.GetLocalAgenciesCaseloadByStateAgencyID
            Return MyBase.Channel.GetLocalAgenciesCaseloadByStateAgencyID(stateAgencyID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' The clinic form scoped by state agency, returning List(Of CaseloadClinic).
        ''' </summary>
        Public Function GetClinicCaseloadByStateWithPriorYearData(ByVal stateAgencyID As Integer, ByVal fiscalYearID As Integer, ByVal TrialAllocationName As String) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadClinic) Implements FinanceDataService.IFinanceDataService.GetClinicCaseloadByStateWithPriorYearData
            Return MyBase.Channel.GetClinicCaseloadByStateWithPriorYearData(stateAgencyID, fiscalYearID, TrialAllocationName)
        End Function
        
        ''' <summary>
        ''' Scoped by localAgencyID rather than state agency, with otherwise the same shape as the
        ''' method above.
        ''' </summary>
        Public Function GetClinicCaseloadWithPriorYearData(ByVal localAgencyID As Integer, ByVal fiscalYearID As Integer, ByVal TrialAllocationname As String) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadClinic) Implements FinanceDataService.IFinanceDataService.GetClinicCaseloadWithPriorYearData
            Return MyBase.Channel.GetClinicCaseloadWithPriorYearData(localAgencyID, fiscalYearID, TrialAllocationname)
        End Function
        
        ''' <summary>
        ''' Takes the same arguments as GetClinicCaseloadWithPriorYearData but returns a single
        ''' Integer.
        ''' </summary>
        Public Function GetClinicCaseloadExcludingLocalAgency(ByVal localAgencyID As Integer, ByVal fiscalYearID As Integer, ByVal TrialAllocationname As String) As Integer Implements FinanceDataService.IFinanceDataService.GetClinicCaseloadExcludingLocalAgency
            Return MyBase.Channel.GetClinicCaseloadExcludingLocalAgency(localAgencyID, fiscalYearID, TrialAllocationname)
        End Function
        
        ''' <summary>
        ''' Returns the CaseloadTrialAllocation list for one StateAgencyID.
        ''' </summary>
        Public Function GetAllTrialAllocations(ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadTrialAllocation) Implements FinanceDataService.IFinanceDataService.GetAllTrialAllocations
            Return MyBase.Channel.GetAllTrialAllocations(StateAgencyID)
        End Function
        
        ''' <summary>
        ''' A Sub that sends the full CaseloadLocalAgency list; no IDs come back.
        ''' </summary>
        Public Sub SaveCaseloadLocalAgencyList(ByVal caseloads As System.Collections.Generic.List(Of Crossroads.Model.CaseloadLocalAgency)) Implements FinanceDataService.IFinanceDataService.SaveCaseloadLocalAgencyList
            MyBase.Channel.SaveCaseloadLocalAgencyList(caseloads)
        End Sub
        
        ''' <summary>
        ''' The trial form, taking CaseloadTrialLocalAgency elements.
        ''' </summary>
        Public Sub SaveCaseloadTrialLocalAgencyList(ByVal caseloads As System.Collections.Generic.List(Of Crossroads.Model.CaseloadTrialLocalAgency)) Implements FinanceDataService.IFinanceDataService.SaveCaseloadTrialLocalAgencyList
            MyBase.Channel.SaveCaseloadTrialLocalAgencyList(caseloads)
        End Sub
        
        ''' <summary>
        ''' A Sub taking one CaseloadStateAgency; GetCaseloadStateAgency below reads it back.
        ''' </summary>
        Public Sub SaveCaseloadStateAgency(ByVal StateAgencyCaseload As Crossroads.Model.CaseloadStateAgency) Implements FinanceDataService.IFinanceDataService.SaveCaseloadStateAgency
            MyBase.Channel.SaveCaseloadStateAgency(StateAgencyCaseload)
        End Sub
        
        ''' <summary>
        ''' The trial form; GetCaseloadTrialStateAgency below reads it back with a name.
        ''' </summary>
        Public Sub SaveCaseloadTrialStateAgency(ByVal StateAgencyCaseload As Crossroads.Model.CaseloadTrialStateAgency) Implements FinanceDataService.IFinanceDataService.SaveCaseloadTrialStateAgency
            MyBase.Channel.SaveCaseloadTrialStateAgency(StateAgencyCaseload)
        End Sub
        
        ''' <summary>
        ''' Takes StateAgencyID, then FiscalYearID.
        ''' </summary>
        Public Function GetCaseloadStateAgency(ByVal StateAgencyID As Integer, ByVal FiscalYearID As Integer) As Crossroads.Model.CaseloadStateAgency Implements FinanceDataService.IFinanceDataService.GetCaseloadStateAgency
            Return MyBase.Channel.GetCaseloadStateAgency(StateAgencyID, FiscalYearID)
        End Function
        
        ''' <summary>
        ''' Adds TrialAllocationName to the IDs of the method above.
        ''' </summary>
        Public Function GetCaseloadTrialStateAgency(ByVal StateAgencyID As Integer, ByVal FiscalYearID As Integer, ByVal TrialAllocationName As String) As Crossroads.Model.CaseloadTrialStateAgency Implements FinanceDataService.IFinanceDataService.GetCaseloadTrialStateAgency
            Return MyBase.Channel.GetCaseloadTrialStateAgency(StateAgencyID, FiscalYearID, TrialAllocationName)
        End Function
        
        ''' <summary>
        ''' Takes no state agency, only FiscalYearID and TrialAllocationName.
        ''' </summary>
        Public Function GetCaseloadTrialLocalAgency(ByVal FiscalYearID As Integer, ByVal TrialAllocationName As String) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadTrialLocalAgency) Implements FinanceDataService.IFinanceDataService.GetCaseloadTrialLocalAgency
            Return MyBase.Channel.GetCaseloadTrialLocalAgency(FiscalYearID, TrialAllocationName)
        End Function
        
        ''' <summary>
        ''' Has the same parameter pattern as the local agency trial method above, returning
        ''' CaseloadTrialClinic rows.
        ''' </summary>
        Public Function GetCaseloadTrialClinic(ByVal FiscalYearID As Integer, ByVal TrialAllocationName As String) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadTrialClinic) Implements FinanceDataService.IFinanceDataService.GetCaseloadTrialClinic
            Return MyBase.Channel.GetCaseloadTrialClinic(FiscalYearID, TrialAllocationName)
        End Function
        
        ''' <summary>
        ''' A Sub that sends the CaseloadClinic list.
        ''' </summary>
        Public Sub SaveCaseloadClinicList(ByVal caseloads As System.Collections.Generic.List(Of Crossroads.Model.CaseloadClinic)) Implements FinanceDataService.IFinanceDataService.SaveCaseloadClinicList
            MyBase.Channel.SaveCaseloadClinicList(caseloads)
        End Sub
        
        ''' <summary>
        ''' The trial form of SaveCaseloadClinicList.
        ''' </summary>
        Public Sub SaveCaseloadTrialClinicList(ByVal caseloads As System.Collections.Generic.List(Of Crossroads.Model.CaseloadTrialClinic)) Implements FinanceDataService.IFinanceDataService.SaveCaseloadTrialClinicList
            MyBase.Channel.SaveCaseloadTrialClinicList(caseloads)
        End Sub
        
        ''' <summary>
        ''' Takes the same CaseloadClinic list type as SaveCaseloadClinicList but invokes a
        ''' different operation.
        ''' </summary>
        Public Sub SaveCaseloadClinicAndLocalAgency(ByVal caseloads As System.Collections.Generic.List(Of Crossroads.Model.CaseloadClinic)) Implements FinanceDataService.IFinanceDataService.SaveCaseloadClinicAndLocalAgency
            MyBase.Channel.SaveCaseloadClinicAndLocalAgency(caseloads)
        End Sub
        
        ''' <summary>
        ''' The trial counterpart of SaveCaseloadClinicAndLocalAgency.
        ''' </summary>
        Public Sub SaveCaseloadTrialClinicAndLocalAgency(ByVal caseloads As System.Collections.Generic.List(Of Crossroads.Model.CaseloadTrialClinic)) Implements FinanceDataService.IFinanceDataService.SaveCaseloadTrialClinicAndLocalAgency
            MyBase.Channel.SaveCaseloadTrialClinicAndLocalAgency(caseloads)
        End Sub
        
        ''' <summary>
        ''' Takes stateAgencyID first, then the two Dates.
        ''' </summary>
        Public Function GetMonthEndClosesInRange(ByVal stateAgencyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose) Implements FinanceDataService.IFinanceDataService.GetMonthEndClosesInRange
            Return MyBase.Channel.GetMonthEndClosesInRange(stateAgencyID, StartDate, EndDate)
        End Function
        
        ''' <summary>
        ''' Takes the two Dates first and the Integer StateAgency last, so it cannot be called with
        ''' GetMonthEndClosesInRange's argument order.
        ''' </summary>
        Public Function GetMonthEndClosesInRangeByStateAgency(ByVal StartDate As Date, ByVal EndDate As Date, ByVal StateAgency As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose) Implements FinanceDataService.IFinanceDataService.GetMonthEndClosesInRangeByStateAgency
            Return MyBase.Channel.GetMonthEndClosesInRangeByStateAgency(StartDate, EndDate, StateAgency)
        End Function
        
        ''' <summary>
        ''' Returns an Integer for the saved basket, unlike several other forecast saves here that
        ''' return the object.
        ''' </summary>
        Public Function SaveorUpdateForecastComponentFoodBasket(ByVal forecastComponentFoodBasket As Crossroads.Model.ForecastComponentFoodBasket) As Integer Implements FinanceDataService.IFinanceDataService.SaveorUpdateForecastComponentFoodBasket
            Return MyBase.Channel.SaveorUpdateForecastComponentFoodBasket(forecastComponentFoodBasket)
        End Function
        
        ''' <summary>
        ''' Saves one prescription and returns an Integer. The list form below returns nothing.
        ''' </summary>
        Public Function SaveorUpdateForecastComponentFoodPrescription(ByVal forecastComponentFoodPrescription As Crossroads.Model.ForecastComponentFoodPrescription) As Integer Implements FinanceDataService.IFinanceDataService.SaveorUpdateForecastComponentFoodPrescription
            Return MyBase.Channel.SaveorUpdateForecastComponentFoodPrescription(forecastComponentFoodPrescription)
        End Function
        
        ''' <summary>
        ''' A Sub sending a whole list of prescriptions; no IDs come back for new entries.
        ''' </summary>
        Public Sub SaveorUpdateForecastComponentFoodPrescriptionList(ByVal forecastcomponentFoodPrescriptions As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodPrescription)) Implements FinanceDataService.IFinanceDataService.SaveorUpdateForecastComponentFoodPrescriptionList
            MyBase.Channel.SaveorUpdateForecastComponentFoodPrescriptionList(forecastcomponentFoodPrescriptions)
        End Sub
        
        ''' <summary>
        ''' Saves one detail and returns an Integer.
        ''' </summary>
        Public Function SaveorUpdateForecastComponentFoodPrescriptiondetail(ByVal detail As Crossroads.Model.ForecastComponentFoodPrescriptionDetail) As Integer Implements FinanceDataService.IFinanceDataService.SaveorUpdateForecastComponentFoodPrescriptiondetail
            Return MyBase.Channel.SaveorUpdateForecastComponentFoodPrescriptiondetail(detail)
        End Function
        
        ''' <summary>
        ''' The list form for details, a Sub with no result.
        ''' </summary>
        Public Sub SaveForecastComponentFoodPrescriptionDetailList(ByVal details As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodPrescriptionDetail)) Implements FinanceDataService.IFinanceDataService.SaveForecastComponentFoodPrescriptionDetailList
            MyBase.Channel.SaveForecastComponentFoodPrescriptionDetailList(details)
        End Sub
        
        ''' <summary>
        ''' StartDate and EndDate are Nullable(Of Date), so either may be sent as Nothing.
        ''' </summary>
        Public Function SearchPotentialEligibleData(ByVal PotentialEligibleTypeID As Integer, ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.PotentialEligible) Implements FinanceDataService.IFinanceDataService.SearchPotentialEligibleData
            Return MyBase.Channel.SearchPotentialEligibleData(PotentialEligibleTypeID, StartDate, EndDate)
        End Function
        
        ''' <summary>
        ''' Returns an Integer for the saved Algorithm. DeleteAlgorithmByID and GetAlgorithmByID
        ''' further down take that kind of ID.
        ''' </summary>
        Public Function AddOrUpdateAlgorithm(ByVal algorithm As Crossroads.Model.Algorithm) As Integer Implements FinanceDataService.IFinanceDataService.AddOrUpdateAlgorithm
            Return MyBase.Channel.AddOrUpdateAlgorithm(algorithm)
        End Function
        
        ''' <summary>
        ''' Takes five Integers, including separate month and year values alongside
        ''' ParticipationMonthID. The client does not check that they agree.
        ''' </summary>
        Public Function SaveOrUpdateMonthEndCloseClinicForClinics(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer, ByVal month As Integer, ByVal year As Integer, ByVal AppUserID As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.SaveOrUpdateMonthEndCloseClinicForClinics
            Return MyBase.Channel.SaveOrUpdateMonthEndCloseClinicForClinics(ParticipationMonthID, StateAgencyID, month, year, AppUserID)
        End Function
        
        ''' <summary>
        ''' The method name says Transactions, but it returns a single StateAccountingPreTransaction
        ''' for one ID.
        ''' </summary>
        Public Function GetTransactionsByID(ByVal ID As Integer) As Crossroads.Model.StateAccountingPreTransaction Implements FinanceDataService.IFinanceDataService.GetTransactionsByID
            Return MyBase.Channel.GetTransactionsByID(ID)
        End Function
        
        ''' <summary>
        ''' Takes GrantTypeID and FederalFiscalYear, both Integers.
        ''' </summary>
        Public Function GetAllGrants(ByVal GrantTypeID As Integer, ByVal FederalFiscalYear As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Grant) Implements FinanceDataService.IFinanceDataService.GetAllGrants
            Return MyBase.Channel.GetAllGrants(GrantTypeID, FederalFiscalYear)
        End Function
        
        ''' <summary>
        ''' Returns one GrantAwardDocument for a GrantID. GetGrantAwardDocumentsByGrantID further
        ''' down returns all of them.
        ''' </summary>
        Public Function GetCurrentGrantAwardDocument(ByVal GrantID As Integer) As Crossroads.Model.GrantAwardDocument Implements FinanceDataService.IFinanceDataService.GetCurrentGrantAwardDocument
            Return MyBase.Channel.GetCurrentGrantAwardDocument(GrantID)
        End Function
        
        ''' <summary>
        ''' A parameterless Boolean operation; the client passes no date, so the service decides
        ''' which period it applies to.
        ''' </summary>
        Public Function ExecuteFinancialEndOfMonth() As Boolean Implements FinanceDataService.IFinanceDataService.ExecuteFinancialEndOfMonth
            Return MyBase.Channel.ExecuteFinancialEndOfMonth
        End Function
        
        ''' <summary>
        ''' Takes SupplierID and IsEBT and returns an Integer.
        ''' </summary>
        Public Function GetRebateReportForSupplier(ByVal SupplierID As Integer, ByVal IsEBT As Boolean) As Integer Implements FinanceDataService.IFinanceDataService.GetRebateReportForSupplier
            Return MyBase.Channel.GetRebateReportForSupplier(SupplierID, IsEBT)
        End Function
        
        ''' <summary>
        ''' Returns a Date for Level1. The three methods below are identical in shape for levels 2
        ''' to 4.
        ''' </summary>
        Public Function GetAllLevel1LatestUpdate() As Date Implements FinanceDataService.IFinanceDataService.GetAllLevel1LatestUpdate
            Return MyBase.Channel.GetAllLevel1LatestUpdate
        End Function
        
        ''' <summary>
        ''' The Level2 counterpart of the method above.
        ''' </summary>
        Public Function GetAllLevel2LatestUpdate() As Date Implements FinanceDataService.IFinanceDataService.GetAllLevel2LatestUpdate
            Return MyBase.Channel.GetAllLevel2LatestUpdate
        End Function
        
        ''' <summary>
        ''' The Level3 counterpart.
        ''' </summary>
        Public Function GetAllLevel3LatestUpdate() As Date Implements FinanceDataService.IFinanceDataService.GetAllLevel3LatestUpdate
            Return MyBase.Channel.GetAllLevel3LatestUpdate
        End Function
        
        ''' <summary>
        ''' The Level4 counterpart. A Date result cannot be Nothing.
        ''' </summary>
        Public Function GetAllLevel4LatestUpdate() As Date Implements FinanceDataService.IFinanceDataService.GetAllLevel4LatestUpdate
            Return MyBase.Channel.GetAllLevel4LatestUpdate
        End Function
        
        ''' <summary>
        ''' Returns List(Of Level1). Nothing is cached, so a caller that wants to skip reloading
        ''' must keep its own copy, for example alongside the Date from GetAllLevel1LatestUpdate.
        ''' </summary>
        Public Function GetAllLevel1() As System.Collections.Generic.List(Of Crossroads.Model.Level1) Implements FinanceDataService.IFinanceDataService.GetAllLevel1
            Return MyBase.Channel.GetAllLevel1
        End Function
        
        ''' <summary>
        ''' The Level2 counterpart of GetAllLevel1.
        ''' </summary>
        Public Function GetAllLevel2() As System.Collections.Generic.List(Of Crossroads.Model.Level2) Implements FinanceDataService.IFinanceDataService.GetAllLevel2
            Return MyBase.Channel.GetAllLevel2
        End Function
        
        ''' <summary>
        ''' The Level3 counterpart.
        ''' </summary>
        Public Function GetAllLevel3() As System.Collections.Generic.List(Of Crossroads.Model.Level3) Implements FinanceDataService.IFinanceDataService.GetAllLevel3
            Return MyBase.Channel.GetAllLevel3
        End Function
        
        ''' <summary>
        ''' The Level4 counterpart.
        ''' </summary>
        Public Function GetAllLevel4() As System.Collections.Generic.List(Of Crossroads.Model.Level4) Implements FinanceDataService.IFinanceDataService.GetAllLevel4
            Return MyBase.Channel.GetAllLevel4
        End Function
        
        ''' <summary>
        ''' Returns the saved Level1 object, where any values the service assigns appear.
        ''' </summary>
        Public Function AddorUpdateLevel1(ByVal level1 As Crossroads.Model.Level1) As Crossroads.Model.Level1 Implements FinanceDataService.IFinanceDataService.AddorUpdateLevel1
            Return MyBase.Channel.AddorUpdateLevel1(level1)
        End Function
        
        ''' <summary>
        ''' The Level2 save, with the same return-the-object pattern.
        ''' </summary>
        Public Function AddorUpdateLevel2(ByVal level2 As Crossroads.Model.Level2) As Crossroads.Model.Level2 Implements FinanceDataService.IFinanceDataService.AddorUpdateLevel2
            Return MyBase.Channel.AddorUpdateLevel2(level2)
        End Function
        
        ''' <summary>
        ''' The Level3 save.
        ''' </summary>
        Public Function AddorUpdateLevel3(ByVal level3 As Crossroads.Model.Level3) As Crossroads.Model.Level3 Implements FinanceDataService.IFinanceDataService.AddorUpdateLevel3
            Return MyBase.Channel.AddorUpdateLevel3(level3)
        End Function
        
        ''' <summary>
        ''' The Level4 save.
        ''' </summary>
        Public Function AddorUpdateLevel4(ByVal level4 As Crossroads.Model.Level4) As Crossroads.Model.Level4 Implements FinanceDataService.IFinanceDataService.AddorUpdateLevel4
            Return MyBase.Channel.AddorUpdateLevel4(level4)
        End Function
        
        ''' <summary>
        ''' Returns the GrantAllocation list for one GrantID.
        ''' </summary>
        Public Function GetGrantAllocationsByGrantID(ByVal GrantID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.GrantAllocation) Implements FinanceDataService.IFinanceDataService.GetGrantAllocationsByGrantID
            Return MyBase.Channel.GetGrantAllocationsByGrantID(GrantID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer for the saved Grant. CreateGrant and UpdateGrant below also return ID
        ''' lists through ByRef.
        ''' </summary>
        Public Function AddOrUpdateGrant(ByVal Grant As Crossroads.Model.Grant) As Integer Implements FinanceDataService.IFinanceDataService.AddOrUpdateGrant
            Return MyBase.Channel.AddOrUpdateGrant(Grant)
        End Function
        
        ''' <summary>
        ''' GrantAllocationIDs, GADIDs and LOCIDs are ByRef and are replaced by the lists in the
        ''' reply. Example: passing three empty lists leaves the caller's variables pointing to the
        ''' reply's lists, which may differ in length from anything the caller expected.
        ''' </summary>
        Public Function CreateGrant(ByVal Grant As Crossroads.Model.Grant, ByRef GrantAllocationIDs As System.Collections.Generic.List(Of Integer), ByRef GADIDs As System.Collections.Generic.List(Of Integer), ByRef LOCIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements FinanceDataService.IFinanceDataService.CreateGrant
            Return MyBase.Channel.CreateGrant(Grant, GrantAllocationIDs, GADIDs, LOCIDs)
        End Function
        
        ''' <summary>
        ''' Has the same parameter layout as CreateGrant, so the same ByRef write-back applies to
        ''' all three ID lists.
        ''' </summary>
        Public Function UpdateGrant(ByVal Grant As Crossroads.Model.Grant, ByRef GrantAllocationIDs As System.Collections.Generic.List(Of Integer), ByRef GADIDs As System.Collections.Generic.List(Of Integer), ByRef LOCIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements FinanceDataService.IFinanceDataService.UpdateGrant
            Return MyBase.Channel.UpdateGrant(Grant, GrantAllocationIDs, GADIDs, LOCIDs)
        End Function
        
        ''' <summary>
        ''' Takes a GrantID and a list and returns a List(Of Integer).
        ''' </summary>
        Public Function AddOrUpdateGrantAllocations(ByVal GrantID As Integer, ByVal GrantAllocations As System.Collections.Generic.List(Of Crossroads.Model.GrantAllocation)) As System.Collections.Generic.List(Of Integer) Implements FinanceDataService.IFinanceDataService.AddOrUpdateGrantAllocations
            Return MyBase.Channel.AddOrUpdateGrantAllocations(GrantID, GrantAllocations)
        End Function
        
        ''' <summary>
        ''' A parameterless List(Of Fund).
        ''' </summary>
        Public Function GetAllFunds() As System.Collections.Generic.List(Of Crossroads.Model.Fund) Implements FinanceDataService.IFinanceDataService.GetAllFunds
            Return MyBase.Channel.GetAllFunds
        End Function
        
        ''' <summary>
        ''' Single Fund by ID, or Nothing.
        ''' </summary>
        Public Function GetFundByID(ByVal FundID As Integer) As Crossroads.Model.Fund Implements FinanceDataService.IFinanceDataService.GetFundByID
            Return MyBase.Channel.GetFundByID(FundID)
        End Function
        
        ''' <summary>
        ''' A parameterless List(Of Fund), distinct from GetAllFunds only in the operation invoked.
        ''' </summary>
        Public Function GetFundsExclude() As System.Collections.Generic.List(Of Crossroads.Model.Fund) Implements FinanceDataService.IFinanceDataService.GetFundsExclude
            Return MyBase.Channel.GetFundsExclude
        End Function
        
        ''' <summary>
        ''' Returns the saved LevelDescription object.
        ''' </summary>
        Public Function AddorUpdateLevelDescription(ByVal levelDescription As Crossroads.Model.LevelDescription) As Crossroads.Model.LevelDescription Implements FinanceDataService.IFinanceDataService.AddorUpdateLevelDescription
            Return MyBase.Channel.AddorUpdateLevelDescription(levelDescription)
        End Function
        
        ''' <summary>
        ''' IsExpense is a plain Boolean, so every call asks for one side or the other.
        ''' </summary>
        Public Function GetFirstLevelDescription(ByVal IsExpense As Boolean) As Crossroads.Model.LevelDescription Implements FinanceDataService.IFinanceDataService.GetFirstLevelDescription
            Return MyBase.Channel.GetFirstLevelDescription(IsExpense)
        End Function
        
        ''' <summary>
        ''' Single Level1 by id.
        ''' </summary>
        Public Function GetLevel1byID(ByVal id As Integer) As Crossroads.Model.Level1 Implements FinanceDataService.IFinanceDataService.GetLevel1byID
            Return MyBase.Channel.GetLevel1byID(id)
        End Function
        
        ''' <summary>
        ''' Single Level2 by id.
        ''' </summary>
        Public Function GetLevel2byID(ByVal id As Integer) As Crossroads.Model.Level2 Implements FinanceDataService.IFinanceDataService.GetLevel2byID
            Return MyBase.Channel.GetLevel2byID(id)
        End Function
        
        ''' <summary>
        ''' Single Level3 by id.
        ''' </summary>
        Public Function GetLevel3byID(ByVal id As Integer) As Crossroads.Model.Level3 Implements FinanceDataService.IFinanceDataService.GetLevel3byID
            Return MyBase.Channel.GetLevel3byID(id)
        End Function
        
        ''' <summary>
        ''' Single Level4 by id.
        ''' </summary>
        Public Function GetLevel4byID(ByVal id As Integer) As Crossroads.Model.Level4 Implements FinanceDataService.IFinanceDataService.GetLevel4byID
            Return MyBase.Channel.GetLevel4byID(id)
        End Function
        
        ''' <summary>
        ''' Returns the saved LevelInfo object.
        ''' </summary>
        Public Function AddorUpdateLevelInfo(ByVal levelInfo As Crossroads.Model.LevelInfo) As Crossroads.Model.LevelInfo Implements FinanceDataService.IFinanceDataService.AddorUpdateLevelInfo
            Return MyBase.Channel.AddorUpdateLevelInfo(levelInfo)
        End Function
        
        ''' <summary>
        ''' Takes the category ID, a ChartofAccountsCategory and then fiscalYearID.
        ''' </summary>
        Public Function GetLevelInfobyExpenseRevenueCategoryId(ByVal expenseRevenueCategoryId As Integer, ByVal category As Crossroads.Model.ChartofAccountsCategory, ByVal fiscalYearID As Integer) As Crossroads.Model.LevelInfo Implements FinanceDataService.IFinanceDataService.GetLevelInfobyExpenseRevenueCategoryId
            Return MyBase.Channel.GetLevelInfobyExpenseRevenueCategoryId(expenseRevenueCategoryId, category, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' level is a Crossroads.Model.LevelInfoLevels, a different type from the LevelEnum used by
        ''' GetLevelInfoCountByLevelID, so the two cannot be passed to each other.
        ''' </summary>
        Public Function GetLevelInfosbyLevelID(ByVal level As Crossroads.Model.LevelInfoLevels, ByVal levelid As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LevelInfo) Implements FinanceDataService.IFinanceDataService.GetLevelInfosbyLevelID
            Return MyBase.Channel.GetLevelInfosbyLevelID(level, levelid, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' Takes three Integers and then two Dates, in the order TransactionCategory, AgencyType,
        ''' AgencyID, startDate, endDate.
        ''' </summary>
        Public Function GetTransactionsByDate(ByVal TransactionCategory As Integer, ByVal AgencyType As Integer, ByVal AgencyID As Integer, ByVal startDate As Date, ByVal endDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingPreTransaction) Implements FinanceDataService.IFinanceDataService.GetTransactionsByDate
            Return MyBase.Channel.GetTransactionsByDate(TransactionCategory, AgencyType, AgencyID, startDate, endDate)
        End Function
        
        ''' <summary>
        ''' Returns the transactions for one fundID and fiscalYearID.
        ''' </summary>
        Public Function GetStateAccountingTransactionsByFundAndFiscalYear(ByVal fundID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingTransaction) Implements FinanceDataService.IFinanceDataService.GetStateAccountingTransactionsByFundAndFiscalYear
            Return MyBase.Channel.GetStateAccountingTransactionsByFundAndFiscalYear(fundID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' The method name is spelled CopyChartofAccountCodestoPhysicalYear. It takes the from and
        ''' to fiscal year IDs in that order, so reversing them changes the direction.
        ''' </summary>
        Public Function CopyChartofAccountCodestoPhysicalYear(ByVal fromFiscalYearID As Integer, ByVal toFiscalYearID As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.CopyChartofAccountCodestoPhysicalYear
            Return MyBase.Channel.CopyChartofAccountCodestoPhysicalYear(fromFiscalYearID, toFiscalYearID)
        End Function
        
        ''' <summary>
        ''' Returns all LevelInfo rows for one fiscal year. The expense and revenue forms further
        ''' down split the same kind of query.
        ''' </summary>
        Public Function GetLevelInfosbyFiscalYearId(ByVal fiscalyearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LevelInfo) Implements FinanceDataService.IFinanceDataService.GetLevelInfosbyFiscalYearId
            Return MyBase.Channel.GetLevelInfosbyFiscalYearId(fiscalyearID)
        End Function
        
        ''' <summary>
        ''' A parameterless List(Of FiscalYear).
        ''' </summary>
        Public Function GetPreviousStateFiscalYears() As System.Collections.Generic.List(Of Crossroads.Model.FiscalYear) Implements FinanceDataService.IFinanceDataService.GetPreviousStateFiscalYears
            Return MyBase.Channel.GetPreviousStateFiscalYears
        End Function
        
        ''' <summary>
        ''' All four level IDs are Nullable(Of Integer), so any of them can be sent as Nothing. The
        ''' Integer result is a value type.
        ''' </summary>
        Public Function GetLevelInfoByAllLevelsID(ByVal Level1ID As System.Nullable(Of Integer), ByVal Level2ID As System.Nullable(Of Integer), ByVal Level3ID As System.Nullable(Of Integer), ByVal Level4ID As System.Nullable(Of Integer)) As Integer Implements FinanceDataService.IFinanceDataService.GetLevelInfoByAllLevelsID
            Return MyBase.Channel.GetLevelInfoByAllLevelsID(Level1ID, Level2ID, Level3ID, Level4ID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer for the saved pre-transaction.
        ''' </summary>
        Public Function SaveOrUpdateStateAccountingPreTransaction(ByVal StateAccountingPreTransaction As Crossroads.Model.StateAccountingPreTransaction) As Integer Implements FinanceDataService.IFinanceDataService.SaveOrUpdateStateAccountingPreTransaction
            Return MyBase.Channel.SaveOrUpdateStateAccountingPreTransaction(StateAccountingPreTransaction)
        End Function
        
        ''' <summary>
        ''' Boolean delete by Integer ID.
        ''' </summary>
        Public Function DeleteStateAccountingPreTransaction(ByVal ID As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.DeleteStateAccountingPreTransaction
            Return MyBase.Channel.DeleteStateAccountingPreTransaction(ID)
        End Function
        
        ''' <summary>
        ''' Returns all GrantAwardDocument rows for one GrantID.
        ''' </summary>
        Public Function GetGrantAwardDocumentsByGrantID(ByVal GrantID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.GrantAwardDocument) Implements FinanceDataService.IFinanceDataService.GetGrantAwardDocumentsByGrantID
            Return MyBase.Channel.GetGrantAwardDocumentsByGrantID(GrantID)
        End Function
        
        ''' <summary>
        ''' Returns the LetterOfCredit list for one GrantID.
        ''' </summary>
        Public Function GetLetterOfCreditsByGrantID(ByVal GrantID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LetterOfCredit) Implements FinanceDataService.IFinanceDataService.GetLetterOfCreditsByGrantID
            Return MyBase.Channel.GetLetterOfCreditsByGrantID(GrantID)
        End Function
        
        ''' <summary>
        ''' Takes a GrantID and a list of GrantAwardDocument and returns a List(Of Integer).
        ''' </summary>
        Public Function AddOrUpdateGrantAwardDocuments(ByVal GrantID As Integer, ByVal GADS As System.Collections.Generic.List(Of Crossroads.Model.GrantAwardDocument)) As System.Collections.Generic.List(Of Integer) Implements FinanceDataService.IFinanceDataService.AddOrUpdateGrantAwardDocuments
            Return MyBase.Channel.AddOrUpdateGrantAwardDocuments(GrantID, GADS)
        End Function
        
        ''' <summary>
        ''' Has the same shape as the award document save above, for LetterOfCredit.
        ''' </summary>
        Public Function AddOrUpdateLetterOfCredits(ByVal GrantID As Integer, ByVal LOCS As System.Collections.Generic.List(Of Crossroads.Model.LetterOfCredit)) As System.Collections.Generic.List(Of Integer) Implements FinanceDataService.IFinanceDataService.AddOrUpdateLetterOfCredits
            Return MyBase.Channel.AddOrUpdateLetterOfCredits(GrantID, LOCS)
        End Function
        
        ''' <summary>
        ''' A parameterless List(Of FiscalYear). GetStateFiscalYears below returns the same type.
        ''' </summary>
        Public Function GetFederalFiscalYears() As System.Collections.Generic.List(Of Crossroads.Model.FiscalYear) Implements FinanceDataService.IFinanceDataService.GetFederalFiscalYears
            Return MyBase.Channel.GetFederalFiscalYears
        End Function
        
        ''' <summary>
        ''' Differs from GetFederalFiscalYears only in the operation invoked.
        ''' </summary>
        Public Function GetStateFiscalYears() As System.Collections.Generic.List(Of Crossroads.Model.FiscalYear) Implements FinanceDataService.IFinanceDataService.GetStateFiscalYears
            Return MyBase.Channel.GetStateFiscalYears
        End Function
        
        ''' <summary>
        ''' Takes year and a YearTypeEnum and returns one FiscalYear, or Nothing.
        ''' </summary>
        Public Function GetFiscalYear(ByVal year As Integer, ByVal YearType As Crossroads.Model.YearTypeEnum) As Crossroads.Model.FiscalYear Implements FinanceDataService.IFinanceDataService.GetFiscalYear
            Return MyBase.Channel.GetFiscalYear(year, YearType)
        End Function
        
        ''' <summary>
        ''' Takes only a YearTypeEnum.
        ''' </summary>
        Public Function GetCurrentFiscalYear(ByVal YearType As Crossroads.Model.YearTypeEnum) As Crossroads.Model.FiscalYear Implements FinanceDataService.IFinanceDataService.GetCurrentFiscalYear
            Return MyBase.Channel.GetCurrentFiscalYear(YearType)
        End Function
        
        ''' <summary>
        ''' Returns the expense LevelInfo list for one fiscal year.
        ''' </summary>
        Public Function GetExpenseLevelInfobyFiscalYear(ByVal fiscalYearId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LevelInfo) Implements FinanceDataService.IFinanceDataService.GetExpenseLevelInfobyFiscalYear
            Return MyBase.Channel.GetExpenseLevelInfobyFiscalYear(fiscalYearId)
        End Function
        
        ''' <summary>
        ''' The revenue counterpart of the method above.
        ''' </summary>
        Public Function GetRevenueLevelInfobyFiscalYear(ByVal fiscalyearId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LevelInfo) Implements FinanceDataService.IFinanceDataService.GetRevenueLevelInfobyFiscalYear
            Return MyBase.Channel.GetRevenueLevelInfobyFiscalYear(fiscalyearId)
        End Function
        
        ''' <summary>
        ''' A parameterless List(Of FiscalYear).
        ''' </summary>
        Public Function GetAllFiscalYears() As System.Collections.Generic.List(Of Crossroads.Model.FiscalYear) Implements FinanceDataService.IFinanceDataService.GetAllFiscalYears
            Return MyBase.Channel.GetAllFiscalYears
        End Function
        
        ''' <summary>
        ''' Single FiscalYear by ID.
        ''' </summary>
        Public Function GetFiscalYearByID(ByVal ID As Integer) As Crossroads.Model.FiscalYear Implements FinanceDataService.IFinanceDataService.GetFiscalYearByID
            Return MyBase.Channel.GetFiscalYearByID(ID)
        End Function
        
        ''' <summary>
        ''' Takes stateAgencyID, fundID and fiscalYearID and returns a Decimal.
        ''' </summary>
        Public Function GetStateAgencyFundAmountByFiscalYear(ByVal stateAgencyID As Integer, ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.GetStateAgencyFundAmountByFiscalYear
            Return MyBase.Channel.GetStateAgencyFundAmountByFiscalYear(stateAgencyID, fundID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' Takes the same first two IDs as the method above, followed by two Dates, and returns a
        ''' List(Of FundingByDate).
        ''' </summary>
        Public Function GetStateAgencyFundAmountByDateRange(ByVal stateAgencyID As Integer, ByVal fundID As Integer, ByVal startDate As Date, ByVal endDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FundingByDate) Implements FinanceDataService.IFinanceDataService.GetStateAgencyFundAmountByDateRange
            Return MyBase.Channel.GetStateAgencyFundAmountByDateRange(stateAgencyID, fundID, startDate, endDate)
        End Function
        
        ''' <summary>
        ''' Takes the same three Integers as GetStateAgencyFundAmountByFiscalYear and also returns a
        ''' Decimal.
        ''' </summary>
        Public Function GetBreastFeedingSpendingTarget(ByVal stateAgencyID As Integer, ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.GetBreastFeedingSpendingTarget
            Return MyBase.Channel.GetBreastFeedingSpendingTarget(stateAgencyID, fundID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' The local agency form of GetStateAgencyFundAmountByFiscalYear.
        ''' </summary>
        Public Function GetLocalAgencyFundAmountByFiscalYear(ByVal localAgencyID As Integer, ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.GetLocalAgencyFundAmountByFiscalYear
            Return MyBase.Channel.GetLocalAgencyFundAmountByFiscalYear(localAgencyID, fundID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' The local agency form of GetStateAgencyFundAmountByDateRange.
        ''' </summary>
        Public Function GetLocalAgencyFundAmountByDateRange(ByVal localAgencyID As Integer, ByVal fundID As Integer, ByVal startDate As Date, ByVal endDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FundingByDate) Implements FinanceDataService.IFinanceDataService.GetLocalAgencyFundAmountByDateRange
            Return MyBase.Channel.GetLocalAgencyFundAmountByDateRange(localAgencyID, fundID, startDate, endDate)
        End Function
        
        ''' <summary>
        ''' Returns a list of immutable Tuple(Of String, Decimal), read through Item1 and Item2.
        ''' Note the order fundID, fiscalYearID, stateAgencyID.
        ''' </summary>
        Public Function GetFundBreakdownByFiscalYear(ByVal fundID As Integer, ByVal fiscalYearID As Integer, ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, Decimal)) Implements FinanceDataService.IFinanceDataService.GetFundBreakdownByFiscalYear
            Return MyBase.Channel.GetFundBreakdownByFiscalYear(fundID, fiscalYearID, stateAgencyID)
        End Function
        
        ''' <summary>
        ''' The local agency form of the method above, with localAgencyID last.
        ''' </summary>
        Public Function GetLocalAgencyFundBreakdownByFiscalYear(ByVal fundID As Integer, ByVal fiscalYearID As Integer, ByVal localAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, Decimal)) Implements FinanceDataService.IFinanceDataService.GetLocalAgencyFundBreakdownByFiscalYear
            Return MyBase.Channel.GetLocalAgencyFundBreakdownByFiscalYear(fundID, fiscalYearID, localAgencyID)
        End Function
        
        ''' <summary>
        ''' Takes stateAgencyID and two Dates and returns a Decimal.
        ''' </summary>
        Public Function GetStateAccountingTransactionAmountByStateAgency(ByVal stateAgencyID As Integer, ByVal startDate As Date, ByVal endDate As Date) As Decimal Implements FinanceDataService.IFinanceDataService.GetStateAccountingTransactionAmountByStateAgency
            Return MyBase.Channel.GetStateAccountingTransactionAmountByStateAgency(stateAgencyID, startDate, endDate)
        End Function
        
        ''' <summary>
        ''' The local agency counterpart, with the same parameter shape.
        ''' </summary>
        Public Function GetStateAccountingTransactionAmountByLocalAgency(ByVal localAgencyID As Integer, ByVal startDate As Date, ByVal endDate As Date) As Decimal Implements FinanceDataService.IFinanceDataService.GetStateAccountingTransactionAmountByLocalAgency
            Return MyBase.Channel.GetStateAccountingTransactionAmountByLocalAgency(localAgencyID, startDate, endDate)
        End Function
        
        ''' <summary>
        ''' Adds fundID after stateAgencyID.
        ''' </summary>
        Public Function GetStateAccountingTransactionAmountByStateAgencyAndFund(ByVal stateAgencyID As Integer, ByVal fundID As Integer, ByVal startDate As Date, ByVal endDate As Date) As Decimal Implements FinanceDataService.IFinanceDataService.GetStateAccountingTransactionAmountByStateAgencyAndFund
            Return MyBase.Channel.GetStateAccountingTransactionAmountByStateAgencyAndFund(stateAgencyID, fundID, startDate, endDate)
        End Function
        
        ''' <summary>
        ''' The local agency counterpart with fund.
        ''' </summary>
        Public Function GetStateAccountingTransactionAmountByLocalAgencyAndFund(ByVal localAgencyID As Integer, ByVal fundID As Integer, ByVal startDate As Date, ByVal endDate As Date) As Decimal Implements FinanceDataService.IFinanceDataService.GetStateAccountingTransactionAmountByLocalAgencyAndFund
            Return MyBase.Channel.GetStateAccountingTransactionAmountByLocalAgencyAndFund(localAgencyID, fundID, startDate, endDate)
        End Function
        
        ''' <summary>
        ''' Takes categories as a List(Of Integer), sent in full.
        ''' </summary>
        Public Function GetStateAccountingTransactionAmountByStateAgencyAndCategories(ByVal stateAgencyID As Integer, ByVal categories As System.Collections.Generic.List(Of Integer), ByVal startDate As Date, ByVal endDate As Date) As Decimal Implements FinanceDataService.IFinanceDataService.GetStateAccountingTransactionAmountByStateAgencyAndCategories
            Return MyBase.Channel.GetStateAccountingTransactionAmountByStateAgencyAndCategories(stateAgencyID, categories, startDate, endDate)
        End Function
        
        ''' <summary>
        ''' The local agency counterpart with categories.
        ''' </summary>
        Public Function GetStateAccountingTransactionAmountByLocalAgencyAndCategories(ByVal localAgencyID As Integer, ByVal categories As System.Collections.Generic.List(Of Integer), ByVal startDate As Date, ByVal endDate As Date) As Decimal Implements FinanceDataService.IFinanceDataService.GetStateAccountingTransactionAmountByLocalAgencyAndCategories
            Return MyBase.Channel.GetStateAccountingTransactionAmountByLocalAgencyAndCategories(localAgencyID, categories, startDate, endDate)
        End Function
        
        ''' <summary>
        ''' Takes five arguments: stateAgencyID, fundID, categoryID and two Dates.
        ''' </summary>
        Public Function GetStateAccountingPretransactionAmountByFundAndCategory(ByVal stateAgencyID As Integer, ByVal fundID As Integer, ByVal categoryID As Integer, ByVal startDate As Date, ByVal endDate As Date) As Decimal Implements FinanceDataService.IFinanceDataService.GetStateAccountingPretransactionAmountByFundAndCategory
            Return MyBase.Channel.GetStateAccountingPretransactionAmountByFundAndCategory(stateAgencyID, fundID, categoryID, startDate, endDate)
        End Function
        
        ''' <summary>
        ''' The local agency counterpart of the method above.
        ''' </summary>
        Public Function GetLocalAccountingPretransactionAmountByFundAndCategory(ByVal localAgencyID As Integer, ByVal fundID As Integer, ByVal categoryID As Integer, ByVal startDate As Date, ByVal endDate As Date) As Decimal Implements FinanceDataService.IFinanceDataService.GetLocalAccountingPretransactionAmountByFundAndCategory
            Return MyBase.Channel.GetLocalAccountingPretransactionAmountByFundAndCategory(localAgencyID, fundID, categoryID, startDate, endDate)
        End Function
        
        ''' <summary>
        ''' Takes stateAgencyID, fiscalYearID and a List(Of Integer) of categories.
        ''' </summary>
        Public Function GetEncumbrancesByExpenseCategory(ByVal stateAgencyID As Integer, ByVal fiscalYearID As Integer, ByVal expenseRevenueCategoryIDs As System.Collections.Generic.List(Of Integer)) As Decimal Implements FinanceDataService.IFinanceDataService.GetEncumbrancesByExpenseCategory
            Return MyBase.Channel.GetEncumbrancesByExpenseCategory(stateAgencyID, fiscalYearID, expenseRevenueCategoryIDs)
        End Function
        
        ''' <summary>
        ''' Replaces fiscalYearID with an endDate; otherwise the same as the method above.
        ''' </summary>
        Public Function GetEncumbrancesByExpenseCategoryAndDate(ByVal stateAgencyID As Integer, ByVal endDate As Date, ByVal expenseRevenueCategoryIDs As System.Collections.Generic.List(Of Integer)) As Decimal Implements FinanceDataService.IFinanceDataService.GetEncumbrancesByExpenseCategoryAndDate
            Return MyBase.Channel.GetEncumbrancesByExpenseCategoryAndDate(stateAgencyID, endDate, expenseRevenueCategoryIDs)
        End Function
        
        ''' <summary>
        ''' Takes fundID and a Date and returns a Decimal.
        ''' </summary>
        Public Function GetFederalCostPerParticipantByFund(ByVal fundID As Integer, ByVal AsOfThisDate As Date) As Decimal Implements FinanceDataService.IFinanceDataService.GetFederalCostPerParticipantByFund
            Return MyBase.Channel.GetFederalCostPerParticipantByFund(fundID, AsOfThisDate)
        End Function
        
        ''' <summary>
        ''' Takes a String AccountingString and returns a list, so more than one transaction can
        ''' come back.
        ''' </summary>
        Public Function GetStateAccountingTransactionByAccountingString(ByVal AccountingString As String) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingTransaction) Implements FinanceDataService.IFinanceDataService.GetStateAccountingTransactionByAccountingString
            Return MyBase.Channel.GetStateAccountingTransactionByAccountingString(AccountingString)
        End Function
        
        ''' <summary>
        ''' Takes calculationDate and returns a List(Of ObligationRedemptionPercentage).
        ''' </summary>
        Public Function GetObligationRedemptionPercentagesbyCalculationDate(ByVal calculationDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.ObligationRedemptionPercentage) Implements FinanceDataService.IFinanceDataService.GetObligationRedemptionPercentagesbyCalculationDate
            Return MyBase.Channel.GetObligationRedemptionPercentagesbyCalculationDate(calculationDate)
        End Function
        
        ''' <summary>
        ''' Takes the same argument type and returns the same result type as the method above; only
        ''' the operation invoked differs.
        ''' </summary>
        Public Function GetLatestObligationRedemptionPercentageByDate(ByVal calculationDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.ObligationRedemptionPercentage) Implements FinanceDataService.IFinanceDataService.GetLatestObligationRedemptionPercentageByDate
            Return MyBase.Channel.GetLatestObligationRedemptionPercentageByDate(calculationDate)
        End Function
        
        ''' <summary>
        ''' Returns a List(Of Date). Its values can be passed to
        ''' GetObligationRedemptionPercentagesbyCalculationDate.
        ''' </summary>
        Public Function GetObligationRedemptionPercentageCalCulationDates() As System.Collections.Generic.List(Of Date) Implements FinanceDataService.IFinanceDataService.GetObligationRedemptionPercentageCalCulationDates
            Return MyBase.Channel.GetObligationRedemptionPercentageCalCulationDates
        End Function
        
        ''' <summary>
        ''' Returns an Integer for the saved ObligationRedemptionPercentage.
        ''' </summary>
        Public Function AddorUpdateObligationRedemptionPercentage(ByVal obligationRedemptionPercentage As Crossroads.Model.ObligationRedemptionPercentage) As Integer Implements FinanceDataService.IFinanceDataService.AddorUpdateObligationRedemptionPercentage
            Return MyBase.Channel.AddorUpdateObligationRedemptionPercentage(obligationRedemptionPercentage)
        End Function
        
        ''' <summary>
        ''' The Ebt counterpart, returning ObligationEbtRedemptionPercentage rows.
        ''' </summary>
        Public Function GetLatestObligationEbtRedemptionPercentageByDate(ByVal calculationDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.ObligationEbtRedemptionPercentage) Implements FinanceDataService.IFinanceDataService.GetLatestObligationEbtRedemptionPercentageByDate
            Return MyBase.Channel.GetLatestObligationEbtRedemptionPercentageByDate(calculationDate)
        End Function
        
        ''' <summary>
        ''' Takes FundID and FiscalYearID and returns a List(Of FundAllocation).
        ''' </summary>
        Public Function GetLastThreeYearsFundAllocations(ByVal FundID As Integer, ByVal FiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FundAllocation) Implements FinanceDataService.IFinanceDataService.GetLastThreeYearsFundAllocations
            Return MyBase.Channel.GetLastThreeYearsFundAllocations(FundID, FiscalYearID)
        End Function
        
        ''' <summary>
        ''' Returns one FundAllocation for fundID and fiscalYearID.
        ''' </summary>
        Public Function GetFundAllocationLatestVersion(ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Crossroads.Model.FundAllocation Implements FinanceDataService.IFinanceDataService.GetFundAllocationLatestVersion
            Return MyBase.Channel.GetFundAllocationLatestVersion(fundID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' The method name is spelled GetFundAllocationLastestVersionAllAgencies. It takes the same
        ''' arguments as the method above.
        ''' </summary>
        Public Function GetFundAllocationLastestVersionAllAgencies(ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Crossroads.Model.FundAllocation Implements FinanceDataService.IFinanceDataService.GetFundAllocationLastestVersionAllAgencies
            Return MyBase.Channel.GetFundAllocationLastestVersionAllAgencies(fundID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' Puts localAgencyID before fundID and fiscalYearID.
        ''' </summary>
        Public Function GetFundAllocationLatestVersionAllClinics(ByVal localAgencyID As Integer, ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Crossroads.Model.FundAllocation Implements FinanceDataService.IFinanceDataService.GetFundAllocationLatestVersionAllClinics
            Return MyBase.Channel.GetFundAllocationLatestVersionAllClinics(localAgencyID, fundID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' The state form, with no localAgencyID.
        ''' </summary>
        Public Function GetFundAllocationLatestVersionAllClinicsByState(ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Crossroads.Model.FundAllocation Implements FinanceDataService.IFinanceDataService.GetFundAllocationLatestVersionAllClinicsByState
            Return MyBase.Channel.GetFundAllocationLatestVersionAllClinicsByState(fundID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' Returns a Decimal for a local agency, fund and fiscal year.
        ''' </summary>
        Public Function GetLocalAgencyLatestFundAllocation(ByVal localAgencyID As Integer, ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.GetLocalAgencyLatestFundAllocation
            Return MyBase.Channel.GetLocalAgencyLatestFundAllocation(localAgencyID, fundID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' FundAllocationDetailIDs is ByRef, so the caller's list variable is replaced by the
        ''' reply's list when the call returns.
        ''' </summary>
        Public Function AddOrUpdateFundAllocation(ByVal FundAllocation As Crossroads.Model.FundAllocation, ByRef FundAllocationDetailIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements FinanceDataService.IFinanceDataService.AddOrUpdateFundAllocation
            Return MyBase.Channel.AddOrUpdateFundAllocation(FundAllocation, FundAllocationDetailIDs)
        End Function
        
        ''' <summary>
        ''' detailIDs is ByRef and is written back in the same way as AddOrUpdateFundAllocation.
        ''' </summary>
        Public Function FundAllocationSaveClinics(ByVal allocation As Crossroads.Model.FundAllocation, ByRef detailIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements FinanceDataService.IFinanceDataService.FundAllocationSaveClinics
            Return MyBase.Channel.FundAllocationSaveClinics(allocation, detailIDs)
        End Function
        
        ''' <summary>
        ''' LastInvoiceDate is Nullable(Of Date) and IsEBT a required Boolean. It returns the saved
        ''' RebateInvoice object.
        ''' </summary>
        Public Function SaveOrUpdateRebateInvoice(ByVal RebateInvoice As Crossroads.Model.RebateInvoice, ByVal LastInvoiceDate As System.Nullable(Of Date), ByVal IsEBT As Boolean) As Crossroads.Model.RebateInvoice Implements FinanceDataService.IFinanceDataService.SaveOrUpdateRebateInvoice
            Return MyBase.Channel.SaveOrUpdateRebateInvoice(RebateInvoice, LastInvoiceDate, IsEBT)
        End Function
        
        ''' <summary>
        ''' Takes one Date and returns a String. Two calls made close together each get their own
        ''' reply; this client reserves nothing.
        ''' </summary>
        Public Function GetNextRebateContractInvoiceNumber(ByVal RebateContractDate As Date) As String Implements FinanceDataService.IFinanceDataService.GetNextRebateContractInvoiceNumber
            Return MyBase.Channel.GetNextRebateContractInvoiceNumber(RebateContractDate)
        End Function
        
        ''' <summary>
        ''' Takes formulaSupplierID, a String ContractId and two Booleans. The two Booleans sit side
        ''' by side, so swapping them compiles.
        ''' </summary>
        Public Function GetLatestRebateInvoiceByFormulaSupplierID(ByVal formulaSupplierID As Integer, ByVal ContractId As String, ByVal MidMonthInvoice As Boolean, ByVal IsEBT As Boolean) As Crossroads.Model.RebateInvoice Implements FinanceDataService.IFinanceDataService.GetLatestRebateInvoiceByFormulaSupplierID
            Return MyBase.Channel.GetLatestRebateInvoiceByFormulaSupplierID(formulaSupplierID, ContractId, MidMonthInvoice, IsEBT)
        End Function
        
        ''' <summary>
        ''' Returns Nullable(Of Date), so the result may have no value; callers should check
        ''' HasValue before reading Value.
        ''' </summary>
        Public Function GetLastRebateInvoiceDateByLastRedemptiondate(ByVal formulaSupplierID As Integer, ByVal LastRedemptiondate As Date, ByVal IsEBT As Boolean) As System.Nullable(Of Date) Implements FinanceDataService.IFinanceDataService.GetLastRebateInvoiceDateByLastRedemptiondate
            Return MyBase.Channel.GetLastRebateInvoiceDateByLastRedemptiondate(formulaSupplierID, LastRedemptiondate, IsEBT)
        End Function
        
        ''' <summary>
        ''' Takes stateAgencyID and participationMonthID and returns a Decimal.
        ''' </summary>
        Public Function CalculateTotalRebateInvoiceAmount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.CalculateTotalRebateInvoiceAmount
            Return MyBase.Channel.CalculateTotalRebateInvoiceAmount(stateAgencyID, participationMonthID)
        End Function
        
        ''' <summary>
        ''' Has the same signature as CalculateTotalRebateInvoiceAmount.
        ''' </summary>
        Public Function CalculateTotalRebateCollectedAmount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.CalculateTotalRebateCollectedAmount
            Return MyBase.Channel.CalculateTotalRebateCollectedAmount(stateAgencyID, participationMonthID)
        End Function
        
        ''' <summary>
        ''' Both arguments are Nullable, so Nothing for FormulaSupplierID or IsEBT sends no value,
        ''' which differs from 0 or False.
        ''' </summary>
        Public Function GetAllRebateInvoices(ByVal FormulaSupplierID As System.Nullable(Of Integer), ByVal IsEBT As System.Nullable(Of Boolean)) As System.Collections.Generic.List(Of Crossroads.Model.RebateInvoice) Implements FinanceDataService.IFinanceDataService.GetAllRebateInvoices
            Return MyBase.Channel.GetAllRebateInvoices(FormulaSupplierID, IsEBT)
        End Function
        
        ''' <summary>
        ''' Returns the saved FiscalYear object.
        ''' </summary>
        Public Function SaveOrUpdateFiscalYear(ByVal fiscalyear As Crossroads.Model.FiscalYear) As Crossroads.Model.FiscalYear Implements FinanceDataService.IFinanceDataService.SaveOrUpdateFiscalYear
            Return MyBase.Channel.SaveOrUpdateFiscalYear(fiscalyear)
        End Function
        
        ''' <summary>
        ''' Returns the saved Fund object.
        ''' </summary>
        Public Function SaveorUpdateFund(ByVal fund As Crossroads.Model.Fund) As Crossroads.Model.Fund Implements FinanceDataService.IFinanceDataService.SaveorUpdateFund
            Return MyBase.Channel.SaveorUpdateFund(fund)
        End Function
        
        ''' <summary>
        ''' A parameterless Boolean operation.
        ''' </summary>
        Public Function CalculateFoodInstrumentRedemptionProbabilities() As Boolean Implements FinanceDataService.IFinanceDataService.CalculateFoodInstrumentRedemptionProbabilities
            Return MyBase.Channel.CalculateFoodInstrumentRedemptionProbabilities
        End Function
        
        ''' <summary>
        ''' includeRedemption is a plain Boolean after the two IDs, and the result is a Decimal.
        ''' </summary>
        Public Function CalculateFoodInstrumentEstimatedObligation(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer, ByVal includeRedemption As Boolean) As Decimal Implements FinanceDataService.IFinanceDataService.CalculateFoodInstrumentEstimatedObligation
            Return MyBase.Channel.CalculateFoodInstrumentEstimatedObligation(stateAgencyID, participationMonthID, includeRedemption)
        End Function
        
        ''' <summary>
        ''' Returns one Fund for a LevelInfoID.
        ''' </summary>
        Public Function GetFundByLevelInfoID(ByVal LevelInfoID As Integer) As Crossroads.Model.Fund Implements FinanceDataService.IFinanceDataService.GetFundByLevelInfoID
            Return MyBase.Channel.GetFundByLevelInfoID(LevelInfoID)
        End Function
        
        ''' <summary>
        ''' version is the last Integer of four, so the compiler cannot catch a swap with the IDs
        ''' before it.
        ''' </summary>
        Public Function GetFundAllocationDetailsByStateAgencyID(ByVal FundID As Integer, ByVal FiscalYearID As Integer, ByVal StateAgencyID As Integer, ByVal version As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FundAllocationDetailSearchResult) Implements FinanceDataService.IFinanceDataService.GetFundAllocationDetailsByStateAgencyID
            Return MyBase.Channel.GetFundAllocationDetailsByStateAgencyID(FundID, FiscalYearID, StateAgencyID, version)
        End Function
        
        ''' <summary>
        ''' The local agency form of the method above.
        ''' </summary>
        Public Function GetFundAllocationDetailsByLocalAgencyID(ByVal FundID As Integer, ByVal FiscalYearID As Integer, ByVal LocalAgencyID As Integer, ByVal version As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FundAllocationDetailSearchResult) Implements FinanceDataService.IFinanceDataService.GetFundAllocationDetailsByLocalAgencyID
            Return MyBase.Channel.GetFundAllocationDetailsByLocalAgencyID(FundID, FiscalYearID, LocalAgencyID, version)
        End Function
        
        ''' <summary>
        ''' Returns an Integer-to-Date map for fundID and fiscalYearID. Its keys have the Integer
        ''' type that the version parameters above take.
        ''' </summary>
        Public Function GetFundAllocationVersions(ByVal fundID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.Dictionary(Of Integer, Date) Implements FinanceDataService.IFinanceDataService.GetFundAllocationVersions
            Return MyBase.Channel.GetFundAllocationVersions(fundID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer-to-String map. GetAlgorithmsByAlgorithmDomainID returns full objects
        ''' for the same ID.
        ''' </summary>
        Public Function GetAlgorithmNamesByDomainID(ByVal domainID As Integer) As System.Collections.Generic.Dictionary(Of Integer, String) Implements FinanceDataService.IFinanceDataService.GetAlgorithmNamesByDomainID
            Return MyBase.Channel.GetAlgorithmNamesByDomainID(domainID)
        End Function
        
        ''' <summary>
        ''' Takes name then domainID and returns a Boolean. A check followed by a later save is two
        ''' separate round trips with nothing holding them together.
        ''' </summary>
        Public Function IsDuplicateAlgorithmName(ByVal name As String, ByVal domainID As Integer) As Boolean Implements FinanceDataService.IFinanceDataService.IsDuplicateAlgorithmName
            Return MyBase.Channel.IsDuplicateAlgorithmName(name, domainID)
        End Function
        
        ''' <summary>
        ''' Despite the Is prefix, it returns an Integer, not a Boolean. IsStateAllocation and
        ''' AgencyID are sent as given.
        ''' </summary>
        Public Function IsDuplicateCaseloadTrialAllocationName(ByVal StateAgencyID As Integer, ByVal TrialAllocationname As String, ByVal IsStateAllocation As Boolean, ByVal AgencyID As Integer) As Integer Implements FinanceDataService.IFinanceDataService.IsDuplicateCaseloadTrialAllocationName
            Return MyBase.Channel.IsDuplicateCaseloadTrialAllocationName(StateAgencyID, TrialAllocationname, IsStateAllocation, AgencyID)
        End Function
        
        ''' <summary>
        ''' Returns a String for one algorithmID.
        ''' </summary>
        Public Function GetAlgorithmFormula(ByVal algorithmID As Integer) As String Implements FinanceDataService.IFinanceDataService.GetAlgorithmFormula
            Return MyBase.Channel.GetAlgorithmFormula(algorithmID)
        End Function
        
        ''' <summary>
        ''' A Sub, so the delete returns no Boolean to the caller.
        ''' </summary>
        Public Sub DeleteAlgorithmByID(ByVal algorithmID As Integer) Implements FinanceDataService.IFinanceDataService.DeleteAlgorithmByID
            MyBase.Channel.DeleteAlgorithmByID(algorithmID)
        End Sub
        
        ''' <summary>
        ''' Single Algorithm by ID, or Nothing.
        ''' </summary>
        Public Function GetAlgorithmByID(ByVal algorithmID As Integer) As Crossroads.Model.Algorithm Implements FinanceDataService.IFinanceDataService.GetAlgorithmByID
            Return MyBase.Channel.GetAlgorithmByID(algorithmID)
        End Function
        
        ''' <summary>
        ''' Returns a List(Of AlgorithmStack) for one algorithmID.
        ''' </summary>
        Public Function GetAlgorithmStackByID(ByVal algorithmID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AlgorithmStack) Implements FinanceDataService.IFinanceDataService.GetAlgorithmStackByID
            Return MyBase.Channel.GetAlgorithmStackByID(algorithmID)
        End Function
        
        ''' <summary>
        ''' Takes algorithmID, fiscalYearID and localAgencyID, all required, and returns a Decimal.
        ''' </summary>
        Public Function AlgorithmBudgetExecute(ByVal algorithmID As Integer, ByVal fiscalYearID As Integer, ByVal localAgencyID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.AlgorithmBudgetExecute
            Return MyBase.Channel.AlgorithmBudgetExecute(algorithmID, fiscalYearID, localAgencyID)
        End Function
        
        ''' <summary>
        ''' localAgencyID and clinicID are Nullable(Of Integer), unlike AlgorithmBudgetExecute,
        ''' where the local agency is required.
        ''' </summary>
        Public Function AlgorithmCaseloadExecute(ByVal algorithmID As Integer, ByVal fiscalYearID As Integer, ByVal localAgencyID As System.Nullable(Of Integer), ByVal clinicID As System.Nullable(Of Integer)) As Decimal Implements FinanceDataService.IFinanceDataService.AlgorithmCaseloadExecute
            Return MyBase.Channel.AlgorithmCaseloadExecute(algorithmID, fiscalYearID, localAgencyID, clinicID)
        End Function
        
        ''' <summary>
        ''' Takes an ID, named plainly ID, and returns one RebateInvoiceAdjustment.
        ''' </summary>
        Public Function GetRebateInvoiceAdjustmentByRebateInvoiceID(ByVal ID As Integer) As Crossroads.Model.RebateInvoiceAdjustment Implements FinanceDataService.IFinanceDataService.GetRebateInvoiceAdjustmentByRebateInvoiceID
            Return MyBase.Channel.GetRebateInvoiceAdjustmentByRebateInvoiceID(ID)
        End Function
        
        ''' <summary>
        ''' A Sub, so the saved adjustment is not returned.
        ''' </summary>
        Public Sub SaveRebateInvoiceAdjustment(ByVal rebateInvoiceAdjustment As Crossroads.Model.RebateInvoiceAdjustment) Implements FinanceDataService.IFinanceDataService.SaveRebateInvoiceAdjustment
            MyBase.Channel.SaveRebateInvoiceAdjustment(rebateInvoiceAdjustment)
        End Sub
        
        ''' <summary>
        ''' A parameterless ParticipationMonth, which may be Nothing.
        ''' </summary>
        Public Function GetClosedMonth() As Crossroads.Model.ParticipationMonth Implements FinanceDataService.IFinanceDataService.GetClosedMonth
            Return MyBase.Channel.GetClosedMonth
        End Function
        
        ''' <summary>
        ''' Takes StateAgencyID and FiscalYearID and returns a Decimal.
        ''' </summary>
        Public Function GetFMFoodAllocationAmountByStateAgencyAndFiscalYear(ByVal StateAgencyID As Integer, ByVal FiscalYearID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.GetFMFoodAllocationAmountByStateAgencyAndFiscalYear
            Return MyBase.Channel.GetFMFoodAllocationAmountByStateAgencyAndFiscalYear(StateAgencyID, FiscalYearID)
        End Function
        
        ''' <summary>
        ''' The local agency counterpart of the method above.
        ''' </summary>
        Public Function GetFMFoodAllocationAmountByLocalAgencyAndFiscalYear(ByVal LocalAgencyID As Integer, ByVal FiscalYearID As Integer) As Decimal Implements FinanceDataService.IFinanceDataService.GetFMFoodAllocationAmountByLocalAgencyAndFiscalYear
            Return MyBase.Channel.GetFMFoodAllocationAmountByLocalAgencyAndFiscalYear(LocalAgencyID, FiscalYearID)
        End Function
        
        ''' <summary>
        ''' The method name begins GetdetailsforRebateInvoiceNotGenerated. It is a parameterless
        ''' list of RebateInvoiceDetail.
        ''' </summary>
        Public Function GetdetailsforRebateInvoiceNotGenerated() As System.Collections.Generic.List(Of Crossroads.Model.RebateInvoiceDetail) Implements FinanceDataService.IFinanceDataService.GetdetailsforRebateInvoiceNotGenerated
            Return MyBase.Channel.GetdetailsforRebateInvoiceNotGenerated
        End Function
        
        ''' <summary>
        ''' Takes four arguments and returns a List(Of RebateInvoice).
        ''' </summary>
        Public Function MidMonthRISForFormulaSupplier(ByVal stateagencyid As Integer, ByVal LastRedemptionDate As Date, ByVal FormulaSupplierID As Integer, ByVal ContractId As String) As System.Collections.Generic.List(Of Crossroads.Model.RebateInvoice) Implements FinanceDataService.IFinanceDataService.MidMonthRISForFormulaSupplier
            Return MyBase.Channel.MidMonthRISForFormulaSupplier(stateagencyid, LastRedemptionDate, FormulaSupplierID, ContractId)
        End Function
        
        ''' <summary>
        ''' A parameterless Boolean operation.
        ''' </summary>
        Public Function GenerateAndUpdateRebateInvoiceDetail() As Boolean Implements FinanceDataService.IFinanceDataService.GenerateAndUpdateRebateInvoiceDetail
            Return MyBase.Channel.GenerateAndUpdateRebateInvoiceDetail
        End Function
        
        ''' <summary>
        ''' Both dates are Nullable, so either end of the range can be sent as Nothing.
        ''' </summary>
        Public Function GetAllBankTransfersBasedOnDates(ByVal StartingDate As System.Nullable(Of Date), ByVal EndingDate As System.Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.BankTransfer) Implements FinanceDataService.IFinanceDataService.GetAllBankTransfersBasedOnDates
            Return MyBase.Channel.GetAllBankTransfersBasedOnDates(StartingDate, EndingDate)
        End Function
        
        ''' <summary>
        ''' Has the same date parameters as the method above but returns FarmersMarketBankTransfer
        ''' rows.
        ''' </summary>
        Public Function GetAllFMBankTransfersBasedOnDates(ByVal StartingDate As System.Nullable(Of Date), ByVal EndingDate As System.Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketBankTransfer) Implements FinanceDataService.IFinanceDataService.GetAllFMBankTransfersBasedOnDates
            Return MyBase.Channel.GetAllFMBankTransfersBasedOnDates(StartingDate, EndingDate)
        End Function
        
        ''' <summary>
        ''' A Sub sending the BankTransfer list.
        ''' </summary>
        Public Sub SaveBankTransfer(ByVal bankTransfers As System.Collections.Generic.List(Of Crossroads.Model.BankTransfer)) Implements FinanceDataService.IFinanceDataService.SaveBankTransfer
            MyBase.Channel.SaveBankTransfer(bankTransfers)
        End Sub
        
        ''' <summary>
        ''' The FarmersMarketBankTransfer counterpart of SaveBankTransfer.
        ''' </summary>
        Public Sub SaveFMBankTransfer(ByVal bankTransfers As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketBankTransfer)) Implements FinanceDataService.IFinanceDataService.SaveFMBankTransfer
            MyBase.Channel.SaveFMBankTransfer(bankTransfers)
        End Sub
        
        ''' <summary>
        ''' Returns a list of ThirdPartyReimbursementPercentage for a state agency and participation
        ''' month.
        ''' </summary>
        Public Function CalculateThirdPartyReimbursementCategoryPercentages(ByVal StateAgencyID As Integer, ByVal ParticipationMonthID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ThirdPartyReimbursementPercentage) Implements FinanceDataService.IFinanceDataService.CalculateThirdPartyReimbursementCategoryPercentages
            Return MyBase.Channel.CalculateThirdPartyReimbursementCategoryPercentages(StateAgencyID, ParticipationMonthID)
        End Function
        
        ''' <summary>
        ''' Returns a List(Of Integer) for a state agency and fiscal year, where
        ''' GetCaseloadAssignmentLocalAgency below returns one Integer.
        ''' </summary>
        Public Function GetCaseloadAssignmentStateAgencyByMonth(ByVal stateAgencyID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Integer) Implements FinanceDataService.IFinanceDataService.GetCaseloadAssignmentStateAgencyByMonth
            Return MyBase.Channel.GetCaseloadAssignmentStateAgencyByMonth(stateAgencyID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' Takes localAgencyID and fiscalYearID and returns an Integer.
        ''' GetUnpublishedCaseloadAssignmentLocalAgency has the same signature.
        ''' </summary>
        Public Function GetCaseloadAssignmentLocalAgency(ByVal localAgencyID As Integer, ByVal fiscalYearID As Integer) As Integer Implements FinanceDataService.IFinanceDataService.GetCaseloadAssignmentLocalAgency
            Return MyBase.Channel.GetCaseloadAssignmentLocalAgency(localAgencyID, fiscalYearID)
        End Function
        
        ''' <summary>
        ''' The trial form of the method above, with TrialAllocationName added. A Nothing name
        ''' travels as null.
        ''' </summary>
        Public Function GetCaseloadAssignmentTrialLocalAgency(ByVal localAgencyID As Integer, ByVal fiscalYearID As Integer, ByVal TrialAllocationName As String) As Integer Implements FinanceDataService.IFinanceDataService.GetCaseloadAssignmentTrialLocalAgency
            Return MyBase.Channel.GetCaseloadAssignmentTrialLocalAgency(localAgencyID, fiscalYearID, TrialAllocationName)
        End Function
    End Class
End Namespace
