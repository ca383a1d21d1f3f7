' Forwards every IFoodDataService request to the remote service client held in the shared m_Svc
' field. The requests cover UPCs, nutrition assessments, wholesale prices, bulk uploads, food
' instruments, manual templates, issuance and compliance-buy data. Each method follows the same
' two steps: if the client's inner channel is in the Faulted state it calls CreateServiceClient
' first, and then it makes the matching call on m_Svc with its own arguments. Where the interface
' uses IList, arguments and results are converted to List with ToList on the way through. ByRef
' arguments are handed straight to the client call, so values the client writes into them reach
' the caller.
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Timers
Imports Crossroads.Model
Imports Crossroads.Model.BackOffice
Imports Crossroads.Model.Lookup
Imports Crossroads.Common.WebServices


Namespace Crossroads.ProxyService
   Partial Public Class FoodDataServiceWrapper
      Inherits Crossroads.Model.DataServiceBase
      Implements Crossroads.Model.IFoodDataService

#Region " Class Members "

#End Region

#Region " Interface Implementation - IFoodDataService "

#Region " UPC Related Functions "
      ''' <summary>
      ''' The Faulted check runs before the call because a WCF channel in that state can no longer
      ''' carry calls. Only that one state is tested, so a channel in any other state reaches the
      ''' call unchanged. CreateServiceClient is expected to leave a usable client in m_Svc, since
      ''' the next line reads m_Svc again rather than a local copy.
      ''' </summary>
      Public Function GetUpc(UpcID As Integer) As UPC Implements IFoodDataService.GetUpc
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         ' The client's result is returned exactly as received, with no null check or caching, so
         ' each call is a fresh round trip to the service.
         Return m_Svc.GetUpc(UpcID)
      End Function
      ''' <summary>
      ''' The interface declares IList, so the client's result is copied into a new List by ToList.
      ''' If the client returned Nothing, ToList would throw ArgumentNullException instead of
      ''' passing Nothing on.
      ''' </summary>
      Public Function GetUpcAuthorizations(UpcID As Integer) As IList(Of UpcAuthorization) Implements IFoodDataService.GetUpcAuthorizations
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetUpcAuthorizations(UpcID).ToList()
      End Function
      ''' <summary>
      ''' Takes the same UpcID as GetUpcAuthorizations but forwards to the client's single-item
      ''' operation and returns its result without conversion.
      ''' </summary>
      Public Function GetUpcAuthorization(UpcID As Integer) As UpcAuthorization Implements IFoodDataService.GetUpcAuthorization
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetUpcAuthorization(UpcID)
      End Function
      ''' <summary>
      ''' The UpcSearchFilter object is sent to the service as is. FindUpcs and FindUpcsCount take
      ''' the same filter type, so passing one filter object to both applies identical criteria to
      ''' the list and the count. The list result is copied by ToList to fit the IList return type.
      ''' </summary>
      Public Function FindUpcs(filter As UpcSearchFilter) As IList(Of UPC) Implements IFoodDataService.FindUpcs
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.FindUpcs(filter).ToList()
      End Function
      ''' <summary>
      ''' Returns the client's Integer count unchanged; a filter of Nothing is not screened here.
      ''' </summary>
      Public Function FindUpcsCount(filter As UpcSearchFilter) As Integer Implements IFoodDataService.FindUpcsCount
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.FindUpcsCount(filter)
      End Function

      ''' <summary>
      ''' GetAllUpcs, GetAllUpcsWithAuthorization and GetAllUpcsNotCashValue declare List(Of UPC)
      ''' directly, so unlike the IList methods above they return the client's result with no ToList
      ''' call.
      ''' </summary>
      Public Function GetAllUpcs() As List(Of UPC) Implements IFoodDataService.GetAllUpcs
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetAllUpcs()
      End Function
      ''' <summary>
      ''' Forwards to a separate client operation from GetAllUpcs; any filtering by authorization
      ''' happens on the service side, not in this wrapper.
      ''' </summary>
      Public Function GetAllUpcsWithAuthorization() As List(Of UPC) Implements IFoodDataService.GetAllUpcsWithAuthorization
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetAllUpcsWithAuthorization()
      End Function
      Public Function GetAllUpcsNotCashValue() As List(Of UPC) Implements IFoodDataService.GetAllUpcsNotCashValue
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetAllUpcsNotCashValue()
      End Function
      ''' <summary>
      ''' PackageTypesOnly is Optional with a default of False. The wrapper always passes the value
      ''' it received, so a caller that omits it sends False to the service explicitly.
      ''' </summary>
      Public Function GetUpcsBySubcategoryID(subcategoryID As Integer, Optional PackageTypesOnly As Boolean = False) As List(Of UPC) Implements IFoodDataService.GetUpcsBySubcategoryID
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetUpcsBySubcategoryID(subcategoryID, PackageTypesOnly)
      End Function
      ''' <summary>
      ''' GetUPCByCode and GetUPCIDByCode both take the code string, one returning the UPC and the
      ''' other its Integer ID. The string goes to the service unmodified, with no trimming or
      ''' validation here.
      ''' </summary>
      Public Function GetUPCByCode(UPCCode As String) As UPC Implements IFoodDataService.GetUPCByCode
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetUPCByCode(UPCCode)
      End Function
      ''' <summary>
      ''' GetUPCByID calls a different client operation than GetUpc, although both take an Integer
      ''' ID and return a UPC.
      ''' </summary>
      Public Function GetUPCByID(UPCID As Integer) As UPC Implements IFoodDataService.GetUPCByID
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetUPCByID(UPCID)
      End Function
      ''' <summary>
      ''' Returns the client's Integer for the code; this wrapper applies no special value for a
      ''' code that does not match.
      ''' </summary>
      Public Function GetUPCIDByCode(UPCCode As String) As Integer Implements IFoodDataService.GetUPCIDByCode
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetUPCIDByCode(UPCCode)
      End Function

      ''' <summary>
      ''' The Code string is passed without normalization, so any matching rules are those the
      ''' service applies.
      ''' </summary>
      Public Function UPCPLUExist(Code As String) As Boolean Implements IFoodDataService.UPCPLUExist
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.UPCPLUExist(Code)
      End Function

      ''' <summary>
      ''' The upc and description strings are forwarded alongside subcategoryID; empty strings or
      ''' Nothing go through unchanged.
      ''' </summary>
      Public Function SearchUpcsInSubcategoryExcludeGeneric(subcategoryID As Integer, upc As String, description As String) As List(Of UPC) Implements IFoodDataService.SearchUpcsInSubcategoryExcludeGeneric
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.SearchUpcsInSubcategoryExcludeGeneric(subcategoryID, upc, description)
      End Function

      ''' <summary>
      ''' Questions are looked up by FoodCategoryID, while the answers below are looked up by UpcID.
      ''' Both results are IList in the interface and are copied by ToList.
      ''' </summary>
      Public Function GetUpcNutritionAssessmentQuestions(FoodCategoryID As Integer) As IList(Of UpcNutritionAssessmentQuestion) Implements IFoodDataService.GetUpcNutritionAssessmentQuestions
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetUpcNutritionAssessmentQuestions(FoodCategoryID).ToList()
      End Function
      ''' <summary>
      ''' Takes no filter and copies the full result into a new List via ToList.
      ''' </summary>
      Public Function GetAllUpcNutritionAssessmentQuestions() As IList(Of UpcNutritionAssessmentQuestion) Implements IFoodDataService.GetAllUpcNutritionAssessmentQuestions
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetAllUpcNutritionAssessmentQuestions().ToList()
      End Function
      ''' <summary>
      ''' The answer list for one UPC, copied by ToList; a Nothing result from the client would make
      ''' ToList throw.
      ''' </summary>
      Public Function GetUpcNutritionAssessmentAnswers(UpcID As Integer) As IList(Of UpcNutritionAssessmentAnswer) Implements IFoodDataService.GetUpcNutritionAssessmentAnswers
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetUpcNutritionAssessmentAnswers(UpcID).ToList()
      End Function
      ''' <summary>
      ''' Returns every wholesale price for the UPC, copied into a new List.
      ''' GetLatestUpcWholesalePrice below returns a single item instead.
      ''' </summary>
      Public Function GetUpcWholesalePrices(UpcID As Integer) As IList(Of UpcWholesalePrice) Implements IFoodDataService.GetUpcWholesalePrices
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetUpcWholesalePrices(UpcID).ToList()
      End Function
      ''' <summary>
      ''' Returns the single UpcWholesalePrice the client returns, with no conversion.
      ''' </summary>
      Public Function GetLatestUpcWholesalePrice(UpcID As Integer) As UpcWholesalePrice Implements IFoodDataService.GetLatestUpcWholesalePrice
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetLatestUpcWholesalePrice(UpcID)
      End Function
      ''' <summary>
      ''' The price-survey figures come back through eight ByRef parameters, and the Boolean result
      ''' is the client's own. The seven Decimal? outputs are nullable by type, so callers must
      ''' handle a missing value.
      ''' </summary>
      Public Function GetPriceSurveyData(UpcID As Integer,
                                         ByRef NumPriceSurveysSubmitted As Integer,
                                         ByRef NumPriceSurveysContainingUpcPrice As Integer,
                                         ByRef StatewideAvgUpcPrice As Decimal?,
                                         ByRef StatewideAvgPerUnitUpcPrice As Decimal?,
                                         ByRef StatewideAvgPerUnitAllOtherItemsInCategory As Decimal?,
                                         ByRef StatewideAvgPerUnitAllOtherItemsInSubcategory As Decimal?,
                                         ByRef WholesalePrice As Decimal?,
                                         ByRef NumberOfPriceSurveysWithUPC As Integer) As Boolean Implements IFoodDataService.GetPriceSurveyData
         ' The Faulted check is done before the ByRef arguments are touched, so their values are
         ' not changed by this wrapper.
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         ' Argument order must match the client's signature exactly. All nine parameters are
         ' Integer or Decimal?, so a swapped argument would still compile. The ByRef values are
         ' passed straight through, so whatever the client writes into them is visible to the
         ' caller after the call returns.
         Return m_Svc.GetPriceSurveyData(UpcID,
                                         NumPriceSurveysSubmitted,
                                         NumPriceSurveysContainingUpcPrice,
                                         StatewideAvgUpcPrice,
                                         StatewideAvgPerUnitUpcPrice,
                                         StatewideAvgPerUnitAllOtherItemsInCategory,
                                         StatewideAvgPerUnitAllOtherItemsInSubcategory,
                                         WholesalePrice,
                                         NumberOfPriceSurveysWithUPC)
      End Function

      ''' <summary>
      ''' Returns the client's Integer result unchanged; UpcObj itself is not read or updated by
      ''' this wrapper.
      ''' </summary>
      Public Function AddOrUpdateUpc(UpcObj As UPC) As Integer Implements IFoodDataService.AddOrUpdateUpc
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.AddOrUpdateUpc(UpcObj)
      End Function
      ''' <summary>
      ''' FoodCategoryID travels as its own argument next to the question object rather than being
      ''' read from it.
      ''' </summary>
      Public Function AddOrUpdateUpcNutritionAssessmentQuestion(AssessmentQuestion As UpcNutritionAssessmentQuestion, FoodCategoryID As Integer) As Integer Implements IFoodDataService.AddOrUpdateUpcNutritionAssessmentQuestion
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.AddOrUpdateUpcNutritionAssessmentQuestion(AssessmentQuestion, FoodCategoryID)
      End Function
      ''' <summary>
      ''' The batch form takes two lists. Both are copied to List with ToList before the call, and
      ''' the IList(Of Integer) result is copied again with ToList. Passing Nothing for either list
      ''' makes ToList throw before the client call is made.
      ''' </summary>
      Public Function AddOrUpdateUpcNutritionAssessmentQuestions(AssessmentQuestions As IList(Of UpcNutritionAssessmentQuestion), FoodCategoryIDs As IList(Of Integer)) As IList(Of Integer) Implements IFoodDataService.AddOrUpdateUpcNutritionAssessmentQuestions
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.AddOrUpdateUpcNutritionAssessmentQuestions(AssessmentQuestions.ToList(), FoodCategoryIDs.ToList()).ToList
      End Function
      ''' <summary>
      ''' Mirrors the single-question call, with UpcID passed as a separate argument beside the
      ''' answer object.
      ''' </summary>
      Public Function AddOrUpdateUpcNutritionAssessmentAnswer(AssessmentAnswer As UpcNutritionAssessmentAnswer, UpcID As Integer) As Integer Implements IFoodDataService.AddOrUpdateUpcNutritionAssessmentAnswer
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.AddOrUpdateUpcNutritionAssessmentAnswer(AssessmentAnswer, UpcID)
      End Function
      ''' <summary>
      ''' Same conversion pattern as AddOrUpdateUpcNutritionAssessmentQuestions: both input lists
      ''' and the result are copied with ToList, and Nothing for either input throws before the
      ''' client call.
      ''' </summary>
      Public Function AddOrUpdateUpcNutritionAssessmentAnswers(AssessmentAnswers As IList(Of UpcNutritionAssessmentAnswer), UpcIDs As IList(Of Integer)) As IList(Of Integer) Implements IFoodDataService.AddOrUpdateUpcNutritionAssessmentAnswers
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.AddOrUpdateUpcNutritionAssessmentAnswers(AssessmentAnswers.ToList(), UpcIDs.ToList()).ToList
      End Function
      ''' <summary>
      ''' UpcID is passed as its own argument next to the price object; the Integer result comes
      ''' back from the client unchanged.
      ''' </summary>
      Public Function AddOrUpdateUpcWholesalePrice(WholesalePrice As UpcWholesalePrice, UpcID As Integer) As Integer Implements IFoodDataService.AddOrUpdateUpcWholesalePrice
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.AddOrUpdateUpcWholesalePrice(WholesalePrice, UpcID)
      End Function
      ''' <summary>
      ''' Same shape as AddOrUpdateUpcWholesalePrice, with an UpcAuthorization in place of the price
      ''' object.
      ''' </summary>
      Public Function AddOrUpdateUpcAuthorization(Authorization As UpcAuthorization, UpcID As Integer) As Integer Implements IFoodDataService.AddOrUpdateUpcAuthorization
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.AddOrUpdateUpcAuthorization(Authorization, UpcID)
      End Function

      ''' <summary>
      ''' FoodCategoryList and FoodSubcategoryList are ByRef, so any list the client assigns to them
      ''' replaces the caller's references after the call. UpcList and UpcAuthorizationList are
      ''' ByVal and cannot be reassigned. The String result is returned unchanged.
      ''' </summary>
      Public Function UploadUpcFile(ByRef FoodCategoryList As List(Of FoodCategory), ByRef FoodSubcategoryList As List(Of FoodSubcategory), UpcList As List(Of UPC), UpcAuthorizationList As List(Of UpcAuthorization), OnlyApplyInsert As Boolean) As String Implements IFoodDataService.UploadUpcFile
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.UploadUpcFile(FoodCategoryList, FoodSubcategoryList, UpcList, UpcAuthorizationList, OnlyApplyInsert)
      End Function

      ''' <summary>
      ''' Unlike UploadUpcFile, every list here is ByVal, so the caller's list references stay as
      ''' they were. DoNotUpdateSubcatNames is forwarded as given, along with OnlyApplyInsert.
      ''' </summary>
      Public Function UploadUpcFileForD6(FoodCategoryList As List(Of FoodCategory), FoodSubcategoryList As List(Of FoodSubcategory), UOMList As List(Of UnitOfMeasure), AuthList As List(Of FoodSubcategoryAuthorization), OnlyApplyInsert As Boolean, DoNotUpdateSubcatNames As Boolean) As String Implements IFoodDataService.UploadUpcFileForD6
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.UploadUpcFileForD6(FoodCategoryList, FoodSubcategoryList, UOMList, AuthList, OnlyApplyInsert, DoNotUpdateSubcatNames)
      End Function
#End Region

#Region " Upc utility functions (WS version) "

      ''' <summary>
      ''' Each food-instrument operation that has a ByServerID form differs from the plain form only
      ''' by the ServerID passed first to a separate client operation. This wrapper adds no logic to
      ''' choose between them.
      ''' </summary>
      Public Function GenerateFoodInstrumentForComplianceBuyByServerID(ServerID As Integer, foodInstruments As List(Of FoodInstrument), IsEBTEnabled As Boolean) As String Implements IFoodDataService.GenerateFoodInstrumentForComplianceBuyByServerID
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GenerateFoodInstrumentForComplianceBuyByServerID(ServerID, foodInstruments, IsEBTEnabled)
      End Function


      ''' <summary>
      ''' foodInstruments is already a List, so it goes to the client without a copy, and
      ''' IsEBTEnabled is forwarded as given. The result is a String, not the instruments.
      ''' </summary>
      Public Function GenerateFoodInstrumentForComplianceBuy(foodInstruments As List(Of FoodInstrument), IsEBTEnabled As Boolean) As String Implements IFoodDataService.GenerateFoodInstrumentForComplianceBuy
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GenerateFoodInstrumentForComplianceBuy(foodInstruments, IsEBTEnabled)
      End Function
      ''' <summary>
      ''' Returns the FoodInstrument the client returns for the given ManualTemplate, with no
      ''' conversion.
      ''' </summary>
      Public Function GenerateFoodInstrumentForEducationalBuy(SelectedStandardFoodPackage As ManualTemplate) As FoodInstrument Implements IFoodDataService.GenerateFoodInstrumentForEducationalBuy
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GenerateFoodInstrumentForEducationalBuy(SelectedStandardFoodPackage)
      End Function

      ''' <summary>
      ''' Identical to GenerateFoodInstrumentForEducationalBuy except that ServerID is sent first to
      ''' the client's ByServerID operation.
      ''' </summary>
      Public Function GenerateFoodInstrumentForEducationalBuyByServerID(ServerID As Integer, SelectedStandardFoodPackage As ManualTemplate) As FoodInstrument Implements IFoodDataService.GenerateFoodInstrumentForEducationalBuyByServerID
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GenerateFoodInstrumentForEducationalBuyByServerID(ServerID, SelectedStandardFoodPackage)
      End Function
      ''' <summary>
      ''' The serial-number bounds are Decimal, as in the other range-based calls below. This
      ''' wrapper does not check that the start is not above the end.
      ''' </summary>
      Public Function GetManualFoodInsrumentsSearchResults(startingSerialNumber As Decimal, endingSerialNumber As Decimal) As List(Of FoodInstrument) Implements IFoodDataService.GetManualFoodInsrumentsSearchResults
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetManualFoodInsrumentsSearchResults(startingSerialNumber, endingSerialNumber)
      End Function
      ''' <summary>
      ''' Takes a whole FoodInstrument object, not an ID, and returns the client's Integer count.
      ''' </summary>
      Public Function GetFoodInstrumentDetailsCount(foodInstrument As FoodInstrument) As Integer Implements IFoodDataService.GetFoodInstrumentDetailsCount
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetFoodInstrumentDetailsCount(foodInstrument)
      End Function
      ''' <summary>
      ''' Forwards the range plus an FICreationStatus value from Crossroads.Model.Lookup. The
      ''' Boolean result is the client's and is not acted on here.
      ''' </summary>
      Public Function UpdateManualFoodInstrumentsFICreationStatus(startingSerialNumber As Decimal, endingSerialNumber As Decimal, FICreationStatus As Crossroads.Model.Lookup.FICreationStatus) As Boolean Implements IFoodDataService.UpdateManualFoodInstrumentsFICreationStatus
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.UpdateManualFoodInstrumentsFICreationStatus(startingSerialNumber, endingSerialNumber, FICreationStatus)
      End Function
      ''' <summary>
      ''' Takes a single serialNumber and a start/end range as well as printedDate. All are
      ''' forwarded as given, with no rule here about which of them the service uses.
      ''' </summary>
      Public Function GetPendingFoodInstrumentsList(serialNumber As Decimal, printedDate As Date, startingSerialNumber As Decimal, endingSerialNumber As Decimal) As List(Of FoodInstrument) Implements IFoodDataService.GetPendingFoodInstrumentsList
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetPendingFoodInstrumentsList(serialNumber, printedDate, startingSerialNumber, endingSerialNumber)
      End Function

      ''' <summary>
      ''' Adds only clinicID to the inputs of GetPendingFoodInstrumentsList, and calls a separate
      ''' client operation.
      ''' </summary>
      Public Function GetPendingFoodInstrumentsListWithClinicID(serialNumber As Decimal, printedDate As Date, startingSerialNumber As Decimal, endingSerialNumber As Decimal, clinicID As Integer) As List(Of FoodInstrument) Implements IFoodDataService.GetPendingFoodInstrumentsListWithClinicID
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetPendingFoodInstrumentsListWithClinicID(serialNumber, printedDate, startingSerialNumber, endingSerialNumber, clinicID)
      End Function

      ''' <summary>
      ''' Returns the client's Boolean; the list is passed without copying.
      ''' </summary>
      Public Function SaveorUpdateFoodInstrumentsList(foodInstrumentsList As List(Of FoodInstrument)) As Boolean Implements IFoodDataService.SaveorUpdateFoodInstrumentsList
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.SaveorUpdateFoodInstrumentsList(foodInstrumentsList)
      End Function
      ''' <summary>
      ''' Same as SaveorUpdateFoodInstrumentsList, with ServerID passed first.
      ''' </summary>
      Public Function SaveorUpdateFoodInstrumentsListByServerID(ServerID As Integer, foodInstrumentsList As List(Of FoodInstrument)) As Boolean Implements IFoodDataService.SaveorUpdateFoodInstrumentsListByServerID
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.SaveorUpdateFoodInstrumentsListByServerID(ServerID, foodInstrumentsList)
      End Function
      ''' <summary>
      ''' Returns the ManualTemplate list from the client with no filtering; GetManualTemplateTypes
      ''' below takes a ManualFoodInstrumentType to narrow it.
      ''' </summary>
      Public Function GetStandardFoodPackageTypes() As List(Of ManualTemplate) Implements IFoodDataService.GetStandardFoodPackageTypes
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetStandardFoodPackageTypes()
      End Function

      ''' <summary>
      ''' DaysLeft is passed straight through; zero or negative values are not screened here.
      ''' </summary>
      Public Function GetProrationRule(DaysLeft As Integer) As ProrationRule Implements IFoodDataService.GetProrationRule
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetProrationRule(DaysLeft)
      End Function

      ''' <summary>
      ''' The templateType enum value is forwarded as given.
      ''' </summary>
      Public Function GetManualTemplateTypes(templateType As ManualFoodInstrumentType) As List(Of ManualTemplate) Implements IFoodDataService.GetManualTemplateTypes
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetManualTemplateTypes(templateType)
      End Function
      ''' <summary>
      ''' Returns the instrument types as a plain List(Of Integer), not as a typed lookup.
      ''' </summary>
      Public Function GetAllFoodInstrumentTypes() As List(Of Integer) Implements IFoodDataService.GetAllFoodInstrumentTypes
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetAllFoodInstrumentTypes()
      End Function

      ''' <summary>
      ''' Takes the whole ManualTemplate object and returns its detail list from the client.
      ''' </summary>
      Public Function GetManulTemplateDetailsList(manualTemplate As ManualTemplate) As List(Of ManualTemplateDetail) Implements IFoodDataService.GetManulTemplateDetailsList
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetManulTemplateDetailsList(manualTemplate)
      End Function
      ''' <summary>
      ''' Returns a List of ManualTemplateDetail from the client rather than a Boolean, unlike
      ''' SaveorUpdateFoodInstrumentsList.
      ''' </summary>
      Public Function SaveorUpdateManualTemplateDetailsList(manualTemplateDetailsList As List(Of ManualTemplateDetail)) As List(Of ManualTemplateDetail) Implements IFoodDataService.SaveorUpdateManualTemplateDetailsList
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.SaveorUpdateManualTemplateDetailsList(manualTemplateDetailsList)
      End Function

      ''' <summary>
      ''' Like the manual-template save, it returns the client's list of details rather than a
      ''' success flag.
      ''' </summary>
      Public Function SaveorUpdateFoodInstrumentDetailsList(foodInstrumentDetailsList As List(Of FoodInstrumentDetail)) As List(Of FoodInstrumentDetail) Implements IFoodDataService.SaveorUpdateFoodInstrumentDetailsList
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.SaveorUpdateFoodInstrumentDetailsList(foodInstrumentDetailsList)
      End Function

      ''' <summary>
      ''' Looks up details by FoodInstrumentID, whereas GetFoodInstrumentDetailsCount takes a whole
      ''' FoodInstrument.
      ''' </summary>
      Public Function GetFoodInstrumentDetailsList(FoodInstrumentID As Integer) As List(Of FoodInstrumentDetail) Implements IFoodDataService.GetFoodInstrumentDetailsList
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetFoodInstrumentDetailsList(FoodInstrumentID)
      End Function
      ''' <summary>
      ''' PrescriptionID is forwarded as given, and the client's list is returned without
      ''' conversion.
      ''' </summary>
      Public Function GetFoodPrescriptionDetailsForPrescription(PrescriptionID As Integer) As List(Of FoodPrescriptionDetail) Implements IFoodDataService.GetFoodPrescriptionDetailsForPrescription
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetFoodPrescriptionDetailsForPrescription(PrescriptionID)
      End Function
      ''' <summary>
      ''' Sends the detail objects themselves, not their IDs, and returns the client's Boolean.
      ''' </summary>
      Public Function DeleteFoodInstrumentDetailsList(foodInstrumentDetailsList As List(Of FoodInstrumentDetail)) As Boolean Implements IFoodDataService.DeleteFoodInstrumentDetailsList
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.DeleteFoodInstrumentDetailsList(foodInstrumentDetailsList)
      End Function
      ''' <summary>
      ''' The interface accepts an IList, but the client call takes a List, so FoodInstruments is
      ''' copied with ToList. The returned List is therefore a separate object from the caller's
      ''' input, and Nothing for FoodInstruments throws before the client call. FamilyIssuanceDay is
      ''' Integer? and is forwarded as given, Nothing included.
      ''' </summary>
      Public Function IssueFoodInstruments(FoodInstruments As IList(Of FoodInstrument), FamilyIssuanceDay As Integer?, isDisconnected As Boolean) As List(Of FoodInstrument) Implements IFoodDataService.IssueFoodInstruments
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.IssueFoodInstruments(FoodInstruments.ToList(), FamilyIssuanceDay, isDisconnected)
      End Function
      ''' <summary>
      ''' Same copy and forwarding as IssueFoodInstruments, with ServerID passed first to the
      ''' ByServerID client operation.
      ''' </summary>
      Public Function IssueFoodInstrumentsByServerID(ServerID As Integer, FoodInstruments As IList(Of FoodInstrument), FamilyIssuanceDay As Integer?, isDisconnected As Boolean) As List(Of FoodInstrument) Implements IFoodDataService.IssueFoodInstrumentsByServerID
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.IssueFoodInstrumentsByServerID(ServerID, FoodInstruments.ToList(), FamilyIssuanceDay, isDisconnected)
      End Function
      ''' <summary>
      ''' CertificationEndDate is nullable while CertificationStartDate is not. Both dates, and
      ''' FamilyIssuanceDay, go to the client as given.
      ''' </summary>
      Public Function GetIndividualsFutureIssuanceStatus(IndividualID As Integer, FamilyIssuanceDay As Integer?, CertificationStartDate As Date, CertificationEndDate As Date?) As List(Of IndividualFutureIssuanceStatus) Implements IFoodDataService.GetIndividualsFutureIssuanceStatus
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetIndividualsFutureIssuanceStatus(IndividualID, FamilyIssuanceDay, CertificationStartDate, CertificationEndDate)
      End Function

      ''' <summary>
      ''' LDTU is a single Date; the ParticipationMonth is returned exactly as the client returns
      ''' it.
      ''' </summary>
      Public Function GetParticipationMonth(LDTU As Date) As ParticipationMonth Implements IFoodDataService.GetParticipationMonth
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetParticipationMonth(LDTU)
      End Function

      ''' <summary>
      ''' Returns the client's FormulaGivenAmount for the ID with no conversion.
      ''' </summary>
      Public Function GetFormulaGivenAmountByID(ID As Integer) As FormulaGivenAmount Implements IFoodDataService.GetFormulaGivenAmountByID
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetFormulaGivenAmountByID(ID)
      End Function
      ''' <summary>
      ''' ComplianceBuyOnly is a nullable Boolean, so Nothing is a third value distinct from True
      ''' and False, and it is forwarded as is. fiCreationStatusID is a plain Integer here, not the
      ''' FICreationStatus type used by UpdateManualFoodInstrumentsFICreationStatus.
      ''' </summary>
      Public Function GetFoodInstrumentsBySerialNumberRangeandFICreationStatus(startingSerialNumber As Decimal, endingSerialNumber As Decimal, fiCreationStatusID As Integer, ComplianceBuyOnly As Boolean?) As List(Of FoodInstrument) Implements IFoodDataService.GetFoodInstrumentsBySerialNumberRangeandFICreationStatus
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetFoodInstrumentsBySerialNumberRangeandFICreationStatus(startingSerialNumber, endingSerialNumber, fiCreationStatusID, ComplianceBuyOnly)
      End Function

      ''' <summary>
      ''' The result is a Tuple of two nullable dates, returned without unpacking, so either item
      ''' may be Nothing.
      ''' </summary>
      Public Function GetLastCompletedParticipationMonthFirstLastUseDates(ParticipationMonthID As Integer, FamilyID As Integer) As Tuple(Of Date?, Date?) Implements IFoodDataService.GetLastCompletedParticipationMonthFirstLastUseDates
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetLastCompletedParticipationMonthFirstLastUseDates(ParticipationMonthID, FamilyID)
      End Function

      ''' <summary>
      ''' The ID-list lookups here and below each return a Dictionary(Of Integer, Decimal). They
      ''' take the IDs as a List and pass it on without copying.
      ''' </summary>
      Public Function GetFoodInstrumentRedemptionAmountByIDs(foodInstrumentIDs As List(Of Integer)) As Dictionary(Of Integer, Decimal) Implements IFoodDataService.GetFoodInstrumentRedemptionAmountByIDs
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetFoodInstrumentRedemptionAmountByIDs(foodInstrumentIDs)
      End Function

      ''' <summary>
      ''' foodSubcategoryId is the only input added compared with the redemption lookup. The
      ''' dictionary values are Decimal, as declared by the interface.
      ''' </summary>
      Public Function GetFoodInstrumentIssuedCanCountByIDs(foodInstrumentIDs As List(Of Integer), foodSubcategoryId As Integer) As Dictionary(Of Integer, Decimal) Implements IFoodDataService.GetFoodInstrumentIssuedCanCountByIDs
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetFoodInstrumentIssuedCanCountByIDs(foodInstrumentIDs, foodSubcategoryId)
      End Function

      ''' <summary>
      ''' Same input and result types as GetFoodInstrumentRedemptionAmountByIDs, but forwarded to a
      ''' different client operation.
      ''' </summary>
      Public Function GetFormulaPriceSurveyByFoodInstrumentIDs(foodInstrumentIDs As List(Of Integer)) As Dictionary(Of Integer, Decimal) Implements IFoodDataService.GetFormulaPriceSurveyByFoodInstrumentIDs
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetFormulaPriceSurveyByFoodInstrumentIDs(foodInstrumentIDs)
      End Function

      ''' <summary>
      ''' Forwarded to the peer-group operation; the results are keyed the same way as
      ''' GetFormulaPriceSurveyByFoodInstrumentIDs.
      ''' </summary>
      Public Function GetFormulaPeerGroupPriceSurveyByFoodInstrumentIDs(foodInstrumentIDs As List(Of Integer)) As Dictionary(Of Integer, Decimal) Implements IFoodDataService.GetFormulaPeerGroupPriceSurveyByFoodInstrumentIDs
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetFormulaPeerGroupPriceSurveyByFoodInstrumentIDs(foodInstrumentIDs)
      End Function

      ''' <summary>
      ''' Returns one ManualTemplate by id, unchanged.
      ''' </summary>
      Public Function GetManualTemplate(id As Integer) As ManualTemplate Implements IFoodDataService.GetManualTemplate
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetManualTemplate(id)
      End Function
#End Region

#Region " Compliance Buy Functions "
      ''' <summary>
      ''' Takes no arguments and returns the client's MedicalReason list as is.
      ''' </summary>
      Public Function GetMedicalReason() As List(Of MedicalReason) Implements IFoodDataService.GetMedicalReason
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetMedicalReason()
      End Function

      ''' <summary>
      ''' MedicalDocumentationDetailIDList is ByRef, so a list the client assigns to it replaces the
      ''' caller's reference after the call. The Integer result comes back separately.
      ''' </summary>
      Public Function AddOrUpdateMedicalDocumentation(MedicalDocumentationObj As MedicalDocumentation, ByRef MedicalDocumentationDetailIDList As List(Of Integer)) As Integer Implements IFoodDataService.AddOrUpdateMedicalDocumentation
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.AddOrUpdateMedicalDocumentation(MedicalDocumentationObj, MedicalDocumentationDetailIDList)
      End Function

      ''' <summary>
      ''' The result is copied into a new List via ToList to fit the IList return type.
      ''' </summary>
      Public Function GetCurrentFoodInstrumentParticipations(FamilyID As Integer) As IList(Of Participation) Implements IFoodDataService.GetCurrentFoodInstrumentParticipations
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetCurrentFoodInstrumentParticipations(FamilyID).ToList()
      End Function
      ''' <summary>
      ''' The return type is a non-nullable Date; the wrapper passes on whatever value the client
      ''' returns.
      ''' </summary>
      Public Function GetMostRecentEBTReplacementDate(FamilyID As Integer) As Date Implements IFoodDataService.GetMostRecentEBTReplacementDate
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetMostRecentEBTReplacementDate(FamilyID)
      End Function

      ''' <summary>
      ''' Both IDs are forwarded as given, and the Integer result is the client's.
      ''' </summary>
      Public Function GetAverageMigrantParticipationJulyToJune(stateAgencyID As Integer, currentParticipationMonthID As Integer) As Integer Implements IFoodDataService.GetAverageMigrantParticipationJulyToJune
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetAverageMigrantParticipationJulyToJune(stateAgencyID, currentParticipationMonthID)
      End Function
      ''' <summary>
      ''' Looks up by IndividualID and an FDTU date together; the FoodPrescription is returned
      ''' unchanged.
      ''' </summary>
      Public Function GetFoodPrescriptionByFDTU(IndividualID As Integer, FDTU As Date) As FoodPrescription Implements IFoodDataService.GetFoodPrescriptionByFDTU
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetFoodPrescriptionByFDTU(IndividualID, FDTU)
      End Function
      ''' <summary>
      ''' Returns all documentation records for the individual, while GetActiveMedicalDocumentations
      ''' below adds an asOfDate.
      ''' </summary>
      Public Function GetAllMedicalDocumentations(individualID As Integer) As List(Of MedicalDocumentation) Implements IFoodDataService.GetAllMedicalDocumentations
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetAllMedicalDocumentations(individualID)
      End Function
      ''' <summary>
      ''' Single-record lookup by ID, with no conversion.
      ''' </summary>
      Public Function GetMedicalDocumentation(ID As Integer) As MedicalDocumentation Implements IFoodDataService.GetMedicalDocumentation
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetMedicalDocumentation(ID)
      End Function
      ''' <summary>
      ''' asOfDate is forwarded as given; the choice of which records count as active is made by the
      ''' client call, not here.
      ''' </summary>
      Public Function GetActiveMedicalDocumentations(individualID As Integer, asOfDate As Date) As List(Of MedicalDocumentation) Implements IFoodDataService.GetActiveMedicalDocumentations
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetActiveMedicalDocumentations(individualID, asOfDate)
      End Function
      ''' <summary>
      ''' Returns the nested ContainsSubcategory type declared on MedicalDocumentation, forwarded
      ''' unchanged.
      ''' </summary>
      Public Function IsInExistingMedicalDocumentation(individualID As Integer, prescriptionDate As Date, foodSubcategoryID As Integer) As MedicalDocumentation.ContainsSubcategory Implements IFoodDataService.IsInExistingMedicalDocumentation
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.IsInExistingMedicalDocumentation(individualID, prescriptionDate, foodSubcategoryID)
      End Function
      ''' <summary>
      ''' Serial numbers here are Integer? rather than the Decimal used by the food-instrument range
      ''' calls above. Every criterion except FamilyID is nullable and is forwarded as given,
      ''' Nothing included.
      ''' </summary>
      Public Function GetAllFoodInstrumentsBySearchCriteria(FamilyID As Integer, SerialNumber As Integer?, StartingSerialNumber As Integer?, EndingSerialNumber As Integer?, StartingPrintedDate As Date?, EndingPrintedDate As Date?) As List(Of FoodInstrument) Implements IFoodDataService.GetAllFoodInstrumentsBySearchCriteria
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            CreateServiceClient()
         End If
         Return m_Svc.GetAllFoodInstrumentsBySearchCriteria(FamilyID, SerialNumber, StartingSerialNumber, EndingSerialNumber, StartingPrintedDate, EndingPrintedDate)
      End Function
#End Region

#End Region


   End Class

End Namespace
