' Declares the client side of one WCF finance service. Every member is a request-reply operation:
' its Action string routes the request, its method and parameter names become the XML element
' names of the message, and its return value and any ByRef arguments are rebuilt as new objects
' from the reply. The operations share no state on the client. Any order of calls, such as a
' record count before its pages or a duplicate check before a save, is kept by callers and the
' service. ConfigurationName is the contract name that the client endpoint configuration must
' refer to.
Namespace FinanceDataService
    
    ''' <summary>
    ''' This interface is the client side of a WCF service contract. The proxy built from it and the
    ''' service it calls must agree on every Action string, parameter name and parameter type
    ''' declared here. If they disagree, calls either fail or arrive on the service with default
    ''' values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="www.fns.usda.gov/WIC/Crossroads", ConfigurationName:="FinanceDataService.IFinanceDataService")>  _
    Public Interface IFinanceDataService
        
        ''' <summary>
        ''' A Boolean result and an exception are separate outcomes. False is a normal reply, while
        ''' an error on the service side arrives as an exception, so callers that check only the
        ''' Boolean need a Try block as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeletePotentialEligibleData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeletePotentialEligibleDataResponse")>  _
        Function DeletePotentialEligibleData(ByVal PotentialEligibleID As Integer) As Boolean
        
        ''' <summary>
        ''' This operation takes no filter, so every call transfers every food basket component.
        ''' Code that needs the list per row should fetch it once and reuse it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllFoodBasketForecastComponents", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllFoodBasketForecastComponentsResponse")>  _
        Function GetAllFoodBasketForecastComponents() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodBasket)
        
        ''' <summary>
        ''' The caseload monitoring operations here and below differ only in the scope ID they take,
        ''' and all return the same CaseloadMonitorData list. Every argument is a plain Integer, so
        ''' passing a local agency or clinic ID to the wrong variant still compiles and is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadMonitoringByStateAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadMonitoringByStateAgencyResponse")>  _
        Function GetCaseloadMonitoringByStateAgency(ByVal stateAgencyID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadMonitorData)
        
        ''' <summary>
        ''' The reply type is the same as the state agency and clinic variants, so one piece of
        ''' display code can serve all three, and only the meaning of the first Integer changes.
        ''' localAgencyID and fiscalYearID are also the element names in the request. Renaming
        ''' either parameter here changes the element the service looks for, and the service then
        ''' reads a default value rather than the ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadMonitoringByLocalAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadMonitoringByLocalAgencyResponse")>  _
        Function GetCaseloadMonitoringByLocalAgency(ByVal localAgencyID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadMonitorData)
        
        ''' <summary>
        ''' This is the clinic-scoped member of the caseload monitoring trio. fiscalYearID is an
        ''' Integer just like the year argument of GetFiscalYear, so a calendar year passed here by
        ''' mistake compiles and is sent as though it were a fiscal year ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadMonitoringByClinic", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadMonitoringByClinicResponse")>  _
        Function GetCaseloadMonitoringByClinic(ByVal clinicID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadMonitorData)
        
        ''' <summary>
        ''' Sits one level below GetForecastComponentFoodPrescriptionsByFoodBasketID: that call
        ''' gives prescriptions, and this one takes one prescription's ID and returns its detail
        ''' rows. Unlike that lookup it takes no state agency argument. Rows read here can go back
        ''' one at a time through SaveorUpdateForecastComponentFoodPrescriptiondetail, or together
        ''' through SaveForecastComponentFoodPrescriptionDetailList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentFoodPrescriptionDetailsByForecastComponentFoodPrescriptionID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentFoodPrescriptionDetailsByForecastComponentFoodPrescriptionIDResponse")>  _
        Function GetForecastComponentFoodPrescriptionDetailsByForecastComponentFoodPrescriptionID(ByVal forecastComponentFoodPrescriptionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodPrescriptionDetail)
        
        ''' <summary>
        ''' Takes stateAgencyID as well as the basket ID, so the same basket can give different
        ''' prescriptions for different state agencies. Pass the agency the caller is working for.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentFoodPrescriptionsByFoodBasketID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentFoodPrescriptionsByFoodBasketIDResponse")>  _
        Function GetForecastComponentFoodPrescriptionsByFoodBasketID(ByVal forecastComponentFoodBasketId As Integer, ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodPrescription)
        
        ''' <summary>
        ''' Takes only a state agency, with no basket ID, and returns the same
        ''' ForecastComponentFoodPrescription type as the by-basket lookup. Items from either list
        ''' can therefore be sent to SaveorUpdateForecastComponentFoodPrescription or to the list
        ''' save without conversion. Which prescriptions count as defaults is decided by the
        ''' service, not by anything in this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentFoodPrescriptionDefault", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentFoodPrescriptionDefaultResponse")>  _
        Function GetForecastComponentFoodPrescriptionDefault(ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodPrescription)
        
        ''' <summary>
        ''' Details removed on the client travel as IDs in deletedDetailIDs, separately from the
        ''' PotentialEligible object. An empty list sends no removals. The object passed is not
        ''' updated by the call, so the Integer result is the only value that comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdatePotentialEligible", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdatePotentialEligibleResponse")>  _
        Function SaveOrUpdatePotentialEligible(ByVal PotentialEligible As Crossroads.Model.PotentialEligible, ByVal deletedDetailIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Takes the year type as a plain Integer, while GetFiscalYear and GetCurrentFiscalYear
        ''' take YearTypeEnum. Nothing in this signature checks the value against that enum.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFiscalYearByParticipationMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFiscalYearByParticipationMonthResponse")>  _
        Function GetFiscalYearByParticipationMonth(ByVal ParticipationMonthID As Integer, ByVal YearTypeID As Integer) As Crossroads.Model.FiscalYear
        
        ''' <summary>
        ''' The name and Action spell "byID" in that case. The Action string is what must match the
        ''' service, so leave it as it stands.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentFoodBasketbyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentFoodBasketbyIDResponse")>  _
        Function GetForecastComponentFoodBasketbyID(ByVal forecastComponentFoodBasketId As Integer) As Crossroads.Model.ForecastComponentFoodBasket
        
        ''' <summary>
        ''' Returns the saved object as a new instance built from the reply. Keep working with the
        ''' returned object, because the instance passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentRebateContractChange", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentRebateContractChangeResponse")>  _
        Function SaveorUpdateForecastComponentRebateContractChange(ByVal forecastComponentRebateContractChange As Crossroads.Model.ForecastComponentRebateContractChange) As Crossroads.Model.ForecastComponentRebateContractChange
        
        ''' <summary>
        ''' Deletes by the Integer ID alone, so a caller holding a
        ''' ForecastComponentRebateContractChange object passes its ID, not the object. The
        ''' operation name also defaults to the method name, and the request wrapper element is
        ''' built from it. Keep the casing of Contractchange and byId exactly as written, because
        ''' the Action string alone does not cover that wrapper name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteForecastComponentRebateContractchangebyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteForecastComponentRebateContractchangebyIdResponse")>  _
        Function DeleteForecastComponentRebateContractchangebyId(ByVal id As Integer) As Boolean
        
        ''' <summary>
        ''' All three arguments are Integers, in the order change ID, participation month, based-on
        ''' participation month. Swapping the two month IDs compiles, is sent without complaint and
        ''' gives a different adjustment.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateForecastComponentRebateAdjustment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateForecastComponentRebateAdjustmentResponse")>  _
        Function CalculateForecastComponentRebateAdjustment(ByVal forecastComponentRebateContractChangeID As Integer, ByVal participationMonthID As Integer, ByVal basedOnParticipationMonthID As Integer) As Decimal
        
        ''' <summary>
        ''' ForecastComponentID and ParticipationGrowthDetailIDs are ByRef, so both are sent and
        ''' then overwritten from the reply. If the argument is an expression or a read-only value,
        ''' Visual Basic passes a temporary and the returned value is silently lost.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddOrUpdateForecastComponentParticipationGrowth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddOrUpdateForecastComponentParticipationGrowthResponse")>  _
        Function AddOrUpdateForecastComponentParticipationGrowth(ByVal Component As Crossroads.Model.ForecastComponentParticipationGrowth, ByRef ForecastComponentID As Integer, ByRef ParticipationGrowthDetailIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Sends the whole ParticipationMonth object, with every data member, rather than an ID.
        ''' The result is a positional List(Of Decimal) whose entries the contract does not name, so
        ''' read the entries in the positions the service writes them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetGrantAmountforFoodandNSA", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetGrantAmountforFoodandNSAResponse")>  _
        Function GetGrantAmountforFoodandNSA(ByVal ParticipationMonth As Crossroads.Model.ParticipationMonth, ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Decimal)
        
        ''' <summary>
        ''' The parameter name fedearalFiscalYearID is a wire name in this operation and in
        ''' GetCurrentNsaGrantAmount below. Keep it exactly as spelled here, or the service receives
        ''' 0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCurrentFoodGrantAmount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCurrentFoodGrantAmountResponse")>  _
        Function GetCurrentFoodGrantAmount(ByVal stateAgencyID As Integer, ByVal fedearalFiscalYearID As Integer) As Decimal
        
        ''' <summary>
        ''' Takes the same two Integers in the same order as GetCurrentFoodGrantAmount and also
        ''' returns a single Decimal. A call sent to the wrong one of the pair therefore compiles
        ''' and returns a plausible-looking amount. The Decimal carries the amount exactly, so
        ''' convert it to Double only at the point of display.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCurrentNsaGrantAmount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCurrentNsaGrantAmountResponse")>  _
        Function GetCurrentNsaGrantAmount(ByVal stateAgencyID As Integer, ByVal fedearalFiscalYearID As Integer) As Decimal
        
        ''' <summary>
        ''' Returns one Integer for one PotentialEligible record. It is not the filter-based total
        ''' that pairs with GetPotentialEligibleDetailsPage; that is
        ''' GetPotentialEligibleDetailsRecordCount. The count and GetPotentialEligibleDetails are
        ''' separate requests, so a save between them can make the count and the list length
        ''' disagree.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetPotentialEligibleDetailCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetPotentialEligibleDetailCountResponse")>  _
        Function GetPotentialEligibleDetailCount(ByVal PotentialEligibleID As Integer) As Integer
        
        ''' <summary>
        ''' Takes no arguments, so every caller receives the same figure from the service. The
        ''' Decimal it returns is type-compatible with the overallInflationRate parameter of
        ''' GetAllFoodClassificationsAveragePricesByVariousFoodCategoryInflationRates, because
        ''' Visual Basic widens a Decimal to Nullable(Of Decimal) implicitly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetEstimatedOverallInflationRate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetEstimatedOverallInflationRateResponse")>  _
        Function GetEstimatedOverallInflationRate() As Decimal
        
        ''' <summary>
        ''' overallInflationRate is Nullable. Nothing is sent as nil and is distinct from 0, which
        ''' would be a real rate of zero. The dictionary allows only one rate per Integer key, and a
        ''' repeated key throws when the dictionary is built, before the call is made.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllFoodClassificationsAveragePricesByVariousFoodCategoryInflationRates", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllFoodClassificationsAveragePricesByVariousFoodCategoryInflationRatesResponse")>  _
        Function GetAllFoodClassificationsAveragePricesByVariousFoodCategoryInflationRates(ByVal participationMonthId As Integer, ByVal overallInflationRate As System.Nullable(Of Decimal), ByVal foodCategoryInflationRates As System.Collections.Generic.Dictionary(Of Integer, Decimal)) As Decimal
        
        ''' <summary>
        ''' The result is a Dictionary. Its indexer throws KeyNotFoundException for a key the
        ''' service did not include, so use TryGetValue where a key may be absent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateFoodCategoryUsage", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateFoodCategoryUsageResponse")>  _
        Function CalculateFoodCategoryUsage(ByVal ForParticipationMonthID As Integer) As System.Collections.Generic.Dictionary(Of Integer, Decimal)
        
        ''' <summary>
        ''' Three whole objects are serialized, including any child collections loaded on them. The
        ''' two ParticipationMonth arguments go current first, then start; swapping them compiles.
        ''' The parameter spelling startParticiaptionMonth is a wire name and must stay as it is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFoodCostInflationRateWithCategoryInflations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFoodCostInflationRateWithCategoryInflationsResponse")>  _
        Function GetFoodCostInflationRateWithCategoryInflations(ByVal currentParticipationMonth As Crossroads.Model.ParticipationMonth, ByVal startParticiaptionMonth As Crossroads.Model.ParticipationMonth, ByVal foodCostInflationForecastComponent As Crossroads.Model.ForecastComponentFoodCostInflation) As Decimal
        
        ''' <summary>
        ''' Looks up one billing file by the same kind of Integer that SaveMedicaidBillingFile
        ''' returns and GetMedicaidBillingDetailsByFileID takes. The contract allows a nil reply,
        ''' which arrives as Nothing, so check the result before reading its members. The contract
        ''' does not say when the service sends nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingFileByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingFileByIDResponse")>  _
        Function GetMedicaidBillingFileByID(ByVal medicaidBillingFileID As Integer) As Crossroads.Model.MedicaidBillingFile
        
        ''' <summary>
        ''' Both bounds are plain Date values. The contract does not say whether endDate's day is
        ''' included, so that behaviour is set only by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingFilesInDateRange", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingFilesInDateRangeResponse")>  _
        Function GetMedicaidBillingFilesInDateRange(ByVal startDate As Date, ByVal endDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingFile)
        
        ''' <summary>
        ''' The filter is a whole MedicaidBillingFileFilter object serialized into the request, and
        ''' how each of its members narrows the search is set by the service. Unlike the billing
        ''' detail searches, files have no record-count and page pair in this contract, so every
        ''' matching file arrives in one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingFilesFiltered", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingFilesFilteredResponse")>  _
        Function GetMedicaidBillingFilesFiltered(ByVal filter As Crossroads.Model.MedicaidBillingFileFilter) As System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingFile)
        
        ''' <summary>
        ''' A Dictionary does not guarantee enumeration order. Sort the entries before showing them
        ''' in a list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingFileDates", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingFileDatesResponse")>  _
        Function GetMedicaidBillingFileDates() As System.Collections.Generic.Dictionary(Of Integer, Date)
        
        ''' <summary>
        ''' Each call deserializes a fresh MedicaidBillingDetail. Two calls for the same ID
        ''' therefore give two distinct objects, and reference equality between them is False.
        ''' Compare details by ID, not with Is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingDetailByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingDetailByIDResponse")>  _
        Function GetMedicaidBillingDetailByID(ByVal medicaidBillingDetailID As Integer) As Crossroads.Model.MedicaidBillingDetail
        
        ''' <summary>
        ''' Takes no arguments and does no paging, so the reply holds every detail the service
        ''' treats as unresolved in a single message. A large backlog meets the binding's size
        ''' limits. The paged route for big sets is GetMedicaidBillingDetailsPage with a filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingDetailsUnresolved", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingDetailsUnresolvedResponse")>  _
        Function GetMedicaidBillingDetailsUnresolved() As System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingDetail)
        
        ''' <summary>
        ''' Takes a file ID such as the one SaveMedicaidBillingFile returns, and the whole file's
        ''' details arrive in one reply. GetMedicaidBillingDetailsByFilter accepts the same value in
        ''' its Nullable billingFileID, combined with statuses and other keys, when a narrower
        ''' result is wanted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingDetailsByFileID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingDetailsByFileIDResponse")>  _
        Function GetMedicaidBillingDetailsByFileID(ByVal medicaidBillingFileID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingDetail)
        
        ''' <summary>
        ''' The status travels as an enum value of MedicaidBillingDetailStatus.Status. The client
        ''' and service builds of that enum must define the same members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingDetailsByStatus", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingDetailsByStatusResponse")>  _
        Function GetMedicaidBillingDetailsByStatus(ByVal status As Crossroads.Model.Lookup.MedicaidBillingDetailStatus.Status) As System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingDetail)
        
        ''' <summary>
        ''' Each Nullable argument sent as Nothing goes as nil, which is distinct from 0. An empty
        ''' statuses list and Nothing are also sent differently: one as an empty array, the other as
        ''' nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingDetailsByFilter", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingDetailsByFilterResponse")>  _
        Function GetMedicaidBillingDetailsByFilter(ByVal statuses As System.Collections.Generic.List(Of Crossroads.Model.Lookup.MedicaidBillingDetailStatus.Status), ByVal billingFileID As System.Nullable(Of Integer), ByVal individualID As System.Nullable(Of Integer), ByVal responseCode As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingDetail)
        
        ''' <summary>
        ''' Call this with the same filter object passed to GetMedicaidBillingDetailsPage. If the
        ''' filter changes between the two calls, the total no longer matches the pages fetched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingDetailsRecordCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingDetailsRecordCountResponse")>  _
        Function GetMedicaidBillingDetailsRecordCount(ByVal filter As Crossroads.Model.MedicaidBillingDetailFilter) As Integer
        
        ''' <summary>
        ''' Each page is a separate request. Rows added or changed between page calls can shift
        ''' across page boundaries, so an item can appear twice or be skipped. A sortFields list
        ''' that fixes a full order keeps pages consistent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingDetailsPage", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingDetailsPageResponse")>  _
        Function GetMedicaidBillingDetailsPage(ByVal startRecord As Integer, ByVal recordCount As Integer, ByVal sortFields As System.Collections.Generic.List(Of Crossroads.Model.SortDescription), ByVal filter As Crossroads.Model.MedicaidBillingDetailFilter) As System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingDetail)
        
        ''' <summary>
        ''' Takes pageSize where the page operations take startRecord, and both leading arguments
        ''' are Integers. Passing them in the wrong order compiles without error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingDetailsPreview", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBillingDetailsPreviewResponse")>  _
        Function GetMedicaidBillingDetailsPreview(ByVal pageSize As Integer, ByVal recordCount As Integer, ByVal sortFields As System.Collections.Generic.List(Of Crossroads.Model.SortDescription), ByVal filter As Crossroads.Model.MedicaidBillingDetailFilter) As System.Collections.Generic.Dictionary(Of Integer, String)
        
        ''' <summary>
        ''' Holds one status per detail ID, because Dictionary keys are unique. Adding the same
        ''' detail twice throws on the client before anything is sent. This is a Sub, so success is
        ''' known only by the absence of an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveMedicadBillingDetailStatuses", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveMedicadBillingDetailStatusesResponse")>  _
        Sub SaveMedicadBillingDetailStatuses(ByVal updatedStatuses As System.Collections.Generic.Dictionary(Of Integer, Crossroads.Model.Lookup.MedicaidBillingDetailStatus.Status))
        
        ''' <summary>
        ''' The file object passed in is not updated, so any ID the service assigns comes back only
        ''' as the Integer result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveMedicaidBillingFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveMedicaidBillingFileResponse")>  _
        Function SaveMedicaidBillingFile(ByVal file As Crossroads.Model.MedicaidBillingFile) As Integer
        
        ''' <summary>
        ''' The whole list goes in one message. A large batch is bounded by the binding's message
        ''' size limit rather than by anything in this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveMedicaidBillingDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveMedicaidBillingDetailsResponse")>  _
        Sub SaveMedicaidBillingDetails(ByVal details As System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingDetail))
        
        ''' <summary>
        ''' Paired with GetMedicaidBilledAmount, which takes the same two Integers in the same order
        ''' and also returns Decimal. To find an outstanding balance, subtract the results for the
        ''' same agency and month. For example, billed 1250.00 and paid 1000.00 leave exactly 250.00
        ''' in Decimal arithmetic.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidPaidAmount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidPaidAmountResponse")>  _
        Function GetMedicaidPaidAmount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Decimal
        
        ''' <summary>
        ''' The state agency comes first and the participation month second, and both are Integers,
        ''' so a swap compiles and each ID arrives in the other's element. Totals over many months
        ''' should stay in Decimal. There, ten additions of 0.1 give exactly 1.0, while Double
        ''' drifts slightly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBilledAmount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMedicaidBilledAmountResponse")>  _
        Function GetMedicaidBilledAmount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Decimal
        
        ''' <summary>
        ''' Sends the whole FiscalYear object rather than its ID, and the same holds for the other
        ''' operations that take a fiscalyear argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetNSAForwardSpendAmountByFY", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetNSAForwardSpendAmountByFYResponse")>  _
        Function GetNSAForwardSpendAmountByFY(ByVal fiscalyear As Crossroads.Model.FiscalYear) As Decimal
        
        ''' <summary>
        ''' The string keys are compared with the default, case-sensitive comparer. A Dictionary
        ''' comparer is not serialized, so whatever comparer the service used, the client's copy is
        ''' case-sensitive.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFoodandNSABackSpendAmountByFY", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFoodandNSABackSpendAmountByFYResponse")>  _
        Function GetFoodandNSABackSpendAmountByFY(ByVal fiscalyear As Crossroads.Model.FiscalYear) As System.Collections.Generic.Dictionary(Of String, Decimal)
        
        ''' <summary>
        ''' Takes three Integer IDs in the order state agency, food basket, participation month, so
        ''' any permutation compiles. The basket ID is the one used by
        ''' GetForecastComponentFoodBasketbyID and returned by
        ''' SaveorUpdateForecastComponentFoodBasket. The name spells byParticipationMonthId in
        ''' lowercase "by", and that spelling is also the operation name on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentFoodBasketInflatedCostbyParticipationMonthId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentFoodBasketInflatedCostbyParticipationMonthIdResponse")>  _
        Function GetForecastComponentFoodBasketInflatedCostbyParticipationMonthId(ByVal stateAgencyID As Integer, ByVal forecastComponentFoodBasketId As Integer, ByVal participationMonthId As Integer) As Decimal
        
        ''' <summary>
        ''' Returns full Algorithm objects for a domain. GetAlgorithmNamesByDomainID returns only an
        ''' ID-to-name dictionary for the same domain ID, which is a far smaller reply. A picker can
        ''' be filled from the names and a single full object fetched with GetAlgorithmByID once the
        ''' user chooses one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAlgorithmsByAlgorithmDomainID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAlgorithmsByAlgorithmDomainIDResponse")>  _
        Function GetAlgorithmsByAlgorithmDomainID(ByVal domainID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Algorithm)
        
        ''' <summary>
        ''' Takes the ID of a wait-list component, such as one found in the
        ''' GetAllWaitListForecastComponents result. After a True reply, a list fetched earlier
        ''' still holds the deleted item, because nothing on the client is refreshed by this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteForecastComponentWaitListbyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteForecastComponentWaitListbyIdResponse")>  _
        Function DeleteForecastComponentWaitListbyId(ByVal forecastComponentWaitListId As Integer) As Boolean
        
        ''' <summary>
        ''' Takes two Integers, then two Dates. Each Date is serialized with its Kind: a Local value
        ''' is written with the client's UTC offset and read back in the service's local time.
        ''' Across time zones, a midnight bound can therefore land on the neighbouring day. Dates of
        ''' Kind Unspecified travel without an offset and avoid that shift.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetExpenditureDetailsByLevelinfoes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetExpenditureDetailsByLevelinfoesResponse")>  _
        Function GetExpenditureDetailsByLevelinfoes(ByVal stateAgencyID As Integer, ByVal fundID As Integer, ByVal startDate As Date, ByVal endDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingTransaction)
        
        ''' <summary>
        ''' The acting user is an explicit Integer argument placed after two other Integers. Putting
        ''' it in the wrong position compiles and is sent as a month or agency ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/ReOpenMonthForAllClinics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/ReOpenMonthForAllClinicsResponse")>  _
        Function ReOpenMonthForAllClinics(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer, ByVal AppUserID As Integer) As Boolean
        
        ''' <summary>
        ''' Deletes one LevelInfo by the same kind of Integer that GetLevelInfoByID takes. Lists
        ''' fetched earlier by GetLevelInfosbyFiscalYearId or by the expense and revenue variants
        ''' keep the deleted entry until they are fetched again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteLevelInfobyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteLevelInfobyIdResponse")>  _
        Function DeleteLevelInfobyId(ByVal levelInfoId As Integer) As Boolean
        
        ''' <summary>
        ''' The argument order is fiscal year, then state agency, which is the reverse of many
        ''' operations here. Both are Integers, so a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/IsFiscalYearClosed", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/IsFiscalYearClosedResponse")>  _
        Function IsFiscalYearClosed(ByVal FiscalyearID As Integer, ByVal StateAgencyID As Integer) As Boolean
        
        ''' <summary>
        ''' One operation covers both new and existing wait lists. The object passed is serialized
        ''' whole and is not updated from the reply, so the Integer result is the only value the
        ''' caller gets back. Keep that Integer if later calls need to refer to the stored record.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentWaitList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentWaitListResponse")>  _
        Function SaveorUpdateForecastComponentWaitList(ByVal forecastComponentWaitlist As Crossroads.Model.ForecastComponentWaitList) As Integer
        
        ''' <summary>
        ''' Returns an Integer for the saved adjustment, while GetStateAgencyInvoiceAdjustmentTotal
        ''' takes a StateAgencyInvoiceID, so the result of this save is not the argument that call
        ''' wants. The adjustment object passed in keeps the values it had before the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdateStateAgencyInvoiceAdjustment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdateStateAgencyInvoiceAdjustmentResponse")>  _
        Function SaveOrUpdateStateAgencyInvoiceAdjustment(ByVal StateAgencyInvoiceAdjustment As Crossroads.Model.StateAgencyInvoiceAdjustment) As Integer
        
        ''' <summary>
        ''' Returns one Decimal for a whole invoice, not a list, so individual adjustments are not
        ''' visible through this call. After SaveOrUpdateStateAgencyInvoiceAdjustment, call it again
        ''' to get a total that includes the new adjustment. A total fetched earlier is not
        ''' refreshed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAgencyInvoiceAdjustmentTotal", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAgencyInvoiceAdjustmentTotalResponse")>  _
        Function GetStateAgencyInvoiceAdjustmentTotal(ByVal StateAgencyInvoiceID As Integer) As Decimal
        
        ''' <summary>
        ''' A Sub that returns no ID. To see the stored row, call
        ''' GetYearEndConversionToScannedDocuments with the conversion's ID afterwards. Any file
        ''' content carried on the document travels in this same request and counts toward the
        ''' binding's message size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveYearEndConversionScannedFileInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveYearEndConversionScannedFileInformationResponse")>  _
        Sub SaveYearEndConversionScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.YearEndConversionToScannedDocument)
        
        ''' <summary>
        ''' Fetches one year-end conversion by Integer ID. The object can be edited and sent back
        ''' through UpdateStateAccYearEndConversion, or removed with
        ''' DeleteStateAccountingYearEndConversion, which also takes an Integer ID. A nil reply
        ''' gives Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingYearEndConversionByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingYearEndConversionByIDResponse")>  _
        Function GetStateAccountingYearEndConversionByID(ByVal ID As Integer) As Crossroads.Model.StateAccountingYearEndConversion
        
        ''' <summary>
        ''' The fund-conversion counterpart of SaveYearEndConversionScannedFileInformation, also a
        ''' Sub with no result. GetFundConversionScannedDocuments, keyed by FundConversionID, is the
        ''' way to read back what was stored.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveFundConversionScannedFileInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveFundConversionScannedFileInformationResponse")>  _
        Sub SaveFundConversionScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.FundConversionToScannedDocument)
        
        ''' <summary>
        ''' A single lookup by Integer ID. GetFundConversionByFiscalYearAndStateAgency returns a
        ''' list of the same type for a year and an agency, and SaveFundConversion returns a saved
        ''' FundConversion as a new instance.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundConversionByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundConversionByIDResponse")>  _
        Function GetFundConversionByID(ByVal ID As Integer) As Crossroads.Model.FundConversion
        
        ''' <summary>
        ''' Takes the fiscal year as an Integer ID, while GetNSAForwardSpendAmountByFY takes a whole
        ''' FiscalYear object. This reply is a list of StateAccountingYearEndConversion records
        ''' rather than a total. Each record can be sent back through
        ''' UpdateStateAccYearEndConversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForwardSpendByFiscalYearID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForwardSpendByFiscalYearIDResponse")>  _
        Function GetForwardSpendByFiscalYearID(ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingYearEndConversion)
        
        ''' <summary>
        ''' Looks up by the Integer key. GetStateAccountingTransactionByTransactionID looks up by a
        ''' String, and GetStateAccountingTransactionByAccountingString returns a list. Passing
        ''' ID.ToString() to the String variant compiles, but it queries by a different value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionByIDResponse")>  _
        Function GetStateAccountingTransactionByID(ByVal ID As Integer) As Crossroads.Model.StateAccountingTransaction
        
        ''' <summary>
        ''' This is a Sub. Changes the service makes to the conversion it receives are not returned,
        ''' so reload it if the caller needs the saved state.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/UpdateStateAccYearEndConversion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/UpdateStateAccYearEndConversionResponse")>  _
        Sub UpdateStateAccYearEndConversion(ByVal yearEndConversion As Crossroads.Model.StateAccountingYearEndConversion)
        
        ''' <summary>
        ''' Both EBCI operations take the same arguments in the same order and return the same
        ''' result type. They differ only by Action, so calling the wrong one still compiles and
        ''' returns a well-formed result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetEBCICalculationResult", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetEBCICalculationResultResponse")>  _
        Function GetEBCICalculationResult(ByVal StartDate As Date, ByVal EndDate As Date, ByVal StateAgencyID As Integer, ByVal ParticipationMonthID As Integer) As Crossroads.Model.EBCICalculationResult
        
        ''' <summary>
        ''' Two Dates come first, then the state agency and participation month Integers. The range
        ''' and the month are both sent, and nothing in the contract checks that the month falls
        ''' inside the range, so a mismatch is left to the service to handle.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetEBTEBCICalculationResult", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetEBTEBCICalculationResultResponse")>  _
        Function GetEBTEBCICalculationResult(ByVal StartDate As Date, ByVal EndDate As Date, ByVal StateAgencyID As Integer, ByVal ParticipationMonthID As Integer) As Crossroads.Model.EBCICalculationResult
        
        ''' <summary>
        ''' Returns every detail of one PotentialEligible in a single reply, without paging. For
        ''' large sets, GetPotentialEligibleDetailsPage with a filter is the paged route. The IDs of
        ''' details dropped from this list on the client are what SaveOrUpdatePotentialEligible
        ''' takes in deletedDetailIDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetPotentialEligibleDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetPotentialEligibleDetailsResponse")>  _
        Function GetPotentialEligibleDetails(ByVal PotentialEligibleID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PotentialEligibleDetail)
        
        ''' <summary>
        ''' The details passed in are not updated. Any IDs the service produces come back only in
        ''' the returned list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SavePotentialEligibleDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SavePotentialEligibleDetailsResponse")>  _
        Function SavePotentialEligibleDetails(ByVal details As System.Collections.Generic.List(Of Crossroads.Model.PotentialEligibleDetail)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Pair this with GetPotentialEligibleDetailsPage, using the same filter object, so the
        ''' count matches the pages fetched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetPotentialEligibleDetailsRecordCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetPotentialEligibleDetailsRecordCountResponse")>  _
        Function GetPotentialEligibleDetailsRecordCount(ByVal filter As Crossroads.Model.PotentialEligibleDetailFilter) As Integer
        
        ''' <summary>
        ''' Each page is a separate request, so data changed between calls can move rows across page
        ''' boundaries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetPotentialEligibleDetailsPage", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetPotentialEligibleDetailsPageResponse")>  _
        Function GetPotentialEligibleDetailsPage(ByVal startRecord As Integer, ByVal recordCount As Integer, ByVal sortFields As System.Collections.Generic.List(Of Crossroads.Model.SortDescription), ByVal filter As Crossroads.Model.PotentialEligibleDetailFilter) As System.Collections.Generic.List(Of Crossroads.Model.PotentialEligibleDetail)
        
        ''' <summary>
        ''' Takes no arguments, so each call sends back the whole list of FundYearEndClose records.
        ''' GetFundYearsEndCloseByFundID narrows the list by fund. The list is deserialized anew on
        ''' every call, so several screens that need it can share one fetched copy.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundYearsEndClose", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundYearsEndCloseResponse")>  _
        Function GetFundYearsEndClose() As System.Collections.Generic.List(Of Crossroads.Model.FundYearEndClose)
        
        ''' <summary>
        ''' The state agency comes first and the fiscal year second, the reverse of
        ''' IsFiscalYearClosed. Both are Integers, so a swap compiles. The Decimal result keeps
        ''' cents exact.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetVendorCollections", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetVendorCollectionsResponse")>  _
        Function GetVendorCollections(ByVal stateagencyID As Integer, ByVal fiscalyearID As Integer) As Decimal
        
        ''' <summary>
        ''' Returns the funds for one fiscal year, whereas GetAllFunds returns every fund and
        ''' GetFundsExclude takes no filter at all. Each Fund can be passed to SaveorUpdateFund,
        ''' which returns a new instance.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundsAvailableForFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundsAvailableForFiscalYearResponse")>  _
        Function GetFundsAvailableForFiscalYear(ByVal FiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Fund)
        
        ''' <summary>
        ''' The state agency comes last here, while GetMonthEndClosesInRange takes it first. Keep
        ''' the order of the operation actually being called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetYearEndClosesInRangeByStateAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetYearEndClosesInRangeByStateAgencyResponse")>  _
        Function GetYearEndClosesInRangeByStateAgency(ByVal StartDate As Date, ByVal EndDate As Date, ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.YearEndClose)
        
        ''' <summary>
        ''' Keyed by fiscal year ID. GetYearEndClose returns the same YearEndClose type but is keyed
        ''' by ParticipationMonthID, so sending an Integer to the wrong one compiles and queries by
        ''' a different key. A nil reply gives Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetYearEndCloseByFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetYearEndCloseByFiscalYearResponse")>  _
        Function GetYearEndCloseByFiscalYear(ByVal FiscalYearID As Integer) As Crossroads.Model.YearEndClose
        
        ''' <summary>
        ''' The fund-scoped form of GetFundYearsEndClose. Items returned can be edited and sent to
        ''' SaveOrUpdateFundYearEndClose.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundYearsEndCloseByFundID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundYearsEndCloseByFundIDResponse")>  _
        Function GetFundYearsEndCloseByFundID(ByVal FundID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FundYearEndClose)
        
        ''' <summary>
        ''' FundYear is the parameter's wire name. The object is serialized whole and is not updated
        ''' from the reply. Fetch again with GetFundYearsEndCloseByFundID to see what the service
        ''' stored, including any values it set itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdateFundYearEndClose", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdateFundYearEndCloseResponse")>  _
        Function SaveOrUpdateFundYearEndClose(ByVal FundYear As Crossroads.Model.FundYearEndClose) As Integer
        
        ''' <summary>
        ''' The DataSet is sent as XML together with its schema, all in one reply. A large report is
        ''' therefore bounded by the binding's message size limit. Table and column names are
        ''' whatever the service builds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GenerateReport", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GenerateReportResponse")>  _
        Function GenerateReport(ByVal stateagencyID As Integer, ByVal ParticipationMonth As Crossroads.Model.ParticipationMonth) As System.Data.DataSet
        
        ''' <summary>
        ''' All three lists, nested lists included, travel in a single request, so the total size of
        ''' every inner list counts against the message size limit. An empty inner list and Nothing
        ''' are sent differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/Upload798Report", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/Upload798ReportResponse")>  _
        Function Upload798Report(ByVal MonthEndCloseList As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose), ByVal MonthEndCloseClinicList As System.Collections.Generic.List(Of System.Collections.Generic.List(Of Crossroads.Model.MonthEndCloseClinic)), ByVal MonthlyTotalWICCategoryList As System.Collections.Generic.List(Of System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory))) As Boolean
        
        ''' <summary>
        ''' Takes the date first and the clinic second, the reverse of GetCaseLoadClinicbyClinicId,
        ''' but because the types differ, a swap does not compile. It returns a bare Integer where
        ''' that call returns a CaseloadClinic object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseLoadByClinicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseLoadByClinicIDResponse")>  _
        Function GetCaseLoadByClinicID(ByVal EffectiveDate As Date, ByVal ClinicID As Integer) As Integer
        
        ''' <summary>
        ''' Reads the purchase-detail rows already stored for one invoice.
        ''' GetRebateInvoicePurchaseDetail takes dates, a supplier, an EBT flag and a contract, and
        ''' returns the same RebateInvoicePurchaseDetail type. Only this call ties the rows to a
        ''' RebateInvoiceID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetRebateInvoicePurchaseDetailsThatIsAlreadySaved", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetRebateInvoicePurchaseDetailsThatIsAlreadySavedResponse")>  _
        Function GetRebateInvoicePurchaseDetailsThatIsAlreadySaved(ByVal RebateInvoiceID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.RebateInvoicePurchaseDetail)
        
        ''' <summary>
        ''' LastInvoiceDate is Nullable, so Nothing is sent as nil, meaning no date, rather than any
        ''' particular date. ContractId is a String, not an Integer ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetRebateInvoicePurchaseDetail", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetRebateInvoicePurchaseDetailResponse")>  _
        Function GetRebateInvoicePurchaseDetail(ByVal LastInvoiceDate As System.Nullable(Of Date), ByVal redemptiondate As Date, ByVal FormulaSupplierID As Integer, ByVal IsEBTEnabled As Boolean, ByVal ContractId As String) As System.Collections.Generic.List(Of Crossroads.Model.RebateInvoicePurchaseDetail)
        
        ''' <summary>
        ''' The year type here is a plain Integer, whereas GetPriorFiscalYear, GetNextFiscalYear and
        ''' GetCurrentFiscalYear take YearTypeEnum. A YearTypeEnum value needs CInt under Option
        ''' Strict before it can be passed here. GetLastFiscalYearClosed takes no year type at all.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLastFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLastFiscalYearResponse")>  _
        Function GetLastFiscalYear(ByVal yearTypeId As Integer) As Crossroads.Model.FiscalYear
        
        ''' <summary>
        ''' This is a long-running operation. The binding's send timeout bounds how long the client
        ''' waits, and if it expires the client throws TimeoutException, whether or not the service
        ''' has finished. A Nothing FormulaSupplierID is sent as nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GenerateAndUploadRebateFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GenerateAndUploadRebateFileResponse")>  _
        Function GenerateAndUploadRebateFile(ByVal State As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal FormulaSupplierID As System.Nullable(Of Integer)) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GenerateRebateInvoiceDetailFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GenerateRebateInvoiceDetailFileResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodBasket))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ForecastComponentFoodBasket)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ForecastComponentBaseClass)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ModelBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.AppUser)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.LoginHistory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.NavPage)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.NavPageToctWICCategory))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.NavPageToctWICCategory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Person)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.WICTask)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.AppUserAppRoleClinicApproval)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.AppRole)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Clinic)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ClinicContactPerson)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ClinicContactPersonToPhone))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ClinicContactPersonToPhone)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Phone)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ClinicFunctionOrder))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ClinicFunctionOrder)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ClinicOperationalPeriod))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ClinicOperationalPeriod)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ClinicToAddress))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ClinicToAddress)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Address)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.County)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ZipCode))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ZipCode)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ClinicToPhone))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ClinicToPhone)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.LocalAgency)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.LocalAgencyContactPerson)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.Phone))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.LocalAgencyToPhone)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.LocalAgencyHoursOfOperation))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.LocalAgencyHoursOfOperation)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.NullableTimespanModelBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.NullableTimespanBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.LocalAgencyContactPersonToPhone))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.LocalAgencyContactPersonToPhone)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.LocalAgencyMonitoring)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.LocalAgencyToAddress)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StateAgency)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StaffEducation)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.StaffEducationToScannedDocument))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StaffEducationToScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.CrossroadsFileType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ContactScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.CaseFileToScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ChildScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorAuthorizationToScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.PregnancyScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.RebateContractScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.SanctionScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.InvestigationToScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorAppealToScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.InventoryTransferRequestToScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FundConversionToScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.YearEndConversionToScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.MedicalDocumentationScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StaffTrainingHistory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StaffEventStaff)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StaffEvent)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.EventBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.TimespanBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.StaffEventToScannedDocument))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StaffEventToScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.StaffEventAsset))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StaffEventAsset)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.StaffEventStaff))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.StaffEventToRole))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StaffEventToRole)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.VendorTrainingEventHistory))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorTrainingEventHistory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Vendor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.Investigation))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Investigation)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ComplianceBuy))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ComplianceBuy)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ComplianceBuyDetail))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ComplianceBuyDetail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ComplianceBuyFoodInstrumentDetail))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ComplianceBuyFoodInstrumentDetail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FoodInstrumentDetail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FoodInstrument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentParticipation))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FoodInstrumentParticipation)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Participation)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ManualTemplate)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FoodClassification)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ManualTemplateDetail))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ManualTemplateDetail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FoodSubcategory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FoodDistributionRuleMaximumQuantityPerFI)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ProrationType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ComplianceBuyEBTRedemptionTransaction))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ComplianceBuyEBTRedemptionTransaction)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ComplianceBuyEBTRedemptionTransactionDetail))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ComplianceBuyEBTRedemptionTransactionDetail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.EBTRedemptionTransactionDetail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.UPC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Manufacturer)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.UpcAuthorization)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.EBTRedemptionTransaction)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.EBTRedemptionTransactionDetail))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ParticipationMonth)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ComplianceBuyToScannedDocument))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ComplianceBuyToScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.InventoryAudit))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.InventoryAudit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.InventoryAuditDetail))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.InventoryAuditDetail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FoodCategory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.InventoryAuditInvoice))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.InventoryAuditInvoice)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.InventoryAuditReport))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.InventoryAuditReport)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.InventoryAuditToScannedDocument))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.InventoryAuditToScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.MonitoringVisit))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.MonitoringVisit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.MonitoringVisitObservation))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.MonitoringVisitObservation)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.MonitoringVisitToScannedDocument))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.MonitoringVisitToScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.Violation))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Violation)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ViolationPenalty))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ViolationPenalty)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.InvestigationToScannedDocument))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.VendorAppeal))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorAppeal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.VendorAppealToScannedDocument))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.VendorAppealHearing))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorAppealHearing)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorAppealViolationsReversed)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorViolation)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.MonitoringVisitToVendorViolation))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.MonitoringVisitToVendorViolation)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.TriggeringEvent)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.VendorAppealViolationsReversed))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.VendorRepresentative))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorRepresentative)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.VendorToVendorRepresentative))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorToVendorRepresentative)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.VendorToVendorRiskAnalysis))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorToVendorRiskAnalysis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorRiskAnalysis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorRiskAnalysisFISetting)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.VendorRiskAnalysis))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.VendorRiskAnalysisFISettingsToFoodInstrumentType))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorRiskAnalysisFISettingsToFoodInstrumentType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorRiskAnalysisSetting)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ReminderAlertTask))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ReminderAlertTask)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.WICTaskType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.VendorContactPerson))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorContactPerson)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorParent)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.CorporateBankInfo))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.CorporateBankInfo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.VendorParentOwner))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorParentOwner)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorToVendorOwner)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.VendorOwner)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StateAccountingExpenseReport)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.StateAccountingExpenseReportDetail))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StateAccountingExpenseReportDetail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.StateAccountingExpenseReportToScannedDocument))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StateAccountingExpenseReportToScannedDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ForecastComponent)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.CaseloadMonitorData))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.CaseloadMonitorData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.CaseloadMonitorData.DataCategory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.CaseloadMonitorData.DataSubcategory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.CaseloadMonitorData.FiscalYear)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodPrescriptionDetail))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ForecastComponentFoodPrescriptionDetail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodPrescription))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ForecastComponentFoodPrescription)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.PotentialEligible)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.PotentialEligibleDetail))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.PotentialEligibleDetail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FiscalYear)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ForecastComponentRebateContractChange)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ForecastComponentParticipationGrowth)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentParticipationGrowthDetail))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ForecastComponentParticipationGrowthDetail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ForecastComponentFoodCostInflation)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodCategoryInflation))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ForecastComponentFoodCategoryInflation)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.MedicaidBillingFile)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingFile))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.MedicaidBillingFileFilter)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.MedicaidBillingFile.ResolutionStatus)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.MedicaidBillingDetail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.MedicaidBillingDetail))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.MedicaidBillingDetailFilter)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.SortDescription))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.SortDescription)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.Algorithm))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Algorithm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.AlgorithmStack))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.AlgorithmStack)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.StateAccountingTransaction))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StateAccountingTransaction)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ForecastComponentWaitList)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StateAgencyInvoiceAdjustment)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StateAccountingYearEndConversion)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.YearEndConversionToScannedDocument))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FundConversion)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FundConversionToScannedDocument))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.StateAccountingYearEndConversion))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.EBCICalculationResult)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentCostByMonth))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FoodInstrumentCostByMonth)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.PotentialEligibleDetailFilter)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FundYearEndClose))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FundYearEndClose)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.Fund))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Fund)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.YearEndClose))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.YearEndClose)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.MonthEndClose)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of System.Collections.Generic.List(Of Crossroads.Model.MonthEndCloseClinic)))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.MonthEndCloseClinic))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.MonthEndCloseClinic)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory)))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.MonthlyTotalWICCategory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.RebateInvoicePurchaseDetail))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.RebateInvoicePurchaseDetail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.CaseloadClinic)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.CaseloadLocalAgency)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FundBudget))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FundBudget)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FundBudgetAgency))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FundBudgetAgency)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FundBudgetAgencyDetail))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FundBudgetAgencyDetail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.CommunicationTemplate)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.CommunicationQueue)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.SanctionFilter)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Sanction.SanctionType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.Sanction))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Sanction)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.SanctionTransactionHistory))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.SanctionTransactionHistory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.SanctionTransactionFilter)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.SanctionTransaction))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.SanctionTransaction)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.SanctionToPayment)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.SanctionScannedDocument))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.LevelEnum)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.Grant))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Grant)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.GrantAwardDocument)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.GrantAllocation))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.GrantAllocation)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.GrantAwardDocument))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.LetterOfCredit))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.LetterOfCredit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.AccountingFileType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StateAccountingError)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StateAgencyInvoiceSetting)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FtpConfig)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FormulaSupplierToFtpConfig)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ForecastComponent))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.StateAgencyInvoice))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StateAgencyInvoice)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.StateAccountingPreTransaction))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StateAccountingPreTransaction)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ForecastModel)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ForecastComponentParticipationTrendByMonth)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ForecastComponentSeasonalityFoodCost)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ForecastModelForecastComponentExternalFactor))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ForecastModelForecastComponentExternalFactor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ForecastComponentExternalFactor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ForecastModel))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ExternalFactor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ExternalFactorDataPoint))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ExternalFactorDataPoint)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ExternalFactorCorrelation)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentSeasonalityFoodCost))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentParticipationTrendByMonth))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentExternalFactor))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodCostInflation))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentParticipationGrowth))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentWaitList))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentRebateContractChange))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.LevelInfo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.StateAccountingUnallocatedTransaction))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StateAccountingUnallocatedTransaction)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.YearTypeEnum)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.SpendForwardOrBackSpendHelperClass)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StateAccountingAllocatedTransaction)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FundConversion))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.LevelInfo))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.StateAccountingExpenseReport))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.AccountingTransaction.AccountingTransactionVA))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.AccountingTransaction.AccountingTransactionVA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.AccountingTransaction)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ResponseTransaction)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ResponseTransaction.Duplicate))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ResponseTransaction.Duplicate)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.AccountingTransaction.AccountingTransactionAl))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.AccountingTransaction.AccountingTransactionAl)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FNS798Report)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FNS798Report))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.CaseloadLocalAgency))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.CaseloadClinic))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.CaseloadTrialAllocation))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.CaseloadTrialAllocation)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.CaseloadTrialLocalAgency))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.CaseloadTrialLocalAgency)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.CaseloadStateAgency)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.CaseloadTrialStateAgency)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.CaseloadTrialClinic))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.CaseloadTrialClinic)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.PotentialEligible))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.Level1))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Level1)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Level)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.Level2))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Level2)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.Level3))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Level3)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.Level4))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Level4)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.LevelDescription)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ChartofAccountsCategory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.LevelInfoLevels)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FiscalYear))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FundingByDate))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FundingByDate)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ObligationRedemptionPercentage))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ObligationRedemptionPercentage)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ObligationEbtRedemptionPercentage))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ObligationEbtRedemptionPercentage)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FundAllocation))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FundAllocation)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FundAllocationDetailClinic))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FundAllocationDetailClinic)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FundAllocationDetail))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FundAllocationDetail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.RebateInvoice)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.RebateInvoice))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FundAllocationDetailSearchResult))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FundAllocationDetailSearchResult)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.RebateInvoiceAdjustment)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.RebateInvoiceDetail))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.RebateInvoiceDetail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.BankTransfer))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.BankTransfer)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketBankTransfer))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.FarmersMarketBankTransfer)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.ThirdPartyReimbursementPercentage))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ThirdPartyReimbursementPercentage)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Lookup.AppUserType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Lookup.LookupBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Lookup.State)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Lookup.FoodDistributionRule)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Lookup.MaximumQuantityPerFI)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Lookup.UnitOfMeasure)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Lookup.ManufacturerType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Lookup.PackageType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Lookup.MonitoringVisitObservation)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Lookup.CommunicationPreference)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Lookup.WICTaskPriorityLevel)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Lookup.WICTaskStatus)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Lookup.MedicaidBillingDetailStatus.Status)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Crossroads.Model.Lookup.MedicaidBillingDetailStatus.Status))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Lookup.ExpenseRevenueCategory.Category)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Lookup.GrantType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Lookup.AccountingPreTransactionCategory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Decimal))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Integer))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.Dictionary(Of Integer, Decimal))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.Dictionary(Of Integer, Date))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.Dictionary(Of Integer, String))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.Dictionary(Of Integer, Crossroads.Model.Lookup.MedicaidBillingDetailStatus.Status))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.Dictionary(Of String, Decimal))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.Dictionary(Of Crossroads.Model.Lookup.ExpenseRevenueCategory.Category, Decimal))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Byte))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.Dictionary(Of Integer, Integer))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of Date))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.ComponentModel.ListSortDirection)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Tuple(Of Crossroads.Model.StateAccountingError, String))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Collections.Generic.List(Of System.Tuple(Of String, Decimal)))),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.Tuple(Of String, Decimal)))>  _
        Function GenerateRebateInvoiceDetailFile(ByVal LastInvoiceDate As System.Nullable(Of Date), ByVal LastRedemptionDate As Date, ByVal IsEBT As Boolean, ByVal FormulaSupplierID As Integer, ByVal ContractId As String, ByVal RebateInvoiceID As Integer, ByRef remaining As Object, ByRef nextFilePiece As String, ByRef errorMessage As String) As Boolean
        
        ''' <summary>
        ''' This takes no arguments and is request-reply, so the caller waits for the whole run. A
        ''' timeout on the client does not tell whether the work finished on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GenerateandUpdateGADLOCData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GenerateandUpdateGADLOCDataResponse")>  _
        Function GenerateandUpdateGADLOCData() As Boolean
        
        ''' <summary>
        ''' Takes three Integers: state agency, start month and end month. A swapped start and end
        ''' compiles, and the contract does not say whether the service then returns nothing or
        ''' reorders them. The range follows calendar order only if the month IDs were assigned in
        ''' that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMonthEndClosesInRangeByParticipationMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMonthEndClosesInRangeByParticipationMonthResponse")>  _
        Function GetMonthEndClosesInRangeByParticipationMonth(ByVal StateAgencyID As Integer, ByVal StartParticipationMonthID As Integer, ByVal EndParticipationMonthID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose)
        
        ''' <summary>
        ''' The clinic-scoped sibling of
        ''' GetMonthEndCloseClinicListInRangeByParticipationMonthAndLocalAgency. Both take one
        ''' Integer scope ID and two month IDs in the same positions, so a local agency ID passed
        ''' here compiles and is read as a clinic ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMonthEndCloseClinicListInRangeByParticipationMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMonthEndCloseClinicListInRangeByParticipationMonthResponse")>  _
        Function GetMonthEndCloseClinicListInRangeByParticipationMonth(ByVal ClinicID As Integer, ByVal StartParticipationMonthID As Integer, ByVal EndParticipationMonthID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthEndCloseClinic)
        
        ''' <summary>
        ''' Both IDs are Nullable, so either can be sent as Nothing. The contract does not require
        ''' exactly one of them; that rule, if any, belongs to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CheckforClinicorLocalAgencyThresholdOverflow", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CheckforClinicorLocalAgencyThresholdOverflowResponse")>  _
        Function CheckforClinicorLocalAgencyThresholdOverflow(ByVal clinicId As System.Nullable(Of Integer), ByVal localagencyId As System.Nullable(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Returns the CaseloadClinic for a clinic as of a date. Editing the returned object
        ''' changes nothing on the service until it is sent back inside a list to
        ''' SaveCaseloadClinicList or SaveCaseloadClinicAndLocalAgency. Neither of those saves takes
        ''' a single item.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseLoadClinicbyClinicId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseLoadClinicbyClinicIdResponse")>  _
        Function GetCaseLoadClinicbyClinicId(ByVal clinicId As Integer, ByVal startdate As Date) As Crossroads.Model.CaseloadClinic
        
        ''' <summary>
        ''' The local agency counterpart of GetCaseLoadClinicbyClinicId, with the same shape of
        ''' arguments. SaveCaseloadLocalAgencyList takes a list, so a single CaseloadLocalAgency
        ''' must be wrapped in a List(Of CaseloadLocalAgency) to save it back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseLoadLocalagencybyLocalAgencyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseLoadLocalagencybyLocalAgencyIdResponse")>  _
        Function GetCaseLoadLocalagencybyLocalAgencyId(ByVal localagencyId As Integer, ByVal startdate As Date) As Crossroads.Model.CaseloadLocalAgency
        
        ''' <summary>
        ''' The state agency comes first here, while GetMonthClosed takes the participation month
        ''' first. Both arguments are Integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMonthEndCloseByParticipationMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMonthEndCloseByParticipationMonthResponse")>  _
        Function GetMonthEndCloseByParticipationMonth(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Crossroads.Model.MonthEndClose
        
        ''' <summary>
        ''' The two Integer IDs sit on either side of the Date. Exchanging them compiles and sends a
        ''' supplier ID where the agency belongs. The Date follows the same Kind rule as the other
        ''' date arguments, so pass Unspecified values when client and service clocks differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/PreviousClosedMonthsTotalInvoiceAmount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/PreviousClosedMonthsTotalInvoiceAmountResponse")>  _
        Function PreviousClosedMonthsTotalInvoiceAmount(ByVal stateagencyid As Integer, ByVal LastRedemptionDate As Date, ByVal FormulaSupplierID As Integer) As Decimal
        
        ''' <summary>
        ''' Returns every FundBudget version for an agency, fund and year.
        ''' GetLatestFundBudgetAmounts returns only amounts as of a date, and GetFundBudget fetches
        ''' one version by ID. The three arguments are all Integers, so follow the declared order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundBudgetVersions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundBudgetVersionsResponse")>  _
        Function GetFundBudgetVersions(ByVal stateAgencyID As Integer, ByVal fundID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FundBudget)
        
        ''' <summary>
        ''' localAgencyID is Nullable, and Nothing is sent as nil rather than 0. The result is keyed
        ''' by ExpenseRevenueCategory.Category. A category the service leaves out is absent from the
        ''' dictionary and not 0, so use TryGetValue.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLatestFundBudgetAmounts", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLatestFundBudgetAmountsResponse")>  _
        Function GetLatestFundBudgetAmounts(ByVal stateAgencyID As Integer, ByVal localAgencyID As System.Nullable(Of Integer), ByVal fundID As Integer, ByVal fiscalYearID As Integer, ByVal asOfDate As Date) As System.Collections.Generic.Dictionary(Of Crossroads.Model.Lookup.ExpenseRevenueCategory.Category, Decimal)
        
        ''' <summary>
        ''' Reads one budget by ID, the kind of Integer SaveFundBudget returns. Editing the result
        ''' and passing it to SaveFundBudget sends the whole object again, and the instance on the
        ''' client keeps its own values afterwards.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundBudget", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundBudgetResponse")>  _
        Function GetFundBudget(ByVal fundBudgetID As Integer) As Crossroads.Model.FundBudget
        
        ''' <summary>
        ''' The budget object is not updated by the call, so the saved ID comes back only as the
        ''' Integer result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveFundBudget", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveFundBudgetResponse")>  _
        Function SaveFundBudget(ByVal fundBudget As Crossroads.Model.FundBudget) As Integer
        
        ''' <summary>
        ''' Takes two Strings, the template type first and the type name second, so a swap compiles.
        ''' Strings are sent exactly as given, including case and trailing spaces, and the matching
        ''' rule belongs to the service. The returned CommunicationTemplate is the kind of object
        ''' FinanceCommunicationMailMerge takes as its second argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCommunicationTypeByCommunicationTemplateType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCommunicationTypeByCommunicationTemplateTypeResponse")>  _
        Function GetCommunicationTypeByCommunicationTemplateType(ByVal communicationTemplateType As String, ByVal communicationTypeName As String) As Crossroads.Model.CommunicationTemplate
        
        ''' <summary>
        ''' Both objects are serialized in full. The merged text comes back as the String result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/FinanceCommunicationMailMerge", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/FinanceCommunicationMailMergeResponse")>  _
        Function FinanceCommunicationMailMerge(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue, ByVal CommunicationTemplate As Crossroads.Model.CommunicationTemplate) As String
        
        ''' <summary>
        ''' Pair this with GetSanctionPage, using the same filter object, so the total matches the
        ''' pages fetched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetSanctionRecordCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetSanctionRecordCountResponse")>  _
        Function GetSanctionRecordCount(ByVal filter As Crossroads.Model.SanctionFilter) As Integer
        
        ''' <summary>
        ''' Uses the same parameter layout as the other page operations: startRecord, recordCount,
        ''' the sort list, then the filter. With 25 rows per page, page 3 starts at record 50 if the
        ''' count is zero-based or at 51 if it is one-based. The contract does not fix which base
        ''' applies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetSanctionPage", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetSanctionPageResponse")>  _
        Function GetSanctionPage(ByVal startRecord As Integer, ByVal recordCount As Integer, ByVal sortFields As System.Collections.Generic.List(Of Crossroads.Model.SortDescription), ByVal filter As Crossroads.Model.SanctionFilter) As System.Collections.Generic.List(Of Crossroads.Model.Sanction)
        
        ''' <summary>
        ''' Pair this with GetSanctionTransactionPage, using the same filter object, so the total
        ''' matches the pages fetched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetSanctionTransactionRecordCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetSanctionTransactionRecordCountResponse")>  _
        Function GetSanctionTransactionRecordCount(ByVal filter As Crossroads.Model.SanctionTransactionFilter) As Integer
        
        ''' <summary>
        ''' Pages SanctionTransaction rows under a SanctionTransactionFilter. The total from
        ''' GetSanctionTransactionRecordCount gives the page count by ceiling division. For example,
        ''' 101 records at 25 per page need (101 + 24) \ 25 = 5 pages, and the last page holds 1
        ''' row.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetSanctionTransactionPage", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetSanctionTransactionPageResponse")>  _
        Function GetSanctionTransactionPage(ByVal startRecord As Integer, ByVal recordCount As Integer, ByVal sortFields As System.Collections.Generic.List(Of Crossroads.Model.SortDescription), ByVal filter As Crossroads.Model.SanctionTransactionFilter) As System.Collections.Generic.List(Of Crossroads.Model.SanctionTransaction)
        
        ''' <summary>
        ''' Takes two Integers, sanction first and thread second, so a swap compiles. As a Sub it
        ''' returns nothing, and a sanction already loaded on the client keeps its old thread value
        ''' until it is fetched again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveSanctionCommentThreadID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveSanctionCommentThreadIDResponse")>  _
        Sub SaveSanctionCommentThreadID(ByVal sanctionID As Integer, ByVal commentThreadID As Integer)
        
        ''' <summary>
        ''' Both arguments are Integers, pre-transaction first and transaction second. A swap
        ''' compiles and links the wrong records.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/LinkSanctionPayment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/LinkSanctionPaymentResponse")>  _
        Sub LinkSanctionPayment(ByVal pretransactionID As Integer, ByVal transactionID As Integer)
        
        ''' <summary>
        ''' Takes only the transaction ID, while LinkSanctionPayment also takes the pre-transaction.
        ''' To undo a link, pass the same ID that was the second argument to LinkSanctionPayment. As
        ''' a Sub it has no result, so an unknown ID shows up, if at all, only as a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/UnlinkSanctionPayment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/UnlinkSanctionPaymentResponse")>  _
        Sub UnlinkSanctionPayment(ByVal transactionID As Integer)
        
        ''' <summary>
        ''' Takes a SanctionToPayment object, the type whose ID DeleteSanctionTransaction takes as
        ''' sanctionToPaymentID. The object passed is not updated, so the Integer result is the only
        ''' value that returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveSanctionTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveSanctionTransactionResponse")>  _
        Function SaveSanctionTransaction(ByVal transaction As Crossroads.Model.SanctionToPayment) As Integer
        
        ''' <summary>
        ''' A Sub, so no Boolean reports whether a row was removed. A missing ID passes silently or
        ''' faults, as the service decides. Pages fetched earlier from GetSanctionTransactionPage
        ''' still include the row.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteSanctionTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteSanctionTransactionResponse")>  _
        Sub DeleteSanctionTransaction(ByVal sanctionToPaymentID As Integer)
        
        ''' <summary>
        ''' The documents passed in are not updated. Any IDs the service produces come back only in
        ''' the returned list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveSanctionScannedDocuments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveSanctionScannedDocumentsResponse")>  _
        Function SaveSanctionScannedDocuments(ByVal documents As System.Collections.Generic.List(Of Crossroads.Model.SanctionScannedDocument)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Reads back what SaveSanctionScannedDocuments stored for one sanction. Each document
        ''' travels whole in the reply, so a sanction with large attachments gives a large message,
        ''' bounded by the binding's size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetSanctionScannedDocuments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetSanctionScannedDocumentsResponse")>  _
        Function GetSanctionScannedDocuments(ByVal sanctionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.SanctionScannedDocument)
        
        ''' <summary>
        ''' The amount is a Decimal, so cents are carried exactly, with no floating-point rounding,
        ''' as long as callers keep it Decimal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveVendorSanction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveVendorSanctionResponse")>  _
        Function SaveVendorSanction(ByVal vendorID As Integer, ByVal caseNumber As String, ByVal sanctionAmount As Decimal, ByVal sanctionDate As Date) As Integer
        
        ''' <summary>
        ''' Has the same shape as SaveVendorSanction, with a family ID in place of the vendor ID, so
        ''' an Integer meant for one compiles in the other. These parameter names are capitalised
        ''' and SaveVendorSanction's are not. XML names are case-sensitive, so neither set may be
        ''' renamed to match the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveFamilySanction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveFamilySanctionResponse")>  _
        Function SaveFamilySanction(ByVal FamilyID As Integer, ByVal CaseNumber As String, ByVal SanctionAmount As Decimal, ByVal SanctionDate As Date) As Integer
        
        ''' <summary>
        ''' This operation and the next take no arguments and run to completion before the reply.
        ''' The binding's send timeout must exceed their run time, or the client throws while the
        ''' service may still be working.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GenerateAndTransmitMedicaidClaims837File", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GenerateAndTransmitMedicaidClaims837FileResponse")>  _
        Function GenerateAndTransmitMedicaidClaims837File() As Boolean
        
        ''' <summary>
        ''' False is an ordinary reply, distinct from a fault or a timeout. Because the client
        ''' cannot tell whether a timed-out run finished on the service, calling again after a
        ''' timeout can repeat work the first call already did.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/RetrieveAndProcessMedicaidAdvice835File", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/RetrieveAndProcessMedicaidAdvice835FileResponse")>  _
        Function RetrieveAndProcessMedicaidAdvice835File() As Boolean
        
        ''' <summary>
        ''' Takes no arguments, so the Boolean depends only on data held by the service at the
        ''' moment of the call. GetPreviousStateFiscalYears lists those years. The answer can change
        ''' before a later call acts on it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/HasLevelInfoForStatePreviousFiscalYears", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/HasLevelInfoForStatePreviousFiscalYearsResponse")>  _
        Function HasLevelInfoForStatePreviousFiscalYears() As Boolean
        
        ''' <summary>
        ''' The last two arguments are both Booleans in the order IsExpenses, IsRevenues. A swap
        ''' compiles, and the contract does not stop both from being True or both False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevelInfoCountByLevelID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevelInfoCountByLevelIDResponse")>  _
        Function GetLevelInfoCountByLevelID(ByVal SelectedFiscalYearID As Integer, ByVal SelectedLevel As Crossroads.Model.LevelEnum, ByVal SelectedLevelIDToBeReplaced As Integer, ByVal IsExpenses As Boolean, ByVal IsRevenues As Boolean) As Integer
        
        ''' <summary>
        ''' ExistingLevelID and NewLevelID are both Integers in that order. Swapping them compiles
        ''' and reverses the direction of the replacement.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/UpdateLevelInfoWithReplacedCode", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/UpdateLevelInfoWithReplacedCodeResponse")>  _
        Function UpdateLevelInfoWithReplacedCode(ByVal SelectedFiscalYearID As Integer, ByVal SelectedLevel As Crossroads.Model.LevelEnum, ByVal ExistingLevelID As Integer, ByVal NewLevelID As Integer, ByVal IsExpenses As Boolean, ByVal IsRevenues As Boolean) As Boolean
        
        ''' <summary>
        ''' Takes only the grant ID and returns a Boolean. Grant lists fetched earlier through
        ''' GetAllGrants or GetGrantsByFundIDAndFiscalYear are not refreshed by this call and may
        ''' still show the grant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/FinishSoftDeletionOfGrant", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/FinishSoftDeletionOfGrantResponse")>  _
        Function FinishSoftDeletionOfGrant(ByVal GrantID As Integer) As Boolean
        
        ''' <summary>
        ''' Takes the fund first and the fiscal year second, both Integers. GetAllGrants also takes
        ''' two Integers, but they are a grant type and a federal fiscal year, so switching a call
        ''' between the two needs new arguments, not just a new method name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetGrantsByFundIDAndFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetGrantsByFundIDAndFiscalYearResponse")>  _
        Function GetGrantsByFundIDAndFiscalYear(ByVal FundID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Grant)
        
        ''' <summary>
        ''' Returns a single Decimal for the whole list of grant IDs, not a list of documents.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetGrantAwardDocumentsByGrants", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetGrantAwardDocumentsByGrantsResponse")>  _
        Function GetGrantAwardDocumentsByGrants(ByVal GrantIds As System.Collections.Generic.List(Of Integer), ByVal Receiveddate As Date) As Decimal
        
        ''' <summary>
        ''' File is a List(Of Byte). Unlike a Byte() array, which is sent as compact base64, this is
        ''' written as one XML element per byte, about 30 characters each. A 100 KB file therefore
        ''' becomes roughly 3 MB of message, against about 137 KB for base64.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveSF425ReportinServer", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveSF425ReportinServerResponse")>  _
        Function SaveSF425ReportinServer(ByVal File As System.Collections.Generic.List(Of Byte), ByVal ReportingEndDate As Date, ByVal Is425A As Boolean) As String
        
        ''' <summary>
        ''' Takes a String, Date, Integer, String and Integer. Name and Description are both
        ''' Strings, and RepresentedYear and UnitType are both Integers, so either pair can be
        ''' swapped and still compile. The check is a request separate from
        ''' SaveOrUpdatePotentialEligible, so its answer can change before that save runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/IsPotentialEligibleFileDuplicate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/IsPotentialEligibleFileDuplicateResponse")>  _
        Function IsPotentialEligibleFileDuplicate(ByVal Name As String, ByVal estimateddate As Date, ByVal RepresentedYear As Integer, ByVal Description As String, ByVal UnitType As Integer) As Boolean
        
        ''' <summary>
        ''' Takes no arguments and returns one Integer day. A day of 31 applied to a 30-day month
        ''' makes New Date throw ArgumentOutOfRangeException. Clamp it first with Math.Min(day,
        ''' Date.DaysInMonth(year, month)), which gives 30 in that case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateEstimatedRebateInvoicePaymentDayOfMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateEstimatedRebateInvoicePaymentDayOfMonthResponse")>  _
        Function CalculateEstimatedRebateInvoicePaymentDayOfMonth() As Integer
        
        ''' <summary>
        ''' Takes three Integers, so any reordering compiles. Like GetPotentialEligibleDetailCount
        ''' it returns a bare count, but it takes a level type, a level value and a data set ID
        ''' instead of one PotentialEligible ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetPotentialEligibleDetailCountByLevelType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetPotentialEligibleDetailCountByLevelTypeResponse")>  _
        Function GetPotentialEligibleDetailCountByLevelType(ByVal SelectedLevelTypeID As Integer, ByVal SelectedLevelTypeValue As Integer, ByVal EligibledataSet As Integer) As Integer
        
        ''' <summary>
        ''' The four level codes are Strings in the order level1 to level4, and a swap compiles. The
        ''' result is a Tuple, read through Item1 for the error and Item2 for the text. A Tuple is
        ''' immutable, so build a new one rather than editing the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/ProcessWebStateAccountingTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/ProcessWebStateAccountingTransactionResponse")>  _
        Function ProcessWebStateAccountingTransaction(ByVal auditId As String, ByVal level1 As String, ByVal level2 As String, ByVal level3 As String, ByVal level4 As String, ByVal documentKey As String, ByVal effectiveDate As Date, ByVal amount As Decimal, ByVal recordType As Crossroads.Model.AccountingFileType, ByVal DescriptionOfTransaction As String, ByVal LocalAgencyCode As String) As System.Tuple(Of Crossroads.Model.StateAccountingError, String)
        
        ''' <summary>
        ''' Reads the documents stored by SaveFundConversionScannedFileInformation for one
        ''' conversion. The reply is a new list, so adding items to it saves nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundConversionScannedDocuments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundConversionScannedDocumentsResponse")>  _
        Function GetFundConversionScannedDocuments(ByVal FundConversionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FundConversionToScannedDocument)
        
        ''' <summary>
        ''' The year-end counterpart of GetFundConversionScannedDocuments. It is keyed by the same
        ''' kind of Integer that GetStateAccountingYearEndConversionByID takes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetYearEndConversionToScannedDocuments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetYearEndConversionToScannedDocumentsResponse")>  _
        Function GetYearEndConversionToScannedDocuments(ByVal YearEndConversionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.YearEndConversionToScannedDocument)
        
        ''' <summary>
        ''' Sends the whole setting and returns only an Integer. The object passed is not updated
        ''' from the reply, so keep the Integer if later calls must refer to the stored setting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdateStateAgencyInvoiceSetting", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdateStateAgencyInvoiceSettingResponse")>  _
        Function SaveOrUpdateStateAgencyInvoiceSetting(ByVal StateAgencyInvoiceSetting As Crossroads.Model.StateAgencyInvoiceSetting) As Integer
        
        ''' <summary>
        ''' The local-agency scope for MonthEndCloseClinic rows, returning the same type as the
        ''' clinic-scoped range call. A start month later than the end month compiles, and the
        ''' contract leaves the result of that to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMonthEndCloseClinicListInRangeByParticipationMonthAndLocalAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMonthEndCloseClinicListInRangeByParticipationMonthAndLocalAgencyResponse")>  _
        Function GetMonthEndCloseClinicListInRangeByParticipationMonthAndLocalAgency(ByVal LocalAgencyID As Integer, ByVal StartParticipationMonthID As Integer, ByVal EndParticipationMonthID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthEndCloseClinic)
        
        ''' <summary>
        ''' This operation and the next are long-running and take no arguments. See the timeout rule
        ''' for the other batch operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/ReprocessUnallocatedTransactions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/ReprocessUnallocatedTransactionsResponse")>  _
        Function ReprocessUnallocatedTransactions() As Boolean
        
        ''' <summary>
        ''' Takes no file name or content, so the service locates what it processes. A False reply
        ''' is distinct from a fault, and a caller must handle both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/ProcessAidtoCountiesFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/ProcessAidtoCountiesFileResponse")>  _
        Function ProcessAidtoCountiesFile() As Boolean
        
        ''' <summary>
        ''' Reads the FtpConfig tied to one supplier, and InsertOrUpdateFormulaSupplierToFtpConfig
        ''' writes one. The contract allows a nil reply, which gives Nothing when no configuration
        ''' is returned, so check before reading members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFtpConfigByFormulaSupplierID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFtpConfigByFormulaSupplierIDResponse")>  _
        Function GetFtpConfigByFormulaSupplierID(ByVal FormulaSupplierID As Integer) As Crossroads.Model.FtpConfig
        
        ''' <summary>
        ''' Returns the link object as built by the service. The FtpConfig passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/InsertOrUpdateFormulaSupplierToFtpConfig", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/InsertOrUpdateFormulaSupplierToFtpConfigResponse")>  _
        Function InsertOrUpdateFormulaSupplierToFtpConfig(ByVal FtpConfig As Crossroads.Model.FtpConfig, ByVal FormulaSupplierID As Integer) As Crossroads.Model.FormulaSupplierToFtpConfig
        
        ''' <summary>
        ''' Takes the same two Integers as GetCaseloadAssignmentLocalAgency and also returns one
        ''' Integer. The two differ only in which figure the service computes, so a call routed to
        ''' the wrong one compiles and returns a plausible number.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetUnpublishedCaseloadAssignmentLocalAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetUnpublishedCaseloadAssignmentLocalAgencyResponse")>  _
        Function GetUnpublishedCaseloadAssignmentLocalAgency(ByVal localAgencyID As Integer, ByVal fiscalYearID As Integer) As Integer
        
        ''' <summary>
        ''' Adds a trial allocation name to the arguments of GetCaseloadAssignmentLocalAgency. The
        ''' lowercase n in TrialAllocationname is the wire name, while other operations spell it
        ''' TrialAllocationName. XML names are case-sensitive, so each spelling must stay as
        ''' written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadTrialAssignmentLocalAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadTrialAssignmentLocalAgencyResponse")>  _
        Function GetCaseloadTrialAssignmentLocalAgency(ByVal localAgencyID As Integer, ByVal fiscalYearID As Integer, ByVal TrialAllocationname As String) As Integer
        
        ''' <summary>
        ''' Returns the clinic-level assignment as one Integer. The parameter fiscalYearId ends in a
        ''' lowercase d, unlike fiscalYearID elsewhere. It is the element name on the wire, so do
        ''' not change it to match the others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadAssignmentClinic", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadAssignmentClinicResponse")>  _
        Function GetCaseloadAssignmentClinic(ByVal clinicID As Integer, ByVal fiscalYearId As Integer) As Integer
        
        ''' <summary>
        ''' Returns the forecast components of one type ID, while GetAllForecastComponents returns
        ''' them all. forecastComponentypeId is sent as the element name and must be kept exactly as
        ''' spelled, or the service reads 0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForeCastComponentsbytypeId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForeCastComponentsbytypeIdResponse")>  _
        Function GetForeCastComponentsbytypeId(ByVal forecastComponentypeId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponent)
        
        ''' <summary>
        ''' Returns the child category-inflation rows of one food cost inflation component. Each row
        ''' can be saved with SaveorUpdateForecastComponentFoodCategoryInflation or removed with
        ''' DeleteForecastComponentFoodCategoryInflationByID. The list is a snapshot taken at the
        ''' moment of the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentFoodCategoryInflationsByFoodCostInflationID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentFoodCategoryInflationsByFoodCostInflationIDResponse")>  _
        Function GetForecastComponentFoodCategoryInflationsByFoodCostInflationID(ByVal foodCostInflationId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodCategoryInflation)
        
        ''' <summary>
        ''' Returns every StateAgencyInvoice with no filter, so the reply grows with the stored
        ''' history. GetLastStateAgencyInvoiceTransaction returns a single invoice chosen by an
        ''' IsEBT flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAgencyInvoiceTransactions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAgencyInvoiceTransactionsResponse")>  _
        Function GetStateAgencyInvoiceTransactions() As System.Collections.Generic.List(Of Crossroads.Model.StateAgencyInvoice)
        
        ''' <summary>
        ''' A single Boolean chooses which invoice is returned, and passing the wrong literal
        ''' compiles. A named argument such as IsEBT:=True makes the choice visible at the call
        ''' site. A nil reply gives Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLastStateAgencyInvoiceTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLastStateAgencyInvoiceTransactionResponse")>  _
        Function GetLastStateAgencyInvoiceTransaction(ByVal IsEBT As Boolean) As Crossroads.Model.StateAgencyInvoice
        
        ''' <summary>
        ''' The two dates go in the order previous invoice date, then invoice date. Both are Date,
        ''' so a swap compiles and gives an empty or inverted range.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetPreTransactionsByStartDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetPreTransactionsByStartDateResponse")>  _
        Function GetPreTransactionsByStartDate(ByVal AccountingPreTransactionCategory As Integer, ByVal PreviousInvoiceDate As Date, ByVal InvoiceDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingPreTransaction)
        
        ''' <summary>
        ''' Returns one ForecastModel by ID. The object can be edited and passed to
        ''' AddOrUpdateForecastModel, whose ByRef arguments then receive new instances from the
        ''' reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastModelByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastModelByIDResponse")>  _
        Function GetForecastModelByID(ByVal forecastModelID As Integer) As Crossroads.Model.ForecastModel
        
        ''' <summary>
        ''' Returns every model for an agency in one reply, each serialized with all the data it
        ''' carries, so many models make a large message. GetForecastModelByID fetches a single
        ''' model.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllForecastModels", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllForecastModelsResponse")>  _
        Function GetAllForecastModels(ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ForecastModel)
        
        ''' <summary>
        ''' Returns one ForecastModel for an agency, the same type that GetAllForecastModels lists.
        ''' Which model comes back is the service's choice, since the caller supplies only the
        ''' agency.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/Get798ForecastModel", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/Get798ForecastModelResponse")>  _
        Function Get798ForecastModel(ByVal stateAgencyID As Integer) As Crossroads.Model.ForecastModel
        
        ''' <summary>
        ''' ForecastModelID starts with a capital F, unlike forecastModelID in GetForecastModelByID.
        ''' Each is its operation's wire name, so neither may be renamed to match the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteForecastModelByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteForecastModelByIDResponse")>  _
        Function DeleteForecastModelByID(ByVal ForecastModelID As Integer) As Boolean
        
        ''' <summary>
        ''' All three ByRef arguments are sent and then overwritten from the reply. The AppUser
        ''' variables end up pointing at new instances, so other references to the old AppUser
        ''' objects keep the old values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddOrUpdateForecastModel", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddOrUpdateForecastModelResponse")>  _
        Function AddOrUpdateForecastModel(ByVal Model As Crossroads.Model.ForecastModel, ByRef ExternalFactorIDCollection As System.Collections.Generic.List(Of Integer), ByRef CreatedBy As Crossroads.Model.AppUser, ByRef LastModifiedBy As Crossroads.Model.AppUser) As Integer
        
        ''' <summary>
        ''' Saves an invoice and returns an Integer, and the invoice object is not updated.
        ''' GetStateAgencyInvoiceTransactions or GetLastStateAgencyInvoiceTransaction shows the
        ''' stored values on a later call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdateStateAgencyInvoice", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdateStateAgencyInvoiceResponse")>  _
        Function SaveOrUpdateStateAgencyInvoice(ByVal StateAgencyInvoice As Crossroads.Model.StateAgencyInvoice) As Integer
        
        ''' <summary>
        ''' A Dictionary does not guarantee enumeration order. Sort the names before binding them to
        ''' a list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetExternalFactorNames", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetExternalFactorNamesResponse")>  _
        Function GetExternalFactorNames() As System.Collections.Generic.Dictionary(Of Integer, String)
        
        ''' <summary>
        ''' Takes an Integer of the same type as the keys of GetExternalFactorNames and returns the
        ''' full ExternalFactor. A nil reply gives Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetExternalFactorByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetExternalFactorByIDResponse")>  _
        Function GetExternalFactorByID(ByVal ID As Integer) As Crossroads.Model.ExternalFactor
        
        ''' <summary>
        ''' Sends the whole factor, with any data points it holds, in one message, and returns only
        ''' an Integer. The factor passed stays unchanged on the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveExternalFactor", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveExternalFactorResponse")>  _
        Function SaveExternalFactor(ByVal factor As Crossroads.Model.ExternalFactor) As Integer
        
        ''' <summary>
        ''' Reads one correlation. The two CalculateForecastComponentExternalFactor adjustment
        ''' operations take an externalFactorCorrelationID Integer in their first position.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetExternalFactorCorrelationByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetExternalFactorCorrelationByIDResponse")>  _
        Function GetExternalFactorCorrelationByID(ByVal ID As Integer) As Crossroads.Model.ExternalFactorCorrelation
        
        ''' <summary>
        ''' Saves a correlation and returns an Integer. Adjustments computed earlier by the external
        ''' factor calculations are not recomputed on the client, so call those operations again
        ''' after saving.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveExternalFactorCorrelation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveExternalFactorCorrelationResponse")>  _
        Function SaveExternalFactorCorrelation(ByVal correlation As Crossroads.Model.ExternalFactorCorrelation) As Integer
        
        ''' <summary>
        ''' Returns every ForecastComponent with no filter. GetForeCastComponentsbytypeId and the
        ''' GetAll…ForecastComponents operations return narrower or more specific lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllForecastComponents", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllForecastComponentsResponse")>  _
        Function GetAllForecastComponents() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponent)
        
        ''' <summary>
        ''' Returns one MonthEndClose for an agency. GetLastClosedMonthBeforeGivenMonth adds a month
        ''' bound, and GetAllClosedMonths returns the whole list. A nil reply gives Nothing, so
        ''' check before reading members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLastClosedMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLastClosedMonthResponse")>  _
        Function GetLastClosedMonth(ByVal StateAgencyID As Integer) As Crossroads.Model.MonthEndClose
        
        ''' <summary>
        ''' Takes the agency first and the month second, both Integers, so a swap compiles. The
        ''' contract does not say whether the given month itself counts as before.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLastClosedMonthBeforeGivenMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLastClosedMonthBeforeGivenMonthResponse")>  _
        Function GetLastClosedMonthBeforeGivenMonth(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Crossroads.Model.MonthEndClose
        
        ''' <summary>
        ''' Returns IDs only, a lighter reply than GetAllClosedMonths, which sends full
        ''' MonthEndClose objects. For one test, List.Contains on the result avoids another call.
        ''' For many tests, copy the list into a HashSet(Of Integer) so each lookup does not scan
        ''' the list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetClosedParticipationMonthIDs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetClosedParticipationMonthIDsResponse")>  _
        Function GetClosedParticipationMonthIDs(ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' A category absent from the result is not a count of 0. Use TryGetValue rather than the
        ''' indexer, which throws KeyNotFoundException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetEbtFoodCategoryCounts", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetEbtFoodCategoryCountsResponse")>  _
        Function GetEbtFoodCategoryCounts(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As System.Collections.Generic.Dictionary(Of Integer, Integer)
        
        ''' <summary>
        ''' Returns one fund ID for a category in a fiscal year. The AndDate variant takes a Date in
        ''' place of the year, and GetAllFundIDsByExpenseRevenueCategory returns every ID. An
        ''' Integer of 0 is a real value here, because the contract has no separate way to say none.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundIDByExpenseRevenueCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundIDByExpenseRevenueCategoryResponse")>  _
        Function GetFundIDByExpenseRevenueCategory(ByVal ExpenseRevenueCategoryID As Integer, ByVal FiscalYearID As Integer) As Integer
        
        ''' <summary>
        ''' The date-based variant. A Local date near midnight is written with the client's offset
        ''' and can fall on a different day in a service running in another time zone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundIDByExpenseRevenueCategoryAndDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundIDByExpenseRevenueCategoryAndDateResponse")>  _
        Function GetFundIDByExpenseRevenueCategoryAndDate(ByVal ExpenseRevenueCategoryID As Integer, ByVal currentDate As Date) As Integer
        
        ''' <summary>
        ''' Returns a List(Of Integer) instead of one ID. Both an empty list and Nothing are
        ''' possible replies, so code reading it should handle each.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllFundIDsByExpenseRevenueCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllFundIDsByExpenseRevenueCategoryResponse")>  _
        Function GetAllFundIDsByExpenseRevenueCategory(ByVal expenseRevenueCategoryID As Integer) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Takes no arguments. Items can be saved with
        ''' SaveorUpdateForecastComponentSeasonalityFoodCost, which returns a new instance, or
        ''' removed with DeleteForecastComponentSeasonalityFoodCostbyId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentSeasonalityFoodCostList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentSeasonalityFoodCostListResponse")>  _
        Function GetForecastComponentSeasonalityFoodCostList() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentSeasonalityFoodCost)
        
        ''' <summary>
        ''' Returns the same element type as GetAllParticipationTrendByMonthForecastComponents and
        ''' also takes no arguments. The contract does not say how the two replies differ, so keep
        ''' each caller on the operation it already uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentParticipationTrendByMonthList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentParticipationTrendByMonthListResponse")>  _
        Function GetForecastComponentParticipationTrendByMonthList() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentParticipationTrendByMonth)
        
        ''' <summary>
        ''' The whole list of GrantAllocation objects is serialized. Only the Boolean comes back;
        ''' the allocations passed in are unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DoMatchingStateFMAdminFundsExist", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DoMatchingStateFMAdminFundsExistResponse")>  _
        Function DoMatchingStateFMAdminFundsExist(ByVal grantAllocations As System.Collections.Generic.List(Of Crossroads.Model.GrantAllocation), ByVal stateAgencyID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns every external-factor component with no filter. Any item can be removed with
        ''' DeleteForecastComponentExternalFactorbyId, and the list on the client stays as fetched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentExternalFactors", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentExternalFactorsResponse")>  _
        Function GetForecastComponentExternalFactors() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentExternalFactor)
        
        ''' <summary>
        ''' Returns one component by ID. SaveorUpdateForecastComponent returns a saved instance of
        ''' the same type, and that returned object is the one to keep using.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentbyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastComponentbyIdResponse")>  _
        Function GetForecastComponentbyId(ByVal forecastComponentId As Integer) As Crossroads.Model.ForecastComponent
        
        ''' <summary>
        ''' Takes two plain Dates, firstDate and lastDate, and returns pre-transactions.
        ''' GetPreTransactionsByStartDate adds a category and names its dates previous invoice date
        ''' and invoice date. A swapped pair compiles in either call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetTransactionsByStartDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetTransactionsByStartDateResponse")>  _
        Function GetTransactionsByStartDate(ByVal firstDate As Date, ByVal lastDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingPreTransaction)
        
        ''' <summary>
        ''' This operation and the similar ones below take no filter and return every component of
        ''' their type on each call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllFoodCostInflationForecastComponents", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllFoodCostInflationForecastComponentsResponse")>  _
        Function GetAllFoodCostInflationForecastComponents() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodCostInflation)
        
        ''' <summary>
        ''' Takes no arguments. Each item can be saved with
        ''' SaveorUpdateForecastComponentParticipationTrendByMonth, which returns a new instance, or
        ''' deleted with DeleteForecastComponentParticipationTrendByMonthbyId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllParticipationTrendByMonthForecastComponents", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllParticipationTrendByMonthForecastComponentsResponse")>  _
        Function GetAllParticipationTrendByMonthForecastComponents() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentParticipationTrendByMonth)
        
        ''' <summary>
        ''' Each item can go back through AddOrUpdateForecastComponentParticipationGrowth, which is
        ''' where the ByRef ID arguments carry the component and detail IDs back to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllParticipationGrowthForecastComponents", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllParticipationGrowthForecastComponentsResponse")>  _
        Function GetAllParticipationGrowthForecastComponents() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentParticipationGrowth)
        
        ''' <summary>
        ''' Returns every wait-list component. A component deleted after this call still appears in
        ''' the returned list until it is fetched again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllWaitListForecastComponents", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllWaitListForecastComponentsResponse")>  _
        Function GetAllWaitListForecastComponents() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentWaitList)
        
        ''' <summary>
        ''' The name spells Compenent, and it also names the operation and request wrapper, so keep
        ''' it unchanged. The result has the same type that
        ''' SaveorUpdateForecastComponentRebateContractChange returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastCompenentRebateContractChangeByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetForecastCompenentRebateContractChangeByIDResponse")>  _
        Function GetForecastCompenentRebateContractChangeByID(ByVal ID As Integer) As Crossroads.Model.ForecastComponentRebateContractChange
        
        ''' <summary>
        ''' Returns every rebate contract change with no filter. An item's ID can be the first
        ''' argument of CalculateForecastComponentRebateAdjustment or the argument of
        ''' DeleteForecastComponentRebateContractchangebyId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllRebateContractChangeForecastComponents", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllRebateContractChangeForecastComponentsResponse")>  _
        Function GetAllRebateContractChangeForecastComponents() As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentRebateContractChange)
        
        ''' <summary>
        ''' Returns the saved object as a new instance. Keep working with the returned object,
        ''' because the one passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentSeasonalityFoodCost", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentSeasonalityFoodCostResponse")>  _
        Function SaveorUpdateForecastComponentSeasonalityFoodCost(ByVal forecastComponentSeasonalityFoodCost As Crossroads.Model.ForecastComponentSeasonalityFoodCost) As Crossroads.Model.ForecastComponentSeasonalityFoodCost
        
        ''' <summary>
        ''' SaveMonthEndClose returns an Integer, while UpdateMonthEndClose below returns a Boolean.
        ''' The two are not interchangeable in callers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveMonthEndClose", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveMonthEndCloseResponse")>  _
        Function SaveMonthEndClose(ByVal MonthEndClose As Crossroads.Model.MonthEndClose) As Integer
        
        ''' <summary>
        ''' The MonthEndClose passed is not updated by the call. If service-set values are needed,
        ''' fetch the record again with GetMonthEndCloseByParticipationMonth or GetMonthClosed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/UpdateMonthEndClose", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/UpdateMonthEndCloseResponse")>  _
        Function UpdateMonthEndClose(ByVal MonthEndClose As Crossroads.Model.MonthEndClose) As Boolean
        
        ''' <summary>
        ''' Returns full MonthEndClose objects for every closed month of an agency.
        ''' GetClosedParticipationMonthIDs gives only the IDs, in a smaller reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllClosedMonths", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllClosedMonthsResponse")>  _
        Function GetAllClosedMonths(ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose)
        
        ''' <summary>
        ''' Takes a participation month and returns a FiscalYear, with no year type.
        ''' GetFiscalYearByParticipationMonth takes the month plus a year type. A nil reply gives
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetClosedFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetClosedFiscalYearResponse")>  _
        Function GetClosedFiscalYear(ByVal ParticipationMonthID As Integer) As Crossroads.Model.FiscalYear
        
        ''' <summary>
        ''' The reply is a new instance carrying what the service stored. Passing the original
        ''' object to a later call sends the values it had before this save, not the stored ones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentParticipationTrendByMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentParticipationTrendByMonthResponse")>  _
        Function SaveorUpdateForecastComponentParticipationTrendByMonth(ByVal forecastComponentParticipationTrendByMonth As Crossroads.Model.ForecastComponentParticipationTrendByMonth) As Crossroads.Model.ForecastComponentParticipationTrendByMonth
        
        ''' <summary>
        ''' The mixed-case Id is the wire name. Passing the ID of a seasonality component compiles,
        ''' because every delete here takes a plain Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteForecastComponentParticipationTrendByMonthbyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteForecastComponentParticipationTrendByMonthbyIdResponse")>  _
        Function DeleteForecastComponentParticipationTrendByMonthbyId(ByVal Id As Integer) As Boolean
        
        ''' <summary>
        ''' Has the same shape as the participation trend delete, so an ID of the wrong component
        ''' type compiles and is sent unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteForecastComponentSeasonalityFoodCostbyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteForecastComponentSeasonalityFoodCostbyIdResponse")>  _
        Function DeleteForecastComponentSeasonalityFoodCostbyId(ByVal Id As Integer) As Boolean
        
        ''' <summary>
        ''' Returns the saved object as a new instance. The one passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentFoodCostInflation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentFoodCostInflationResponse")>  _
        Function SaveorUpdateForecastComponentFoodCostInflation(ByVal forecastComponentFoodCostInflation As Crossroads.Model.ForecastComponentFoodCostInflation) As Crossroads.Model.ForecastComponentFoodCostInflation
        
        ''' <summary>
        ''' Removes one food cost inflation component. Its category rows have a delete of their own,
        ''' and the contract does not say whether this call also removes them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteForecastComponentFoodCostInflationByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteForecastComponentFoodCostInflationByIDResponse")>  _
        Function DeleteForecastComponentFoodCostInflationByID(ByVal forecastComponentFoodCostInflationId As Integer) As Boolean
        
        ''' <summary>
        ''' Returns an Integer, whereas SaveorUpdateForecastComponentFoodCostInflation returns the
        ''' whole saved object. Code moving between the two must handle the result differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentFoodCategoryInflation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentFoodCategoryInflationResponse")>  _
        Function SaveorUpdateForecastComponentFoodCategoryInflation(ByVal forecastComponentFoodCategoryInflation As Crossroads.Model.ForecastComponentFoodCategoryInflation) As Integer
        
        ''' <summary>
        ''' Deletes one category-inflation row. A list read earlier with the parent's
        ''' foodCostInflationId still contains the row until it is read again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteForecastComponentFoodCategoryInflationByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteForecastComponentFoodCategoryInflationByIDResponse")>  _
        Function DeleteForecastComponentFoodCategoryInflationByID(ByVal forecastComponentFoodCategoryInflationId As Integer) As Boolean
        
        ''' <summary>
        ''' Returns the saved object as a new instance. The one passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponent", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentResponse")>  _
        Function SaveorUpdateForecastComponent(ByVal forecastComponent As Crossroads.Model.ForecastComponent) As Crossroads.Model.ForecastComponent
        
        ''' <summary>
        ''' Returns one LevelInfo by ID. GetLevelInfoByAllLevelsID works the other way, turning
        ''' Nullable level IDs into a single Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevelInfoByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevelInfoByIDResponse")>  _
        Function GetLevelInfoByID(ByVal LevelInfoID As Integer) As Crossroads.Model.LevelInfo
        
        ''' <summary>
        ''' TransactionAmount is a plain Decimal, not Nullable, so there is no way to send "no
        ''' amount"; 0 goes as a real value. The date bounds are Nullable, and each can be sent as
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SearchUnallocatedTransactions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SearchUnallocatedTransactionsResponse")>  _
        Function SearchUnallocatedTransactions(ByVal AccountingPreTransactionCategory As Integer, ByVal FromDate As System.Nullable(Of Date), ByVal ToDate As System.Nullable(Of Date), ByVal TransactionAmount As Decimal) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingUnallocatedTransaction)
        
        ''' <summary>
        ''' Whole transaction objects are serialized, not just their IDs, so message size grows with
        ''' each object's contents.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteUnallocatedTransacions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteUnallocatedTransacionsResponse")>  _
        Function DeleteUnallocatedTransacions(ByVal SelectedUnallocatedTransactions As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingUnallocatedTransaction)) As Boolean
        
        ''' <summary>
        ''' This has the same signature as SearchUnallocatedTransactions and differs only by Action,
        ''' so calling the wrong one compiles and returns the same result type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SearchAllUnallocatedTransactions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SearchAllUnallocatedTransactionsResponse")>  _
        Function SearchAllUnallocatedTransactions(ByVal AccountingPreTransactionCategory As Integer, ByVal FromDate As System.Nullable(Of Date), ByVal ToDate As System.Nullable(Of Date), ByVal TransactionAmount As Decimal) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingUnallocatedTransaction)
        
        ''' <summary>
        ''' Takes a whole FiscalYear object followed by two Integers. A FiscalYear obtained from
        ''' GetFiscalYear or GetCurrentFiscalYear can be passed as it is. A FiscalYear built by hand
        ''' sends only the values set on it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetNetRemainingBalance", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetNetRemainingBalanceResponse")>  _
        Function GetNetRemainingBalance(ByVal fiscalyear As Crossroads.Model.FiscalYear, ByVal StateAgencyID As Integer, ByVal fundID As Integer) As Decimal
        
        ''' <summary>
        ''' The enum travels by member name, so an Integer cast to YearTypeEnum that names no member
        ''' makes the serializer throw on the client before the request is sent. The contract does
        ''' not say whether Currentyear is a calendar year or an ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetPriorFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetPriorFiscalYearResponse")>  _
        Function GetPriorFiscalYear(ByVal Currentyear As Integer, ByVal yeartype As Crossroads.Model.YearTypeEnum) As Crossroads.Model.FiscalYear
        
        ''' <summary>
        ''' SaveBackSpend returns one Integer, while SaveForwardSpend below takes the same argument
        ''' type and returns a List(Of Integer).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveBackSpend", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveBackSpendResponse")>  _
        Function SaveBackSpend(ByVal backspend As Crossroads.Model.SpendForwardOrBackSpendHelperClass) As Integer
        
        ''' <summary>
        ''' Removes one conversion by ID. Documents listed by GetYearEndConversionToScannedDocuments
        ''' are separate records, and the contract does not say whether they are removed too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteStateAccountingYearEndConversion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteStateAccountingYearEndConversionResponse")>  _
        Function DeleteStateAccountingYearEndConversion(ByVal ID As Integer) As Boolean
        
        ''' <summary>
        ''' Saves one allocated transaction and returns an Integer. The object passed keeps its
        ''' pre-call values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateStateAccountingAllocatedTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateStateAccountingAllocatedTransactionResponse")>  _
        Function SaveorUpdateStateAccountingAllocatedTransaction(ByVal AllocatedTransaction As Crossroads.Model.StateAccountingAllocatedTransaction) As Integer
        
        ''' <summary>
        ''' Saves a StateAccountingTransaction and returns an Integer.
        ''' GetStateAccountingTransactionByID reads a transaction back by an Integer key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateStateAccountingTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateStateAccountingTransactionResponse")>  _
        Function SaveorUpdateStateAccountingTransaction(ByVal StateAccountingTransaction As Crossroads.Model.StateAccountingTransaction) As Integer
        
        ''' <summary>
        ''' Takes the same helper type as SaveBackSpend but returns a List(Of Integer). The list is
        ''' a new object from the reply and is not linked to the helper passed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveForwardSpend", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveForwardSpendResponse")>  _
        Function SaveForwardSpend(ByVal spendforward As Crossroads.Model.SpendForwardOrBackSpendHelperClass) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Mirrors GetPriorFiscalYear with the same two arguments. Walking year by year costs one
        ''' request per step, while GetAllFiscalYears returns them all at once.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetNextFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetNextFiscalYearResponse")>  _
        Function GetNextFiscalYear(ByVal Currentyear As Integer, ByVal yeartype As Crossroads.Model.YearTypeEnum) As Crossroads.Model.FiscalYear
        
        ''' <summary>
        ''' Takes a whole FiscalYear and a fund ID. The returned conversion is the type
        ''' UpdateStateAccYearEndConversion saves, and SaveBackSpend takes a separate helper type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetYearEndConversionforBackSpend", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetYearEndConversionforBackSpendResponse")>  _
        Function GetYearEndConversionforBackSpend(ByVal fiscalyear As Crossroads.Model.FiscalYear, ByVal fundID As Integer) As Crossroads.Model.StateAccountingYearEndConversion
        
        ''' <summary>
        ''' Takes the category as an Integer and the year as a whole FiscalYear object, where the
        ''' search operations use Nullable dates instead. Items can go to
        ''' DeleteUnallocatedTransacions, which takes the objects themselves.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetUnallocatedTransactionsByFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetUnallocatedTransactionsByFiscalYearResponse")>  _
        Function GetUnallocatedTransactionsByFiscalYear(ByVal UnallocatedTransactionCategory As Integer, ByVal FiscalYear As Crossroads.Model.FiscalYear) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingUnallocatedTransaction)
        
        ''' <summary>
        ''' The participation month comes first here, while GetMonthEndCloseByParticipationMonth
        ''' takes the state agency first. Both are Integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMonthClosed", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMonthClosedResponse")>  _
        Function GetMonthClosed(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Crossroads.Model.MonthEndClose
        
        ''' <summary>
        ''' Removes one external-factor component. Items in GetForecastComponentExternalFactors
        ''' results fetched earlier stay until fetched again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteForecastComponentExternalFactorbyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteForecastComponentExternalFactorbyIdResponse")>  _
        Function DeleteForecastComponentExternalFactorbyId(ByVal id As Integer) As Boolean
        
        ''' <summary>
        ''' This operation and the next take four Integers in the same order. Swapping the two month
        ''' IDs compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateForecastComponentExternalFactorFoodCostAdjustment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateForecastComponentExternalFactorFoodCostAdjustmentResponse")>  _
        Function CalculateForecastComponentExternalFactorFoodCostAdjustment(ByVal externalFactorCorrelationID As Integer, ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer, ByVal startParticipationMonthID As Integer) As Decimal
        
        ''' <summary>
        ''' Returns the participation adjustment, while the food-cost variant above returns its own
        ''' Decimal from identical arguments. Using one result where the other is expected compiles
        ''' without any warning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateForecastComponentExternalFactorParticipationAdjustment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateForecastComponentExternalFactorParticipationAdjustmentResponse")>  _
        Function CalculateForecastComponentExternalFactorParticipationAdjustment(ByVal externalFactorCorrelationID As Integer, ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer, ByVal startParticipationMonthID As Integer) As Decimal
        
        ''' <summary>
        ''' Takes no year type, unlike GetLastFiscalYear, so the kind of year returned is the
        ''' service's choice. Read the type from the returned FiscalYear.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLastFiscalYearClosed", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLastFiscalYearClosedResponse")>  _
        Function GetLastFiscalYearClosed() As Crossroads.Model.FiscalYear
        
        ''' <summary>
        ''' Takes the year type as a plain Integer, while GetFiscalYear takes YearTypeEnum.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFiscalYearByDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFiscalYearByDateResponse")>  _
        Function GetFiscalYearByDate(ByVal dateInYear As Date, ByVal yearType As Integer) As Crossroads.Model.FiscalYear
        
        ''' <summary>
        ''' Keyed by participation month. GetYearEndCloseByFiscalYear returns the same type keyed by
        ''' fiscal year. The result can go to SaveorUpdateYearEndClose together with the acting
        ''' user's ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetYearEndClose", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetYearEndCloseResponse")>  _
        Function GetYearEndClose(ByVal ParticipationMonthID As Integer) As Crossroads.Model.YearEndClose
        
        ''' <summary>
        ''' The acting user is an explicit Integer argument. The YearEndClose object passed in is
        ''' not updated, so any new ID comes back only as the Integer result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateYearEndClose", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateYearEndCloseResponse")>  _
        Function SaveorUpdateYearEndClose(ByVal YearEndClose As Crossroads.Model.YearEndClose, ByVal AppUserID As Integer) As Integer
        
        ''' <summary>
        ''' Returns the saved conversion as a new instance. The one passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveFundConversion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveFundConversionResponse")>  _
        Function SaveFundConversion(ByVal fundconversion As Crossroads.Model.FundConversion) As Crossroads.Model.FundConversion
        
        ''' <summary>
        ''' Takes the fiscal year first and the agency second, both Integers, the same order as
        ''' IsFiscalYearClosed, so a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundConversionByFiscalYearAndStateAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundConversionByFiscalYearAndStateAgencyResponse")>  _
        Function GetFundConversionByFiscalYearAndStateAgency(ByVal fiscalYearID As Integer, ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FundConversion)
        
        ''' <summary>
        ''' An empty fundConversionTypeIDs list and Nothing are sent differently: one as an empty
        ''' array, the other as nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundConversionAmount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundConversionAmountResponse")>  _
        Function GetFundConversionAmount(ByVal stateAgencyID As Integer, ByVal fiscalYearID As Integer, ByVal fundConversionTypeIDs As System.Collections.Generic.List(Of Integer)) As Decimal
        
        ''' <summary>
        ''' Takes the year first and the category second. GetLevelInfobyExpenseRevenueCategoryId
        ''' takes the category first and the year last, with a ChartofAccountsCategory between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevelInfoByExpenseRevenueCategoryandFiscalyear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevelInfoByExpenseRevenueCategoryandFiscalyearResponse")>  _
        Function GetLevelInfoByExpenseRevenueCategoryandFiscalyear(ByVal fiscalYearID As Integer, ByVal expenseRevenueCategoryID As Integer) As Crossroads.Model.LevelInfo
        
        ''' <summary>
        ''' Returns a year-scoped list of LevelInfo, the same element type as
        ''' GetLevelInfosbyFiscalYearId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetOutsourcedAgencyLevelInfos", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetOutsourcedAgencyLevelInfosResponse")>  _
        Function GetOutsourcedAgencyLevelInfos(ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LevelInfo)
        
        ''' <summary>
        ''' Takes a whole FiscalYear object and then an agency ID, and returns a Decimal that keeps
        ''' cents exact. Other operations take the year as an Integer ID, so pass the object here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateAGPForTYPEIIConversion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateAGPForTYPEIIConversionResponse")>  _
        Function CalculateAGPForTYPEIIConversion(ByVal fiscalYear As Crossroads.Model.FiscalYear, ByVal stateAgencyID As Integer) As Decimal
        
        ''' <summary>
        ''' Returns one report. Two list operations, whose names end in NoDetails, return reports,
        ''' and GetStateAccountingExpenseReportDetailsByReportID fetches detail rows separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingExpenseReportByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingExpenseReportByIDResponse")>  _
        Function GetStateAccountingExpenseReportByID(ByVal reportID As Integer) As Crossroads.Model.StateAccountingExpenseReport
        
        ''' <summary>
        ''' Returns every report in one reply. Showing details means one
        ''' GetStateAccountingExpenseReportDetailsByReportID request per report, so n reports cost n
        ''' more calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllStateAccountingExpenseReportsNoDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllStateAccountingExpenseReportsNoDetailsResponse")>  _
        Function GetAllStateAccountingExpenseReportsNoDetails() As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingExpenseReport)
        
        ''' <summary>
        ''' The number comes from a call separate from the save, so the contract itself does not
        ''' reserve it for the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetNextExpenseReportVersionNumber", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetNextExpenseReportVersionNumberResponse")>  _
        Function GetNextExpenseReportVersionNumber(ByVal LocalAgencyID As Integer, ByVal ParticipationMonthID As Integer) As Integer
        
        ''' <summary>
        ''' The local-agency form of the no-details list. Choose a report from it, then fetch its
        ''' details and documents with that report's ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllStateAccountingExpenseReportsByLocalAgencyNoDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllStateAccountingExpenseReportsByLocalAgencyNoDetailsResponse")>  _
        Function GetAllStateAccountingExpenseReportsByLocalAgencyNoDetails(ByVal localAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingExpenseReport)
        
        ''' <summary>
        ''' Returns the detail rows for one report. After SaveStateAccountingExpenseReport, rows
        ''' read here earlier are not refreshed, so read them again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingExpenseReportDetailsByReportID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingExpenseReportDetailsByReportIDResponse")>  _
        Function GetStateAccountingExpenseReportDetailsByReportID(ByVal reportID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingExpenseReportDetail)
        
        ''' <summary>
        ''' Returns the saved report as a new instance. The one passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveStateAccountingExpenseReport", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveStateAccountingExpenseReportResponse")>  _
        Function SaveStateAccountingExpenseReport(ByVal report As Crossroads.Model.StateAccountingExpenseReport) As Crossroads.Model.StateAccountingExpenseReport
        
        ''' <summary>
        ''' Returns the documents attached to one report. Each travels whole in the reply, so large
        ''' attachments enlarge the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingExpenseReportScannedDocuments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingExpenseReportScannedDocumentsResponse")>  _
        Function GetStateAccountingExpenseReportScannedDocuments(ByVal reportID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingExpenseReportToScannedDocument)
        
        ''' <summary>
        ''' The four codes are Strings in the order Level1 to Level4, and a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevelInfoByLevelsCode", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevelInfoByLevelsCodeResponse")>  _
        Function GetLevelInfoByLevelsCode(ByVal Level1 As String, ByVal Level2 As String, ByVal Level3 As String, ByVal Level4 As String) As Crossroads.Model.LevelInfo
        
        ''' <summary>
        ''' Saves one unallocated transaction and returns an Integer. DeleteUnallocatedTransacions
        ''' deletes by sending objects rather than IDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateStateAccountingUnallocatedTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateStateAccountingUnallocatedTransactionResponse")>  _
        Function SaveorUpdateStateAccountingUnallocatedTransaction(ByVal StateAccountingUnallocatedTransaction As Crossroads.Model.StateAccountingUnallocatedTransaction) As Integer
        
        ''' <summary>
        ''' Looks up by the String TransactionID, not by the Integer ID used by
        ''' GetStateAccountingTransactionByID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionByTransactionID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionByTransactionIDResponse")>  _
        Function GetStateAccountingTransactionByTransactionID(ByVal TransactionID As String) As Crossroads.Model.StateAccountingTransaction
        
        ''' <summary>
        ''' A String key, like GetStateAccountingTransactionByTransactionID. Checking one
        ''' TransactionID in both tables costs two requests, and a nil reply gives Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingUnallocatedTransactionByTransactionID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingUnallocatedTransactionByTransactionIDResponse")>  _
        Function GetStateAccountingUnallocatedTransactionByTransactionID(ByVal TransactionID As String) As Crossroads.Model.StateAccountingUnallocatedTransaction
        
        ''' <summary>
        ''' This is a long-running operation with no arguments. See the timeout rule for the other
        ''' batch operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/ProcessFinanceTransactionFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/ProcessFinanceTransactionFileResponse")>  _
        Function ProcessFinanceTransactionFile() As Boolean
        
        ''' <summary>
        ''' A key the service leaves out is absent rather than 0. Use TryGetValue on this result and
        ''' on GetBudgetsByFund below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundBudgetsByLocalAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundBudgetsByLocalAgencyResponse")>  _
        Function GetFundBudgetsByLocalAgency(ByVal localAgencyID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.Dictionary(Of Integer, Decimal)
        
        ''' <summary>
        ''' A dictionary keyed by Integer, with no name given to the key. Summing its values in
        ''' Decimal is exact: 100.10 plus 200.20 gives 300.30 with no rounding residue.
        ''' GetStateBudgetByFund returns one Decimal for the same two arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetBudgetsByFund", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetBudgetsByFundResponse")>  _
        Function GetBudgetsByFund(ByVal fundID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.Dictionary(Of Integer, Decimal)
        
        ''' <summary>
        ''' Takes the same two Integers as GetBudgetsByFund and returns a single Decimal. The
        ''' contract does not say whether it equals that dictionary's sum.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateBudgetByFund", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateBudgetByFundResponse")>  _
        Function GetStateBudgetByFund(ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Decimal
        
        ''' <summary>
        ''' This operation and AlabamaFinancialTransaction below differ in the element type of the
        ''' list they take. The list must hold that exact model type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/VAFinancialTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/VAFinancialTransactionResponse")>  _
        Function VAFinancialTransaction(ByVal Transaction As System.Collections.Generic.List(Of Crossroads.Model.AccountingTransaction.AccountingTransactionVA)) As Crossroads.Model.ResponseTransaction
        
        ''' <summary>
        ''' A list of the VA element type does not convert to this one, so the compiler rejects a
        ''' call with the wrong list. The reply may hold ResponseTransaction.Duplicate items, which
        ''' appear among the declared known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AlabamaFinancialTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AlabamaFinancialTransactionResponse")>  _
        Function AlabamaFinancialTransaction(ByVal Transaction As System.Collections.Generic.List(Of Crossroads.Model.AccountingTransaction.AccountingTransactionAl)) As Crossroads.Model.ResponseTransaction
        
        ''' <summary>
        ''' Returns Byte(), which is sent as base64 and is far smaller on the wire than the List(Of
        ''' Byte) taken by SaveFNS798ReportWithFile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFNS798Report", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFNS798ReportResponse")>  _
        Function GetFNS798Report(ByVal _ParticipationMonthID As Integer, ByVal _FileName As String) As Byte()
        
        ''' <summary>
        ''' Saves a report with no file and returns an Integer. SaveFNS798ReportWithFile sends a
        ''' file as well. Neither call changes the report object passed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveFNS798Report", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveFNS798ReportResponse")>  _
        Function SaveFNS798Report(ByVal fns798report As Crossroads.Model.FNS798Report) As Integer
        
        ''' <summary>
        ''' File is a List(Of Byte), written as one XML element per byte, so the binding's message
        ''' size limit is reached far sooner than for a Byte() of the same length. Path is ByRef:
        ''' its current value is sent and then overwritten from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveFNS798ReportWithFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveFNS798ReportWithFileResponse")>  _
        Function SaveFNS798ReportWithFile(ByVal fns798report As Crossroads.Model.FNS798Report, ByVal File As System.Collections.Generic.List(Of Byte), ByRef Path As String) As Integer
        
        ''' <summary>
        ''' The name spells Retrive, and it also names the request wrapper, so keep it. This returns
        ''' the report record, while GetFNS798Report returns file bytes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/RetriveFNS798ReportbyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/RetriveFNS798ReportbyIDResponse")>  _
        Function RetriveFNS798ReportbyID(ByVal ID As Integer) As Crossroads.Model.FNS798Report
        
        ''' <summary>
        ''' Takes the month first and the agency second, both Integers. The reply type is a list, so
        ''' more than one report per month and agency is possible.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFNS798ReportByParticipationMonthID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFNS798ReportByParticipationMonthIDResponse")>  _
        Function GetFNS798ReportByParticipationMonthID(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FNS798Report)
        
        ''' <summary>
        ''' The trial allocation is chosen by a String name. Operations taking the name must get it
        ''' exactly as stored, since the contract compares nothing on the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLocalAgencyCaseloadWithPriorYearData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLocalAgencyCaseloadWithPriorYearDataResponse")>  _
        Function GetLocalAgencyCaseloadWithPriorYearData(ByVal stateAgencyID As Integer, ByVal fiscalYearID As Integer, ByVal TrialAllocationname As String) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadLocalAgency)
        
        ''' <summary>
        ''' Has the same result type as GetLocalAgencyCaseloadWithPriorYearData but takes no trial
        ''' allocation name. The list can go back through SaveCaseloadLocalAgencyList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLocalAgenciesCaseloadByStateAgencyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLocalAgenciesCaseloadByStateAgencyIDResponse")>  _
        Function GetLocalAgenciesCaseloadByStateAgencyID(ByVal stateAgencyID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadLocalAgency)
        
        ''' <summary>
        ''' A state scope that returns clinic rows. The capital N in TrialAllocationName differs
        ''' from its local-agency sibling's lowercase n, and each is a wire name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetClinicCaseloadByStateWithPriorYearData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetClinicCaseloadByStateWithPriorYearDataResponse")>  _
        Function GetClinicCaseloadByStateWithPriorYearData(ByVal stateAgencyID As Integer, ByVal fiscalYearID As Integer, ByVal TrialAllocationName As String) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadClinic)
        
        ''' <summary>
        ''' The local-agency scope of the clinic caseload read. Rows can go back through
        ''' SaveCaseloadClinicList or SaveCaseloadClinicAndLocalAgency.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetClinicCaseloadWithPriorYearData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetClinicCaseloadWithPriorYearDataResponse")>  _
        Function GetClinicCaseloadWithPriorYearData(ByVal localAgencyID As Integer, ByVal fiscalYearID As Integer, ByVal TrialAllocationname As String) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadClinic)
        
        ''' <summary>
        ''' Returns one Integer, not rows, for the same three arguments as
        ''' GetClinicCaseloadWithPriorYearData. Assigning it to a list variable is a compile error,
        ''' so the two cannot be confused silently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetClinicCaseloadExcludingLocalAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetClinicCaseloadExcludingLocalAgencyResponse")>  _
        Function GetClinicCaseloadExcludingLocalAgency(ByVal localAgencyID As Integer, ByVal fiscalYearID As Integer, ByVal TrialAllocationname As String) As Integer
        
        ''' <summary>
        ''' Returns every trial allocation for the state agency on each call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllTrialAllocations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllTrialAllocationsResponse")>  _
        Function GetAllTrialAllocations(ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadTrialAllocation)
        
        ''' <summary>
        ''' This and the other caseload save Subs send the whole list in one message and return
        ''' nothing. Success is known only by the absence of an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveCaseloadLocalAgencyList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveCaseloadLocalAgencyListResponse")>  _
        Sub SaveCaseloadLocalAgencyList(ByVal caseloads As System.Collections.Generic.List(Of Crossroads.Model.CaseloadLocalAgency))
        
        ''' <summary>
        ''' The trial counterpart of SaveCaseloadLocalAgencyList. A list of the non-trial element
        ''' type does not convert, so the call will not compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveCaseloadTrialLocalAgencyList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveCaseloadTrialLocalAgencyListResponse")>  _
        Sub SaveCaseloadTrialLocalAgencyList(ByVal caseloads As System.Collections.Generic.List(Of Crossroads.Model.CaseloadTrialLocalAgency))
        
        ''' <summary>
        ''' Saves a single state agency caseload, not a list. GetCaseloadStateAgency reads it back
        ''' with agency and fiscal year IDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveCaseloadStateAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveCaseloadStateAgencyResponse")>  _
        Sub SaveCaseloadStateAgency(ByVal StateAgencyCaseload As Crossroads.Model.CaseloadStateAgency)
        
        ''' <summary>
        ''' The trial form of the state save. GetCaseloadTrialStateAgency reads it back and needs
        ''' the trial allocation name exactly as stored.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveCaseloadTrialStateAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveCaseloadTrialStateAgencyResponse")>  _
        Sub SaveCaseloadTrialStateAgency(ByVal StateAgencyCaseload As Crossroads.Model.CaseloadTrialStateAgency)
        
        ''' <summary>
        ''' Takes the agency first and the year second, both Integers. A nil reply gives Nothing, so
        ''' check before use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadStateAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadStateAgencyResponse")>  _
        Function GetCaseloadStateAgency(ByVal StateAgencyID As Integer, ByVal FiscalYearID As Integer) As Crossroads.Model.CaseloadStateAgency
        
        ''' <summary>
        ''' Adds the trial allocation name. A name that differs in case or spacing is still sent
        ''' exactly as given.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadTrialStateAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadTrialStateAgencyResponse")>  _
        Function GetCaseloadTrialStateAgency(ByVal StateAgencyID As Integer, ByVal FiscalYearID As Integer, ByVal TrialAllocationName As String) As Crossroads.Model.CaseloadTrialStateAgency
        
        ''' <summary>
        ''' Takes only a year and a trial name, with no agency ID, so no argument narrows the reply
        ''' to one local agency.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadTrialLocalAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadTrialLocalAgencyResponse")>  _
        Function GetCaseloadTrialLocalAgency(ByVal FiscalYearID As Integer, ByVal TrialAllocationName As String) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadTrialLocalAgency)
        
        ''' <summary>
        ''' The clinic counterpart, with the same two arguments and no agency or clinic ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadTrialClinic", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadTrialClinicResponse")>  _
        Function GetCaseloadTrialClinic(ByVal FiscalYearID As Integer, ByVal TrialAllocationName As String) As System.Collections.Generic.List(Of Crossroads.Model.CaseloadTrialClinic)
        
        ''' <summary>
        ''' SaveCaseloadClinicAndLocalAgency takes the same list type, so passing a list to the
        ''' wrong one compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveCaseloadClinicList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveCaseloadClinicListResponse")>  _
        Sub SaveCaseloadClinicList(ByVal caseloads As System.Collections.Generic.List(Of Crossroads.Model.CaseloadClinic))
        
        ''' <summary>
        ''' SaveCaseloadTrialClinicAndLocalAgency takes the same element type, so routing a list to
        ''' the wrong one compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveCaseloadTrialClinicList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveCaseloadTrialClinicListResponse")>  _
        Sub SaveCaseloadTrialClinicList(ByVal caseloads As System.Collections.Generic.List(Of Crossroads.Model.CaseloadTrialClinic))
        
        ''' <summary>
        ''' Has the same signature as SaveCaseloadClinicList. The two differ only by Action and by
        ''' what the service does with the list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveCaseloadClinicAndLocalAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveCaseloadClinicAndLocalAgencyResponse")>  _
        Sub SaveCaseloadClinicAndLocalAgency(ByVal caseloads As System.Collections.Generic.List(Of Crossroads.Model.CaseloadClinic))
        
        ''' <summary>
        ''' The trial form of SaveCaseloadClinicAndLocalAgency. An empty list and Nothing are sent
        ''' differently, one as an empty array and the other as nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveCaseloadTrialClinicAndLocalAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveCaseloadTrialClinicAndLocalAgencyResponse")>  _
        Sub SaveCaseloadTrialClinicAndLocalAgency(ByVal caseloads As System.Collections.Generic.List(Of Crossroads.Model.CaseloadTrialClinic))
        
        ''' <summary>
        ''' The state agency comes first here and last in GetMonthEndClosesInRangeByStateAgency
        ''' below, while the other arguments match. A call switched between the two must reorder its
        ''' arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMonthEndClosesInRange", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMonthEndClosesInRangeResponse")>  _
        Function GetMonthEndClosesInRange(ByVal stateAgencyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose)
        
        ''' <summary>
        ''' StateAgency, with no ID suffix, is the wire name, so keep it. The argument order matches
        ''' GetYearEndClosesInRangeByStateAgency.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMonthEndClosesInRangeByStateAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetMonthEndClosesInRangeByStateAgencyResponse")>  _
        Function GetMonthEndClosesInRangeByStateAgency(ByVal StartDate As Date, ByVal EndDate As Date, ByVal StateAgency As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose)
        
        ''' <summary>
        ''' Returns an Integer. GetForecastComponentFoodBasketbyID reads a basket by Integer ID, and
        ''' GetAllFoodBasketForecastComponents lists them all.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentFoodBasket", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentFoodBasketResponse")>  _
        Function SaveorUpdateForecastComponentFoodBasket(ByVal forecastComponentFoodBasket As Crossroads.Model.ForecastComponentFoodBasket) As Integer
        
        ''' <summary>
        ''' A single-item save that returns an Integer. The list save returns nothing, so this form
        ''' is the one that hands back a value for each item.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentFoodPrescription", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentFoodPrescriptionResponse")>  _
        Function SaveorUpdateForecastComponentFoodPrescription(ByVal forecastComponentFoodPrescription As Crossroads.Model.ForecastComponentFoodPrescription) As Integer
        
        ''' <summary>
        ''' A Sub, so no IDs come back. Read the items again by basket to learn the IDs of new ones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentFoodPrescriptionList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentFoodPrescriptionListResponse")>  _
        Sub SaveorUpdateForecastComponentFoodPrescriptionList(ByVal forecastcomponentFoodPrescriptions As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodPrescription))
        
        ''' <summary>
        ''' The name ends in a lowercase detail, and it also names the wire operation, so keep it.
        ''' Unlike the detail list save, this returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentFoodPrescriptiondetail", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateForecastComponentFoodPrescriptiondetailResponse")>  _
        Function SaveorUpdateForecastComponentFoodPrescriptiondetail(ByVal detail As Crossroads.Model.ForecastComponentFoodPrescriptionDetail) As Integer
        
        ''' <summary>
        ''' A Sub. Read the rows back with
        ''' GetForecastComponentFoodPrescriptionDetailsByForecastComponentFoodPrescriptionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveForecastComponentFoodPrescriptionDetailList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveForecastComponentFoodPrescriptionDetailListResponse")>  _
        Sub SaveForecastComponentFoodPrescriptionDetailList(ByVal details As System.Collections.Generic.List(Of Crossroads.Model.ForecastComponentFoodPrescriptionDetail))
        
        ''' <summary>
        ''' Each date bound is Nullable and can be sent as Nothing, which is distinct from any real
        ''' date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SearchPotentialEligibleData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SearchPotentialEligibleDataResponse")>  _
        Function SearchPotentialEligibleData(ByVal PotentialEligibleTypeID As Integer, ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.PotentialEligible)
        
        ''' <summary>
        ''' Returns an Integer. IsDuplicateAlgorithmName is a separate request, and GetAlgorithmByID
        ''' and GetAlgorithmStackByID read the saved algorithm back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddOrUpdateAlgorithm", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddOrUpdateAlgorithmResponse")>  _
        Function AddOrUpdateAlgorithm(ByVal algorithm As Crossroads.Model.Algorithm) As Integer
        
        ''' <summary>
        ''' Five Integers are taken: participation month, state agency, month, year and acting user.
        ''' Nothing in the contract checks that month and year agree with ParticipationMonthID, and
        ''' any swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdateMonthEndCloseClinicForClinics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdateMonthEndCloseClinicForClinicsResponse")>  _
        Function SaveOrUpdateMonthEndCloseClinicForClinics(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer, ByVal month As Integer, ByVal year As Integer, ByVal AppUserID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns one StateAccountingPreTransaction, the type that
        ''' SaveOrUpdateStateAccountingPreTransaction saves and DeleteStateAccountingPreTransaction
        ''' deletes by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetTransactionsByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetTransactionsByIDResponse")>  _
        Function GetTransactionsByID(ByVal ID As Integer) As Crossroads.Model.StateAccountingPreTransaction
        
        ''' <summary>
        ''' FederalFiscalYear has no ID suffix, and the contract does not say whether it is a year
        ''' or an ID. Both arguments are Integers, so a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllGrants", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllGrantsResponse")>  _
        Function GetAllGrants(ByVal GrantTypeID As Integer, ByVal FederalFiscalYear As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Grant)
        
        ''' <summary>
        ''' Returns one document for a grant, while GetGrantAwardDocumentsByGrantID lists them all.
        ''' Which one is current is decided by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCurrentGrantAwardDocument", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCurrentGrantAwardDocumentResponse")>  _
        Function GetCurrentGrantAwardDocument(ByVal GrantID As Integer) As Crossroads.Model.GrantAwardDocument
        
        ''' <summary>
        ''' This is a long-running operation with no arguments. See the timeout rule for the other
        ''' batch operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/ExecuteFinancialEndOfMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/ExecuteFinancialEndOfMonthResponse")>  _
        Function ExecuteFinancialEndOfMonth() As Boolean
        
        ''' <summary>
        ''' Returns a bare Integer, not a report object. A named IsEBT:= argument makes the Boolean
        ''' readable at the call site.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetRebateReportForSupplier", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetRebateReportForSupplierResponse")>  _
        Function GetRebateReportForSupplier(ByVal SupplierID As Integer, ByVal IsEBT As Boolean) As Integer
        
        ''' <summary>
        ''' The result is a non-Nullable Date, so every reply carries some date and the contract has
        ''' no separate "none" value. The same applies to the other three LatestUpdate operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllLevel1LatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllLevel1LatestUpdateResponse")>  _
        Function GetAllLevel1LatestUpdate() As Date
        
        ''' <summary>
        ''' A client can compare this Date with the last one it received and call GetAllLevel2 only
        ''' when the value has changed, saving a full list transfer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllLevel2LatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllLevel2LatestUpdateResponse")>  _
        Function GetAllLevel2LatestUpdate() As Date
        
        ''' <summary>
        ''' Serves as the change marker for GetAllLevel3. Compare it with a stored copy before
        ''' deciding to fetch the list again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllLevel3LatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllLevel3LatestUpdateResponse")>  _
        Function GetAllLevel3LatestUpdate() As Date
        
        ''' <summary>
        ''' Serves as the change marker for GetAllLevel4, under the same rule as the other
        ''' LatestUpdate operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllLevel4LatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllLevel4LatestUpdateResponse")>  _
        Function GetAllLevel4LatestUpdate() As Date
        
        ''' <summary>
        ''' Returns the whole Level1 list, and GetLevel1byID fetches a single item. A cached copy
        ''' stays valid while GetAllLevel1LatestUpdate returns the same Date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllLevel1", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllLevel1Response")>  _
        Function GetAllLevel1() As System.Collections.Generic.List(Of Crossroads.Model.Level1)
        
        ''' <summary>
        ''' Returns the whole Level2 list. Pair any cache of it with GetAllLevel2LatestUpdate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllLevel2", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllLevel2Response")>  _
        Function GetAllLevel2() As System.Collections.Generic.List(Of Crossroads.Model.Level2)
        
        ''' <summary>
        ''' Returns the whole Level3 list. Each item can be saved with AddorUpdateLevel3.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllLevel3", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllLevel3Response")>  _
        Function GetAllLevel3() As System.Collections.Generic.List(Of Crossroads.Model.Level3)
        
        ''' <summary>
        ''' Returns the whole Level4 list. Each item can be read singly with GetLevel4byID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllLevel4", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllLevel4Response")>  _
        Function GetAllLevel4() As System.Collections.Generic.List(Of Crossroads.Model.Level4)
        
        ''' <summary>
        ''' Returns the saved level as a new instance, as do the other AddorUpdateLevel operations.
        ''' The object passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddorUpdateLevel1", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddorUpdateLevel1Response")>  _
        Function AddorUpdateLevel1(ByVal level1 As Crossroads.Model.Level1) As Crossroads.Model.Level1
        
        ''' <summary>
        ''' Saves one item per request, so saving many Level2 items costs a request each. level2 is
        ''' the wire name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddorUpdateLevel2", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddorUpdateLevel2Response")>  _
        Function AddorUpdateLevel2(ByVal level2 As Crossroads.Model.Level2) As Crossroads.Model.Level2
        
        ''' <summary>
        ''' Saves one Level3 per request, and level3 is the wire name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddorUpdateLevel3", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddorUpdateLevel3Response")>  _
        Function AddorUpdateLevel3(ByVal level3 As Crossroads.Model.Level3) As Crossroads.Model.Level3
        
        ''' <summary>
        ''' Saves one Level4 per request, and level4 is the wire name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddorUpdateLevel4", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddorUpdateLevel4Response")>  _
        Function AddorUpdateLevel4(ByVal level4 As Crossroads.Model.Level4) As Crossroads.Model.Level4
        
        ''' <summary>
        ''' Lists a grant's allocations. AddOrUpdateGrantAllocations sends such a list back and
        ''' returns IDs, and DoMatchingStateFMAdminFundsExist takes a list of the same type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetGrantAllocationsByGrantID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetGrantAllocationsByGrantIDResponse")>  _
        Function GetGrantAllocationsByGrantID(ByVal GrantID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.GrantAllocation)
        
        ''' <summary>
        ''' Returns only the grant's Integer. CreateGrant and UpdateGrant take the same Grant plus
        ''' ByRef GrantAllocationIDs, GADIDs and LOCIDs lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddOrUpdateGrant", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddOrUpdateGrantResponse")>  _
        Function AddOrUpdateGrant(ByVal Grant As Crossroads.Model.Grant) As Integer
        
        ''' <summary>
        ''' The three ID lists are ByRef, so each is sent and then overwritten from the reply. Pass
        ''' list variables, not expressions, or the returned IDs are lost. UpdateGrant below has the
        ''' same shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CreateGrant", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CreateGrantResponse")>  _
        Function CreateGrant(ByVal Grant As Crossroads.Model.Grant, ByRef GrantAllocationIDs As System.Collections.Generic.List(Of Integer), ByRef GADIDs As System.Collections.Generic.List(Of Integer), ByRef LOCIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Each ByRef list variable ends up referring to a new List built from the reply. Any other
        ''' reference to the old list keeps the old contents.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/UpdateGrant", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/UpdateGrantResponse")>  _
        Function UpdateGrant(ByVal Grant As Crossroads.Model.Grant, ByRef GrantAllocationIDs As System.Collections.Generic.List(Of Integer), ByRef GADIDs As System.Collections.Generic.List(Of Integer), ByRef LOCIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' The allocations passed in are not updated. Their IDs come back only in the returned
        ''' list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddOrUpdateGrantAllocations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddOrUpdateGrantAllocationsResponse")>  _
        Function AddOrUpdateGrantAllocations(ByVal GrantID As Integer, ByVal GrantAllocations As System.Collections.Generic.List(Of Crossroads.Model.GrantAllocation)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Returns every Fund in one reply. GetFundsAvailableForFiscalYear and GetFundsExclude
        ''' return subsets chosen by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllFunds", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllFundsResponse")>  _
        Function GetAllFunds() As System.Collections.Generic.List(Of Crossroads.Model.Fund)
        
        ''' <summary>
        ''' Returns one fund by ID. GetFundByLevelInfoID reaches a fund from a LevelInfo ID instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundByIDResponse")>  _
        Function GetFundByID(ByVal FundID As Integer) As Crossroads.Model.Fund
        
        ''' <summary>
        ''' Takes no argument, so what it leaves out is fixed on the service. Its element type
        ''' matches GetAllFunds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundsExclude", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundsExcludeResponse")>  _
        Function GetFundsExclude() As System.Collections.Generic.List(Of Crossroads.Model.Fund)
        
        ''' <summary>
        ''' Returns the saved description as a new instance. GetFirstLevelDescription reads one back
        ''' by the IsExpense flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddorUpdateLevelDescription", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddorUpdateLevelDescriptionResponse")>  _
        Function AddorUpdateLevelDescription(ByVal levelDescription As Crossroads.Model.LevelDescription) As Crossroads.Model.LevelDescription
        
        ''' <summary>
        ''' A single Boolean chooses the kind, and which description counts as first is the
        ''' service's rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFirstLevelDescription", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFirstLevelDescriptionResponse")>  _
        Function GetFirstLevelDescription(ByVal IsExpense As Boolean) As Crossroads.Model.LevelDescription
        
        ''' <summary>
        ''' The lowercase id is the wire name. A nil reply gives Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevel1byID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevel1byIDResponse")>  _
        Function GetLevel1byID(ByVal id As Integer) As Crossroads.Model.Level1
        
        ''' <summary>
        ''' Has the same shape as GetLevel1byID. Passing an ID from another level compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevel2byID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevel2byIDResponse")>  _
        Function GetLevel2byID(ByVal id As Integer) As Crossroads.Model.Level2
        
        ''' <summary>
        ''' Has the same shape, and the lowercase id is the wire name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevel3byID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevel3byIDResponse")>  _
        Function GetLevel3byID(ByVal id As Integer) As Crossroads.Model.Level3
        
        ''' <summary>
        ''' Has the same shape. A Level3 ID passed here compiles and is read as a Level4 ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevel4byID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevel4byIDResponse")>  _
        Function GetLevel4byID(ByVal id As Integer) As Crossroads.Model.Level4
        
        ''' <summary>
        ''' Returns the saved level info as a new instance. The object passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddorUpdateLevelInfo", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddorUpdateLevelInfoResponse")>  _
        Function AddorUpdateLevelInfo(ByVal levelInfo As Crossroads.Model.LevelInfo) As Crossroads.Model.LevelInfo
        
        ''' <summary>
        ''' The two Integer IDs sit on either side of the ChartofAccountsCategory, so they can be
        ''' swapped with each other but not with it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevelInfobyExpenseRevenueCategoryId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevelInfobyExpenseRevenueCategoryIdResponse")>  _
        Function GetLevelInfobyExpenseRevenueCategoryId(ByVal expenseRevenueCategoryId As Integer, ByVal category As Crossroads.Model.ChartofAccountsCategory, ByVal fiscalYearID As Integer) As Crossroads.Model.LevelInfo
        
        ''' <summary>
        ''' LevelInfoLevels says which level levelid refers to. An ID from one level sent with
        ''' another level's selector compiles and matches different rows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevelInfosbyLevelID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevelInfosbyLevelIDResponse")>  _
        Function GetLevelInfosbyLevelID(ByVal level As Crossroads.Model.LevelInfoLevels, ByVal levelid As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LevelInfo)
        
        ''' <summary>
        ''' The first three arguments are Integers: category, agency type, agency ID. A swap
        ''' compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetTransactionsByDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetTransactionsByDateResponse")>  _
        Function GetTransactionsByDate(ByVal TransactionCategory As Integer, ByVal AgencyType As Integer, ByVal AgencyID As Integer, ByVal startDate As Date, ByVal endDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingPreTransaction)
        
        ''' <summary>
        ''' Takes the fund first and the year second. GetExpenditureDetailsByLevelinfoes returns the
        ''' same element type from dates instead of a year.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionsByFundAndFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionsByFundAndFiscalYearResponse")>  _
        Function GetStateAccountingTransactionsByFundAndFiscalYear(ByVal fundID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingTransaction)
        
        ''' <summary>
        ''' Both arguments are fiscal year IDs, source first and target second. A swap compiles and
        ''' copies in the opposite direction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CopyChartofAccountCodestoPhysicalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CopyChartofAccountCodestoPhysicalYearResponse")>  _
        Function CopyChartofAccountCodestoPhysicalYear(ByVal fromFiscalYearID As Integer, ByVal toFiscalYearID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns every level info for a year. After CopyChartofAccountCodestoPhysicalYear,
        ''' calling this for the target year shows the copied codes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevelInfosbyFiscalYearId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevelInfosbyFiscalYearIdResponse")>  _
        Function GetLevelInfosbyFiscalYearId(ByVal fiscalyearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LevelInfo)
        
        ''' <summary>
        ''' Takes no arguments, so the reply depends only on state held by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetPreviousStateFiscalYears", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetPreviousStateFiscalYearsResponse")>  _
        Function GetPreviousStateFiscalYears() As System.Collections.Generic.List(Of Crossroads.Model.FiscalYear)
        
        ''' <summary>
        ''' Each level ID is Nullable. Nothing is sent as nil, distinct from 0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevelInfoByAllLevelsID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLevelInfoByAllLevelsIDResponse")>  _
        Function GetLevelInfoByAllLevelsID(ByVal Level1ID As System.Nullable(Of Integer), ByVal Level2ID As System.Nullable(Of Integer), ByVal Level3ID As System.Nullable(Of Integer), ByVal Level4ID As System.Nullable(Of Integer)) As Integer
        
        ''' <summary>
        ''' Returns an Integer. GetTransactionsByID reads a pre-transaction back by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdateStateAccountingPreTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdateStateAccountingPreTransactionResponse")>  _
        Function SaveOrUpdateStateAccountingPreTransaction(ByVal StateAccountingPreTransaction As Crossroads.Model.StateAccountingPreTransaction) As Integer
        
        ''' <summary>
        ''' Pre-transaction lists fetched by date earlier still hold the deleted row after a True
        ''' reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteStateAccountingPreTransaction", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteStateAccountingPreTransactionResponse")>  _
        Function DeleteStateAccountingPreTransaction(ByVal ID As Integer) As Boolean
        
        ''' <summary>
        ''' Lists a grant's documents. AddOrUpdateGrantAwardDocuments sends such a list back
        ''' together with the grant ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetGrantAwardDocumentsByGrantID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetGrantAwardDocumentsByGrantIDResponse")>  _
        Function GetGrantAwardDocumentsByGrantID(ByVal GrantID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.GrantAwardDocument)
        
        ''' <summary>
        ''' Lists a grant's letters. AddOrUpdateLetterOfCredits is the matching save.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLetterOfCreditsByGrantID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLetterOfCreditsByGrantIDResponse")>  _
        Function GetLetterOfCreditsByGrantID(ByVal GrantID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LetterOfCredit)
        
        ''' <summary>
        ''' The documents passed in are not updated. Their IDs come back only in the returned list,
        ''' and the same holds for AddOrUpdateLetterOfCredits below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddOrUpdateGrantAwardDocuments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddOrUpdateGrantAwardDocumentsResponse")>  _
        Function AddOrUpdateGrantAwardDocuments(ByVal GrantID As Integer, ByVal GADS As System.Collections.Generic.List(Of Crossroads.Model.GrantAwardDocument)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Takes the grant ID apart from the list. The contract does not check it against the grant
        ''' on each item, so pass the same grant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddOrUpdateLetterOfCredits", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddOrUpdateLetterOfCreditsResponse")>  _
        Function AddOrUpdateLetterOfCredits(ByVal GrantID As Integer, ByVal LOCS As System.Collections.Generic.List(Of Crossroads.Model.LetterOfCredit)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Lists federal fiscal years. GetAllFiscalYears returns fiscal years with no type filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFederalFiscalYears", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFederalFiscalYearsResponse")>  _
        Function GetFederalFiscalYears() As System.Collections.Generic.List(Of Crossroads.Model.FiscalYear)
        
        ''' <summary>
        ''' Returns the state counterpart of GetFederalFiscalYears, with the same element type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateFiscalYears", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateFiscalYearsResponse")>  _
        Function GetStateFiscalYears() As System.Collections.Generic.List(Of Crossroads.Model.FiscalYear)
        
        ''' <summary>
        ''' An Integer cast to YearTypeEnum that names no member makes serialization throw on the
        ''' client, so nothing is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFiscalYearResponse")>  _
        Function GetFiscalYear(ByVal year As Integer, ByVal YearType As Crossroads.Model.YearTypeEnum) As Crossroads.Model.FiscalYear
        
        ''' <summary>
        ''' Which year counts as current is judged on the service, so the client's clock has no
        ''' effect on the answer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCurrentFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCurrentFiscalYearResponse")>  _
        Function GetCurrentFiscalYear(ByVal YearType As Crossroads.Model.YearTypeEnum) As Crossroads.Model.FiscalYear
        
        ''' <summary>
        ''' fiscalYearId ends in a lowercase d, while the revenue variant spells it fiscalyearId.
        ''' Each is a wire name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetExpenseLevelInfobyFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetExpenseLevelInfobyFiscalYearResponse")>  _
        Function GetExpenseLevelInfobyFiscalYear(ByVal fiscalYearId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LevelInfo)
        
        ''' <summary>
        ''' The revenue counterpart of GetExpenseLevelInfobyFiscalYear, returning the same element
        ''' type for one year.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetRevenueLevelInfobyFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetRevenueLevelInfobyFiscalYearResponse")>  _
        Function GetRevenueLevelInfobyFiscalYear(ByVal fiscalyearId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LevelInfo)
        
        ''' <summary>
        ''' Returns every fiscal year in one reply. Filter the list on the client instead of calling
        ''' GetFiscalYear repeatedly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllFiscalYears", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllFiscalYearsResponse")>  _
        Function GetAllFiscalYears() As System.Collections.Generic.List(Of Crossroads.Model.FiscalYear)
        
        ''' <summary>
        ''' Looks up by ID, while GetFiscalYear looks up by a year and a type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFiscalYearByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFiscalYearByIDResponse")>  _
        Function GetFiscalYearByID(ByVal ID As Integer) As Crossroads.Model.FiscalYear
        
        ''' <summary>
        ''' Takes three Integers: agency, fund, year. The local agency form takes them in the same
        ''' order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAgencyFundAmountByFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAgencyFundAmountByFiscalYearResponse")>  _
        Function GetStateAgencyFundAmountByFiscalYear(ByVal stateAgencyID As Integer, ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Decimal
        
        ''' <summary>
        ''' Returns a list of FundingByDate, not a single Decimal. Summing the entries is left to
        ''' the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAgencyFundAmountByDateRange", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAgencyFundAmountByDateRangeResponse")>  _
        Function GetStateAgencyFundAmountByDateRange(ByVal stateAgencyID As Integer, ByVal fundID As Integer, ByVal startDate As Date, ByVal endDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FundingByDate)
        
        ''' <summary>
        ''' Takes the same three Integers in the same order as GetStateAgencyFundAmountByFiscalYear
        ''' and also returns one Decimal, so a call sent to the wrong one compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetBreastFeedingSpendingTarget", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetBreastFeedingSpendingTargetResponse")>  _
        Function GetBreastFeedingSpendingTarget(ByVal stateAgencyID As Integer, ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Decimal
        
        ''' <summary>
        ''' The local-agency form. Passing a state agency ID compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLocalAgencyFundAmountByFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLocalAgencyFundAmountByFiscalYearResponse")>  _
        Function GetLocalAgencyFundAmountByFiscalYear(ByVal localAgencyID As Integer, ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Decimal
        
        ''' <summary>
        ''' Dates of Kind Unspecified avoid time zone shifts between client and service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLocalAgencyFundAmountByDateRange", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLocalAgencyFundAmountByDateRangeResponse")>  _
        Function GetLocalAgencyFundAmountByDateRange(ByVal localAgencyID As Integer, ByVal fundID As Integer, ByVal startDate As Date, ByVal endDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FundingByDate)
        
        ''' <summary>
        ''' Returns a list of String and Decimal pairs rather than a dictionary, so the same label
        ''' can appear more than once and the order the service wrote is kept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundBreakdownByFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundBreakdownByFiscalYearResponse")>  _
        Function GetFundBreakdownByFiscalYear(ByVal fundID As Integer, ByVal fiscalYearID As Integer, ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, Decimal))
        
        ''' <summary>
        ''' The agency comes last, after fund and year, the reverse of the fund amount calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLocalAgencyFundBreakdownByFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLocalAgencyFundBreakdownByFiscalYearResponse")>  _
        Function GetLocalAgencyFundBreakdownByFiscalYear(ByVal fundID As Integer, ByVal fiscalYearID As Integer, ByVal localAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, Decimal))
        
        ''' <summary>
        ''' Returns one Decimal over a date range. The AndFund and AndCategories variants narrow the
        ''' same sum.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionAmountByStateAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionAmountByStateAgencyResponse")>  _
        Function GetStateAccountingTransactionAmountByStateAgency(ByVal stateAgencyID As Integer, ByVal startDate As Date, ByVal endDate As Date) As Decimal
        
        ''' <summary>
        ''' The local-agency form, with the same argument shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionAmountByLocalAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionAmountByLocalAgencyResponse")>  _
        Function GetStateAccountingTransactionAmountByLocalAgency(ByVal localAgencyID As Integer, ByVal startDate As Date, ByVal endDate As Date) As Decimal
        
        ''' <summary>
        ''' The fund sits between the agency and the dates. All four arguments are positional.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionAmountByStateAgencyAndFund", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionAmountByStateAgencyAndFundResponse")>  _
        Function GetStateAccountingTransactionAmountByStateAgencyAndFund(ByVal stateAgencyID As Integer, ByVal fundID As Integer, ByVal startDate As Date, ByVal endDate As Date) As Decimal
        
        ''' <summary>
        ''' The local-agency form of the by-fund sum.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionAmountByLocalAgencyAndFund", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionAmountByLocalAgencyAndFundResponse")>  _
        Function GetStateAccountingTransactionAmountByLocalAgencyAndFund(ByVal localAgencyID As Integer, ByVal fundID As Integer, ByVal startDate As Date, ByVal endDate As Date) As Decimal
        
        ''' <summary>
        ''' An empty categories list and Nothing are sent differently: one as an empty array, the
        ''' other as nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionAmountByStateAgencyAndCategories", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionAmountByStateAgencyAndCategoriesResponse")>  _
        Function GetStateAccountingTransactionAmountByStateAgencyAndCategories(ByVal stateAgencyID As Integer, ByVal categories As System.Collections.Generic.List(Of Integer), ByVal startDate As Date, ByVal endDate As Date) As Decimal
        
        ''' <summary>
        ''' The local-agency form. An empty categories list and Nothing differ on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionAmountByLocalAgencyAndCategories", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionAmountByLocalAgencyAndCategoriesResponse")>  _
        Function GetStateAccountingTransactionAmountByLocalAgencyAndCategories(ByVal localAgencyID As Integer, ByVal categories As System.Collections.Generic.List(Of Integer), ByVal startDate As Date, ByVal endDate As Date) As Decimal
        
        ''' <summary>
        ''' Takes a single category ID, where the AndCategories variants take a list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingPretransactionAmountByFundAndCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingPretransactionAmountByFundAndCategoryResponse")>  _
        Function GetStateAccountingPretransactionAmountByFundAndCategory(ByVal stateAgencyID As Integer, ByVal fundID As Integer, ByVal categoryID As Integer, ByVal startDate As Date, ByVal endDate As Date) As Decimal
        
        ''' <summary>
        ''' The local-agency form of the pre-transaction sum.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLocalAccountingPretransactionAmountByFundAndCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLocalAccountingPretransactionAmountByFundAndCategoryResponse")>  _
        Function GetLocalAccountingPretransactionAmountByFundAndCategory(ByVal localAgencyID As Integer, ByVal fundID As Integer, ByVal categoryID As Integer, ByVal startDate As Date, ByVal endDate As Date) As Decimal
        
        ''' <summary>
        ''' An empty expenseRevenueCategoryIDs list and Nothing are sent differently, here and in
        ''' the date-based variant below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetEncumbrancesByExpenseCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetEncumbrancesByExpenseCategoryResponse")>  _
        Function GetEncumbrancesByExpenseCategory(ByVal stateAgencyID As Integer, ByVal fiscalYearID As Integer, ByVal expenseRevenueCategoryIDs As System.Collections.Generic.List(Of Integer)) As Decimal
        
        ''' <summary>
        ''' An end date replaces the fiscal year of the sibling operation, and there is no start
        ''' date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetEncumbrancesByExpenseCategoryAndDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetEncumbrancesByExpenseCategoryAndDateResponse")>  _
        Function GetEncumbrancesByExpenseCategoryAndDate(ByVal stateAgencyID As Integer, ByVal endDate As Date, ByVal expenseRevenueCategoryIDs As System.Collections.Generic.List(Of Integer)) As Decimal
        
        ''' <summary>
        ''' Returns one Decimal as of a date. For example, 45.25 times 1000 gives exactly 45250.00
        ''' in Decimal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFederalCostPerParticipantByFund", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFederalCostPerParticipantByFundResponse")>  _
        Function GetFederalCostPerParticipantByFund(ByVal fundID As Integer, ByVal AsOfThisDate As Date) As Decimal
        
        ''' <summary>
        ''' Returns a list, so several transactions can share one accounting string. The string is
        ''' sent exactly as given.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionByAccountingString", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetStateAccountingTransactionByAccountingStringResponse")>  _
        Function GetStateAccountingTransactionByAccountingString(ByVal AccountingString As String) As System.Collections.Generic.List(Of Crossroads.Model.StateAccountingTransaction)
        
        ''' <summary>
        ''' Takes an exact date. GetObligationRedemptionPercentageCalCulationDates lists dates that
        ''' can be passed here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetObligationRedemptionPercentagesbyCalculationDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetObligationRedemptionPercentagesbyCalculationDateResponse")>  _
        Function GetObligationRedemptionPercentagesbyCalculationDate(ByVal calculationDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.ObligationRedemptionPercentage)
        
        ''' <summary>
        ''' Has the same argument and reply types as the exact-date call. Only the service's choice
        ''' of rows differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLatestObligationRedemptionPercentageByDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLatestObligationRedemptionPercentageByDateResponse")>  _
        Function GetLatestObligationRedemptionPercentageByDate(ByVal calculationDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.ObligationRedemptionPercentage)
        
        ''' <summary>
        ''' Returns a List(Of Date) in the service's order, so sort it before showing. The spelling
        ''' of the name is the wire operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetObligationRedemptionPercentageCalCulationDates", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetObligationRedemptionPercentageCalCulationDatesResponse")>  _
        Function GetObligationRedemptionPercentageCalCulationDates() As System.Collections.Generic.List(Of Date)
        
        ''' <summary>
        ''' Saves one row per request, so a set of rows costs one request each.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddorUpdateObligationRedemptionPercentage", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddorUpdateObligationRedemptionPercentageResponse")>  _
        Function AddorUpdateObligationRedemptionPercentage(ByVal obligationRedemptionPercentage As Crossroads.Model.ObligationRedemptionPercentage) As Integer
        
        ''' <summary>
        ''' Follows the non-EBT latest lookup's pattern, with a different element type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLatestObligationEbtRedemptionPercentageByDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLatestObligationEbtRedemptionPercentageByDateResponse")>  _
        Function GetLatestObligationEbtRedemptionPercentageByDate(ByVal calculationDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.ObligationEbtRedemptionPercentage)
        
        ''' <summary>
        ''' Returns a list for a fund and year. How many entries it holds is the service's rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLastThreeYearsFundAllocations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLastThreeYearsFundAllocationsResponse")>  _
        Function GetLastThreeYearsFundAllocations(ByVal FundID As Integer, ByVal FiscalYearID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FundAllocation)
        
        ''' <summary>
        ''' Returns one FundAllocation for a fund and year. The AllAgencies and AllClinics variants
        ''' return the same type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundAllocationLatestVersion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundAllocationLatestVersionResponse")>  _
        Function GetFundAllocationLatestVersion(ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Crossroads.Model.FundAllocation
        
        ''' <summary>
        ''' The name spells Lastest, and it names the wire operation, so keep it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundAllocationLastestVersionAllAgencies", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundAllocationLastestVersionAllAgenciesResponse")>  _
        Function GetFundAllocationLastestVersionAllAgencies(ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Crossroads.Model.FundAllocation
        
        ''' <summary>
        ''' Takes the local agency first, then fund and year, all Integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundAllocationLatestVersionAllClinics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundAllocationLatestVersionAllClinicsResponse")>  _
        Function GetFundAllocationLatestVersionAllClinics(ByVal localAgencyID As Integer, ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Crossroads.Model.FundAllocation
        
        ''' <summary>
        ''' The state-scope form of the all-clinics lookup, with no agency argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundAllocationLatestVersionAllClinicsByState", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundAllocationLatestVersionAllClinicsByStateResponse")>  _
        Function GetFundAllocationLatestVersionAllClinicsByState(ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Crossroads.Model.FundAllocation
        
        ''' <summary>
        ''' Returns a Decimal rather than a FundAllocation object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLocalAgencyLatestFundAllocation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLocalAgencyLatestFundAllocationResponse")>  _
        Function GetLocalAgencyLatestFundAllocation(ByVal localAgencyID As Integer, ByVal fundID As Integer, ByVal fiscalYearID As Integer) As Decimal
        
        ''' <summary>
        ''' FundAllocationDetailIDs is ByRef, so it is sent and then overwritten from the reply.
        ''' Pass a list variable, not an expression, or the returned IDs are lost.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddOrUpdateFundAllocation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AddOrUpdateFundAllocationResponse")>  _
        Function AddOrUpdateFundAllocation(ByVal FundAllocation As Crossroads.Model.FundAllocation, ByRef FundAllocationDetailIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' detailIDs is ByRef, as in AddOrUpdateFundAllocation. Pass a variable to receive the
        ''' returned IDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/FundAllocationSaveClinics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/FundAllocationSaveClinicsResponse")>  _
        Function FundAllocationSaveClinics(ByVal allocation As Crossroads.Model.FundAllocation, ByRef detailIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' LastInvoiceDate is Nullable and goes as nil when Nothing. The invoice comes back as a
        ''' new instance; the one passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdateRebateInvoice", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdateRebateInvoiceResponse")>  _
        Function SaveOrUpdateRebateInvoice(ByVal RebateInvoice As Crossroads.Model.RebateInvoice, ByVal LastInvoiceDate As System.Nullable(Of Date), ByVal IsEBT As Boolean) As Crossroads.Model.RebateInvoice
        
        ''' <summary>
        ''' The invoice number comes from its own call, separate from any save, so the contract does
        ''' not reserve it for the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetNextRebateContractInvoiceNumber", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetNextRebateContractInvoiceNumberResponse")>  _
        Function GetNextRebateContractInvoiceNumber(ByVal RebateContractDate As Date) As String
        
        ''' <summary>
        ''' The last two arguments are both Booleans in the order MidMonthInvoice, IsEBT. A swap
        ''' compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLatestRebateInvoiceByFormulaSupplierID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLatestRebateInvoiceByFormulaSupplierIDResponse")>  _
        Function GetLatestRebateInvoiceByFormulaSupplierID(ByVal formulaSupplierID As Integer, ByVal ContractId As String, ByVal MidMonthInvoice As Boolean, ByVal IsEBT As Boolean) As Crossroads.Model.RebateInvoice
        
        ''' <summary>
        ''' Returns Nullable(Of Date). Check HasValue before reading Value, because reading Value of
        ''' Nothing throws InvalidOperationException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLastRebateInvoiceDateByLastRedemptiondate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetLastRebateInvoiceDateByLastRedemptiondateResponse")>  _
        Function GetLastRebateInvoiceDateByLastRedemptiondate(ByVal formulaSupplierID As Integer, ByVal LastRedemptiondate As Date, ByVal IsEBT As Boolean) As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Pair it with CalculateTotalRebateCollectedAmount. For example, 5000.00 invoiced and
        ''' 4200.00 collected leave 800.00.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateTotalRebateInvoiceAmount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateTotalRebateInvoiceAmountResponse")>  _
        Function CalculateTotalRebateInvoiceAmount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Decimal
        
        ''' <summary>
        ''' Takes the same two Integers as the invoice total. Keep both results in Decimal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateTotalRebateCollectedAmount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateTotalRebateCollectedAmountResponse")>  _
        Function CalculateTotalRebateCollectedAmount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Decimal
        
        ''' <summary>
        ''' Both arguments are Nullable. Nothing is sent as nil and is distinct from 0 or False, so
        ''' IsEBT can take three different values on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllRebateInvoices", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllRebateInvoicesResponse")>  _
        Function GetAllRebateInvoices(ByVal FormulaSupplierID As System.Nullable(Of Integer), ByVal IsEBT As System.Nullable(Of Boolean)) As System.Collections.Generic.List(Of Crossroads.Model.RebateInvoice)
        
        ''' <summary>
        ''' Returns the saved fiscal year as a new instance. The one passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdateFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveOrUpdateFiscalYearResponse")>  _
        Function SaveOrUpdateFiscalYear(ByVal fiscalyear As Crossroads.Model.FiscalYear) As Crossroads.Model.FiscalYear
        
        ''' <summary>
        ''' Returns the saved fund as a new instance. The one passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateFund", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveorUpdateFundResponse")>  _
        Function SaveorUpdateFund(ByVal fund As Crossroads.Model.Fund) As Crossroads.Model.Fund
        
        ''' <summary>
        ''' This is a long-running operation with no arguments. See the timeout rule for the other
        ''' batch operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateFoodInstrumentRedemptionProbabilities", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateFoodInstrumentRedemptionProbabilitiesResponse")>  _
        Function CalculateFoodInstrumentRedemptionProbabilities() As Boolean
        
        ''' <summary>
        ''' Write includeRedemption:=True at the call site, because a bare literal hides what it
        ''' means.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateFoodInstrumentEstimatedObligation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateFoodInstrumentEstimatedObligationResponse")>  _
        Function CalculateFoodInstrumentEstimatedObligation(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer, ByVal includeRedemption As Boolean) As Decimal
        
        ''' <summary>
        ''' Returns the Fund behind a LevelInfo ID. A nil reply gives Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundByLevelInfoID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundByLevelInfoIDResponse")>  _
        Function GetFundByLevelInfoID(ByVal LevelInfoID As Integer) As Crossroads.Model.Fund
        
        ''' <summary>
        ''' Its version argument has the same type as the keys of GetFundAllocationVersions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundAllocationDetailsByStateAgencyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundAllocationDetailsByStateAgencyIDResponse")>  _
        Function GetFundAllocationDetailsByStateAgencyID(ByVal FundID As Integer, ByVal FiscalYearID As Integer, ByVal StateAgencyID As Integer, ByVal version As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FundAllocationDetailSearchResult)
        
        ''' <summary>
        ''' The local-agency form, with the same four-argument shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundAllocationDetailsByLocalAgencyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundAllocationDetailsByLocalAgencyIDResponse")>  _
        Function GetFundAllocationDetailsByLocalAgencyID(ByVal FundID As Integer, ByVal FiscalYearID As Integer, ByVal LocalAgencyID As Integer, ByVal version As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FundAllocationDetailSearchResult)
        
        ''' <summary>
        ''' A Dictionary does not guarantee enumeration order. Sort by key or by date before showing
        ''' versions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundAllocationVersions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFundAllocationVersionsResponse")>  _
        Function GetFundAllocationVersions(ByVal fundID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.Dictionary(Of Integer, Date)
        
        ''' <summary>
        ''' Returns names only. Sort them before showing, because a Dictionary gives no order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAlgorithmNamesByDomainID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAlgorithmNamesByDomainIDResponse")>  _
        Function GetAlgorithmNamesByDomainID(ByVal domainID As Integer) As System.Collections.Generic.Dictionary(Of Integer, String)
        
        ''' <summary>
        ''' The duplicate check is a call separate from the save, so its answer can change before
        ''' the save runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/IsDuplicateAlgorithmName", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/IsDuplicateAlgorithmNameResponse")>  _
        Function IsDuplicateAlgorithmName(ByVal name As String, ByVal domainID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns an Integer, not a Boolean, even though its name reads like a yes-or-no check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/IsDuplicateCaseloadTrialAllocationName", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/IsDuplicateCaseloadTrialAllocationNameResponse")>  _
        Function IsDuplicateCaseloadTrialAllocationName(ByVal StateAgencyID As Integer, ByVal TrialAllocationname As String, ByVal IsStateAllocation As Boolean, ByVal AgencyID As Integer) As Integer
        
        ''' <summary>
        ''' Returns only the formula String. GetAlgorithmByID returns the whole object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAlgorithmFormula", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAlgorithmFormulaResponse")>  _
        Function GetAlgorithmFormula(ByVal algorithmID As Integer) As String
        
        ''' <summary>
        ''' A Sub, so an unknown ID shows up, if at all, only as a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteAlgorithmByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/DeleteAlgorithmByIDResponse")>  _
        Sub DeleteAlgorithmByID(ByVal algorithmID As Integer)
        
        ''' <summary>
        ''' Returns one Algorithm. Editing it and calling AddOrUpdateAlgorithm saves the changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAlgorithmByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAlgorithmByIDResponse")>  _
        Function GetAlgorithmByID(ByVal algorithmID As Integer) As Crossroads.Model.Algorithm
        
        ''' <summary>
        ''' Takes an algorithm ID and returns a list of AlgorithmStack.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAlgorithmStackByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAlgorithmStackByIDResponse")>  _
        Function GetAlgorithmStackByID(ByVal algorithmID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AlgorithmStack)
        
        ''' <summary>
        ''' localAgencyID is a plain Integer here, while AlgorithmCaseloadExecute below takes
        ''' Nullable local agency and clinic IDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AlgorithmBudgetExecute", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AlgorithmBudgetExecuteResponse")>  _
        Function AlgorithmBudgetExecute(ByVal algorithmID As Integer, ByVal fiscalYearID As Integer, ByVal localAgencyID As Integer) As Decimal
        
        ''' <summary>
        ''' Each Nullable ID sent as Nothing goes as nil, which is distinct from 0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AlgorithmCaseloadExecute", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/AlgorithmCaseloadExecuteResponse")>  _
        Function AlgorithmCaseloadExecute(ByVal algorithmID As Integer, ByVal fiscalYearID As Integer, ByVal localAgencyID As System.Nullable(Of Integer), ByVal clinicID As System.Nullable(Of Integer)) As Decimal
        
        ''' <summary>
        ''' The parameter is named just ID, and it takes the invoice's ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetRebateInvoiceAdjustmentByRebateInvoiceID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetRebateInvoiceAdjustmentByRebateInvoiceIDResponse")>  _
        Function GetRebateInvoiceAdjustmentByRebateInvoiceID(ByVal ID As Integer) As Crossroads.Model.RebateInvoiceAdjustment
        
        ''' <summary>
        ''' This is a Sub. The adjustment passed in is not updated, so reload it to see what the
        ''' service stored.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveRebateInvoiceAdjustment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveRebateInvoiceAdjustmentResponse")>  _
        Sub SaveRebateInvoiceAdjustment(ByVal rebateInvoiceAdjustment As Crossroads.Model.RebateInvoiceAdjustment)
        
        ''' <summary>
        ''' Takes no agency and returns a ParticipationMonth, not a MonthEndClose.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetClosedMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetClosedMonthResponse")>  _
        Function GetClosedMonth() As Crossroads.Model.ParticipationMonth
        
        ''' <summary>
        ''' Takes the state agency first and the fiscal year second, both Integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFMFoodAllocationAmountByStateAgencyAndFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFMFoodAllocationAmountByStateAgencyAndFiscalYearResponse")>  _
        Function GetFMFoodAllocationAmountByStateAgencyAndFiscalYear(ByVal StateAgencyID As Integer, ByVal FiscalYearID As Integer) As Decimal
        
        ''' <summary>
        ''' The local-agency form. Passing a state agency ID compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFMFoodAllocationAmountByLocalAgencyAndFiscalYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetFMFoodAllocationAmountByLocalAgencyAndFiscalYearResponse")>  _
        Function GetFMFoodAllocationAmountByLocalAgencyAndFiscalYear(ByVal LocalAgencyID As Integer, ByVal FiscalYearID As Integer) As Decimal
        
        ''' <summary>
        ''' Takes no arguments and returns every matching detail in one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetdetailsforRebateInvoiceNotGenerated", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetdetailsforRebateInvoiceNotGeneratedResponse")>  _
        Function GetdetailsforRebateInvoiceNotGenerated() As System.Collections.Generic.List(Of Crossroads.Model.RebateInvoiceDetail)
        
        ''' <summary>
        ''' ContractId is a String, as it is in GetRebateInvoicePurchaseDetail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/MidMonthRISForFormulaSupplier", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/MidMonthRISForFormulaSupplierResponse")>  _
        Function MidMonthRISForFormulaSupplier(ByVal stateagencyid As Integer, ByVal LastRedemptionDate As Date, ByVal FormulaSupplierID As Integer, ByVal ContractId As String) As System.Collections.Generic.List(Of Crossroads.Model.RebateInvoice)
        
        ''' <summary>
        ''' This is a long-running operation with no arguments. See the timeout rule for the other
        ''' batch operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GenerateAndUpdateRebateInvoiceDetail", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GenerateAndUpdateRebateInvoiceDetailResponse")>  _
        Function GenerateAndUpdateRebateInvoiceDetail() As Boolean
        
        ''' <summary>
        ''' Either date bound can be Nothing, which is sent as nil. The same holds for
        ''' GetAllFMBankTransfersBasedOnDates below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllBankTransfersBasedOnDates", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllBankTransfersBasedOnDatesResponse")>  _
        Function GetAllBankTransfersBasedOnDates(ByVal StartingDate As System.Nullable(Of Date), ByVal EndingDate As System.Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.BankTransfer)
        
        ''' <summary>
        ''' The farmers market form, with its own element type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllFMBankTransfersBasedOnDates", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetAllFMBankTransfersBasedOnDatesResponse")>  _
        Function GetAllFMBankTransfersBasedOnDates(ByVal StartingDate As System.Nullable(Of Date), ByVal EndingDate As System.Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketBankTransfer)
        
        ''' <summary>
        ''' This is a Sub. The whole list goes in one message and nothing comes back, so success is
        ''' known only by the absence of an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveBankTransfer", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveBankTransferResponse")>  _
        Sub SaveBankTransfer(ByVal bankTransfers As System.Collections.Generic.List(Of Crossroads.Model.BankTransfer))
        
        ''' <summary>
        ''' A Sub, so success shows only as the absence of an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveFMBankTransfer", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/SaveFMBankTransferResponse")>  _
        Sub SaveFMBankTransfer(ByVal bankTransfers As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketBankTransfer))
        
        ''' <summary>
        ''' Takes the agency and the month, both Integers, so a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateThirdPartyReimbursementCategoryPercentages", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/CalculateThirdPartyReimbursementCategoryPercentagesResponse")>  _
        Function CalculateThirdPartyReimbursementCategoryPercentages(ByVal StateAgencyID As Integer, ByVal ParticipationMonthID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ThirdPartyReimbursementPercentage)
        
        ''' <summary>
        ''' Returns a positional List(Of Integer). The contract gives no name to any entry, so read
        ''' entries in the positions the service writes them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadAssignmentStateAgencyByMonth", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadAssignmentStateAgencyByMonthResponse")>  _
        Function GetCaseloadAssignmentStateAgencyByMonth(ByVal stateAgencyID As Integer, ByVal fiscalYearID As Integer) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Returns one Integer. The Unpublished variant takes the same two arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadAssignmentLocalAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadAssignmentLocalAgencyResponse")>  _
        Function GetCaseloadAssignmentLocalAgency(ByVal localAgencyID As Integer, ByVal fiscalYearID As Integer) As Integer
        
        ''' <summary>
        ''' Its TrialAllocationName has a capital N, and that spelling is the wire name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadAssignmentTrialLocalAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IFinanceDataService/GetCaseloadAssignmentTrialLocalAgencyResponse")>  _
        Function GetCaseloadAssignmentTrialLocalAgency(ByVal localAgencyID As Integer, ByVal fiscalYearID As Integer, ByVal TrialAllocationName As String) As Integer
        
    End Interface
End Namespace
