' Declares the data operations the application runs for vendors and the records tied to them:
' owners and parents, authorizations, price and inventory surveys, peer groups, geographic areas,
' food baskets, monitoring visits, complaints, investigations, violations, appeals, compliance
' buys, risk analysis, communications, TIP reports, farmers markets and forms. It has no state or
' behaviour of its own, so code written against it can run over any implementing class, a test
' double included. Reads return model objects, lists or tuples. InsertOrUpdate members take a
' model and return the saved model or an Integer. Some calls chain, with keys from one result
' feeding the next call.
Namespace Crossroads.Model

''' <summary>
''' What the application calls on the VendorDataService; VendorDataServiceWrapper implements it over the
''' generated WCF client.
''' </summary>
Public Interface IVendorDataService
    ''' <summary>
    ''' Returns IList rather than List, unlike most list readers here. A caller that needs List
    ''' members such as Sort, AddRange or FindAll must first copy the result into a List.
    ''' </summary>
    Function GetFormulaSupplierToAutomatedProcess() As System.Collections.Generic.IList(Of Crossroads.Model.FormulaSupplierToAutomatedProcess)
    ''' <summary>
    ''' Both bounds are Nullable(Of Date), so a caller may pass Nothing for either one. The elements
    ''' are VendorPriceSurveyOverpayment records.
    ''' </summary>
    Function GetVendorFoodInstrumentOverpayment(ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.VendorPriceSurveyOverpayment)
    ''' <summary>
    ''' UserID and StateAgencyID are nullable. SentList and EmailList are two separate integer
    ''' lists. OverpaymentAmounts maps each integer key to a nullable Decimal, so a key can be
    ''' present with no amount; a Dictionary holds each key once. The Boolean is the only outcome
    ''' returned to the caller.
    ''' </summary>
    Function SaveFoodInstrumentsCommunication(ByVal UserID As Nullable(Of Integer), ByVal StateAgencyID As Nullable(Of Integer), ByVal SentList As System.Collections.Generic.List(Of Integer), ByVal EmailList As List(Of Integer), ByVal OverpaymentAmounts As Dictionary(Of Integer, Decimal?)) As Boolean
    ''' <summary>
    ''' Looks up by the WIC ID string and returns one history record, not a list.
    ''' GetVendorWicIdHistoryByWicID does the same for the VendorWICIdHistory type, and
    ''' GetAllFarmersMarketVendorWICIdHistory returns a list.
    ''' </summary>
    Function GetFarmersMarketVendorWICIdHistorybyWICId(ByVal farmersMarketVendorWICId As System.String) As Crossroads.Model.FarmersMarketVendorWICIdHistory
    ''' <summary>
    ''' Returns an Integer, not the saved object. A caller that needs the stored record reads it
    ''' again through GetFormulaSupplierToAutomatedProcess.
    ''' </summary>
    Function SaveFormulaSupplierToAutomatedProcess(ByVal obj As Crossroads.Model.FormulaSupplierToAutomatedProcess) As Integer
    ''' <summary>
    ''' Takes both the queued communication and the template, and returns the merged result as one
    ''' String. Logging goes through the separate WriteToCommunicationLog family further down.
    ''' </summary>
    Function VendorCommunicationMailMerge(ByVal CommunicationQueue As Model.CommunicationQueue, ByVal CommunicationTemplate As Model.CommunicationTemplate) As String
    ''' <summary>
    ''' Returns a Tuple of two FoodAnalysisSummaryItem lists, read as Item1 and Item2. The signature
    ''' gives them no names, so callers must keep the positional meaning the implementation assigns.
    ''' MinimumDaysRequired and MaximumDaysToAnalyze are plain Integers, and the type sets no range
    ''' on them.
    ''' </summary>
    Function GetPriceSurveyFoodBasketAnalysisStatistics(ByVal VendorId As Integer, ByVal FoodBasketID As Integer, ByVal MinimumDaysRequired As Integer, ByVal MaximumDaysToAnalyze As Integer) As Tuple(Of System.Collections.Generic.List(Of Crossroads.Model.FoodAnalysisSummaryItem), System.Collections.Generic.List(Of Crossroads.Model.FoodAnalysisSummaryItem))
    ''' <summary>
    ''' Takes the same parameters and returns the same two-list tuple as
    ''' GetPriceSurveyFoodBasketAnalysisStatistics. A caller can therefore switch between the two
    ''' without changing how it unpacks Item1 and Item2.
    ''' </summary>
    Function GetPeerFoodBasketAnalysisStatistics(ByVal VendorId As Integer, ByVal FoodBasketID As Integer, ByVal MinimumDaysRequired As Integer, ByVal MaximumDaysToAnalyze As Integer) As Tuple(Of System.Collections.Generic.List(Of Crossroads.Model.FoodAnalysisSummaryItem), System.Collections.Generic.List(Of Crossroads.Model.FoodAnalysisSummaryItem))
    ''' <summary>
    ''' Returns a single VendorOperation for the vendor. GetVendorOperation below reads one by its
    ''' own operation ID instead.
    ''' </summary>
    Function GetCurrentVendorOperation(ByVal VendorID As Integer) As Crossroads.Model.VendorOperation
    ''' <summary>
    ''' Returns a VendorAuthorization, the same type as GetCurrentVendorAuthorization and
    ''' BeginReauthorization, so the result can go straight into UpdateVendorAuthorization.
    ''' </summary>
    Function GetReAuthorization(ByVal VendorID As Integer) As Crossroads.Model.VendorAuthorization
    ''' <summary>
    ''' The event type filter and both dates are nullable, so a caller may pass Nothing for any of
    ''' them.
    ''' </summary>
    Function GetVendorEventHistory(ByVal VendorID As Integer, ByVal Filter As Nullable(Of Crossroads.Model.VendorEventType), ByVal FromDate As Date?, ByVal ToDate As Date?) As Collections.Generic.List(Of Crossroads.Model.VendorEvent)
    ''' <summary>
    ''' Returns a count as a plain Integer, with no list of the participants behind it.
    ''' </summary>
    Function GetUniqueParticipanctsServed(ByVal VendorID As Integer) As Integer
    ''' <summary>
    ''' VendorID is Integer?, so the check can be called with no vendor ID at all. The address and
    ''' name are the other inputs, and the result is a list that can hold several vendors.
    ''' </summary>
    Function FindDuplicateVendors(ByVal VendorID As Integer?, ByVal Address As Model.Address, ByVal Name As String) As System.Collections.Generic.List(Of Crossroads.Model.Vendor)
    Function GetVendorWicIdHistoryByWicID(ByVal VendorWicId As System.String) As Crossroads.Model.VendorWICIdHistory
    ''' <summary>
    ''' Takes the same SNAP ID and vendor ID as SNAPIDCheck. This member returns the matching Vendor
    ''' object, while SNAPIDCheck returns only a Boolean. Use this one when the other vendor itself
    ''' is needed.
    ''' </summary>
    Function DuplicateSNAPIDCheck(ByVal SNAPID As String, ByVal VendorID As Integer) As Crossroads.Model.Vendor
    Function SNAPIDCheck(ByVal SNAPID As String, ByVal VendorID As Integer) As Boolean
    ''' <summary>
    ''' The owner search and the parent-owner search take the same first and last name strings. Both
    ''' return DuplicateOwner lists, so one result display can serve either search.
    ''' </summary>
    Function DuplicateVendorOwnerSearch(ByVal FirstName As String, ByVal LastName As String) As System.Collections.Generic.List(Of Model.DuplicateOwner)
    Function DuplicateVendorParentOwnerSearch(ByVal FirstName As String, ByVal LastName As String) As System.Collections.Generic.List(Of Model.DuplicateOwner)
    ''' <summary>
    ''' Saves an owner together with its vendor and link record in one call, and returns the saved
    ''' VendorOwner. By contrast, InsertOrUpdateVendorOwner takes only the owner and returns an
    ''' Integer.
    ''' </summary>
    Function InsertOrUpdateVendorPortalVendorOwner(ByVal Vendor As Model.Vendor, ByVal VendorOwner As Model.VendorOwner, ByVal VendortoVendorOwner As Model.VendorToVendorOwner) As Model.VendorOwner
    ''' <summary>
    ''' AssessmentAnswers is ByRef, so the implementation may assign a different list to the
    ''' caller's variable. Read that variable again after the call rather than keeping a reference
    ''' to the earlier list. VendorStatus is a bare Integer, and the two slot override flags are
    ''' plain Booleans.
    ''' </summary>
    Function InsertOrUpdateVendorPortalVendor(ByVal VendorStatus As Integer, ByVal Vendor As Crossroads.Model.Vendor, ByVal Address As Crossroads.Model.Address, ByVal VendorOperations As Crossroads.Model.VendorOperation, ByVal VendorHoursOfOperations As System.Collections.Generic.List(Of Crossroads.Model.HoursOfOperation), ByVal VendorOwners As System.Collections.Generic.List(Of Crossroads.Model.VendorOwner), ByVal VendortoVendorOwners As System.Collections.Generic.List(Of Crossroads.Model.VendorToVendorOwner), ByVal VendorOperationToStates As System.Collections.Generic.List(Of Crossroads.Model.VendorOperationToState), ByVal SlotOverrideRequired As Boolean, ByVal SlotOverrideAuthorized As Boolean, ByRef AssessmentAnswers As List(Of Model.AssessmentAnswer)) As Crossroads.Model.Vendor
    ''' <summary>
    ''' Needs both the vendor ID and the operation ID to save the state links, and reports only a
    ''' Boolean.
    ''' </summary>
    Function InsertOrUpdateVendorPortalVendorOperationStates(ByVal VendorID As Integer, ByVal VendorOperationID As Integer, ByVal VendorOperationToStates As Collections.Generic.List(Of Model.VendorOperationToState)) As Boolean
    ''' <summary>
    ''' Has the same parameter list as InsertOrUpdateVendorPortalVendor, including the ByRef
    ''' AssessmentAnswers. Any implementing class must match each signature exactly, so a change to
    ''' one of them touches every implementation.
    ''' </summary>
    Function InsertOrUpdateVendor(ByVal VendorStatus As Integer, ByVal Vendor As Crossroads.Model.Vendor, ByVal Address As Crossroads.Model.Address, ByVal VendorOperations As Crossroads.Model.VendorOperation, ByVal VendorHoursOfOperations As System.Collections.Generic.List(Of Crossroads.Model.HoursOfOperation), ByVal VendorOwners As System.Collections.Generic.List(Of Crossroads.Model.VendorOwner), ByVal VendortoVendorOwners As System.Collections.Generic.List(Of Crossroads.Model.VendorToVendorOwner), ByVal VendorOperationToStates As System.Collections.Generic.List(Of Crossroads.Model.VendorOperationToState), ByVal SlotOverrideRequired As Boolean, ByVal SlotOverrideAuthorized As Boolean, ByRef AssessmentAnswers As List(Of Model.AssessmentAnswer)) As Crossroads.Model.Vendor
    ''' <summary>
    ''' A Sub, so it returns no value for the caller to check. The WIC ID is a String, the same form
    ''' the WIC ID lookups below take.
    ''' </summary>
    Sub AddNewVendorWicID(ByVal VendorID As Integer, ByVal WicId As String)
    ''' <summary>
    ''' A Dictionary holds each String key once, so each string maps to exactly one Integer in the
    ''' result.
    ''' </summary>
    Function GetVendorDictionary() As System.Collections.Generic.Dictionary(Of String, Integer)
    ''' <summary>
    ''' Reads one vendor's WIC ID history. Either date bound may be passed as Nothing.
    ''' </summary>
    Function GetVendorWicIdHistory(ByVal VendorID As Integer, ByVal StartDate As Date?, ByVal EndDate As Date?) As Collections.Generic.List(Of Crossroads.Model.VendorWICIdHistory)
    ''' <summary>
    ''' GetVendorOnlyByWicID has this same signature and return type; the interface gives no
    ''' difference between the two beyond their names.
    ''' </summary>
    Function GetVendorByWicID(ByVal _WicID As String) As Crossroads.Model.Vendor
    Function GetVendorBySNAPID(ByVal _SNAPID As String) As Crossroads.Model.Vendor
    Function GetVendor(ByVal _VendorID As Integer) As Crossroads.Model.Vendor
    ''' <summary>
    ''' Returns every vendor as a List. GetAllVendorsByStateAgency and GetAllAuthorizedVendors
    ''' return narrower lists of the same type.
    ''' </summary>
    Function GetAllVendors() As System.Collections.Generic.List(Of Crossroads.Model.Vendor)
    Function GetAllVendorsByStateAgency(ByVal StateID As Integer) As Collections.Generic.List(Of Crossroads.Model.Vendor)
    ''' <summary>
    ''' Returns the vendor-to-owner link records. Their IDs, with the owner IDs, are what
    ''' DeleteVendorOwner needs.
    ''' </summary>
    Function GetVendorToVendorOwners(ByVal _VendorID As Integer) As Collections.Generic.List(Of Crossroads.Model.VendorToVendorOwner)
    Function GetVendorContactPersons(ByVal _VendorID As Integer) As Collections.Generic.List(Of Crossroads.Model.VendorContactPerson)
    Function GetVendorOwners(ByVal _VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorOwner)
    ''' <summary>
    ''' VendorParent is ByRef and is also the return value, so after the call both the argument
    ''' variable and the result may refer to the saved parent. Use one of them consistently.
    ''' InsertOrUpdateVendorContactPerson, InsertOrUpdateVendorParentOwner and SaveVendorSignature
    ''' follow the same ByRef pattern.
    ''' </summary>
    Function InsertOrUpdateVendorParent(ByRef VendorParent As Crossroads.Model.VendorParent) As Crossroads.Model.VendorParent
    Function GetVendorParentAll() As System.Collections.Generic.List(Of Crossroads.Model.VendorParent)
    ''' <summary>
    ''' Takes one parent ID and returns a list of VendorParent records, not vendors.
    ''' </summary>
    Function GetVendorParentExistingMatches(ByVal VendorParentID As Integer) As Collections.Generic.List(Of Crossroads.Model.VendorParent)
    ''' <summary>
    ''' Takes no arguments, so the caller cannot narrow it to a chosen parent. As a Sub, it returns
    ''' nothing to check.
    ''' </summary>
    Sub DeleteUnapprovedAndUnassociatedVendorParents()
    ''' <summary>
    ''' Returns an Integer. GetCurrentVendorPhysicalAddress and GetVendorPhysicalAddressHistory read
    ''' back the same Address type.
    ''' </summary>
    Function UpdateVendorPhysicalAddress(ByVal VendorID As Integer, ByVal Address As Model.Address) As Integer
    Function GetCurrentVendorPhysicalAddress(ByVal VendorID As Integer) As Model.Address
    ''' <summary>
    ''' Uses the same Address type as the vendor readers, keyed by a clinic ID instead.
    ''' </summary>
    Function GetCurrentClinicPhysicalAddress(ByVal ClinicID As Integer) As Model.Address
    ''' <summary>
    ''' Returns IList, so List-only members need a copy into a List first.
    ''' </summary>
    Function GetVendorPhysicalAddressHistory(ByVal VendorID As Integer) As System.Collections.Generic.IList(Of Model.Address)
    ''' <summary>
    ''' Address, phone and person saves each take the model and return only an Integer.
    ''' </summary>
    Function InsertOrUpdateAddress(ByVal Address As Crossroads.Model.Address) As Integer
    Function InsertOrUpdatePhone(ByVal Phone As Crossroads.Model.Phone) As Integer
    Function InsertOrUpdatePerson(ByVal Person As Crossroads.Model.Person) As Integer
    ''' <summary>
    ''' A Sub, unlike the neighbouring saves, so no key or saved object comes back. Read the hours
    ''' again through GetHoursOfOperation.
    ''' </summary>
    Sub InsertOrUpdateHoursOfOperation(ByVal _HoursOfOperation As Crossroads.Model.HoursOfOperation)
    Function GetVendorOperation(ByVal VendorOperationID As Integer) As Crossroads.Model.VendorOperation
    Function GetHoursOfOperation(ByVal _VendorOperationID As Integer) As Collections.Generic.List(Of Crossroads.Model.HoursOfOperation)
    ''' <summary>
    ''' Returns plain Strings rather than model objects.
    ''' </summary>
    Function GetVendorParentVendorSortFields(ByVal VendorParentID As Integer) As Collections.Generic.List(Of String)
    ''' <summary>
    ''' The task is found by a related record ID plus an Integer task type, and the result is one
    ''' WICTask.
    ''' </summary>
    Function GetWICTask(ByVal VendorRelatedID As Integer, ByVal TaskType As Integer) As Crossroads.Model.WICTask
    Function InsertOrUpdateVendorContactPerson(ByRef VendorContactPerson As Crossroads.Model.VendorContactPerson) As Crossroads.Model.VendorContactPerson
    ''' <summary>
    ''' Deletes by contact person ID. GetVendorContactPersonByPerson below looks one up by the
    ''' underlying PersonID instead.
    ''' </summary>
    Sub DeleteVendorContactPerson(ByVal VendorContactPersonID As Integer)
    Function GetVendorContactPerson(ByVal VendorContactPersonID As Integer) As Crossroads.Model.VendorContactPerson
    Function GetVendorContactPersonByPerson(ByVal PersonID As Integer) As Crossroads.Model.VendorContactPerson
    ''' <summary>
    ''' Returns the saved link object, while InsertOrUpdateVendorOwner on the next line returns only
    ''' an Integer.
    ''' </summary>
    Function InsertOrUpdateVendorToVendorOwner(ByVal VendorToVendorOwner As Crossroads.Model.VendorToVendorOwner) As Crossroads.Model.VendorToVendorOwner
    Function InsertOrUpdateVendorOwner(ByVal VendorOwner As Crossroads.Model.VendorOwner) As Integer
    ''' <summary>
    ''' Needs both the link ID and the owner ID, so the caller must hold both, for example from a
    ''' VendorToVendorOwner record.
    ''' </summary>
    Sub DeleteVendorOwner(ByVal VendorToVendorOwnerID As Integer, ByVal VendorOwnerID As Integer)
    Function GetVendorOwner(ByVal VendorOwnerID As Integer) As Crossroads.Model.VendorOwner
    Function InsertOrUpdateVendorParentOwner(ByRef VendorParentOwner As Crossroads.Model.VendorParentOwner) As Crossroads.Model.VendorParentOwner
    ''' <summary>
    ''' Unlike DeleteVendorOwner, takes only the parent owner ID.
    ''' </summary>
    Sub DeleteVendorParentOwner(ByVal VendorParentOwnerID As Integer)
    Function GetVendorParent(ByVal VendorParentID As Integer) As Crossroads.Model.VendorParent
    ''' <summary>
    ''' Returns the Vendor records under one parent. GetVendorParentVendorSortFields takes the same
    ''' parent ID and returns Strings.
    ''' </summary>
    Function GetVendorParentVendors(ByVal VendorParentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Vendor)
    Function GetVendorParentContactPersons(ByVal _VendorParentID As Integer) As Collections.Generic.List(Of Crossroads.Model.VendorContactPerson)
    ''' <summary>
    ''' Returns the full authorization list for a vendor. GetCurrentVendorAuthorization returns just
    ''' one.
    ''' </summary>
    Function GetVendorAuthorizationHistory(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorAuthorization)
    Function GetCurrentVendorAuthorization(ByVal VendorID As Integer) As Crossroads.Model.VendorAuthorization
    ''' <summary>
    ''' CurrentExpirationDate is a non-nullable Date, so the caller must supply a real date. The
    ''' address is passed in with it, and the new VendorAuthorization comes back.
    ''' </summary>
    Function BeginReauthorization(ByVal VendorID As Integer, ByVal CurrentExpirationDate As Date, ByVal address As Crossroads.Model.Address) As Crossroads.Model.VendorAuthorization
    ''' <summary>
    ''' Steps are listed by authorization ID. Single steps are read by their own ID and saved
    ''' through UpdateVendorAuthorizationStep, which returns the updated step.
    ''' </summary>
    Function GetVendorAuthorizationSteps(ByVal VendorAuthorizationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorAuthorizationStep)
    Function GetVendorAuthorizationStep(ByVal VendorAuthorizationStepID As Integer) As Crossroads.Model.VendorAuthorizationStep
    ''' <summary>
    ''' Unlike the vendor save members, this one takes AssessmentAnswers ByVal. The implementation
    ''' cannot replace the caller's list variable, though it can still change the list's contents.
    ''' IsReauthorizing and the two slot override flags are separate Booleans.
    ''' </summary>
    Function CreateNewVendorAuthorization(ByVal VendorID As Integer, ByVal VendorOperationID As Integer, ByVal AssessmentAnswers As List(Of Model.AssessmentAnswer), ByVal IsReauthorizing As Boolean, ByVal SlotOverrideRequired As Boolean, ByVal SlotOverrideAuthorized As Boolean, ByVal Address As Model.Address) As Crossroads.Model.VendorAuthorization
    ''' <summary>
    ''' Returns an Integer. InsertVendorPortalUploadInformation takes the same
    ''' VendorAuthorizationToScannedDocument type.
    ''' </summary>
    Function SaveScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.VendorAuthorizationToScannedDocument) As Integer
    Function InsertOrUpdateVendorOperation(ByVal VendorOperation As Crossroads.Model.VendorOperation) As Integer
    Function UpdateVendorAuthorizationStep(ByVal VendorAuthorizationStep As Crossroads.Model.VendorAuthorizationStep) As Crossroads.Model.VendorAuthorizationStep
    Function GetVendorAuthorization(ByVal VendorAuthorizationID As Integer) As Crossroads.Model.VendorAuthorization
    ''' <summary>
    ''' Returns the updated authorization, so callers can continue with the returned object rather
    ''' than the one they passed in.
    ''' </summary>
    Function UpdateVendorAuthorization(ByVal VendorAuthorization As Crossroads.Model.VendorAuthorization) As Crossroads.Model.VendorAuthorization
    Function GetAllVendorAuthorizations() As System.Collections.Generic.List(Of Crossroads.Model.VendorAuthorization)
    Function GetAllPeerGroupAssignments() As System.Collections.Generic.List(Of Crossroads.Model.PeerGroupAssignment)
    Function GetAllVendorOperations() As List(Of Model.VendorOperation)
    ''' <summary>
    ''' AddOrUpdateVendorTermination and AddOrUpdateVendorCommunicationTemplate return an Integer,
    ''' like the InsertOrUpdate members that return keys.
    ''' </summary>
    Function AddOrUpdateVendorTermination(ByVal VendorTermination As Model.VendorTermination) As Integer
    Function AddOrUpdateVendorCommunicationTemplate(ByVal VendorCommunicationTemplate As Model.VendorCommunicationTemplate) As Integer
    ''' <summary>
    ''' Returns a Vendor. The InsertOrUpdateVendor members also take the address, operation, hours
    ''' and owners in the same call.
    ''' </summary>
    Function UpdateVendor(ByVal Vendor As Model.Vendor) As Model.Vendor
    ''' <summary>
    ''' Takes the same VendorSearchFilter as VendorSearch, so a total and its list of results can be
    ''' drawn from one filter object.
    ''' </summary>
    Function GetVendorSearchCount(ByVal filter As Crossroads.Model.VendorSearchFilter) As Integer
    Function VendorSearch(ByVal filter As Crossroads.Model.VendorSearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.VendorSearchResult)
    ''' <summary>
    ''' The vendor ID arrives as a String, not an Integer, and _UseLike picks between two matching
    ''' modes. The result is a list even when one vendor matches.
    ''' </summary>
    Function SearchVendorByID(ByVal _VendorID As String, ByVal _UseLike As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.Vendor)
    ''' <summary>
    ''' Each of these two checks answers one yes-or-no question for a UPC ID. A caller testing
    ''' whether a UPC is referenced needs both, one for minimum inventory definitions and one for
    ''' price surveys.
    ''' </summary>
    Function UPCExistsInMinimumInventoryDefinition(ByVal UPCId As Integer) As Boolean
    Function UPCExistsInPriceSurvey(ByVal UPCId As Integer) As Boolean
    Function GetPriceSurvey(ByVal priceSurveyId As Integer) As Crossroads.Model.PriceSurvey
    ''' <summary>
    ''' The current survey and the unsubmitted survey are separate reads for the same vendor ID, and
    ''' each returns one PriceSurvey.
    ''' </summary>
    Function GetCurrentPriceSurvey(ByVal vendorId As Integer) As Crossroads.Model.PriceSurvey
    Function GetUnsubmittedPriceSurvey(ByVal vendorId As Integer) As Crossroads.Model.PriceSurvey
    ''' <summary>
    ''' The all-surveys read and the submitted-only read return PriceSurveySearchResult rows, not
    ''' full PriceSurvey objects. Use GetPriceSurvey to load one in full.
    ''' </summary>
    Function GetPriceSurveysByVendor(ByVal vendorId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveySearchResult)
    Function GetSubmittedPriceSurveysByVendor(ByVal vendorId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveySearchResult)
    Function SearchPriceSurveys(ByVal PriceSurveySearch As Crossroads.Model.PriceSurveySearch) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveySearchResult)
    ''' <summary>
    ''' The three UPC readers narrow step by step: by survey; then by survey and peer group; then by
    ''' survey, peer group, food category and subcategory.
    ''' </summary>
    Function GetPriceSurveyUpcsByPriceSurveyId(ByVal priceSurveyId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyUpc)
    Function GetPriceSurveyUpcsByPriceSurveyIdAndAllUpcs(ByVal priceSurveyId As Integer, ByVal PeerGroupID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyUpc)
    Function GetPriceSurveyUpcsByPriceSurveyIdAndAllUpcsByFoodCategoryId(ByVal PriceSurveyId As Integer, ByVal PeerGroupID As Integer, ByVal FoodCategoryId As Integer, ByVal FoodSubcategoryId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyUpc)
    ''' <summary>
    ''' Both required-category readers take a peer group ID. One returns categories and the other
    ''' subcategories.
    ''' </summary>
    Function GetRequiredFoodCategories(ByVal PeerGroupId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodCategory)
    Function GetRequiredFoodSubcategories(ByVal PeerGroupId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory)
    ''' <summary>
    ''' The UPC IDs to delete travel in the same call as the survey they belong to.
    ''' CascadeToSelectedVendors and ExcludeMainPriceSurveySave are independent Boolean switches.
    ''' SystemNewApplicantPriceAcceptanceMethodsId is a configuration value the caller must supply.
    ''' The Integer result is the only value returned.
    ''' </summary>
    Function InsertOrUpdatePriceSurveyAndTrimUpcs(ByVal PriceSurvey As Crossroads.Model.PriceSurvey, ByVal PriceSurveyUpcIDsToDelete As System.Collections.Generic.List(Of Integer), ByVal CascadeToSelectedVendors As Boolean, ByVal SystemNewApplicantPriceAcceptanceMethodsId As Integer, ByVal ExcludeMainPriceSurveySave As Boolean) As Integer
    ''' <summary>
    ''' The upload log has its own save, which returns an Integer, separate from the survey save
    ''' above.
    ''' </summary>
    Function InsertOrUpdatePriceSurveyUploadLog(ByVal PriceSurveyUploadLog As Crossroads.Model.PriceSurveyUploadLog) As Integer
    ''' <summary>
    ''' Takes a list of vendor IDs, a survey ID and a nullable effective date, and returns one
    ''' Boolean for the whole list rather than one per vendor.
    ''' </summary>
    Function ValidatePriceSurveyEffectiveDateUnique(ByVal VendorIDs As System.Collections.Generic.List(Of Integer), ByVal PriceSurveyId As Integer, ByVal EffectiveDate As System.Nullable(Of Date)) As Boolean
    ''' <summary>
    ''' SoftDeletePriceSurvey and DeletePriceSurvey take the same single survey ID, and neither
    ''' returns a value; only the name tells them apart.
    ''' </summary>
    Sub SoftDeletePriceSurvey(ByVal priceSurveyID As Integer)
    Sub DeletePriceSurvey(ByVal priceSurveyID As Integer)
    Function GetPriceSurveyValidationResults(ByVal Filter As Crossroads.Model.PriceSurveyValidationFilter) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyValidationSearchResult)
    ''' <summary>
    ''' Returns completed inventory surveys for a vendor. GetCurrentInventorySurvey returns one
    ''' survey for the same vendor ID.
    ''' </summary>
    Function GetAllCompletedInventorySurveys(ByVal vendorId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.InventorySurvey)
    ''' <summary>
    ''' Answers for a peer group and food subcategory pair; both IDs are needed.
    ''' </summary>
    Function IsCategoryMinimum(ByVal PeerGroupID As Integer, ByVal FoodSubCategoryID As Integer) As Boolean
    Function GetCurrentInventorySurvey(ByVal vendorId As Integer) As Crossroads.Model.InventorySurvey
    Function GetInventorySurvey(ByVal InventorySurveyId As Integer) As Crossroads.Model.InventorySurvey
    ''' <summary>
    ''' The inventory survey save and its scanned-file save both return the saved object rather than
    ''' an Integer key.
    ''' </summary>
    Function InsertOrUpdateInventorySurvey(ByVal InventorySurvey As Crossroads.Model.InventorySurvey) As Crossroads.Model.InventorySurvey
    Function SaveInventorySurveyScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.InventorySurveyToScannedDocument) As Crossroads.Model.InventorySurveyToScannedDocument
    ''' <summary>
    ''' Returns a Boolean. The geographic area and definition deletes below are Subs with no result.
    ''' </summary>
    Function DeleteInventorySurvey(ByVal InventorySurveyID As Integer) As Boolean
    Function InsertOrUpdateGeographicArea(ByVal GeographicArea As Crossroads.Model.GeographicArea) As Crossroads.Model.GeographicArea
    Sub DeleteGeographicArea(ByVal GeographicAreaID As Integer)
    ''' <summary>
    ''' Takes and returns a whole list, so area definitions are saved as a batch and the saved list
    ''' comes back.
    ''' </summary>
    Function InsertOrUpdateGeographicAreaDefinition(ByVal GeographicAreaDefinition As System.Collections.Generic.List(Of Crossroads.Model.GeographicAreaDefinition)) As System.Collections.Generic.List(Of Crossroads.Model.GeographicAreaDefinition)
    Sub DeleteGeographicAreaDefinition(ByVal GeographicAreaDefinitionID As Integer)
    Function GetAllGeographicAreaDefinition() As System.Collections.Generic.List(Of Crossroads.Model.GeographicAreaDefinition)
    Function GetAllGeographicArea() As System.Collections.Generic.List(Of Crossroads.Model.GeographicArea)
    ''' <summary>
    ''' ZipCode is a String, which keeps any leading zeros. CountyID is the other input, and one
    ''' GeographicArea comes back.
    ''' </summary>
    Function DetermineGeographicArea(ByVal CountyID As Integer, ByVal ZipCode As String) As Model.GeographicArea
    ''' <summary>
    ''' The vendor count and participant count are separate calls, each keyed by the area ID and
    ''' returning an Integer.
    ''' </summary>
    Function GetNumberOfVendorsInGeographicArea(ByVal GeographicAreaID As Integer) As Integer
    Function GetNumberOfParticipantsInGeographicArea(ByVal GeographicAreaID As Integer) As Integer
    ''' <summary>
    ''' These two Subs take no arguments, so the caller picks no target, and nothing is returned to
    ''' check.
    ''' </summary>
    Sub UpdateFoodBasketActiveStatus()
    Sub UpdateGeographicAreaParticipantsToVendors()
    ''' <summary>
    ''' Returns a String rather than a Boolean or a list.
    ''' </summary>
    Function CheckGeographicAreaForPeerGroup(ByVal GeographicAreaID As Integer) As String
    Function GetAllPeerGroups() As System.Collections.Generic.List(Of Model.PeerGroup)
    ''' <summary>
    ''' GetAllPeerGroups and this member return the same type; this one is the variant whose name
    ''' includes inactive groups.
    ''' </summary>
    Function GetAllPeerGroupsIncludingInactive() As List(Of Model.PeerGroup)
    Function GetPeerGroup(ByVal PeerGroupID As Integer) As Model.PeerGroup
    ''' <summary>
    ''' Criteria settings can be read as the active set, by an assigned ID or by their own ID, and
    ''' saved through InsertPeerGroupCriteriaSetting, which returns the saved setting.
    ''' </summary>
    Function GetActivePeerGroupCriteriaSettings() As Model.PeerGroupCriteriaSetting
    Function GetAssignedPeerGroupCriteriaSettings(ByVal _ID As Integer) As Model.PeerGroupCriteriaSetting
    Function GetPeerGroupCriteriaSetting(ByVal ID As Integer) As Model.PeerGroupCriteriaSetting
    Function InsertPeerGroupCriteriaSetting(ByVal Settings As Model.PeerGroupCriteriaSetting) As Model.PeerGroupCriteriaSetting
    ''' <summary>
    ''' Checks a group name and returns a Boolean, so call it before InsertOrUpdatePeerGroup when a
    ''' new name must not clash.
    ''' </summary>
    Function DuplicatePeerGroupCheck(ByVal _Name As String) As Boolean
    ''' <summary>
    ''' The group and its criteria are saved together, and only an Integer comes back.
    ''' </summary>
    Function InsertOrUpdatePeerGroup(ByVal _Group As Model.PeerGroup, ByVal _GroupCriteria As Model.PeerGroupCriteria) As Integer
    ''' <summary>
    ''' GetCriteria returns one PeerGroupCriteria for _ID, while GetCriterias returns a list for an
    ''' ID of the same type.
    ''' </summary>
    Function GetCriteria(ByVal _ID As Integer) As Model.PeerGroupCriteria
    Function GetCriteriaForAllPeerGroups() As System.Collections.Generic.List(Of Model.PeerGroupCriteria)
    Function GetPeerGroupCount() As Integer
    Function GetCriterias(ByVal _ID As Integer) As System.Collections.Generic.List(Of Model.PeerGroupCriteria)
    ''' <summary>
    ''' Takes the whole PeerGroup object rather than an ID, and reports a Boolean.
    ''' </summary>
    Function DeletePeerGroup(ByVal _PeerGroup As Model.PeerGroup) As Boolean
    Function AssignPeerGroup(ByVal _PeerGroupAssignment As Model.PeerGroupAssignment) As Integer
    ''' <summary>
    ''' The current assignment is read by vendor ID. AssignPeerGroup saves a new PeerGroupAssignment
    ''' and returns an Integer.
    ''' </summary>
    Function GetCurrentPeerGroupAssignment(ByVal VendorId As Integer) As Crossroads.Model.PeerGroupAssignment
    ''' <summary>
    ''' Returns a Tuple: Item1 is a single MassPeerGroupEvalItem for the vendor, and Item2 is a
    ''' Dictionary from Integer to Integer. GetMassPeerGroupEvalList returns the same item type in
    ''' bulk.
    ''' </summary>
    Function GetPeerGroupEvalList(ByVal VendorID As Integer) As System.Tuple(Of Model.MassPeerGroupEvalItem, System.Collections.Generic.Dictionary(Of Integer, Integer))
    Function GetMassPeerGroupEvalList(ByVal Filter As Model.MassPeerGroupEvalFilter) As System.Collections.Generic.List(Of Model.MassPeerGroupEvalItem)
    ''' <summary>
    ''' Takes a list of the items that GetMassPeerGroupEvalList returns, so a caller can read, edit
    ''' and send the list back in one Boolean-reporting call.
    ''' </summary>
    Function MassPeerGroupUpdate(ByVal _List As System.Collections.Generic.List(Of Model.MassPeerGroupEvalItem)) As Boolean
    Function GetVendorCountByPeerGroup(ByVal PeerGroupID As Integer) As Integer
    ''' <summary>
    ''' Returns VendorOperationToState rows, the type saved through
    ''' InsertOrUpdateVendorPortalVendorOperationStates.
    ''' </summary>
    Function GetAuthorizedStates(ByVal _VendorOperationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorOperationToState)
    Function GetVendorBankInfo(ByVal VendorID As Integer) As Crossroads.Model.VendorBankInfo
    ''' <summary>
    ''' Corporate bank information is keyed by vendor parent ID, while vendor bank information is
    ''' keyed by vendor ID.
    ''' </summary>
    Function GetCorporateBankInfo(ByVal VendorParentID As Integer) As Crossroads.Model.CorporateBankInfo
    Function InsertOrUpdateVendorBankInfo(ByVal VendorBankInfo As Model.VendorBankInfo) As Integer
    Function GetAllVendorBankInfo() As System.Collections.Generic.List(Of Model.VendorBankInfo)
    Function GetAllVendorContactPersons() As System.Collections.Generic.List(Of Model.VendorContactPerson)
    Function GetFoodBasket(ByVal FoodBasketId As Integer) As Model.FoodBasket
    Function GetAllFoodBaskets() As System.Collections.Generic.List(Of Model.FoodBasket)
    Function GetActiveFoodBaskets() As System.Collections.Generic.List(Of Model.FoodBasket)
    ''' <summary>
    ''' The basket save and the basket-detail save return the saved objects. Both deletes are Subs
    ''' keyed by ID.
    ''' </summary>
    Function InsertOrUpdateFoodBasket(ByVal FoodBasket As Model.FoodBasket) As Model.FoodBasket
    Function InsertOrUpdateFoodBasketDetail(ByVal FoodBasketDetail As Model.FoodBasketDetail) As Model.FoodBasketDetail
    Sub DeleteFoodBasketDetail(ByVal FoodBasketDetailID As Integer)
    Sub DeleteFoodBasket(ByVal FoodBasketID As Integer)
    Function GetAllFoodBasketDetailsByFoodBasket(ByVal FoodBasketID As Integer) As System.Collections.Generic.List(Of Model.FoodBasketDetail)
    Function GetAllFoodBasketDetails() As System.Collections.Generic.List(Of Model.FoodBasketDetail)
    ''' <summary>
    ''' Returns a Boolean that a caller can check before calling DeleteFoodBasket.
    ''' </summary>
    Function GetIsFoodBasketUsed(ByVal FoodBasketId As Integer) As Boolean
    ''' <summary>
    ''' Grocery and formula supplier lists come back as IList, and each save returns the saved
    ''' supplier.
    ''' </summary>
    Function GetAllGrocerySuppliers() As System.Collections.Generic.IList(Of Model.GrocerySupplier)
    Function InsertOrUpdateGrocerySupplier(ByVal _GrocerySupplier As Model.GrocerySupplier) As Model.GrocerySupplier
    Function GetGrocerySupplierByID(ByVal GrocerySupplierID As Integer) As Model.GrocerySupplier
    Function GetAllFormulaSuppliers() As System.Collections.Generic.IList(Of Model.FormulaSupplier)
    Function GetAllRebateFormulaSuppliers() As System.Collections.Generic.IList(Of Crossroads.Model.FormulaSupplier)
    Function InsertOrUpdateFormulaSupplier(ByVal _FormulaSupplier As Model.FormulaSupplier) As Model.FormulaSupplier
    Function GetFormulaSupplierByID(ByVal FormulaSupplierID As Integer) As Model.FormulaSupplier
    Function GetMonitoringVisit(ByVal MonitoringVisitID As Integer) As Crossroads.Model.MonitoringVisit
    Function GetMonitoringVisits(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonitoringVisit)
    Function InsertOrUpdateVendorMonitoringVisit(ByVal MonitoringVisit As Crossroads.Model.MonitoringVisit) As Crossroads.Model.MonitoringVisit
    Function GetMonitoringVisitObservationsByMonitoringVisit(ByVal MonitoringVisitId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonitoringVisitObservation)
    ''' <summary>
    ''' Returns the saved observation. GetMonitoringVisitObservationsByMonitoringVisit reads them
    ''' back as a list per visit.
    ''' </summary>
    Function InsertOrUpdateMontoringVisitObservation(ByVal MonitoringVisitObservation As Crossroads.Model.MonitoringVisitObservation) As Crossroads.Model.MonitoringVisitObservation
    Sub DeleteVendorMonitoringVisit(ByVal VendorMonitoringVisitID As Integer)
    ''' <summary>
    ''' ScannedDocument has no ByVal or ByRef keyword, and Visual Basic passes it ByVal by default.
    ''' The same holds for the other scanned-file Subs below.
    ''' </summary>
    Sub SaveMonitoringVisitScannedFileInformation(ScannedDocument As Model.MonitoringVisitToScannedDocument)
    ''' <summary>
    ''' Takes no vendor and returns an Integer.
    ''' </summary>
    Function VendorBatch_MonitoringVisitRoutineNotification() As Integer
    ''' <summary>
    ''' Takes both a vendor ID and an investigation ID, and returns CustomerServiceIssue records.
    ''' </summary>
    Function GetVendorCompliants(ByVal VendorID As Integer, ByVal InvestigationID As Integer) As System.Collections.Generic.List(Of Model.CustomerServiceIssue)
    ''' <summary>
    ''' Takes the issue list as a whole and returns nothing. Any link to an investigation must
    ''' already be set on the issues passed in.
    ''' </summary>
    Sub AssociateVendorComplaintsWithInvestigation(ByVal VendorComplaints As System.Collections.Generic.List(Of Model.CustomerServiceIssue))
    Function SearchVendorTrainingHistory(ByVal SearchCriteria As Model.VendorTrainingHistorySearchCriteria) As System.Collections.Generic.List(Of Model.VendorTrainingHistorySearchResult)
    ''' <summary>
    ''' Two day counts and a list of local agency IDs go in together, and compliance rows come back.
    ''' </summary>
    Function VendorTrainingComplianceSearch(ByVal AnnualTrainingDueDays As Integer, ByVal MandatoryTrainingDueDays As Integer, ByVal LocalAgencyIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Model.VendorTrainingComplianceSearchResult)
    ''' <summary>
    ''' Returns an Integer identifier for a new issue; it does not save an issue.
    ''' </summary>
    Function GetTheNextAvailableIssueIdentifier() As Integer
    Function GetCustomerServiceIssueParties(ByVal _VendorID As Integer) As System.Collections.Generic.List(Of Model.CustomerServiceIssueParty)
    Function GetCustomerServiceIssueComplaintee(ByVal IsComplaintee As Boolean) As System.Collections.Generic.List(Of Model.CustomerServiceIssue)
    Function GetCustomerServiceIssueAssignmentByID(ByVal AssignmentID As Integer) As Model.CustomerServiceIssueAssignment
    ''' <summary>
    ''' IsComplaintee picks which side of the issue the party ID is matched against.
    ''' </summary>
    Function GetCustomerServiceIssues(ByVal _IssuePartyID As Integer, ByVal IsComplaintee As Boolean) As System.Collections.Generic.List(Of Model.CustomerServiceIssue)
    Function GetVendorOnlyByWicID(ByVal _WicID As String) As Crossroads.Model.Vendor
    Function GetCustomerServiceIssue(ByVal IssueID As Integer) As Model.CustomerServiceIssue
    ''' <summary>
    ''' The issue, assignment and party saves each return the saved object.
    ''' </summary>
    Function InsertOrUpdateCustomerServiceIssue(ByVal _Issue As Model.CustomerServiceIssue) As Model.CustomerServiceIssue
    Function InsertOrUpdateCustomerServiceIssueAssignment(ByVal _CustomerServiceIssueAssignment As Model.CustomerServiceIssueAssignment) As Model.CustomerServiceIssueAssignment
    Function InsertOrUpdateCustomerServiceIssueParty(ByVal _Comment As Model.CustomerServiceIssueParty) As Model.CustomerServiceIssueParty
    Function GetCustomerServiceIssuePartyByID(ByVal CustomerServicePartyID As Integer) As Model.CustomerServiceIssueParty
    Function GetCustomerServiceIssueTypes() As System.Collections.Generic.List(Of Model.Lookup.CustomerServiceIssueType)
    Function GetCustomerServiceIssueStatuses() As Collections.Generic.List(Of Model.Lookup.CustomerServiceIssueStatus)
    ''' <summary>
    ''' Takes the same CustomerServiceIssueSearchCriteria as GetCustomerServiceIssueCount, so a
    ''' count and a result list can come from one criteria object.
    ''' </summary>
    Function SearchCustomerServiceIssue(ByVal SearchCriteria As Model.CustomerServiceIssueSearchCriteria) As System.Collections.Generic.List(Of Model.CustomerServiceIssue)
    Function GetCustomerServiceIssueCount(ByVal SearchCriteria As Model.CustomerServiceIssueSearchCriteria) As Integer
    ''' <summary>
    ''' Each reported-by and reported-about party has its own parameter. The ID parameters are
    ''' nullable, so a caller can pass Nothing for any party it does not have. ReportedByAnonymouse
    ''' is a plain Boolean.
    ''' </summary>
    Function GetCustomerServiceIssueToBeAssociated(ByVal ReportedByFamilyID As Integer?, ByVal ReportedByVendorID As Integer?, ByVal ReportedByWICStaffID As Integer?, ByVal ReportedByOther As String, ByVal ReportedByAnonymouse As Boolean, ByVal ReportedAboutFamilyID As Integer?, ByVal ReportedAboutVendorID As Integer?, ByVal ReportedAboutWICStaffID As Integer?, ByVal ReportedAboutOther As String, ByVal ReportedAboutPolicyAndProcedure As String, ByVal ReportedAboutStateID As Integer?, ByVal ReportedAboutLocalAgencyID As Integer?, ByVal ReportedAboutClinicID As Integer?) As System.Collections.Generic.List(Of Crossroads.Model.CustomerServiceIssue)
    Function GetInvestigationByVendorViolation(ByVal VendorViolationId As Integer) As Crossroads.Model.Investigation
    ''' <summary>
    ''' Investigations can be read by their own ID, by vendor, open-only by vendor, or through a
    ''' linked vendor violation, compliance buy or inventory audit.
    ''' </summary>
    Function GetInvestigation(ByVal InvestigationID As Integer) As Model.Investigation
    Function GetInvestigations(ByVal VendorID As Integer) As Collections.Generic.List(Of Model.Investigation)
    Function GetOpenInvestigations(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Model.Investigation)
    Function IsInvestigationClosed(ByVal InvestigationID As Integer) As Boolean
    Function InsertOrUpdateVendorInvestigation(ByVal VendorInvestigation As Model.Investigation) As Model.Investigation
    Sub DeleteVendorInvestigation(ByVal VendorInvestigationID As Integer)
    ''' <summary>
    ''' Needs the investigation ID and the whole InvestigationAction object, not an action ID.
    ''' </summary>
    Sub DeleteVendorInvestigationAction(ByVal InvestigationID As Integer, ByVal InvestigationAction As Model.InvestigationAction)
    Function GetInvestigators() As System.Collections.Generic.List(Of Model.InvestigationPerson)
    Sub SaveInvestigationScannedFileInformation(ScannedDocument As Model.InvestigationToScannedDocument)
    ''' <summary>
    ''' GetNewInvestigationCaseNumber and GetLatestInvestigationCaseNumber both return the case
    ''' number as a String for a vendor ID.
    ''' </summary>
    Function GetNewInvestigationCaseNumber(ByVal VendorID As Integer) As String
    Function GetLatestInvestigationCaseNumber(ByVal VendorID As Integer) As String
    Function GetInvestigationByComplianceBuy(ByVal ComplianceBuyID As Integer) As Crossroads.Model.Investigation
    ''' <summary>
    ''' Takes a list of vendor IDs and one risk analysis ID, and returns nothing.
    ''' </summary>
    Sub CreateNewInvestigationsFromRiskAnalysis(ByVal VendorIDs As System.Collections.Generic.List(Of Integer), ByVal VendorRiskAnalysisID As Integer)
    Function GetInvestigationByInventoryAudit(ByVal InventoryAuditID As Integer) As Crossroads.Model.Investigation
    ''' <summary>
    ''' Returns an Investigation object. GetOpenInvestigationIDByVendorID and
    ''' HasExistingOpenInvestigation cover the same question, returning an Integer and a Boolean.
    ''' </summary>
    Function GetExistingOpenInvestigation(ByVal VendorID As Integer) As Crossroads.Model.Investigation
    ''' <summary>
    ''' ActiveOnly is Nullable(Of Boolean), so a caller can pass True, False or Nothing.
    ''' </summary>
    Function GetViolations(ByVal ActiveOnly As Nullable(Of Boolean)) As System.Collections.Generic.List(Of Crossroads.Model.Violation)
    Function GetViolation(ByVal ViolationID As Integer) As Crossroads.Model.Violation
    Function GetVendorViolation(ByVal VendorViolationId As Integer) As Crossroads.Model.VendorViolation
    ''' <summary>
    ''' The review-period definition ID and the contract-expiry flag are system settings passed in
    ''' on each call; the signature reads no configuration of its own. The triggering event is
    ''' identified by its type ID, event ID and date.
    ''' </summary>
    Function GetVendorViolationToAssessForNewVendorViolation(ByVal ViolationId As Integer, ByVal VendorId As Integer, ByVal TriggeringEventTypeId As Integer, ByVal TriggeringEventId As Integer, ByVal TriggeringEventDate As Date, ByVal SystemConfigReviewPeriodDefinitionId As Integer, ByVal SystemConfigContractExpiresViolations As Boolean) As Crossroads.Model.VendorViolation
    ''' <summary>
    ''' Takes the same two configuration inputs, here for an existing vendor violation ID.
    ''' </summary>
    Function GetVendorViolationToAssess(ByVal VendorViolationId As Integer, ByVal SystemConfigReviewPeriodDefinitionId As Integer, ByVal SystemConfigContractExpiresViolations As Boolean) As Crossroads.Model.VendorViolation
    Function GetVendorViolations(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
    ''' <summary>
    ''' Returns the contract period as a String, not as dates.
    ''' </summary>
    Function GetVendorContractPeriod(ByVal VendorID As Integer) As String
    ''' <summary>
    ''' EffectiveDate is a non-nullable Date, so a date must be supplied.
    ''' </summary>
    Function GetVendorViolationsForCMP(ByVal VendorID As Integer, ByVal EffectiveDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
    Function GetVendorViolationsNotAssessedNotoverturnedNotCMP(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
    Function GetVendorViolationsByInvestigation(ByVal InvestigationId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
    ''' <summary>
    ''' Returns a plain Integer, not Integer?, so the signature offers no Nothing for a vendor with
    ''' no open investigation.
    ''' </summary>
    Function GetOpenInvestigationIDByVendorID(ByVal VendorID As Integer) As Integer
    Function GetPriorVendorViolationsAssessed(ByVal VendorViolationId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
    ''' <summary>
    ''' Takes the current violation ID and the vendor ID separately.
    ''' GetPriorVendorViolationsAssessed takes only a vendor violation ID.
    ''' </summary>
    Function GetPriorVendorViolationsAssessedByViolation(ByVal CurrentViolationId As Integer, ByVal VendorId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
    Function GetViolationPenalties(ByVal ViolationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ViolationPenalty)
    Function GetViolationPenalty(ByVal ViolationPenaltyID As Integer) As Crossroads.Model.ViolationPenalty
    ''' <summary>
    ''' Monitoring visits, compliance buys and inventory audits each have readers for assessed and
    ''' unassessed violations and a delete for unassessed ones. Monitoring visits also allow
    ''' removing a single violation by ID.
    ''' </summary>
    Function GetAssessedVendorViolationsForMonitorVisit(ByVal MonitoringVisitID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
    Sub DeleteUnassessedVendorViolationsForMonitorVisit(ByVal MonitoringVisitID As Integer)
    Sub DeleteVendorViolationForMonitorVisit(ByVal MonitoringVisitID As Integer, ByVal VendorViolationID As Integer)
    Sub DeleteUnassessedVendorViolationsForComplianceBuy(ByVal ComplianceBuyID As Integer)
    Sub DeleteUnassessedVendorViolationsForInventoryAudit(ByVal InventoryAuditID As Integer)
    Function GetUnassessedVendorViolationsForMonitorVisit(ByVal MonitoringVisitID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
    Function GetAssessedVendorViolationsForComplianceBuy(ByVal ComplianceBuyId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
    Function GetUnassessedVendorViolationsForComplianceBuy(ByVal ComplianceBuyId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
    Function GetAssessedVendorViolationsForInventoryAudit(ByVal InventoryAuditId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
    Function GetUnassessedVendorViolationsForInventoryAudit(ByVal InventoryAuditId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
    ''' <summary>
    ''' The vendor violation, penalty and violation saves each return the saved object.
    ''' </summary>
    Function InsertOrUpdateVendorViolation(ByVal VendorViolation As Crossroads.Model.VendorViolation) As Crossroads.Model.VendorViolation
    Function InsertOrUpdateViolationPenalty(ByVal ViolationPenalty As Crossroads.Model.ViolationPenalty) As Crossroads.Model.ViolationPenalty
    Function InsertOrUpdateViolation(ByVal Violation As Crossroads.Model.Violation) As Crossroads.Model.Violation
    ''' <summary>
    ''' Returns a Boolean that can be checked before SoftDeleteViolation on the next line.
    ''' </summary>
    Function GetIsViolationUsed(ByVal ViolationId As Integer) As Boolean
    Sub SoftDeleteViolation(ByVal ViolationId As Integer)
    ''' <summary>
    ''' SearchStartDate is a non-nullable Date.
    ''' </summary>
    Function GetVendorViolationsForVendorHistory(ByVal VendorId As Integer, ByVal SearchStartDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
    Function GetVendorViolationsForInvestigation(ByVal InvestigationId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
    ''' <summary>
    ''' Both sanction point totals take the contract-expiry flag and the point lifetime in days, and
    ''' the disqualification-days total also takes the threshold. Pass the same shared values to
    ''' both so the two figures rest on the same settings.
    ''' </summary>
    Function GetTotalCurrentSantionPoints(ByVal VendorId As Integer, ByVal SystemConfigContractExpiresViolations As Boolean, ByVal SystemConfigSanctionPointLifetimeDays As Integer) As Integer
    Function GetTotalSuggestedSanctionPointDisqualificationDays(ByVal VendorId As Integer, ByVal SystemConfigContractExpiresViolations As Boolean, ByVal SystemConfigSanctionPointLifetimeDays As Integer, ByVal SystemConfigSanctionPointDisqualificationThreshold As Integer) As Integer
    ''' <summary>
    ''' Returns an Integer for a new violation without saving anything.
    ''' </summary>
    Function GetNextViolationID() As Integer
    Function GetVendorAppeals(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorAppeal)
    Function GetVendorAppeal(ByVal VendorAppealID As Integer) As Crossroads.Model.VendorAppeal
    Function GetVendorAppealByInvestigation(ByVal InvestigationID As Integer) As Model.VendorAppeal
    ''' <summary>
    ''' Hearings are listed per appeal and read singly by hearing ID. InsertOrUpdateAppealHearing
    ''' returns the saved hearing.
    ''' </summary>
    Function GetVendorAppealHearings(ByVal VendorAppealID As Integer) As Collections.Generic.List(Of Crossroads.Model.VendorAppealHearing)
    Function GetVendorAppealHearing(ByVal VendorAppealHearingID As Integer) As Model.VendorAppealHearing
    Function GetVendorAppealRepresentatives(ByVal VendorAppealID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorRepresentative)
    Function GetAllRepresentatives() As System.Collections.Generic.List(Of Crossroads.Model.VendorRepresentative)
    Function GetVendorAppealRepresentative(ByVal VendorAppealRepresentativeID As Integer) As Crossroads.Model.VendorRepresentative
    ''' <summary>
    ''' Returns IList, unlike the neighbouring List readers.
    ''' </summary>
    Function GetVendorAppealViolationsReverseds(ByVal VendorAppealID As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.VendorAppealViolationsReversed)
    Function InsertOrUpdateVendorAppeal(ByVal VendorAppeal As Crossroads.Model.VendorAppeal) As Crossroads.Model.VendorAppeal
    Function InsertOrUpdateVendorAppealViolationsReversed(ByVal VendorAppeal As Crossroads.Model.VendorAppealViolationsReversed) As Crossroads.Model.VendorAppealViolationsReversed
    ''' <summary>
    ''' Removing and adding a representative each return the whole VendorAppeal rather than the
    ''' representative.
    ''' </summary>
    Function RemoveVendorAppealRepresentative(ByVal VendorAppealID As Integer, ByVal AppealRepresentative As Crossroads.Model.VendorRepresentative) As Crossroads.Model.VendorAppeal
    Function AddVendorAppealRepresentative(ByVal VendorAppealID As Integer, ByVal AppealRepresentative As Crossroads.Model.VendorRepresentative) As Crossroads.Model.VendorAppeal
    Function InsertOrUpdateAppealHearing(ByVal VendorAppealHearing As Model.VendorAppealHearing) As Model.VendorAppealHearing
    Function InsertOrUpdateAppealRepresentative(ByVal VendorAppealRepresentative As Model.VendorRepresentative) As Model.VendorRepresentative
    ''' <summary>
    ''' Returns an Integer, while the appeal and reversal saves above return objects.
    ''' </summary>
    Function InsertOrUpdateVendorAppealScannedDocument(ByVal ScannedDocument As Crossroads.Model.VendorAppealToScannedDocument) As Integer
    ''' <summary>
    ''' The parameter is named VendorViolation, but its type is VendorDisqualification, and that
    ''' same type comes back.
    ''' </summary>
    Function InsertOrUpdateVendorDisqualification(ByVal VendorViolation As Model.VendorDisqualification) As Model.VendorDisqualification
    Function GetLastestDisqualification(ByVal VendorID As Integer) As Model.VendorDisqualification
    Function GetDisqualification(ByVal DisqualificationID As Integer) As Model.VendorDisqualification
    Function GetDisqualificationByInvestigation(ByVal InvestigationID As Integer) As Model.VendorDisqualification
    ''' <summary>
    ''' The educational-buy and compliance-buy participant lists share the MockParticipant type,
    ''' which InsertOrUpdateMockParticipant saves.
    ''' </summary>
    Function GetEducationalBuyParticipants() As System.Collections.Generic.List(Of Model.MockParticipant)
    Function GetComplianceBuyParticipants() As System.Collections.Generic.List(Of Model.MockParticipant)
    Function InsertOrUpdateMockParticipant(ByVal MockParticipant As Model.MockParticipant) As Model.MockParticipant
    Function InsertOrUpdateEducationalBuy(ByVal educationalBuy As Model.EducationalBuy) As Model.EducationalBuy
    ''' <summary>
    ''' Takes a ServerID alongside the buy. The other save takes only the buy.
    ''' </summary>
    Function InsertOrUpdateEducationalBuyByServerID(ByVal ServerID As Integer, ByVal educationalBuy As Model.EducationalBuy) As Model.EducationalBuy
    Function GetMockParticipantbyId(ByVal id As Integer) As Model.MockParticipant
    ''' <summary>
    ''' Returns the participant ID as a plain Integer.
    ''' </summary>
    Function GetMockParticipantIDByWicID(ByVal wicID As String) As Integer
    Function GetVendorOpenedComplianceBuy(ByVal vendorID As Integer) As Crossroads.Model.ComplianceBuy
    ''' <summary>
    ''' InvestigationID is nullable, and the result is Tuple(Of Integer?, Boolean, Boolean). Item1
    ''' can be Nothing, and the two Booleans are read by position as Item2 and Item3.
    ''' InsertOrUpdateInventoryAudit, by contrast, takes a plain Integer InvestigationID.
    ''' </summary>
    Function InsertOrUpdateComplianceBuy(ByVal InvestigationID As Nullable(Of Integer), ByVal complianceBuy As Model.ComplianceBuy) As System.Tuple(Of Integer?, Boolean, Boolean)
    Function GetComplianceBuy(ByVal ComlianceBuyID As Integer) As Crossroads.Model.ComplianceBuy
    Sub SaveComplianceBuyScannedFileInformation(ScannedDocument As Model.ComplianceBuyToScannedDocument)
    Sub SaveCustomerServiceIssueScannedFileInformation(ScannedDocument As Model.CustomerServiceIssueToScannedDocument)
    Function InsertOrUpdateInventoryAudit(ByVal InvestigationID As Integer, ByVal InventoryAudit As Model.InventoryAudit) As Model.InventoryAudit
    ''' <summary>
    ''' The opened audit, the validation summary and an audit by ID all return
    ''' InventoryAuditAndSummaryData.
    ''' </summary>
    Function GetOpenedInventoryAudit(ByVal VendorID As Integer) As Model.InventoryAuditAndSummaryData
    ''' <summary>
    ''' Takes the same InventoryAuditRedemptionFilter as GetInventoryAuditRedemptionData and
    ''' GetInventoryAuditUPCList, so one filter can drive all three.
    ''' </summary>
    Function GetInventoryAuditValidationSummaryData(ByVal filter As Model.InventoryAuditRedemptionFilter) As Model.InventoryAuditAndSummaryData
    Function GetInventoryAudit(ByVal InventoryAuditID As Integer) As Model.InventoryAuditAndSummaryData
    ''' <summary>
    ''' Takes a food subcategory ID and returns an Integer.
    ''' </summary>
    Function SearchVendorPriceSurveyAndMinimumInventoryDefintion(ByVal FoodSubcategoryID As Integer) As Integer
    Function GetCurrentVendorMinimumInventory(ByVal PeerGroupId As Integer) As Model.VendorMinimumInventory
    ''' <summary>
    ''' Returns an Integer. GetCurrentVendorMinimumInventory reads by peer group ID.
    ''' </summary>
    Function InsertVendorMinimumInventory(ByVal VendorMinimumInventory As Model.VendorMinimumInventory) As Integer
    ''' <summary>
    ''' Returns the report content as raw bytes.
    ''' </summary>
    Function GetInventoryAuditReportContentById(ByVal InventoryAuditReportID As Integer) As Byte()
    Function GetInventoryAuditRedemptionData(ByVal filter As Model.InventoryAuditRedemptionFilter) As System.Collections.Generic.List(Of Model.InventoryAuditRedemptionRow)
    Function GetInventoryAuditUPCList(ByVal filter As Model.InventoryAuditRedemptionFilter) As System.Collections.Generic.List(Of Model.UPC)
    ''' <summary>
    ''' Returns the FoodBasketAnalyses type, while the single readers and
    ''' InsertOrUpdateFoodBasketAnalysis use FoodBasketAnalysis.
    ''' </summary>
    Function GetFoodBasketAnalyses(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Model.FoodBasketAnalyses)
    Function GetFoodBasketAnalysis(ByVal FoodBasketAnalysisId As Integer) As Model.FoodBasketAnalysis
    Function GetLatestFoodBasketAnalysisByPriceSurveyId(ByVal PriceSurveyId As Integer) As Model.FoodBasketAnalysis
    Function InsertOrUpdateFoodBasketAnalysis(ByVal FoodBasketAnalysis As Model.FoodBasketAnalysis) As Integer
    ''' <summary>
    ''' Templates can be found by type, ID or name. The by-type read returns a list, and the other
    ''' two return one template.
    ''' </summary>
    Function GetCommunicationTemplatesByType(ByVal TypeID As Integer) As System.Collections.Generic.List(Of Model.VendorCommunicationTemplate)
    Function GetCommunicationTemplateByID(ByVal ID As Integer) As Model.VendorCommunicationTemplate
    Function GetCommunicationTemplateByName(ByVal Name As String) As Model.VendorCommunicationTemplate
    ''' <summary>
    ''' The three log writers share the VendorCommunication record. The email variant adds the body
    ''' as a String, and the print variant adds content as a List(Of Byte) rather than a Byte array.
    ''' </summary>
    Sub WriteToCommunicationLog(ByVal VendorCommunication As Crossroads.Model.VendorCommunication)
    Sub WriteEmailToCommunicationLog(ByVal VendorCommunication As Model.VendorCommunication, ByVal Message As String)
    Sub WritePrintToCommunicationLog(ByVal VendorCommunication As Crossroads.Model.VendorCommunication, ByVal Message As List(Of Byte))
    Function GetVendorCommunication(ByVal ID As Integer) As Model.VendorCommunication
    ''' <summary>
    ''' The archive readers split by format: text as a String, PDF as a Byte array, each by ID.
    ''' </summary>
    Function GetArchiveTextFile(ByVal ID As Integer) As String
    Function GetArchivePDFFile(ByVal ID As Integer) As Byte()
    Function GetVendorEmailAddressByID(ByVal ID As Integer) As String
    Function GetCountOfAllVendors() As Integer
    ''' <summary>
    ''' Takes a StateID, while GetCountOfAllVendors takes no arguments.
    ''' </summary>
    Function GetCountOfAllAuthorizedVendors(ByVal StateID As Integer) As Integer
    ''' <summary>
    ''' Risk analysis settings are read as current or by ID. InsertRiskAnalysisSetting returns the
    ''' saved setting.
    ''' </summary>
    Function GetCurrentRiskAnalysisSetting() As Model.VendorRiskAnalysisSetting
    Function GetRiskAnalysisSettingByID(ByVal ID As Integer) As Model.VendorRiskAnalysisSetting
    Function GetVendorRiskAnalysisByID(ByVal RiskAnalysisID As Integer) As Model.VendorRiskAnalysis
    Function GetVendorToVendorRiskAnalysisByRiskAnalysisID(ByVal RiskAnalysisID As Integer, ByVal VendorID As Integer) As Model.VendorToVendorRiskAnalysis
    Function InsertRiskAnalysisSetting(ByVal Settings As Model.VendorRiskAnalysisSetting) As Model.VendorRiskAnalysisSetting
    ''' <summary>
    ''' The date bounds are non-nullable DateTime values, so both must be supplied.
    ''' </summary>
    Function GetFIs(ByVal StartDate As DateTime, ByVal EndDate As DateTime) As System.Collections.Generic.List(Of Model.FoodInstrument)
    Function GetVendorFIs(ByVal VendorID As Integer, ByVal StartDate As DateTime, ByVal EndDate As DateTime) As System.Collections.Generic.List(Of Model.FoodInstrument)
    Function GetCurrentHighRisksByVendor(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Model.VendorHighRisk)
    Function InsertOrUpdateHighRisk(ByVal HighRisk As Model.VendorHighRisk) As Model.VendorHighRisk
    Function GetHighRiskReasonsByHighRiskID(ByVal HighRiskID As Integer) As System.Collections.Generic.List(Of Model.VendorHighRiskReason)
    ''' <summary>
    ''' Takes and returns IList, so the reasons are saved as a batch.
    ''' </summary>
    Function InsertOrUpdateHighRiskReasons(ByVal HighRiskReasons As System.Collections.Generic.IList(Of Model.VendorHighRiskReason)) As System.Collections.Generic.IList(Of Model.VendorHighRiskReason)
    ''' <summary>
    ''' VendorID is nullable, so this batch Sub can be called with no vendor.
    ''' </summary>
    Sub VendorBatch_UpdateHighRisk(ByVal VendorID As System.Nullable(Of Integer))
    Function GetCurrentFITypeSettings() As Model.VendorRiskAnalysisFISetting
    ''' <summary>
    ''' Takes the whole FI setting object and returns the FI types for it.
    ''' </summary>
    Function GetFITypesForRiskAnalysisSettings(ByVal FISettings As Model.VendorRiskAnalysisFISetting) As System.Collections.Generic.List(Of Model.VendorRiskAnalysisFIType)
    Function InsertRiskAnalysisFISetting(ByVal Settings As Model.VendorRiskAnalysisFISetting) As Model.VendorRiskAnalysisFISetting
    ''' <summary>
    ''' Returns VendorToVendorRiskAnalysis rows. SaveRiskAnalysis takes a VendorRiskAnalysis and
    ''' returns an Integer.
    ''' </summary>
    Function RunAnalysis(ByVal Filter As Model.VendorHighRiskAnalysisFilter) As System.Collections.Generic.List(Of Model.VendorToVendorRiskAnalysis)
    Function SaveRiskAnalysis(ByVal Analysis As Model.VendorRiskAnalysis) As Integer
    ''' <summary>
    ''' Returns IList for a fiscal year given as an Integer.
    ''' </summary>
    Function GetTipReports(ByVal FiscalYear As Integer) As Collections.Generic.IList(Of Model.TIPReport)
    Function InsertOrUpdateTipReport(ByVal TIpReport As Model.TIPReport) As Model.TIPReport
    Function GetTIPReport(ByVal ReportID As Integer) As Model.TIPReport
    Function GetNewTipReportFileName(ByVal FiscalYear As Integer) As String
    ''' <summary>
    ''' FiscalYear is a String here but an Integer in GetTipReports and GetNewTipReportFileName, so
    ''' a caller converts when passing one value to both. TIPReportID is the same key that
    ''' GetTIPReportDetails and DeleteTIPReportDetails take.
    ''' </summary>
    Function CreateTIPReportDetails(ByVal FiscalYear As String, ByVal TIPReportID As Integer, ByVal AgencyCode As String) As Boolean
    Function GetTIPReportDetails(ByVal TIPReportID As Integer) As Collections.Generic.List(Of Model.TIPReportDetail)
    Function DeleteTIPReportDetails(ByVal TIPReportID As Integer) As Boolean
    ''' <summary>
    ''' Saves one detail and returns a Boolean.
    ''' </summary>
    Function SaveTipReportDetail(ByVal Detail As Model.TIPReportDetail) As Boolean
    ''' <summary>
    ''' The four open-record checks each take a vendor ID and return a Boolean.
    ''' </summary>
    Function HasExistingOpenComplianceBuy(ByVal VendorID As Integer) As Boolean
    Function HasExistingOpenMonitoringVisit(ByVal VendorID As Integer) As Boolean
    Function HasExistingOpenInventoryAudit(ByVal VendorID As Integer) As Boolean
    Function HasExistingOpenInvestigation(ByVal VendorID As Integer) As Boolean
    Function GetFarmersMarketVendorbyId(ByVal id As Integer) As Crossroads.Model.FarmersMarketVendor
    Function GetFarmersMarketById(ByVal FarmersMarketId As Integer) As Crossroads.Model.FarmersMarket
    Function GetAllFarmersMarkets() As System.Collections.Generic.List(Of Model.FarmersMarket)
    ''' <summary>
    ''' Takes the whole import as one String and returns a String.
    ''' </summary>
    Function ImportFarmersAndMarkets(ByVal text As String) As String
    Function GetAllFarmersMarketVendors() As Collections.Generic.List(Of Model.FarmersMarketVendor)
    Function GetAllFarmersMarketVendorWICIdHistory() As Collections.Generic.List(Of Model.FarmersMarketVendorWICIdHistory)
    ''' <summary>
    ''' Returns FMNPVendorForBatchFile rows.
    ''' </summary>
    Function GetFMNPVendorBatchFile() As System.Collections.Generic.List(Of Model.FMNPVendorForBatchFile)
    Sub DeleteManageVendorForms(ByVal ManageVendorFormsID As Integer)
    ''' <summary>
    ''' Both form readers filter by the StatusSelection Boolean.
    ''' </summary>
    Function GetAllVendorFormSelection(ByVal StatusSelection As Boolean) As System.Collections.Generic.List(Of Model.VendorForms)
    Function GetManageVendorForms(ByVal StatusSelection As Boolean) As System.Collections.Generic.List(Of Model.ManageVendorFormStatus)
    Function GetVendorFormByID(ByVal ID As Integer) As System.Collections.Generic.List(Of Model.VendorPDFForms)
    ''' <summary>
    ''' Takes an ID and a VenFrm Integer, as the printout and portal form readers do.
    ''' </summary>
    Function GetVendorDocsByID(ByVal ID As Integer, ByVal VenFrm As Integer) As System.Collections.Generic.List(Of Model.VendorPrintableDocsSharedInfo)
    ''' <summary>
    ''' Each printout comes back as a Byte array, built either from a vendor ID or from a supplied
    ''' model. GetVendorAuthorizationPrintout and its ByModel variant follow the same pair.
    ''' </summary>
    Function GetVendorMonitorVisitDocsPrintout(ByVal VendorID As Integer, ByVal VenFrm As Integer) As Byte()
    Function GetVendorMonitorVisitDocsPrintoutByModel(ByVal model As Model.VendorMonitoringVisitInformation, ByVal VenFrm As Integer) As Byte()
    Function GetVendorMonitorVisitObservationByID(ByVal ID As Integer) As System.Collections.Generic.List(Of Model.VendorMonitoringVisitObservation)
    Function GetVendorPortalFormByID(ByVal ID As Integer, ByVal VenFrm As Integer) As System.Collections.Generic.List(Of Model.VendorManagementFormSelection)
    ''' <summary>
    ''' Takes the same VendorAuthorizationToScannedDocument type as SaveScannedFileInformation.
    ''' </summary>
    Function InsertVendorPortalUploadInformation(ByVal Info As Model.VendorAuthorizationToScannedDocument) As Integer
    Function InsertOrUpdateManageVendorForms(ByVal ManageVendorForms As Model.VendorManageForm) As Model.VendorManageForm
    Function InsertOrUpdateManageVendorFormsDetail(ByVal ManageVendorFormsDetail As Model.VendorManageFormDetail) As Model.VendorManageFormDetail
    ''' <summary>
    ''' Takes the file name, title, an Integer file type and the user ID as separate values, and
    ''' returns a Boolean.
    ''' </summary>
    Function SaveAttestationForm(ByVal VendorAuthID As Integer, ByVal FileName As String, ByVal Title As String, ByVal FileType As Integer, ByVal UserId As Integer) As Boolean
    ''' <summary>
    ''' Both batch calls take a nullable vendor ID and return a Boolean.
    ''' </summary>
    Function VendorBatch_UpdateVendorStatus(ByVal VendorID As System.Nullable(Of Integer)) As Boolean
    Function VendorBatch_SystemAlert(ByVal VendorID As System.Nullable(Of Integer)) As Boolean
    Function PrirerelCustomerServiceSystemFTPFileTransfer() As Boolean
    ''' <summary>
    ''' SampleLevel is a String, paired with an Integer location ID.
    ''' </summary>
    Function GetSurveyDistributionList(ByVal SampleLevel As String, ByVal SampleLevelLocationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.SurveyDistributionList)
    Function GetVendorParentOwners() As System.Collections.Generic.List(Of Crossroads.Model.VendorParentOwner)
    Function GetAllAuthorizedVendors() As System.Collections.Generic.List(Of Crossroads.Model.Vendor)
    Function GetVendorNameByID(ByVal vendorID As Integer) As String
    ''' <summary>
    ''' Sends an EBTUpdateVendorRequest and returns an EBTResponseMessage.
    ''' </summary>
    Function CreateOrUpdateVendorInEBT(ByVal request As Crossroads.Model.EBTUpdateVendorRequest) As Crossroads.Model.EBTResponseMessage
    ''' <summary>
    ''' Returns date pairs as Tuple(Of Date, Date), read by position as Item1 and Item2.
    ''' </summary>
    Function GetUnExpiredIssuedFoodInstrumentUseDates(ByVal MockParticipantID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Date, Date))
    ''' <summary>
    ''' The list elements are Integer?, so individual entries may be Nothing.
    ''' </summary>
    Function GetStoreTypesForPeerGroupCriteria(ByVal PeerGroupCriteriaID As Integer) As System.Collections.Generic.List(Of System.Nullable(Of Integer))
    Function GetAllAlternateUnitOfMeasures() As System.Collections.Generic.List(Of Crossroads.Model.AlternateUnitOfMeasure)
    Function GetActiveAlternateUnitOfMeasures() As System.Collections.Generic.List(Of Crossroads.Model.AlternateUnitOfMeasure)
    Function SaveAlternateUnitOfMeasure(ByVal AlternateUOM As Crossroads.Model.AlternateUnitOfMeasure) As Integer
    ''' <summary>
    ''' VendorID is nullable for both this read and GetFirstAuthorizationEffectiveDate, which may
    ''' also return Nothing.
    ''' </summary>
    Function GetDisqualifications(ByVal VendorID As Integer?) As System.Collections.Generic.IList(Of Crossroads.Model.VendorDisqualification)
    Function GetFirstAuthorizationEffectiveDate(ByVal VendorID As Integer?) As System.Nullable(Of Date)
    ''' <summary>
    ''' The peer group assignment can be read by vendor ID or by WIC ID string, each with a nullable
    ''' effective date.
    ''' </summary>
    Function GetVendorPeerGroupAssignment(ByVal VendorID As Integer, ByVal EffectiveDate As System.Nullable(Of Date)) As Crossroads.Model.PeerGroupAssignment
    Function GetVendorPeerGroupAssignmentByWicID(ByVal WicID As String, ByVal EffectiveDate As System.Nullable(Of Date)) As Crossroads.Model.PeerGroupAssignment
    Function GetFarmersMarketInfoByCriteria(ByVal FarmerName As String, ByVal MarketName As String, ByVal SeasonID As Integer) As System.Collections.Generic.List(Of FarmersMarketSearch_Result)
    ''' <summary>
    ''' These three readers drill down: categories for a peer group and date; subcategories,
    ''' optionally narrowed by a nullable category ID; then UPCs by a nullable subcategory ID. IDs
    ''' from one level feed the next.
    ''' </summary>
    Function GetPriceSurveyFoodCategories(ByVal PeerGroupID As Integer, ByVal EffectiveDate As Date?) As System.Collections.Generic.List(Of Crossroads.Model.FoodCategory)
    Function GetPriceSurveyFoodSubcategories(ByVal PeerGroupID As Integer, ByVal EffectiveDate As Date?, ByVal FoodCategoryID As Integer?) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory)
    Function GetPriceSurveyUPCs(ByVal PeerGroupID As Integer, ByVal EffectiveDate As Date?, ByVal FoodSubcategoryID As Integer?) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyUpc)
    Function GetVendorOwnershipType(ByVal VendorID As Integer) As Crossroads.Model.Lookup.VendorOwnershipType
    ''' <summary>
    ''' Both readers return Integer?, so the caller must handle Nothing before using the value.
    ''' </summary>
    Function GetPriceSurveyID(ByVal VendorID As Integer, ByVal EffectiveDate As Date?) As System.Nullable(Of Integer)
    Function GetPriceSurveyStatusID(ByVal VendorID As Integer, ByVal EffectiveDate As Date?) As System.Nullable(Of Integer)
    ''' <summary>
    ''' Builds new survey items from peer group, date and subcategory. GetInventorySurveyItems reads
    ''' items saved under an existing survey ID.
    ''' </summary>
    Function GetNewInventorySurveyItems(ByVal PeerGroupID As Integer, ByVal EffectiveDate As Date?, ByVal FoodSubCategoryID As Integer?) As System.Collections.Generic.List(Of Crossroads.Model.InventorySurveyDetail)
    Function GetInventorySurveyItems(ByVal InventorySurveyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.InventorySurveyDetail)
    ''' <summary>
    ''' These four compliance buy searches take the same ComplianceBuySearchFilter, so one filter
    ''' can drive all of them.
    ''' </summary>
    Function GetMockParticipants(ByVal Filter As Model.ComplianceBuySearchFilter) As System.Collections.Generic.List(Of Model.MockParticipant)
    Function GetAvailableComplianceBuyFoodInstruments(ByVal Filter As Model.ComplianceBuySearchFilter) As System.Collections.Generic.List(Of Model.ComplianceBuyDetail)
    Function GetAvailableComplianceBuyEBTRedemptionTransactions(ByVal Filter As Model.ComplianceBuySearchFilter) As System.Collections.Generic.List(Of Model.ComplianceBuyEBTRedemptionTransaction)
    Function SearchForComplianceBuySearchItems(ByVal Filter As Model.ComplianceBuySearchFilter) As System.Collections.Generic.List(Of Model.ComplianceBuySearchResult)
    Function GetVendorAuthorizationPrintout(ByVal VendorAuthorizationID As Integer) As Byte()
    Function GetVendorAuthorizationPrintoutByModel(ByVal model As Model.VendorInformation) As Byte()
    ''' <summary>
    ''' VendorID is nullable.
    ''' </summary>
    Function HasSubmittedOneApplication(ByVal VendorID As System.Nullable(Of Integer)) As Boolean
    ''' <summary>
    ''' The delete returns a Boolean, and the save returns an Integer.
    ''' </summary>
    Function DeleteCorporateBankInfo(ByVal CorporateBankInfoID As Integer) As Boolean
    Function InsertOrUpdateCorporateBankInfo(ByVal CorporateBankInfo As Crossroads.Model.CorporateBankInfo) As Integer
    Function GetAllCorporateBankInfo() As System.Collections.Generic.List(Of Crossroads.Model.CorporateBankInfo)
    ''' <summary>
    ''' SignatureModel is ByRef, so the caller's variable may be replaced. The result is only a
    ''' Boolean.
    ''' </summary>
    Function SaveVendorSignature(ByRef SignatureModel As Crossroads.Model.VendorSignature) As Boolean
    Function GetVendorSignature(ByVal vendorauthorizationid As Integer) As Crossroads.Model.VendorSignature
    ''' <summary>
    ''' Takes the same VendorInformation type as GetVendorAuthorizationPrintoutByModel.
    ''' </summary>
    Function IsVendorApplicationUpdated(ByVal model As Model.VendorInformation) As Boolean
End Interface

End Namespace
