' Declares the contract the application uses to reach the finance back end. It covers
' chart-of-account levels, fiscal years, funds and grants, state accounting transactions, rebate
' invoices, month-end and year-end closes, caseload, forecasting, Medicaid billing and sanctions.
' Every class that Implements it must supply each member with a matching signature, so adding,
' removing or retyping a member here breaks every implementer until it is updated. The contract
' fixes only types: many members take several Integer parameters in differing orders, and Decimal,
' Date and Integer results cannot be Nothing, so "no data" and a real zero look the same here.
' ByRef, Optional and nullable parameters mark where data flows back to the caller or may be left
' out.
Namespace Crossroads.Model

''' <summary>
''' What the application calls on the FinanceDataService; FinanceDataServiceWrapper implements it over the
''' generated WCF client.
''' </summary>
Public Interface IFinanceDataService
    ''' <summary>
    ''' Returns an Integer and not the Algorithm itself. The Level, LevelDescription and LevelInfo
    ''' save members, by contrast, return an instance of the type they receive, so a caller of this
    ''' one gets back only the number.
    ''' </summary>
    Function AddOrUpdateAlgorithm(algorithm As Algorithm) As Integer
    ''' <summary>
    ''' All five parameters are Integer, so the compiler cannot catch a swapped order. For example,
    ''' passing year and month in each other's places still compiles. Named arguments make such
    ''' calls explicit. ReOpenMonthForAllClinics takes the same first two parameters in the same
    ''' order, without the separate month and year.
    ''' </summary>
    Function SaveOrUpdateMonthEndCloseClinicForClinics(ParticipationMonthID As Integer, StateAgencyID As Integer, month As Integer, year As Integer, AppUserID As Integer) As Boolean
    Function GetTransactionsByID(ID As Integer) As StateAccountingPreTransaction
    Function GetAllGrants(GrantTypeID As Integer, FederalFiscalYear As Integer) As System.Collections.Generic.IList(Of Grant)
    Function GetCurrentGrantAwardDocument(GrantID As Integer) As GrantAwardDocument
    ''' <summary>
    ''' Takes no arguments, so the implementation chooses every input itself, and the caller learns
    ''' only True or False. Any detail about a failure can reach the caller only through an
    ''' exception, because the signature has nowhere else to put it.
    ''' </summary>
    Function ExecuteFinancialEndOfMonth() As Boolean
    ''' <summary>
    ''' The result is an Integer, so no report content passes back through this call. IsEBT is the
    ''' only switch the caller controls besides the supplier.
    ''' </summary>
    Function GetRebateReportForSupplier(SupplierID As Integer, IsEBT As Boolean) As Integer
    ''' <summary>
    ''' Date is a value type, so this result can never be Nothing. If there are no rows, the
    ''' implementation must still return some Date. Comparing this value with one read earlier lets
    ''' a caller decide whether the matching GetAllLevel1 call is worth making again. The Level2 to
    ''' Level4 members below follow the same pattern.
    ''' </summary>
    Function GetAllLevel1LatestUpdate() As Date
    Function GetAllLevel2LatestUpdate() As Date
    Function GetAllLevel3LatestUpdate() As Date
    Function GetAllLevel4LatestUpdate() As Date
    ''' <summary>
    ''' Returns the concrete List(Of Level1), while members such as GetAllGrants and GetAllFunds
    ''' return only IList. Code written against one shape does not accept the other without
    ''' conversion.
    ''' </summary>
    Function GetAllLevel1() As System.Collections.Generic.List(Of Level1)
    Function GetAllLevel2() As System.Collections.Generic.List(Of Level2)
    Function GetAllLevel3() As System.Collections.Generic.List(Of Level3)
    Function GetAllLevel4() As System.Collections.Generic.List(Of Level4)
    ''' <summary>
    ''' Returns a Level1 rather than an ID. The contract does not promise that it is the same
    ''' instance that was passed in, so the returned reference is the one that reflects what the
    ''' implementation produced. The same holds for the Level2 to Level4 members that follow.
    ''' </summary>
    Function AddorUpdateLevel1(level1 As Level1) As Level1
    Function AddorUpdateLevel2(level2 As Level2) As Level2
    Function AddorUpdateLevel3(level3 As Level3) As Level3
    Function AddorUpdateLevel4(level4 As Level4) As Level4
    ''' <summary>
    ''' Gives back an IList. DoMatchingStateFMAdminFundsExist asks for a concrete List(Of
    ''' GrantAllocation), so this result must be copied first, for example with New List(Of
    ''' GrantAllocation)(allocations), before it can be passed there.
    ''' </summary>
    Function GetGrantAllocationsByGrantID(GrantID As Integer) As System.Collections.Generic.IList(Of GrantAllocation)
    Function AddOrUpdateGrant(Grant As Grant) As Integer
    ''' <summary>
    ''' The three ByRef lists let the implementation replace the caller's variables with new List
    ''' instances, not just add to them. Read the variables after the call returns, not a reference
    ''' captured before it. A caller may pass Nothing and still find a list there afterwards if the
    ''' implementation assigns one.
    ''' </summary>
    Function CreateGrant(Grant As Grant, ByRef GrantAllocationIDs As List(Of Integer), ByRef GADIDs As List(Of Integer), ByRef LOCIDs As List(Of Integer)) As Integer
    ''' <summary>
    ''' Has exactly the same parameter types as CreateGrant, so calling the wrong one of the pair
    ''' compiles without any warning. AddOrUpdateGrant offers a third entry point that takes only
    ''' the Grant and has no ByRef ID lists.
    ''' </summary>
    Function UpdateGrant(Grant As Grant, ByRef GrantAllocationIDs As List(Of Integer), ByRef GADIDs As List(Of Integer), ByRef LOCIDs As List(Of Integer)) As Integer
    ''' <summary>
    ''' The GrantID is passed apart from the allocation items, and the result is a list of Integers.
    ''' AddOrUpdateGrantAwardDocuments and AddOrUpdateLetterOfCredits below have the same shape for
    ''' award documents and letters of credit.
    ''' </summary>
    Function AddOrUpdateGrantAllocations(GrantID As Integer, GrantAllocations As System.Collections.Generic.IList(Of GrantAllocation)) As System.Collections.Generic.IList(Of Integer)
    Function GetAllFunds() As System.Collections.Generic.IList(Of Fund)
    Function GetFundByID(FundID As Integer) As Fund
    Function GetFundsExclude() As System.Collections.Generic.List(Of Fund)
    Function AddorUpdateLevelDescription(levelDescription As LevelDescription) As LevelDescription
    ''' <summary>
    ''' A single Boolean is the only selector, so the call chooses between exactly two descriptions:
    ''' IsExpense True or IsExpense False.
    ''' </summary>
    Function GetFirstLevelDescription(IsExpense As Boolean) As LevelDescription
    Function GetLevel1byID(id As Integer) As Level1
    Function GetLevel2byID(id As Integer) As Level2
    Function GetLevel3byID(id As Integer) As Level3
    Function GetLevel4byID(id As Integer) As Level4
    Function AddorUpdateLevelInfo(levelInfo As LevelInfo) As LevelInfo
    ''' <summary>
    ''' Takes a ChartofAccountsCategory value as well as the category ID and fiscal year.
    ''' GetLevelInfoByExpenseRevenueCategoryandFiscalyear further down takes a similar lookup with
    ''' fiscal year first and no category enum, and both of its parameters are Integer.
    ''' </summary>
    Function GetLevelInfobyExpenseRevenueCategoryId(expenseRevenueCategoryId As Integer, category As ChartofAccountsCategory, fiscalYearID As Integer) As LevelInfo
    ''' <summary>
    ''' The LevelInfoLevels value travels with levelid. Separate GetLevel1byID to GetLevel4byID
    ''' members exist, so an ID number alone does not say which level it belongs to.
    ''' </summary>
    Function GetLevelInfosbyLevelID(level As LevelInfoLevels, levelid As Integer, fiscalYearID As Integer) As List(Of LevelInfo)
    ''' <summary>
    ''' Three Integer parameters come first (category, agency type and agency ID), so their order is
    ''' unchecked by the compiler. The date pair follows them.
    ''' </summary>
    Function GetTransactionsByDate(TransactionCategory As Integer, AgencyType As Integer, AgencyID As Integer, startDate As Date, endDate As Date) As List(Of StateAccountingPreTransaction)
    Function GetStateAccountingTransactionsByFundAndFiscalYear(fundID As Integer, fiscalYearID As Integer) As List(Of Model.StateAccountingTransaction)
    ''' <summary>
    ''' The source and target fiscal year IDs are both Integer. Reversing them compiles and copies
    ''' in the opposite direction from the one intended.
    ''' </summary>
    Function CopyChartofAccountCodestoPhysicalYear(fromFiscalYearID As Integer, toFiscalYearID As Integer) As Boolean
    Function GetLevelInfosbyFiscalYearId(fiscalyearID As Integer) As List(Of LevelInfo)
    Function GetPreviousStateFiscalYears() As List(Of FiscalYear)
    ''' <summary>
    ''' Each level ID is Integer?, so Nothing is a value distinct from 0 and can be passed for any
    ''' level. The result is an Integer, not a LevelInfo object.
    ''' </summary>
    Function GetLevelInfoByAllLevelsID(Level1ID As Integer?, Level2ID As Integer?, Level3ID As Integer?, Level4ID As Integer?) As Integer
    Function SaveOrUpdateStateAccountingPreTransaction(StateAccountingPreTransaction As StateAccountingPreTransaction) As Integer
    ''' <summary>
    ''' Deletes by ID and reports the outcome as a Boolean.
    ''' SaveOrUpdateStateAccountingPreTransaction above returns an Integer for the same type.
    ''' </summary>
    Function DeleteStateAccountingPreTransaction(ID As Integer) As Boolean
    Function GetGrantAwardDocumentsByGrantID(GrantID As Integer) As System.Collections.Generic.IList(Of GrantAwardDocument)
    Function GetLetterOfCreditsByGrantID(GrantID As Integer) As System.Collections.Generic.IList(Of LetterOfCredit)
    Function AddOrUpdateGrantAwardDocuments(GrantID As Integer, GADS As System.Collections.Generic.IList(Of GrantAwardDocument)) As System.Collections.Generic.IList(Of Integer)
    Function AddOrUpdateLetterOfCredits(GrantID As Integer, LOCS As System.Collections.Generic.IList(Of LetterOfCredit)) As System.Collections.Generic.IList(Of Integer)
    Function GetFederalFiscalYears() As List(Of FiscalYear)
    Function GetStateFiscalYears() As List(Of FiscalYear)
    ''' <summary>
    ''' The year type is the YearTypeEnum here. GetFiscalYearByDate,
    ''' GetFiscalYearByParticipationMonth and GetLastFiscalYear take a plain Integer instead. An
    ''' enum widens to Integer implicitly, but an Integer needs CType to become a YearTypeEnum under
    ''' Option Strict On.
    ''' </summary>
    Function GetFiscalYear(year As Integer, YearType As YearTypeEnum) As FiscalYear
    Function GetCurrentFiscalYear(YearType As YearTypeEnum) As FiscalYear
    Function GetExpenseLevelInfobyFiscalYear(fiscalYearId As Integer) As List(Of LevelInfo)
    Function GetRevenueLevelInfobyFiscalYear(fiscalyearId As Integer) As List(Of LevelInfo)
    Function GetAllFiscalYears() As System.Collections.Generic.IList(Of FiscalYear)
    Function GetFiscalYearByID(ID As Integer) As FiscalYear
    ''' <summary>
    ''' The parameter order is agency, fund, then fiscal year. GetFundBreakdownByFiscalYear below
    ''' puts the agency last. Because all three are Integer, the mismatch compiles silently.
    ''' </summary>
    Function GetStateAgencyFundAmountByFiscalYear(stateAgencyID As Integer, fundID As Integer, fiscalYearID As Integer) As Decimal
    Function GetStateAgencyFundAmountByDateRange(stateAgencyID As Integer, fundID As Integer, startDate As Date, endDate As Date) As List(Of Model.FundingByDate)
    Function GetBreastFeedingSpendingTarget(stateAgencyID As Integer, fundID As Integer, fiscalYearID As Integer) As Decimal
    Function GetLocalAgencyFundAmountByFiscalYear(localAgencyID As Integer, fundID As Integer, fiscalYearID As Integer) As Decimal
    Function GetLocalAgencyFundAmountByDateRange(localAgencyID As Integer, fundID As Integer, startDate As Date, endDate As Date) As List(Of Model.FundingByDate)
    ''' <summary>
    ''' The order is fund, fiscal year, then agency, which is the reverse of the agency-first amount
    ''' members nearby. Each Tuple in the result carries its String in Item1 and its Decimal in
    ''' Item2. Unlike a Dictionary, the same String may appear more than once, and the list keeps
    ''' whatever order the implementation builds.
    ''' </summary>
    Function GetFundBreakdownByFiscalYear(fundID As Integer, fiscalYearID As Integer, stateAgencyID As Integer) As List(Of Tuple(Of String, Decimal))
    Function GetLocalAgencyFundBreakdownByFiscalYear(fundID As Integer, fiscalYearID As Integer, localAgencyID As Integer) As List(Of Tuple(Of String, Decimal))
    Function GetStateAccountingTransactionAmountByStateAgency(stateAgencyID As Integer, startDate As Date, endDate As Date) As Decimal
    Function GetStateAccountingTransactionAmountByLocalAgency(localAgencyID As Integer, startDate As Date, endDate As Date) As Decimal
    Function GetStateAccountingTransactionAmountByStateAgencyAndFund(stateAgencyID As Integer, fundID As Integer, startDate As Date, endDate As Date) As Decimal
    Function GetStateAccountingTransactionAmountByLocalAgencyAndFund(localAgencyID As Integer, fundID As Integer, startDate As Date, endDate As Date) As Decimal
    ''' <summary>
    ''' Categories arrive as a list of Integer IDs. The result is one Decimal, not a breakdown by
    ''' category.
    ''' </summary>
    Function GetStateAccountingTransactionAmountByStateAgencyAndCategories(stateAgencyID As Integer, categories As List(Of Integer), startDate As Date, endDate As Date) As Decimal
    Function GetStateAccountingTransactionAmountByLocalAgencyAndCategories(localAgencyID As Integer, categories As List(Of Integer), startDate As Date, endDate As Date) As Decimal
    Function GetStateAccountingPretransactionAmountByFundAndCategory(stateAgencyID As Integer, fundID As Integer, categoryID As Integer, startDate As Date, endDate As Date) As Decimal
    Function GetLocalAccountingPretransactionAmountByFundAndCategory(localAgencyID As Integer, fundID As Integer, categoryID As Integer, startDate As Date, endDate As Date) As Decimal
    ''' <summary>
    ''' Scopes the query by fiscal year ID. The companion member below scopes it by an end date
    ''' instead. Both return a single Decimal for the listed categories.
    ''' </summary>
    Function GetEncumbrancesByExpenseCategory(stateAgencyID As Integer, fiscalYearID As Integer, expenseRevenueCategoryIDs As List(Of Integer)) As Decimal
    Function GetEncumbrancesByExpenseCategoryAndDate(ByVal stateAgencyID As Integer, ByVal endDate As Date, ByVal expenseRevenueCategoryIDs As List(Of Integer)) As Decimal
    Function GetFederalCostPerParticipantByFund(fundID As Integer, AsOfThisDate As Date) As Decimal
    Function GetStateAccountingTransactionByAccountingString(AccountingString As String) As List(Of StateAccountingTransaction)
    ''' <summary>
    ''' Looks up by a calculation date. GetObligationRedemptionPercentageCalCulationDates returns
    ''' List(Of DateTime), and DateTime is the same type as Date in Visual Basic, so its entries can
    ''' be passed here directly.
    ''' </summary>
    Function GetObligationRedemptionPercentagesbyCalculationDate(calculationDate As Date) As List(Of Model.ObligationRedemptionPercentage)
    Function GetLatestObligationRedemptionPercentageByDate(calculationDate As Date) As List(Of Model.ObligationRedemptionPercentage)
    Function GetObligationRedemptionPercentageCalCulationDates() As List(Of DateTime)
    Function AddorUpdateObligationRedemptionPercentage(obligationRedemptionPercentage As Model.ObligationRedemptionPercentage) As Integer
    Function GetLatestObligationEbtRedemptionPercentageByDate(calculationDate As Date) As List(Of Model.ObligationEbtRedemptionPercentage)
    Function GetLastThreeYearsFundAllocations(FundID As Integer, FiscalYearID As Integer) As System.Collections.Generic.IList(Of FundAllocation)
    Function GetFundAllocationLatestVersion(fundID As Integer, fiscalYearID As Integer) As FundAllocation
    Function GetFundAllocationLastestVersionAllAgencies(fundID As Integer, fiscalYearID As Integer) As FundAllocation
    Function GetFundAllocationLatestVersionAllClinics(localAgencyID As Integer, fundID As Integer, fiscalYearID As Integer) As FundAllocation
    Function GetFundAllocationLatestVersionAllClinicsByState(fundID As Integer, fiscalYearID As Integer) As FundAllocation
    Function GetLocalAgencyLatestFundAllocation(localAgencyID As Integer, fundID As Integer, fiscalYearID As Integer) As Decimal
    ''' <summary>
    ''' FundAllocationDetailIDs is ByRef, so the implementation may replace the caller's list
    ''' outright. FundAllocationSaveClinics below has the same shape under different parameter
    ''' names.
    ''' </summary>
    Function AddOrUpdateFundAllocation(FundAllocation As FundAllocation, ByRef FundAllocationDetailIDs As List(Of Integer)) As Integer
    Function FundAllocationSaveClinics(allocation As FundAllocation, ByRef detailIDs As List(Of Integer)) As Integer
    ''' <summary>
    ''' LastInvoiceDate is Date?, so Nothing can be passed as a value distinct from any real date.
    ''' This member returns a RebateInvoice rather than an ID.
    ''' </summary>
    Function SaveOrUpdateRebateInvoice(RebateInvoice As RebateInvoice, LastInvoiceDate As Date?, IsEBT As Boolean) As RebateInvoice
    Function GetNextRebateContractInvoiceNumber(RebateContractDate As Date) As String
    ''' <summary>
    ''' MidMonthInvoice and IsEBT are adjacent Booleans, so swapping them compiles. Named arguments
    ''' prevent that mistake.
    ''' </summary>
    Function GetLatestRebateInvoiceByFormulaSupplierID(formulaSupplierID As Integer, ContractId As String, MidMonthInvoice As Boolean, IsEBT As Boolean) As RebateInvoice
    ''' <summary>
    ''' Returns Date?. Reading .Value when the result is Nothing throws InvalidOperationException,
    ''' so check HasValue first.
    ''' </summary>
    Function GetLastRebateInvoiceDateByLastRedemptiondate(formulaSupplierID As Integer, LastRedemptiondate As Date, IsEBT As Boolean) As Date?
    Function CalculateTotalRebateInvoiceAmount(stateAgencyID As Integer, participationMonthID As Integer) As Decimal
    Function CalculateTotalRebateCollectedAmount(stateAgencyID As Integer, participationMonthID As Integer) As Decimal
    ''' <summary>
    ''' Both filters are nullable. IsEBT therefore has three states (True, False and Nothing), and
    ''' Nothing for the supplier is different from passing 0.
    ''' </summary>
    Function GetAllRebateInvoices(FormulaSupplierID As Integer?, IsEBT As Boolean?) As List(Of RebateInvoice)
    Function SaveOrUpdateFiscalYear(fiscalyear As FiscalYear) As FiscalYear
    Function SaveorUpdateFund(fund As Fund) As Fund
    Function CalculateFoodInstrumentRedemptionProbabilities() As Boolean
    Function CalculateFoodInstrumentEstimatedObligation(stateAgencyID As Integer, participationMonthID As Integer, includeRedemption As Boolean) As Decimal
    Function GetFundByLevelInfoID(LevelInfoID As Integer) As Fund
    Function GetFundAllocationDetailsByStateAgencyID(FundID As Integer, FiscalYearID As Integer, StateAgencyID As Integer, version As Integer) As List(Of FundAllocationDetailSearchResult)
    Function GetFundAllocationDetailsByLocalAgencyID(FundID As Integer, FiscalYearID As Integer, LocalAgencyID As Integer, version As Integer) As List(Of FundAllocationDetailSearchResult)
    ''' <summary>
    ''' Dictionary keys are unique, so each version number maps to exactly one Date. Dictionary
    ''' enumeration order is not defined, so sort the keys if versions must be shown in sequence.
    ''' Reading a key that is absent through the indexer throws KeyNotFoundException, which
    ''' TryGetValue avoids.
    ''' </summary>
    Function GetFundAllocationVersions(fundID As Integer, fiscalYearID As Integer) As Dictionary(Of Integer, Date)
    Function GetAlgorithmNamesByDomainID(domainID As Integer) As Dictionary(Of Integer, String)
    ''' <summary>
    ''' Returns a Boolean for a name within a domain. IsDuplicateCaseloadTrialAllocationName below
    ''' returns an Integer for a similar question, which under Option Strict On cannot be used
    ''' directly as an If condition.
    ''' </summary>
    Function IsDuplicateAlgorithmName(name As String, domainID As Integer) As Boolean
    Function IsDuplicateCaseloadTrialAllocationName(StateAgencyID As Integer, TrialAllocationname As String, IsStateAllocation As Boolean, AgencyID As Integer) As Integer
    Function GetAlgorithmFormula(algorithmID As Integer) As String
    ''' <summary>
    ''' This is a Sub, so the caller gets no result value, and a failure can surface only as an
    ''' exception. DeleteForecastModelByID and other Delete members instead return a Boolean.
    ''' </summary>
    Sub DeleteAlgorithmByID(algorithmID As Integer)
    Function GetAlgorithmByID(algorithmID As Integer) As Algorithm
    Function GetAlgorithmStackByID(algorithmID As Integer) As List(Of AlgorithmStack)
    Function AlgorithmBudgetExecute(algorithmID As Integer, fiscalYearID As Integer, localAgencyID As Integer) As Decimal
    ''' <summary>
    ''' localAgencyID and clinicID are nullable here, while AlgorithmBudgetExecute above requires a
    ''' local agency ID. So a caseload execution can be requested with either scope left as Nothing.
    ''' </summary>
    Function AlgorithmCaseloadExecute(algorithmID As Integer, fiscalYearID As Integer, localAgencyID As Integer?, clinicID As Integer?) As Decimal
    Function GetRebateInvoiceAdjustmentByRebateInvoiceID(ByVal ID As Integer) As RebateInvoiceAdjustment
    Sub SaveRebateInvoiceAdjustment(ByVal rebateInvoiceAdjustment As RebateInvoiceAdjustment)
    Function GetClosedMonth() As ParticipationMonth
    Function GetFMFoodAllocationAmountByStateAgencyAndFiscalYear(StateAgencyID As Integer, FiscalYearID As Integer) As Decimal
    Function GetFMFoodAllocationAmountByLocalAgencyAndFiscalYear(LocalAgencyID As Integer, FiscalYearID As Integer) As Decimal
    Function GetdetailsforRebateInvoiceNotGenerated() As List(Of RebateInvoiceDetail)
    Function MidMonthRISForFormulaSupplier(stateagencyid As Integer, LastRedemptionDate As Date, FormulaSupplierID As Integer, ContractId As String) As List(Of RebateInvoice)
    Function GenerateAndUpdateRebateInvoiceDetail() As Boolean
    ''' <summary>
    ''' Both range ends are Date?, so either one can be passed as Nothing, which is not the same as
    ''' any real date.
    ''' </summary>
    Function GetAllBankTransfersBasedOnDates(StartingDate As Date?, EndingDate As Date?) As List(Of BankTransfer)
    Function GetAllFMBankTransfersBasedOnDates(StartingDate As Date?, EndingDate As Date?) As List(Of FarmersMarketBankTransfer)
    ''' <summary>
    ''' Saves a list and returns nothing. Unlike SavePotentialEligibleDetails, it gives the caller
    ''' no IDs for the saved items.
    ''' </summary>
    Sub SaveBankTransfer(bankTransfers As List(Of BankTransfer))
    Sub SaveFMBankTransfer(bankTransfers As List(Of FarmersMarketBankTransfer))
    Function CalculateThirdPartyReimbursementCategoryPercentages(StateAgencyID As Integer, ParticipationMonthID As Integer) As List(Of ThirdPartyReimbursementPercentage)
    ''' <summary>
    ''' Returns a list of Integers, while the local agency and clinic counterparts return a single
    ''' Integer. Positions in the list carry meaning only by agreement with the implementation.
    ''' </summary>
    Function GetCaseloadAssignmentStateAgencyByMonth(stateAgencyID As Integer, fiscalYearID As Integer) As List(Of Integer)
    Function GetCaseloadAssignmentLocalAgency(localAgencyID As Integer, fiscalYearID As Integer) As Integer
    ''' <summary>
    ''' Its signature is identical to GetCaseloadTrialAssignmentLocalAgency below. The names differ
    ''' only in word order, so a call to the wrong one compiles unnoticed.
    ''' </summary>
    Function GetCaseloadAssignmentTrialLocalAgency(localAgencyID As Integer, fiscalYearID As Integer, TrialAllocationName As String) As Integer
    Function GetUnpublishedCaseloadAssignmentLocalAgency(localAgencyID As Integer, fiscalYearID As Integer) As Integer
    Function GetCaseloadTrialAssignmentLocalAgency(localAgencyID As Integer, fiscalYearID As Integer, TrialAllocationname As String) As Integer
    Function GetCaseloadAssignmentClinic(clinicID As Integer, fiscalYearId As Integer) As Integer
    Function GetForeCastComponentsbytypeId(forecastComponentypeId As Integer) As List(Of ForecastComponent)
    Function GetForecastComponentFoodCategoryInflationsByFoodCostInflationID(foodCostInflationId As Integer) As List(Of ForecastComponentFoodCategoryInflation)
    Function GetStateAgencyInvoiceTransactions() As List(Of StateAgencyInvoice)
    Function GetLastStateAgencyInvoiceTransaction(IsEBT As Boolean) As StateAgencyInvoice
    Function GetPreTransactionsByStartDate(AccountingPreTransactionCategory As Integer, PreviousInvoiceDate As Date, InvoiceDate As Date) As List(Of Model.StateAccountingPreTransaction)
    Function GetForecastModelByID(forecastModelID As Integer) As ForecastModel
    Function GetAllForecastModels(stateAgencyID As Integer) As List(Of ForecastModel)
    Function Get798ForecastModel(stateAgencyID As Integer) As ForecastModel
    Function DeleteForecastModelByID(ForecastModelID As Integer) As Boolean
    ''' <summary>
    ''' All three trailing parameters are ByRef. The implementation can hand back a new ID list and
    ''' new AppUser instances through the caller's own variables, alongside the Integer result.
    ''' </summary>
    Function AddOrUpdateForecastModel(Model As ForecastModel, ByRef ExternalFactorIDCollection As List(Of Integer), ByRef CreatedBy As AppUser, ByRef LastModifiedBy As AppUser) As Integer
    Function SaveOrUpdateStateAgencyInvoice(StateAgencyInvoice As StateAgencyInvoice) As Integer
    Function GetExternalFactorNames() As Dictionary(Of Integer, String)
    Function GetExternalFactorByID(ID As Integer) As ExternalFactor
    Function SaveExternalFactor(factor As ExternalFactor) As Integer
    Function GetExternalFactorCorrelationByID(ID As Integer) As ExternalFactorCorrelation
    Function SaveExternalFactorCorrelation(correlation As ExternalFactorCorrelation) As Integer
    Function GetAllForecastComponents() As System.Collections.Generic.IList(Of ForecastComponent)
    Function GetLastClosedMonth(StateAgencyID As Integer) As MonthEndClose
    Function GetLastClosedMonthBeforeGivenMonth(stateAgencyID As Integer, participationMonthID As Integer) As MonthEndClose
    Function GetClosedParticipationMonthIDs(stateAgencyID As Integer) As List(Of Integer)
    ''' <summary>
    ''' Keys are unique Integers, each with one Integer count. Enumeration order is not defined.
    ''' </summary>
    Function GetEbtFoodCategoryCounts(stateAgencyID As Integer, participationMonthID As Integer) As Dictionary(Of Integer, Integer)
    Function GetFundIDByExpenseRevenueCategory(ExpenseRevenueCategoryID As Integer, FiscalYearID As Integer) As Integer
    Function GetFundIDByExpenseRevenueCategoryAndDate(ExpenseRevenueCategoryID As Integer, currentDate As Date) As Integer
    Function GetAllFundIDsByExpenseRevenueCategory(expenseRevenueCategoryID As Integer) As List(Of Integer)
    Function GetForecastComponentSeasonalityFoodCostList() As List(Of ForecastComponentSeasonalityFoodCost)
    Function GetForecastComponentParticipationTrendByMonthList() As List(Of ForecastComponentParticipationTrendByMonth)
    ''' <summary>
    ''' Takes a concrete List(Of GrantAllocation). Results from GetGrantAllocationsByGrantID are
    ''' typed as IList and must be converted before being passed in.
    ''' </summary>
    Function DoMatchingStateFMAdminFundsExist(grantAllocations As List(Of GrantAllocation), stateAgencyID As Integer) As Boolean
    Function GetForecastComponentExternalFactors() As List(Of ForecastComponentExternalFactor)
    Function GetForecastComponentbyId(forecastComponentId As Integer) As ForecastComponent
    Function GetTransactionsByStartDate(firstDate As Date, lastDate As Date) As List(Of Model.StateAccountingPreTransaction)
    Function GetAllFoodCostInflationForecastComponents() As System.Collections.Generic.IList(Of ForecastComponentFoodCostInflation)
    Function GetAllParticipationTrendByMonthForecastComponents() As System.Collections.Generic.IList(Of ForecastComponentParticipationTrendByMonth)
    Function GetAllParticipationGrowthForecastComponents() As System.Collections.Generic.IList(Of ForecastComponentParticipationGrowth)
    Function GetAllWaitListForecastComponents() As System.Collections.Generic.IList(Of ForecastComponentWaitList)
    Function GetForecastCompenentRebateContractChangeByID(ID As Integer) As ForecastComponentRebateContractChange
    Function GetAllRebateContractChangeForecastComponents() As System.Collections.Generic.IList(Of ForecastComponentRebateContractChange)
    ''' <summary>
    ''' Returns the component type, as SaveorUpdateForecastComponentFoodCostInflation and
    ''' SaveorUpdateForecastComponent do. SaveorUpdateForecastComponentFoodCategoryInflation and the
    ''' food basket and wait list saves return an Integer instead, so callers must handle each shape
    ''' separately.
    ''' </summary>
    Function SaveorUpdateForecastComponentSeasonalityFoodCost(forecastComponentSeasonalityFoodCost As ForecastComponentSeasonalityFoodCost) As ForecastComponentSeasonalityFoodCost
    Function SaveMonthEndClose(MonthEndClose As MonthEndClose) As Integer
    Function UpdateMonthEndClose(MonthEndClose As MonthEndClose) As Boolean
    Function GetAllClosedMonths(StateAgencyID As Integer) As List(Of MonthEndClose)
    Function GetClosedFiscalYear(ParticipationMonthID As Integer) As FiscalYear
    Function SaveorUpdateForecastComponentParticipationTrendByMonth(forecastComponentParticipationTrendByMonth As ForecastComponentParticipationTrendByMonth) As ForecastComponentParticipationTrendByMonth
    Function DeleteForecastComponentParticipationTrendByMonthbyId(Id As Integer) As Boolean
    Function DeleteForecastComponentSeasonalityFoodCostbyId(Id As Integer) As Boolean
    Function SaveorUpdateForecastComponentFoodCostInflation(forecastComponentFoodCostInflation As ForecastComponentFoodCostInflation) As ForecastComponentFoodCostInflation
    Function DeleteForecastComponentFoodCostInflationByID(forecastComponentFoodCostInflationId As Integer) As Boolean
    Function SaveorUpdateForecastComponentFoodCategoryInflation(forecastComponentFoodCategoryInflation As ForecastComponentFoodCategoryInflation) As Integer
    Function DeleteForecastComponentFoodCategoryInflationByID(forecastComponentFoodCategoryInflationId As Integer) As Boolean
    Function SaveorUpdateForecastComponent(forecastComponent As ForecastComponent) As ForecastComponent
    Function GetLevelInfoByID(LevelInfoID As Integer) As LevelInfo
    ''' <summary>
    ''' TransactionAmount is a non-nullable Decimal, and Nothing passed to it becomes 0. A zero
    ''' amount is therefore indistinguishable from "no amount". SearchAllUnallocatedTransactions has
    ''' exactly the same signature.
    ''' </summary>
    Function SearchUnallocatedTransactions(AccountingPreTransactionCategory As Integer, FromDate As Date?, ToDate As Date?, TransactionAmount As Decimal) As List(Of StateAccountingUnallocatedTransaction)
    ''' <summary>
    ''' Takes the transaction objects themselves rather than their IDs. Callers therefore usually
    ''' pass items taken from a search result.
    ''' </summary>
    Function DeleteUnallocatedTransacions(SelectedUnallocatedTransactions As List(Of StateAccountingUnallocatedTransaction)) As Boolean
    Function SearchAllUnallocatedTransactions(AccountingPreTransactionCategory As Integer, FromDate As Date?, ToDate As Date?, TransactionAmount As Decimal) As List(Of StateAccountingUnallocatedTransaction)
    ''' <summary>
    ''' Receives a whole FiscalYear object rather than its ID, as GetPriorFiscalYear,
    ''' GetNextFiscalYear and GetYearEndConversionforBackSpend do for related work.
    ''' </summary>
    Function GetNetRemainingBalance(fiscalyear As FiscalYear, StateAgencyID As Integer, fundID As Integer) As Decimal
    Function GetPriorFiscalYear(Currentyear As Integer, yeartype As YearTypeEnum) As FiscalYear
    ''' <summary>
    ''' Uses the same helper type as SaveForwardSpend, but returns a single Integer where
    ''' SaveForwardSpend returns a List(Of Integer).
    ''' </summary>
    Function SaveBackSpend(backspend As SpendForwardOrBackSpendHelperClass) As Integer
    Function DeleteStateAccountingYearEndConversion(ID As Integer) As Boolean
    Function SaveorUpdateStateAccountingAllocatedTransaction(AllocatedTransaction As StateAccountingAllocatedTransaction) As Integer
    Function SaveorUpdateStateAccountingTransaction(StateAccountingTransaction As StateAccountingTransaction) As Integer
    Function SaveForwardSpend(spendforward As SpendForwardOrBackSpendHelperClass) As List(Of Integer)
    Function GetNextFiscalYear(Currentyear As Integer, yeartype As YearTypeEnum) As FiscalYear
    Function GetYearEndConversionforBackSpend(fiscalyear As FiscalYear, fundID As Integer) As StateAccountingYearEndConversion
    Function GetUnallocatedTransactionsByFiscalYear(UnallocatedTransactionCategory As Integer, FiscalYear As FiscalYear) As List(Of StateAccountingUnallocatedTransaction)
    Function GetMonthClosed(ParticipationMonthID As Integer, StateAgencyID As Integer) As MonthEndClose
    Function DeleteForecastComponentExternalFactorbyId(id As Integer) As Boolean
    Function CalculateForecastComponentExternalFactorFoodCostAdjustment(externalFactorCorrelationID As Integer, stateAgencyID As Integer, participationMonthID As Integer, startParticipationMonthID As Integer) As Decimal
    Function CalculateForecastComponentExternalFactorParticipationAdjustment(externalFactorCorrelationID As Integer, stateAgencyID As Integer, participationMonthID As Integer, startParticipationMonthID As Integer) As Decimal
    Function GetLastFiscalYearClosed() As FiscalYear
    ''' <summary>
    ''' yearType is a plain Integer here, unlike GetFiscalYear's YearTypeEnum. A YearTypeEnum value
    ''' converts implicitly when passed in.
    ''' </summary>
    Function GetFiscalYearByDate(dateInYear As Date, yearType As Integer) As FiscalYear
    Function GetYearEndClose(ParticipationMonthID As Integer) As YearEndClose
    Function SaveorUpdateYearEndClose(YearEndClose As YearEndClose, AppUserID As Integer) As Integer
    Function SaveFundConversion(fundconversion As FundConversion) As FundConversion
    Function GetFundConversionByFiscalYearAndStateAgency(fiscalYearID As Integer, StateAgencyID As Integer) As List(Of FundConversion)
    Function GetFundConversionAmount(stateAgencyID As Integer, fiscalYearID As Integer, fundConversionTypeIDs As List(Of Integer)) As Decimal
    Function GetLevelInfoByExpenseRevenueCategoryandFiscalyear(fiscalYearID As Integer, expenseRevenueCategoryID As Integer) As LevelInfo
    Function GetOutsourcedAgencyLevelInfos(fiscalYearID As Integer) As List(Of LevelInfo)
    Function CalculateAGPForTYPEIIConversion(fiscalYear As FiscalYear, stateAgencyID As Integer) As Decimal
    Function GetStateAccountingExpenseReportByID(reportID As Integer) As StateAccountingExpenseReport
    Function GetAllStateAccountingExpenseReportsNoDetails() As List(Of StateAccountingExpenseReport)
    Function GetNextExpenseReportVersionNumber(LocalAgencyID As Integer, ParticipationMonthID As Integer) As Integer
    Function GetAllStateAccountingExpenseReportsByLocalAgencyNoDetails(localAgencyID As Integer) As List(Of StateAccountingExpenseReport)
    Function GetStateAccountingExpenseReportDetailsByReportID(reportID As Integer) As List(Of StateAccountingExpenseReportDetail)
    Function SaveStateAccountingExpenseReport(report As StateAccountingExpenseReport) As StateAccountingExpenseReport
    Function GetStateAccountingExpenseReportScannedDocuments(reportID As Integer) As List(Of StateAccountingExpenseReportToScannedDocument)
    ''' <summary>
    ''' Looks up by the four level codes as Strings, not by the Integer IDs that
    ''' GetLevelInfoByAllLevelsID accepts.
    ''' </summary>
    Function GetLevelInfoByLevelsCode(Level1 As String, Level2 As String, Level3 As String, Level4 As String) As LevelInfo
    Function SaveorUpdateStateAccountingUnallocatedTransaction(StateAccountingUnallocatedTransaction As StateAccountingUnallocatedTransaction) As Integer
    Function GetStateAccountingTransactionByTransactionID(TransactionID As String) As StateAccountingTransaction
    Function GetStateAccountingUnallocatedTransactionByTransactionID(TransactionID As String) As StateAccountingUnallocatedTransaction
    Function ProcessFinanceTransactionFile() As Boolean
    Function GetFundBudgetsByLocalAgency(localAgencyID As Integer, fiscalYearID As Integer) As Dictionary(Of Integer, Decimal)
    Function GetBudgetsByFund(fundID As Integer, fiscalYearID As Integer) As Dictionary(Of Integer, Decimal)
    Function GetStateBudgetByFund(fundID As Integer, fiscalYearID As Integer) As Decimal
    ''' <summary>
    ''' Element types are nested in AccountingTransaction and differ between this member and
    ''' AlabamaFinancialTransaction. A list built for one cannot be passed to the other, even though
    ''' both return ResponseTransaction.
    ''' </summary>
    Function VAFinancialTransaction(Transaction As List(Of AccountingTransaction.AccountingTransactionVA)) As ResponseTransaction
    Function AlabamaFinancialTransaction(Transaction As List(Of AccountingTransaction.AccountingTransactionAl)) As ResponseTransaction
    ''' <summary>
    ''' Hands back raw bytes. What they contain and how to write or display them is left to the
    ''' caller.
    ''' </summary>
    Function GetFNS798Report(_ParticipationMonthID As Integer, _FileName As String) As Byte()
    Function SaveFNS798Report(fns798report As Model.FNS798Report) As Integer
    ''' <summary>
    ''' The file comes as List(Of Byte), not as the Byte() that GetFNS798Report returns, so an array
    ''' must be wrapped, for example New List(Of Byte)(bytes). Path is ByRef, so the implementation
    ''' can write a value back into the caller's variable.
    ''' </summary>
    Function SaveFNS798ReportWithFile(fns798report As Model.FNS798Report, File As System.Collections.Generic.List(Of Byte), ByRef Path As String) As Integer
    Function RetriveFNS798ReportbyID(ID As Integer) As Model.FNS798Report
    ''' <summary>
    ''' Returns a list, so the contract allows more than one report for the same month and state
    ''' agency.
    ''' </summary>
    Function GetFNS798ReportByParticipationMonthID(ParticipationMonthID As Integer, StateAgencyID As Integer) As List(Of FNS798Report)
    ''' <summary>
    ''' If a caller omits TrialAllocationname, Visual Basic supplies Nothing at the call site from
    ''' this declaration. The same applies to the other members with this Optional parameter below.
    ''' </summary>
    Function GetLocalAgencyCaseloadWithPriorYearData(stateAgencyID As Integer, fiscalYearID As Integer, Optional TrialAllocationname As String = Nothing) As List(Of CaseloadLocalAgency)
    Function GetLocalAgenciesCaseloadByStateAgencyID(stateAgencyID As Integer, fiscalYearID As Integer) As List(Of CaseloadLocalAgency)
    Function GetClinicCaseloadByStateWithPriorYearData(stateAgencyID As Integer, fiscalYearID As Integer, Optional TrialAllocationName As String = Nothing) As List(Of CaseloadClinic)
    Function GetClinicCaseloadWithPriorYearData(localAgencyID As Integer, fiscalYearID As Integer, Optional TrialAllocationname As String = Nothing) As List(Of CaseloadClinic)
    Function GetClinicCaseloadExcludingLocalAgency(localAgencyID As Integer, fiscalYearID As Integer, Optional TrialAllocationname As String = Nothing) As Integer
    Function GetAllTrialAllocations(StateAgencyID As Integer) As List(Of CaseloadTrialAllocation)
    ''' <summary>
    ''' This Sub and the other caseload save Subs that follow return nothing, so success is silent
    ''' and failure can appear only as an exception.
    ''' </summary>
    Sub SaveCaseloadLocalAgencyList(caseloads As List(Of CaseloadLocalAgency))
    Sub SaveCaseloadTrialLocalAgencyList(caseloads As List(Of CaseloadTrialLocalAgency))
    Sub SaveCaseloadStateAgency(StateAgencyCaseload As CaseloadStateAgency)
    Sub SaveCaseloadTrialStateAgency(StateAgencyCaseload As CaseloadTrialStateAgency)
    Function GetCaseloadStateAgency(StateAgencyID As Integer, FiscalYearID As Integer) As CaseloadStateAgency
    Function GetCaseloadTrialStateAgency(StateAgencyID As Integer, FiscalYearID As Integer, TrialAllocationName As String) As CaseloadTrialStateAgency
    Function GetCaseloadTrialLocalAgency(FiscalYearID As Integer, TrialAllocationName As String) As List(Of CaseloadTrialLocalAgency)
    Function GetCaseloadTrialClinic(FiscalYearID As Integer, TrialAllocationName As String) As List(Of CaseloadTrialClinic)
    Sub SaveCaseloadClinicList(caseloads As List(Of CaseloadClinic))
    Sub SaveCaseloadTrialClinicList(caseloads As List(Of CaseloadTrialClinic))
    Sub SaveCaseloadClinicAndLocalAgency(caseloads As List(Of CaseloadClinic))
    Sub SaveCaseloadTrialClinicAndLocalAgency(caseloads As List(Of CaseloadTrialClinic))
    Function GetMonthEndClosesInRange(stateAgencyID As Integer, StartDate As Date, EndDate As Date) As List(Of MonthEndClose)
    Function GetMonthEndClosesInRangeByStateAgency(StartDate As Date, EndDate As Date, StateAgency As Integer) As List(Of MonthEndClose)
    Function SaveorUpdateForecastComponentFoodBasket(forecastComponentFoodBasket As ForecastComponentFoodBasket) As Integer
    Function SaveorUpdateForecastComponentFoodPrescription(forecastComponentFoodPrescription As ForecastComponentFoodPrescription) As Integer
    Sub SaveorUpdateForecastComponentFoodPrescriptionList(forecastcomponentFoodPrescriptions As List(Of ForecastComponentFoodPrescription))
    Function SaveorUpdateForecastComponentFoodPrescriptiondetail(detail As ForecastComponentFoodPrescriptionDetail) As Integer
    Sub SaveForecastComponentFoodPrescriptionDetailList(details As List(Of ForecastComponentFoodPrescriptionDetail))
    Function SearchPotentialEligibleData(PotentialEligibleTypeID As Integer, StartDate As Date?, EndDate As Date?) As List(Of PotentialEligible)
    Function DeletePotentialEligibleData(PotentialEligibleID As Integer) As Boolean
    Function GetAllFoodBasketForecastComponents() As System.Collections.Generic.IList(Of ForecastComponentFoodBasket)
    Function GetCaseloadMonitoringByStateAgency(stateAgencyID As Integer, fiscalYearID As Integer) As List(Of CaseloadMonitorData)
    Function GetCaseloadMonitoringByLocalAgency(localAgencyID As Integer, fiscalYearID As Integer) As List(Of CaseloadMonitorData)
    Function GetCaseloadMonitoringByClinic(clinicID As Integer, fiscalYearID As Integer) As List(Of CaseloadMonitorData)
    Function GetForecastComponentFoodPrescriptionDetailsByForecastComponentFoodPrescriptionID(forecastComponentFoodPrescriptionID As Integer) As List(Of ForecastComponentFoodPrescriptionDetail)
    Function GetForecastComponentFoodPrescriptionsByFoodBasketID(forecastComponentFoodBasketId As Integer, stateAgencyID As Integer) As List(Of ForecastComponentFoodPrescription)
    Function GetForecastComponentFoodPrescriptionDefault(stateAgencyID As Integer) As List(Of ForecastComponentFoodPrescription)
    ''' <summary>
    ''' Detail IDs to delete are passed beside the entity rather than inside it. An empty list means
    ''' nothing is named for deletion.
    ''' </summary>
    Function SaveOrUpdatePotentialEligible(PotentialEligible As PotentialEligible, deletedDetailIDs As List(Of Integer)) As Integer
    Function GetFiscalYearByParticipationMonth(ParticipationMonthID As Integer, YearTypeID As Integer) As FiscalYear
    Function GetForecastComponentFoodBasketbyID(forecastComponentFoodBasketId As Integer) As ForecastComponentFoodBasket
    Function SaveorUpdateForecastComponentRebateContractChange(forecastComponentRebateContractChange As ForecastComponentRebateContractChange) As ForecastComponentRebateContractChange
    Function DeleteForecastComponentRebateContractchangebyId(id As Integer) As Boolean
    Function CalculateForecastComponentRebateAdjustment(forecastComponentRebateContractChangeID As Integer, participationMonthID As Integer, basedOnParticipationMonthID As Integer) As Decimal
    ''' <summary>
    ''' Besides the Integer result, ForecastComponentID and ParticipationGrowthDetailIDs are ByRef.
    ''' The implementation can write a component ID and a replacement ID list back into the caller's
    ''' variables.
    ''' </summary>
    Function AddOrUpdateForecastComponentParticipationGrowth(Component As ForecastComponentParticipationGrowth, ByRef ForecastComponentID As Integer, ByRef ParticipationGrowthDetailIDs As List(Of Integer)) As Integer
    ''' <summary>
    ''' Returns an unnamed List(Of Decimal). Which position holds which amount is fixed only by the
    ''' implementation, so callers index it by agreement.
    ''' </summary>
    Function GetGrantAmountforFoodandNSA(ParticipationMonth As ParticipationMonth, StateAgencyID As Integer) As List(Of Decimal)
    Function GetCurrentFoodGrantAmount(stateAgencyID As Integer, fedearalFiscalYearID As Integer) As Decimal
    Function GetCurrentNsaGrantAmount(stateAgencyID As Integer, fedearalFiscalYearID As Integer) As Decimal
    Function GetPotentialEligibleDetailCount(PotentialEligibleID As Integer) As Integer
    Function GetEstimatedOverallInflationRate() As Decimal
    ''' <summary>
    ''' overallInflationRate is nullable, so Nothing is distinct from a 0 rate. Per-category rates
    ''' come keyed by an Integer ID, one rate per key.
    ''' </summary>
    Function GetAllFoodClassificationsAveragePricesByVariousFoodCategoryInflationRates(participationMonthId As Integer, overallInflationRate As Decimal?, foodCategoryInflationRates As Dictionary(Of Integer, Decimal)) As Decimal
    Function CalculateFoodCategoryUsage(ForParticipationMonthID As Integer) As Dictionary(Of Integer, Decimal)
    Function GetFoodCostInflationRateWithCategoryInflations(currentParticipationMonth As ParticipationMonth, startParticiaptionMonth As ParticipationMonth, foodCostInflationForecastComponent As ForecastComponentFoodCostInflation) As Decimal
    Function GetMedicaidBillingFileByID(medicaidBillingFileID As Integer) As MedicaidBillingFile
    Function GetMedicaidBillingFilesInDateRange(startDate As Date, endDate As Date) As List(Of MedicaidBillingFile)
    Function GetMedicaidBillingFilesFiltered(filter As MedicaidBillingFileFilter) As List(Of MedicaidBillingFile)
    Function GetMedicaidBillingFileDates() As Dictionary(Of Integer, Date)
    Function GetMedicaidBillingDetailByID(medicaidBillingDetailID As Integer) As MedicaidBillingDetail
    Function GetMedicaidBillingDetailsUnresolved() As List(Of MedicaidBillingDetail)
    Function GetMedicaidBillingDetailsByFileID(medicaidBillingFileID As Integer) As List(Of MedicaidBillingDetail)
    ''' <summary>
    ''' Accepts a single status enum value. GetMedicaidBillingDetailsByFilter below accepts a list
    ''' of them plus three nullable filters, each of which may be Nothing.
    ''' </summary>
    Function GetMedicaidBillingDetailsByStatus(status As Lookup.MedicaidBillingDetailStatus.Status) As List(Of MedicaidBillingDetail)
    Function GetMedicaidBillingDetailsByFilter(statuses As List(Of Lookup.MedicaidBillingDetailStatus.Status), billingFileID As Integer?, individualID As Integer?, responseCode As Integer?) As List(Of MedicaidBillingDetail)
    ''' <summary>
    ''' Pairs with GetMedicaidBillingDetailsPage when given the same filter. For example, a count of
    ''' 95 shown 20 per page needs ceiling(95/20) = 5 pages. Only the count and page calls with an
    ''' identical filter describe the same rows.
    ''' </summary>
    Function GetMedicaidBillingDetailsRecordCount(filter As MedicaidBillingDetailFilter) As Integer
    Function GetMedicaidBillingDetailsPage(startRecord As Integer, recordCount As Integer, sortFields As List(Of SortDescription), filter As MedicaidBillingDetailFilter) As List(Of MedicaidBillingDetail)
    ''' <summary>
    ''' Takes a page size where the page call takes a start record. The result maps Integer keys to
    ''' Strings, in an order that is not defined.
    ''' </summary>
    Function GetMedicaidBillingDetailsPreview(pageSize As Integer, recordCount As Integer, sortFields As List(Of SortDescription), filter As MedicaidBillingDetailFilter) As Dictionary(Of Integer, String)
    ''' <summary>
    ''' Keyed by Integer, so each key can carry only one status per call. A duplicate cannot be
    ''' added to a Dictionary.
    ''' </summary>
    Sub SaveMedicadBillingDetailStatuses(updatedStatuses As Dictionary(Of Integer, Lookup.MedicaidBillingDetailStatus.Status))
    Function SaveMedicaidBillingFile(file As MedicaidBillingFile) As Integer
    ''' <summary>
    ''' This Sub returns no IDs, unlike SaveMedicaidBillingFile, which returns an Integer.
    ''' </summary>
    Sub SaveMedicaidBillingDetails(details As List(Of MedicaidBillingDetail))
    Function GetMedicaidPaidAmount(stateAgencyID As Integer, participationMonthID As Integer) As Decimal
    Function GetMedicaidBilledAmount(stateAgencyID As Integer, participationMonthID As Integer) As Decimal
    Function GetNSAForwardSpendAmountByFY(fiscalyear As FiscalYear) As Decimal
    Function GetFoodandNSABackSpendAmountByFY(fiscalyear As FiscalYear) As Dictionary(Of String, Decimal)
    Function GetForecastComponentFoodBasketInflatedCostbyParticipationMonthId(stateAgencyID As Integer, forecastComponentFoodBasketId As Integer, participationMonthId As Integer) As Decimal
    Function GetAlgorithmsByAlgorithmDomainID(domainID As Integer) As List(Of Algorithm)
    Function DeleteForecastComponentWaitListbyId(forecastComponentWaitListId As Integer) As Boolean
    Function GetExpenditureDetailsByLevelinfoes(stateAgencyID As Integer, fundID As Integer, startDate As Date, endDate As Date) As List(Of StateAccountingTransaction)
    Function ReOpenMonthForAllClinics(ParticipationMonthID As Integer, StateAgencyID As Integer, AppUserID As Integer) As Boolean
    Function DeleteLevelInfobyId(levelInfoId As Integer) As Boolean
    Function IsFiscalYearClosed(FiscalyearID As Integer, StateAgencyID As Integer) As Boolean
    Function SaveorUpdateForecastComponentWaitList(forecastComponentWaitlist As ForecastComponentWaitList) As Integer
    Function SaveOrUpdateStateAgencyInvoiceAdjustment(StateAgencyInvoiceAdjustment As StateAgencyInvoiceAdjustment) As Integer
    Function GetStateAgencyInvoiceAdjustmentTotal(StateAgencyInvoiceID As Integer) As Decimal
    Sub SaveYearEndConversionScannedFileInformation(ScannedDocument As YearEndConversionToScannedDocument)
    Function GetStateAccountingYearEndConversionByID(ID As Integer) As StateAccountingYearEndConversion
    Sub SaveFundConversionScannedFileInformation(ScannedDocument As FundConversionToScannedDocument)
    Function GetFundConversionByID(ID As Integer) As FundConversion
    Function GetForwardSpendByFiscalYearID(fiscalYearID As Integer) As List(Of StateAccountingYearEndConversion)
    Function GetStateAccountingTransactionByID(ID As Integer) As StateAccountingTransaction
    Sub UpdateStateAccYearEndConversion(yearEndConversion As StateAccountingYearEndConversion)
    ''' <summary>
    ''' Has exactly the same signature as GetEBTEBCICalculationResult, and both return
    ''' EBCICalculationResult. Picking the wrong member compiles without any warning.
    ''' </summary>
    Function GetEBCICalculationResult(StartDate As Date, EndDate As Date, StateAgencyID As Integer, ParticipationMonthID As Integer) As EBCICalculationResult
    Function GetEBTEBCICalculationResult(StartDate As Date, EndDate As Date, StateAgencyID As Integer, ParticipationMonthID As Integer) As EBCICalculationResult
    Function GetPotentialEligibleDetails(PotentialEligibleID As Integer) As System.Collections.Generic.List(Of PotentialEligibleDetail)
    Function SavePotentialEligibleDetails(details As System.Collections.Generic.List(Of PotentialEligibleDetail)) As System.Collections.Generic.List(Of Integer)
    ''' <summary>
    ''' Count and page members for potential eligible details follow the same two-call paging
    ''' pattern as the Medicaid billing details, with PotentialEligibleDetailFilter.
    ''' </summary>
    Function GetPotentialEligibleDetailsRecordCount(filter As PotentialEligibleDetailFilter) As Integer
    Function GetPotentialEligibleDetailsPage(startRecord As Integer, recordCount As Integer, sortFields As System.Collections.Generic.List(Of SortDescription), filter As PotentialEligibleDetailFilter) As System.Collections.Generic.List(Of PotentialEligibleDetail)
    Function GetFundYearsEndClose() As List(Of FundYearEndClose)
    Function GetVendorCollections(stateagencyID As Integer, fiscalyearID As Integer) As Decimal
    Function GetFundsAvailableForFiscalYear(FiscalYearID As Integer) As List(Of Fund)
    Function GetYearEndClosesInRangeByStateAgency(StartDate As Date, EndDate As Date, StateAgencyID As Integer) As List(Of YearEndClose)
    Function GetYearEndCloseByFiscalYear(FiscalYearID As Integer) As YearEndClose
    Function GetFundYearsEndCloseByFundID(FundID As Integer) As List(Of FundYearEndClose)
    Function SaveOrUpdateFundYearEndClose(FundYear As FundYearEndClose) As Integer
    ''' <summary>
    ''' Returns a System.Data.DataSet, so callers read tables by name or index rather than through
    ''' typed model objects.
    ''' </summary>
    Function GenerateReport(stateagencyID As Integer, ParticipationMonth As ParticipationMonth) As System.Data.DataSet
    ''' <summary>
    ''' Takes three lists, and the last two are nested one level deeper. The signature itself links
    ''' no MonthEndClose to any inner list.
    ''' </summary>
    Function Upload798Report(MonthEndCloseList As List(Of MonthEndClose), MonthEndCloseClinicList As List(Of List(Of MonthEndCloseClinic)), MonthlyTotalWICCategoryList As List(Of List(Of MonthlyTotalWICCategory))) As Boolean
    Function GetCaseLoadByClinicID(EffectiveDate As Date, ClinicID As Integer) As Integer
    Function GetRebateInvoicePurchaseDetailsThatIsAlreadySaved(RebateInvoiceID As Integer) As System.Collections.Generic.List(Of RebateInvoicePurchaseDetail)
    ''' <summary>
    ''' LastInvoiceDate is nullable while redemptiondate is not.
    ''' GetRebateInvoicePurchaseDetailsThatIsAlreadySaved is the lookup by invoice ID.
    ''' </summary>
    Function GetRebateInvoicePurchaseDetail(LastInvoiceDate As Date?, redemptiondate As Date, FormulaSupplierID As Integer, IsEBTEnabled As Boolean, ContractId As String) As System.Collections.Generic.List(Of RebateInvoicePurchaseDetail)
    Function GetLastFiscalYear(yearTypeId As Integer) As FiscalYear
    Function GenerateAndUploadRebateFile(State As String, StartDate As Date, EndDate As Date, FormulaSupplierID As Integer?) As Boolean
    ''' <summary>
    ''' Three ByRef outputs accompany the Boolean: remaining as Object, plus two Strings. Because
    ''' remaining is typed Object, callers must cast whatever comes back. If IsBatchProcess is
    ''' omitted, True is passed.
    ''' </summary>
    Function GenerateRebateInvoiceDetailFile(LastInvoiceDate As Date?, LastRedemptionDate As Date, IsEBT As Boolean, FormulaSupplierID As Integer, ContractId As String, RebateInvoiceID As Integer, ByRef remaining As Object, ByRef nextFilePiece As String, ByRef errorMessage As String, Optional IsBatchProcess As Boolean = True) As Boolean
    Function GenerateandUpdateGADLOCData() As Boolean
    Function GetMonthEndClosesInRangeByParticipationMonth(StateAgencyID As Integer, StartParticipationMonthID As Integer, EndParticipationMonthID As Integer) As List(Of MonthEndClose)
    Function GetMonthEndCloseClinicListInRangeByParticipationMonth(ClinicID As Integer, StartParticipationMonthID As Integer, EndParticipationMonthID As Integer) As List(Of MonthEndCloseClinic)
    ''' <summary>
    ''' Both IDs are Integer?, so either may be Nothing. Nothing is distinct from 0.
    ''' </summary>
    Function CheckforClinicorLocalAgencyThresholdOverflow(clinicId As Integer?, localagencyId As Integer?) As Boolean
    Function GetCaseLoadClinicbyClinicId(clinicId As Integer, startdate As Date) As CaseloadClinic
    Function GetCaseLoadLocalagencybyLocalAgencyId(localagencyId As Integer, startdate As Date) As CaseloadLocalAgency
    Function GetMonthEndCloseByParticipationMonth(stateAgencyID As Integer, participationMonthID As Integer) As Model.MonthEndClose
    Function PreviousClosedMonthsTotalInvoiceAmount(stateagencyid As Integer, LastRedemptionDate As Date, FormulaSupplierID As Integer) As Decimal
    Function GetFundBudgetVersions(stateAgencyID As Integer, fundID As Integer, fiscalYearID As Integer) As List(Of FundBudget)
    ''' <summary>
    ''' The local agency is optional through Integer?. The result is keyed by the
    ''' ExpenseRevenueCategory enum, one amount per category, in undefined order.
    ''' </summary>
    Function GetLatestFundBudgetAmounts(stateAgencyID As Integer, localAgencyID As Integer?, fundID As Integer, fiscalYearID As Integer, asOfDate As Date) As Dictionary(Of Lookup.ExpenseRevenueCategory.Category, Decimal)
    Function GetFundBudget(fundBudgetID As Integer) As FundBudget
    Function SaveFundBudget(fundBudget As FundBudget) As Integer
    Function GetCommunicationTypeByCommunicationTemplateType(communicationTemplateType As String, communicationTypeName As String) As CommunicationTemplate
    Function FinanceCommunicationMailMerge(CommunicationQueue As CommunicationQueue, CommunicationTemplate As CommunicationTemplate) As String
    ''' <summary>
    ''' Uses the same count-then-page pattern as the Medicaid details, with SanctionFilter.
    ''' GetSanctionTransactionRecordCount and GetSanctionTransactionPage repeat it for transactions.
    ''' </summary>
    Function GetSanctionRecordCount(filter As SanctionFilter) As Integer
    Function GetSanctionPage(startRecord As Integer, recordCount As Integer, sortFields As List(Of SortDescription), filter As SanctionFilter) As List(Of Sanction)
    Function GetSanctionTransactionRecordCount(filter As SanctionTransactionFilter) As Integer
    Function GetSanctionTransactionPage(startRecord As Integer, recordCount As Integer, sortFields As List(Of SortDescription), filter As SanctionTransactionFilter) As List(Of SanctionTransaction)
    Sub SaveSanctionCommentThreadID(sanctionID As Integer, commentThreadID As Integer)
    ''' <summary>
    ''' Links a pre-transaction ID to a transaction ID, while UnlinkSanctionPayment needs only the
    ''' transaction ID. Neither returns a result.
    ''' </summary>
    Sub LinkSanctionPayment(pretransactionID As Integer, transactionID As Integer)
    Sub UnlinkSanctionPayment(transactionID As Integer)
    Function SaveSanctionTransaction(transaction As SanctionToPayment) As Integer
    Sub DeleteSanctionTransaction(sanctionToPaymentID As Integer)
    ''' <summary>
    ''' Returns a List(Of Integer) for a list of documents, so callers receive IDs back, unlike the
    ''' scanned-file Subs for conversions.
    ''' </summary>
    Function SaveSanctionScannedDocuments(documents As System.Collections.Generic.List(Of Model.SanctionScannedDocument)) As System.Collections.Generic.List(Of Integer)
    Function GetSanctionScannedDocuments(sanctionID As Integer) As System.Collections.Generic.List(Of Model.SanctionScannedDocument)
    ''' <summary>
    ''' Vendor and family sanctions take the same parameter types in the same order. Only the first
    ''' ID's meaning differs, so the compiler cannot tell the two apart.
    ''' </summary>
    Function SaveVendorSanction(vendorID As Integer, caseNumber As String, sanctionAmount As Decimal, sanctionDate As Date) As Integer
    Function SaveFamilySanction(FamilyID As Integer, CaseNumber As String, SanctionAmount As Decimal, SanctionDate As Date) As Integer
    Function GenerateAndTransmitMedicaidClaims837File() As Boolean
    Function RetrieveAndProcessMedicaidAdvice835File() As Boolean
    Function HasLevelInfoForStatePreviousFiscalYears() As Boolean
    ''' <summary>
    ''' IsExpenses and IsRevenues are independent Booleans, so four combinations are possible,
    ''' including both True and both False. UpdateLevelInfoWithReplacedCode below takes the same
    ''' pair.
    ''' </summary>
    Function GetLevelInfoCountByLevelID(SelectedFiscalYearID As Integer, SelectedLevel As LevelEnum, SelectedLevelIDToBeReplaced As Integer, IsExpenses As Boolean, IsRevenues As Boolean) As Integer
    Function UpdateLevelInfoWithReplacedCode(SelectedFiscalYearID As Integer, SelectedLevel As LevelEnum, ExistingLevelID As Integer, NewLevelID As Integer, IsExpenses As Boolean, IsRevenues As Boolean) As Boolean
    Function FinishSoftDeletionOfGrant(GrantID As Integer) As Boolean
    Function GetGrantsByFundIDAndFiscalYear(FundID As Integer, fiscalYearID As Integer) As List(Of Grant)
    ''' <summary>
    ''' Takes many grant IDs and a date but returns a single Decimal, not per-grant values.
    ''' </summary>
    Function GetGrantAwardDocumentsByGrants(GrantIds As List(Of Integer), Receiveddate As Date) As Decimal
    ''' <summary>
    ''' The file arrives as List(Of Byte), and the result is a String rather than an ID.
    ''' </summary>
    Function SaveSF425ReportinServer(File As List(Of Byte), ReportingEndDate As Date, Is425A As Boolean) As String
    Function IsPotentialEligibleFileDuplicate(Name As String, estimateddate As Date, RepresentedYear As Integer, Description As String, UnitType As Integer) As Boolean
    Function CalculateEstimatedRebateInvoicePaymentDayOfMonth() As Integer
    Function GetPotentialEligibleDetailCountByLevelType(SelectedLevelTypeID As Integer, SelectedLevelTypeValue As Integer, EligibledataSet As Integer) As Integer
    ''' <summary>
    ''' The result is a Tuple: Item1 holds a StateAccountingError and Item2 holds a String.
    ''' </summary>
    Function ProcessWebStateAccountingTransaction(auditId As String, level1 As String, level2 As String, level3 As String, level4 As String, documentKey As String, effectiveDate As Date, amount As Decimal, recordType As AccountingFileType, DescriptionOfTransaction As String, LocalAgencyCode As String) As Tuple(Of StateAccountingError, String)
    Function GetFundConversionScannedDocuments(FundConversionID As Integer) As List(Of FundConversionToScannedDocument)
    Function GetYearEndConversionToScannedDocuments(YearEndConversionID As Integer) As List(Of YearEndConversionToScannedDocument)
    Function SaveOrUpdateStateAgencyInvoiceSetting(StateAgencyInvoiceSetting As StateAgencyInvoiceSetting) As Integer
    ''' <summary>
    ''' Returns IList, although the clinic-scoped sibling
    ''' GetMonthEndCloseClinicListInRangeByParticipationMonth returns a concrete List.
    ''' </summary>
    Function GetMonthEndCloseClinicListInRangeByParticipationMonthAndLocalAgency(LocalAgencyID As Integer, StartParticipationMonthID As Integer, EndParticipationMonthID As Integer) As IList(Of MonthEndCloseClinic)
    Function ReprocessUnallocatedTransactions() As Boolean
    Function ProcessAidtoCountiesFile() As Boolean
    Function GetFtpConfigByFormulaSupplierID(FormulaSupplierID As Integer) As FtpConfig
    ''' <summary>
    ''' Returns the FormulaSupplierToFtpConfig link object, not the FtpConfig that was passed in.
    ''' GetFtpConfigByFormulaSupplierID reads the configuration back by supplier.
    ''' </summary>
    Function InsertOrUpdateFormulaSupplierToFtpConfig(FtpConfig As FtpConfig, FormulaSupplierID As Integer) As FormulaSupplierToFtpConfig
End Interface

End Namespace
