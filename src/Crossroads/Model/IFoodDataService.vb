' Declares, as one interface, every operation the application can call for UPCs, food instruments,
' participation counts, NTE pricing, farmers-market benefits and EBT cards and transactions, so
' callers typed against it depend on no concrete class. Data goes in as model objects, integer
' IDs, date ranges or filter objects. It comes back as model objects, lists, counts, dictionaries
' keyed by Integer, Date or Tuple, or tuples. Several write members hand back extra values through
' ByRef parameters besides their return value, so callers must pass variables rather than
' expressions to see them. Many members come in pairs that differ only by a leading ServerID
' argument, and several searches have count members that take the same filter type. The Imports
' lets Crossroads.Model.Lookup types appear unqualified in the signatures below.
Imports Crossroads.Model.Lookup

Namespace Crossroads.Model

''' <summary>
''' What the application calls on the FoodDataService; FoodDataServiceWrapper implements it over the
''' generated WCF client.
''' </summary>
Public Interface IFoodDataService
    ''' <summary>
    ''' Has the same Integer-in, UPC-out shape as GetUPCByID further down; an implementation must
    ''' supply both members separately.
    ''' </summary>
    Function GetUpc(UpcID As Integer) As UPC
    ''' <summary>
    ''' Returns IList rather than List, so callers can rely only on IList members such as Count, the
    ''' indexer and Add. Getting List-only members such as Sort needs a copy, for example New
    ''' List(Of UpcAuthorization)(result).
    ''' </summary>
    Function GetUpcAuthorizations(UpcID As Integer) As IList(Of UpcAuthorization)
    Function GetUpcAuthorization(UpcID As Integer) As UpcAuthorization
    ''' <summary>
    ''' FindUpcs and FindUpcsCount take the same UpcSearchFilter type, so one filter instance can be
    ''' built once and passed to both.
    ''' </summary>
    Function FindUpcs(filter As UpcSearchFilter) As IList(Of UPC)
    Function FindUpcsCount(filter As UpcSearchFilter) As Integer
    ''' <summary>
    ''' Unlike FindUpcs, these three parameterless getters return a concrete List(Of UPC), so
    ''' List-only members such as Sort, FindAll and AddRange work on the result without a cast or
    ''' copy.
    ''' </summary>
    Function GetAllUpcs() As List(Of UPC)
    Function GetAllUpcsWithAuthorization() As List(Of UPC)
    Function GetAllUpcsNotCashValue() As List(Of UPC)
    ''' <summary>
    ''' PackageTypesOnly defaults to False. An optional default is written into each call site from
    ''' the declaration the caller compiles against, so a call made through this interface passes
    ''' False even if an implementing class declares a different default.
    ''' </summary>
    Function GetUpcsBySubcategoryID(subcategoryID As Integer, Optional PackageTypesOnly As Boolean = False) As List(Of UPC)
    ''' <summary>
    ''' The code-based lookups take the UPC code as a String, so leading zeros in a code are kept,
    ''' which an Integer parameter would drop.
    ''' </summary>
    Function GetUPCByCode(UPCCode As String) As UPC
    Function GetUPCByID(UPCID As Integer) As UPC
    Function GetUPCIDByCode(UPCCode As String) As Integer
    ''' <summary>
    ''' Returns only a Boolean for the given code; GetUPCByCode takes the same String when the UPC
    ''' object itself is needed.
    ''' </summary>
    Function UPCPLUExist(Code As String) As Boolean
    ''' <summary>
    ''' The parameter named upc is a String, not a UPC object; it and description are passed
    ''' alongside the Integer subcategory.
    ''' </summary>
    Function SearchUpcsInSubcategoryExcludeGeneric(subcategoryID As Integer, upc As String, description As String) As List(Of UPC)
    Function GetUpcNutritionAssessmentQuestions(FoodCategoryID As Integer) As IList(Of UpcNutritionAssessmentQuestion)
    Function GetAllUpcNutritionAssessmentQuestions() As IList(Of UpcNutritionAssessmentQuestion)
    ''' <summary>
    ''' Answers are looked up by UpcID, while the question getters above are keyed by FoodCategoryID
    ''' or take no argument; all three return IList, not List.
    ''' </summary>
    Function GetUpcNutritionAssessmentAnswers(UpcID As Integer) As IList(Of UpcNutritionAssessmentAnswer)
    Function GetUpcWholesalePrices(UpcID As Integer) As IList(Of UpcWholesalePrice)
    ''' <summary>
    ''' Singular counterpart of GetUpcWholesalePrices with the same UpcID argument, returning one
    ''' UpcWholesalePrice instead of a list.
    ''' </summary>
    Function GetLatestUpcWholesalePrice(UpcID As Integer) As UpcWholesalePrice
    ''' <summary>
    ''' Returns a Boolean and also writes eight ByRef outputs, so each must be a variable; a
    ''' property or expression passed there gets the written value only through VB's copy-back or
    ''' loses it. Five outputs are Decimal? and may come back as Nothing, so read them with HasValue
    ''' or GetValueOrDefault rather than .Value, which throws InvalidOperationException when empty.
    ''' NumPriceSurveysContainingUpcPrice and NumberOfPriceSurveysWithUPC are two distinct Integer
    ''' outputs.
    ''' </summary>
    Function GetPriceSurveyData(UpcID As Integer, ByRef NumPriceSurveysSubmitted As Integer, ByRef NumPriceSurveysContainingUpcPrice As Integer, ByRef StatewideAvgUpcPrice As Decimal?, ByRef StatewideAvgPerUnitUpcPrice As Decimal?, ByRef StatewideAvgPerUnitAllOtherItemsInCategory As Decimal?, ByRef StatewideAvgPerUnitAllOtherItemsInSubcategory As Decimal?, ByRef WholesalePrice As Decimal?, ByRef NumberOfPriceSurveysWithUPC As Integer) As Boolean
    Function AddOrUpdateUpc(UpcObj As UPC) As Integer
    Function AddOrUpdateUpcNutritionAssessmentQuestion(AssessmentQuestion As UpcNutritionAssessmentQuestion, FoodCategoryID As Integer) As Integer
    ''' <summary>
    ''' Takes the questions and the category IDs as two separate lists and returns an IList(Of
    ''' Integer). The signature does not tie elements of one list to the other or force equal
    ''' lengths.
    ''' </summary>
    Function AddOrUpdateUpcNutritionAssessmentQuestions(AssessmentQuestions As IList(Of UpcNutritionAssessmentQuestion), FoodCategoryIDs As IList(Of Integer)) As IList(Of Integer)
    Function AddOrUpdateUpcNutritionAssessmentAnswer(AssessmentAnswer As UpcNutritionAssessmentAnswer, UpcID As Integer) As Integer
    ''' <summary>
    ''' Same two-list shape as the plural question save above, with answers and UpcIDs; the
    ''' signature alone does not align the two lists.
    ''' </summary>
    Function AddOrUpdateUpcNutritionAssessmentAnswers(AssessmentAnswers As IList(Of UpcNutritionAssessmentAnswer), UpcIDs As IList(Of Integer)) As IList(Of Integer)
    Function AddOrUpdateUpcWholesalePrice(WholesalePrice As UpcWholesalePrice, UpcID As Integer) As Integer
    Function AddOrUpdateUpcAuthorization(Authorization As UpcAuthorization, UpcID As Integer) As Integer
    ''' <summary>
    ''' FoodCategoryList and FoodSubcategoryList are ByRef, so the implementation may assign new
    ''' List instances that replace the caller's references. UpcList and UpcAuthorizationList are
    ''' ByVal, so only changes made inside those same list objects reach the caller. The outcome
    ''' comes back as a String.
    ''' </summary>
    Function UploadUpcFile(ByRef FoodCategoryList As List(Of FoodCategory), ByRef FoodSubcategoryList As List(Of FoodSubcategory), UpcList As List(Of UPC), UpcAuthorizationList As List(Of UpcAuthorization), OnlyApplyInsert As Boolean) As String
    ''' <summary>
    ''' Unlike UploadUpcFile, all four lists here are ByVal, so the caller's variables keep their
    ''' own List instances; DoNotUpdateSubcatNames is a second Boolean switch next to
    ''' OnlyApplyInsert.
    ''' </summary>
    Function UploadUpcFileForD6(FoodCategoryList As List(Of FoodCategory), FoodSubcategoryList As List(Of FoodSubcategory), UOMList As List(Of UnitOfMeasure), AuthList As List(Of FoodSubcategoryAuthorization), OnlyApplyInsert As Boolean, DoNotUpdateSubcatNames As Boolean) As String
    ''' <summary>
    ''' The ByServerID form takes a ServerID first and otherwise has the same parameters and String
    ''' result as GenerateFoodInstrumentForComplianceBuy below; implementations must supply both.
    ''' </summary>
    Function GenerateFoodInstrumentForComplianceBuyByServerID(ServerID As Integer, foodInstruments As List(Of FoodInstrument), IsEBTEnabled As Boolean) As String
    Function GenerateFoodInstrumentForComplianceBuy(foodInstruments As List(Of FoodInstrument), IsEBTEnabled As Boolean) As String
    ''' <summary>
    ''' Builds from a ManualTemplate and returns a single FoodInstrument; the ByServerID form below
    ''' adds only a leading ServerID.
    ''' </summary>
    Function GenerateFoodInstrumentForEducationalBuy(SelectedStandardFoodPackage As ManualTemplate) As FoodInstrument
    Function GenerateFoodInstrumentForEducationalBuyByServerID(ServerID As Integer, SelectedStandardFoodPackage As ManualTemplate) As FoodInstrument
    ''' <summary>
    ''' Serial bounds are Decimal here and in the status-update and pending-list members. Values
    ''' above Integer.MaxValue (2,147,483,647) therefore fit; handing such a value to a member that
    ''' declares Integer serials would need a narrowing conversion that overflows.
    ''' </summary>
    Function GetManualFoodInsrumentsSearchResults(startingSerialNumber As Decimal, endingSerialNumber As Decimal) As List(Of FoodInstrument)
    ''' <summary>
    ''' Takes a whole FoodInstrument object, not an ID, and returns an Integer.
    ''' </summary>
    Function GetFoodInstrumentDetailsCount(foodInstrument As FoodInstrument) As Integer
    ''' <summary>
    ''' Takes the Lookup FICreationStatus type.
    ''' GetFoodInstrumentsBySerialNumberRangeandFICreationStatus takes a raw Integer ID and
    ''' ProcessNormalFoodInstrumentsDelayedSignatures takes FICreationStatusEnum, so callers must
    ''' convert to whichever form each member declares.
    ''' </summary>
    Function UpdateManualFoodInstrumentsFICreationStatus(startingSerialNumber As Decimal, endingSerialNumber As Decimal, FICreationStatus As Crossroads.Model.Lookup.FICreationStatus) As Boolean
    ''' <summary>
    ''' printedDate is a plain Date and cannot be passed as Nothing-as-null; Nothing for a Date
    ''' becomes DateTime.MinValue.
    ''' </summary>
    Function GetPendingFoodInstrumentsList(serialNumber As Decimal, printedDate As Date, startingSerialNumber As Decimal, endingSerialNumber As Decimal) As List(Of FoodInstrument)
    ''' <summary>
    ''' Adds only a trailing clinicID to the same five parameters as GetPendingFoodInstrumentsList.
    ''' </summary>
    Function GetPendingFoodInstrumentsListWithClinicID(serialNumber As Decimal, printedDate As Date, startingSerialNumber As Decimal, endingSerialNumber As Decimal, clinicID As Integer) As List(Of FoodInstrument)
    Function SaveorUpdateFoodInstrumentsList(foodInstrumentsList As List(Of FoodInstrument)) As Boolean
    ''' <summary>
    ''' ServerID variant of SaveorUpdateFoodInstrumentsList with the same list argument and Boolean
    ''' result.
    ''' </summary>
    Function SaveorUpdateFoodInstrumentsListByServerID(ServerID As Integer, foodInstrumentsList As List(Of FoodInstrument)) As Boolean
    Function GetStandardFoodPackageTypes() As List(Of ManualTemplate)
    ''' <summary>
    ''' DaysLeft is a plain Integer; the type places no lower or upper bound on it.
    ''' </summary>
    Function GetProrationRule(DaysLeft As Integer) As ProrationRule
    Function GetManualTemplateTypes(templateType As ManualFoodInstrumentType) As List(Of ManualTemplate)
    ''' <summary>
    ''' Returns bare Integer values rather than model objects.
    ''' </summary>
    Function GetAllFoodInstrumentTypes() As List(Of Integer)
    Function GetManulTemplateDetailsList(manualTemplate As ManualTemplate) As List(Of ManualTemplateDetail)
    ''' <summary>
    ''' Returns a List of the same ManualTemplateDetail element type it takes.
    ''' </summary>
    Function SaveorUpdateManualTemplateDetailsList(manualTemplateDetailsList As List(Of ManualTemplateDetail)) As List(Of ManualTemplateDetail)
    ''' <summary>
    ''' Like the template-detail save above, takes and returns List(Of FoodInstrumentDetail).
    ''' </summary>
    Function SaveorUpdateFoodInstrumentDetailsList(foodInstrumentDetailsList As List(Of FoodInstrumentDetail)) As List(Of FoodInstrumentDetail)
    Function GetFoodInstrumentDetailsList(FoodInstrumentID As Integer) As List(Of FoodInstrumentDetail)
    Function GetFoodPrescriptionDetailsForPrescription(PrescriptionID As Integer) As List(Of FoodPrescriptionDetail)
    ''' <summary>
    ''' Deletes by a list of detail objects, not by IDs, and reports through a Boolean.
    ''' </summary>
    Function DeleteFoodInstrumentDetailsList(foodInstrumentDetailsList As List(Of FoodInstrumentDetail)) As Boolean
    ''' <summary>
    ''' FamilyIssuanceDay is Integer?, so Nothing is a distinct argument from 0. The input is IList,
    ''' so any IList(Of FoodInstrument) implementation, including an array, can be passed, while the
    ''' result is a concrete List.
    ''' </summary>
    Function IssueFoodInstruments(FoodInstruments As IList(Of FoodInstrument), FamilyIssuanceDay As Integer?, isDisconnected As Boolean) As List(Of FoodInstrument)
    ''' <summary>
    ''' ServerID variant of IssueFoodInstruments; the remaining three parameters and the result type
    ''' are identical.
    ''' </summary>
    Function IssueFoodInstrumentsByServerID(ServerID As Integer, FoodInstruments As IList(Of FoodInstrument), FamilyIssuanceDay As Integer?, isDisconnected As Boolean) As List(Of FoodInstrument)
    ''' <summary>
    ''' CertificationEndDate is Date? while CertificationStartDate is a plain Date, so only the end
    ''' can be passed as Nothing.
    ''' </summary>
    Function GetIndividualsFutureIssuanceStatus(IndividualID As Integer, FamilyIssuanceDay As Integer?, CertificationStartDate As Date, CertificationEndDate As Date?) As List(Of IndividualFutureIssuanceStatus)
    ''' <summary>
    ''' Takes a Date and returns the ParticipationMonth object for it.
    ''' </summary>
    Function GetParticipationMonth(LDTU As Date) As ParticipationMonth
    Function GetFormulaGivenAmountByID(ID As Integer) As FormulaGivenAmount
    ''' <summary>
    ''' ComplianceBuyOnly is Boolean?, giving three distinct argument values: Nothing, True and
    ''' False.
    ''' </summary>
    Function GetFoodInstrumentsBySerialNumberRangeandFICreationStatus(startingSerialNumber As Decimal, endingSerialNumber As Decimal, fiCreationStatusID As Integer, ComplianceBuyOnly As Boolean?) As List(Of FoodInstrument)
    ''' <summary>
    ''' Both tuple items are Date?, read as Item1 and Item2. Either may be Nothing, so check
    ''' HasValue before .Value.
    ''' </summary>
    Function GetLastCompletedParticipationMonthFirstLastUseDates(ParticipationMonthID As Integer, FamilyID As Integer) As Tuple(Of Date?, Date?)
    ''' <summary>
    ''' This and the next three members return Integer-keyed dictionaries. Indexing with an absent
    ''' key throws KeyNotFoundException, so use TryGetValue or ContainsKey when a requested ID might
    ''' not appear in the result.
    ''' </summary>
    Function GetFoodInstrumentRedemptionAmountByIDs(foodInstrumentIDs As List(Of Integer)) As Dictionary(Of Integer, Decimal)
    ''' <summary>
    ''' Adds a foodSubcategoryId filter; the values are Decimal, so fractional amounts can be
    ''' represented.
    ''' </summary>
    Function GetFoodInstrumentIssuedCanCountByIDs(foodInstrumentIDs As List(Of Integer), foodSubcategoryId As Integer) As Dictionary(Of Integer, Decimal)
    Function GetFormulaPriceSurveyByFoodInstrumentIDs(foodInstrumentIDs As List(Of Integer)) As Dictionary(Of Integer, Decimal)
    Function GetFormulaPeerGroupPriceSurveyByFoodInstrumentIDs(foodInstrumentIDs As List(Of Integer)) As Dictionary(Of Integer, Decimal)
    Function GetManualTemplate(id As Integer) As ManualTemplate
    Function GetMedicalReason() As List(Of MedicalReason)
    ''' <summary>
    ''' Returns an Integer and also writes MedicalDocumentationDetailIDList ByRef, which may replace
    ''' the caller's list instance; re-read the variable after the call.
    ''' </summary>
    Function AddOrUpdateMedicalDocumentation(MedicalDocumentationObj As MedicalDocumentation, ByRef MedicalDocumentationDetailIDList As List(Of Integer)) As Integer
    Function GetCurrentFoodInstrumentParticipations(FamilyID As Integer) As IList(Of Participation)
    ''' <summary>
    ''' Returns a non-nullable Date, unlike GetCurrentMonthFoodInstrumentLastUseDateByFamilyID and
    ''' GetNextFoodIssuanceDate, which return Date?. This member cannot signal absence with Nothing
    ''' in its type.
    ''' </summary>
    Function GetMostRecentEBTReplacementDate(FamilyID As Integer) As Date
    Function GetAverageMigrantParticipationJulyToJune(stateAgencyID As Integer, currentParticipationMonthID As Integer) As Integer
    Function GetFoodPrescriptionByFDTU(IndividualID As Integer, FDTU As Date) As FoodPrescription
    Function GetAllMedicalDocumentations(individualID As Integer) As List(Of MedicalDocumentation)
    Function GetMedicalDocumentation(ID As Integer) As MedicalDocumentation
    Function GetActiveMedicalDocumentations(individualID As Integer, asOfDate As Date) As List(Of MedicalDocumentation)
    ''' <summary>
    ''' Returns the nested type MedicalDocumentation.ContainsSubcategory, so callers name it through
    ''' its containing class.
    ''' </summary>
    Function IsInExistingMedicalDocumentation(individualID As Integer, prescriptionDate As Date, foodSubcategoryID As Integer) As MedicalDocumentation.ContainsSubcategory
    ''' <summary>
    ''' Every filter except FamilyID is nullable here, and the serial numbers are Integer?, whereas
    ''' the farmers-market search further down uses Decimal serials.
    ''' </summary>
    Function GetAllFoodInstrumentsBySearchCriteria(FamilyID As Integer, SerialNumber As Integer?, StartingSerialNumber As Integer?, EndingSerialNumber As Integer?, StartingPrintedDate As Date?, EndingPrintedDate As Date?) As List(Of FoodInstrument)
    ''' <summary>
    ''' In these farmers-market EBT lookups CurrentFamilyID is a String, while FamilyID in
    ''' GetAllFarmersMarketFoodInstrumentsBySearchCriteria is an Integer; callers pass each in the
    ''' form declared.
    ''' </summary>
    Function GetFarmersMarketFoodInstrumentsEBTByDateRange(FromDate As Date, ToDate As Date, CurrentFamilyID As String) As System.Collections.Generic.List(Of FarmersMarketFoodInstrument)
    Function GetFarmersMarketFoodInstrumentsEBTByFamilyID(FamilyID As String, CurrentFamilyID As String) As System.Collections.Generic.List(Of FarmersMarketFoodInstrument)
    Function GetFarmersMarketFoodInstrumentsEBTByEBANumber(EBANumber As String, CurrentFamilyID As String) As System.Collections.Generic.List(Of FarmersMarketFoodInstrument)
    ''' <summary>
    ''' Looks up by one Decimal serial number yet still returns a List, so the result's type allows
    ''' zero or several elements.
    ''' </summary>
    Function GetFarmersMarketFoodInstrumentEBTBySerialNumber(SerialNumber As Decimal) As System.Collections.Generic.List(Of FarmersMarketFoodInstrument)
    Function GetFarmersMarketFoodInstrumentsEBTByIndividualID(IndividualID As String, CurrentFamilyID As String) As System.Collections.Generic.List(Of FarmersMarketFoodInstrument)
    ''' <summary>
    ''' SerialNumber is Decimal?, but StartingSerialNumber and EndingSerialNumber are required
    ''' Decimals, so range bounds must always be supplied.
    ''' </summary>
    Function GetAllFarmersMarketFoodInstrumentsBySearchCriteria(FamilyID As Integer, SerialNumber As Decimal?, StartingSerialNumber As Decimal, EndingSerialNumber As Decimal, StartingPrintedDate As Date?, EndingPrintedDate As Date?, CurrentFamilyID As String) As System.Collections.Generic.List(Of FarmersMarketFoodInstrument)
    Function GetFoodInstrument(FoodInstrumentID As Integer) As Model.FoodInstrument
    Function GetFoodInstrumentBySerialNumber(SerialNumber As Decimal) As Model.FoodInstrument
    ''' <summary>
    ''' Returns the Lookup FIVoidReason objects, while the void members below take the reason as an
    ''' Integer.
    ''' </summary>
    Function GetAllFIVoidReasons() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.FIVoidReason)
    ''' <summary>
    ''' VoidReason is an Integer, not an FIVoidReason, so a selection from GetAllFIVoidReasons must
    ''' be reduced to an Integer before calling; the instruments are given by Integer IDs.
    ''' </summary>
    Function VoidFoodInstruments(DisconnectedServerID As Integer, FoodInstrumentList As System.Collections.Generic.List(Of Integer), VoidReason As Integer, VoidDate As Date) As Boolean
    ''' <summary>
    ''' Takes the same first two arguments as VoidFoodInstruments but no reason or date.
    ''' </summary>
    Function ConversionVoidFoodInstruments(DisconnectedServerID As Integer, FoodInstrumentList As System.Collections.Generic.List(Of Integer)) As Boolean
    ''' <summary>
    ''' KeepFMParticipationEntry defaults to False, and callers going through this interface get
    ''' that default regardless of any implementation's own default.
    ''' </summary>
    Function VoidFarmersMarketFoodInstruments(FarmersMarketFoodInstrumentListID As System.Collections.Generic.List(Of Integer), VoidReason As Integer, VoidDate As Date, Optional KeepFMParticipationEntry As Boolean = False) As Boolean
    Function GetFoodDistributionRuleMaximumQuantityPerFI(ID As Integer) As FoodDistributionRuleMaximumQuantityPerFI
    ''' <summary>
    ''' maximumQuantityPerFIID is Integer?, so it may be passed as Nothing while
    ''' foodDistributionRuleID is required.
    ''' </summary>
    Function AddOrGetFoodDistributionRuleMaximumQuantityPerFI(foodDistributionRuleID As Integer, maximumQuantityPerFIID As Integer?) As FoodDistributionRuleMaximumQuantityPerFI
    Function GetVerbalAlternateFormat() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.VerbalAlternateFormat)
    Function GetFoodByFoodClassificationAndFoodSubcategory(FoodClassificationID As Integer, FoodSubcategoryID As Integer) As Food
    Function IsClinicEligibleForFarmersMarketBenefits(ClinicID As Integer) As Boolean
    Function DetermineIfClinicIsInAFarmersMarketSeason(ClinicID As Integer) As FarmersMarketSeason
    Function GetCurrentFarmersMarketFoodInstrumentParticipations(FamilyID As Integer) As Collections.Generic.IList(Of FarmersMarketParticipation)
    ''' <summary>
    ''' Returns a Boolean and writes four ByRef outputs: two scalars and two List(Of Integer).
    ''' Because the lists are ByRef, the implementation may substitute new instances, so use the
    ''' variables after the call rather than references copied before it.
    ''' </summary>
    Function AddOrUpdateFarmersMarketFoodInstrument(FoodInstrument As Crossroads.Model.FarmersMarketFoodInstrument, ByRef FoodInstrumentID As Integer, ByRef SerialNumber As Decimal, ByRef FoodInstrumentParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef ParticipationIDs As System.Collections.Generic.List(Of Integer)) As Boolean
    ''' <summary>
    ''' Plural counterpart taking a List and returning only a Boolean; it has no ByRef outputs.
    ''' </summary>
    Function AddorUpdateFarmersMarketFoodInstruments(farmersMarketFoodInstruments As System.Collections.Generic.List(Of FarmersMarketFoodInstrument)) As Boolean
    ''' <summary>
    ''' Returns a FarmersMarketFoodInstrument instead of a Boolean or ID.
    ''' </summary>
    Function SaveorUpdateFarmersMarketFoodInstrument(farmersMarketFoodInstrument As FarmersMarketFoodInstrument) As FarmersMarketFoodInstrument
    ''' <summary>
    ''' Same ByRef pattern as the farmers-market save above with a fifth output,
    ''' FoodInstrumentDetailIDs, and a leading ServerID; the form below drops only the ServerID.
    ''' </summary>
    Function AddOrUpdateFoodInstrumentByServerID(ServerID As Integer, FoodInstrument As FoodInstrument, ByRef FoodInstrumentID As Integer, ByRef SerialNumber As Decimal, ByRef FoodInstrumentParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef ParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef FoodInstrumentDetailIDs As System.Collections.Generic.List(Of Integer)) As Boolean
    Function AddOrUpdateFoodInstrument(FoodInstrument As Crossroads.Model.FoodInstrument, ByRef FoodInstrumentID As Integer, ByRef SerialNumber As Decimal, ByRef FoodInstrumentParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef ParticipationIDs As System.Collections.Generic.List(Of Integer), ByRef FoodInstrumentDetailIDs As System.Collections.Generic.List(Of Integer)) As Boolean
    ''' <summary>
    ''' Sub with no result; the caller learns nothing from the call itself.
    ''' </summary>
    Sub UpdateFoodInstrumentPrintDate(FoodInstrumentListIDs As System.Collections.Generic.List(Of Integer))
    ''' <summary>
    ''' Takes the instrument IDs with a SignatureID, an Integer Status and a MarkAsPaid flag; Status
    ''' is a raw Integer, not an enum.
    ''' </summary>
    Sub UpdateFoodInstrumentSignature(FoodInstrumentListIDs As System.Collections.Generic.List(Of Integer), SignatureID As Integer, Status As Integer, MarkAsPaid As Boolean)
    ''' <summary>
    ''' Returns a List(Of Integer) for the list of participations passed in.
    ''' </summary>
    Function InsertParticipations(Participations As System.Collections.Generic.List(Of Participation)) As System.Collections.Generic.List(Of Integer)
    Function GetFarmersMarketAgeCategory(FarmersMarketAgeCategoryID As Integer) As Model.Lookup.FarmersMarketAgeCategory
    Function GetFoodAgeCategory(FoodAgeCategoryID As Integer) As Model.Lookup.FoodAgeCategory
    ''' <summary>
    ''' Takes no year argument; GetFarmersMarketStateEligibility below takes an explicit
    ''' FiscalYearID and StateAgencyID instead.
    ''' </summary>
    Function GetFarmersMarketStateEligibilityforCurrentYear() As Model.FarmersMarketStateEligibility
    Function GetFarmersMarketStateEligibility(FiscalYearID As Integer, StateAgencyID As Integer) As Model.FarmersMarketStateEligibility
    Function GetFoodPurchaseSizes(FoodSubcategoryID As Integer) As System.Collections.Generic.IList(Of FoodPurchaseSize)
    Function GetAllFarmersMarketCategoryEligibilitiesForCurrentYear(ClinicID As Integer) As System.Collections.Generic.IList(Of Model.FarmersMarketCategoryEligibility)
    Function GetFoodPrescriptionHistoryByIndividualID(IndividualID As Integer) As System.Collections.Generic.IList(Of Model.FoodPrescription)
    ''' <summary>
    ''' Each element is a three-item tuple read as Item1 (Integer), Item2 (Integer) and Item3
    ''' (Decimal). Tuple items are read-only, so changing a value means creating a new Tuple.
    ''' </summary>
    Function UpdateFoodInitialQuantities(FoodList As System.Collections.Generic.IList(Of System.Tuple(Of Integer, Integer, Decimal))) As Boolean
    Function DeleteFoodPrescriptionDetails(FoodPrescriptionID As Integer) As Boolean
    ''' <summary>
    ''' Returns a List(Of Integer) for a List(Of Model.Food) argument.
    ''' </summary>
    Function AddorUpdateFoodList(foodList As System.Collections.Generic.List(Of Model.Food)) As System.Collections.Generic.List(Of Integer)
    Function GetFarmersMarketFoodInstrumentVoid(FarmersMarketID As Integer) As FarmersMarketFoodInstrumentVoid
    Function GetFoodInstrumentVoid(FoodInstrumentID As Integer) As FoodInstrumentVoid
    ''' <summary>
    ''' Return types use the fully qualified generic List form; it is the same type as the
    ''' unqualified List(Of T) used elsewhere in this interface.
    ''' </summary>
    Function GetActiveFoodInstrumentsByIndividualID(IndividualID As Integer) As System.Collections.Generic.List(Of Model.FoodInstrument)
    Function GetProductByFoodSubCategoryID(FoodSubCategoryID As Integer) As Model.Product
    Function GetFoodInstrumentsbyFamilyIDandFICreationStatus(familyId As Integer, fiCreationStatusId As Integer) As System.Collections.Generic.List(Of Model.FoodInstrument)
    ''' <summary>
    ''' Takes an IList, so arrays and other IList implementations are accepted as well as List.
    ''' </summary>
    Function AddOrUpdateMedicalDocumentationDetails(MedicalDocumentationDetailList As System.Collections.Generic.IList(Of Model.MedicalDocumentationDetail)) As Integer
    Function AddOrUpdateFormulaorder(FormulaOrder As Model.FormulaOrder) As Integer
    Function GetFarmersMarketFundsUsed(ClinicID As Integer, LocalAgencyID As Integer, StateAgencyID As Integer) As Decimal
    ''' <summary>
    ''' Deletes by an IList of IDs and reports through a Boolean.
    ''' </summary>
    Function DeleteFoodPrescriptions(FoodPrescriptionIDs As System.Collections.Generic.IList(Of Integer)) As Boolean
    Function SaveOrUpdateRebateContract(RebateContract As Model.RebateContract) As Model.RebateContract
    ''' <summary>
    ''' ManufacturerID, StartDate and EndDate are all nullable; the trailing Boolean is required.
    ''' </summary>
    Function GetAllRebateContracts(ManufacturerID As Integer?, StartDate As Date?, EndDate As Date?, TrueForForecastingModelFalseForNormal As Boolean) As System.Collections.Generic.List(Of Model.RebateContract)
    Function GetFoodInstrumentParticipationforCurrentMonthbyFoodInstrumentId(foodinstrumentId As Integer) As System.Collections.Generic.List(Of Model.Participation)
    Function GetFoodInstrumentParticipationforCurrentMonthbyFamilyId(familyId As Integer) As System.Collections.Generic.List(Of Model.Participation)
    ''' <summary>
    ''' Returns List(Of Integer) for a list of FoodInstrumentParticipation objects, like
    ''' InsertParticipations for Participation objects.
    ''' </summary>
    Function InsertFoodInstrumentParticipations(FoodInstrumentParticipationList As System.Collections.Generic.List(Of Model.FoodInstrumentParticipation)) As System.Collections.Generic.List(Of Integer)
    Function GetNteRuleByUpcID(upcID As Integer) As Model.NTERule
    Function GetNteUpcDefaultRule() As Model.NTEFoodCatSubcatUPCRule
    Function GetNteUpcCategoryRules() As System.Collections.Generic.List(Of Model.NTEFoodCatSubcatUPCRule)
    Function GetNteUpcSubcategoryRules(categoryID As Integer) As System.Collections.Generic.List(Of Model.NTEFoodCatSubcatUPCRule)
    ''' <summary>
    ''' Despite its singular name, upcID is a List(Of Integer) here.
    ''' </summary>
    Function GetNteUpcRulesByUpcID(upcID As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Model.NTEFoodCatSubcatUPCRule)
    Function AddOrUpdateNteUpcRule(rule As Model.NTEFoodCatSubcatUPCRule) As Integer
    ''' <summary>
    ''' Plural counterpart of AddOrUpdateNteUpcRule, returning a List(Of Integer) instead of one
    ''' Integer.
    ''' </summary>
    Function AddOrUpdateNteUpcRules(rules As System.Collections.Generic.List(Of Model.NTEFoodCatSubcatUPCRule)) As System.Collections.Generic.List(Of Integer)
    Sub DeleteNteUpcRule(rule As Model.NTEFoodCatSubcatUPCRule)
    ''' <summary>
    ''' Plural counterpart of DeleteNteUpcRule; both are Subs with no result.
    ''' </summary>
    Sub DeleteNteUpcRules(rules As System.Collections.Generic.List(Of Model.NTEFoodCatSubcatUPCRule))
    Sub AddOrUpdatePricingTiers(tiers As System.Collections.Generic.List(Of Model.FoodSubcategoryPricingTier))
    ''' <summary>
    ''' Each element is Tuple(Of Integer, Decimal, Boolean). includeExcludedPrices, SpanInDays and
    ''' CalculatedDate are all required; the redemption counterpart below has the identical
    ''' parameter list.
    ''' </summary>
    Function GetNteUpcSurveyPriceList(upcID As Integer, peerGroupID As Integer, includeExcludedPrices As Boolean, SpanInDays As Integer, CalculatedDate As Date) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Decimal, Boolean))
    Function GetNteUpcRedemptionPriceList(upcID As Integer, peerGroupID As Integer, includeExcludedPrices As Boolean, SpanInDays As Integer, CalculatedDate As Date) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Decimal, Boolean))
    ''' <summary>
    ''' A Dictionary(Of Integer, Boolean) holds each Integer key at most once, so one call can carry
    ''' only one Boolean per key. Its key and value types match Item1 and Item3 of the tuples from
    ''' the two price-list getters above.
    ''' </summary>
    Sub SetNteUpcSurveyPriceExclusions(excludedStatus As System.Collections.Generic.Dictionary(Of Integer, Boolean))
    Sub SetNteUpcRedemptionPriceExclusions(excludedStatus As System.Collections.Generic.Dictionary(Of Integer, Boolean))
    ''' <summary>
    ''' VendorID with a MinDate/MaxDate pair yields a single Decimal.
    ''' </summary>
    Function GetRedemptionAmountByVendorAndDate(VendorID As Integer, MinDate As Date, MaxDate As Date) As Decimal
    Function GetFoodinstrumentTypeDetails(FoodInstrumentTypeID As Integer) As System.Collections.Generic.List(Of Model.FoodInstrumentTypeDetail)
    ''' <summary>
    ''' Takes a list of UPC IDs and a single peerGroupID.
    ''' </summary>
    Function GetNteUpcForApprovalByUpcIDs(upcIDs As System.Collections.Generic.List(Of Integer), peerGroupID As Integer) As System.Collections.Generic.List(Of Model.NTEUPC)
    ''' <summary>
    ''' Integer-keyed result; indexing an absent key throws KeyNotFoundException.
    ''' </summary>
    Function GetNteRulesByUpcIDs(upcIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, Model.NTEFoodCatSubcatUPCRule)
    ''' <summary>
    ''' Takes Integer-to-Boolean entries, so each UPC ID can appear at most once per call; the
    ''' Except forms below add a peerGroupID.
    ''' </summary>
    Sub ApproveUpcNtes(upcIDs As System.Collections.Generic.Dictionary(Of Integer, Boolean), effectiveDate As Date)
    Sub ApproveUpcNtesExcept(upcIDs As System.Collections.Generic.Dictionary(Of Integer, Boolean), effectiveDate As Date, peerGroupID As Integer)
    Sub DenyUpcNtesExcept(upcIDs As System.Collections.Generic.Dictionary(Of Integer, Boolean), effectiveDate As Date, peerGroupID As Integer)
    ''' <summary>
    ''' Returns an Integer for a single NTEUPC object.
    ''' </summary>
    Function UpdateNTEUPC(NteUpc As Model.NTEUPC) As Integer
    Function UpdateNTEFoodInstrumentType(NTEFoodInstrumentType As Model.NTEFoodInstrumentType) As Integer
    ''' <summary>
    ''' `PeerGroupID? As Integer` puts the nullable marker on the name, which VB treats the same as
    ''' `PeerGroupID As Integer?`. PeerGroupID, EffectiveDate, FoodCategoryID and FoodSubcategoryID
    ''' are therefore nullable, while ItemType and Percentage are required.
    ''' </summary>
    Function UpdateNTEByPercentage(ItemType As Integer, PeerGroupID? As Integer, Percentage As Decimal, EffectiveDate? As Date, FoodCategoryID? As Integer, FoodSubcategoryID? As Integer) As Boolean
    Function CalculateNte(StartDate As Date, EndDate As Date) As Boolean
    ''' <summary>
    ''' recalculateAll is the only input and is required.
    ''' </summary>
    Function CalculateUpcNteAmounts(recalculateAll As Boolean) As Boolean
    Function GetFoodInstrumentTypeNteAmount(foodInstrumentTypeID As Integer, peerGroupID As Integer, effectiveDate As Date) As Decimal
    ''' <summary>
    ''' The explicit ByVal from here on changes nothing; ByVal is already VB's default for the
    ''' unmarked parameters above.
    ''' </summary>
    Function CalculatePricingTierNteValues(ByVal StartDate As Date, ByVal EndDate As Date) As Boolean
    Function GetUpcNteAmount(ByVal upcID As Integer, ByVal peerGroupID As Integer, ByVal effectiveDate As Date) As Decimal
    ''' <summary>
    ''' Generic.Dictionary names the same System.Collections.Generic.Dictionary type used
    ''' unqualified elsewhere; the keys are Integer.
    ''' </summary>
    Function GetAverageFoodInstrumentPrices(ByVal effectiveDate As Date) As Generic.Dictionary(Of Integer, Decimal)
    Function CalculateParticipationCount(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As Integer
    ''' <summary>
    ''' month and year are separate Integers rather than a Date; the type enforces no range.
    ''' </summary>
    Function CalculateFullyBreastfedInfantsDuringMonthEndClose(ByVal stateAgencyID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer
    Function CalculateSixthMonthPostPartumBreastfeedingWomanDuringMonthEndClose(ByVal stateAgencyID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer
    Function GetParticipationCountByStateAgency(ByVal stateAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
    ''' <summary>
    ''' Keys are Date values. DateTime equality compares the time of day too, so a lookup key must
    ''' match the stored key's exact time component, not only the day.
    ''' </summary>
    Function GetMonthlyParticipationCountByStateAgency(ByVal stateAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Generic.Dictionary(Of Date, Integer)
    Function GetParticipationCountByStateAgencyAndMonth(ByVal stateAgencyID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer
    ''' <summary>
    ''' Takes a list of food classification IDs and returns one Integer across all of them.
    ''' </summary>
    Function GetParticipationCountByStateMonthFoodClassifications(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer, ByVal foodClassificationIDs As System.Collections.Generic.List(Of Integer)) As Integer
    ''' <summary>
    ''' Takes a single foodClassificationID and returns a Decimal, unlike the count above, which
    ''' takes a list.
    ''' </summary>
    Function GetAverageFoodCostByStateMonthFoodClassification(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer, ByVal foodClassificationID As Integer) As Decimal
    Function GetParticipationCountByLocalAgencyAndMonth(ByVal localAgencyID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer
    Function CalculateParticipationCountByClinicAndMonth(ByVal clinicID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer
    Function GetParticipationCountByClinicAndMonth(ByVal clinicID As Integer, ByVal month As Integer, ByVal year As Integer) As Integer
    ''' <summary>
    ''' Integer-keyed result; use TryGetValue when a key may be absent.
    ''' </summary>
    Function GetLocalAgenciesAverageParticipationCount(ByVal FromDate As Date, ByVal ToDate As Date) As Generic.Dictionary(Of Integer, Integer)
    Function GetLocalAgencyAverageParticipationCount(ByVal LocalAgencyID As Integer, ByVal FromDate As Date, ByVal ToDate As Date) As Integer
    Function GetLocalAgencyAverageParticipationCountClosedMonths(ByVal LocalAgencyID As Integer, ByVal FromDate As Date, ByVal ToDate As Date) As Integer
    ''' <summary>
    ''' Takes a Model.WicCategory object, not an ID, besides the local agency and dates.
    ''' </summary>
    Function GetLocalAgencyAverageParticipationCountClosedMonthsByCategory(ByVal localAgencyID As Integer, ByVal wicCategory As Model.WicCategory, ByVal fromDate As Date, ByVal toDate As Date) As Integer
    Function GetLocalAgencyMaxParticipation(ByVal localAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
    Function GetLocalAgencyMaxParticipationClosedMonths(ByVal localAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
    Function GetStateAgencyMaxParticipationCountByLocalAgencyClosedMonths(ByVal localAgencyID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
    Function GetClinicAverageParticipationCount(ByVal clinicID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
    Function GetClinicAverageParticipationCountClosedMonths(ByVal clinicID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
    Function GetClinicMaxParticipationCount(ByVal clinicID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
    Function GetClinicMaxParticipationCountClosedMonths(ByVal clinicID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
    ''' <summary>
    ''' Combines an Integer FormulaSupplierID with a String ContractId.
    ''' </summary>
    Function GetCurrentRebateContractFByFormulaSupplierID(ByVal FormulaSupplierID As Integer, ByVal ContractId As String) As Crossroads.Model.RebateContract
    ''' <summary>
    ''' Same first two arguments as the member above, plus an AsOfDate.
    ''' </summary>
    Function GetRebateContractThatWasEffective(ByVal FormulaSupplierID As Integer, ByVal ContractId As String, ByVal AsOfDate As Date) As Crossroads.Model.RebateContract
    ''' <summary>
    ''' Takes a name String and returns only a Boolean.
    ''' </summary>
    Function CheckNTERuleName(ByVal NTERuleName As String) As Boolean
    Function GetFoodInstrumentsbyFamilyID(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
    Function DeleteParticipations(ByVal ParticipationIDs As System.Collections.Generic.IList(Of Integer)) As Boolean
    ''' <summary>
    ''' IsMotherOfMultiples is a required Boolean alongside the two IDs.
    ''' </summary>
    Function GetFoodClassifications(ByVal WicCategoryID As Integer, ByVal FormulaGivenAmountID As Integer, ByVal IsMotherOfMultiples As Boolean) As System.Collections.Generic.IList(Of Crossroads.Model.FoodClassification)
    Function GetFamilyFormulaAmountSummaries(ByVal FamilyID As Integer, ByVal EffectiveDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FamilyFormulaAmountSummary)
    Function GetFoodInstrumentsByPaidDate(ByVal PreviousInvoiceDate As Date, ByVal InvoiceDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
    ''' <summary>
    ''' The range is given as four separate Integers, two months and two years, rather than two
    ''' Dates.
    ''' </summary>
    Function GetParticipationMonthsInRange(ByVal fromMonth As Integer, ByVal fromYear As Integer, ByVal toMonth As Integer, ByVal toYear As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ParticipationMonth)
    Function GetMonthlyTotalsbyYear(ByVal year As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose)
    ''' <summary>
    ''' Date-keyed result; keys compare with their time component.
    ''' </summary>
    Function GetAllMonthlyTotalsByMonth(ByVal stateAgencyID As Integer) As System.Collections.Generic.Dictionary(Of Date, Crossroads.Model.MonthEndClose)
    Function GetParticipationMonthByID(ByVal ParticipationMonthID As Integer) As Crossroads.Model.ParticipationMonth
    Function GetRecentOneYearMonthlyTotals() As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose)
    Function GetTotalFIRedemptionPaidAmount(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Decimal
    ''' <summary>
    ''' Date-keyed result of Decimal amounts; keys compare with their time component.
    ''' </summary>
    Function GetMonthlyFIRedemptionPaidAmount(ByVal stateAgencyID As Integer) As Generic.Dictionary(Of Date, Decimal)
    ''' <summary>
    ''' IncludeSent is required; there is no default.
    ''' </summary>
    Function GetAutoBenefitsBatchIssuances(ByVal IncludeSent As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.AutoBenefitsBatchIssuance)
    Function GetRebateAmountByParticipationMonth(ByVal StateAgencyID As Integer, ByVal ParticipationMonthID As Integer) As Decimal
    Function GetRecentOneYearWICCategoryMonthlyTotals(ByVal stateAgencyID As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.MonthlyTotalWICCategory)
    Function GetTotalFoodInstrumentsIssuedNotExpired(ByVal participationMonthID As Integer, ByVal stateAgencyID As Integer) As Integer
    Function GetTotalFoodInstrumentsRedeemed(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Integer
    Function GetTotalFoodInstrumentsVoided(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Integer
    Function GetTotalFoodInstrumentsExpired(ByVal ParticipationMonthID As Integer, ByVal StateAgencyID As Integer) As Integer
    Function GetMonthlyTotalsforthePastThreeYears() As System.Collections.Generic.List(Of Crossroads.Model.MonthEndClose)
    Function SaveOrUpdateMonthlyTotals(ByVal MonthlyTotal As Crossroads.Model.MonthEndClose) As Integer
    Function InsertFMParticipations(ByVal FMParticipations As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketParticipation)) As System.Collections.Generic.List(Of Integer)
    ''' <summary>
    ''' Takes a list and returns a single FarmersMarketIssuanceReturnObject.
    ''' </summary>
    Function InsertFMFoodInstrumentAndParticipations(ByVal Participations As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketFIAndParticipation)) As Crossroads.Model.FarmersMarketIssuanceReturnObject
    Function GetFoodsubcategoryInMedicalDocumentationDetail(ByVal FSID As Integer, ByVal MedicalDocumentationID As Integer) As Integer
    Function GetAllFoodInstrumentParticipantsForCurrentMonth(ByVal IDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Individual)
    Function AddOrUpdateFoodSubcategoryProduct(ByVal foodSubcategoryProduct As Crossroads.Model.FoodSubcategoryProduct) As Integer
    Function GetFoodInstrumentDetailsForMultipleFoodInstruments(ByVal FIIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentDetail)
    Function GetParticipantsByClinicIDList(ByVal Month As Integer, ByVal Year As Integer, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Individual)
    Function GetFormulaIssuancesByClinicIDList(ByVal Month As Integer, ByVal Year As Integer, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Participation)
    ''' <summary>
    ''' Returns a Boolean and writes two ByRef ID lists, which may be replaced with new instances;
    ''' re-read both variables after the call.
    ''' </summary>
    Function InsertDelayedSignatureParticipations(ByVal Participations As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureParticipation), ByRef FoodInstrumentParticipationIDList As System.Collections.Generic.List(Of Integer), ByRef ParticipationIDList As System.Collections.Generic.List(Of Integer)) As Boolean
    ''' <summary>
    ''' FICreationStatusID is a raw Integer here.
    ''' </summary>
    Function GetDelayedSignatureFoodInstrumentParticipationsByFICreationStatusID(ByVal FamilyID As Integer, ByVal FICreationStatusID As Integer, ByVal clinicId As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation)
    Function GetAvailableMonthsforCurrentYear() As System.Collections.Generic.List(Of Crossroads.Model.ParticipationMonth)
    Function GetParticipationMonthByMonth(ByVal month As Integer, ByVal year As Integer) As Crossroads.Model.ParticipationMonth
    Function DeleteDelayedSignatureParticipations(ByVal delayedSignatureParticipationIds As System.Collections.Generic.List(Of Integer)) As Boolean
    Function SaveorUpdateDelayedSignatureParticipationToFoodInstruments(ByVal delayedSignatureParticipationToFoodInstruments As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation)) As Boolean
    Function SaveAutoBenefitsBatchIssuances(ByVal issuances As System.Collections.Generic.List(Of Crossroads.Model.AutoBenefitsBatchIssuance)) As Boolean
    ''' <summary>
    ''' Takes both FamilyID and IndividualID.
    ''' </summary>
    Function GetCurrentMonthFoodInstrumentsByFamilyId(ByVal FamilyID As Integer, ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
    ''' <summary>
    ''' Nullable(Of Date) is the long form of Date?; Nothing is a valid result type here.
    ''' </summary>
    Function GetCurrentMonthFoodInstrumentLastUseDateByFamilyID(ByVal FamilyID As Integer) As System.Nullable(Of Date)
    Function GetMedicalFoodsByFoodClassifications(ByVal foodClassificationIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Food)
    Function SaveorUpdateFoodInstrumentParticipations(ByVal foodInstrumentParticipations As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrumentParticipation)) As Boolean
    Function GetParticipationsbyFoodInstrumentId(ByVal foodInstrumentId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Participation)
    Function DeleteDelayedSignatureParticipationstoFoodInstruments(ByVal DelayedSignatureParticipationstoFoodInstrumentIds As System.Collections.Generic.List(Of Integer)) As Boolean
    ''' <summary>
    ''' Sub taking a single MedicaidVerification and returning nothing.
    ''' </summary>
    Sub AddMedicaidVerification(ByVal verification As Crossroads.Model.MedicaidVerification)
    Function GetNextFoodIssuanceDate(ByVal IndividualID As Integer) As System.Nullable(Of Date)
    ''' <summary>
    ''' Sub combining instruments, existing participation IDs and an isDisconnected flag.
    ''' </summary>
    Sub SaveDelayedSignatureIssuanceForReplacement(ByVal FoodInstruments As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument), ByVal ExistingParticipationIDs As System.Collections.Generic.List(Of Integer), ByVal isDisconnected As Boolean)
    Sub SaveReplacementIssuanceParticipation(ByVal FoodInstrumentIDs As System.Collections.Generic.List(Of Integer))
    Function GetTodayMedicaidVerification(ByVal IndividualID As Integer) As Crossroads.Model.MedicaidVerification
    Function GetDelayedSignatureFoodInstrumenttoParticipationsbyFoodInstrumentId(ByVal foodinstrumentId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DelayedSignatureFoodInstrumentParticipation)
    Function GetCurrentParticipationMonth() As Crossroads.Model.ParticipationMonth
    Function GetWICCategoryMonthlyTotalsInRange(ByVal stateAgencyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory)
    Function GetFoodBenefitData(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodBenefitData)
    Function GetAllFoodClassifications() As System.Collections.Generic.List(Of Crossroads.Model.FoodClassification)
    ''' <summary>
    ''' Takes a list of individual IDs and returns aggregation objects.
    ''' </summary>
    Function GetFoodPrescriptionAggregatedByIndividual(ByVal Individuals As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FoodPrescriptionAggregation)
    Function GetRebateContractbyId(ByVal Id As Integer) As Crossroads.Model.RebateContract
    Function GetRecentMonthWICCategoryTotals(ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory)
    Function GetMonthWicCategoryTotals(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonthlyTotalWICCategory)
    ''' <summary>
    ''' Sub; it returns nothing.
    ''' </summary>
    Sub CreateMonthlyTotalWicCategoryRecords(ByVal stateAgencyID As Integer, ByVal participationMonthID As Integer)
    ''' <summary>
    ''' These four members share the same shape: one Integer ID and two Dates in, a Date-keyed
    ''' Dictionary(Of Date, Integer) out.
    ''' </summary>
    Function GetMonthlyParticipationCountByLocalAgency(LocalAgencyID As Integer, StartDate As Date, EndDate As Date) As Dictionary(Of Date, Integer)
    Function GetMonthlyParticipationCountByClinic(ClinicID As Integer, StartDate As Date, EndDate As Date) As Dictionary(Of Date, Integer)
    Function GetMonthlyParticipationCountByCounty(CountyID As Integer, StartDate As Date, EndDate As Date) As Dictionary(Of Date, Integer)
    Function GetMonthlyParticipationCountByZipCode(ZipCodeID As Integer, StartDate As Date, EndDate As Date) As Dictionary(Of Date, Integer)
    ''' <summary>
    ''' Sub taking two Decimal quantities, MaxQty and MedcalDocQty, besides the two IDs.
    ''' </summary>
    Sub UpdateFoodListByFoodCategory(FoodClassificationID As Integer, FoodCategoryID As Integer, MaxQty As Decimal, MedcalDocQty As Decimal)
    Function GetAllFoodSubcategories() As List(Of FoodSubcategory)
    Function GetFoodByFoodSubcategory(FoodSubcategoryID As Integer) As List(Of Food)
    Function GetAllUPCAuthorizations() As System.Collections.Generic.List(Of UpcAuthorization)
    ''' <summary>
    ''' Nested tuple: the EBTRedemptionTransaction is Item1 and the three strings are Item2.Item1
    ''' through Item2.Item3.
    ''' </summary>
    Function GetEBTRedemptionTransactionDetails(EBTRedemptionTransactionID As Integer) As Tuple(Of EBTRedemptionTransaction, Tuple(Of String, String, String))
    ''' <summary>
    ''' Both dates are Date? here, while GetEBTTransactionDetailsByPaidDate further down makes only
    ''' the start date nullable.
    ''' </summary>
    Function GetAllEBTTransactionDetailsForClinicView(startdate As Date?, enddate As Date?, ClinicID As Integer) As List(Of JournalTransactionHistory)
    ''' <summary>
    ''' The detail and count members for the vendor view take the same
    ''' EBTTransactionByVendorSearchCriteria type, so one criteria object serves both.
    ''' </summary>
    Function GetAllEBTTransactionDetailsForVendorView(criteria As EBTTransactionByVendorSearchCriteria) As List(Of JournalTransactionHistory)
    Function GetAllEBTTransactionCountForVendorView(criteria As EBTTransactionByVendorSearchCriteria) As Integer
    ''' <summary>
    ''' Returns Tuple(Of Boolean, String), read as Item1 and Item2; several EBT save members below
    ''' return the same shape.
    ''' </summary>
    Function ProcessEBTCardChangeStatus(CardStatus As List(Of EBTCardStatusChangeRequest)) As Tuple(Of Boolean, String)
    ''' <summary>
    ''' _FoodCategoryID and _SubcategoryCode are used as named; the code is a String and the ID an
    ''' Integer.
    ''' </summary>
    Function GetFoodSubcategoryID(_FoodCategoryID As Integer, _SubcategoryCode As String) As Integer
    Function SaveEBTRedemptionTransaction(EbtRedemptionTransactionList As List(Of EBTRedemptionTransaction)) As Tuple(Of Boolean, String)
    Function SaveFMRedemptionTransaction(FmRedemptionTransactionList As List(Of FarmersMarketEBTRedemptionTransaction)) As Tuple(Of Boolean, String)
    Function GetAllDelayedSignatureFoodInstruments(clinicId As Integer) As List(Of FoodInstrument)
    Function GetDealyedSignatureFoodInstrumentsbyFamilyId(familyId As Integer, clinicId As Integer) As List(Of FoodInstrument)
    ''' <summary>
    ''' The delayed-signature farmers-market members take clinic, family or individual IDs but
    ''' return the same element type.
    ''' </summary>
    Function GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByClinicID(ClinicID As Integer) As List(Of DelayedSignatureFMFoodInstrumentFMParticipation)
    Function GetAllDelayedSignatureFarmersMarketFoodInstruments(clinicId As Integer) As List(Of FarmersMarketFoodInstrument)
    Function GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFamilyID(FamilyID As Integer) As List(Of DelayedSignatureFMFoodInstrumentFMParticipation)
    Function GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByIndividualID(IndividualID As Integer) As List(Of DelayedSignatureFMFoodInstrumentFMParticipation)
    Function GetDelayedSignatureFarmersMarketFoodInstrumentParticipationsByFICreationStatusID(FamilyID As Integer, FICreationStatusID As Integer) As List(Of DelayedSignatureFMFoodInstrumentFMParticipation)
    Function SaveOrUpdateDelayedSignatureFMParticipationToFMFIs(DsFMPtoFMFIList As List(Of DelayedSignatureFMFoodInstrumentFMParticipation)) As Boolean
    Function InsertDelayedSignatureFMParticipations(FMParticipations As List(Of DelayedSignatureFarmersMarketParticipation), ByRef FMFIParticipationIDList As List(Of Integer), ByRef FMParticipationIDList As List(Of Integer)) As Boolean
    ''' <summary>
    ''' Keyed by Tuple(Of Integer, Integer). Tuple overrides Equals and GetHashCode to compare
    ''' items, so Tuple.Create(a, b) with equal values finds an existing entry.
    ''' </summary>
    Function GetFoodInstrumentCountByTypeAndStatus(stateAgencyID As Integer, participationMonthID As Integer) As Dictionary(Of System.Tuple(Of Integer, Integer), Integer)
    Function GetFoodInstrumentIssuanceByDateRangeAndClinicIDList(StartDate As Date, EndDate As Date, ClinicIDs As List(Of Integer)) As List(Of FoodInstrument)
    ''' <summary>
    ''' Each element pairs a Certification (Item1) with a list whose entries pair a FoodInstrument
    ''' (Item1) with a Signature (Item2).
    ''' </summary>
    Function GetAllIndividualsFoodInstrumentIssuancesByCertificationDateRangeAndClinicIDList(StartDate As Date, EndDate As Date, ClinicIDs As List(Of Integer)) As List(Of Tuple(Of Certification, List(Of Tuple(Of FoodInstrument, Signature))))
    Function GetFoodCategoryID(FoodCategoryCode As String) As Integer
    ''' <summary>
    ''' Same Tuple(Of Boolean, String) result as SaveEBTRedemptionTransaction.
    ''' </summary>
    Function SaveEBTDailyBenefitTransaction(EbtDailyBenefitTransactionList As List(Of EBTBenefitActivity)) As Tuple(Of Boolean, String)
    Function WICVendorOperationalActivationTransaction(WICVendorOperationalActivationList As List(Of VendorEBTOperationalActivation)) As Tuple(Of Boolean, String)
    Function SaveEBTACHPaymentRequest(EBTACHPaymentRequest As EBTACHPaymentRequest) As Integer
    Function GetAllEBTACHPaymentsRequest() As List(Of EBTACHPaymentRequest)
    ''' <summary>
    ''' VoidEBTFoodInstruments and VoidFMEBTFoodInstruments share identical parameter lists and
    ''' return type, so a caller selects between them only by name.
    ''' </summary>
    Function VoidEBTFoodInstruments(DisconnectedServerID As Integer, selectedClinicId As Integer, foodInstrumentIds As List(Of Integer), voidReasonId As Integer, voidDate As Date, voidinWIC As Boolean) As FoodIssuanceReturnObject
    Function VoidFMEBTFoodInstruments(DisconnectedServerID As Integer, selectedClinicId As Integer, foodInstrumentIds As List(Of Integer), voidReasonId As Integer, voidDate As Date, voidinWIC As Boolean) As FoodIssuanceReturnObject
    Function GetFoodPrescriptionsByIndividualIDs(IndividualIDs As List(Of Integer), FDTU As Date) As List(Of FoodPrescription)
    Function GetFoodPrescriptionsUsedForTheBenefitsIssued(IndividualIDs As List(Of Integer), FDTU As Date) As List(Of FoodPrescription)
    Function GetCurrentParticipationMonthFoodPrescriptions(IndividualIDList As List(Of Integer)) As List(Of FoodPrescription)
    ''' <summary>
    ''' WicID and cardNumber are Strings, and MaxreqCount is an Integer limit argument.
    ''' </summary>
    Function GetCardsAndCardHolders(WicID As String, cardNumber As String, MaxreqCount As Integer) As List(Of CardholderSearchResult)
    ''' <summary>
    ''' startdate is Date? but enddate is a required Date.
    ''' </summary>
    Function GetEBTTransactionDetailsByPaidDate(startdate As Date?, enddate As Date) As List(Of EBTRedemptionTransactionDetail)
    ''' <summary>
    ''' GetFICount and GetFISearchResultPage take the same FISearchFilter type; the page member adds
    ''' startRecord, recordCount and a list of SortDescription.
    ''' </summary>
    Function GetFICount(filter As FISearchFilter) As Integer
    Function GetFISearchResultPage(startRecord As Integer, recordCount As Integer, sortFields As List(Of SortDescription), filter As FISearchFilter) As List(Of FoodInstrumentSearchHelperClass)
    ''' <summary>
    ''' Returns a Dictionary(Of Integer, String); indexing an absent key throws
    ''' KeyNotFoundException.
    ''' </summary>
    Function GetFIDetailsPreviews(pageSize As Integer, recordCount As Integer, sortFields As List(Of SortDescription), filter As FISearchFilter) As Dictionary(Of Integer, String)
    ''' <summary>
    ''' The count and page members share YearEndCloseFilter; the page form adds startRecord and
    ''' recordCount.
    ''' </summary>
    Function GetYearEndCloseRecordCount(filter As YearEndCloseFilter) As Integer
    Function GetYearEndClosePage(startRecord As Integer, recordCount As Integer, filter As YearEndCloseFilter) As List(Of ParticipationMonth)
    ''' <summary>
    ''' Sub whose three result lists come back through ByRef parameters, so pass List variables and
    ''' read them after the call.
    ''' </summary>
    Sub GetEBTBenefitDetails(ByRef BenefitsIssued As List(Of CatHelper), ByRef BenefitsVoided As List(Of CatHelper), ByRef BenefitsRedeemed As List(Of CatHelper), ParticipationMonth As ParticipationMonth, StateAgencyID As Integer)
    Sub GetFoodBenefitDetails(ByRef BenefitsIssued As List(Of CatHelper), ByRef BenefitsVoided As List(Of CatHelper), ByRef BenefitsRedeemed As List(Of CatHelper), ParticipationMonth As ParticipationMonth, StateAgencyID As Integer)
    ''' <summary>
    ''' Same ByRef output pattern with two lists instead of three.
    ''' </summary>
    Sub GetEBTBenefitActivityDetails(ByRef FoodBenefitsIssued As List(Of CatHelper), ByRef FoodBenefitsVoided As List(Of CatHelper), ParticipationMonth As ParticipationMonth, StateAgencyID As Integer)
    Function GetWasFoodInstrumentIssuedAsEBT(FoodInstrumentID As Integer) As Boolean
    ''' <summary>
    ''' Takes start and end participation month IDs, not Dates, unlike
    ''' GetWICCategoryMonthlyTotalsInRange above.
    ''' </summary>
    Function GetWICCategoryMonthlyTotalsInRangeByParticipationMonth(StateAgencyID As Integer, StartParticipationMonthID As Integer, EndParticipationMonthID As Integer) As List(Of MonthlyTotalWICCategory)
    Function GetParticipationMonthsInRangeByID(StartParticipationMonthID As Integer, EndParticipationMonthID As Integer) As List(Of ParticipationMonth)
    ''' <summary>
    ''' Integer-keyed Decimal result; use TryGetValue for a key that may be absent.
    ''' </summary>
    Function GetAverageFoodPricesByCategory(effectiveDate As Date) As Dictionary(Of Integer, Decimal)
    Function GetFoodLastUseDateForFamily(FamilyID As Integer) As Date
    Function CheckifFoodInstrumentcontainsFailureVoidTransaction(foodInstrumentId As Integer) As Boolean
    Function GetMaximumFoodQuantityByCategory(FoodCategoryID As Integer, FoodClassificationID As Integer) As Decimal
    Function GetParticipationsByFoodInstrumentIDList(FoodInstrumentIDList As List(Of Integer)) As List(Of Participation)
    Function GetParticipationsByIndividualID(IndividualID As Integer) As List(Of Participation)
    Function GetParticipationIdbyDelayedSignatureParticipationId(delayedSignatureparticipationId As Integer) As Integer
    ''' <summary>
    ''' Takes both FamilyID and IndividualID.
    ''' </summary>
    Function GetAllEBTActivityHistoryforFamily(FamilyID As Integer, IndividualID As Integer) As List(Of EBTActivityHistory)
    Function FoodCommunicationMailMerge(CommunicationQueue As CommunicationQueue, CommunicationTemplate As CommunicationTemplate) As String
    Function DeleteFarmersMarketRedemptionPeriod(id As Integer) As Boolean
    ''' <summary>
    ''' Deletes by a list of objects and returns a Boolean.
    ''' </summary>
    Function DeleteFMFoodinstruments(FIs As List(Of FarmersMarketFoodInstrument)) As Boolean
    Function DeleteDSFMParticipationstoFMFIs(DsFMPartToFMFIs As List(Of DelayedSignatureFMFoodInstrumentFMParticipation)) As Boolean
    ''' <summary>
    ''' The parameter is named Model and is of type FormulaInventoryFoodInstrument.
    ''' </summary>
    Function AddOrUpdateFormulaInventoryFoodInstrument(Model As FormulaInventoryFoodInstrument) As Integer
    ''' <summary>
    ''' Takes a list of IDs and returns a List(Of Integer).
    ''' </summary>
    Function FindFoodInstrumentsIssuedFromInventory(FoodInstrumentIDList As List(Of Integer)) As List(Of Integer)
    Function GetDelayedSignatureFoodInstrumentParticipationsByFIIDList(FoodInstrumentIDList As List(Of Integer)) As List(Of DelayedSignatureFoodInstrumentParticipation)
    Function AddorUpdateFoodInstrumentForcePay(foodInstrumentForcePay As FoodInstrumentForcePay) As Integer
    Function GetDelayedSignatureFoodInstrumentParticipationsByFamilyID(FamilyID As Integer) As List(Of DelayedSignatureFoodInstrumentParticipation)
    Function GetForcePayInstrumentTypeId() As Integer
    Function GetManualTemplateFoodInstrumentTypeId() As Integer
    Function GetFoodInstrumentIDListWithFailedEBTVoidTransactions(FoodInstrumentIDList As List(Of Integer)) As List(Of Integer)
    Function GetDelayedSignatureFoodInstrumentParticipationsByIndividualID(IndividualID As Integer) As List(Of DelayedSignatureFoodInstrumentParticipation)
    Function GetParticipatedIndividualByFoodInstrumentID(FoodInstrumentID As Integer) As Crossroads.Model.Individual
    Function GetFoodInstrumentParticipationsByFoodInstrumentID(FoodInstrumentID As Integer) As List(Of FoodInstrumentParticipation)
    ''' <summary>
    ''' Returns two separate byte arrays as Item1 and Item2. The Tuple cannot be reassigned, but the
    ''' arrays it holds are still mutable.
    ''' </summary>
    Function GetCheckImage(FoodInstrument As FoodInstrument) As Tuple(Of Byte(), Byte())
    ''' <summary>
    ''' Takes a peer group ID and returns subcategory objects.
    ''' </summary>
    Function GetFoodSubCatsAvailableOnPriceSurvey(peergroupID As Integer) As List(Of FoodSubcategory)
    ''' <summary>
    ''' PeerGroupID comes before FoodSubCatID in this Boolean check.
    ''' </summary>
    Function IsFoodSubCatRequiredOnPriceSurvey(ByVal PeerGroupID As Integer, ByVal FoodSubCatID As Integer) As Boolean
    Function GetRebateContractScannedDocuments(ByVal RebateContractID As Integer) As System.Collections.Generic.List(Of Model.RebateContractScannedDocument)
    Function DidIndividualParticipate(ByVal IndividualID As Integer, ByVal ParticipationMonthID As Integer) As Boolean
    Function GetIssuedFoodInstrumentParticipationsByFamilyID(ByVal FamilyID As Integer) As List(Of FoodInstrumentParticipation)
    Function GetMedicalDocumentationScannedDocuments(ByVal MedicalDocumentationID As Integer) As System.Collections.Generic.List(Of Model.MedicalDocumentationScannedDocument)
    Function GetIssuedOrPreviouslyIssuedFoodInstrumentCount(ByVal FamilyID As Integer) As Integer
    ''' <summary>
    ''' Takes a list of individual IDs and answers with a single Boolean.
    ''' </summary>
    Function HasBenefitsIssuedForSelectedIndividualsForFutureMonths(ByVal SelectedIndividuals As List(Of Integer)) As Boolean
    Function GetFamilyIssuanceDays(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Model.FamilyIssuanceDay)
    ''' <summary>
    ''' Sub taking a FICreationStatusEnum and three lists; the farmers-market counterpart below
    ''' takes the status as a raw Integer instead.
    ''' </summary>
    Sub ProcessNormalFoodInstrumentsDelayedSignatures(ByVal FamilyID As Integer, ByVal CreationStatus As Model.Lookup.FICreationStatusEnum, ByVal ProvidedDSParticipations As System.Collections.Generic.List(Of Model.DelayedSignatureParticipation), ByVal ProvidedParticipation As System.Collections.Generic.List(Of Model.Participation), ByVal DsPartToFIs As System.Collections.Generic.List(Of Model.DelayedSignatureFoodInstrumentParticipation))
    Function GetMostRecentFIbyFamilyID(ByVal FamilyID As Integer, ByVal FirstDate As Date, ByVal LastDate As Date) As Model.FoodInstrument
    Sub ProcessFarmersMarketFoodInstrumentsDelayedSignatures(ByVal FamilyID As Integer, ByVal FICreationStatusID As Integer, ByVal ProvidedDSFMParticipations As System.Collections.Generic.List(Of Model.DelayedSignatureFarmersMarketParticipation), ByVal ProvidedFMParticipations As System.Collections.Generic.List(Of Model.FarmersMarketParticipation), ByVal DsFMPartToFMFIs As System.Collections.Generic.List(Of Model.DelayedSignatureFMFoodInstrumentFMParticipation))
    ''' <summary>
    ''' Takes two separate lists; each result element is Tuple(Of Date, FoodPrescription, List(Of
    ''' FoodPrescriptionDetail)), read as Item1 to Item3.
    ''' </summary>
    Function GetIndividualFoodPrescriptionsByFDTU(ByVal IndividualIDList As List(Of Integer), ByVal FDTUList As List(Of Date)) As List(Of Tuple(Of Date, FoodPrescription, List(Of FoodPrescriptionDetail)))
    ''' <summary>
    ''' Takes a computer name String and returns an Integer.
    ''' </summary>
    Function GetDisconnectedServer(ByVal ComputerName As String) As Integer
    ''' <summary>
    ''' Takes a MACAddress String with a list of clinic IDs.
    ''' </summary>
    Function UpdateDisconnectedServerOnClinicsCheckOut(ByVal MACAddress As String, ByVal ClinicsIDs As List(Of Integer)) As Boolean
    Function GetFoodSubcategoryToProductbyProductId(ByVal productId As Integer) As FoodSubcategoryProduct
    Function GetIndividualIDListWithDelayedSignatures(ByVal IndividualIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer)
    Function AddOrUpdateFoodDistributionRuleMaximumQuantityPerFI(ByVal DistributionRule As Model.FoodDistributionRuleMaximumQuantityPerFI) As Integer
    Function MatchPendingManualFoodInstrumentsToParticipants(ByVal Parameter As Model.FoodIssuanceParameter) As Model.FoodIssuanceReturnObject
    ''' <summary>
    ''' Takes two lists of FoodInstrumentDetail alongside the instrument ID and returns a
    ''' FoodIssuanceReturnObject.
    ''' </summary>
    Function ReplaceFoodInstrumentDetails(ByVal FoodInstrumentID As Integer, ByVal FoodInstrumentDetails As System.Collections.Generic.List(Of Model.FoodInstrumentDetail), ByVal UpdatedFoodInstrumentDetails As System.Collections.Generic.List(Of Model.FoodInstrumentDetail)) As Model.FoodIssuanceReturnObject
    Function GetDelayedSignatureFoodInstrumentIDListIssuedFromInventory(ByVal ClinicID As Integer) As List(Of Integer)
    Function GetDelayedSignatureFoodInstrumentParticipationsByClinicID(ByVal ClinicID As Integer) As List(Of DelayedSignatureFoodInstrumentParticipation)
    ''' <summary>
    ''' Pair with UpdateFoodInstrumentConsignment below, which drops the ServerID; both return a
    ''' Decimal.
    ''' </summary>
    Function UpdateFoodInstrumentConsignmentByServerID(ByVal ServerID As Integer, ByVal CheckCount As Integer) As Decimal
    ''' <summary>
    ''' Takes two objects, a ReturnedFormula and a MidMonthIssuedFormula, and returns an Integer.
    ''' </summary>
    Function AddReturnedFormula(ByVal ReturnedFormulaObj As ReturnedFormula, ByVal MidMonthIssuedFormulaObj As MidMonthIssuedFormula) As Integer
    Function GetNumberOfPreviousMidMonthIssuanceOperations(ByVal FamilyID As Integer) As Integer
    Function GetNumberOfPreviousMidMonthIssuanceOperationsForFosterKid(ByVal IndividualID As Integer) As Integer
    Function GetAlternatingQuantitiesByFoodClassificationID(ByVal FoodClassificationID As Integer) As List(Of FoodAlternatingQuantity)
    Function GetReturnedFormula(ByVal ReturnedFormulaID As Integer) As ReturnedFormula
    ''' <summary>
    ''' Takes the classification ID and a list of FoodAlternatingQuantity, returning a Boolean.
    ''' </summary>
    Function SaveAlternatingQuantityDefinition(ByVal FoodClassificationID As Integer, ByVal AltQtys As List(Of FoodAlternatingQuantity)) As Boolean
    Function GetReturnedFoodSubCategoryDescription(ByVal InventoryTransactionID As Integer) As String
    Function GetFoodInstrumentIDListAssociatedToInventoryWithSignaturePending(ClinicID As Integer) As List(Of Integer)
    Function GetFoodInstrumentIDListAssociatedToCAPWarehouseWithSignaturePending(ClinicID As Integer) As List(Of Integer)
    ''' <summary>
    ''' The three Find members take and return List(Of Integer).
    ''' </summary>
    Function FindFoodInstrumentIDListAssociatedToInventory(FoodInstrumentIDList As List(Of Integer)) As List(Of Integer)
    Function FindFoodInstrumentIDListAssociatedToCAPWarehouse(FoodInstrumentIDList As List(Of Integer)) As List(Of Integer)
    Function FindFoodInstrumentIDListAssociatedToInventoryOrCAPWarehouse(FoodInstrumentIDList As List(Of Integer)) As List(Of Integer)
    Function UpdateFoodInstrumentConsignment(CheckCount As Integer) As Decimal
    Function ReprocessEbtFailures() As Boolean
    ''' <summary>
    ''' Takes an EBTActivityMessageTypeEnum value and returns a String.
    ''' </summary>
    Function ReprocessEBTFailuresByFailureLogID(ByVal FailureLogID As Integer, ByVal EBTActivityMessageType As EBTActivityMessageTypeEnum) As String
    Function SaveScannedFileInformation(ByVal ScannedDocument As ACHPaymentRequestToScannedDocument) As Integer
    Function AddOrUpdateEBTBenefitActivityFile(ByVal ebtBenefitActivityfile As EBTBenefitActivityFile) As EBTBenefitActivityFile
    Function GetEBTCurrentMonthBenefitBalance(ByVal FamilyID As Integer, ByVal FamilyWICID As String) As List(Of FoodIssuanceAggregation)
    ''' <summary>
    ''' Takes three first/last-use Date pairs, two benefit lists and the selected participations.
    ''' Every Date is required, so none can be passed as Nothing-as-null.
    ''' </summary>
    Function TransferBenefits(ByVal DisconnectedServerID As Integer, ByVal CurrentFamilyID As Integer, ByVal ReceivingFamilyID As Integer, ByVal SelectedClinicID As Integer, ByVal CurrentFamilyFirstUseDate As Date, ByVal CurrentFamilyLastUseDate As Date, ByVal NewFirstUseDate As Date, ByVal NewLastUseDate As Date, ByVal GapFirstUseDate As Date, ByVal GapLastUseDate As Date, ByVal BenefitsTransferring As List(Of FoodIssuanceAggregation), ByVal GAPBenefits As List(Of FoodIssuanceAggregation), ByVal SelectedIndividualParticipations As List(Of Participation)) As List(Of EBTRequestResponsePair(Of EBTAdjustBenefitsRequest))
    ''' <summary>
    ''' Returns an Integer and writes EBTVoidDetailIDList ByRef, which may replace the caller's
    ''' list.
    ''' </summary>
    Function AddOrUpdateEBTVoid(ByVal Model As EBTVoid, ByRef EBTVoidDetailIDList As List(Of Integer)) As Integer
    Function GetEBTCurrentMonthAggregatedBenefitBalanceFoodInstrument(FamilyID As Integer, FamilyWICID As String) As FoodInstrument
    ''' <summary>
    ''' Returns a Decimal.
    ''' </summary>
    Function CorrectErrorInUniqueIssuanceID(ByVal ServerID As Integer, ByVal FoodInstrumentID As Integer) As Decimal
    Function DeterminePreviousEBTIssuanceFailures(FoodInstrumentIDList As List(Of Integer)) As List(Of Integer)
    ''' <summary>
    ''' Each element is a three-item tuple whose last item is Decimal?, so check HasValue before
    ''' reading it.
    ''' </summary>
    Function SearchEBTRedemptionFoodItems(SearchCriteria As EBTRedemptionOverrideSearchCriteria) As List(Of Tuple(Of EBTRedemptionTransactionDetail, EBTRedemptionTransaction, Decimal?))
    Function GetEBTRedemptionTransactionByID(EBTRedemptionTransactionID As Integer) As EBTRedemptionTransaction
    Function CalculateTotalFoodCostInIndividualsMostRecentCertification(FamilyID As Integer, IndividualIDs As List(Of Integer)) As Decimal
    Function CalculateTotalEbtRedemption(stateAgencyID As Integer, participationMonthID As Integer) As Decimal
    Function CalculateEbtTransactionCount(stateAgencyID As Integer, participationMonthID As Integer) As Integer
    Function CalculateEbtFoodRedeemedCount(stateAgencyID As Integer, participationMonthID As Integer) As Integer
    Function CalculateEbtAllFoodIssuedCount(stateAgencyID As Integer, participationMonthID As Integer) As Integer
    Function CalculateEbtFoodVoidedCount(stateAgencyID As Integer, participationMonthID As Integer) As Integer
    Function SaveOrUpdateEBTRedemptionOverride(ByVal EBTRedemptionOverride As EBTRedemptionOverride) As Integer
    Function DeleteEBTRedemptionOverride(EBTRedemptionOverride As EBTRedemptionOverride) As Boolean
    Function SaveOrUpdateEBTRedemptionOverrideItems(EBTRedemptionOverrideList As List(Of EBTRedemptionOverride)) As Boolean
    ''' <summary>
    ''' IsPosted is a required Boolean.
    ''' </summary>
    Function CalculatePreviousEBTOverridePayment(EBTRedemptionTransactionDetailID As Integer, IsPosted As Boolean) As Decimal
    Function AutoBenefitsProcess() As Boolean
    Function ReconcileEBTBenefitActivity() As Boolean
    Function GetEBTBenefitReconciliationExceptionsbyDateandOutcome(ByVal fromDate As Date, ByVal todate As Date, ByVal includeOutcome As Boolean) As List(Of EBTBenefitReconciliationException)
    ''' <summary>
    ''' Paging is by TakeThisMany and SkipThisMany. The filter's type is the same as the result's
    ''' element type, and GetEBTRedemptionDiscrepancyCount takes that same filter type with the same
    ''' IncludeDismissed flag.
    ''' </summary>
    Function GetEBTRedemptionDiscrepancies(ByVal IncludeDismissed As Boolean, ByVal TakeThisMany As Integer, ByVal SkipThisMany As Integer, ByVal sortFields As List(Of SortDescription), ByVal filter As EBTRedemptionDiscrepancySearchObject) As List(Of EBTRedemptionDiscrepancySearchObject)
    Function GetEBTRedemptionDiscrepancyCount(ByVal IncludeDismissed As Boolean, ByVal filter As EBTRedemptionDiscrepancySearchObject) As Integer
    ''' <summary>
    ''' Takes a list of IDs and returns a Boolean.
    ''' </summary>
    Function SaveEBTRedemptionDiscrepancyDismissals(ByVal ListOfDiscrepancyIDs As List(Of Integer)) As Boolean
    Function GetEBTBenefitActivitybyId(ByVal id As Integer) As EBTBenefitActivity
    Function GetEBTVoidTransactionbyId(ByVal id As Integer) As EBTVoidTransaction
    Function GetEBTVoidbyId(ByVal id As Integer) As EBTVoid
    ''' <summary>
    ''' All three filters use the long Nullable(Of T) form, the same type as Date? and Integer?.
    ''' </summary>
    Function SearchOverridePayments(StartDate As Nullable(Of Date), EndDate As Nullable(Of Date), VendorID As Nullable(Of Integer)) As List(Of EBTRedemptionOverridePayment)
    Function SaveOrUpdateEBTACHPaymentRequestToEBTRedemptionOverride(EBTACHPaymentRequestToEBTRedemptionOverride As EBTACHPaymentRequestToEBTRedemptionOverride) As Integer
    ''' <summary>
    ''' The argument is the nested type EbtMessageType.MessageTypeCode.
    ''' </summary>
    Function GetEbtSecurityAuthorization(ByVal messageType As EbtMessageType.MessageTypeCode) As EBTSecurityAuthorization
    Function ReconcileEBTRedemptions() As Boolean
    Function GetEBTFamilyAggregatedBenefitBalanceFIList(FamilyID As Integer, FamilyWICID As String) As List(Of FoodInstrument)
    ''' <summary>
    ''' Each element pairs an Integer (Item1) with a Date (Item2).
    ''' </summary>
    Function GetCurrentParticipationMonthFDTUList(ByVal IndividualIDList As List(Of Integer)) As List(Of Tuple(Of Integer, Date))
    ''' <summary>
    ''' These four members share the first three positional arguments and the
    ''' FoodInstrumentTypeEnum; the FM forms take a FarmersMarketFoodInstrument instead of a
    ''' FoodInstrument.
    ''' </summary>
    Function IssueEBTFoodBenefitsForFosterChild(ByVal DisconnectedServerID As Integer, ByVal SelectedClinicId As Integer, ByVal ParticipantID As String, ByVal FoodInstrument As FoodInstrument, ByVal FoodInstrumentType As FoodInstrumentTypeEnum) As FoodIssuanceReturnObject
    Function IssueEBTFoodBenefitsByFamilyIdentifier(ByVal DisconnectedServerID As Integer, ByVal SelectedClinicId As Integer, ByVal FamilyIdentifier As String, ByVal FoodInstrument As FoodInstrument, ByVal FoodInstrumentType As FoodInstrumentTypeEnum) As FoodIssuanceReturnObject
    Function IssueFMEBTFoodBenefitsForFosterChild(ByVal DisconnectedServerID As Integer, ByVal SelectedClinicId As Integer, ByVal ParticipantID As String, ByVal FMFoodInstrument As FarmersMarketFoodInstrument, ByVal FoodInstrumentType As FoodInstrumentTypeEnum) As FoodIssuanceReturnObject
    Function IssueFMEBTFoodBenefitsByFamilyIdentifier(ByVal DisconnectedServerID As Integer, ByVal SelectedClinicId As Integer, ByVal FamilyIdentifier As String, ByVal FMFoodInstrument As FarmersMarketFoodInstrument, ByVal FoodInstrumentType As FoodInstrumentTypeEnum) As FoodIssuanceReturnObject
    Function GetFosterChildEBTAggregatedBenefitBalanceFIList(IndividualID As Integer, FamilyIdentifier As String) As System.Collections.Generic.List(Of FoodInstrument)
    Function GetFosterChildCurrentMonthEBTAggregatedBenefitBalanceFoodInstrument(IndividualID As Integer, FamilyIdentifier As String) As FoodInstrument
    Function GetCurrentMonthFoodInstrumentsByFosterIndividualID(IndividualID As Integer) As System.Collections.Generic.List(Of FoodInstrument)
    ''' <summary>
    ''' Takes a FamilyID and a FosterChildID together.
    ''' </summary>
    Function GetCurrentMonthVoidedDetails(FamilyID As Integer, FosterChildID As Integer) As System.Collections.Generic.List(Of EBTVoidDetail)
    Function GetFosterChildEBTCurrentMonthBenefitBalance(FosterIndividualID As Integer, ParticipantID As String) As System.Collections.Generic.List(Of FoodIssuanceAggregation)
    ''' <summary>
    ''' ClinicID, LocalAgencyID and StateAgencyID are all Integer?, while the dates and the
    ''' warehouse flag are required.
    ''' </summary>
    Function GetIssuedFormulaFromInventoryOrWarehouse(ClinicID As Integer?, LocalAgencyID As Integer?, StateAgencyID As Integer?, WICFamilyID As String, StartDate As Date, EndDate As Date, IncludeFormulaWarehouseInSearch As Boolean) As System.Collections.Generic.List(Of FormulaIssued)
    Function GetFoodInstrumentsByIds(FoodInstrumentIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of FoodInstrument)
    Function IssueEBTCard(request As EBTCardIssuanceRequest) As EBTResponseMessage
    Function UpdateEBTCardStatus(request As EBTUpdateCardStatusRequest) As EBTResponseMessage
    ''' <summary>
    ''' Returns an Integer, whereas the other card members here return EBTResponseMessage.
    ''' </summary>
    Function DeactivateEBTCardLocalOnly(request As EBTUpdateCardStatusRequest) As Integer
    Function ReplaceEBTCard(request As EBTCardReplacementRequest) As EBTResponseMessage
    Function ReplaceEBTFarmersMarketCard(request As EBTCardReplacementRequest) As EBTResponseMessage
    Function UnlockEBTCardPIN(request As EBTUnlockPINRequest) As EBTResponseMessage
    Function GetCardIssuances(request As EBTCardIssuanceFilter) As EBTCardIssuanceSearchResponse
    Function CreateOrUpdateEBA(request As EBTUpdateEBARequest) As EBTResponseMessage
    Function CreateOrUpdateCertificationEBA(request As EBTUpdateCertificationEBARequest) As EBTUpdateCertificationResponse
    ''' <summary>
    ''' clinicID, familyID, fosterIndividualID and mockParticipantID are Integer? and
    ''' IsReinstatement is a required Boolean.
    ''' </summary>
    Function CreateNewEBTUpdateEBARequest(clinicID As Integer?, IsReinstatement As Boolean, familyID As Integer?, fosterIndividualID As Integer?, mockParticipantID As Integer?) As EBTUpdateEBARequest
    Function InactivateEBA(request As EBTUpdateInactiveEBARequest) As EBTUpdateCertificationResponse
    Function EBTProcessInactiveCertificationsForEOD() As Boolean
    Function GetVendorMinimumInventoryValidationDetailSummaries() As List(Of VendorMinimumInventoryDetailSummary)
    Function ReactivateEBA(request As EBTUpdateReactivateEBARequest) As EBTUpdateCertificationResponse
    ''' <summary>
    ''' FoodSubcategories is a list of Tuple(Of Integer, Integer) pairs.
    ''' </summary>
    Function ChangePrescriptionsBasedOnNewRebateContract(PriorRebateContractEffectiveDate As Date, NewRebateContractEffectiveDate As Date, FoodSubcategories As List(Of Tuple(Of Integer, Integer))) As Boolean
    Function SearchForIndividualToFoodInstruments(filter As FoodInstrumentSearchFilter) As List(Of IndividualToFoodInstrumentSearchResult)
    ''' <summary>
    ''' ReplaceCurrentEBTFormulaBenefits below has the identical parameter list but returns a
    ''' FoodIssuanceReturnObject rather than a list of request/response pairs.
    ''' </summary>
    Function ReplaceCurrentEBTBenefits(DisconnectedServerID As Integer, CurrentFamilyID As Integer, SelectedClinicID As Integer, CurrentFamilyFirstUseDate As Date, CurrentFamilyLastUseDate As Date, BenefitsToIssue As List(Of FoodIssuanceAggregation), BenefitsToVoid As List(Of FoodIssuanceAggregation), SelectedIndividualParticipations As List(Of Participation)) As List(Of EBTRequestResponsePair(Of EBTAdjustBenefitsRequest))
    Function ReplaceCurrentEBTFormulaBenefits(DisconnectedServerID As Integer, CurrentFamilyID As Integer, SelectedClinicID As Integer, CurrentFamilyFirstUseDate As Date, CurrentFamilyLastUseDate As Date, BenefitsToIssue As List(Of FoodIssuanceAggregation), BenefitsToVoid As List(Of FoodIssuanceAggregation), SelectedIndividualParticipations As List(Of Participation)) As Crossroads.Model.FoodIssuanceReturnObject
    Function GetFarmersMarketCardIssuances(request As EBTCardIssuanceFilter) As EBTFarmersMarketCardIssuanceSearchResponse
    Function UpdateEBTFarmersMarketCardStatus(request As EBTUpdateCardStatusRequest) As EBTResponseMessage
    ''' <summary>
    ''' Returns IList, so only IList members are available without a copy.
    ''' </summary>
    Function GetFoodInstrumentsByIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.IList(Of Model.FoodInstrument)
    Function GetEBTRedemptionTransactionDetail(ByVal EBTRedemptionTransactionDetailID As Integer) As Model.EBTRedemptionTransactionDetail
    Function SaveorUpdateEBTBenefitReconciliationException(ByVal eBTBenefitReconciliationException As Model.EBTBenefitReconciliationException) As Model.EBTBenefitReconciliationException
    Function GetAllNteRules() As List(Of Model.NTERule)
    ''' <summary>
    ''' LanguageID is a required Integer next to the family identifiers.
    ''' </summary>
    Function GetEBTShoppingList(FamilyID As Integer, FamilyWICId As String, LanguageID As Integer) As List(Of Model.ShoppingListItem)
    Function GetNteRule(ID As Integer) As Model.NTERule
    Function AddOrUpdateNteRule(rule As Model.NTERule) As Integer
    ''' <summary>
    ''' IsAutoBenefit defaults to False for callers using this interface; ReplacementIssuance below
    ''' has the same first two parameters but no such option.
    ''' </summary>
    Function Issuance(ServerID As Integer, FoodIssuanceParameter As List(Of FoodIssuanceParameter), Optional ByVal IsAutoBenefit As Boolean = False) As List(Of FoodIssuanceReturnObject)
    Function ReplacementIssuance(ServerID As Integer, FoodIssuanceParameter As List(Of FoodIssuanceParameter)) As List(Of FoodIssuanceReturnObject)
    Function GetFarmersMarketRedemptionPeriodsBySeasonID(ByVal SeasonID As Integer) As System.Collections.Generic.IList(Of Model.FarmersMarketRedemptionPeriod)
    Function GetAllFarmersMarketFoodInstruments() As List(Of Model.FarmersMarketFoodInstrument)
    Function GetAutomatedBenefitQualifiedSearch(filter As ABISearchFilter) As List(Of ABISearchFilter)
    Function GetSearchABIQualifiedParticipantsCount(filter As ABISearchFilter) As Integer
    Function GetFarmersMarketFoodInstrumentsByFamily(ByVal familyID As Integer) As System.Collections.Generic.IList(Of Model.FarmersMarketFoodInstrument)
    Function GetFarmersMarketFoodInstrumentsByIndividualID(ByVal individualID As Integer) As System.Collections.Generic.IList(Of Model.FarmersMarketFoodInstrument)
    ''' <summary>
    ''' serialNumber is an Integer here, while the farmers-market EBT lookups take a Decimal serial,
    ''' so a Decimal value above Integer.MaxValue cannot be passed here without overflow.
    ''' </summary>
    Function GetFarmersMarketFoodInstrumentBySerialNumber(ByVal serialNumber As Integer) As Model.FarmersMarketFoodInstrument
    Function GetFarmersMarketFoodInstrument(ByVal FarmersMarketFoodInstrumentID As Integer) As Model.FarmersMarketFoodInstrument
    ''' <summary>
    ''' Takes family and redemption period IDs and returns a Decimal.
    ''' </summary>
    Function GetFarmersMarketRedemptionPeriodIssuanceAmountByFamily(ByVal familyID As Integer, ByVal redemptionPeriodID As Integer) As Decimal
    Function AddOrUpdateSeason(ByVal Season As Model.FarmersMarketSeason) As Integer
    Function AddOrUpdateStateEligibility(ByVal StateEligibility As Model.FarmersMarketStateEligibility) As Integer
    Function AddOrUpdateProrationType(ByVal ProrationTypeObj As Model.ProrationType) As Integer
    Function GetAllFarmersMarketCategoriesEligibility() As System.Collections.Generic.IList(Of Model.FarmersMarketCategoryEligibility)
    Function GetFarmersMarketCategoryEligibilities(ByVal StateEligibilityID As Integer) As System.Collections.Generic.List(Of Model.FarmersMarketCategoryEligibility)
    Function GetFarmersMarketLocationEligibilities(ByVal StateEligibilityID As Integer) As System.Collections.Generic.List(Of Model.FarmersMarketLocationEligibility)
    Function SearchFoodByName(ByVal categoryitem As String, ByVal subcategoryitem As String) As System.Collections.Generic.List(Of Model.FoodSubcategory)
    ''' <summary>
    ''' Takes a SeasonID and returns an Integer.
    ''' </summary>
    Function GetFarmersMarketStateEligibilityID(ByVal SeasonID As Integer) As Integer
    Function GetAllFarmersMarketRedemptionPeriods() As System.Collections.Generic.IList(Of Model.FarmersMarketRedemptionPeriod)
    Function SaveFoodSubcategoryAuthorization(ByVal Auth As Model.FoodSubcategoryAuthorization) As Integer
    Function DeleteFoodSubcategoryAuthorization(ByVal AuthID As Integer) As Boolean
    Function GetSubcatAuthorizations(ByVal FoodCategoryID As Integer) As System.Collections.Generic.List(Of Model.FoodSubcategoryAuthorization)
    ''' <summary>
    ''' System.DateTime is the same type as VB's Date used by the other latest-update members.
    ''' </summary>
    Function GetSubcatAuthorizationsLatestUpdate(ByVal FoodCategoryID As Integer) As System.DateTime
    Function GetFarmersMarketSeason(ByVal SeasonID As Integer) As Model.FarmersMarketSeason
    Function GetAllFarmersMarketSeasons() As System.Collections.Generic.List(Of Model.FarmersMarketSeason)
    Function SearchFoodSubcategoryDescription(ByVal FoodCategoryID As Integer) As System.Collections.Generic.List(Of Model.FoodSubcategory)
    Function GetPurchaseSize(ByVal FoodSubcategoryID As Integer) As System.Collections.Generic.List(Of Model.FoodPurchaseSize)
    ''' <summary>
    ''' Takes the purchase-size list plus the subcategory ID; add and delete below return Integer
    ''' too.
    ''' </summary>
    Function UpdateFoodPurchaseSize(ByVal FoodPurchaseSizeDetails As System.Collections.Generic.List(Of Model.FoodPurchaseSize), ByVal FoodSubcategoryID As Integer) As Integer
    Function AddFoodPurchaseSize(ByVal FoodPurchaseSizeObj As Model.FoodPurchaseSize, ByVal FoodSubcategoryID As Integer) As Integer
    Function DeleteFoodPurchaseSize(ByVal FoodPurchaseSizeObj As Model.FoodPurchaseSize) As Integer
    Function AddOrUpdateFoodClassification(ByVal FoodClassificationObj As Model.FoodClassification) As Integer
    ''' <summary>
    ''' Takes three Integer IDs and a Boolean and returns one FoodClassification.
    ''' </summary>
    Function GetFoodClassification(ByVal WicCategoryID As Integer, ByVal AgeCategoryID As Integer, ByVal FormulaGivenAmountID As Integer, ByVal IsMotherOfMultiples As Boolean) As Model.FoodClassification
    Function GetFoodClassificationByID(ByVal ID As Integer) As Model.FoodClassification
    Function GetMaxFormulaAmountInOuncesByAgeCategory(ByVal FoodAgeCategoryID As Integer) As Integer
    Function GetFoodByFoodClassification(ByVal FoodClassificationID As Integer) As System.Collections.Generic.List(Of Model.Food)
    Function AddOrUpdateFoodCategory(ByVal FoodCategoryObj As Model.FoodCategory) As Integer
    ''' <summary>
    ''' Takes the Food with both a classification and a subcategory ID.
    ''' </summary>
    Function AddOrUpdateFood(ByVal FoodObj As Model.Food, ByVal FoodClassificationID As Integer, ByVal FoodSubcategoryID As Integer) As Integer
    Function GetFood(ByVal SubcategoryID As Integer) As System.Collections.Generic.List(Of Model.Food)
    Function GetFoodPrescription(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Model.FoodPrescription)
    ''' <summary>
    ''' Takes the prescription and its detail list together and returns a
    ''' FoodPrescriptionSaveResultObject.
    ''' </summary>
    Function SaveFoodPrescription(ByVal FoodPrescription As Model.FoodPrescription, ByVal FoodPrescriptionDetails As List(Of FoodPrescriptionDetail)) As Model.FoodPrescriptionSaveResultObject
    Function AddOrUpdateFoodPrescriptionDetails(ByVal FoodPrescriptionDetailsObj As Model.FoodPrescriptionDetail) As Integer
    Function UpdateFoodDetails(ByVal FoodDetails As System.Collections.Generic.List(Of Model.Food)) As Boolean
    ''' <summary>
    ''' Takes the subcategory with the owning FoodCategoryID.
    ''' </summary>
    Function AddOrUpdateFoodSubcategory(ByVal FoodSubcategoryObj As Model.FoodSubcategory, ByVal FoodCategoryID As Integer) As Integer
    Function GetFoodCategory(ByVal FoodCategoryID As Integer) As Model.FoodCategory
    Function GetAllFoodCategories() As System.Collections.Generic.IList(Of Model.FoodCategory)
    ''' <summary>
    ''' Returns System.DateTime, the same type as the Date returned by the two members after it.
    ''' </summary>
    Function GetFoodCategoriesLatestUpdate() As System.DateTime
    Function GetFoodSubcategoriesLatestUpdate(ByVal FoodCategoryID As Integer) As Date
    Function GetFoodLatestUpdate(ByVal FoodSubcategoryID As Integer) As Date
    Function GetFoodSubcategory(ByVal FoodSubcategoryID As Integer) As Model.FoodSubcategory
    Function GetFoodSubcategories(ByVal FoodCategoryID As Integer) As System.Collections.Generic.IList(Of Model.FoodSubcategory)
    Function GetFoodManufacturer(ByVal ManufacturerID As Integer) As Model.Manufacturer
    ''' <summary>
    ''' Returns RebateContractSubcatData objects for one subcategory.
    ''' </summary>
    Function SearchRebateContractsForSubcategory(ByVal FoodSubcategoryID As Integer) As List(Of Model.RebateContractSubcatData)
    Function GetAllFoodManufacturers() As System.Collections.Generic.IList(Of Model.Manufacturer)
    Function GetPricingTierByID(ByVal PricingTierID As Integer) As FoodSubcategoryPricingTier
    ''' <summary>
    ''' Deletes by passing the whole tier object and returns a Boolean.
    ''' </summary>
    Function DeletePricingTier(ByVal PricingTier As FoodSubcategoryPricingTier) As Boolean
    Function SavePricingTierList(ByVal PricingTierList As List(Of FoodSubcategoryPricingTier)) As Boolean
    Function GetPricingTiersBySubcatID(ByVal FoodSubcategoryID As Integer) As List(Of FoodSubcategoryPricingTier)
    ''' <summary>
    ''' IncludeDefaults defaults to True, so calling with no argument passes True.
    ''' </summary>
    Function GetAllPricingTiers(Optional IncludeDefaults As Boolean = True) As List(Of FoodSubcategoryPricingTier)
    Function GetUnprocessedNteResults() As List(Of NTEResult)
    ''' <summary>
    ''' EffectiveDate defaults to Nothing, which for a Date is DateTime.MinValue; an implementation
    ''' receives that value, not a null, when the argument is left out.
    ''' </summary>
    Sub SaveNteResults(NteResultList As List(Of NTEResult), Optional ByVal EffectiveDate As Date = Nothing)
    Sub DeleteNteCycle(CycleID As Integer)
    ''' <summary>
    ''' ProcessedOnly defaults to True, so a call with only EffectiveDate passes True.
    ''' </summary>
    Function GetNTEPrices(EffectiveDate As Date, Optional ProcessedOnly As Boolean = True) As List(Of NTEPrices)
    ''' <summary>
    ''' Takes a list of UPC IDs with one PeerGroupID and one EffectiveDate.
    ''' </summary>
    Function GetNtePricesByUpcIDs(UpcIDs As List(Of Integer), PeerGroupID As Integer, EffectiveDate As Date) As List(Of NTEPrices)
    Function GetProcessedNteResults() As List(Of NTEResult)
    Sub MarkNTECycleAsProcessed(CycleID As Integer)
    Function GetNTECycle(CycleID As Integer) As NTECycle
    ''' <summary>
    ''' Takes a UPC, a peer group and a date, the same three inputs as GetUpcNteAmount, and returns
    ''' NTEStats.
    ''' </summary>
    Function GetNteStats(UpcID As Integer, PeerGroupID As Integer, EffectiveDate As Date) As NTEStats
    ''' <summary>
    ''' ID, FamilyID and IndividualID are Nullable(Of Integer), and FMNPAccountNumber is a String,
    ''' so any of them can be passed as Nothing.
    ''' </summary>
    Function GetFarmersMarketEBANumber(ByVal ID As System.Nullable(Of Integer), ByVal FamilyID As System.Nullable(Of Integer), ByVal IndividualID As System.Nullable(Of Integer), ByVal FMNPAccountNumber As String) As System.Collections.Generic.List(Of Model.FarmersMarketEBANumber)
    Function SaveFarmersMarketEBANumber(ByVal fmebaNumber As FarmersMarketEBANumber) As Boolean
    ''' <summary>
    ''' IndividualID and FamilyID are both required Integers here along with the date range.
    ''' </summary>
    Function GetFarmersMarketEBTRedemptionTransaction(ByVal IndividualID As Integer, ByVal FamilyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Model.FarmersMarketEBTRedemptionTransaction)
    Function GetFarmersMarketEBTRedemptionTransactionByEBAID(ByVal EBAID As Integer) As System.Collections.Generic.List(Of Model.FarmersMarketEBTRedemptionTransaction)
    ''' <summary>
    ''' Takes the serial number as a Decimal, like GetFarmersMarketFoodInstrumentEBTBySerialNumber.
    ''' </summary>
    Function GetFarmersMarketEBTRedemptionTransactionBySerialNumber(ByVal SerialNumber As Decimal) As System.Collections.Generic.List(Of Model.FarmersMarketEBTRedemptionTransaction)
    ''' <summary>
    ''' Takes an instrument ID together with family and individual IDs.
    ''' </summary>
    Function GetFarmersMarketEBTRedemptionTransactionByFoodInstrumentID(ByVal FoodInstrumentID As Integer, ByVal FamilyID As Integer, ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Model.FarmersMarketEBTRedemptionTransaction)
    ''' <summary>
    ''' Saves a single transaction and returns a Boolean.
    ''' </summary>
    Function SaveFarmersMarketEBTRedemptionTransaction(ByVal transaction As FarmersMarketEBTRedemptionTransaction) As Boolean
End Interface

End Namespace
